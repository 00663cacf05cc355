' Stand-in for DevExpress.Data: summary and sort enums, selection-changed arguments and the numeric mask type.
Namespace DevExpress.Data

    Public Enum SummaryItemType
        Sum
        Min
        Max
        Count
        Average
        Custom
        None
    End Enum

    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    ''' <summary>Arguments of a view's SelectionChanged: what happened and to which row handle.</summary>
    Public Class SelectionChangedEventArgs
        Inherits EventArgs
        Public Sub New()
            Me.New(CollectionChangeAction.Refresh, Integer.MinValue)
        End Sub
        Public Sub New(action As CollectionChangeAction, controllerRow As Integer)
            Me.Action = action
            Me.ControllerRow = controllerRow
        End Sub
        Public ReadOnly Property Action As CollectionChangeAction
        Public ReadOnly Property ControllerRow As Integer
    End Class

    Public Delegate Sub SelectionChangedEventHandler(sender As Object, e As SelectionChangedEventArgs)

End Namespace

Namespace DevExpress.Data.Mask
    ''' <summary>Only named as a type (MaskSettings "MaskManagerType").</summary>
    Public Class NumericMaskManager
    End Class
End Namespace
