Imports ObredexCommon
Imports ObredexCommon.Obredex.Editors
Imports SelvaVo

' The bulk quote (FrmSatTeklifTop): opened by the request list (Yeni + DtKalem), saved, reopened by Eski.
Public Class FrmSatTeklifTopTests

    ''' <summary>A request row; returns its TALID.</summary>
    Private Shared Function TalepYap(talNo As String) As Integer
        ' The INSERT and SELECT SCOPE_IDENTITY() run as one batch, so the new TALID comes back as
        ' the query result. The request number fills both TALNO and TALTAKIPNO. The requested date
        ' is fixed at 2026-03-05 and the quantity at 12, so later asserts can compare term dates
        ' and supplier quantities against these values.
        Return CInt(Sql("INSERT INTO SATTALEP (TALNO,TALTAR,TALTALEPTAR,TALKODTIP,TALSTKKOD,TALSTKCINS,TALSTKBRM,TALMIKTAR,TALTAKIPNO,TALSATONTAR) " &
                        "VALUES (@p0,GETDATE(),@p1,2,'STK1','Vida',N'Adet',12,@p0,GETDATE()) SELECT SCOPE_IDENTITY()", talNo, New Date(2026, 3, 5)))
    End Function

    ''' <summary>A supplier group of a registered supplier (CARKART, with address and terms) and a candidate (SATKART); returns the group name.</summary>
    Private Shared Function GrupYap(ByRef cariKod As String, ByRef adayKod As String) As String
        ' Fresh codes from YeniKod keep each call apart from earlier rows in the shared database.
        ' The ByRef parameters hand the supplier and candidate codes back, so callers can find
        ' each member's rows after saving.
        Dim grup = YeniKod("GRP")
        cariKod = YeniKod("C")
        adayKod = YeniKod("TED")
        Sql("INSERT INTO CARKART (CARKOD,CARUNVAN,CARYETKILI,CARMUAFGUN) VALUES (@p0,@p1,N'Ali',30)", cariKod, "Cari " & cariKod)
        Sql("INSERT INTO SATKART (SATKOD,SATUNVAN,SATYETKILI,SATMUAFGUN) VALUES (@p0,@p1,N'Veli',0)", adayKod, "Aday " & adayKod)
        ' The registered member carries the group's terms: 30 due days, payment "Vadeli" and
        ' delivery 1. The save test expects the 30 days to reach this supplier's SATTEKFIS.
        Sql("INSERT INTO SATTEDGRP (TEDGRPADI,TEDGRPTIP,TEDGRPKOD,TEDGRPUNVAN,TEDGRPEMAIL,TEDGRPVADEGUN,TEDGRPODEMESEKLI,TEDGRPTESSEKLI) " &
            "VALUES (@p0,'Cari',@p1,@p2,'c@test.local',30,N'Vadeli',1)", grup, cariKod, "Cari " & cariKod)
        ' Both rows share the TEDGRPADI value, which makes them one group. The candidate row sets
        ' only a title and an email; the e-mail test expects mail to both addresses.
        Sql("INSERT INTO SATTEDGRP (TEDGRPADI,TEDGRPTIP,TEDGRPKOD,TEDGRPUNVAN,TEDGRPEMAIL) VALUES (@p0,'Aday',@p1,@p2,'a@test.local')", grup, adayKod, "Aday " & adayKod)
        Return grup
    End Function

    ''' <summary>As the request list's "Teklif Oluştur" does: Yeni, then one DtKalem row per request (term date = requested date).</summary>
    Private Shared Sub SatirEkle(frm As FrmSatTeklifTop, talId As Integer, talNo As String, Optional carKod As String = "")
        ' TALID is assigned as text because the typed row takes it that way. TALCARKOD defaults to
        ' empty, and with an empty customer code btnCarKart stays disabled; a real code enables
        ' it.
        Dim r = frm.DtKalem.NewSATTALEPTEKLIFRow()
        r.TALID = talId.ToString : r.TALNO = talNo : r.TALKODTIP = "2" : r.TALSTKKOD = "STK1" : r.TALSTKCINS = "Vida"
        r.TALSTKBRM = "Adet" : r.TALMIKTAR = 12 : r.TALTALEPTAR = New Date(2026, 3, 5) : r.SATTEKHARTERMINTAR = New Date(2026, 3, 5)
        ' A due date of Nothing leaves the line's due date unset. The per-request note text lets
        ' each line be told apart.
        r.SATTEKHARVADETAR = Nothing : r.SATTEKHARKDVYUZ = 20 : r.SATTEKHARACIKLAMA = "not " & talNo : r.TALCARKOD = carKod
        frm.DtKalem.AddSATTALEPTEKLIFRow(r)
    End Sub

    ''' <summary>A new bulk quote for two requests and a two-member group, saved with F2; returns the form (shown) and the group.</summary>
    Private Shared Function YeniTeklif(ByRef talIds As Integer(), ByRef cariKod As String, ByRef adayKod As String) As FrmSatTeklifTop
        ' Each call makes two new requests and a new group, so repeated calls in one test do not
        ' share rows. The ByRef arguments are overwritten on every call.
        Dim t1 = YeniKod("TLP"), t2 = YeniKod("TLP")
        talIds = {TalepYap(t1), TalepYap(t2)}
        Dim grup = GrupYap(cariKod, adayKod)
        ' Yeni runs before the lines are added, the same order the request list uses. The form is
        ' shown and its messages pumped before the group is chosen and btnTedarikciEkle copies the
        ' group's members into the supplier grid (GridView1).
        Dim frm As New FrmSatTeklifTop
        frm.Yeni()
        SatirEkle(frm, talIds(0), t1)
        SatirEkle(frm, talIds(1), t2)
        frm.Show()
        Application.DoEvents()
        frm.txtTedGrup.SelectedItem = grup
        frm.btnTedarikciEkle.PerformClick()
        frm.txtEvrakNo.Text = YeniKod("EV")
        frm.txtNot.Text = "toplu not"
        ' The form is returned unsaved. Each test decides whether and how to save it.
        Return frm
    End Function

    <Fact>
    Public Sub Kaydet_YazarEskiGeriOkur()
        Baslat()
        Dim talIds As Integer() = Nothing, cariKod = "", adayKod = ""
        Using frm = YeniTeklif(talIds, cariKod, adayKod)
            ' One BandedGridView1 row per request added by SatirEkle.
            Assert.Equal(2, frm.BandedGridView1.DataRowCount)
            frm.btnKaydet.PerformClick()
            Assert.Contains(Messages.Gecmis, Function(m) m.Contains("Kayıt Başarıyla"))
            ' txtRefNo holds the id of the bulk header (SATTEKFISGRP). All later lookups in this
            ' test key on it.
            Dim refNo = CInt(frm.txtRefNo.Text)
            Assert.True(frm.btnYazdir.Enabled)

            ' The bulk quote is spread over several tables: the header keeps the note;
            ' SATTEKHARGRP keeps one line per request, so 2 here; SATTEKFISTED keeps one row per
            ' supplier, each linking through TEDGRPTEKID to that supplier's own SATTEKFIS.
            Dim grp = Tablo("SELECT * FROM SATTEKFISGRP WHERE SATTEKFISID=@p0", refNo)
            Assert.Equal("toplu not", grp.Rows(0)("SATTEKFISNOT").ToString)
            Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM SATTEKHARGRP WHERE SATHARGRPFISID=@p0", refNo)))
            Dim ted = Tablo("SELECT * FROM SATTEKFISTED WHERE TEDGRPFISID=@p0 ORDER BY TEDGRPKOD", refNo)
            Assert.Equal(2, ted.Rows.Count)
            For Each t As DataRow In ted.Rows
                Dim tekId = CInt(t("TEDGRPTEKID"))
                Dim fis = Tablo("SELECT * FROM SATTEKFIS WHERE SATTEKFISID=@p0", tekId)
                ' Each supplier's quote points back to the bulk header and copies the supplier's
                ' code and type from its group row.
                Assert.Equal(refNo, CInt(fis.Rows(0)("SATTEKFISGRPID")))
                Assert.Equal(t("TEDGRPKOD").ToString, fis.Rows(0)("SATTEKFISCARKOD").ToString)
                Assert.Equal(t("TEDGRPTIP").ToString, fis.Rows(0)("SATTEKFISKODTIP").ToString)
                ' Lines are ordered by TALID. The two requests were inserted in the order of
                ' talIds, so the identity values ascend and the arrays compare element by element.
                Dim har = Tablo("SELECT * FROM SATTEKHAR WHERE SATTEKHARFISID=@p0 ORDER BY SATTEKHARTALID", tekId)
                Assert.Equal(talIds, har.Rows.Cast(Of DataRow).Select(Function(h) CInt(h("SATTEKHARTALID"))).ToArray())
                Assert.Equal(New Date(2026, 3, 5), CDate(har.Rows(0)("SATTEKHARTERMINTAR")).Date)
                ' The supplier quantity equals the requested quantity of 12 set in TalepYap and
                ' SatirEkle.
                Assert.Equal(12D, CDec(har.Rows(0)("SATTEKHARTEDMIKTAR")))
            Next
            Dim cari = ted.Rows.Cast(Of DataRow).First(Function(t) t("TEDGRPKOD").ToString = cariKod)
            Assert.Equal("Cari", cari("TEDGRPTIP").ToString)
            ' Only the registered member's group row set TEDGRPVADEGUN (30), and that value shows
            ' up in its quote.
            Assert.Equal(30, CInt(Sql("SELECT SATTEKFISVADEGUN FROM SATTEKFIS WHERE SATTEKFISID=@p0", cari("TEDGRPTEKID"))))
            ' The request moves on to "quote made".
            Assert.Equal(3, CInt(Sql("SELECT TOP 1 SATAKTTIPI FROM SATAKT WHERE SATAKTREFNO=@p0 ORDER BY SATAKTID DESC", talIds(0))))

            ' A second form instance loads the saved quote from the database by refNo while the
            ' first form is still open.
            Using eski As New FrmSatTeklifTop
                eski.Eski(refNo)
                eski.Show()
                Application.DoEvents()
                Assert.Equal(refNo.ToString, eski.txtRefNo.Text)
                Assert.Equal(frm.txtEvrakNo.Text, eski.txtEvrakNo.Text)
                Assert.Equal(2, eski.BandedGridView1.DataRowCount)
                Assert.Equal(New Date(2026, 3, 5), CDate(eski.BandedGridView1.GetRowCellValue(0, "SATTEKHARTERMINTAR")).Date)
                ' Blank rows in the supplier grid are filtered out, and both lists are sorted,
                ' because the grid's row order is not part of the check.
                Dim kodlar = Enumerable.Range(0, eski.GridView1.DataRowCount).Select(Function(i) eski.GridView1.GetRowCellValue(i, "TEDGRPKOD").ToString).Where(Function(k) k <> "").ToList()
                Assert.Equal({adayKod, cariKod}.OrderBy(Function(k) k), kodlar.OrderBy(Function(k) k))
                ' The loaded quote is not "unsaved": it closes without a question.
                Messages.Gecmis.Clear()
                ' Gecmis was cleared just before, so any close question would leave an entry here.
                eski.Close()
                Assert.Empty(Messages.Gecmis)
            End Using

            ' "Kaydet && Yeni" (disabled by the form) saves, then starts an empty bulk quote.
            Assert.False(frm.btnKaydetYeni.Enabled)
            ' After this click the first form is reset to an empty quote: no reference number, no
            ' lines, and a blank first supplier row.
            frm.btnKaydetYeni.PerformClick()
            Assert.Equal("", frm.txtRefNo.Text)
            Assert.Equal(0, frm.BandedGridView1.DataRowCount)
            Assert.Equal("", frm.GridView1.GetRowCellValue(0, "TEDGRPKOD").ToString)
            ' The saved bulk quote still has exactly two supplier rows after the reset.
            Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM SATTEKFISTED WHERE TEDGRPFISID=@p0", refNo)))
        End Using
    End Sub

    <Fact>
    Public Sub Kaydet_YetkiVeZorunluAlanlar()
        Baslat()
        Dim talIds As Integer() = Nothing, cariKod = "", adayKod = ""
        ' No right to add a quote: nothing is written.
        Dim eski = Islemler.KulInfo.KULYETKIKOD
        Islemler.KulInfo.KULYETKIKOD = "YETKISIZ"
        Try
            Using frm = YeniTeklif(talIds, cariKod, adayKod)
                frm.btnKaydet.PerformClick()
                Assert.Equal("", frm.txtRefNo.Text)
                Assert.Contains(Messages.Gecmis, Function(m) m.Contains("Yetkiniz"))
            End Using
        Finally
            Islemler.KulInfo.KULYETKIKOD = eski
        End Try
        ' This checks the supplier code from the first YeniTeklif call. Each later call overwrites
        ' cariKod through ByRef, so the check on the second save uses the second group's code.
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SATTEKFISTED WHERE TEDGRPKOD=@p0", cariKod)))
        ' The save question answered with Cancel: nothing is written either.
        Using frm = YeniTeklif(talIds, cariKod, adayKod)
            ' Cancel answers the save question. The answer is set back to OK straight after the
            ' click, so later prompts are accepted.
            Messages.Cevap = DialogResult.Cancel
            frm.btnKaydet.PerformClick()
            Messages.Cevap = DialogResult.OK
            Assert.Equal("", frm.txtRefNo.Text)
        End Using
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SATTEKFISTED WHERE TEDGRPKOD=@p0", cariKod)))

        ' No supplier, then no line.
        Using frm = YeniTeklif(talIds, cariKod, adayKod)
            ' A blank supplier row is added, then every row is deleted from the last handle down,
            ' so deleting does not shift the handles still to be visited.
            frm.btnSatirEkle.PerformClick()
            For i = frm.GridView1.DataRowCount - 1 To 0 Step -1
                frm.GridView1.DeleteRow(i)
            Next
            Messages.Gecmis.Clear()
            ' With request lines present but no supplier, the save reports the supplier message.
            frm.btnKaydet.PerformClick()
            Assert.Contains("Lütfen Tedarikçi Seçimi Yapınız ...", Messages.Gecmis)
            frm.DtKalem.Clear()
            ' With the lines cleared as well, the save reports the missing-request message, and
            ' the reference number stays empty.
            frm.btnKaydet.PerformClick()
            Assert.Contains("Teklif Oluşturulacak Talep Bulunamadı ...", Messages.Gecmis)
            Assert.Equal("", frm.txtRefNo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SatirdaTedarikciArar_EskiTeklifeEklerVeGunceller()
        Baslat()
        Dim talIds As Integer() = Nothing, cariKod = "", adayKod = ""
        Dim refNo As Integer
        Using frm = YeniTeklif(talIds, cariKod, adayKod)
            frm.btnKaydet.PerformClick()
            refNo = CInt(frm.txtRefNo.Text)
        End Using
        ' A snapshot of the suppliers and their quote ids before the edit. After the save, each of
        ' these pairs must still be present unchanged.
        Dim once = Tablo("SELECT TEDGRPKOD,TEDGRPTEKID FROM SATTEKFISTED WHERE TEDGRPFISID=@p0", refNo)

        ' A third supplier typed into a blank row: its card, first address and terms fill the row.
        Dim kod3 = TestOrtam.YeniKod("C")
        ' A third card with contact "Ayşe" and 45 days. ADRESLER item 1 supplies the email. In
        ' MUHKONTROL, the asserts below show item 2's string as the payment ("Çek") and item 3's
        ' integer as the delivery (2).
        Sql("INSERT INTO CARKART (CARKOD,CARUNVAN,CARYETKILI,CARMUAFGUN) VALUES (@p0,@p1,N'Ayşe',45)", kod3, "Yeni " & kod3)
        Sql("INSERT INTO ADRESLER (ADRMODUL,ADRKOD1,ADRITEMNO,ADRTEL1,ADREMAIL1) VALUES (2,@p0,1,'555',@p1)", kod3, "y@test.local")
        Sql("INSERT INTO MUHKONTROL (MUHKONTMODUL,MUHKONTKOD,MUHKONTISLEM,MUHKONTITEMNO,MUHKONTINT,MUHKONTSTR) VALUES (2,@p0,7,2,0,N'Çek'),(2,@p0,7,3,2,'')", kod3)
        Using frm As New FrmSatTeklifTop
            frm.Eski(refNo)
            frm.Show()
            ' Row handle 2 comes after the two saved suppliers.
            frm.GridView1.FocusedRowHandle = 2
            ' The code is entered without its first character. The next assert shows the row ends
            ' up holding the full card code, along with the card's type, contact, days, email and
            ' terms.
            frm.GridView1.SetFocusedRowCellValue("TEDGRPKOD", kod3.Substring(1))
            Assert.Equal(kod3, frm.GridView1.GetRowCellValue(2, "TEDGRPKOD").ToString)
            Assert.Equal("Cari", frm.GridView1.GetRowCellValue(2, "TEDGRPTIP").ToString)
            Assert.Equal("Ayşe", frm.GridView1.GetRowCellValue(2, "TEDGRPYETKILI").ToString)
            Assert.Equal(45, CInt(frm.GridView1.GetRowCellValue(2, "TEDGRPVADEGUN")))
            Assert.Equal("y@test.local", frm.GridView1.GetRowCellValue(2, "TEDGRPEMAIL").ToString)
            Assert.Equal("Çek", frm.GridView1.GetRowCellValue(2, "TEDGRPODEMESEKLI").ToString)
            Assert.Equal(2, CInt(frm.GridView1.GetRowCellValue(2, "TEDGRPTESSEKLI")))
            frm.btnKaydet.PerformClick()
        End Using
        Dim sonra = Tablo("SELECT TEDGRPKOD,TEDGRPTEKID FROM SATTEKFISTED WHERE TEDGRPFISID=@p0", refNo)
        ' The save adds the third supplier to the existing bulk quote instead of creating a new
        ' one.
        Assert.Equal(3, sonra.Rows.Count)
        ' The earlier suppliers keep their quotes; the new one gets its own, with every line.
        For Each r As DataRow In once.Rows
            Assert.Contains(sonra.Rows.Cast(Of DataRow), Function(x) x("TEDGRPKOD").ToString = r("TEDGRPKOD").ToString AndAlso CInt(x("TEDGRPTEKID")) = CInt(r("TEDGRPTEKID")))
        Next
        Dim tekId = CInt(sonra.Rows.Cast(Of DataRow).First(Function(x) x("TEDGRPKOD").ToString = kod3)("TEDGRPTEKID"))
        ' The new supplier's quote gets both request lines, and each line takes its payment term
        ' "Çek".
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM SATTEKHAR WHERE SATTEKHARFISID=@p0", tekId)))
        Assert.Equal("Çek", Sql("SELECT SATTEKHARODEMESEKLI FROM SATTEKHAR WHERE SATTEKHARFISID=@p0", tekId).ToString)
        ' The bulk quote still has 2 request lines, while SATTEKFIS now has 3 quotes, one per
        ' supplier.
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM SATTEKHARGRP WHERE SATHARGRPFISID=@p0", refNo)))
        Assert.Equal(3, CInt(Sql("SELECT COUNT(*) FROM SATTEKFIS WHERE SATTEKFISGRPID=@p0", refNo)))
    End Sub

    <Fact>
    Public Sub EPosta_TedarikcilereTeklifiGonderir()
        Baslat()
        Dim talIds As Integer() = Nothing, cariKod = "", adayKod = ""
        ' Mail is read from the folder named by SELVAVO_MAIL, or from "selvavo-mail" under the
        ' temp path when that variable is unset.
        Dim klasor = If(Environment.GetEnvironmentVariable("SELVAVO_MAIL"), IO.Path.Combine(IO.Path.GetTempPath(), "selvavo-mail"))
        Using frm = YeniTeklif(talIds, cariKod, adayKod)
            ' Unsaved: refused.
            frm.btnEpostaGonder.PerformClick()
            ' Before the first save the form has no reference number, and sending is refused.
            Assert.Contains("Ekrandaki Bilgi Kayıt Edilmemiş.", Messages.Gecmis)
            frm.btnKaydet.PerformClick()
            Dim gonderilen = -1
            Dim oncekiler = If(IO.Directory.Exists(klasor), IO.Directory.GetFiles(klasor).Length, 0)
            ' The handler is registered before the click that opens the bulk mail form. Gonder's
            ' return value is captured: 2 means one mail per supplier in the group.
            Diyalogda(Of ObredexCrmForms.FrmTopluMail)(Sub(f)
                                                                                      gonderilen = f.Gonder()
                                                                                      f.Close()
                                                                                  End Sub)
            frm.btnEpostaGonder.PerformClick()
            Assert.Equal(2, gonderilen)
            ' Every file in the folder is read. The asserts only need one mail for each group
            ' address to be present.
            Dim postalar = IO.Directory.GetFiles(klasor).Select(Function(d) IO.File.ReadAllText(d)).ToList()
            Assert.Contains(postalar, Function(m) m.Contains("c@test.local"))
            Assert.Contains(postalar, Function(m) m.Contains("a@test.local"))
        End Using
    End Sub

    <Fact>
    Public Sub Kapat_KaydedilmemisDegisiklikteSorar_VadeGunVeTarihBirlikte()
        Baslat()
        Using frm As New FrmSatTeklifTop
            frm.Yeni()
            frm.Show()
            ' days give the date, the date gives the days.
            frm.txtVadeGun.EditValue = 10
            ' Dates are compared by their .Date part so the time of day does not matter. For
            ' example, 10 days from today gives today + 10, and a date of today + 20 gives 20
            ' days.
            Assert.Equal(Now.AddDays(10).Date, CDate(frm.txtVadeTAr.EditValue).Date)
            frm.txtVadeTAr.EditValue = Now.Date.AddDays(20)
            Assert.Equal(20, CInt(frm.txtVadeGun.EditValue))
            ' an edit makes the screen unsaved; Cancel keeps the form open.
            Messages.Cevap = DialogResult.Cancel
            ' Changing the due fields leaves the form unsaved, so Close asks first. With Cancel
            ' the form stays visible; with OK the second Close hides it.
            frm.Close()
            Assert.True(frm.Visible)
            Assert.Contains(Messages.Gecmis, Function(m) m.Contains("Yinede Pencereyi Kapatmak"))
            Messages.Cevap = DialogResult.OK
            frm.Close()
            Assert.False(frm.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub OdakliSatir_TalepAktiviteleriniVeDugmeleriGosterir()
        Baslat()
        Dim talNo = YeniKod("TLP")
        Dim talId = TalepYap(talNo)
        ' A type-1 activity with a text for the request. The focused line shows it in
        ' GridControl3.
        Sql("INSERT INTO SATAKT (SATAKTREFNO,SATAKTTIPI,SATAKTACIKLAMA) VALUES (@p0,1,N'onaylandı')", talId)
        Using frm As New FrmSatTeklifTop
            frm.Yeni()
            SatirEkle(frm, talId, talNo)
            frm.Show()
            Dim akt = CType(frm.GridControl3.DataSource, DataTable)
            Assert.Equal("onaylandı", akt.Rows(0)("SATAKTACIKLAMA").ToString)
            Assert.True(frm.btnTalep.Enabled)
            Assert.True(frm.btnKartBilgileri.Enabled)
            ' The line was added with no customer code, so the customer-card button stays off.
            Assert.False(frm.btnCarKart.Enabled)
            ' a row is inserted at the focused supplier row and deleted again.
            Dim n = frm.GridView1.DataRowCount
            ' A supplier row is inserted at the focused handle 0. Deleting it brings the count
            ' back to n.
            frm.GridView1.FocusedRowHandle = 0
            frm.btnSatirEkle.PerformClick()
            Assert.Equal(n + 1, frm.GridView1.DataRowCount)
            frm.btnSatirSil.PerformClick()
            Assert.Equal(n, frm.GridView1.DataRowCount)
        End Using
    End Sub

    <Fact>
    Public Sub BaslikTedarikci_TekEslesenKartGelir_SegVeDiger()
        Baslat()
        Dim kod = YeniKod("N")
        ' A TBLCASABIT row. While the application kind is Seg, the header lookup fills the title
        ' from it and sets the type to "Kayıtlı", with no not-registered warning.
        Sql("INSERT INTO TBLCASABIT (CARI_KOD,CARI_ISIM) VALUES (@p0,@p1)", kod, "Netsis " & kod)
        ' The application kind is restored in Finally, so a failed assert does not leave later
        ' tests on Seg.
        Dim eski = Islemler.Uygulama
        Islemler.Uygulama = ObredexCommon.Obredex.Enums.Uygulama.Seg
        Try
            Using frm As New FrmSatTeklifTop
                frm.Yeni()
                frm.txtTedKod.Text = kod
                Tus(frm.txtTedKod)
                Assert.Equal("Netsis " & kod, frm.txtTedUnvan.Text)
                Assert.Equal("Kayıtlı", frm.txtTedKodTip.Text)
                Assert.DoesNotContain("Seçmiş Olduğunuz Kart Tabloda Kayıtlı Değil", Messages.Gecmis)
            End Using
        Finally
            Islemler.Uygulama = eski
        End Try
        ' Other kinds: CARKART, with the card's warning and the blacklist notice.
        Dim cari = YeniKod("C")
        ' With any other application kind the lookup reads CARKART. Its CARUYARI text is shown as
        ' a message, and flag 1 in CARKARALISTEFLAG brings the blacklist notice.
        Sql("INSERT INTO CARKART (CARKOD,CARUNVAN,CARUYARI,CARKARALISTEFLAG) VALUES (@p0,@p1,N'Dikkat: vadeli',1)", cari, "Kara " & cari)
        Using frm As New FrmSatTeklifTop
            frm.Yeni()
            frm.txtTedKod.Text = cari
            Tus(frm.txtTedKod)
            Assert.Equal("Kara " & cari, frm.txtTedUnvan.Text)
            Assert.Contains("Dikkat: vadeli", Messages.Gecmis)
            Assert.Contains(Messages.Gecmis, Function(m) m.Contains("Kara Liste"))
        End Using
    End Sub

    <Fact>
    Public Sub TalepListesi_TeklifOlustur_OnayliTalepleriTopluTeklifeGetirir()
        Baslat()
        Dim talNo = YeniKod("TLP")
        Dim talId = TalepYap(talNo)
        ' A type-1 activity is added to the request before the list opens.
        Sql("INSERT INTO SATAKT (SATAKTREFNO,SATAKTTIPI) VALUES (@p0,1)", talId)
        ' The values are read inside the handler, before the opened form is closed, and asserted
        ' after the list is disposed.
        Dim satirlar = -1, termin As Object = Nothing, birim As Object = Nothing
        Using liste As New FrmSatMlzTalepList(ObredexCommon.Obredex.Enums.SatinAlmaDurum.Tumu, False)
            liste.Show()
            Application.DoEvents()
            Dim v = liste.SatTalepGridView1
            ' The request's row is found by TALNO among all rows. First throws if the list does
            ' not contain it.
            Dim h = Enumerable.Range(0, v.DataRowCount).First(Function(i) v.GetRowCellValue(i, "TALNO").ToString = talNo)
            v.SelectRow(h)
            ' The handler is registered before btnTeklifOlustur, so it runs on the bulk quote that
            ' the click opens.
            Diyalogda(Of FrmSatTeklifTop)(Sub(f)
                                                                         satirlar = f.BandedGridView1.DataRowCount
                                                                         termin = f.BandedGridView1.GetRowCellValue(0, "SATTEKHARTERMINTAR")
                                                                         birim = f.BandedGridView1.GetRowCellValue(0, "TALSTKBRM")
                                                                         f.Close()
                                                                     End Sub)
            liste.btnTeklifOlustur.PerformClick()
        End Using
        Assert.Equal(1, satirlar)
        ' Load keeps the term date the list passed in (the requested date).
        Assert.Equal(New Date(2026, 3, 5), CDate(termin).Date)
        ' The line keeps the request's unit.
        Assert.Equal("Adet", birim.ToString)
    End Sub

    <Fact>
    Public Sub KayitliTeklif_YazdirTekTeklifAktivite()
        Baslat()
        Dim talIds As Integer() = Nothing, cariKod = "", adayKod = ""
        ' The CRM setting is saved and restored in Finally, since the test switches it on and
        ' later off.
        Dim crm = Islemler.Config(0).MdlCrm
        Islemler.Config(0).MdlCrm = True
        Try
            Using frm = YeniTeklif(talIds, cariKod, adayKod)
                ' no reference number, no print/mail/activity; the CRM setting shows the activity menu.
                Assert.False(frm.btnYazdir.Enabled)
                Assert.False(frm.btnAktivite.Enabled)
                ' With CRM on, the activity item is visible even while it is still disabled.
                Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Always, frm.btnAktivite.Visibility)
                frm.btnKaydet.PerformClick()
                Dim refNo = CInt(frm.txtRefNo.Text)
                Assert.True(frm.btnAktivite.Enabled)
                frm.GridView1.FocusedRowHandle = 0
                ' The quote id of the focused supplier, used later to check which quote
                ' FrmSatTeklif opens.
                Dim tekId = CInt(frm.GridView1.GetFocusedRowCellValue("TEDGRPTEKID"))

                ' printing needs the design right.
                Dim acildi = False
                Dim eski = Islemler.KulInfo.KULYETKIKOD
                ' A separate form loads the same quote under a right code without the design
                ' right. Its print is refused, and the right is restored in Finally.
                Islemler.KulInfo.KULYETKIKOD = "YETKISIZ"
                Try
                    Using yetkisiz As New FrmSatTeklifTop
                        yetkisiz.Eski(refNo)
                        yetkisiz.btnYazdir.PerformClick()
                    End Using
                Finally
                    Islemler.KulInfo.KULYETKIKOD = eski
                End Try
                Assert.Contains(Messages.Gecmis, Function(m) m.Contains("Yetkiniz"))
                ' With the rights restored, printing on the original form opens the print design
                ' list.
                Diyalogda(Of ObredexForms.FrmListDizaynTip)(Sub(f)
                                                                                            acildi = True
                                                                                            f.Close()
                                                                                        End Sub)
                frm.btnYazdir.PerformClick()
                Assert.True(acildi)

                ' the supplier's own quote opens as FrmSatTeklif.
                Dim ed = CType(frm.secYazdir.CreateEditor(), DevExpress.XtraEditors.ButtonEdit)
                ed.PerformClick(ed.Properties.Buttons(1))
                Dim tek = Application.OpenForms.OfType(Of FrmSatTeklif).Single()
                Assert.Equal(tekId.ToString, tek.txtRefNo.Text)
                Assert.Equal(frm.GridView1.GetFocusedRowCellValue("TEDGRPKOD").ToString, tek.txtTedKod.Text)
                tek.Dispose()

                ' a new activity on the bulk quote.
                Diyalogda(Of ObredexCrmForms.FrmAktivite)(Sub(f)
                                                                                          f.txtKonu.Text = "arandı"
                                                                                          f.Kaydet()
                                                                                          f.Close()
                                                                                      End Sub)
                frm.btnYeniAktivite.PerformClick()
                Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM AKTIVITE WHERE AKTMODUL=43 AND AKTREFNO=@p0", refNo)))
            End Using
            ' A new form created with CRM off hides the activity item.
            Islemler.Config(0).MdlCrm = False
            Using frm As New FrmSatTeklifTop
                frm.Show()
                Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Never, frm.btnAktivite.Visibility)
            End Using
        Finally
            Islemler.Config(0).MdlCrm = crm
        End Try
    End Sub

    ''' <summary>True when the action shows a form of type T (modal: closed at once; modeless: disposed after).</summary>
    Private Shared Function Acar(Of T As Form)(eylem As Action) As Boolean
        ' The handler catches a form of type T shown while the action runs; it marks it seen and
        ' closes it. Disposing the result of Diyalogda ends the watch. Forms of type T still open
        ' afterwards are the modeless ones; they are marked seen and disposed. ToList copies
        ' OpenForms first, so disposing does not change the collection while it is being looped
        ' over.
        Dim goruldu = False
        Dim tm = Diyalogda(Of T)(Sub(f)
                                                                goruldu = True
                                                                f.Close()
                                                            End Sub)
        eylem()
        tm.Dispose()
        For Each f In Application.OpenForms.OfType(Of T).ToList()
            goruldu = True
            f.Dispose()
        Next
        Return goruldu
    End Function

    <Fact>
    Public Sub TalepSatiri_FotografKartlarVeAraclar()
        Baslat()
        Dim talNo = YeniKod("TLP")
        Dim talId = TalepYap(talNo)
        Dim carKod = YeniKod("C")
        Sql("INSERT INTO CARKART (CARKOD,CARUNVAN) VALUES (@p0,'Musteri')", carKod)
        ' The folder is SatinalmaPath plus the request number plus a separator. It holds one PNG
        ' and one text file, and only the PNG is loaded into the slider.
        Dim klasor = Islemler.Path.SatinalmaPath & talNo & IO.Path.DirectorySeparatorChar
        IO.Directory.CreateDirectory(klasor)
        Using b As New Drawing.Bitmap(4, 4)
            b.Save(klasor & "foto.png", Drawing.Imaging.ImageFormat.Png)
        End Using
        IO.File.WriteAllText(klasor & "not.txt", "resim degil")
        Using frm As New FrmSatTeklifTop
            frm.Yeni()
            SatirEkle(frm, talId, talNo, carKod)
            frm.Show()
            ' only the picture files of the request's folder, enlarged on a double-click.
            Assert.Equal(1, frm.imageSlider1.Images.Count)
            ' The double-click handler is not public, so it is found and invoked through
            ' reflection, with the slider as sender.
            Assert.True(Acar(Of ObredexPreview.FrmResim)(Sub() GetType(FrmSatTeklifTop).GetMethod("imageSlider1_DoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {frm.imageSlider1, EventArgs.Empty})))
            Assert.True(frm.btnCarKart.Enabled)
            Assert.True(Acar(Of FrmSatTalepGiris)(Sub() frm.btnTalep.PerformClick()))
            Assert.True(Acar(Of ObredexForms.FrmHizmetKarti)(Sub() frm.btnKartBilgileri.PerformClick()))
            Assert.True(Acar(Of ObredexCariForms.FrmCariKart)(Sub() frm.btnCarKart.PerformClick()))
            Assert.True(Acar(Of ObredexForms.FrmExport)(Sub() frm.btnDisaVer.PerformClick()))
            Assert.True(Acar(Of ObredexForms.FrmListOzkod)(Sub() frm.txtOzkod1.PerformClick(frm.txtOzkod1.Properties.Buttons(0))))
            ' supplier tools and cards.
            frm.GridView1.FocusedRowHandle = 0
            ' The focused supplier row is made a "Cari" row with the customer code, so the
            ' selected-supplier button opens that card.
            frm.GridView1.SetFocusedRowCellValue("TEDGRPTIP", "Cari")
            frm.GridView1.SetFocusedRowCellValue("TEDGRPKOD", carKod)
            Assert.True(Acar(Of ObredexCariForms.FrmCariKart)(Sub() frm.btnRibSeciliTedarik.PerformClick()))
            Assert.True(Acar(Of ObredexCariForms.FrmTedarikciGrubu)(Sub() frm.btnYeniTedarikciGrubu.PerformClick()))
            Assert.True(Acar(Of ObredexForms.FrmExport)(Sub() frm.BarButtonItem24.PerformClick()))
        End Using
    End Sub

End Class
