' Adds to the partial user control a nested class holding a unit, a decimal quantity and a source
' module with an integer id, plus three event delegate types.
Imports ObredexCommon

Partial Public Class userTopluTalep
    Inherits System.Windows.Forms.UserControl

    Public Class TalepModel
        Public Property Birim As String
        Public Property Miktar As Decimal
        Public Property Kaynak As Obredex.Enums.Moduller
        Public Property KaynakId As Integer
    End Class

    ''' <summary>
    ''' Each delegate takes a sender and an event-args object of the type its name refers to.
    ''' </summary>
    Public Delegate Sub DataSourceChangedEventHandler(sender As Object, e As System.EventArgs)
    Public Delegate Sub RowCellStyleEventHandler(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs)
    Public Delegate Sub SelectionChangedEventHandler(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs)

End Class
