' Stand-in for the DevExpress.XtraGrid view option objects (OptionsView, OptionsBehavior, OptionsSelection, ...) and view appearances.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridOptionsView
        Friend Changed As Action
        Private _showIndicator As Boolean = True, _showFooter As Boolean, _showGroupPanel As Boolean = True
        Public Property ShowIndicator As Boolean
            Get
                Return _showIndicator
            End Get
            Set(value As Boolean)
                _showIndicator = value : Changed?.Invoke()
            End Set
        End Property
        Public Property ShowFooter As Boolean
            Get
                Return _showFooter
            End Get
            Set(value As Boolean)
                _showFooter = value : Changed?.Invoke()
            End Set
        End Property
        Public Property ShowGroupPanel As Boolean
            Get
                Return _showGroupPanel
            End Get
            Set(value As Boolean)
                _showGroupPanel = value : Changed?.Invoke()
            End Set
        End Property
        ''' <summary>
        ''' From here on the view options are only stored and raise no Changed, so setting
        ''' ShowAutoFilterRow, ShowColumnHeaders, RowAutoHeight and the like alters nothing on
        ''' screen, unlike DevExpress, where the view updates when they change.
        ''' </summary>
        Public Property ColumnAutoWidth As Boolean = True
        Public Property ColumnHeaderAutoHeight As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowAutoFilterRow As Boolean
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property RowAutoHeight As Boolean
        Public Property ShowButtonMode As ShowButtonModeEnum = ShowButtonModeEnum.Default
        Public Property ShowGroupedColumns As Boolean
        Public Property ShowPreview As Boolean
        Public Property AllowHtmlDrawHeaders As Boolean
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowColumnHeaders As Boolean = True
    End Class

    Public Class GridOptionsBehavior
        Friend Changed As Action
        Private _editable As Boolean = True, _readOnly As Boolean
        Public Property Editable As Boolean
            Get
                Return _editable
            End Get
            Set(value As Boolean)
                _editable = value : Changed?.Invoke()
            End Set
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value : Changed?.Invoke()
            End Set
        End Property
        ''' <summary>
        ''' AllowPartialGroups, SummariesIgnoreNullValues and AutoPopulateColumns are only stored
        ''' and raise no Changed, while DevExpress applies them to grouping, summaries and column
        ''' creation.
        ''' </summary>
        Public Property AllowPartialGroups As DefaultBoolean = DefaultBoolean.Default
        Public Property SummariesIgnoreNullValues As Boolean
        Public Property AutoPopulateColumns As Boolean = True
    End Class

    Public Class GridOptionsSelection
        Friend Changed As Action
        Private _multi As Boolean, _mode As GridMultiSelectMode = GridMultiSelectMode.RowSelect
        Public Property MultiSelect As Boolean
            Get
                Return _multi
            End Get
            Set(value As Boolean)
                _multi = value : Changed?.Invoke()
            End Set
        End Property
        Public Property MultiSelectMode As GridMultiSelectMode
            Get
                Return _mode
            End Get
            Set(value As GridMultiSelectMode)
                _mode = value : Changed?.Invoke()
            End Set
        End Property
        Public Property CheckBoxSelectorColumnWidth As Integer
        Public Property CheckBoxSelectorField As String = ""
        Public Property EnableAppearanceFocusedCell As Boolean = True
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowBandMoving As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property UseAdvancedCustomizationForm As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridOptionsLayout
        Public Property StoreAppearance As Boolean
        Public Property StoreFormatRules As Boolean
    End Class

    Public Class GridOptionsMenu
        Public Property ShowConditionalFormattingItem As Boolean
    End Class

    Public Class GridOptionsNavigation
        Public Property EnterMoveNextColumn As Boolean
    End Class

    Public Class GridOptionsClipboard
        Public Property AllowHtmlFormat As DefaultBoolean = DefaultBoolean.Default
    End Class

    ''' <summary>Appearance objects of a grid view's elements.</summary>
    Public Class GridViewAppearances
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property Preview As New AppearanceObject
        Public ReadOnly Property BandPanel As New AppearanceObject
    End Class

End Namespace
