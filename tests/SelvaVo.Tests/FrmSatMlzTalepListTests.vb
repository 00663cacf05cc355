Imports System.Drawing
Imports ObredexCommon
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Enums
Imports SelvaVo
Imports YS = ObredexCommon.Obredex.Yetki.Satinalma
Imports GV = DevExpress.XtraGrid.Views.Grid
Imports BF = System.Reflection.BindingFlags

' The request list (the start's default form) and the workflow steps it starts. Forms a step opens are handed to
' Diyaloglar's handlers (filled, looked at, closed) while the step runs.
Public Class FrmSatMlzTalepListTests

    ''' <summary>A request of its own (TALNO = TALTAKIPNO = TALSTKKOD = kod, made two days ago); returns its TALID.</summary>
    Friend Shared Function TalepEkle(kod As String, Optional miktar As Decimal = 10, Optional talepTar As Date? = Nothing, Optional carKod As String = "") As Integer
        ' TALNO, TALSTKKOD and TALTAKIPNO all take kod, and TALTAR is two days back. The date in
        ' @p2, ten days ahead by default, fills both TALTALEPTAR and TALSATONTAR.
        Sql("INSERT INTO SATTALEP (TALNO,TALTAR,TALTALEPTAR,TALTALEPEDEN,TALKODTIP,TALSTKKOD,TALSTKCINS,TALSTKBRM,TALMIKTAR,TALDEPO,TALCARKOD,TALSATONTAR,TALTAKIPNO) " &
            "VALUES (@p0,@p1,@p2,'ADMIN',1,@p0,'Test Malzeme','ADET',@p3,'01',@p4,@p2,@p0)", kod, Date.Today.AddDays(-2), If(talepTar, Date.Today.AddDays(10)), miktar, carKod)
        ' The TALID is read back by TALNO, so kod has to be unique, as YeniKod provides.
        Return CInt(Sql("SELECT TALID FROM SATTALEP WHERE TALNO=@p0", kod))
    End Function

    ''' <summary>An activity (state) of a request, some seconds ago so that later ones sort after it.</summary>
    Friend Shared Sub AktiviteEkle(talId As Integer, tip As Integer, Optional saniyeOnce As Integer = 60)
        ' The time is set back by saniyeOnce, 60 by default. Passing a smaller value such as 1
        ' makes that activity newer, so it decides the row's latest state.
        Sql("INSERT INTO SATAKT (SATAKTREFNO,SATAKTTIPI,SATAKTTAR,SATAKTKULKOD) VALUES (@p0,@p1,@p2,'ADMIN')", talId, tip, Now.AddSeconds(-saniyeOnce))
    End Sub

    Friend Shared Function Aktiviteler(talId As Integer) As DataRow()
        ' Ordered by SATAKTID, that is, by insertion, so index 0 is the oldest activity.
        Return Tablo("SELECT SATAKTTIPI,SATAKTACIKLAMA,SATAKTNEDEN FROM SATAKT WHERE SATAKTREFNO=@p0 ORDER BY SATAKTID", talId).Rows.Cast(Of DataRow).ToArray()
    End Function

    ''' <summary>A quote of its own with one line for the request; returns SATTEKFISID.</summary>
    Private Shared Function TeklifEkle(id As Integer, kod As String, Optional carKod As String = "") As Integer
        Sql("INSERT INTO SATTEKFIS (SATTEKFISEVRAKNO,SATTEKFISKODTIP,SATTEKFISCARKOD,SATTEKFISCARUNVAN,SATTEKFISVADETAR) VALUES (@p0,'Cari',@p1,'Tedarikçi',@p2)", kod, carKod, Date.Today)
        ' The header id is looked up by its evrak number kod, so kod must not be reused for
        ' another quote.
        Dim fis = CInt(Sql("SELECT SATTEKFISID FROM SATTEKFIS WHERE SATTEKFISEVRAKNO=@p0", kod))
        ' Adds one line for the request with price 12.5, quantity 5, tracking number kod and a
        ' date a week ahead.
        Sql("INSERT INTO SATTEKHAR (SATTEKHARFISID,SATTEKHARTALID,SATTEKHARFIYAT,SATTEKHARFIYTIP,SATTEKHARTEDMIKTAR,SATTEKHARTAKIPNO,SATTEKHARTERMINTAR) " &
            "VALUES (@p0,@p1,12.5,1,5,@p2,@p3)", fis, id, kod, Date.Today.AddDays(7))
        Return fis
    End Function

    ''' <summary>An order line of the request (same tracking number), linked through SATTAKIP; returns SIPFISREFNO.</summary>
    Private Shared Function SiparisEkle(id As Integer, kod As String, miktar As Decimal, teslim As Decimal) As Integer
        Sql("INSERT INTO SIPFIS (SIPFISEVRAKNO,SIPFISAKFLAG,SIPFISGCFLAG) VALUES (@p0,1,1)", kod)
        Dim fis = CInt(Sql("SELECT SIPFISREFNO FROM SIPFIS WHERE SIPFISEVRAKNO=@p0", kod))
        ' The order line uses kod as both stock code and tracking number; miktar is the ordered
        ' quantity and teslim the delivered one.
        Sql("INSERT INTO SIPHAR (SIPHARREFNO,SIPHARSTKKOD,SIPHARMIKTAR,SIPHARTESMIKTAR,SIPHARTAKIPNO,SIPHARAKFLAG,SIPHARGCFLAG) VALUES (@p0,@p1,@p2,@p3,@p1,1,1)", fis, kod, miktar, teslim)
        ' The SATTAKIP row ties the request's tracking number to the order's, which is how the
        ' list finds the order of a request.
        Sql("INSERT INTO SATTAKIP (TALID,TALTAKIPNO,SIPHARTAKIPNO) VALUES (@p0,@p1,@p1)", id, kod)
        Return fis
    End Function

    ''' <summary>A rights code of its own that allows only these purchasing rights.</summary>
    Friend Shared Function YetkiKodu(ParamArray izinler As YS()) As String
        ' Each call makes a new code, so rights stored under it cannot mix with other tests. Each
        ' given right gets one row with YETIZIN 1, and every other right has no row.
        Dim kod = YeniKod("Y")
        For Each i In izinler
            Sql("INSERT INTO SELVAMASTER..YETKI (YETKOD,YETMODUL,YETNO,YETIZIN) VALUES (@p0,'Satinalma',@p1,1)", kod, CInt(i))
        Next
        Return kod
    End Function

    ''' <summary>The list, shown (Load lists it); with yetkiKod it is built under that rights code.</summary>
    Friend Shared Function ListeAc(Optional durum As SatinAlmaDurum = SatinAlmaDurum.Tumu, Optional dialog As Boolean = False, Optional yetkiKod As String = Nothing) As FrmSatMlzTalepList
        ' The current rights code is replaced only while the form is built and shown. It is
        ' restored in Finally so later tests run with the original code.
        Dim eski = Islemler.KulInfo.KULYETKIKOD
        If yetkiKod IsNot Nothing Then Islemler.KulInfo.KULYETKIKOD = yetkiKod
        Try
            Dim f As New FrmSatMlzTalepList(durum, dialog)
            f.Show()
            ' DoEvents runs the shown form's pending messages, so the list is filled before the
            ' form is returned.
            Application.DoEvents()
            Return f
        Finally
            Islemler.KulInfo.KULYETKIKOD = eski
        End Try
    End Function

    Friend Shared Function Satir(f As FrmSatMlzTalepList, talId As Integer) As Integer
        Dim v = f.SatTalepGridView1
        ' Scans the data rows for the TALID and returns -1 when the request is not listed; tests
        ' use this to assert that a request was filtered out.
        Return Enumerable.Range(0, v.DataRowCount).Where(Function(i) CInt(v.GetRowCellValue(i, "TALID")) = talId).DefaultIfEmpty(-1).First()
    End Function

    Friend Shared Function Deger(f As FrmSatMlzTalepList, talId As Integer, alan As String) As Object
        Return f.SatTalepGridView1.GetRowCellValue(Satir(f, talId), alan)
    End Function

    ''' <summary>Selects exactly these requests and focuses the first.</summary>
    Friend Shared Sub Sec(f As FrmSatMlzTalepList, ParamArray talIdler As Integer())
        ' The selection is cleared first so rows chosen earlier do not carry over. The first id is
        ' focused because the detail panels and several steps follow the focused row.
        f.SatTalepGridView1.ClearSelection()
        f.SatTalepGridView1.FocusedRowHandle = Satir(f, talIdler(0))
        For Each id In talIdler
            f.SatTalepGridView1.SelectRow(Satir(f, id))
        Next
    End Sub

    ''' <summary>
    ''' Runs eylem. Each form that opens meanwhile is handed, in order, to the next of isle (which may fill it,
    ''' set its DialogResult or open the next), then closed. Returns the forms seen.
    ''' </summary>
    Friend Shared Function Diyaloglar(eylem As Action, ParamArray isle As Action(Of Form)()) As List(Of Form)
        ' Forms that were already open before eylem are never handed to a handler.
        Dim once = Application.OpenForms.Cast(Of Form).ToList()
        Dim gorulen As New List(Of Form)
        ' A WinForms timer ticks on the UI thread, so it fires only while a message loop runs,
        ' such as the modal loop of a dialog that eylem opens.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick,
            Sub()
                ' Each tick takes at most one new visible form; any other form waits for the next
                ' tick, so forms are handled in the order they are found.
                Dim fr = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible AndAlso Not once.Contains(x) AndAlso Not gorulen.Contains(x))
                If fr Is Nothing Then Return
                gorulen.Add(fr)
                ' The index is fixed before BeginInvoke, so each form gets its own handler even
                ' when later forms are seen before its handler runs.
                Dim i = gorulen.Count - 1
                ' Run from the form's own loop, so that the timer keeps looking while isle opens the next one.
                fr.BeginInvoke(New MethodInvoker(
                    Sub()
                        Try
                            ' Forms beyond the number of handlers given, or with a Nothing
                            ' handler, are only closed.
                            If i < isle.Length AndAlso isle(i) IsNot Nothing Then isle(i)(fr)
                        Finally
                            ' A handler that sets DialogResult on a modal form already ends it, so
                            ' Close runs only on forms that are still visible.
                            If Not fr.IsDisposed AndAlso fr.Visible Then fr.Close()
                        End Try
                    End Sub))
            End Sub
        t.Start()
        Try
            eylem()
        Finally
            ' The timer is disposed even if eylem throws, so it cannot go on handling forms of
            ' later tests.
            t.Dispose()
        End Try
        Return gorulen
    End Function

    ''' <summary>Answers an XtraInputBox with the text.</summary>
    Friend Shared Function Yanit(metin As String) As Action(Of Form)
        Return Sub(fr)
                   ' The input box's first TextBox takes the answer; an empty answer is used to
                   ' check that a step is refused.
                   fr.Controls.OfType(Of TextBox).First().Text = metin
                   fr.DialogResult = DialogResult.OK
               End Sub
    End Function

    <Fact>
    Public Sub ListeSonDurumlaYenileKapatVeListeHakki()
        Baslat()
        Dim id = TalepEkle(YeniKod("TL"))
        AktiviteEkle(id, SatinAlmaTalepleri.Onay_Ok)
        Using f = ListeAc()
            ' After an Onay_Ok activity, SONDURUM is expected to be 4.
            Assert.Equal(4, CInt(Deger(f, id, "SONDURUM")))
            Assert.Equal("ADMIN", Deger(f, id, "OLUSTURAN").ToString)
            ' This activity is set only one second back, so it is newer than the first, and the
            ' refresh by BarButtonItem2 shows 6.
            AktiviteEkle(id, SatinAlmaTalepleri.Onay_Surecinde, 1)
            f.BarButtonItem2.PerformClick()
            Assert.Equal(6, CInt(Deger(f, id, "SONDURUM")))
            ' "Ekleyen" names the first activity's user, whoever acted last.
            Sql("INSERT INTO SATAKT (SATAKTREFNO,SATAKTTIPI,SATAKTTAR,SATAKTKULKOD) VALUES (@p0,6,GETDATE(),'KULLANICI')", id)
            f.BarButtonItem2.PerformClick()
            Assert.Equal("ADMIN", Deger(f, id, "OLUSTURAN").ToString)
            ' BarButtonItem3 is expected to close the list.
            f.BarButtonItem3.PerformClick()
            Assert.False(f.Visible)
        End Using
        ' Without the list right nothing is listed.
        Using f = ListeAc(yetkiKod:="YETKISIZ")
            Assert.Equal(0, f.SatTalepGridView1.DataRowCount)
            Assert.Contains(Messages.Gecmis, Function(m) m.Contains("Yetkiniz"))
        End Using
    End Sub

    <Fact>
    Public Sub DurumSuzgeci_IkiSorgudaDaSonDurumaGoreSuzer()
        Baslat()
        Dim fiyat = TalepEkle(YeniKod("TL"))
        AktiviteEkle(fiyat, SatinAlmaDurum.Fiyat_Bekliyor)
        Dim yeni = TalepEkle(YeniKod("TL"))
        Dim eski = Islemler.Uygulama
        ' The application kind is switched here and restored in Finally. The list uses a different
        ' query for each kind, and both queries must filter on the latest state.
        Islemler.Uygulama = Uygulama.obredexNET
        Try
            ' Opened as a dialog, the list allows only one selected row.
            Using f = ListeAc(SatinAlmaDurum.Fiyat_Bekliyor, True)
                Assert.Equal("Fiyat Bekleyen Talepler", f.Text)
                Assert.True(Satir(f, fiyat) >= 0 AndAlso Satir(f, yeni) = -1)
                ' Every listed row must have SONDURUM 3, including rows from other tests.
                Assert.All(Enumerable.Range(0, f.SatTalepGridView1.DataRowCount), Sub(i) Assert.Equal(3, CInt(f.SatTalepGridView1.GetRowCellValue(i, "SONDURUM"))))
                Assert.False(f.SatTalepGridView1.OptionsSelection.MultiSelect)
            End Using
            ' A list of states, as the quote form opens it.
            Using f As New FrmSatMlzTalepList(New List(Of Integer) From {0, 1}, True)
                f.Show()
                Assert.True(Satir(f, yeni) >= 0 AndAlso Satir(f, fiyat) = -1)
            End Using
        Finally
            Islemler.Uygulama = eski
        End Try
        ' The plain application's query works SONDURUM out itself and filters on it too.
        Using f As New FrmSatMlzTalepList(New List(Of Integer) From {0, 1}, True)
            f.Show()
            Assert.True(Satir(f, yeni) >= 0 AndAlso Satir(f, fiyat) = -1)
        End Using
    End Sub

    <Fact>
    Public Sub SatirlarDurumaGoreBoyanirGecikenTarihKirmizi()
        Baslat()
        ' This request's TALTALEPTAR is three days in the past, while the other request keeps the
        ' default ten days ahead.
        Dim geciken = TalepEkle(YeniKod("TL"), talepTar:=Date.Today.AddDays(-3))
        AktiviteEkle(geciken, SatinAlmaDurum.KONTROLDE)
        Dim zamaninda = TalepEkle(YeniKod("TL"))
        Using f = ListeAc()
            Dim renk As New Dictionary(Of String, Integer)
            ' Records each painted cell's back colour under TALID plus field name. Only cells that
            ' are actually painted are recorded, which is why the loop below focuses each one.
            AddHandler f.SatTalepGridView1.RowCellStyle,
                Sub(s, e) renk(f.SatTalepGridView1.GetRowCellValue(e.RowHandle, "TALID").ToString & e.Column.FieldName) = e.Appearance.BackColor.ToArgb
            ' Bring both cells of both rows into view, so that they are painted.
            For Each id In {geciken, zamaninda}
                For Each alan In {"SONDURUM", "TALTALEPTAR"}
                    f.SatTalepGridView1.FocusedRowHandle = Satir(f, id)
                    f.SatTalepGridView1.FocusedColumn = f.SatTalepGridView1.Columns.ColumnByFieldName(alan)
                    f.Refresh()
                    Application.DoEvents()
                Next
            Next
            ' The overdue date cell uses the skin's Critical colour and the on-time one does not.
            ' The SONDURUM cells get fixed colours that differ between the KONTROLDE row and the
            ' row without activity.
            Dim kritik = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Critical.ToArgb
            Assert.Equal(Color.FromArgb(250, 47, 36).ToArgb, renk(geciken & "SONDURUM"))
            Assert.Equal(kritik, renk(geciken & "TALTALEPTAR"))
            Assert.NotEqual(kritik, renk(zamaninda & "TALTALEPTAR"))
            Assert.Equal(Color.FromArgb(237, 121, 20).ToArgb, renk(zamaninda & "SONDURUM"))
        End Using
    End Sub

    <Fact>
    Public Sub TalepOnay_OnayBekleyenleriOnayFormunaVerir()
        Baslat()
        ' A request with no activity is expected to count as waiting for approval; onayli gets a
        ' Talep_Onaylandi activity.
        Dim bekleyen = TalepEkle(YeniKod("TL"))
        Dim onayli = TalepEkle(YeniKod("TL"))
        AktiviteEkle(onayli, SatinAlmaTalepleri.Talep_Onaylandi)
        Using f = ListeAc()
            Dim verilen As New List(Of String)
            ' Both rows are selected, but the approval form should receive only the waiting one,
            ' read from its Dt as TALID plus TALDURUM.
            Dim acilan = Diyaloglar(Sub()
                                        Sec(f, bekleyen, onayli)
                                        f.btnTalepOnay.PerformClick()
                                    End Sub,
                                    Sub(fr) verilen.AddRange(DirectCast(fr, FrmSatTalepOnay).Dt.Rows.Cast(Of DataRow).Select(Function(r) r("TALID").ToString & r("TALDURUM").ToString)))
            Assert.IsType(Of FrmSatTalepOnay)(Assert.Single(acilan))
            Assert.Equal({bekleyen & "Onay Bekliyor"}, verilen)
            ' The approved row is skipped and shows its state; with nothing waiting no form opens.
            Assert.Equal("1", Deger(f, onayli, "SONDURUM").ToString)
            ' With only the approved row selected, no form opens and the step stops with a
            ' message.
            Assert.Empty(Diyaloglar(Sub()
                                        Sec(f, onayli)
                                        f.btnTalepOnay.PerformClick()
                                    End Sub))
            Assert.Contains("Onay Bekleyen Talep Bulunamadı ...", Messages.Gecmis)
        End Using
    End Sub

    <Fact>
    Public Sub TeklifOnayaGonder_HepsiOnayOkIseAktiviteYazar()
        Baslat()
        Dim hazir = TalepEkle(YeniKod("TL"))
        AktiviteEkle(hazir, SatinAlmaTalepleri.Onay_Ok)
        Dim surecte = TalepEkle(YeniKod("TL"))
        AktiviteEkle(surecte, SatinAlmaTalepleri.Onay_Surecinde)
        Dim yeni = TalepEkle(YeniKod("TL"))
        Using f = ListeAc()
            ' A request not in the approval process stops the step with nothing written.
            Sec(f, hazir, yeni)
            ' hazir has Onay_Ok but yeni has no activity, so the step stops. Focus moves to the
            ' row that stopped it, and nothing is written for hazir.
            f.btnTeklifGonder.PerformClick()
            Assert.Contains("Talep Onay Sürecinde Değil ...", Messages.Gecmis)
            Assert.Single(Aktiviteler(hazir))
            Assert.Equal(Satir(f, yeni), f.SatTalepGridView1.FocusedRowHandle)

            ' With hazir (Onay_Ok) and surecte (Onay_Surecinde) selected, hazir gets a second
            ' activity of type 6 with a fixed description. surecte gets none, and hazir's SONDURUM
            ' becomes 6.
            Sec(f, hazir, surecte)
            f.btnTeklifGonder.PerformClick()
            Dim a = Aktiviteler(hazir)
            Assert.Equal(6, CInt(a(1)("SATAKTTIPI")))
            Assert.Equal("Yönetici Tarafından Teklif Onaya Gönderildi.", a(1)("SATAKTACIKLAMA").ToString)
            Assert.Single(Aktiviteler(surecte))
            Assert.Equal(6, CInt(Deger(f, hazir, "SONDURUM")))
        End Using
    End Sub

    <Fact>
    Public Sub SiparisEmri_OdakliTekliftenSiparisFormunuDoldurur()
        Baslat()
        Dim kod = YeniKod("TL")
        Dim car = YeniKod("C")
        Dim id = TalepEkle(kod, 5)
        ' The supplier card exists so the order form can take over the quote's supplier code.
        Sql("INSERT INTO CARKART (CARKOD,CARUNVAN) VALUES (@p0,'Tedarikçi')", car)
        Dim fis = TeklifEkle(id, kod, car)
        Using f = ListeAc()
            Sec(f, id)
            ' Focusing the request filled the quotes panel; the order is made from its focused quote.
            Assert.Equal(fis, CInt(f.GridViewTeklifList.GetFocusedRowCellValue("SATTEKFISID")))
            Dim cari = ""
            Dim satirlar As DataRow() = Nothing
            ' The first form is FrmSipFisTipList, whose Sec picks a type and opens FrmSiparis. The
            ' second handler reads the supplier code and the rows that have a stock code.
            Dim acilan = Diyaloglar(Sub() f.btnSiparis.PerformClick(),
                                    Sub(fr) DirectCast(fr, ObredexOrderForms.FrmSipFisTipList).Sec(),
                                    Sub(fr)
                                        Dim s = DirectCast(fr, ObredexOrderForms.FrmSiparis)
                                        cari = s.txtcarkod.Text
                                        satirlar = DirectCast(s.GridControl1.DataSource, DataTable).Select("SIPHARSTKKOD <> ''")
                                    End Sub)
            Assert.Equal(2, acilan.Count)
            Assert.Equal(car, cari)
            Dim r = Assert.Single(satirlar)
            ' The order row takes the stock code, the request's quantity 5, the quote price 12.5
            ' and the request id in SIPHAREKINT1. The price is printed with the invariant culture
            ' so it uses a dot.
            Assert.Equal({kod, "5", "12.5", id.ToString}, {r("SIPHARSTKKOD").ToString, CDec(r("SIPHARMIKTAR")).ToString("0.##"), CDec(r("SIPHARFIYAT")).ToString("0.##", Globalization.CultureInfo.InvariantCulture), r("SIPHAREKINT1").ToString})
        End Using
    End Sub

    <Fact>
    Public Sub TeklifOlusturVeTeklifOnayFormlariTalepleriAlir()
        Baslat()
        Dim onayli = TalepEkle(YeniKod("TL"))
        AktiviteEkle(onayli, SatinAlmaTalepleri.Talep_Onaylandi)
        Dim kod = YeniKod("TL")
        Dim surecte = TalepEkle(kod)
        AktiviteEkle(surecte, SatinAlmaTalepleri.Onay_Surecinde)
        TeklifEkle(surecte, kod)
        Using f = ListeAc()
            ' only approved requests become quote lines.
            Dim kalem As New List(Of String)
            ' Of the two selected requests, only the approved one becomes a quote line, even
            ' though surecte already has a quote.
            Dim acilan = Diyaloglar(Sub()
                                        Sec(f, onayli, surecte)
                                        f.btnTeklifOlustur.PerformClick()
                                    End Sub,
                                    Sub(fr) kalem.AddRange(DirectCast(fr, FrmSatTeklifTop).DtKalem.Rows.Cast(Of DataRow).Select(Function(r) r("TALID").ToString)))
            Assert.IsType(Of FrmSatTeklifTop)(Assert.Single(acilan))
            Assert.Equal({onayli.ToString}, kalem)
            ' surecte alone gives no quote lines, so no form opens and a message is shown instead.
            Sec(f, surecte)
            f.btnTeklifOlustur.PerformClick()
            Assert.Contains("Teklif Oluşturulacak Talep Bulunamadı ...", Messages.Gecmis)

            ' the quote approval form (modeless) gets the chosen request.
            f.btnTeklifOnay.PerformClick()
            ' The quote approval form is modeless, so it is found in OpenForms after DoEvents and
            ' closed in Finally; it gets the focused request, surecte.
            Application.DoEvents()
            Dim ony = Assert.Single(Application.OpenForms.OfType(Of FrmSatTeklifOny).ToList())
            Try
                Assert.Equal(surecte, CInt(Assert.Single(DirectCast(ony.GridControl1.DataSource, DataTable).Rows.Cast(Of DataRow))("TALID")))
            Finally
                ony.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TalepTeklifSiparisVeKartlarAcilir()
        Baslat()
        Dim kod = YeniKod("TL")
        Dim id = TalepEkle(kod, carKod:="C1")
        TeklifEkle(id, kod)
        SiparisEkle(id, kod, 10, 0)
        ' Opened as a dialog, btnDuzenle returns the chosen ids in IResult and ends the dialog
        ' with OK instead of opening a form.
        Using f = ListeAc(SatinAlmaDurum.Tumu, True)
            Sec(f, id)
            f.btnDuzenle.PerformClick()
            Assert.Equal({id}, f.IResult)
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
        Using f = ListeAc()
            Sec(f, id)
            Dim goruldu As New List(Of String)
            ' Builds a handler that records each form's type name and a text read from it, so the
            ' order of the opened forms can be compared.
            Dim yaz = Function(tx As Func(Of Form, String)) CType(Sub(fr As Form) goruldu.Add(fr.GetType.Name & ":" & tx(fr)), Action(Of Form))
            Dim kart = yaz(Function(fr) DirectCast(fr, ObredexForms.FrmKartBase).txtKod.Text)
            Dim siparis = yaz(Function(fr) DirectCast(fr, ObredexOrderForms.FrmSiparis).txtEvrakNo.Text)
            ' The handlers follow the opening order: the request entry with its number, an empty
            ' request entry from BarButtonItem1, the quote, the order twice, the supplier card
            ' (C1) and the stock card (kod).
            Diyaloglar(Sub()
                           f.btnDuzenle.PerformClick()
                           f.BarButtonItem1.PerformClick()
                           ' OnDoubleClick is protected on Control, so it is invoked by reflection
                           ' to double-click the quotes panel (GridControl3) and the orders panel
                           ' (GridControl2).
                           GetType(Control).GetMethod("OnDoubleClick", BF.Instance Or BF.NonPublic).Invoke(f.GridControl3, {EventArgs.Empty})
                           GetType(Control).GetMethod("OnDoubleClick", BF.Instance Or BF.NonPublic).Invoke(f.GridControl2, {EventArgs.Empty})
                           f.btnSiparisGoruntule.PerformClick()
                           Application.DoEvents()
                           f.btnMusteriInfo.PerformClick()
                           f.BarButtonItem15.PerformClick()
                       End Sub,
                       yaz(Function(fr) DirectCast(fr, FrmSatTalepGiris).txtTalepNo.Text), yaz(Function(fr) ""),
                       yaz(Function(fr) DirectCast(fr, FrmSatTeklif).txtEvrakNo.Text), siparis, siparis, kart, kart)
            Assert.Equal({"FrmSatTalepGiris:" & kod, "FrmSatTalepGiris:", "FrmSatTeklif:" & kod, "FrmSiparis:" & kod, "FrmSiparis:" & kod,
                          "FrmCariKart:C1", "FrmStkKart:" & kod}, goruldu)
        End Using
    End Sub

    <Fact>
    Public Sub DetayPanelleriVeTeslimAlinincaAkisKapanir()
        Baslat()
        Dim kod = YeniKod("TL")
        Dim id = TalepEkle(kod, 10, carKod:="C1")
        ' A SatinAlmada activity plus an order of 10 with 4 delivered are expected to give
        ' SONDURUM 11.
        AktiviteEkle(id, SatinAlmaTalepleri.SatinAlmada)
        Dim tek = TeklifEkle(id, kod)
        Dim fis = SiparisEkle(id, kod, 10, 4)
        Using f = ListeAc()
            Sec(f, id)
            Assert.Equal(11, CInt(f.SatTalepGridView1.GetFocusedRowCellValue("SONDURUM")))
            ' The detail panels hold the request's one quote, its one order and its one activity.
            Assert.Equal(tek, CInt(Assert.Single(DirectCast(f.GridControl3.DataSource, DataTable).Rows.Cast(Of DataRow))("SATTEKFISID")))
            Assert.Equal(fis, CInt(Assert.Single(DirectCast(f.GridControl2.DataSource, DataTable).Rows.Cast(Of DataRow))("SIPFISREFNO")))
            Assert.Equal(1, f.ObredexSatinalmaAktiviteList1.GridView2.DataRowCount)
            Assert.True(f.btnTalepOnay.Enabled AndAlso f.btnMusteriInfo.Enabled)
            ' Fully received: state 9 closes the workflow steps.
            Sql("UPDATE SIPHAR SET SIPHARTESMIKTAR=10 WHERE SIPHARTAKIPNO=@p0", kod)
            f.BarButtonItem2.PerformClick()
            Sec(f, id)
            Assert.Equal(9, CInt(f.SatTalepGridView1.GetFocusedRowCellValue("SONDURUM")))
            Assert.False(f.btnTalepOnay.Enabled OrElse f.btnTeklifOlustur.Enabled OrElse f.btnSiparis.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TalepIptal_HakVeNedenIle()
        Baslat()
        Dim id = TalepEkle(YeniKod("TL"))
        ' Without the right the reason is not even asked.
        Using f = ListeAc(yetkiKod:=YetkiKodu(YS.SatinAlmaTalepListeGorme))
            ' Only the list right is granted, so BarButtonItem20 opens no input box at all.
            Sec(f, id)
            Assert.Empty(Diyaloglar(Sub() f.BarButtonItem20.PerformClick()))
        End Using
        Using f = ListeAc()
            Sec(f, id)
            ' An empty reason writes nothing. With a reason, one activity of type 8 stores the
            ' reason and a fixed description.
            Diyaloglar(Sub() f.BarButtonItem20.PerformClick(), Yanit(""))
            Assert.Empty(Aktiviteler(id))
            Diyaloglar(Sub() f.BarButtonItem20.PerformClick(), Yanit("Vazgeçildi"))
            Dim a = Assert.Single(Aktiviteler(id))
            Assert.Equal({"8", "Vazgeçildi", "Yönetici Tarafından Talep İptal Edildi ..."}, {a("SATAKTTIPI").ToString, a("SATAKTNEDEN").ToString, a("SATAKTACIKLAMA").ToString})
        End Using
    End Sub

    <Fact>
    Public Sub TeklifHazirlanacagaDonus_SiparisBagliysaReddeder()
        Baslat()
        Dim kod = YeniKod("TL")
        Dim id = TalepEkle(kod)
        ' The three activities are set at decreasing age, so Onay_Surecinde is the newest and
        ' gives the row's latest state.
        AktiviteEkle(id, SatinAlmaTalepleri.Talep_Onaylandi, 120)
        AktiviteEkle(id, SatinAlmaTalepleri.Teklif_Olusturuldu, 90)
        AktiviteEkle(id, SatinAlmaTalepleri.Onay_Surecinde, 60)
        ' The SATTAKIP link plus an order line with the same tracking number make the request
        ' count as tied to an order.
        Sql("INSERT INTO SATTAKIP (TALID,TALTAKIPNO,SIPHARTAKIPNO) VALUES (@p0,@p1,@p1)", id, kod)
        Sql("INSERT INTO SIPHAR (SIPHARTAKIPNO) VALUES (@p0)", kod)
        Using f = ListeAc()
            Sec(f, id)
            ' While the request is tied to an order, the step is refused and all three activities
            ' stay.
            f.btnTalDurumGuncelle.PerformClick()
            Assert.Contains(Messages.Gecmis, Function(m) m.StartsWith("Talebin Sipariş İle Bağlantısı Bulunmaktadır."))
            Assert.Equal(3, Aktiviteler(id).Length)

            ' Once the order line is gone, the step replaces the activities with a single one of
            ' type 1 and removes the SATTAKIP link.
            Sql("DELETE FROM SIPHAR WHERE SIPHARTAKIPNO=@p0", kod)
            f.btnTalDurumGuncelle.PerformClick()
            Assert.Equal({"1"}, Aktiviteler(id).Select(Function(r) r("SATAKTTIPI").ToString))
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SATTAKIP WHERE TALID=@p0", id)))
            ' Only state 6 can be taken back.
            Sec(f, id)
            ' The row is focused again after the step. Its latest state is no longer 6, so a
            ' second try is refused.
            f.btnTalDurumGuncelle.PerformClick()
            Assert.Contains("Talep Durumu Güncellemek İçin Uygun Değil!", Messages.Gecmis)
        End Using
    End Sub

    <Fact>
    Public Sub TeslimAlindiVeKalanMiktarIcinTalep()
        Baslat()
        Dim uygun = TalepEkle(YeniKod("TL"))
        AktiviteEkle(uygun, SatinAlmaDurum.Fiyat_Bekliyor)
        Dim kod = YeniKod("TL")
        Dim kismi = TalepEkle(kod, 100)
        SiparisEkle(kismi, kod, 40, 0)
        Using f = ListeAc()
            ' uygun has a Fiyat_Bekliyor activity. kismi has no activity and an order of 40 of its
            ' 100, with nothing delivered.
            Sec(f, uygun, kismi)
            f.btnTeslimAlındıGuncelle.PerformClick()
            ' Only uygun gets a type 9 activity, and the message reports one updated and one
            ' unsuitable request.
            Assert.Equal(9, CInt(Aktiviteler(uygun)(1)("SATAKTTIPI")))
            Assert.Empty(Aktiviteler(kismi))
            Assert.Contains(Messages.Gecmis, Function(m) m.StartsWith("1 Adet Talep Başarıyla Güncellendi.") AndAlso m.Contains("1 Adet Uygun Olmayan"))

            ' a new request for the part not ordered; nothing for a request with nothing ordered.
            Sec(f, kismi)
            ' The new request points to kismi through TALESKIID and takes the part not ordered:
            ' 100 - 40 = 60.
            f.btnKalTalepOlustur.PerformClick()
            Assert.Equal(60D, CDec(Sql("SELECT TALMIKTAR FROM SATTALEP WHERE TALESKIID=@p0", kismi)))
            Sec(f, uygun)
            ' uygun has no order and so no remainder: the step is refused and no request points to
            ' it.
            f.btnKalTalepOlustur.PerformClick()
            Assert.Contains(Messages.Gecmis, Function(m) m.StartsWith("Seçilen Talep İçin Kalan Miktar Bulunamadı ..."))
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SATTALEP WHERE TALESKIID=@p0", uygun)))
        End Using
    End Sub

    <Fact>
    Public Sub DisaAktarMenuSecimVeOzet()
        Baslat()
        Dim a = TalepEkle(YeniKod("TL"))
        Dim b = TalepEkle(YeniKod("TL"))
        Using f = ListeAc()
            Sec(f, a)
            Dim basliklar As New List(Of String)
            Dim yaz As Action(Of Form) = Sub(fr) basliklar.Add(fr.Text)
            ' The header button of panelContainer2 with GroupIndex 1 is the one that exports the
            ' dock panel.
            Dim dugme = f.panelContainer2.CustomHeaderButtons.First(Function(x) CType(x, DevExpress.XtraEditors.ButtonPanel.IBaseButton).Properties.GroupIndex = 1)
            ' Runs three exports in order: the main grid (BarButtonItem5), the dock panel's header
            ' button and SimpleButton5 on the second tab. Each export window's title is recorded.
            Diyaloglar(Sub()
                           f.BarButtonItem5.PerformClick()
                           f.panelContainer2.PerformCustomButtonClick(dugme)
                           f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2
                           Application.DoEvents()
                           f.SimpleButton5.PerformClick()
                       End Sub, yaz, yaz, yaz)
            Assert.Equal({"Dışa Aktar - " & f.Text, "Dışa Aktar - " & f.DockPanel1.Text, "Dışa Aktar - " & f.Text & " (Özet)"}, basliklar)

            ' one pivot field a grid column; the layout is saved per user and reset.
            Dim dosya = Islemler.LayoutPath & Islemler.KulKod & "_PivotGridControl1"
            ' The layout file is deleted first, so its existence afterwards proves that
            ' SimpleButton1 saved it under the user's code.
            IO.File.Delete(dosya)
            f.SimpleButton1.PerformClick()
            Assert.True(IO.File.Exists(dosya))
            f.PivotGridControl1.Fields.Clear()
            ' After the fields are cleared, SimpleButton2 rebuilds one pivot field per grid
            ' column.
            f.SimpleButton2.PerformClick()
            Assert.Equal(f.SatTalepGridView1.Columns.Count, f.PivotGridControl1.Fields.Count)
            f.XtraTabControl1.SelectedTabPage = f.XtraTabPage1

            ' a right-click on a cell of a data row shows the row menu.
            Dim hi As New GV.ViewInfo.GridHitInfo With {.HitTest = GV.ViewInfo.GridHitTest.RowCell, .RowHandle = Satir(f, a)}
            ' A hit on a row cell of a data row, passed to the protected OnPopupMenuShowing, is
            ' expected to open PopupMenu1.
            f.SatTalepGridView1.GetType().GetMethod("OnPopupMenuShowing", BF.Instance Or BF.NonPublic).
                Invoke(f.SatTalepGridView1, {New GV.PopupMenuShowingEventArgs(GV.GridMenuType.Row, hi, New Point(20, 40))})
            Assert.True(f.PopupMenu1.Opened)
            f.PopupMenu1.HidePopup()

            ' all / none, and the chosen row stays chosen through a filter.
            Dim v = f.SatTalepGridView1
            ' BarButtonItem9 selects every row and BarButtonItem10 selects none.
            f.BarButtonItem9.PerformClick()
            Assert.Equal(v.DataRowCount, v.SelectedRowsCount)
            f.BarButtonItem10.PerformClick()
            Assert.Equal(0, v.SelectedRowsCount)
            Sec(f, a)
            ' The filter leaves only a and b, with a still selected and b not. After
            ' BarButtonItem11, more rows are listed again and a is still selected.
            v.ActiveFilterString = "[TALID] = " & a & " Or [TALID] = " & b
            Assert.Equal(2, v.DataRowCount)
            Assert.True(v.IsRowSelected(Satir(f, a)) AndAlso Not v.IsRowSelected(Satir(f, b)))
            f.BarButtonItem11.PerformClick()
            Assert.True(v.DataRowCount > 2 AndAlso v.IsRowSelected(Satir(f, a)))
        End Using
    End Sub

End Class
