' Stands in for the ERP library's account card (ObredexCariForms.FrmCariKart): a CARKART row (a SATKART row for a prospect) shown, or a new one saved.
Imports ObredexCommon.Obredex.Enums

Namespace ObredexCariForms

    Public Class FrmCariKart
        Inherits ObredexForms.FrmKartBase

        ''' <summary>What kind of card is opened; Aday is a prospect (SATKART), every other kind a registered account (CARKART).</summary>
        Public Enum PotType
            Cari = 0
            Aday = 1
            Tedarikci = 2
            TedarikciPot = 3
            TedarikPot = 4
            Musteri = 5
            Modul = 6
            Dunamik = 7
        End Enum

        Public Sub New(modul As Moduller, tip As PotType)
            MyBase.New(If(tip = PotType.Aday, "Aday Cari Kartı", "Cari Kart"), "CARKART", "CARKOD", "CARUNVAN")
            If tip = PotType.Aday Then TabloAyarla("SATKART", "SATKOD", "SATUNVAN")
        End Sub

        Public Sub Eski_carkart(carKod As String)
            EskiKayit(carKod)
        End Sub

        Public Sub Yeni_carkart()
            YeniKayit()
        End Sub

    End Class

End Namespace
