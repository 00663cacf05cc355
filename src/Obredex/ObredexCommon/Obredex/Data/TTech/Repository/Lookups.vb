' Stands in for the ERP library's look-up binders (ObredexCommon.Obredex.Data.TTech.Repository.DepartmanLook / TeslimatTip / TeslimatTipGrid): departments and delivery kinds from the master database.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace ObredexCommon.Obredex.Data.TTech.Repository

    Friend Module LookupDoldur
        Friend Function Tablo(cmd As SqlCommand, sorgu As String) As DataTable
            Dim dt As New DataTable
            Using cn As New SqlConnection(cmd.Connection.ConnectionString)
                Using da As New SqlDataAdapter(sorgu, cn)
                    da.Fill(dt)
                End Using
            End Using
            Return dt
        End Function

        Friend Sub Bagla(p As RepositoryItemLookUpEdit, dt As DataTable, deger As String, metin As String, baslik As String)
            p.DataSource = dt
            p.ValueMember = deger
            p.DisplayMember = metin
            p.NullText = ""
            p.Columns.Clear()
            p.Columns.Add(New LookUpColumnInfo(metin, baslik, 100))
        End Sub
    End Module

    ''' <summary>Binds a LookUpEdit to the departments: value DEPKOD (stored in KULDEPARTMAN / TALDEPARTMAN), text DEPADI.</summary>
    Public Class DepartmanLook
        Public Sub New(cmd As SqlCommand, edit As LookUpEdit)
            Bagla(edit.Properties, Tablo(cmd, "SELECT DEPKOD,DEPADI FROM " & Islemler.MasterName & "..DEPARTMAN ORDER BY DEPADI"), "DEPKOD", "DEPADI", "Departman")
        End Sub
    End Class

    ''' <summary>Binds a look-up to the delivery kinds: value TESID (an integer), text TESADI.</summary>
    Public Class TeslimatTip
        Public Sub New(cmd As SqlCommand, edit As LookUpEdit)
            Me.New(cmd, edit.Properties)
        End Sub

        Public Sub New(cmd As SqlCommand, edit As RepositoryItemLookUpEdit)
            Bagla(edit, Liste(cmd), "TESID", "TESADI", "Teslimat Şekli")
        End Sub

        Friend Shared Function Liste(cmd As SqlCommand) As DataTable
            Return Tablo(cmd, "SELECT TESID,TESADI FROM " & Islemler.MasterName & "..TESLIMATTIP ORDER BY TESID")
        End Function
    End Class

    ''' <summary>An in-cell editor showing the delivery kind's name for its number.</summary>
    Public Class TeslimatTipGrid
        Inherits RepositoryItemLookUpEdit

        Public Sub New(cmd As SqlCommand)
            Bagla(Me, TeslimatTip.Liste(cmd), "TESID", "TESADI", "Teslimat Şekli")
        End Sub
    End Class

End Namespace
