' Stands in for the ERP library's stock pick list (ObredexStokForms.FrmListStk): STKKART rows, Result(0).StkKod.
Namespace ObredexStokForms

    Public Class FrmListStk
        Inherits ObredexForms.FrmListBase(Of FrmListStk.StokModel)

        Public Class StokModel
            Public Property StkKod As String
            Public Property StkCins As String
            Public Property StkBirim As String
        End Class

        ''' <param name="coklu">True lets several rows be selected.</param>
        Public Sub New(coklu As Boolean)
            MyBase.New("Stok Listesi", coklu)
            ' The arguments alternate field name and caption.
            Kolonlar("STKKOD", "Stok Kodu", "STKCINSI", "Stok Adı", "STKBIRIM", "Birim")
        End Sub

        Protected Overrides Function Sorgu(ara As String) As DataTable
            ' Code and name are joined with a space, so one search pattern can match either.
            ' ISNULL keeps a null name from turning the whole text null. At most 1000 rows are
            ' returned, ordered by code.
            Return ObredexForms.Veri.Tablo("SELECT TOP 1000 STKKOD, STKCINSI, STKBIRIM FROM STKKART WITH(NOLOCK) " &
                "WHERE ISNULL(STKKOD,'') + ' ' + ISNULL(STKCINSI,'') LIKE @Ara ORDER BY STKKOD", "@Ara", ObredexForms.Veri.Desen(ara))
        End Function

        Protected Overrides Function Model(r As DataRow) As StokModel
            ' Each row becomes a StokModel with trimmed texts.
            Return New StokModel With {.StkKod = r("STKKOD").ToString.Trim, .StkCins = r("STKCINSI").ToString.Trim, .StkBirim = r("STKBIRIM").ToString.Trim}
        End Function

    End Class

End Namespace
