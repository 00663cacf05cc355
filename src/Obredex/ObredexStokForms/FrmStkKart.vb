' Stands in for the ERP library's stock card (ObredexStokForms.FrmStkKart): a STKKART row shown, or a new one saved.
Namespace ObredexStokForms

    Public Class FrmStkKart
        Inherits ObredexForms.FrmKartBase

        Public Sub New()
            MyBase.New("Stok Kartı", "STKKART", "STKKOD", "STKCINSI")
        End Sub

        Public Sub Eski_stok(stkKod As String)
            EskiKayit(stkKod)
        End Sub

        Public Sub Yeni_stok()
            YeniKayit()
        End Sub

    End Class

End Namespace
