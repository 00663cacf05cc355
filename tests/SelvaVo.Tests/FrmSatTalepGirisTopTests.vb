Imports ObredexCommon
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Satinalma
Imports DevExpress.XtraGrid.Views.Grid
Imports ObredexCommon.Obredex.Data.TTech.Models

' Bulk purchase request entry (FrmSatTalepGirisTop with userTopluTalep): through the form as
' the start opens it (SelvaVo.exe FrmSatTalepGirisTop).
Public Class FrmSatTalepGirisTopTests

    ''' <summary>A stock card with a second unit (1 KOLI = 12 ADET: car 1, bol 12) and, when given, its lead time.</summary>
    Private Function YeniStok(Optional gun As Integer = -1, Optional calflag As Integer = 1) As String
        ' Each helper that writes to the database calls Baslat before its first Sql call, and
        ' every test reaches it through YeniStok, YeniCari, YeniForm or a direct call before
        ' touching tables or forms.
        Baslat()
        ' YeniKod gives each test its own card code, so rows written by earlier runs never match
        ' these lookups or the COUNT checks made on this code.
        Dim kod = YeniKod("TTS")
        ' The second unit is stored as car 1 over bol 12, so later tests expect a quantity of 3 in
        ' TALMIKTAR to become 36 in TALMIKTAR2 and 24 to go back to 2. A calflag of 0 makes the
        ' closed card used by the save checks.
        Sql("INSERT INTO STKKART (STKKOD,STKCINSI,STKBIRIM,STKBIRIM2,STKBRM2CAR,STKBRM2BOL,STKCALFLAG) VALUES (@p0,@p1,'KOLI','ADET',1,12,@p2)",
            kod, "Toplu Malzeme " & kod, calflag)
        ' The default of -1 writes no STKREZERV row at all, so the item has no lead time. Any
        ' value from 0 up writes one, with the min and max order quantities left at 0.
        If gun >= 0 Then
            ' The lead time in STKREZGIRSIPTEMGUN is counted back from the requested date. With
            ' gun 5 and a request for today plus 10, the order date becomes today plus 5. With gun
            ' 2 and a request for today plus 6, it becomes today plus 4.
            Sql("INSERT INTO STKREZERV (STKREZSTKKOD,STKREZGIRSIPMINMIK,STKREZGIRSIPMAXMIK,STKREZGIRSIPTEMGUN) VALUES (@p0,0,0,@p1)", kod, gun)
        End If
        Return kod
    End Function

    ''' <summary>
    ''' With calflag 0 this makes the supplier that the save refuses as closed. The default of 1
    ''' makes an open one.
    ''' </summary>
    Private Function YeniCari(Optional calflag As Integer = 1) As String
        Baslat()
        Dim kod = YeniKod("TTC")
        ' The title is "Toplu Tedarikçi " followed by the code, so tests can compare against the
        ' full title or just its fixed 15-character prefix.
        Sql("INSERT INTO CARKART (CARKOD,CARUNVAN,CARCALFLAG) VALUES (@p0,@p1,@p2)", kod, "Toplu Tedarikçi " & kod, calflag)
        Return kod
    End Function

    ''' <summary>The form as the start shows it, with a new sheet open.</summary>
    Private Function YeniForm() As FrmSatTalepGirisTop
        ' Baslat is called here too, because some tests open a form without having created a card
        ' first.
        Baslat()
        Dim f As New FrmSatTalepGirisTop
        ' The form is shown before the new-sheet button is clicked, as the start does.
        ' YeniSayfa_YetkisizeKapali clicks the same button on a form that was never shown.
        f.Show()
        ' BarButtonItem2 opens the new sheet: 21 empty rows with row 0 focused, as
        ' YeniSayfa_YetkisizeKapali checks.
        f.BarButtonItem2.PerformClick()
        Return f
    End Function

    Private Function Grid(f As FrmSatTalepGirisTop) As GridView
        ' Every cell read and write in these tests goes through this DevExpress view of the user
        ' control, never through the form itself.
        Return f.UserTopluTalep1.GridViewSatTalepTop
    End Function

    ''' <summary>Types a stock code into row i as a user does: focus the row, set the code type, then the code.</summary>
    Private Sub Satir(f As FrmSatTalepGirisTop, i As Integer, stk As String, miktar As Decimal)
        Dim v = Grid(f)
        ' The row is focused first, because the code lookup fills the focused row: the host form's
        ' StokAlisGetir and OnCariGetir calls later in this file act on whichever row has focus.
        v.FocusedRowHandle = i
        ' The code type must be set before the code. HucreDegisince_KoduBulurMiktarCevirir shows
        ' that a code typed without one is not looked up and only raises "Lütfen Kod Tipi Seçiniz
        ' ...".
        v.SetRowCellValue(i, "TALKODTIP", CInt(SatinalmaKodTipi.Stok))
        v.SetRowCellValue(i, "TALSTKKOD", stk)
        ' The quantity is set last, after the lookup has filled the unit of the row.
        v.SetRowCellValue(i, "TALMIKTAR", miktar)
    End Sub

    Private Sub Kaydet(f As FrmSatTalepGirisTop, Optional yeni As Boolean = False)
        ' Clearing the message history first means each Assert.Contains after a save checks only
        ' what that one click reported.
        Messages.Gecmis.Clear()
        ' btnKaydetYeni saves and then leaves a fresh 21-row sheet, as
        ' YeniTalep_ModellerdenSatirlar checks. btnKaydet sets the form's DialogResult to OK on
        ' success.
        If yeni Then f.btnKaydetYeni.PerformClick() Else f.btnKaydet.PerformClick()
    End Sub

    ''' <summary>Runs is_ and answers the first TForm it opens (a pick list: search ara, pick row 1; others: close).</summary>
    Private Function Acilan(Of TForm As Form)(is_ As Action, Optional ara As String = Nothing) As TForm
        ' This holds the single form that gets answered. It stays Nothing when no new TForm opens,
        ' which lets the caller assert that a menu item opened nothing.
        Dim bulunan As TForm = Nothing
        ' This snapshot of the forms already open keeps cevapla from answering a form that was
        ' open before is_ ran.
        Dim eskiler = Application.OpenForms.Cast(Of Form).ToList
        Dim cevapla = Sub()
                          ' Only a TForm that is not in the snapshot counts. When several are new,
                          ' FirstOrDefault takes the first one in Application.OpenForms.
                          Dim fr = Application.OpenForms.OfType(Of TForm).FirstOrDefault(Function(x) Not eskiler.Contains(x))
                          ' Once one form has been answered, later ticks and the final call do
                          ' nothing, so exactly one dialog is handled per call.
                          If fr Is Nothing OrElse bulunan IsNot Nothing Then Return
                          bulunan = fr
                          ' Going through Object is late binding. txtAra, Listele and Sec are
                          ' resolved at run time, so the calling test only works with list forms
                          ' that have those three members.
                          Dim o As Object = fr
                          ' The search text is typed, the list refreshed, and the current row
                          ' picked, in that order. Without ara the form is left as it is and only
                          ' closed.
                          If ara IsNot Nothing Then o.txtAra.Text = ara : o.Listele() : o.Sec()
                          ' A modeless form is closed. A modal one keeps OK if the pick set it,
                          ' and otherwise gets Cancel. Setting DialogResult ends that form's
                          ' ShowDialog, so is_ can return.
                          If Not fr.Modal Then fr.Close() Else If fr.DialogResult <> DialogResult.OK Then fr.DialogResult = DialogResult.Cancel
                      End Sub
        ' A WinForms Timer ticks on the UI thread only while messages are pumped. A modal dialog's
        ' own message loop does that, so the form gets answered while is_ is blocked inside
        ' ShowDialog.
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub() cevapla()
            t.Start()
            ' For a modal dialog, is_ returns only after a tick has answered it. If nothing opens,
            ' it just runs and returns.
            is_()
            t.Stop()
        End Using
        ' This last call catches a modeless form that is_ showed without pumping messages, since
        ' no tick could run during that time.
        cevapla()
        Return bulunan
    End Function

    ''' <summary>Clicks the first button of a cell's editor, as the user does.</summary>
    Private Sub HucreDugmesi(f As FrmSatTalepGirisTop, satir As Integer, alan As String)
        ' This focuses the row and column first, because ShowEditor opens the in-place editor of
        ' the focused cell.
        Dim v = Grid(f)
        v.FocusedRowHandle = satir
        v.FocusedColumn = v.Columns(alan)
        v.ShowEditor()
        ' CType throws InvalidCastException if the column's editor is not a ButtonEdit, so only
        ' button-edit columns can be passed as alan.
        Dim ed = CType(v.ActiveEditor, DevExpress.XtraEditors.ButtonEdit)
        ' The click acts on the first button of the editor. In the calls in this file, that is the
        ' button that opens the column's pick list.
        ed.PerformClick(ed.Properties.Buttons(0))
        ' Hiding the editor afterwards closes the in-place editor, so the next HucreDugmesi call
        ' or cell write starts from a plain cell.
        v.HideEditor()
    End Sub

    Private Function Hucre(f As FrmSatTalepGirisTop, satir As Integer, alan As String) As String
        ' This reads the grid's value rather than a database row, so it shows what the form itself
        ' put into the cell.
        Dim d = Grid(f).GetRowCellValue(satir, alan)
        ' Nothing gives "", and DBNull's ToString is also "", so both unset and empty cells
        ' compare equal to "". Trimming removes padding from fixed-width columns.
        Return If(d Is Nothing, "", d.ToString.Trim)
    End Function

    <Fact>
    Public Sub AcilisBasliklarVeListeler()
        Using f = YeniForm()
            Dim u = f.UserTopluTalep1
            ' The two description columns carry these custom captions, and the request date column
            ' is hidden.
            Assert.Equal("Proje Kodu", u.colTALACIKLAMA1.Caption)
            Assert.Equal("Kullanım Yeri", u.colTALACIKLAMA2.Caption)
            Assert.False(u.colTALTAR.Visible)
            Assert.Contains("ADET", u.secBirim.Items.Cast(Of Object).Select(Function(o) o.ToString))
            ' Assert.Same requires the very DataTable instances held in Islemler, not copies of
            ' them. All users feed the grid column, while only active users feed the two header
            ' pickers.
            Assert.Same(Islemler.DtKullanicilar, u.secKulKod.DataSource)
            Assert.Same(Islemler.DtKullanicilarAktif, u.txtTalepEden.Properties.DataSource)
            Assert.Same(Islemler.DtKullanicilarAktif, u.txtBirimAmiri.Properties.DataSource)
            ' These are lower bounds rather than exact counts: at least three code types, a
            ' non-empty source list and at least two departments.
            Assert.True(CType(u.kodtip.DataSource, DataTable).Rows.Count >= 3)
            Assert.True(CType(u.secKaynak.DataSource, DataTable).Rows.Count > 0)
            Assert.True(CType(u.lookDepartman.Properties.DataSource, DataTable).Rows.Count >= 2)
        End Using
    End Sub

    <Fact>
    Public Sub TTech_BirimHizmetVeTedarikciYabanciKartlardan()
        Baslat()
        Dim kod = YeniKod("TTT")
        ' The unit name is built from the unique code, so the Contains check can only pass if
        ' secBirim was filled from the TBLSTSABIT unit column under Uygulama.TTECH.
        Dim birim = "B" & kod.Substring(3, 6)
        Sql("INSERT INTO TBLSTSABIT (STOK_KODU,STOK_ADI,OLCU_BR1) VALUES (@p0,'TTech Hizmet',@p1)", kod, birim)
        Dim cari = YeniKod("TTC")
        Sql("INSERT INTO TBLCASABIT (CARI_KOD,CARI_ISIM) VALUES (@p0,'TTech Tedarikçi')", cari)
        Dim eski = Islemler.Uygulama
        ' Uygulama is shared application state. The Finally block puts the old value back even
        ' when an assertion fails, so later tests run under the setting they expect.
        Islemler.Uygulama = Obredex.Enums.Uygulama.TTECH
        Try
            Using f = YeniForm()
                Assert.Contains(birim, f.UserTopluTalep1.secBirim.Items.Cast(Of Object).Select(Function(o) o.ToString))
                Grid(f).FocusedRowHandle = 0
                Grid(f).SetRowCellValue(0, "TALKODTIP", CInt(SatinalmaKodTipi.Hizmet))
                ' Typing the code without its first character still fills the whole card, the same
                ' partial-code lookup shown for STKKART in HucreDegisince_KoduBulurMiktarCevirir.
                Grid(f).SetRowCellValue(0, "TALSTKKOD", kod.Substring(1))
                Assert.Equal(kod & "|TTech Hizmet|" & birim, String.Join("|", Hucre(f, 0, "TALSTKKOD"), Hucre(f, 0, "TALSTKCINS"), Hucre(f, 0, "TALSTKBRM")))
                ' The one supplier card that the typed text finds fills the row (no pick list opens).
                Using Diyalogda(Of ObredexCariForms.FrmListCarKart)(Sub(d) d.Close())
                    Grid(f).SetRowCellValue(0, "TALCARKOD", cari.Substring(1))
                End Using
                Assert.Equal(cari & "|TTech Tedarikçi", Hucre(f, 0, "TALCARKOD") & "|" & Hucre(f, 0, "TALCARUNVAN"))
            End Using
        Finally
            Islemler.Uygulama = eski
        End Try
    End Sub

    <Fact>
    Public Sub YeniSayfa_YetkisizeKapali()
        Using f = YeniForm()
            ' A new sheet has 21 rows, and its code cells hold a value whose ToString is "" rather
            ' than Nothing. Otherwise the ToString call below would throw.
            Assert.Equal(21, Grid(f).DataRowCount)
            Assert.Equal(0, Grid(f).FocusedRowHandle)
            Assert.Equal("", Grid(f).GetRowCellValue(0, "TALSTKKOD").ToString)
        End Using
        ' Without the SatTalep right the sheet stays empty.
        YetkiIle("YETKISIZ", Sub()
                                 ' The form is not shown here, and the new-sheet click alone
                                 ' reports the missing right.
                                 Using f As New FrmSatTalepGirisTop
                                     Messages.Gecmis.Clear()
                                     f.BarButtonItem2.PerformClick()
                                     ' Without the right, the new-sheet click loads no rows at
                                     ' all, rather than 21 empty ones.
                                     Assert.Equal(0, Grid(f).DataRowCount)
                                     Assert.Contains(Messages.Gecmis, Function(m) m.Contains("Yetkiniz"))
                                 End Using
                             End Sub)
    End Sub

    <Fact>
    Public Sub KaydetHerSatirTalepOlur()
        ' stk1 has a 5-day lead time and stk2 has none, so the two rows check both ways the order
        ' date is derived.
        Dim stk1 = YeniStok(gun:=5)
        Dim stk2 = YeniStok()
        Using f = YeniForm()
            ' Only the header unit manager is set, yet the saved rows carry ADMIN both as manager
            ' and as requester.
            f.UserTopluTalep1.txtBirimAmiri.EditValue = "ADMIN"
            f.UserTopluTalep1.txtDepo.Text = "01"
            Satir(f, 0, stk1, 3)
            Satir(f, 1, stk2, 4)
            ' the requested date sets the order date (lead time 5 days, or now without one).
            Grid(f).SetRowCellValue(0, "TALTALEPTAR", Date.Today.AddDays(10))
            ' Requested today plus 10, minus the 5-day lead time, gives today plus 5, set as soon
            ' as the date cell changes.
            Assert.Equal(Date.Today.AddDays(5), CDate(Grid(f).GetRowCellValue(0, "TALSATONTAR")))
            Grid(f).SetRowCellValue(1, "TALTALEPTAR", Date.Today.AddDays(7))
            ' A code typed before its code type is left out of the save.
            Grid(f).FocusedRowHandle = 2
            Grid(f).SetRowCellValue(2, "TALTALEPTAR", Date.Today.AddDays(7))
            Grid(f).SetRowCellValue(2, "TALSATONTAR", Date.Today.AddDays(7))
            ' Because TALKODTIP stays unset, the code is not looked up and the row is not counted
            ' as a request.
            Grid(f).SetRowCellValue(2, "TALSTKKOD", stk2)
            Grid(f).SetRowCellValue(2, "TALMIKTAR", 1D)
            Kaydet(f)
            Assert.Contains(New Messages().Saved, Messages.Gecmis)
            ' A successful btnKaydet also sets the form's DialogResult to OK.
            Assert.Equal(DialogResult.OK, f.DialogResult)
            ' Each coded row is a request of its own, and gets its id and number back.
            For i = 0 To 1
                ' The grid row gets its new TALID back, and that id finds exactly the SATTALEP row
                ' it was saved as.
                Dim r = Tablo("SELECT * FROM SATTALEP WHERE TALID=@p0", CInt(Grid(f).GetRowCellValue(i, "TALID"))).Rows(0)
                Assert.StartsWith("TLP", Hucre(f, i, "TALNO"))
                Assert.Equal(Hucre(f, i, "TALNO"), r("TALNO").ToString)
                Assert.Equal({stk1, stk2}(i), r("TALSTKKOD").ToString)
                ' The inline arrays pick the expected value per row: {5, 0} for the lead time
                ' gives today plus 5 for stk1 and today for stk2, which had no lead time.
                Assert.Equal({3D, 4D}(i), CDec(r("TALMIKTAR")))
                ' The unit comes from the card's first unit, KOLI, and the depot and manager come
                ' from the header fields.
                Assert.Equal("01|ADMIN|ADMIN|KOLI", String.Join("|", r("TALDEPO"), r("TALBIRIMAMIRI"), r("TALTALEPEDEN"), r("TALSTKBRM")))
                Assert.Equal(Date.Today.AddDays({5, 0}(i)), CDate(r("TALSATONTAR")).Date)
            Next
            ' Row 2 was skipped, so it has no TALID.
            Assert.Equal("", Hucre(f, 2, "TALID"))
        End Using
    End Sub

    <Fact>
    Public Sub KontrollerKayitYazdirmaz()
        Dim stk = YeniStok()
        Dim kapali = YeniStok(calflag:=0)
        ' The closed item and the closed supplier come from calflag 0.
        Dim kapaliCari = YeniCari(0)
        Using f = YeniForm()
            ' Each save below fails on the first rule the rows break, so the order of fixes
            ' follows the order of checks: any rows, then unit manager, depot, known depot,
            ' quantity, expected supplier, closed supplier, and closed item.
            Kaydet(f)
            Assert.Contains("Kayıt Edilecek Kalem Bilgisi Bulunamadı ...", Messages.Gecmis)
            Satir(f, 0, stk, 2)
            Kaydet(f)
            Assert.Contains("Lütfen Birim Amirini Belirtiniz ...", Messages.Gecmis)
            ' Row-level values count here: setting TALBIRIMAMIRI in the cell passes the manager
            ' check without the header field.
            Grid(f).SetRowCellValue(0, "TALBIRIMAMIRI", "ADMIN")
            Kaydet(f)
            Assert.Contains("Lütfen Depo Seçiniz ...", Messages.Gecmis)
            Grid(f).SetRowCellValue(0, "TALDEPO", "YOK")
            Kaydet(f)
            Assert.Contains("Belirtmiş Olduğunuz Depo Kodu Listede Bulunamadı ...", Messages.Gecmis)
            Grid(f).SetRowCellValue(0, "TALDEPO", "01")
            ' A zero quantity is refused, and the save also moves the grid's focus to the quantity
            ' column.
            Grid(f).SetRowCellValue(0, "TALMIKTAR", 0D)
            Kaydet(f)
            Assert.Contains("Lütfen Miktar Girişi Yapınız ...", Messages.Gecmis)
            Assert.Equal("TALMIKTAR", Grid(f).FocusedColumn.FieldName)
            Grid(f).SetRowCellValue(0, "TALMIKTAR", 2D)
            ' The expected supplier must exist and be open.
            Grid(f).SetRowCellValue(0, "TALONCARTIP", "Cari")
            ' The unknown supplier code is formed by prefixing the stock code, so it cannot match
            ' a real card.
            Grid(f).SetRowCellValue(0, "TALONCARKOD", "YOK" & stk)
            Kaydet(f)
            Assert.Contains("Belirtmiş Olduğunuz Tedarikçi Tabloda Bulunamadı ...", Messages.Gecmis)
            Grid(f).SetRowCellValue(0, "TALONCARKOD", kapaliCari)
            Kaydet(f)
            Assert.Contains("Seçmiş Olduğunuz Tedarikçi Çalışma Durumu Kapalı Olarak İşaretlenmiş ...", Messages.Gecmis)
            Grid(f).SetRowCellValue(0, "TALONCARTIP", "")
            ' A closed item stops the save.
            f.UserTopluTalep1.txtBirimAmiri.EditValue = "ADMIN"
            f.UserTopluTalep1.txtDepo.Text = "01"
            Satir(f, 1, kapali, 1)
            Kaydet(f)
            Assert.Contains("Seçmiş Olduğunuz Ürün Çalışma Durumu Kapalı ...", Messages.Gecmis)
            ' Clearing the closed item's code leaves row 1 without a code, so the next save works
            ' only on row 0.
            Grid(f).SetRowCellValue(1, "TALSTKKOD", "")
            ' Without the Talep right nothing is written.
            YetkiIle("YETKISIZ", Sub()
                                     Using g As New FrmSatTalepGirisTop
                                         ' The unshown second form shares the same DataSource
                                         ' object, so its save sees the very rows the first form
                                         ' holds, and it still must stop on the missing right.
                                         g.UserTopluTalep1.GridControl1.DataSource = f.UserTopluTalep1.GridControl1.DataSource
                                         Kaydet(g)
                                         Assert.Contains(Messages.Gecmis, Function(m) m.Contains("Yetkiniz"))
                                     End Using
                                 End Sub)
            ' None of the failed saves above wrote a row for either card.
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SATTALEP WHERE TALSTKKOD IN (@p0,@p1)", stk, kapali)))
            ' The order date may not be in the past (checked when saving).
            Grid(f).SetRowCellValue(0, "TALSATONTAR", Date.Today.AddDays(-1))
            Kaydet(f)
            Assert.Contains("Öngörülen Sipariş Tarihi Bugünden Küçük Olamaz!", Messages.Gecmis)
            ' The past date stops this last save too, so stk still has no request at all.
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SATTALEP WHERE TALSTKKOD=@p0", stk)))
        End Using
    End Sub

    <Fact>
    Public Sub Tuslar_SatirAraclariVeDuzenlerkenF2()
        ' Real keys in the program's own message loop. The code type picked in its cell, Tab to the code, the code
        ' typed and Enter: the item is looked up. The row tools' shortcuts reach the grid's bar (the form's hidden bar
        ' repeats them without handlers), and F2 (Kaydet) while a cell is being typed in saves its value.
        Dim stk = YeniStok()
        ' This form is not opened with YeniForm: Modalda runs the first action to open the sheet,
        ' then each following step in turn.
        Using f As New FrmSatTalepGirisTop
            Dim v = Grid(f)
            Modalda(f,
                    Sub() f.BarButtonItem2.PerformClick(),
                    Sub()
                        f.UserTopluTalep1.txtBirimAmiri.EditValue = "ADMIN"
                        f.UserTopluTalep1.txtDepo.Text = "01"
                        v.Focus()
                        ' The key sequence starts in the code-type cell. Down changes its value
                        ' and Tab moves to the code column, matching the order Satir uses.
                        v.FocusedColumn = v.Columns("TALKODTIP")
                        v.ShowEditor()
                        Klavye(f, "key Down Tab")
                    End Sub,
                    Sub()
                        v.ShowEditor()
                        ' The code is typed into a freshly opened editor and only committed by the
                        ' Return in the next step, which is when the lookup runs.
                        Klavye(f, "type " & stk)
                    End Sub,
                    Sub() Klavye(f, "key Return"),
                    Sub()
                        Assert.Equal("Toplu Malzeme " & stk, Hucre(f, 0, "TALSTKCINS"))
                        v.SetRowCellValue(0, "TALMIKTAR", 1D)
                        ' ctrl+Insert in the grid adds a row: the next step sees 22 rows, with row
                        ' 1 also holding stk.
                        Klavye(f, "key ctrl+Insert")
                    End Sub,
                    Sub()
                        Assert.Equal(22, v.DataRowCount)
                        Assert.Equal(stk, Hucre(f, 1, "TALSTKKOD"))
                        ' After alt+s, the next step checks that row 0 still holds stk before
                        ' editing its quantity.
                        Klavye(f, "key alt+s")
                    End Sub,
                    Sub()
                        Assert.Equal(stk, Hucre(f, 0, "TALSTKKOD"))
                        v.FocusedRowHandle = 0
                        v.FocusedColumn = v.Columns("TALMIKTAR")
                        v.ShowEditor()
                        ' The 7 is left uncommitted in the open editor, so the F2 that follows
                        ' must take the editor's value into the save.
                        Klavye(f, "type 7")
                    End Sub,
                    Sub() Klavye(f, "key F2"))
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
        ' The saved quantity of 7 proves that F2 committed the editor's value before saving.
        Assert.Equal(7D, CDec(Sql("SELECT TALMIKTAR FROM SATTALEP WHERE TALSTKKOD=@p0", stk)))
    End Sub

    <Fact>
    Public Sub Netsis_TedarikciTBLCASABITten()
        Dim stk = YeniStok()
        Dim cari = YeniKod("TTN")
        ' The supplier exists only in TBLCASABIT, not in CARKART, so the save check finds it only
        ' because the setting is Uygulama.NETSIS.
        Sql("INSERT INTO TBLCASABIT (CARI_KOD,CARI_ISIM) VALUES (@p0,'Netsis Tedarikçi')", cari)
        ' The stock code is also written to TBLSTSABIT, so the item exists under both setups.
        Sql("INSERT INTO TBLSTSABIT (STOK_KODU,STOK_ADI,OLCU_BR1) VALUES (@p0,'Netsis Stok','KOLI')", stk)
        Dim eski = Islemler.Uygulama
        Islemler.Uygulama = Obredex.Enums.Uygulama.NETSIS
        Try
            Using f = YeniForm()
                f.UserTopluTalep1.txtBirimAmiri.EditValue = "ADMIN"
                f.UserTopluTalep1.txtDepo.Text = "01"
                Satir(f, 0, stk, 1)
                Grid(f).SetRowCellValue(0, "TALONCARTIP", "Cari")
                Grid(f).SetRowCellValue(0, "TALONCARKOD", cari)
                Grid(f).SetRowCellValue(0, "TALTALEPTAR", Date.Today.AddDays(2))
                Kaydet(f)
                Assert.Contains(New Messages().Saved, Messages.Gecmis)
            End Using
        Finally
            ' The setting is put back before the final query, and that query reads the stored
            ' value directly from SATTALEP.
            Islemler.Uygulama = eski
        End Try
        Assert.Equal(cari, Sql("SELECT TALONCARKOD FROM SATTALEP WHERE TALSTKKOD=@p0", stk).ToString)
    End Sub

    ''' <summary>A saved request (a SATTALEP row with its creation row in SATAKT), made as the single form saves it.</summary>
    Private Function KayitliTalep(stk As String, miktar As Decimal) As Integer
        ' The code type is 1, the same value the tests use for a stock row. The requested and
        ' order dates are both set to today plus 3, so a lead-time rule has nothing to change.
        Dim m As New ModelSatinalmaGrup.TALEP With {
            .TALKODTIP = 1, .TALSTKKOD = stk, .TALSTKCINS = "Toplu Malzeme " & stk, .TALSTKBRM = "KOLI", .TALMIKTAR = miktar,
            .TALDEPO = "01", .TALBIRIMAMIRI = "ADMIN", .TALTALEPEDEN = "ADMIN", .TALTALEPTAR = Date.Today.AddDays(3),
            .TALSATONTAR = Date.Today.AddDays(3)}
        ' ManegeSatinalma writes the request as the single form does. It is built with the shared
        ' command and master name, with ADMIN as the user.
        Dim yaz As New ObredexCommon.Obredex.Data.PrileZo.Manage.ManegeSatinalma(Islemler.Command, Islemler.MasterName, "ADMIN", Nothing)
        ' CreateTalep takes a list and answers one result per model, and the id of the only one is
        ' returned.
        Return yaz.CreateTalep({m}.ToList)(0).TalId
    End Function

    <Fact>
    Public Sub EskiTalepler_OnayKontroluVeGuncelleme()
        Dim stk = YeniStok()
        Dim id1 = KayitliTalep(stk, 2)
        Dim id2 = KayitliTalep(stk, 5)
        Baslat()
        Using f As New FrmSatTalepGirisTop
            f.Show()
            ' Eski loads the given ids in the order given: row 0 is id1, and row 1 is id2 with its
            ' quantity of 5.
            f.UserTopluTalep1.Eski(New List(Of Integer) From {id1, id2})
            Assert.Equal(2, Grid(f).DataRowCount)
            Assert.Equal(id1, CInt(Grid(f).GetRowCellValue(0, "TALID")))
            Assert.Equal(5D, CDec(Grid(f).GetRowCellValue(1, "TALMIKTAR")))
            ' An approved request cannot be saved again, a rejected one neither.
            Sql("INSERT INTO SATAKT (SATAKTREFNO,SATAKTTIPI,SATAKTTAR,SATAKTKULKOD) VALUES (@p0,1,GETDATE(),'ADMIN')", id2)
            Kaydet(f)
            Assert.Contains("Talep Onay Sürecini Aşmış Değişiklik Yapılamaz ...", Messages.Gecmis)
            ' The type 2 row is dated a minute after the type 1 row, so it is the newer of the two
            ' actions, and the save now reports the rejection.
            Sql("INSERT INTO SATAKT (SATAKTREFNO,SATAKTTIPI,SATAKTTAR,SATAKTKULKOD) VALUES (@p0,2,DATEADD(MINUTE,1,GETDATE()),'ADMIN')", id2)
            Kaydet(f)
            Assert.Contains("Red Edilmiş Talep Üzerinde İşlem Yapılamaz ...", Messages.Gecmis)
            ' Without those rows the change is saved on the same request.
            Sql("DELETE FROM SATAKT WHERE SATAKTREFNO=@p0 AND SATAKTTIPI<>0", id2)
            Grid(f).FocusedRowHandle = 1
            Grid(f).SetRowCellValue(1, "TALMIKTAR", 7D)
            Kaydet(f)
            Assert.Contains(New Messages().Saved, Messages.Gecmis)
            ' The saved row keeps id2, so the change updates the existing request rather than
            ' making a new one.
            Assert.Equal(id2, CInt(Grid(f).GetRowCellValue(1, "TALID")))
        End Using
        Assert.Equal(7D, CDec(Sql("SELECT TALMIKTAR FROM SATTALEP WHERE TALID=@p0", id2)))
        ' Still two requests for stk: the save wrote no new row for either loaded request.
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM SATTALEP WHERE TALSTKKOD=@p0", stk)))
        ' The host form's own Eski loads the same rows.
        Using f As New FrmSatTalepGirisTop
            f.Show()
            ' The host form's Eski takes the same id list and loads just that one request.
            f.Eski(New List(Of Integer) From {id1})
            Assert.Equal(1, Grid(f).DataRowCount)
            Assert.Equal(stk, Hucre(f, 0, "TALSTKKOD"))
        End Using
    End Sub

    <Fact>
    Public Sub YeniTalep_ModellerdenSatirlar()
        Dim stk1 = YeniStok()
        Dim stk2 = YeniStok()
        Baslat()
        Using f As New FrmSatTalepGirisTop
            f.Show()
            ' Each model becomes one grid row, in list order. The stock code type (1) and ADMIN as
            ' requester are filled in.
            f.UserTopluTalep1.YeniTalep(New List(Of userTopluTalep.TalepModel) From {
                New userTopluTalep.TalepModel With {.StkKod = stk1, .StkCinsi = "Bir", .Birim = "KOLI", .Miktar = 2, .Kaynak = Obredex.Enums.Moduller.Satinalma, .KaynakId = 71},
                New userTopluTalep.TalepModel With {.StkKod = stk2, .StkCinsi = "İki", .Birim = "KOLI", .Miktar = 4, .Kaynak = Obredex.Enums.Moduller.Satinalma, .KaynakId = 72}})
            Assert.Equal(2, Grid(f).DataRowCount)
            Assert.Equal(stk2 & "|1|ADMIN", String.Join("|", Hucre(f, 1, "TALSTKKOD"), Hucre(f, 1, "TALKODTIP"), Hucre(f, 1, "TALTALEPEDEN")))
            ' The rows are saved with their source; "Kaydet & Yeni" then opens a new sheet.
            f.UserTopluTalep1.txtBirimAmiri.EditValue = "ADMIN"
            f.UserTopluTalep1.txtDepo.Text = "01"
            For i = 0 To 1
                Grid(f).FocusedRowHandle = i
                Grid(f).SetRowCellValue(i, "TALTALEPTAR", Date.Today.AddDays(4))
            Next
            ' Saving with yeni writes the rows and then replaces them with a new 21-row sheet.
            Kaydet(f, yeni:=True)
            Assert.Contains(New Messages().Saved, Messages.Gecmis)
            Assert.Equal(21, Grid(f).DataRowCount)
            Assert.Equal("", Hucre(f, 0, "TALSTKKOD"))
            Dim r = Tablo("SELECT * FROM SATTALEP WHERE TALSTKKOD=@p0", stk2).Rows(0)
            ' The saved row carries the model's source id of 72 and its source module.
            Assert.Equal("4|72|43", String.Join("|", CDec(r("TALMIKTAR")).ToString("0"), r("TALKAYNAKID"), r("TALKAYNAK")))
            ' The host form's own YeniTalep fills the grid the same way.
            f.YeniTalep(New List(Of FrmSatTalepGirisTop.TalepModel) From {
                New FrmSatTalepGirisTop.TalepModel With {.StkKod = stk1, .StkCinsi = "Bir", .Birim = "KOLI", .Miktar = 6, .TalNo = "", .KaynakId = 9}})
            Assert.Equal(1, Grid(f).DataRowCount)
            Assert.Equal(6D, CDec(Grid(f).GetRowCellValue(0, "TALMIKTAR")))
        End Using
    End Sub

    <Fact>
    Public Sub ModelListesindenYeni_GrupluVeGrupsuz()
        Dim stk = YeniStok()
        ' All rows built here share one stock code, depot and dates. TALMIKTAR2 is the quantity
        ' times 12, following the card's 1 to 12 units.
        Dim satir = Function(miktar As Decimal) New ModelSatinalmaGrup.TALEP With {
            .TALKODTIP = 1, .TALSTKKOD = stk, .TALSTKCINS = "Toplu", .TALSTKBRM = "KOLI", .TALMIKTAR = miktar, .TALMIKTAR2 = miktar * 12,
            .TALDEPO = "01", .TALTALEPTAR = Date.Today, .TALSATONTAR = Date.Today, .TALTAR = Date.Today, .TALKAYNAKID = 5}
        Dim liste = New List(Of ModelSatinalmaGrup.TALEP) From {satir(5), satir(3)}
        Using f = YeniForm()
            Messages.Gecmis.Clear()
            ' With False, every model keeps its own row: two rows, the second with quantity 3.
            f.UserTopluTalep1.Yeni(liste, False)
            Assert.Equal(2, Grid(f).DataRowCount)
            Assert.Equal(3D, CDec(Grid(f).GetRowCellValue(1, "TALMIKTAR")))
            ' With True, rows for the same item are merged: 5 + 3 gives 8 KOLI and 60 + 36 gives
            ' 96 ADET. The source id 5 is kept, and no message is raised.
            f.UserTopluTalep1.Yeni(liste, True)
            Assert.Empty(Messages.Gecmis)
            Assert.Equal(1, Grid(f).DataRowCount)
            Assert.Equal(8D, CDec(Grid(f).GetRowCellValue(0, "TALMIKTAR")))
            Assert.Equal(96D, CDec(Grid(f).GetRowCellValue(0, "TALMIKTAR2")))
            Assert.Equal(5, CInt(Grid(f).GetRowCellValue(0, "TALKAYNAKID")))
        End Using
    End Sub

    <Fact>
    Public Sub HucreDegisince_KoduBulurMiktarCevirir()
        Dim stk = YeniStok()
        Dim cari = YeniCari()
        Dim hiz = YeniKod("TTH")
        Sql("INSERT INTO HIZMET (HIZKOD,HIZADI,HIZBIRIM) VALUES (@p0,'Toplu Hizmet','SAAT')", hiz)
        Using f = YeniForm()
            Dim v = Grid(f)
            ' A part of the code that hits one card brings the whole card.
            v.FocusedRowHandle = 0
            v.SetRowCellValue(0, "TALKODTIP", 1)
            ' Only the code from its third character on is typed, and the full code comes back
            ' because that part matches one card only.
            v.SetRowCellValue(0, "TALSTKKOD", stk.Substring(2))
            Assert.Equal(stk & "|Toplu Malzeme " & stk & "|KOLI|ADET",
                         String.Join("|", {"TALSTKKOD", "TALSTKCINS", "TALSTKBRM", "TALSTKBRM2"}.Select(Function(a) Hucre(f, 0, a))))
            ' Quantity and second quantity follow each other (1 KOLI = 12 ADET).
            v.SetRowCellValue(0, "TALMIKTAR", 3D)
            Assert.Equal(36D, CDec(v.GetRowCellValue(0, "TALMIKTAR2")))
            v.SetRowCellValue(0, "TALMIKTAR2", 24D)
            Assert.Equal(2D, CDec(v.GetRowCellValue(0, "TALMIKTAR")))
            ' The supplier code brings the supplier's title.
            v.SetRowCellValue(0, "TALCARKOD", cari)
            Assert.Equal("Toplu Tedarikçi " & cari, Hucre(f, 0, "TALCARUNVAN"))
            ' An empty supplier code also clears the title, rather than leaving the old one
            ' behind.
            v.SetRowCellValue(0, "TALCARKOD", "")
            Assert.Equal("", Hucre(f, 0, "TALCARUNVAN"))
            ' A service row looks the code up in HIZMET.
            v.FocusedRowHandle = 1
            ' The service type sends the lookup to HIZMET, filling the name and the unit from
            ' HIZADI and HIZBIRIM.
            v.SetRowCellValue(1, "TALKODTIP", CInt(SatinalmaKodTipi.Hizmet))
            v.SetRowCellValue(1, "TALSTKKOD", hiz)
            Assert.Equal("Toplu Hizmet", Hucre(f, 1, "TALSTKCINS"))
            Assert.Equal("SAAT", Hucre(f, 1, "TALSTKBRM"))
            ' Without a code type the code is not looked up; clearing the code clears the name.
            v.FocusedRowHandle = 2
            Messages.Gecmis.Clear()
            ' The row has no code type, so the lookup is refused with a message and TALSTKCINS
            ' stays empty.
            v.SetRowCellValue(2, "TALSTKKOD", stk)
            Assert.Contains("Lütfen Kod Tipi Seçiniz ...", Messages.Gecmis)
            Assert.Equal("", Hucre(f, 2, "TALSTKCINS"))
            v.FocusedRowHandle = 0
            ' Clearing a code that was found also clears the name it brought.
            v.SetRowCellValue(0, "TALSTKKOD", "")
            Assert.Equal("", Hucre(f, 0, "TALSTKCINS"))
        End Using
    End Sub

    <Fact>
    Public Sub StokBulunamayincaStokListesi_NetsisVeMercekTablolari()
        ' A 2-day lead time: with the request at today plus 6, the picked card must set the order
        ' date to today plus 4.
        Dim stk = YeniStok(gun:=2)
        Dim aday = YeniKod("TTA")
        Sql("INSERT INTO SATKART (SATKOD,SATUNVAN) VALUES (@p0,'Toplu Aday')", aday)
        Dim ncari = YeniKod("TTN")
        Sql("INSERT INTO TBLCASABIT (CARI_KOD,CARI_ISIM) VALUES (@p0,'Netsis Cari')", ncari)
        Dim nstk = YeniKod("TTX")
        Sql("INSERT INTO TBLSTSABIT (STOK_KODU,STOK_ADI,OLCU_BR1) VALUES (@p0,'Netsis Stok','KG')", nstk)
        Using f = YeniForm()
            Dim u = f.UserTopluTalep1
            Grid(f).FocusedRowHandle = 0
            Grid(f).SetRowCellValue(0, "TALKODTIP", 1)
            Grid(f).SetRowCellValue(0, "TALTALEPTAR", Date.Today.AddDays(6))
            ' An unknown code opens the stock list; the picked card fills the row with its lead time.
            Dim liste = Acilan(Of ObredexStokForms.FrmListStk)(Sub() u.StokGetir("YOK" & stk), stk)
            Assert.NotNull(liste)
            Assert.Equal(stk, Hucre(f, 0, "TALSTKKOD"))
            Assert.Equal(Date.Today.AddDays(4), CDate(Grid(f).GetRowCellValue(0, "TALSATONTAR")))
            ' Expected supplier: candidates from SATKART.
            u.OnCariGetir(aday, "Aday")
            Assert.Equal("Toplu Aday", Hucre(f, 0, "TALONCARUNVAN"))
            ' Netsis reads the foreign ERP's cards, Mercek its accounts for the expected supplier.
            UygulamaIle(Obredex.Enums.Uygulama.Netsis,
                        Sub()
                            u.StokGetir(nstk)
                            u.CariGetir(ncari)
                        End Sub)
            Assert.Equal("Netsis Stok", Hucre(f, 0, "TALSTKCINS"))
            Assert.Equal("KG", Hucre(f, 0, "TALSTKBRM"))
            Assert.Equal("Netsis Cari", Hucre(f, 0, "TALCARUNVAN"))
            ' Under Uygulama.Mercek, an expected supplier with an empty type is read from
            ' TBLCASABIT.
            UygulamaIle(Obredex.Enums.Uygulama.Mercek, Sub() u.OnCariGetir(ncari, ""))
            Assert.Equal("Netsis Cari", Hucre(f, 0, "TALONCARUNVAN"))
            ' The host form's own copies fill the focused row the same way.
            Grid(f).FocusedRowHandle = 1
            Grid(f).SetRowCellValue(1, "TALKODTIP", 1)
            Grid(f).SetRowCellValue(1, "TALTALEPTAR", Date.Today.AddDays(8))
            ' The host form's copy fills the focused row 1 as well: a request at today plus 8,
            ' minus the 2-day lead time, gives today plus 6.
            f.StokAlisGetir(stk)
            Assert.Equal(Date.Today.AddDays(6), CDate(Grid(f).GetRowCellValue(1, "TALSATONTAR")))
            f.OnCariGetir(aday, "Aday")
            f.CariGetir(YeniCari())
            ' Only the first 15 characters of the title are compared, "Toplu Tedarikçi", because
            ' the rest is the new code.
            Assert.Equal("Toplu Aday|Toplu Tedarikçi", Hucre(f, 1, "TALONCARUNVAN") & "|" & Hucre(f, 1, "TALCARUNVAN").Substring(0, 15))
        End Using
    End Sub

    <Fact>
    Public Sub HucreSecicileri()
        Dim stk = YeniStok()
        Dim cari = YeniCari()
        Dim hiz = YeniKod("TTH")
        Sql("INSERT INTO HIZMET (HIZKOD,HIZADI,HIZBIRIM) VALUES (@p0,'Seçilen Hizmet','SAAT')", hiz)
        Dim aday = YeniKod("TTA")
        Sql("INSERT INTO SATKART (SATKOD,SATUNVAN) VALUES (@p0,'Seçilen Aday')", aday)
        Using f = YeniForm()
            Dim v = Grid(f)
            v.FocusedRowHandle = 0
            v.SetRowCellValue(0, "TALKODTIP", 1)
            ' Each column's first button opens its own list type. Acilan searches for the card and
            ' picks it, and the cell check confirms the pick reached the row.
            Assert.NotNull(Acilan(Of ObredexStokForms.FrmListStk)(Sub() HucreDugmesi(f, 0, "TALSTKKOD"), stk))
            Assert.Equal("Toplu Malzeme " & stk, Hucre(f, 0, "TALSTKCINS"))
            ' With code type 2, the same code column opens the service list instead of the stock
            ' list.
            v.SetRowCellValue(1, "TALKODTIP", 2)
            Assert.NotNull(Acilan(Of ObredexForms.FrmListHizmet)(Sub() HucreDugmesi(f, 1, "TALSTKKOD"), hiz))
            Assert.Equal("Seçilen Hizmet", Hucre(f, 1, "TALSTKCINS"))
            Assert.NotNull(Acilan(Of ObredexCariForms.FrmListCarKart)(Sub() HucreDugmesi(f, 0, "TALCARKOD"), cari))
            Assert.Equal("Toplu Tedarikçi " & cari, Hucre(f, 0, "TALCARUNVAN"))
            ' Searching the depot list for "Hammadde" and picking the match writes depot code 02
            ' into the cell.
            Assert.NotNull(Acilan(Of ObredexForms.FrmListDepo)(Sub() HucreDugmesi(f, 0, "TALDEPO"), "Hammadde"))
            Assert.Equal("02", Hucre(f, 0, "TALDEPO"))
            Assert.NotNull(Acilan(Of ObredexForms.FrmListDovizKod)(Sub() HucreDugmesi(f, 0, "TALDOVTUR"), "USD"))
            Assert.Equal("USD", Hucre(f, 0, "TALDOVTUR"))
            ' With TALONCARTIP set to "Aday", the expected-supplier button opens the
            ' potential-supplier list.
            v.SetRowCellValue(0, "TALONCARTIP", "Aday")
            Assert.NotNull(Acilan(Of ObredexCariForms.FrmListPotKart)(Sub() HucreDugmesi(f, 0, "TALONCARKOD"), aday))
            Assert.Equal("Seçilen Aday", Hucre(f, 0, "TALONCARUNVAN"))
            Dim oz = YeniKod("OZ")
            ' The OZELKOD row is written with the module and type numbers the TALOZKOD1 list
            ' reads, so the new code can be found and picked.
            Sql("INSERT INTO OZELKOD (OZKMODUL,OZKTIP,OZKKOD,OZKADI) VALUES (48,9,@p0,'Toplu özel kod')", oz)
            Assert.NotNull(Acilan(Of ObredexForms.FrmListOzkod)(Sub() HucreDugmesi(f, 0, "TALOZKOD1"), oz))
            Assert.Equal(oz, Hucre(f, 0, "TALOZKOD1"))
        End Using
    End Sub

    <Fact>
    Public Sub BaslikDegeriTumSatirlara()
        Dim stk = YeniStok()
        Using f = YeniForm()
            Dim u = f.UserTopluTalep1
            Satir(f, 0, stk, 1)
            ' Row 1 is left without a code, so the header buttons must pass it over.
            Satir(f, 2, stk, 1)
            u.txtDepo.Text = "03"
            ' Button 1 of the depot field asks for confirmation, then writes 03 into every coded
            ' row only: rows 0 and 2 change, and row 1 stays empty.
            u.txtDepo.PerformClick(u.txtDepo.Properties.Buttons(1))
            Assert.Contains("Tüm Depoları Değiştirmek İstediğinizden Emin misiniz ...", Messages.Gecmis)
            Assert.Equal("03,,03", String.Join(",", Hucre(f, 0, "TALDEPO"), Hucre(f, 1, "TALDEPO"), Hucre(f, 2, "TALDEPO")))
            u.txtAciklama.Text = "Toplu açıklama"
            ' For the description field, the apply button is button 0, not button 1 as in the
            ' other header fields.
            u.txtAciklama.PerformClick(u.txtAciklama.Properties.Buttons(0))
            Assert.Equal("Toplu açıklama", Hucre(f, 2, "TALACIKLAMA"))
            u.txtBirimAmiri.EditValue = "ADMIN"
            u.txtBirimAmiri.PerformClick(u.txtBirimAmiri.Properties.Buttons(1))
            Assert.Equal("ADMIN", Hucre(f, 0, "TALBIRIMAMIRI"))
            ' the requester brings the requester's department.
            u.txtTalepEden.EditValue = "KULLANICI"
            Assert.Equal("URETIM", u.lookDepartman.EditValue)
            u.txtTalepEden.PerformClick(u.txtTalepEden.Properties.Buttons(1))
            ' The requester and the department are applied with separate buttons, and row 2 then
            ' carries both.
            u.lookDepartman.PerformClick(u.lookDepartman.Properties.Buttons(1))
            Assert.Equal("KULLANICI URETIM", Hucre(f, 2, "TALTALEPEDEN") & " " & Hucre(f, 2, "TALDEPARTMAN"))
            u.txtTalepTar.EditValue = Date.Today.AddDays(9)
            u.txtTalepTar.PerformClick(u.txtTalepTar.Properties.Buttons(1))
            Assert.Equal(Date.Today.AddDays(9), CDate(Grid(f).GetRowCellValue(0, "TALTALEPTAR")).Date)
            ' An empty header value is refused.
            u.txtBirimAmiri.EditValue = Nothing
            Messages.Gecmis.Clear()
            ' Applying an empty header value reports "Lütfen Seçim Yapınız ..." instead of writing
            ' it.
            u.txtBirimAmiri.PerformClick(u.txtBirimAmiri.Properties.Buttons(1))
            Assert.Contains("Lütfen Seçim Yapınız ...", Messages.Gecmis)
        End Using
    End Sub

    <Fact>
    Public Sub SatirAraclari()
        Dim stk1 = YeniStok()
        Dim stk2 = YeniStok()
        Using f = YeniForm()
            Dim u = f.UserTopluTalep1
            Dim v = Grid(f)
            ' The first 7 cells of a column are joined with commas, and A and B stand in for the
            ' two codes, so a row's order shows in one string.
            Dim kodlar = Function(alan As String) String.Join(",", Enumerable.Range(0, 7).Select(Function(i) Hucre(f, i, alan)))
            Satir(f, 0, stk1, 1)
            Satir(f, 1, stk2, 2)
            Assert.Equal("A,B,,,,,", kodlar("TALSTKKOD").Replace(stk1, "A").Replace(stk2, "B"))
            v.FocusedRowHandle = 1
            ' Inserting at focused row 1 adds a blank row there and pushes B to row 2, for 22 rows
            ' in all.
            u.btnSatirEkle.PerformClick()
            Assert.Equal(22, v.DataRowCount)
            Assert.Equal("A,,B,,,,", kodlar("TALSTKKOD").Replace(stk1, "A").Replace(stk2, "B"))
            ' Delete removes the blank row and Up moves B above A, giving B,A.
            u.btnSatirSil.PerformClick()
            u.btnYukari.PerformClick()
            Assert.Equal("B,A,,,,,", kodlar("TALSTKKOD").Replace(stk1, "A").Replace(stk2, "B"))
            u.btnAsagi.PerformClick()
            ' Down moves B back below A, and Copy adds a copy of it below, giving A,B,B.
            u.btnCopy.PerformClick()
            Assert.Equal("A,B,B,,,,", kodlar("TALSTKKOD").Replace(stk1, "A").Replace(stk2, "B"))
            u.btnOtomatikGenislik.PerformClick()
            ' Paste: code TAB quantity per line, from the focused row on.
            Clipboard.SetText(stk1 & vbTab & "7" & vbCrLf & stk2 & vbCrLf)
            v.FocusedRowHandle = 5
            u.btnYapistir.PerformClick()
            Assert.Equal(stk1 & "," & stk2, String.Join(",", Hucre(f, 5, "TALSTKKOD"), Hucre(f, 6, "TALSTKKOD")))
            ' Rows 0 to 2 keep their quantities of 1, 2 and 2, rows 3 and 4 stay empty, and the
            ' paste adds 7 and 0.
            Assert.Equal("1,2,2,,,7,0", kodlar("TALMIKTAR"))
            Assert.NotNull(Acilan(Of ObredexForms.FrmExport)(AddressOf u.btnDisaVer.PerformClick))
            Assert.NotNull(Acilan(Of ObredexForms.FrmImports)(AddressOf u.btnDisardanAl.PerformClick))
            ' The column chooser is checked only as some new form, with no particular type.
            Assert.NotNull(Acilan(Of Form)(AddressOf u.btnSutunSecimi.PerformClick))
            ' Outside data entry the row tools are hidden.
            u.VeriGiris = False
            Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Never, u.btnYapistir.Visibility)
        End Using
    End Sub

    <Fact>
    Public Sub DetayMenusu()
        Dim stk = YeniStok()
        Dim cari = YeniCari()
        Dim hiz = YeniKod("TTH")
        Sql("INSERT INTO HIZMET (HIZKOD,HIZADI,HIZBIRIM) VALUES (@p0,'Detay Hizmet','SAAT')", hiz)
        Using f = YeniForm()
            Dim u = f.UserTopluTalep1
            Satir(f, 0, stk, 1)
            Grid(f).SetRowCellValue(0, "TALCARKOD", cari)
            ' The product card opens on the focused row's stock code.
            Dim kart = Acilan(Of ObredexStokForms.FrmStkKart)(AddressOf u.btnUrunKarti.PerformClick)
            Assert.Equal(stk, kart.txtKod.Text)
            Assert.NotNull(Acilan(Of ObredexStokForms.FrmDetayStk)(AddressOf u.btnUrunDetay.PerformClick))
            Assert.NotNull(Acilan(Of ObredexStokForms.FrmStkKart)(AddressOf u.btnYeniUrunKarti.PerformClick))
            Assert.NotNull(Acilan(Of ObredexForms.FrmHizmetKarti)(AddressOf u.btnYeniHizmetKarti.PerformClick))
            Assert.NotNull(Acilan(Of ObredexCariForms.FrmCariKart)(AddressOf u.btnYeniTedarikci.PerformClick))
            ' The selected-supplier item opens the card of the row's TALCARKOD.
            Dim cr = Acilan(Of ObredexCariForms.FrmCariKart)(AddressOf u.btnSeciliTedarikci.PerformClick)
            Assert.Equal(cari, cr.txtKod.Text)
            ' The service card opens for a service row only.
            Assert.Null(Acilan(Of ObredexForms.FrmHizmetKarti)(AddressOf u.btnEskiHizmet.PerformClick))
            Grid(f).FocusedRowHandle = 1
            Grid(f).SetRowCellValue(1, "TALKODTIP", 2)
            Grid(f).SetRowCellValue(1, "TALSTKKOD", hiz)
            Dim hk = Acilan(Of ObredexForms.FrmHizmetKarti)(AddressOf u.btnEskiHizmet.PerformClick)
            Assert.Equal(hiz, hk.txtKod.Text)
            ' Under Mercek the supplier card does not open; an empty supplier is refused.
            Grid(f).FocusedRowHandle = 0
            UygulamaIle(Obredex.Enums.Uygulama.Mercek,
                        Sub() Assert.Null(Acilan(Of ObredexCariForms.FrmCariKart)(AddressOf u.btnSeciliTedarikci.PerformClick)))
            Grid(f).FocusedRowHandle = 2
            Messages.Gecmis.Clear()
            ' Row 2 has no supplier, so the item reports "Lütfen Cari Seçimi Yapınız ..." instead.
            u.btnSeciliTedarikci.PerformClick()
            Assert.Contains("Lütfen Cari Seçimi Yapınız ...", Messages.Gecmis)
        End Using
    End Sub

    <Fact>
    Public Sub OdakBakiyeDokumanVeOlaylar()
        Dim stk = YeniStok()
        ' The depot balance row for depot 01 holds 15 KOLI and 180 ADET, so the balance panel has
        ' a known value to show.
        Sql("INSERT INTO DEPSTKKART (DEPSTKSTKKOD,DEPSTKDEPOKOD,DEPSTKBAKIYE,DEPSTKBAKIYE2) VALUES (@p0,'01',15,180)", stk)
        Baslat()
        Using f As New FrmSatTalepGirisTop
            Dim u = f.UserTopluTalep1
            Dim kaynak = 0, secim = 0, stil = 0
            ' The handlers are attached before Show and the new-sheet click, so the counters also
            ' see events raised while the sheet loads.
            AddHandler u.DataSourceChanged, Sub(s, e) kaynak += 1
            AddHandler u.SelectionChanged, Sub(s, e) secim += 1
            AddHandler u.RowCellStyle, Sub(s, e) stil += 1
            f.Show()
            f.BarButtonItem2.PerformClick()
            Assert.True(kaynak > 0)
            Satir(f, 0, stk, 1)
            Grid(f).FocusedRowHandle = 1
            ' The panel title shows "..." on an empty row and the item's name on a stock row,
            ' following the focused row.
            Assert.Equal("...", u.GroupControl1.Text)
            Grid(f).FocusedRowHandle = 0
            Assert.Equal("Toplu Malzeme " & stk, u.GroupControl1.Text)
            Dim bakiye = CType(u.UserStokBakiye1.GridControl1.DataSource, DataTable)
            ' The balance grid is filled for the focused row's item, and its first row holds the
            ' 15 inserted above.
            Assert.Equal(15D, CDec(bakiye.Rows(0)("DEPSTKBAKIYE")))
            ' A saved row shows the files of its request folder.
            u.txtBirimAmiri.EditValue = "ADMIN"
            u.txtDepo.Text = "01"
            Kaydet(f)
            Dim talNo = Hucre(f, 0, "TALNO")
            ' The request folder path is SatinalmaPath followed directly by the request number.
            ' The file is written after the save, once TALNO exists.
            IO.File.WriteAllText(IO.Path.Combine(Islemler.Path.SatinalmaPath & talNo, "teklif.txt"), "x")
            ' Moving the focus away and back reloads the documents panel for row 0, which then
            ' lists the one file.
            Grid(f).FocusedRowHandle = 1
            Grid(f).FocusedRowHandle = 0
            Assert.Equal(1, u.UserDocument1.GridView1.DataRowCount)
            ' The grid's selection and cell painting reach the host too.
            Grid(f).OptionsSelection.MultiSelect = True
            Grid(f).SelectRow(2)
            Assert.True(secim > 0)
            u.GridControl1.Refresh()
            ' Refresh alone only invalidates the control. DoEvents lets the paint run, and the
            ' paint raises RowCellStyle.
            Application.DoEvents()
            Assert.True(stil > 0)
        End Using
    End Sub

    <Fact>
    Public Sub KapatYerlesimiSaklar()
        ' This form is disposed by hand, not through Using, because it is closed by its own button
        ' and then a second one is opened.
        Dim f = YeniForm()
        Dim eski = f.UserTopluTalep1.SplitContainerControl1.SplitterPosition
        f.UserTopluTalep1.SplitContainerControl1.SplitterPosition = eski + 7
        ' BarButtonItem3 closes the form, and the splitter position at that point is what the next
        ' form opens with.
        f.BarButtonItem3.PerformClick()
        Assert.True(f.IsDisposed OrElse Not f.Visible)
        f.Dispose()
        ' Reopened, the form has the layout it was closed with (then the old one is put back).
        f = YeniForm()
        Assert.Equal(eski + 7, f.UserTopluTalep1.SplitContainerControl1.SplitterPosition)
        ' The old position is put back and saved by closing again, so other tests open with the
        ' same layout.
        f.UserTopluTalep1.SplitContainerControl1.SplitterPosition = eski
        f.BarButtonItem3.PerformClick()
        f.Dispose()
    End Sub

End Class
