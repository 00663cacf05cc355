' Stand-in for the DevExpress.XtraGrid event arguments, delegates, small enums and hit information.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>
    ''' Event-argument classes, handler delegates, small enums and a hit-information record for the
    ''' grid view's events. Most classes are plain holders whose constructors copy their arguments
    ''' into read-only properties. The few settable members (DisplayText, Valid, ErrorText, Handled,
    ''' Allow, HighPriority) carry a handler's answer back to the code that raised the event.
    ''' GridHitInfo derives its In... flags and IsValid from HitTest alone.
    ''' </summary>
    Public Enum ShowButtonModeEnum
        [Default]
        ShowAlways
        ShowForFocusedRow
        ShowForFocusedCell
        ShowOnlyInEditor
    End Enum

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class
    Public Delegate Sub FocusedRowChangedEventHandler(sender As Object, e As FocusedRowChangedEventArgs)

    Public Class FocusedRowObjectChangedEventArgs
        Inherits EventArgs
        Public Sub New(focusedRowHandle As Integer, row As Object)
            Me.FocusedRowHandle = focusedRowHandle
            Me.Row = row
        End Sub
        Public ReadOnly Property FocusedRowHandle As Integer
        Public ReadOnly Property RowHandle As Integer
            Get
                Return FocusedRowHandle
            End Get
        End Property
        Public ReadOnly Property Row As Object
    End Class
    Public Delegate Sub FocusedRowObjectChangedEventHandler(sender As Object, e As FocusedRowObjectChangedEventArgs)

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.New(rowHandle, column, value, Nothing)
        End Sub
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object, oldValue As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
            Me.OldValue = oldValue
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public ReadOnly Property OldValue As Object
    End Class
    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)

    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object, displayText As String, listSourceRowIndex As Integer)
            Me.RowHandle = rowHandle : Me.Column = column : Me.Value = value
            Me.DisplayText = displayText : Me.ListSourceRowIndex = listSourceRowIndex
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
        Public ReadOnly Property ListSourceRowIndex As Integer
        ''' <summary>
        ''' No constructor or setter fills IsForGroupRow or GroupRowHandle in this stub, so every
        ''' instance reports False and 0. DevExpress sets them when the display text is requested
        ''' for a group row.
        ''' </summary>
        Public ReadOnly Property IsForGroupRow As Boolean
        Public ReadOnly Property GroupRowHandle As Integer
    End Class
    Public Delegate Sub CustomColumnDisplayTextEventHandler(sender As Object, e As CustomColumnDisplayTextEventArgs)

    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class
    Public Delegate Sub BaseContainerValidateEditorEventHandler(sender As Object, e As BaseContainerValidateEditorEventArgs)

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum GridMultiSelectMode
        RowSelect
        CellSelect
        CheckBoxRowSelect
    End Enum

    Public Enum DrawFocusRectStyle
        None
        CellFocus
        RowFocus
        RowFullFocus
    End Enum

    Public Enum GridMenuType
        User
        Summary
        Column
        Group
        Row
    End Enum

    ''' <summary>Per-cell style request, raised while a row is painted; e.Appearance colours the cell.</summary>
    Public Class RowCellStyleEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, column As GridColumn, cellValue As Object, appearance As AppearanceObject)
            Me.RowHandle = rowHandle : Me.Column = column : Me.CellValue = cellValue : Me.Appearance = appearance
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public ReadOnly Property Appearance As AppearanceObject
    End Class
    Public Delegate Sub RowCellStyleEventHandler(sender As Object, e As RowCellStyleEventArgs)

    Public Class RowStyleEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, appearance As AppearanceObject)
            Me.RowHandle = rowHandle : Me.Appearance = appearance
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As AppearanceObject
        Public Property HighPriority As Boolean
    End Class
    Public Delegate Sub RowStyleEventHandler(sender As Object, e As RowStyleEventArgs)

    ''' <summary>Indicator cell info: DisplayText is drawn in the row header.</summary>
    Public Class IndicatorObjectInfoArgs
        Public Property IsRowIndicator As Boolean = True
        Public Property DisplayText As String = ""
        Public Property ImageIndex As Integer = -1
    End Class

    Public Class RowIndicatorCustomDrawEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, graphics As Graphics, bounds As Rectangle, info As IndicatorObjectInfoArgs, appearance As AppearanceObject)
            Me.RowHandle = rowHandle : Me.Graphics = graphics : Me.Bounds = bounds : Me.Info = info : Me.Appearance = appearance
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Bounds As Rectangle
        Public ReadOnly Property Info As IndicatorObjectInfoArgs
        Public ReadOnly Property Appearance As AppearanceObject
        Public Property Handled As Boolean
    End Class
    Public Delegate Sub RowIndicatorCustomDrawEventHandler(sender As Object, e As RowIndicatorCustomDrawEventArgs)

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs
        Public Sub New(menuType As GridMenuType, hitInfo As GridHitInfo, point As Point)
            Me.MenuType = menuType : Me.HitInfo = hitInfo : Me.Point = point
        End Sub
        Public ReadOnly Property MenuType As GridMenuType
        Public ReadOnly Property HitInfo As GridHitInfo
        Public ReadOnly Property Point As Point
        Public Property Allow As Boolean = True
    End Class
    Public Delegate Sub PopupMenuShowingEventHandler(sender As Object, e As PopupMenuShowingEventArgs)

    Public Class RowClickEventArgs
        Inherits MouseEventArgs
        Public Sub New(e As MouseEventArgs, rowHandle As Integer)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public Property Handled As Boolean
    End Class
    Public Delegate Sub RowClickEventHandler(sender As Object, e As RowClickEventArgs)

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    Public Enum GridHitTest
        None
        Row
        RowCell
        RowIndicator
        Column
        ColumnPanel
        EmptyRow
        Footer
        GroupPanel
        RowEdge
        ColumnEdge
    End Enum

    ''' <summary>What lies under a point of the grid: row handle and column.</summary>
    Public Class GridHitInfo
        Public Property HitTest As GridHitTest = GridHitTest.None
        Public Property RowHandle As Integer = GridControl.InvalidRowHandle
        Public Property Column As GridColumn
        Public Property HitPoint As Point
        Public Property View As BaseView
        Public ReadOnly Property InRow As Boolean
            Get
                Return HitTest = GridHitTest.Row OrElse HitTest = GridHitTest.RowCell OrElse HitTest = GridHitTest.RowIndicator
            End Get
        End Property
        Public ReadOnly Property InRowCell As Boolean
            Get
                Return HitTest = GridHitTest.RowCell
            End Get
        End Property
        Public ReadOnly Property InColumn As Boolean
            Get
                Return HitTest = GridHitTest.Column
            End Get
        End Property
        Public ReadOnly Property InColumnPanel As Boolean
            Get
                Return HitTest = GridHitTest.Column OrElse HitTest = GridHitTest.ColumnPanel
            End Get
        End Property
        Public ReadOnly Property IsValid As Boolean
            Get
                Return HitTest <> GridHitTest.None
            End Get
        End Property
    End Class

End Namespace
