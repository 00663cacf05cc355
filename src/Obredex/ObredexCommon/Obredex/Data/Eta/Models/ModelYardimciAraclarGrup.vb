' Stands in for the ERP library's helper models (ObredexCommon.Obredex.Data.Eta.Models.ModelYardimciAraclarGrup): a user as the master database's KULLANICI table holds it.
Namespace ObredexCommon.Obredex.Data.Eta.Models

    Public Class ModelYardimciAraclarGrup

        Public Class KullaniciModel
            Public Property KULKOD As String = ""
            Public Property KULADI As String = ""
            Public Property KULYETKIKOD As String = ""
            Public Property KULDEPARTMAN As String = ""
            Public Property KULEPOSTA As String = ""
            Public Property KULSEVNO As String = ""
            Public Property KULAKTIF As Boolean = True
        End Class

    End Class

End Namespace
