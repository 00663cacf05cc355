' Stands in for the ERP library's currency pick list (ObredexForms.FrmListDovizKod): the shared DOVIZ table, Result(0).DovKod.
Namespace ObredexForms

    ''' <summary>
    ''' Lets the user pick a currency from the master database's DOVIZ table, searching code and
    ''' name together; each chosen row becomes a DovizModel with trimmed values.
    ''' </summary>
    Public Class FrmListDovizKod
        Inherits FrmListBase(Of FrmListDovizKod.DovizModel)

        Public Class DovizModel
            Public Property DovKod As String
            Public Property DovAdi As String
        End Class

        Public Sub New()
            MyBase.New("Döviz Listesi", False)
            Kolonlar("DOVKOD", "Döviz Kodu", "DOVADI", "Döviz Adı")
        End Sub

        Protected Overrides Function Sorgu(ara As String) As DataTable
            ' Desen wraps the search in %, so it matches anywhere in "code name". ISNULL stops one
            ' null column from making the whole text null and hiding the row.
            Return Veri.Tablo("SELECT DOVKOD, DOVADI FROM " & Veri.Master("DOVIZ") &
                " WHERE ISNULL(DOVKOD,'') + ' ' + ISNULL(DOVADI,'') LIKE @Ara ORDER BY DOVKOD", "@Ara", Veri.Desen(ara))
        End Function

        Protected Overrides Function Model(r As DataRow) As DovizModel
            Return New DovizModel With {.DovKod = r("DOVKOD").ToString.Trim, .DovAdi = r("DOVADI").ToString.Trim}
        End Function

    End Class

End Namespace
