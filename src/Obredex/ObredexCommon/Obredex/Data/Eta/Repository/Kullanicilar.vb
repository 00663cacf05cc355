' Stands in for the ERP library's in-cell user editor (ObredexCommon.Obredex.Data.Eta.Repository.Kullanicilar): shows the user's name (KULADI) for a user code (KULKOD).
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace ObredexCommon.Obredex.Data.Eta.Repository

    Public Class Kullanicilar
        Inherits RepositoryItemLookUpEdit

        Public Sub New(kullanicilar As DataTable)
            DataSource = kullanicilar
            ValueMember = "KULKOD"
            DisplayMember = "KULADI"
            NullText = ""
            Columns.Add(New LookUpColumnInfo("KULKOD", "Kodu", 40))
            Columns.Add(New LookUpColumnInfo("KULADI", "Adı", 100))
        End Sub

    End Class

End Namespace
