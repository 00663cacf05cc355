' Stands in for the ERP library's depot pick list (ObredexForms.FrmListDepo): DEPO rows, Result(0).DepKod.
Namespace ObredexForms

    Public Class FrmListDepo
        Inherits FrmListBase(Of FrmListDepo.DepoModel)

        Public Class DepoModel
            Public Property DepKod As String
            Public Property DepAdi As String
        End Class

        Public Sub New()
            MyBase.New("Depo Listesi", False)
            Kolonlar("DEPKOD", "Depo Kodu", "DEPADI", "Depo Adı")
        End Sub

        Protected Overrides Function Sorgu(ara As String) As DataTable
            Return Veri.Tablo("SELECT DEPKOD, DEPADI FROM DEPO WITH(NOLOCK) " &
                "WHERE ISNULL(DEPKOD,'') + ' ' + ISNULL(DEPADI,'') LIKE @Ara ORDER BY DEPKOD", "@Ara", Veri.Desen(ara))
        End Function

        Protected Overrides Function Model(r As DataRow) As DepoModel
            Return New DepoModel With {.DepKod = r("DEPKOD").ToString.Trim, .DepAdi = r("DEPADI").ToString.Trim}
        End Function

    End Class

End Namespace
