' Stand-in for DevExpress.XtraGrid columns and summaries: GridColumn, GridColumnCollection, GridColumnSummaryItem.
Imports System.Collections.ObjectModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    Public Enum ColumnSortMode
        [Default]
        Value
        DisplayText
        Custom
    End Enum

    ''' <summary>A summary of a column; SummaryValue is computed over the view's visible rows.</summary>
    Public Class GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub
        Public Property SummaryType As SummaryItemType = SummaryItemType.None
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Public Property Tag As Object
        Friend Property OwnerColumn As GridColumn

        Public ReadOnly Property SummaryValue As Object
            Get
                If OwnerColumn Is Nothing OrElse OwnerColumn.View Is Nothing Then Return Nothing
                Return OwnerColumn.View.CalcSummary(Me, If(OwnerColumn.FieldName, ""))
            End Get
        End Property

        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing Then Return ""
            If String.IsNullOrEmpty(DisplayFormat) Then Return Convert.ToString(value)
            Try
                Return String.Format(DisplayFormat, value)
            Catch ex As FormatException
                Return Convert.ToString(value)
            End Try
        End Function
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
        Public Sub New(summaryType As SummaryItemType)
            MyBase.New(summaryType, "", "")
        End Sub
    End Class

    Public Class GridColumnSummaryItemCollection
        Inherits Collection(Of GridSummaryItem)
        Private ReadOnly _column As GridColumn
        Friend Sub New(column As GridColumn)
            _column = column
        End Sub
        Public Sub AddRange(items As GridSummaryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Public Overloads Function Add(summaryType As SummaryItemType, fieldName As String, displayFormat As String) As GridColumnSummaryItem
            Dim i As New GridColumnSummaryItem(summaryType, fieldName, displayFormat)
            Add(i)
            Return i
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As GridSummaryItem)
            item.OwnerColumn = _column
            MyBase.InsertItem(index, item)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Enum FixedStyle
        None
        Left
        Right
    End Enum

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowFocus As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property FixedWidth As Boolean
        Public Property ShowInCustomizationForm As Boolean = True
    End Class

    ''' <summary>A column of a view: field, caption, visibility/position, width, editor, formats and summaries.</summary>
    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class GridColumn
        Inherits Component

        Friend _vi As Integer = -1
        Friend _width As Integer = 75
        Private _caption As String

        Public Sub New()
            Summary = New GridColumnSummaryItemCollection(Me)
        End Sub

        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property Tag As Object
        Public Property ColumnEdit As RepositoryItem
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property GroupFormat As New FormatInfo
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public Property Fixed As FixedStyle = FixedStyle.None
        Public Property SortMode As ColumnSortMode = ColumnSortMode.Default
        Public Property GroupIndex As Integer = -1
        Public ReadOnly Property Summary As GridColumnSummaryItemCollection

        ''' <summary>The view that holds this column (Nothing until added to a view's Columns).</summary>
        Public Property View As ColumnView

        Public Property Caption As String
            Get
                Return If(_caption, "")
            End Get
            Set(value As String)
                _caption = value
                NotifyLayout()
            End Set
        End Property

        ''' <summary>Caption shown in the header: the Caption, or the field name when it is empty.</summary>
        Public Function GetCaption() As String
            Return If(String.IsNullOrEmpty(_caption), FieldName, _caption)
        End Function

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                ' Negative widths become 0, and no other minimum applies. DevExpress instead keeps
                ' Width at or above the column's MinWidth.
                _width = Math.Max(value, 0)
                NotifyLayout()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _vi >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                If value Then
                    VisibleIndex = Integer.MaxValue
                Else
                    VisibleIndex = -1
                End If
            End Set
        End Property

        ''' <summary>Position among the view's visible columns (-1 hidden); setting it moves the column.</summary>
        Public Property VisibleIndex As Integer
            Get
                If View Is Nothing OrElse _vi < 0 Then Return _vi
                Return View.VisibleColumns.IndexOf(Me)
            End Get
            Set(value As Integer)
                If View Is Nothing Then
                    _vi = If(value < 0, -1, value)
                Else
                    View.MoveColumn(Me, value)
                End If
            End Set
        End Property

        Public Property SortOrder As ColumnSortOrder
            Get
                If View Is Nothing Then Return _sortOrder
                Return View.SortOrderOf(Me)
            End Get
            Set(value As ColumnSortOrder)
                _sortOrder = value
                If View IsNot Nothing Then View.SetSortOrder(Me, value)
            End Set
        End Property
        Private _sortOrder As ColumnSortOrder = ColumnSortOrder.None

        Public ReadOnly Property SortIndex As Integer
            Get
                If View Is Nothing Then Return -1
                Return View.SortIndexOf(Me)
            End Get
        End Property

        ''' <summary>The first summary item (one is added when there is none).</summary>
        Public ReadOnly Property SummaryItem As GridColumnSummaryItem
            Get
                Dim first = TryCast(Summary.FirstOrDefault(Function(s) TypeOf s Is GridColumnSummaryItem), GridColumnSummaryItem)
                If first Is Nothing Then
                    first = New GridColumnSummaryItem(SummaryItemType.None, FieldName, "")
                    Summary.Add(first)
                End If
                Return first
            End Get
        End Property

        Public ReadOnly Property [ReadOnly] As Boolean
            Get
                Return OptionsColumn.ReadOnly OrElse Not OptionsColumn.AllowEdit
            End Get
        End Property

        Public Sub BestFit()
            If View IsNot Nothing Then View.BestFitColumn(Me)
        End Sub

        Friend Sub NotifyLayout()
            If View IsNot Nothing Then View.LayoutChanged()
        End Sub

        Friend Sub ApplyPendingSort()
            If View IsNot Nothing AndAlso _sortOrder <> ColumnSortOrder.None Then View.SetSortOrder(Me, _sortOrder)
        End Sub

        Public Overrides Function ToString() As String
            Return GetCaption()
        End Function
    End Class

    ''' <summary>Columns of a view; Item(fieldName) finds a column by field name ignoring case.</summary>
    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)

        Private ReadOnly _view As ColumnView

        Public Sub New(view As ColumnView)
            _view = view
        End Sub

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            If fieldName Is Nothing Then Return Nothing
            For Each c In Me
                If String.Equals(c.FieldName, fieldName, StringComparison.Ordinal) Then Return c
            Next
            For Each c In Me
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Public Function AddField(fieldName As String) As GridColumn
            Dim c As New GridColumn With {.FieldName = fieldName, .Name = "col" & fieldName}
            Add(c)
            Return c
        End Function

        Public Function AddVisible(fieldName As String) As GridColumn
            Return AddVisible(fieldName, fieldName)
        End Function

        Public Function AddVisible(fieldName As String, caption As String) As GridColumn
            Dim c = AddField(fieldName)
            c.Caption = caption
            c.Visible = True
            Return c
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = _view
            item.ApplyPendingSort()
            _view.LayoutChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim c = Me(index)
            MyBase.RemoveItem(index)
            _view.ForgetColumn(c)
            c.View = Nothing
            _view.LayoutChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c In Me.ToList()
                _view.ForgetColumn(c)
                c.View = Nothing
            Next
            MyBase.ClearItems()
            _view.LayoutChanged()
        End Sub
    End Class

End Namespace
