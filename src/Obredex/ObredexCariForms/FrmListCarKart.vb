' Stands in for the ERP library's account pick list (ObredexCariForms.FrmListCarKart): CARKART rows, Result(0).CarKod.
Namespace ObredexCariForms

    Public Class FrmListCarKart
        Inherits ObredexForms.FrmListBase(Of FrmListCarKart.CariModel)

        Public Class CariModel
            Public Property CarKod As String
            Public Property CarUnvan As String
        End Class

        Public Sub New(coklu As Boolean)
            MyBase.New("Cari Kart Listesi", coklu)
            Kolonlar("CARKOD", "Cari Kodu", "CARUNVAN", "Ünvanı")
        End Sub

        ''' <summary>
        ''' Tests the search pattern against code and title joined by a space, so one term can match
        ''' either field. ISNULL stops a NULL title from turning the joined text into NULL, which
        ''' would drop the row. At most 1000 rows come back, in code order.
        ''' </summary>
        Protected Overrides Function Sorgu(ara As String) As DataTable
            Return ObredexForms.Veri.Tablo("SELECT TOP 1000 CARKOD, CARUNVAN FROM CARKART WITH(NOLOCK) " &
                "WHERE ISNULL(CARKOD,'') + ' ' + ISNULL(CARUNVAN,'') LIKE @Ara ORDER BY CARKOD", "@Ara", ObredexForms.Veri.Desen(ara))
        End Function

        ''' <summary>
        ''' Both values are trimmed, and a NULL title becomes an empty string.
        ''' </summary>
        Protected Overrides Function Model(r As DataRow) As CariModel
            Return New CariModel With {.CarKod = r("CARKOD").ToString.Trim, .CarUnvan = r("CARUNVAN").ToString.Trim}
        End Function

    End Class

End Namespace
