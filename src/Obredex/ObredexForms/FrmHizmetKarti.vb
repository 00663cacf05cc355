' Stands in for the ERP library's service card (ObredexForms.FrmHizmetKarti): a HIZMET row shown, or a new one saved.
Namespace ObredexForms

    Public Class FrmHizmetKarti
        Inherits FrmKartBase

        Public Sub New()
            MyBase.New("Hizmet Kartı", "HIZMET", "HIZKOD", "HIZADI")
        End Sub

        Public Sub eski_hizmet(hizKod As String)
            EskiKayit(hizKod)
        End Sub

        Public Sub Yeni()
            YeniKayit()
        End Sub

    End Class

End Namespace
