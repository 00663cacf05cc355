' Stands in for the ERP library's pick list of the other accounting system's accounts (ObredexCariForms.FrmListNCarKart): TBLCASABIT rows, Result(0).CARI_KOD.
Namespace ObredexCariForms

    Public Class FrmListNCarKart
        Inherits ObredexForms.FrmListBase(Of FrmListNCarKart.CariModel)

        Public Class CariModel
            Public Property CARI_KOD As String
            Public Property CARI_ISIM As String
        End Class

        Public Sub New(coklu As Boolean)
            MyBase.New("Cari Listesi", coklu)
            Kolonlar("CARI_KOD", "Cari Kodu", "CARI_ISIM", "Cari İsmi")
        End Sub

        ''' <summary>
        ''' This is the same search as the account list, run over TBLCASABIT. The pattern is tested
        ''' against CARI_KOD and CARI_ISIM joined by a space. ISNULL keeps a NULL name from nulling
        ''' the whole text and dropping the row. At most 1000 rows are returned, sorted by code.
        ''' </summary>
        Protected Overrides Function Sorgu(ara As String) As DataTable
            Return ObredexForms.Veri.Tablo("SELECT TOP 1000 CARI_KOD, CARI_ISIM FROM TBLCASABIT WITH(NOLOCK) " &
                "WHERE ISNULL(CARI_KOD,'') + ' ' + ISNULL(CARI_ISIM,'') LIKE @Ara ORDER BY CARI_KOD", "@Ara", ObredexForms.Veri.Desen(ara))
        End Function

        ''' <summary>
        ''' Both fields are trimmed, and a NULL name gives an empty string.
        ''' </summary>
        Protected Overrides Function Model(r As DataRow) As CariModel
            Return New CariModel With {.CARI_KOD = r("CARI_KOD").ToString.Trim, .CARI_ISIM = r("CARI_ISIM").ToString.Trim}
        End Function

    End Class

End Namespace
