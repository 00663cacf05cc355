Imports System.Configuration
Imports ObredexCommon
Imports ObredexCommon.Obredex.Editors

' The start: sign-in through the SQL Server stand-in, and the form chosen by the command line.
Public Class BaslangicTests

    <Fact>
    Public Sub GirisYap_AyarlardakiKullaniciIcinIslemleriDoldurur()
        ' GirisYap is run with the unchanged settings, and the test then checks what it left in
        ' the shared Islemler state: an open connection, the database names, the user's code and
        ' name, the user lists, the module flags and the purchasing folder.
        SelvaVo.Program.GirisYap(SelvaVo.Program.Ayarlar())

        Assert.Equal(ConnectionState.Open, Islemler.Command.Connection.State)
        Assert.Equal("SELVAMASTER", Islemler.MasterName)
        Assert.Equal("SELVA01", Islemler.SirketName)
        Assert.Equal("ADMIN", Islemler.KulKod)
        Assert.Equal("Yönetici", Islemler.KulAdi)
        Assert.Equal("ADMIN", Islemler.KulInfo.KULYETKIKOD)
        Assert.Contains(Islemler.DtKullanicilar.Rows.Cast(Of DataRow), Function(r) r("KULKOD").ToString = "KULLANICI")
        ' The equal counts mean every user in the seeded data must be active.
        Assert.Equal(Islemler.DtKullanicilar.Rows.Count, Islemler.DtKullanicilarAktif.Rows.Count)
        Assert.True(Islemler.Config(0).MdlHizmet)
        Assert.True(IO.Directory.Exists(Islemler.Path.SatinalmaPath))
    End Sub

    <Fact>
    Public Sub GirisYap_BilinmeyenKullaniciyiReddeder()
        Dim ayar As New KeyValueConfigurationCollection
        ' The settings are copied into a new collection, so changing KulKod below leaves the
        ' collection that Ayarlar() returns untouched.
        For Each k As String In SelvaVo.Program.Ayarlar().AllKeys
            ayar.Add(k, SelvaVo.Program.Ayarlar()(k).Value)
        Next
        ayar("KulKod").Value = "YOK"
        Dim ex = Assert.Throws(Of ApplicationException)(Sub() SelvaVo.Program.GirisYap(ayar))
        Assert.Contains("YOK", ex.Message)
    End Sub

    <Fact>
    Public Sub Main_KendiniKapatanFormdaMesajdanSonraHatasizBiter()
        Baslat()
        ' ExitCode is reset first, so the check below fails only if Main itself sets a non-zero
        ' code.
        Environment.ExitCode = 0
        SelvaVo.Program.Main({"FrmSatTeklifOny", "0"})
        Assert.Contains("Onaylanacak Kayıt Bulunamadı ...", Messages.Gecmis)
        Assert.Equal(0, Environment.ExitCode)
    End Sub

    <Fact>
    Public Sub FormOlustur_BilinmeyenFormuSoyler()
        ' An unknown form name must raise ApplicationException rather than return Nothing, and its
        ' message must name the form.
        Dim ex = Assert.Throws(Of ApplicationException)(Function() SelvaVo.Program.FormOlustur({"FrmYok"}))
        Assert.Contains("FrmYok", ex.Message)
    End Sub

End Class
