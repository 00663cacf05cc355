' Stands in for the ERP library's service pick list (ObredexForms.FrmListHizmet): HIZMET rows, Result(0).HizKod/HizAdi/HizBirim.
Namespace ObredexForms

    ''' <summary>
    ''' Lets the user pick one or several services, depending on coklu, from the HIZMET table,
    ''' searching code and name together; each chosen row becomes a HizmetModel with code, name and
    ''' unit trimmed.
    ''' </summary>
    Public Class FrmListHizmet
        Inherits FrmListBase(Of FrmListHizmet.HizmetModel)

        Public Class HizmetModel
            Public Property HizKod As String
            Public Property HizAdi As String
            Public Property HizBirim As String
        End Class

        Public Sub New(coklu As Boolean)
            MyBase.New("Hizmet Listesi", coklu)
            Kolonlar("HIZKOD", "Hizmet Kodu", "HIZADI", "Hizmet Adı", "HIZBIRIM", "Birim")
        End Sub

        Protected Overrides Function Sorgu(ara As String) As DataTable
            ' TOP 1000 caps the rows listed. The search matches anywhere in "code name", and
            ' ISNULL keeps rows with a null column searchable.
            Return Veri.Tablo("SELECT TOP 1000 HIZKOD, HIZADI, HIZBIRIM FROM HIZMET WITH(NOLOCK) " &
                "WHERE ISNULL(HIZKOD,'') + ' ' + ISNULL(HIZADI,'') LIKE @Ara ORDER BY HIZKOD", "@Ara", Veri.Desen(ara))
        End Function

        Protected Overrides Function Model(r As DataRow) As HizmetModel
            Return New HizmetModel With {.HizKod = r("HIZKOD").ToString.Trim, .HizAdi = r("HIZADI").ToString.Trim, .HizBirim = r("HIZBIRIM").ToString.Trim}
        End Function

    End Class

End Namespace
