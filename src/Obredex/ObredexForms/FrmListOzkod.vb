' Stands in for the ERP library's special-code pick list (ObredexForms.FrmListOzkod): the OZELKOD rows of one module and code slot, Result(0).OzKod.
Namespace ObredexForms

    Public Class FrmListOzkod
        Inherits FrmListBase(Of FrmListOzkod.OzkodModel)

        Public Class OzkodModel
            Public Property OzKod As String
            Public Property OzAdi As String
        End Class

        Private ReadOnly _Tip As Integer
        Private ReadOnly _Modul As Integer

        ''' <param name="tip">The code slot (OZKTIP), e.g. 6..8 for a quote's OzKod1..3, 9 for a request line's.</param>
        ''' <param name="modul">The module number (OZKMODUL, an ObredexCommon.Obredex.Enums.Moduller value).</param>
        Public Sub New(tip As Integer, modul As Integer)
            MyBase.New("Özel Kod Listesi", False)
            _Tip = tip
            _Modul = modul
            Kolonlar("OZKKOD", "Özel Kod", "OZKADI", "Açıklama")
        End Sub

        Protected Overrides Function Sorgu(ara As String) As DataTable
            Return Veri.Tablo("SELECT OZKKOD, OZKADI FROM OZELKOD WITH(NOLOCK) WHERE OZKMODUL=@Modul AND OZKTIP=@Tip " &
                "AND ISNULL(OZKKOD,'') + ' ' + ISNULL(OZKADI,'') LIKE @Ara ORDER BY OZKKOD",
                "@Modul", _Modul, "@Tip", _Tip, "@Ara", Veri.Desen(ara))
        End Function

        Protected Overrides Function Model(r As DataRow) As OzkodModel
            Return New OzkodModel With {.OzKod = r("OZKKOD").ToString.Trim, .OzAdi = r("OZKADI").ToString.Trim}
        End Function

    End Class

End Namespace
