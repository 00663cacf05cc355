' Stands in for the ERP library's prospect pick list (ObredexCariForms.FrmListPotKart): SATKART rows, Result(0).SatKod.
Namespace ObredexCariForms

    Public Class FrmListPotKart
        Inherits ObredexForms.FrmListBase(Of FrmListPotKart.PotModel)

        ''' <summary>The screen the list is opened from; it only names the list.</summary>
        Public Enum PotType
            Potansiyel
            Aday
            TEKLIF
            TedarikPot
            Talep
        End Enum

        Public Class PotModel
            Public Property SatKod As String
            Public Property SatUnvan As String
        End Class

        Public Sub New(tip As PotType, coklu As Boolean)
            ' Only Potansiyel gets its own title. Aday, TEKLIF, TedarikPot and Talep all open as
            ' the prospect list, and every kind runs the same SATKART query.
            MyBase.New(If(tip = PotType.Potansiyel, "Potansiyel Müşteri Listesi", "Aday Cari Listesi"), coklu)
            Kolonlar("SATKOD", "Aday Kodu", "SATUNVAN", "Ünvanı")
        End Sub

        ''' <summary>
        ''' The pattern is tested against SATKOD and SATUNVAN joined by a space. ISNULL keeps a NULL
        ''' title from making the text NULL and losing the row. Results are capped at 1000 rows in
        ''' code order.
        ''' </summary>
        Protected Overrides Function Sorgu(ara As String) As DataTable
            Return ObredexForms.Veri.Tablo("SELECT TOP 1000 SATKOD, SATUNVAN FROM SATKART WITH(NOLOCK) " &
                "WHERE ISNULL(SATKOD,'') + ' ' + ISNULL(SATUNVAN,'') LIKE @Ara ORDER BY SATKOD", "@Ara", ObredexForms.Veri.Desen(ara))
        End Function

        ''' <summary>
        ''' Both values are trimmed, and a NULL title becomes an empty string.
        ''' </summary>
        Protected Overrides Function Model(r As DataRow) As PotModel
            Return New PotModel With {.SatKod = r("SATKOD").ToString.Trim, .SatUnvan = r("SATUNVAN").ToString.Trim}
        End Function

    End Class

End Namespace
