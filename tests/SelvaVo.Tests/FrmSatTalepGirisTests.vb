Imports ObredexCommon
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Satinalma

' Purchase request entry (FrmSatTalepGiris): through the form as the start opens it.
Public Class FrmSatTalepGirisTests

    ''' <summary>A stock card with a second unit (1 KOLI = 12 ADET: car 1, bol 12) and, when given, its purchase limits.</summary>
    Private Function YeniStok(Optional min As Decimal = 0, Optional max As Decimal = 0, Optional gun As Integer = -1,
                              Optional calflag As Integer = 1) As String
        Baslat()
        Dim kod = YeniKod("TGS")
        ' The second-unit factors 1 and 12 give the conversion that the quantity assertions in
        ' this file rely on: 3 KOLI shows as 36 ADET, and 6 ADET goes back as 0.5 KOLI. STKCALFLAG
        ' takes calflag, so passing 0 makes an item that the save refuses as closed.
        Sql("INSERT INTO STKKART (STKKOD,STKCINSI,STKBIRIM,STKBIRIM2,STKBRM2CAR,STKBRM2BOL,STKCALFLAG) VALUES (@p0,@p1,'KOLI','ADET',1,12,@p2)",
            kod, "Test Malzeme " & kod, calflag)
        ' The default gun of -1 writes no STKREZERV row, so the item has no purchase limits and no
        ' lead time. Any gun of zero or more writes min, max and gun together, even when min and
        ' max stay at 0.
        If gun >= 0 Then
            Sql("INSERT INTO STKREZERV (STKREZSTKKOD,STKREZGIRSIPMINMIK,STKREZGIRSIPMAXMIK,STKREZGIRSIPTEMGUN) VALUES (@p0,@p1,@p2,@p3)",
                kod, min, max, gun)
        End If
        Return kod
    End Function

    ''' <summary>The form shown as the start shows it, with a new request open.</summary>
    Private Function YeniForm() As FrmSatTalepGiris
        Baslat()
        Dim f As New FrmSatTalepGiris
        f.Show()
        ' The new request is opened only after Show. The unauthorised cases build the form with
        ' New and skip this helper, so they never get a new request opened under full rights.
        f.YeniSatinAlmaTalep()
        Return f
    End Function

    ''' <summary>Fills the required fields of a new request for a stock item.</summary>
    Private Sub Doldur(f As FrmSatTalepGiris, stk As String, miktar As Decimal)
        ' The item is loaded before the quantity is set, so its units and factors are already on
        ' the form when txtmiktar changes, and txtMiktar2 is derived from them.
        f.StokGetir(stk, SatinalmaKodTipi.Stok)
        f.txtmiktar.EditValue = miktar
        ' Doldur relies on depot "01" and user "ADMIN"; AcilistaListelerDolar checks that the "01"
        ' depot is in the depot list.
        f.txtDepo.EditValue = "01"
        f.txtBirimAmiri.EditValue = "ADMIN"
        f.txtAciklama.Text = "Test talebi"
    End Sub

    Private Function Kaydet(f As FrmSatTalepGiris) As Integer
        ' Clearing the history first means an assertion after a save sees only the messages that
        ' this save produced.
        Messages.Gecmis.Clear()
        f.BarButtonItem1.PerformClick()
        ' An empty txtId counts as nothing saved and returns 0. Any other text is the saved TALID,
        ' which is the same value for a first save and for an update of a reopened request.
        Return If(f.txtId.Text.Trim = "", 0, CInt(f.txtId.Text))
    End Function

    <Fact>
    Public Sub TakvimdenTarihSecilinceKlavyeCalisir()
        ' The requested date picked from the calendar (which closes it), then the note typed with real keys.
        Baslat()
        Using f As New FrmSatTalepGiris
            Modalda(f,
                    Sub() f.YeniSatinAlmaTalep(),
                    Sub() f.txtTalepEdilenTarih.ShowPopup(),
                    Sub() f.txtTalepEdilenTarih.ClosePopup(),
                    Sub()
                        f.txtAciklama.Focus()
                        ' Klavye types "abc" as real key presses into the focused note. The next
                        ' step checks that the text arrived in full after the calendar popup had
                        ' been opened and closed.
                        Klavye(f, "type abc")
                    End Sub,
                    Sub() Assert.Equal("abc", f.txtAciklama.Text))
        End Using
    End Sub

    <Fact>
    Public Sub AcilistaListelerDolar()
        Using f = YeniForm()
            ' The depot editor is bound to a DataTable with a DEPKOD column, and the "01" row used
            ' by Doldur must be among its rows.
            Dim depolar = CType(f.txtDepo.Properties.DataSource, DataTable)
            Assert.Contains(depolar.Rows.Cast(Of DataRow), Function(r) r("DEPKOD").ToString = "01")
            Assert.Contains("ADET", f.txtBirim.Properties.Items.Cast(Of Object).Select(Function(o) o.ToString))
            Assert.Contains("KG", f.txtBirim2.Properties.Items.Cast(Of Object).Select(Function(o) o.ToString))
            ' At least six materials must be loaded; AgirlikHesabiVeKayit later picks the row with
            ' density 7.85 from this same table.
            Assert.True(CType(f.txtmateryal.Properties.DataSource, DataTable).Rows.Count >= 6)
            ' Assert.Same requires the very list object held by Islemler, not an equal copy.
            Assert.Same(Islemler.DtKullanicilarAktif, f.txtTalepEden.Properties.DataSource)
            Assert.True(CType(f.txtKodTip.Properties.DataSource, DataTable).Rows.Count >= 3)
            Assert.Equal("Proje Kodu", f.lblacik1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Mex_Uretim_Ebat_UygulamaDallari()
        Dim stk = YeniStok()
        ' Only the first eight characters of the generated code are used as the depot code.
        Dim dep = YeniKod("D").Substring(0, 8)
        Sql("INSERT INTO TBLSTOKDP (DEPO_KODU,DEPO_ISMI) VALUES (@p0,'Mex Depo')", dep)
        ' The same code also gets a card in TBLSTSABIT with unit PKT and factors PAY_1 1 / PAYDA_1
        ' 5. The later branches show which card each application reads: 1:5 here against 1:12 on
        ' the STKKART card.
        Sql("INSERT INTO TBLSTSABIT (STOK_KODU,STOK_ADI,OLCU_BR1,GRUP_KODU,PAY_1,PAYDA_1) VALUES (@p0,'Uretim Kart','PKT','H',1,5)", stk)
        UygulamaIle(Obredex.Enums.Uygulama.Mex,
            Sub()
                Using f = YeniForm()
                    ' Under Mex both info buttons are hidden. The depot and unit lists include the
                    ' Mex depot and PKT, which exist only in TBLSTOKDP and TBLSTSABIT.
                    Assert.False(f.btnInfo.Visible)
                    Assert.False(f.btnCarInfo.Visible)
                    Assert.Contains(CType(f.txtDepo.Properties.DataSource, DataTable).Rows.Cast(Of DataRow), Function(r) r("DEPKOD").ToString = dep)
                    Assert.Contains("PKT", f.txtBirim.Properties.Items.Cast(Of Object).Select(Function(o) o.ToString))
                End Using
            End Sub)
        Dim talId As Integer
        Using f = YeniForm()
            Doldur(f, stk, 1)
            ' This request is saved outside UygulamaIle, so it is stored under the default
            ' application and can then be reopened under Uretim.
            talId = Kaydet(f)
        End Using
        ' Under Uretim the reopened request converts with the foreign card's factors (PAY_1 1, PAYDA_1 5);
        ' under Ebat the item lookup reads that card.
        UygulamaIle(Obredex.Enums.Uygulama.Uretim,
            Sub()
                Using f = YeniForm()
                    f.EskiSatinAlmaTalep(talId)
                    f.txtmiktar.EditValue = 2D
                    ' 2 × 5 / 1 = 10. The reopened request converts with the TBLSTSABIT factors;
                    ' the STKKART factors would have given 24.
                    Assert.Equal(10D, CDec(f.txtMiktar2.EditValue))
                End Using
            End Sub)
        UygulamaIle(Obredex.Enums.Uygulama.Ebat,
            Sub()
                Using f = YeniForm()
                    ' The quantity is set before the lookup, so StokGetir converts the 3 already
                    ' present: 3 × 5 = 15, together with the TBLSTSABIT name and unit.
                    f.txtmiktar.EditValue = 3D
                    f.StokGetir(stk, SatinalmaKodTipi.Stok)
                    Assert.Equal("Uretim Kart", f.txtStkCinsi.Text)
                    Assert.Equal("PKT", f.txtBirim.Text)
                    Assert.Equal(15D, CDec(f.txtMiktar2.EditValue))
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub YeniTalepVarsayilanlariKurar_YetkisizeKapali()
        Using f = YeniForm()
            Assert.Equal("", f.txtId.Text)
            Assert.Equal(CInt(SatinalmaKodTipi.Stok), CInt(f.txtKodTip.EditValue))
            ' The requested date defaults to more than 23 hours after now, so a new request is
            ' never due on the moment it is created.
            Assert.True(CDate(f.txtTalepEdilenTarih.EditValue) > Now.AddHours(23))
            ' A freshly opened request counts as unchanged. Bekle turns true after the note is
            ' edited below, and the "Yeni" button asks only in that state.
            Assert.False(f.Bekle)
            ' The requester's department starts as SATINALMA for ADMIN. KaydetGeriAcGuncelle finds
            ' this value stored as TALDEPARTMAN.
            Assert.Equal("SATINALMA", f.lookBirim.EditValue)
            ' The ribbon "Yeni" asks first when there are unsaved changes.
            f.txtAciklama.Text = "degisti"
            Assert.True(f.Bekle)
            Messages.Gecmis.Clear()
            f.BarButtonItem4.PerformClick()
            ' Messages.Cevap is left at OK here, so the AskNew question is answered yes and the
            ' form clears the note and resets Bekle.
            Assert.Contains(New Messages().AskNew, Messages.Gecmis)
            Assert.Equal("", f.txtAciklama.Text)
            Assert.False(f.Bekle)
        End Using
        ' Without the UretimSatinAlmaTalep right nothing is cleared.
        YetkiIle("YETKISIZ",
            Sub()
                ' This form is built with New and never shown. Under YETKISIZ, the
                ' YeniSatinAlmaTalep call below must leave its text in place and only report the
                ' missing right.
                Using f As New FrmSatTalepGiris
                    f.txtAciklama.Text = "kalir"
                    Messages.Gecmis.Clear()
                    f.YeniSatinAlmaTalep()
                    Assert.Equal("kalir", f.txtAciklama.Text)
                    Assert.Contains(Messages.Gecmis, Function(m) m.Contains("Yetkiniz"))
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub KaydetGeriAcGuncelle()
        Dim stk = YeniStok()
        Dim talId As Integer
        Dim talNo As String
        Using f = YeniForm()
            Doldur(f, stk, 3)
            f.txtAciklama1.Text = "P-1"
            f.txtOzelKod1.Text = "OZ1"
            ' 3 KOLI × 12 = 36 ADET, derived before anything is saved.
            Assert.Equal(36D, CDec(f.txtMiktar2.EditValue))
            talId = Kaydet(f)
            ' The message history is attached as the failure text, so a refused save shows which
            ' check stopped it.
            Assert.True(talId > 0, String.Join(" | ", Messages.Gecmis))
            Assert.Contains(New Messages().Saved, Messages.Gecmis)
            talNo = f.txtTalepNo.Text
            ' The request number and the tracking number are issued by the save with the TLP and
            ' TKP prefixes.
            Assert.StartsWith("TLP", talNo)
            Assert.StartsWith("TKP", f.txtTakipNo.Text)
            ' After the first save the form switches to the document tab.
            Assert.Same(f.tabDokuman, f.XtraTabControl1.SelectedTabPage)
        End Using
        Dim r = Tablo("SELECT * FROM SATTALEP WHERE TALID=@p0", talId).Rows(0)
        Assert.Equal(talNo, r("TALNO").ToString)
        Assert.Equal(3D, CDec(r("TALMIKTAR")))
        Assert.Equal(36D, CDec(r("TALMIKTAR2")))
        Assert.Equal("ADET", r("TALSTKBRM2").ToString)
        Assert.Equal("SATINALMA", r("TALDEPARTMAN").ToString)
        ' The SATAKT row of type 0 records the user who created the request. SilOnaySahipKontrolu
        ' decides ownership from this row's user code.
        Assert.Equal("ADMIN", Sql("SELECT SATAKTKULKOD FROM SATAKT WHERE SATAKTREFNO=@p0 AND SATAKTTIPI=0", talId).ToString.Trim)

        ' reopened by id, every field comes back; a change saves as an update of the same row.
        Using f = YeniForm()
            f.EskiSatinAlmaTalep(talId)
            Assert.Equal(talId.ToString, f.txtId.Text)
            Assert.Equal(talNo, f.txtTalepNo.Text)
            Assert.Equal(stk, f.txtStkKod.Text)
            Assert.Equal(3D, CDec(f.txtmiktar.EditValue))
            Assert.Equal(36D, CDec(f.txtMiktar2.EditValue))
            Assert.Equal("01", f.txtDepo.EditValue)
            Assert.Equal("P-1", f.txtAciklama1.Text)
            Assert.Equal("OZ1", f.txtOzelKod1.Text)
            ' Loading a saved request does not count as a change, so closing right after reopening
            ' would not ask.
            Assert.False(f.Bekle)
            f.txtmiktar.EditValue = 5D
            ' 5 × 12 = 60. The handler recomputes the second quantity on every change to the
            ' first.
            Assert.Equal(60D, CDec(f.txtMiktar2.EditValue))
            ' The same TALID comes back, so the reopened request saves as an update and not as a
            ' new row.
            Assert.Equal(talId, Kaydet(f))
            Assert.Contains(New Messages().Saved, Messages.Gecmis)
        End Using
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM SATTALEP WHERE TALNO=@p0", talNo)))
        Assert.Equal(5D, CDec(Sql("SELECT TALMIKTAR FROM SATTALEP WHERE TALID=@p0", talId)))
        Assert.Equal(60D, CDec(Sql("SELECT TALMIKTAR2 FROM SATTALEP WHERE TALID=@p0", talId)))
        ' The update adds no activity row; only the creation row remains.
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM SATAKT WHERE SATAKTREFNO=@p0", talId)))
    End Sub

    <Fact>
    Public Sub SilOnaySahipKontrolu()
        Dim stk = YeniStok()
        Using f = YeniForm()
            Doldur(f, stk, 2)
            Dim talId = Kaydet(f)
            ' Another user's request is refused.
            Sql("UPDATE SATAKT SET SATAKTKULKOD='KULLANICI' WHERE SATAKTREFNO=@p0", talId)
            Messages.Gecmis.Clear()
            f.BarButtonItem3.PerformClick()
            Assert.Contains(Messages.Gecmis, Function(m) m.StartsWith("Talep Tarafınızdan Oluşturulmamış"))
            Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM SATTALEP WHERE TALID=@p0", talId)))
            ' An approved request is refused, a rejected one too.
            Sql("UPDATE SATAKT SET SATAKTKULKOD='ADMIN' WHERE SATAKTREFNO=@p0", talId)
            ' An activity row of type 1 is enough to refuse the delete with the approval message.
            Sql("INSERT INTO SATAKT (SATAKTREFNO,SATAKTTIPI,SATAKTTAR,SATAKTKULKOD) VALUES (@p0,1,GETDATE(),'ADMIN')", talId)
            Messages.Gecmis.Clear()
            f.BarButtonItem3.PerformClick()
            Assert.Contains("Talep Onay Sürecini Aşmış Silinemez ...", Messages.Gecmis)
            ' The type 2 row is stamped one minute later, so it is the newer of the two rows. The
            ' message switches to the rejected one while the type 1 row is still there.
            Sql("INSERT INTO SATAKT (SATAKTREFNO,SATAKTTIPI,SATAKTTAR,SATAKTKULKOD) VALUES (@p0,2,DATEADD(MINUTE,1,GETDATE()),'ADMIN')", talId)
            Messages.Gecmis.Clear()
            f.BarButtonItem3.PerformClick()
            Assert.Contains("Red Edilmiş Talep Üzerinde Silme İşlemi Gerçekleştirilemez ...", Messages.Gecmis)
            Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM SATTALEP WHERE TALID=@p0", talId)))
            ' The owner's request with only its creation row goes, with its activity rows.
            Sql("DELETE FROM SATAKT WHERE SATAKTREFNO=@p0 AND SATAKTTIPI<>0", talId)
            Messages.Gecmis.Clear()
            f.BarButtonItem3.PerformClick()
            Assert.Contains("Kayıt Başarıyla Silindi ...", Messages.Gecmis)
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SATTALEP WHERE TALID=@p0", talId)))
            ' The delete removes the request's SATAKT rows along with it and clears the form.
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SATAKT WHERE SATAKTREFNO=@p0", talId)))
            Assert.Equal("", f.txtId.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HaklarVeOnayEngeli()
        Dim stk = YeniStok()
        ' A rights code with the add right and without the change right: the first save passes, the second is refused.
        Dim yk = YeniKod("Y")
        ' Three Satinalma rights rows, each with YETIZIN 1, are written for the new rights code in
        ' the master database.
        For Each no In {2, 7, 8}
            Sql("INSERT INTO " & Islemler.MasterName & "..YETKI (YETKOD,YETMODUL,YETNO,YETIZIN) VALUES (@p0,'Satinalma',@p1,1)", yk, no)
        Next
        Dim talId As Integer
        YetkiIle(yk,
            Sub()
                Using f = YeniForm()
                    Doldur(f, stk, 2)
                    talId = Kaydet(f)
                    Assert.True(talId > 0, String.Join(" | ", Messages.Gecmis))
                    ' The second save is an update of the request just saved; without the change
                    ' right it is refused, and no Saved message appears.
                    Kaydet(f)
                    Assert.Contains(Messages.Gecmis, Function(m) m.Contains("Yetkiniz"))
                    Assert.DoesNotContain(New Messages().Saved, Messages.Gecmis)
                End Using
            End Sub)
        YetkiIle("YETKISIZ",
            Sub()
                Using f As New FrmSatTalepGiris
                    f.Show()
                    ' This form never opened a new request, and the refused save leaves txtId
                    ' empty, so Kaydet returns 0.
                    Assert.Equal(0, Kaydet(f))
                    Assert.Contains(Messages.Gecmis, Function(m) m.Contains("Yetkiniz"))
                End Using
            End Sub)
        ' A request past approval, or rejected, is not changed.
        Using f = YeniForm()
            ' The quantity changes before the approval row exists, so the refusal comes from the
            ' SATAKT rows as they stand at save time.
            f.EskiSatinAlmaTalep(talId)
            f.txtmiktar.EditValue = 4D
            Sql("INSERT INTO SATAKT (SATAKTREFNO,SATAKTTIPI,SATAKTTAR,SATAKTKULKOD) VALUES (@p0,1,GETDATE(),'ADMIN')", talId)
            Kaydet(f)
            Assert.Contains("Talep Onay Sürecini Aşmış Değişiklik Yapılamaz ...", Messages.Gecmis)
            Sql("INSERT INTO SATAKT (SATAKTREFNO,SATAKTTIPI,SATAKTTAR,SATAKTKULKOD) VALUES (@p0,2,DATEADD(MINUTE,1,GETDATE()),'ADMIN')", talId)
            Kaydet(f)
            Assert.Contains("Red Edilmiş Talep Üzerinde İşlem Yapılamaz ...", Messages.Gecmis)
        End Using
        ' The row still holds the first save's 2. The refused update under the limited rights did
        ' not write its value, and neither did the 4 set here.
        Assert.Equal(2D, CDec(Sql("SELECT TALMIKTAR FROM SATTALEP WHERE TALID=@p0", talId)))
    End Sub

    <Fact>
    Public Sub ZorunluAlanlarKalemVeTarihler()
        Dim stk = YeniStok()
        Dim kapali = YeniStok(calflag:=0)
        Using f = YeniForm()
            Doldur(f, stk, 2)
            ' Each step below repairs the field the previous save complained about and then breaks
            ' the next one, so each assertion sees the message for one check.
            f.txtBirimAmiri.EditValue = Nothing
            Assert.Equal(0, Kaydet(f))
            Assert.Contains("Lütfen Birim Amirini Belirtiniz ...", Messages.Gecmis)
            f.txtBirimAmiri.EditValue = "ADMIN"
            f.txtStkKod.Text = ""
            Kaydet(f)
            Assert.Contains("Lütfen Seçim Yapınız ...", Messages.Gecmis)
            ' A freshly generated code exists in no table, so it gives the not-found message
            ' rather than the empty-selection one.
            f.txtStkKod.Text = YeniKod("YOK")
            Kaydet(f)
            Assert.Contains("Belirtmiş Olduğunuz Ürün Bulunamadı ...", Messages.Gecmis)
            ' This item was created with STKCALFLAG 0.
            f.txtStkKod.Text = kapali
            Kaydet(f)
            Assert.Contains("Seçmiş Olduğunuz Ürün Çalışma Durumu Kapalı ...", Messages.Gecmis)
            f.txtStkKod.Text = stk
            f.txtmiktar.EditValue = 0D
            Kaydet(f)
            Assert.Contains("Lütfen Miktar Girişi Yapınız ...", Messages.Gecmis)
            f.txtmiktar.EditValue = 2D
            f.txtDepo.EditValue = Nothing
            Kaydet(f)
            Assert.Contains("Lütfen Depo Seçiniz ...", Messages.Gecmis)
            f.txtDepo.EditValue = "01"
            ' Past requested date: without a lead time the order date follows it and is refused first.
            f.txtTalepEdilenTarih.EditValue = Date.Today.AddDays(-1)
            ' The stk card has no STKREZERV row and so no lead time. The order date copies the
            ' requested date exactly: yesterday.
            Assert.Equal(Date.Today.AddDays(-1), CDate(f.txtSatOnTar.EditValue))
            Kaydet(f)
            ' The order-date message comes first even though both dates are in the past. Setting
            ' the order date to today then exposes the requested-date message.
            Assert.Contains("Öngörülen Satınalma Tarihi bugünden küçük olamaz.", Messages.Gecmis)
            f.txtSatOnTar.EditValue = Date.Today
            Kaydet(f)
            Assert.Contains("Talep Edilen Tarih bugünden küçük olamaz.", Messages.Gecmis)
            ' Declining the question saves nothing.
            f.txtTalepEdilenTarih.EditValue = Date.Today.AddDays(2)
            ' With Cancel, the confirmation question stops the save after every check has passed.
            Messages.Cevap = DialogResult.Cancel
            Try
                Assert.Equal(0, Kaydet(f))
                Assert.Contains(New Messages().AskSave, Messages.Gecmis)
            Finally
                ' Messages.Cevap is shared state, so it goes back to OK even if an assertion
                ' fails. Otherwise the next Kaydet call and later tests would also be answered
                ' Cancel.
                Messages.Cevap = DialogResult.OK
            End Try
            ' The order date is still today and the requested date is two days ahead, so the same
            ' data now saves.
            Assert.True(Kaydet(f) > 0, String.Join(" | ", Messages.Gecmis))
        End Using
    End Sub

    <Fact>
    Public Sub StokAlisLimitleriVeTedarikSuresi()
        ' The limits are a 10 to 100 quantity range and a 5-day lead time.
        Dim stk = YeniStok(min:=10, max:=100, gun:=5)
        Using f = YeniForm()
            Doldur(f, stk, 5)
            f.txtTalepEdilenTarih.EditValue = Date.Today.AddDays(10)
            ' A requested date of today+10 minus the 5-day lead time gives an order date of
            ' today+5.
            Assert.Equal(Date.Today.AddDays(5), CDate(f.txtSatOnTar.EditValue))
            Kaydet(f)
            ' The limits are compared with txtmiktar. 5 KOLI is 60 ADET, which would lie inside
            ' 10–100, yet the minimum message appears.
            Assert.Contains("Minimum Alış Sipariş Miktarından Düşük Girilemez ...", Messages.Gecmis)
            f.txtmiktar.EditValue = 500D
            Kaydet(f)
            Assert.Contains("Maksimum Alış Sipariş Miktarından Yüksek Girilemez ...", Messages.Gecmis)
            f.txtmiktar.EditValue = 50D
            ' A quantity of 50 lies inside the range, so the save passes.
            Assert.True(Kaydet(f) > 0, String.Join(" | ", Messages.Gecmis))
        End Using
    End Sub

    <Fact>
    Public Sub Netsis_KalemGrubuVeTedarikciTBLCASABIT()
        Baslat()
        Dim sarf = YeniKod("NS")
        ' Under Netsis the item exists only in TBLSTSABIT, with group S, and the supplier exists
        ' only in TBLCASABIT.
        Sql("INSERT INTO TBLSTSABIT (STOK_KODU,STOK_ADI,OLCU_BR1,GRUP_KODU,PAY_1,PAYDA_1) VALUES (@p0,'Sarf','ADET','S',1,1)", sarf)
        Dim cari = YeniKod("NC")
        Sql("INSERT INTO TBLCASABIT (CARI_KOD,CARI_ISIM) VALUES (@p0,'Netsis Tedarikci')", cari)
        UygulamaIle(Obredex.Enums.Uygulama.Netsis,
            Sub()
                Using f = YeniForm()
                    ' The code and name are typed in directly and no lookup runs, so the save
                    ' itself must find the item.
                    f.txtStkKod.Text = sarf
                    f.txtStkCinsi.Text = "Sarf"
                    f.txtmiktar.EditValue = 1D
                    f.txtDepo.EditValue = "01"
                    f.txtBirimAmiri.EditValue = "ADMIN"
                    f.txtCarTip.SelectedItem = "Cari"
                    f.txtOnCarKod.Text = cari
                    Kaydet(f)
                    ' Read as a stock code, the Netsis item is not found.
                    Assert.Contains("Belirtmiş Olduğunuz Ürün Bulunamadı ...", Messages.Gecmis)
                    f.txtKodTip.EditValue = CInt(SatinalmaKodTipi.Sarf)
                    Dim talId = Kaydet(f)
                    Assert.True(talId > 0, String.Join(" | ", Messages.Gecmis))
                    Assert.Equal("Netsis Tedarikci", f.txtOnCarUnvan.Text)
                    ' Read as Sarf, the item is found. The stored code type is 3, and the supplier
                    ' title was filled from TBLCASABIT during the save.
                    Assert.Equal(3, CInt(Sql("SELECT TALKODTIP FROM SATTALEP WHERE TALID=@p0", talId)))
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub ListedenSecilenTalepAcilir()
        Dim stk = YeniStok()
        Dim talId As Integer
        Using f = YeniForm()
            ' "Kaydet & Yeni" saves and opens a blank request.
            Doldur(f, stk, 7)
            ' BarButtonItem2 saves and then opens a blank request, so the new id is read back from
            ' SATTALEP rather than from txtId.
            f.BarButtonItem2.PerformClick()
            Assert.Contains(New Messages().Saved, Messages.Gecmis)
            Assert.Equal("", f.txtId.Text)
            Assert.Equal("", f.txtStkKod.Text)
            talId = CInt(Sql("SELECT MAX(TALID) FROM SATTALEP WHERE TALSTKKOD=@p0", stk))
        End Using
        Using f = YeniForm()
            Using Diyalogda(Of FrmSatMlzTalepList)(
                Sub(d)
                    ' IResult receives the picked id and the OK result closes the list. The
                    ' request form then opens that id as EskiSatinAlmaTalep would.
                    d.IResult.Add(talId)
                    d.DialogResult = DialogResult.OK
                End Sub)
                f.BarButtonItem5.PerformClick()
            End Using
            Assert.Equal(talId.ToString, f.txtId.Text)
            Assert.Equal(7D, CDec(f.txtmiktar.EditValue))
        End Using
        YetkiIle("YETKISIZ",
            Sub()
                Using f As New FrmSatTalepGiris
                    Messages.Gecmis.Clear()
                    ' The list button also checks the right before opening anything.
                    f.BarButtonItem5.PerformClick()
                    Assert.Contains(Messages.Gecmis, Function(m) m.Contains("Yetkiniz"))
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub KapatKaydedilmemisteSorar()
        Using f = YeniForm()
            f.txtAciklama.Text = "kaydedilmedi"
            Messages.Cevap = DialogResult.Cancel
            Try
                ' Closing with unsaved changes asks first, and Cancel keeps the form open.
                f.BarButtonItem6.PerformClick()
                Assert.True(f.Visible)
                Assert.Contains(Messages.Gecmis, Function(m) m.StartsWith("Ekrandaki Bilgi Kayıt Edilmemiş."))
            Finally
                Messages.Cevap = DialogResult.OK
            End Try
            f.BarButtonItem6.PerformClick()
            ' With OK the form closes; disposed and merely hidden are both accepted.
            Assert.True(f.IsDisposed OrElse Not f.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AktiviteVeDokumanKaydiIzler()
        Dim stk = YeniStok()
        Using f = YeniForm()
            Doldur(f, stk, 1)
            Dim talId = Kaydet(f)
            ' After a save the activity tab and the document control are enabled, and a folder
            ' named after the request number exists under SatinalmaPath.
            Assert.True(f.XtraTabPage2.PageVisible)
            Assert.True(f.UserDocument1.Enabled)
            Assert.True(IO.Directory.Exists(IO.Path.Combine(Islemler.Path.SatinalmaPath, f.txtTalepNo.Text)))
            f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2
            ' DoEvents lets the tab change finish loading the activity grid before it is read.
            Application.DoEvents()
            Dim akt = CType(f.ObredexSatinalmaAktiviteList1.GridControl1.DataSource, DataTable)
            ' The single activity row is the creation row of the request just saved.
            Assert.Equal(1, akt.Rows.Count)
            Assert.Equal(talId, CInt(akt.Rows(0)("SATAKTREFNO")))
            f.YeniSatinAlmaTalep()
            Assert.False(f.XtraTabPage2.PageVisible)
            Assert.False(f.UserDocument1.Enabled)
            ' A new request hides the activity tab and disables the document control and the
            ' delete button again.
            Assert.False(f.BarButtonItem3.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub KodAramaEnterVeButon()
        Dim stk = YeniStok()
        Using f = YeniForm()
            ' Enter with one match loads it.
            f.txtStkKod.Text = stk
            ' Tus sends Enter to the code editor. With exactly one match, the item's name and both
            ' units load at once.
            Tus(f.txtStkKod, Keys.Enter)
            Assert.Equal("Test Malzeme " & stk, f.txtStkCinsi.Text)
            Assert.Equal("KOLI", f.txtBirim.Text)
            Assert.Equal("ADET", f.txtBirim2.Text)
            ' The button opens the stock list prefilled with the text; the pick loads it.
            f.txtStkKod.Text = stk
            ' The name is cleared so that the assertion after the pick proves the pick reloaded
            ' it.
            f.txtStkCinsi.Text = ""
            Dim ara As String = Nothing
            Using Diyalogda(Of ObredexStokForms.FrmListStk)(
                Sub(d)
                    ' The stock list opens with its search box prefilled with the code text; Sec
                    ' takes the selected row.
                    ara = d.txtAra.Text
                    d.Sec()
                End Sub)
                f.txtStkKod.PerformClick(f.txtStkKod.Properties.Buttons(0))
            End Using
            Assert.Equal(stk, ara)
            Assert.Equal("Test Malzeme " & stk, f.txtStkCinsi.Text)
            ' A service code.
            Dim hiz = YeniKod("HZ")
            Sql("INSERT INTO HIZMET (HIZKOD,HIZADI,HIZBIRIM) VALUES (@p0,'Bakim Hizmeti','SAAT')", hiz)
            ' In Hizmet mode the same Enter reads HIZMET, taking the name from HIZADI and the unit
            ' from HIZBIRIM.
            f.txtKodTip.EditValue = CInt(SatinalmaKodTipi.Hizmet)
            f.txtStkKod.Text = hiz
            Tus(f.txtStkKod, Keys.Enter)
            Assert.Equal("Bakim Hizmeti", f.txtStkCinsi.Text)
            Assert.Equal("SAAT", f.txtBirim.Text)
        End Using
    End Sub

    <Fact>
    Public Sub KodTipiDuzeniVeMiktarCevrimi()
        Dim stk = YeniStok()
        Using f = YeniForm()
            Assert.True(f.grpMlz.Visible)
            ' In Stok mode the materials group shows and the order date is locked, because it
            ' follows the requested date. In Hizmet mode the group hides and the order date can be
            ' edited.
            Assert.False(f.txtSatOnTar.Enabled)
            Assert.Equal("Hammadde Kodu", f.LabelControl1.Text)
            f.txtKodTip.EditValue = CInt(SatinalmaKodTipi.Hizmet)
            Assert.False(f.grpMlz.Visible)
            Assert.True(f.txtSatOnTar.Enabled)
            Assert.Equal("Hizmet Kodu", f.LabelControl1.Text)
            f.txtKodTip.EditValue = CInt(SatinalmaKodTipi.Stok)
            Assert.True(f.grpMlz.Visible)
            ' 1 KOLI = 12 ADET: the item lookup and both edit handlers convert the same way.
            f.txtmiktar.EditValue = 2D
            f.StokGetir(stk, SatinalmaKodTipi.Stok)
            ' The lookup converts the quantity already entered: 2 × 12 = 24.
            Assert.Equal(24D, CDec(f.txtMiktar2.EditValue))
            f.txtmiktar.EditValue = 3D
            Assert.Equal(36D, CDec(f.txtMiktar2.EditValue))
            f.txtMiktar2.EditValue = 6D
            ' Editing the second quantity converts back: 6 / 12 = 0.5.
            Assert.Equal(0.5D, CDec(f.txtmiktar.EditValue))
        End Using
    End Sub

    <Fact>
    Public Sub AgirlikHesabiVeKayit()
        Dim stk = YeniStok()
        Using f = YeniForm()
            Doldur(f, stk, 2)
            Dim celik = CType(f.txtmateryal.Properties.DataSource, DataTable).Rows.Cast(Of DataRow).First(Function(x) CDec(x("density")) = 7.85D)
            f.txtmateryal.EditValue = celik("id")
            ' Choosing a material copies its density into txtOzKutle.
            Assert.Equal(7.85D, CDec(f.txtOzKutle.EditValue))
            f.txtSekil.SelectedItem = "Levha - Sac"
            Assert.True(f.grpEbat.Visible)
            Assert.Equal("Kalınlık", f.ebat21.Text)
            f.txtebat0.EditValue = 1000D
            f.txtebat1.EditValue = 2000D
            f.txtebat2.EditValue = 2D
            ' A 1000 × 2000 × 2 mm sheet is 4000 cm³; at 7.85 g/cm³ that gives 31.4 kg per piece,
            ' and × 2 pieces the total is 62.8.
            Assert.Equal(31.4D, CDec(f.agirlik2.EditValue))
            Assert.Equal(62.8D, CDec(f.agirlik.EditValue))
            f.txtSekil.SelectedItem = "Kare/Dikdörtgen Profiller"
            f.txtebat0.EditValue = 40D
            f.txtebat1.EditValue = 20D
            f.txtebat2.EditValue = 2D
            f.txtebat3.EditValue = 1000D
            ' A 40 × 20 × 2 mm hollow section has 800 − 36 × 16 = 224 mm² of cross-section. Over
            ' 1000 mm that is 224 cm³, and × 7.85 g/cm³ it gives 1.7584 kg.
            Assert.Equal(1.7584D, CDec(f.agirlik2.EditValue))
            Dim talId = Kaydet(f)
            ' The row is read right after the save, before the material dialog can change
            ' anything.
            Dim r = Tablo("SELECT * FROM SATTALEP WHERE TALID=@p0", talId).Rows(0)
            ' The "+" button opens the material list; a change there reloads the materials.
            Dim yeni = YeniKod("Alasim ")
            Using Diyalogda(Of ObredexForms.FrmMateryalTanimlari)(
                Sub(d)
                    ' The alloy is inserted in the master database while the definitions dialog is
                    ' open, and OK signals the change.
                    Sql("INSERT INTO " & Islemler.MasterName & "..alloys (alloy,density) VALUES (@p0,2.5)", yeni)
                    d.DialogResult = DialogResult.OK
                End Sub)
                ' Buttons(1) is the "+" button. After the OK result the material list is reloaded
                ' and includes the new alloy.
                f.txtmateryal.PerformClick(f.txtmateryal.Properties.Buttons(1))
            End Using
            Assert.Contains(CType(f.txtmateryal.Properties.DataSource, DataTable).Rows.Cast(Of DataRow), Function(x) x("alloy").ToString = yeni)
            Assert.Equal("Kare/Dikdörtgen Profiller", r("TALMLZSEKLI").ToString)
            ' The stored total weight is 1.7584 × 2 = 3.5168, along with the shape and the fourth
            ' dimension (the 1000 mm length).
            Assert.Equal(3.5168D, CDec(r("TALTOPAGR")))
            Assert.Equal(1000D, CDec(r("TALEBT3")))
        End Using
    End Sub

    <Fact>
    Public Sub CariVeTedarikciArama()
        Baslat()
        Dim cari = YeniKod("CR")
        Sql("INSERT INTO CARKART (CARKOD,CARUNVAN) VALUES (@p0,'Test Musteri')", cari)
        Dim aday = YeniKod("AD")
        Sql("INSERT INTO SATKART (SATKOD,SATUNVAN) VALUES (@p0,'Test Aday')", aday)
        Dim kapali = YeniKod("KP")
        Sql("INSERT INTO CARKART (CARKOD,CARUNVAN,CARCALFLAG) VALUES (@p0,'Kapali Tedarikci',0)", kapali)
        Dim stk = YeniStok()
        Using f = YeniForm()
            f.txtCarKod.Text = cari
            ' Enter on the customer code fills the title from CARKART.
            Tus(f.txtCarKod, Keys.Enter)
            Assert.Equal("Test Musteri", f.txtCarUnvan.Text)
            ' With the type "Aday", the expected-supplier lookup reads SATKART instead of CARKART.
            f.txtCarTip.SelectedItem = "Aday"
            f.txtOnCarKod.Text = aday
            Tus(f.txtOnCarKod, Keys.Enter)
            Assert.Equal("Test Aday", f.txtOnCarUnvan.Text)
            ' An expected supplier not found: the pick from the list lands in the expected-supplier fields.
            f.txtCarTip.SelectedItem = "Cari"
            Using Diyalogda(Of ObredexCariForms.FrmListCarKart)(
                Sub(d)
                    d.txtAra.Text = cari
                    d.Listele()
                    d.Sec()
                End Sub)
                ' An unknown code opens the customer list. Because the target is OnGorulen, the
                ' pick fills txtOnCarKod and txtOnCarUnvan rather than the customer fields.
                f.CariGetir(YeniKod("YOK"), FrmSatTalepGiris.CarType.OnGorulen, "Cari")
            End Using
            Assert.Equal(cari, f.txtOnCarKod.Text)
            Assert.Equal("Test Musteri", f.txtOnCarUnvan.Text)
            ' A closed supplier is refused at save.
            Doldur(f, stk, 1)
            f.txtOnCarKod.Text = kapali
            ' This supplier was created with CARCALFLAG 0.
            Assert.Equal(0, Kaydet(f))
            Assert.Contains("Seçmiş Olduğunuz Tedarikçi Çalışma Durumu Kapalı Olarak İşaretlenmiş ...", Messages.Gecmis)
            f.txtOnCarKod.Text = YeniKod("YOK")
            Kaydet(f)
            Assert.Contains("Belirtmiş Olduğunuz Tedarikçi Tabloda Bulunamadı ...", Messages.Gecmis)
            f.txtCarTip.SelectedItem = "Aday"
            f.txtOnCarKod.Text = aday
            ' The title is cleared here, and the save fills it from SATKART, so the stored title
            ' is "Test Aday".
            f.txtOnCarUnvan.Text = ""
            Dim talId = Kaydet(f)
            Assert.True(talId > 0, String.Join(" | ", Messages.Gecmis))
            Assert.Equal("Test Aday", Sql("SELECT TALONCARUNVAN FROM SATTALEP WHERE TALID=@p0", talId).ToString)
        End Using
    End Sub

    <Fact>
    Public Sub OzelKodVeTalepEdenDepartmani()
        Baslat()
        Dim oz = YeniKod("OZ")
        ' The row carries the purchase-request-entry module value and OZKTIP 9, and the list
        ' opened from txtOzelKod1 finds it by its code.
        Sql("INSERT INTO OZELKOD (OZKMODUL,OZKTIP,OZKKOD,OZKADI) VALUES (@p0,9,@p1,'Test Ozel Kod')",
            CInt(Obredex.Enums.Moduller.SatinAlmaSatinAlmaTalebiGirisi), oz)
        Using f = YeniForm()
            Using Diyalogda(Of ObredexForms.FrmListOzkod)(
                Sub(d)
                    d.txtAra.Text = oz
                    d.Listele()
                    d.Sec()
                End Sub)
                f.txtOzelKod1.PerformClick(f.txtOzelKod1.Properties.Buttons(0))
            End Using
            Assert.Equal(oz, f.txtOzelKod1.Text)
            f.txtTalepEden.EditValue = "KULLANICI"
            ' Choosing KULLANICI as requester switches the department to URETIM.
            Assert.Equal("URETIM", f.lookBirim.EditValue)
        End Using
    End Sub

    <Fact>
    Public Sub BilgiPencereleri()
        Dim stk = YeniStok()
        Dim cari = YeniKod("CR")
        Sql("INSERT INTO CARKART (CARKOD,CARUNVAN) VALUES (@p0,'Bilgi Musteri')", cari)
        Using f = YeniForm()
            ' StokGetir fills txtStkKod, and the stock card opened by BarButtonItem7 shows that
            ' same code.
            f.StokGetir(stk, SatinalmaKodTipi.Stok)
            Dim kod As String = Nothing
            Using Diyalogda(Of ObredexStokForms.FrmStkKart)(
                Sub(d)
                    kod = d.txtKod.Text
                    d.Close()
                End Sub)
                f.BarButtonItem7.PerformClick()
            End Using
            Assert.Equal(stk, kod)
            Dim acildi = False
            Using Diyalogda(Of ObredexStokForms.FrmDetayStk)(
                Sub(d)
                    acildi = True
                    d.Close()
                End Sub)
                f.BarButtonItem8.PerformClick()
            End Using
            Assert.True(acildi)
            ' The customer code is typed in without a lookup. The card opened by btnCarInfo still
            ' shows the CARKART title for it.
            f.txtCarKod.Text = cari
            kod = Nothing
            Using Diyalogda(Of ObredexCariForms.FrmCariKart)(
                Sub(d)
                    kod = d.txtAdi.Text
                    d.Close()
                End Sub)
                f.btnCarInfo.PerformClick()
            End Using
            Assert.Equal("Bilgi Musteri", kod)
            ' A service code opens the service card.
            Dim hiz = YeniKod("HZ")
            Sql("INSERT INTO HIZMET (HIZKOD,HIZADI,HIZBIRIM) VALUES (@p0,'Bilgi Hizmet','SAAT')", hiz)
            ' In Hizmet mode, BarButtonItem7 opens the service card instead of the stock card.
            f.txtKodTip.EditValue = CInt(SatinalmaKodTipi.Hizmet)
            f.txtStkKod.Text = hiz
            kod = Nothing
            Using Diyalogda(Of ObredexForms.FrmHizmetKarti)(
                Sub(d)
                    kod = d.txtKod.Text
                    d.Close()
                End Sub)
                f.BarButtonItem7.PerformClick()
            End Using
            Assert.Equal(hiz, kod)
        End Using
    End Sub

    <Fact>
    Public Sub ResimlerGeriGelirBuyutulur()
        Dim stk = YeniStok()
        Using f = YeniForm()
            Doldur(f, stk, 1)
            Dim talId = Kaydet(f)
            Dim klasor = IO.Path.Combine(Islemler.Path.SatinalmaPath, f.txtTalepNo.Text)
            Using b As New Drawing.Bitmap(8, 8)
                ' Two pictures and one text file are written into the request's own folder, named
                ' by its request number.
                b.Save(IO.Path.Combine(klasor, "a.png"))
                b.Save(IO.Path.Combine(klasor, "b.png"))
            End Using
            IO.File.WriteAllText(IO.Path.Combine(klasor, "not.txt"), "belge")
            ' Reopening rereads the folder. The picture strip takes only the two images, while the
            ' document grid lists all three files.
            f.EskiSatinAlmaTalep(talId)
            Assert.Equal(2, f.txtImages.Images.Count)
            Assert.Equal(3, CType(f.UserDocument1.GridControl1.DataSource, DataTable).Rows.Count)
            Dim sayi = 0
            Using Diyalogda(Of ObredexPreview.FrmResim)(
                Sub(d)
                    sayi = d.imageSlider1.Images.Count
                    d.Close()
                End Sub)
                ' OnDoubleClick is protected, so it is called through reflection to raise the
                ' double-click on the picture strip.
                GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                    Invoke(f.txtImages, {EventArgs.Empty})
            End Using
            ' The enlarged view opens with the same two images.
            Assert.Equal(2, sayi)
            ' The picture tab (add / remove) is hidden by the form, so a user cannot reach those buttons.
            Assert.False(f.XtraTabPage1.PageVisible)
        End Using
    End Sub

    <Fact>
    Public Sub YazdirDizaynListesi()
        Dim stk = YeniStok()
        Using f = YeniForm()
            Messages.Gecmis.Clear()
            f.BarButtonItem10.PerformClick()
            ' Printing a blank, unsaved request disables the print button.
            Assert.False(f.BarButtonItem10.Enabled)
            Doldur(f, stk, 1)
            ' After the save, printing opens the design list.
            Kaydet(f)
            Dim sayfa As Integer = 0
            Using Diyalogda(Of ObredexForms.FrmListDizaynTip)(
                Sub(d)
                    sayfa = d.Sayfalar(0).Count
                    d.Close()
                End Sub)
                f.BarButtonItem10.PerformClick()
            End Using
            ' The first design page must hold at least one entry; on failure the message history
            ' is shown.
            Assert.True(sayfa >= 1, String.Join(" | ", Messages.Gecmis))
        End Using
    End Sub

End Class
