Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports ObredexCommon
Imports ObredexCommon.Obredex.Editors
Imports ObredexOrderForms

' Quote approval (FrmSatTeklifOny): opened as the request list opens it (the chosen requests).
Public Class FrmSatTeklifOnyTests

    ''' <summary>
    ''' Baslat runs before every test, because xUnit makes a new instance of the class for each one.
    ''' </summary>
    Public Sub New()
        Baslat()
    End Sub

    ''' <summary>A supplier card with an address and its quote header; returns the quote id.</summary>
    Private Shared Function Teklif(ByRef carKod As String, Optional kodTip As String = "Cari") As Integer
        ' For "Cari" a supplier card is made with a tax office, an account number and an address,
        ' which the order header copies later. Any other type gets no card, so the quote points at
        ' a code that is not a CARKART account.
        carKod = YeniKod("TED")
        If kodTip = "Cari" Then
            Sql("INSERT INTO CARKART(CARKOD,CARUNVAN,CARVERDAIRE,CARVERHESNO,CARYAZADRNO) VALUES(@p0,@p1,'Kadıköy','123',1)", carKod, "Tedarikçi " & carKod)
            Sql("INSERT INTO ADRESLER(ADRMODUL,ADRKOD1,ADRTIP,ADRADRES1,ADRIL) VALUES(2,@p0,1,'Moda Cad. 1','İstanbul')", carKod)
        End If
        ' The quote's document number and supplier code are both the new code (@p0 is used twice).
        ' The term is 30 days and the due date is the 1900 date.
        Return CInt(Sql("INSERT INTO SATTEKFIS(SATTEKFISEVRAKNO,SATTEKFISKODTIP,SATTEKFISCARKOD,SATTEKFISCARUNVAN,SATTEKFISVADEGUN,SATTEKFISVADETAR,SATTEKFISSONTAR) " &
                        "VALUES(@p0,@p1,@p0,@p2,30,'19000101',GETDATE()); SELECT SCOPE_IDENTITY()", carKod, kodTip, "Tedarikçi " & carKod))
    End Function

    ''' <summary>A request of a new stock item (with two depot balances); asama: its latest SATAKT stage (-1: none).</summary>
    Private Shared Function Talep(miktar As Decimal, Optional asama As Integer = 6) As Integer
        Dim stk = YeniKod("STK")
        ' Each request has a new stock code, unit ADET, depot 01 and a fresh tracking number;
        ' quote lines and split orders build on these.
        Dim id = CInt(Sql("INSERT INTO SATTALEP(TALNO,TALTALEPTAR,TALKODTIP,TALSTKKOD,TALSTKCINS,TALSTKBRM,TALMIKTAR,TALDEPO,TALTAKIPNO) " &
                          "VALUES(@p0,GETDATE(),1,@p1,'Vida M8','ADET',@p2,'01',@p3); SELECT SCOPE_IDENTITY()", YeniKod("TLP"), stk, miktar, YeniKod("TKP")))
        ' The SATAKT row records the request's latest stage; -1 leaves the request with no
        ' activity at all.
        If asama >= 0 Then Sql("INSERT INTO SATAKT(SATAKTREFNO,SATAKTTIPI) VALUES(@p0,@p1)", id, asama)
        ' Balances of 40 in depot 01 and 5 in 02 give the stock panel two rows, the first holding
        ' 40.
        Sql("INSERT INTO DEPSTKKART(DEPSTKSTKKOD,DEPSTKDEPOKOD,DEPSTKBAKIYE) VALUES(@p0,'01',40),(@p0,'02',5)", stk)
        Return id
    End Function

    ''' <summary>A quote line: ted deliverable, price 1 (Peşin) and price 2 (15 days), the chosen price type.</summary>
    Private Shared Sub Satir(fisId As Integer, talId As Integer, ted As Decimal, fiyTip As Integer, fiyat As Decimal, fiyat2 As Decimal, termin As Date)
        ' INSERT ... SELECT copies the request's tracking number into the line, with VAT 20 % and
        ' unit ADET fixed; no row is written if the request id does not exist.
        Sql("INSERT INTO SATTEKHAR(SATTEKHARFISID,SATTEKHARTALID,SATTEKHARTEDMIKTAR,SATTEKHARFIYTIP,SATTEKHARFIYAT,SATTEKHARFIYAT2,SATTEKHARTERMINTAR," &
            "SATTEKHARVADETAR,SATTEKHARKDVYUZ,SATTEKHARTEDBIRIM,SATTEKHARTAKIPNO) SELECT @p0,@p1,@p2,@p3,@p4,@p5,@p6,'19000101',20,'ADET',TALTAKIPNO FROM SATTALEP WHERE TALID=@p1",
            fisId, talId, ted, fiyTip, fiyat, fiyat2, termin)
    End Sub

    ''' <summary>Request of 100: supplier A offers 60 at 10 (type 1), supplier B 30 at 12 (type 2).</summary>
    Private Shared Function IkiTeklif(ByRef carA As String, ByRef carB As String, Optional fisA As Integer = 0, Optional fisB As Integer = 0) As Integer
        ' Passing existing quote ids lets several requests share one supplier's quote, which is
        ' how one order collects lines of different requests.
        If fisA = 0 Then fisA = Teklif(carA)
        If fisB = 0 Then fisB = Teklif(carB)
        Dim id = Talep(100)
        ' Supplier A offers 60 at type 1, price 10 (11 as price 2), due 10 January; B offers 30 at
        ' type 2, price 2 of 12, due 5 January. When opened, the order amounts are 60 x 10 = 600
        ' and 30 x 12 = 360: 90 ordered of 100, 10 remaining, earliest date 5 January.
        Satir(fisA, id, 60, 1, 10, 11, #1/10/2027#)
        Satir(fisB, id, 30, 2, 9, 12, #1/5/2027#)
        Return id
    End Function

    ''' <summary>The form as "4-Teklif Onay/Red" opens it with the chosen requests.</summary>
    Private Shared Function Ac(ParamArray talIdler As Integer()) As FrmSatTeklifOny
        ' Each request is passed as its id in TalepNo, as a string.
        Dim f As New FrmSatTeklifOny(talIdler.Select(Function(i) New FrmSatTeklifOny.TalepList With {.TalepNo = i.ToString}).ToList())
        ' A form left with nothing to approve disposes itself in the constructor, so it is shown
        ' only while still alive.
        If Not f.IsDisposed Then f.Show()
        Return f
    End Function

    ''' <summary>F2, picking the order slip type in its list.</summary>
    Private Shared Sub Kaydet(f As FrmSatTeklifOny)
        ' The history is cleared so the assertions see only this save's messages.
        Messages.Gecmis.Clear()
        ' Sec picks in the order slip type list that the save opens, and the handler is stopped
        ' once the click has returned.
        Using tm = Diyalogda(Of FrmSipFisTipList)(Sub(d) d.Sec())
            f.BarButtonItem1.PerformClick()
            tm.Stop()
        End Using
    End Sub

    ''' <summary>The grid button of column c in the focused row, pressed (a hidden column first shown as the Column Chooser does).</summary>
    Private Shared Sub Dugme(v As GridView, c As GridColumn)
        ' A hidden column cannot take the editor, so it is made visible first.
        c.Visible = True
        v.FocusedColumn = c
        v.ShowEditor()
        ' ShowEditor creates the cell's button editor; its first button is pressed, then the
        ' editor is hidden so the view returns to its normal state.
        Dim ed = DirectCast(v.ActiveEditor, ButtonEdit)
        ed.PerformClick(ed.Properties.Buttons(0))
        v.HideEditor()
    End Sub

    ''' <summary>Rejects (or takes back the rejection of) the focused request; neden answers the reason box.</summary>
    Private Shared Sub Reddet(f As FrmSatTeklifOny, Optional neden As String = Nothing)
        Using tm = Diyalogda(Of Form)(Sub(d)
                                         ' The reason dialog is matched by its "Red Nedeni" title;
                                         ' its first TextBox gets neden and the dialog result is
                                         ' OK.
                                         d.Controls.OfType(Of TextBox).First.Text = neden
                                         d.DialogResult = DialogResult.OK
                                     End Sub, Function(d) d.Text = "Red Nedeni")
            Dugme(f.GridView1, f.GridColumn25)
            tm.Stop()
        End Using
    End Sub

    Private Shared Function Siparisler(ParamArray talIdler As Integer()) As DataTable
        ' Order lines are joined to their headers by ref number and found through SIPHAREKINT1,
        ' which holds the request id. Sorting by request, then quantity descending, puts a
        ' request's larger supplier share first.
        Return Tablo("SELECT F.SIPFISREFNO,F.SIPFISEVRAKNO,F.SIPFISTIPI,F.SIPFISCARKOD,F.SIPFISVERDAIRE,F.SIPFISADRES1,F.SIPFISKAYNAK,H.SIPHAREKINT1," &
                     "H.SIPHARMIKTAR,H.SIPHARFIYAT,H.SIPHARTUTAR,H.SIPHARKDVTUTAR,H.SIPHARTAKIPNO,H.SIPHAREVRAKNO,H.SIPHARSTKKOD,H.SIPHARDEPOKOD " &
                     "FROM SIPHAR H, SIPFIS F WHERE H.SIPHARREFNO=F.SIPFISREFNO AND H.SIPHAREKINT1 IN (" & String.Join(",", talIdler) & ") " &
                     "ORDER BY H.SIPHAREKINT1, H.SIPHARMIKTAR DESC")
    End Function

    <Fact>
    Public Sub AcilistaTalepTeklifleriToplamlarVeDepoBakiyesi()
        Dim carA As String = Nothing, carB As String = Nothing
        Dim id = IkiTeklif(carA, carB)
        Using f = Ac(id)
            ' the request and its two quote lines; the order quantity starts at the deliverable one
            Assert.Equal(1, f.GridView1.RowCount)
            Assert.Equal(2, f.GridView2.RowCount)
            ' The order quantity starts at the deliverable 60, so A's amount is 60 x 10 = 600, and
            ' B's is 30 x 12 = 360 at its chosen price 2.
            Assert.Equal(60D, CDec(f.GridView2.GetRowCellValue(0, "SATTEKHARSIPMIKTAR")))
            Assert.Equal(600D, CDec(f.GridView2.GetRowCellValue(0, "SATTEKHARTUTAR")))
            Assert.Equal(360D, CDec(f.GridView2.GetRowCellValue(1, "SATTEKHARTUTAR")))
            ' GridView5 has one row for each of the two suppliers.
            Assert.Equal(2, f.GridView5.RowCount)
            ' price-type captions, depots
            Assert.Equal("15 Gün Vadeli", f.GridView2.Columns("SATTEKHARFIYAT2").Caption)
            Assert.True(CType(f.secDepo.DataSource, DataTable).Rows.Count >= 3)
            ' the side panel of the focused request and its totals
            Assert.Equal(id.ToString, f.txtTalepNo.Text)
            Assert.Equal("Vida M8", f.txtCins.Text)
            ' 60 + 30 = 90 is ordered, leaving 100 - 90 = 10, and the delivery date is the earlier
            ' of the two lines' dates.
            Assert.Equal(90D, CDec(f.txtSipMiktar.EditValue))
            Assert.Equal(10D, CDec(f.txtKalMiktar.EditValue))
            Assert.Equal(#1/5/2027#, CDate(f.txtTeslimTar.EditValue))
            ' the item's stock per depot
            Dim bakiye = CType(f.GridControl3.DataSource, DataTable)
            Assert.Equal(2, bakiye.Rows.Count)
            Assert.Equal(40D, CDec(bakiye.Rows(0)("DEPSTKBAKIYE")))
        End Using
    End Sub

    <Fact>
    Public Sub YalnizAsama2Ve3TalepleriGelir_HicTeklifYoksaKapanir()
        Dim carA As String = Nothing
        Dim fis = Teklif(carA)
        ' Three requests share one quote: one at stage 7, one at stage 0, and one with no SATAKT
        ' row.
        Dim uygun = Talep(10, 7), yeni = Talep(10, 0), aktsiz = Talep(10, -1)
        For Each t In {uygun, yeni, aktsiz}
            Satir(fis, t, 10, 1, 5, 0, #1/1/2027#)
        Next
        ' the request with no activity comes after a loaded one: it must not take that one's stage
        Using f = Ac(uygun, aktsiz, yeni)
            Assert.Equal(1, f.GridView1.RowCount)
            Assert.Equal(uygun, CInt(f.GridView1.GetRowCellValue(0, "TALID")))
        End Using
        Messages.Gecmis.Clear()
        ' With no request to approve, the form shows the not-found message and disposes itself, so
        ' Ac does not show it.
        Dim bos = Ac(yeni, aktsiz)
        Assert.True(bos.IsDisposed)
        Assert.Contains("Onaylanacak Kayıt Bulunamadı ...", Messages.Gecmis)
    End Sub

    <Fact>
    Public Sub MiktarVeFiyatTipiDegisinceTutarVeToplamlarIzler()
        Dim carA As String = Nothing, carB As String = Nothing
        Using f = Ac(IkiTeklif(carA, carB))
            Dim v = f.GridView2
            ' 50 x 10 = 500; with B's 30 the ordered total is 80, leaving 20.
            v.SetRowCellValue(0, "SATTEKHARSIPMIKTAR", 50D)
            Assert.Equal(500D, CDec(v.GetRowCellValue(0, "SATTEKHARTUTAR")))
            Assert.Equal(80D, CDec(f.txtSipMiktar.EditValue))
            Assert.Equal(20D, CDec(f.txtKalMiktar.EditValue))
            ' Price type 2 takes price 2: 50 x 11 = 550.
            v.SetRowCellValue(0, "SATTEKHARFIYTIP", 2)
            Assert.Equal(550D, CDec(v.GetRowCellValue(0, "SATTEKHARTUTAR")))
            ' The blank type (0) takes the base price, as on opening.
            v.SetRowCellValue(0, "SATTEKHARFIYTIP", 0)
            Assert.Equal(500D, CDec(v.GetRowCellValue(0, "SATTEKHARTUTAR")))
        End Using
    End Sub

    <Fact>
    Public Sub RedNedeniYazilirGeriAlinir_RedEdilenKaydedilinceSiparisOlmaz()
        Dim carA As String = Nothing, carB As String = Nothing
        Dim red = IkiTeklif(carA, carB)
        Dim onay = Talep(20)
        ' A second request whose only line goes to supplier A, so that A alone gets an order.
        Satir(Teklif(carA), onay, 20, 1, 7, 0, #1/1/2027#)
        Using f = Ac(red, onay)
            f.GridView1.FocusedRowHandle = 0
            Reddet(f, "Fiyat yüksek")
            ' The reason appears on the request row, on each of its lines (row 1 is B's) and in
            ' the side panel, and the lines stop being editable.
            Assert.Equal("Fiyat yüksek", f.GridView1.GetRowCellValue(0, "SATAKTNEDEN"))
            Assert.Equal("Fiyat yüksek", f.GridView2.GetRowCellValue(1, "SATAKTNEDEN"))
            Assert.False(f.GridView2.OptionsBehavior.Editable)
            Assert.Equal("Fiyat yüksek", f.txtIptalNeden.Text)
            ' pressed again: taken back
            Reddet(f)
            Assert.Equal("", f.GridView1.GetRowCellValue(0, "SATAKTNEDEN").ToString)
            Assert.True(f.GridView2.OptionsBehavior.Editable)
            ' The request is rejected again with a new reason, and that reason is the one saved.
            Reddet(f, "Bütçe yok")

            Kaydet(f)
            Assert.Contains(Messages.Gecmis, Function(m) m = "Kayıt Başarıyla Tamamlandı ...")
        End Using
        Dim akt = Tablo("SELECT SATAKTTIPI,SATAKTNEDEN FROM SATAKT WHERE SATAKTREFNO=@p0 ORDER BY SATAKTID DESC", red).Rows(0)
        ' The rejected request's latest activity is stage 2, carrying the last reason.
        Assert.Equal(2, CInt(akt("SATAKTTIPI")))
        Assert.Equal("Bütçe yok", akt("SATAKTNEDEN"))
        ' the rejected request's lines become no order lines, and its suppliers get no order of their own
        Dim sip = Siparisler(red, onay)
        ' Only the approved request becomes an order line. B, which quoted only for the rejected
        ' request, gets no order, and the rejected lines keep no order quantity.
        Assert.Equal(1, sip.Rows.Count)
        Assert.Equal(onay, CInt(sip.Rows(0)("SIPHAREKINT1")))
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SIPFIS WHERE SIPFISCARKOD=@p0", carB)))
        Assert.Equal(0D, CDec(Sql("SELECT SUM(SATTEKHARSIPMIKTAR) FROM SATTEKHAR WHERE SATTEKHARTALID=@p0", red)))
    End Sub

    <Fact>
    Public Sub KaydetTedarikciBasinaSiparisTakipAktiviteVeKalanIcinTalep()
        Dim carA As String = Nothing, carB As String = Nothing
        Dim fisA = Teklif(carA), fisB = Teklif(carB)
        ' kopya uses IkiTeklif's figures on A's and B's quotes; kapat is a request of 50 of which
        ' A offers 40 at 3.
        Dim kopya = IkiTeklif(carA, carB, fisA, fisB)
        Dim kapat = Talep(50)
        Satir(fisA, kapat, 40, 1, 3, 0, #1/1/2027#)
        ' The tracking number and the current order number are read before saving, so the split
        ' numbers and the counter's advance can be checked.
        Dim takip = Sql("SELECT TALTAKIPNO FROM SATTALEP WHERE TALID=@p0", kopya).ToString
        Dim sonNo = CInt(Sql("SELECT EVRNO FROM EVRAKNO WHERE EVRNOMODUL=44 AND EVRSIRANO=1"))
        Using f = Ac(kopya, kapat)
            ' the first request's rest becomes a new request, the second's is closed (the one focused last)
            f.GridView1.FocusedRowHandle = 0
            ' Setting the remainder choice in the side panel writes TALKALDURUM to the focused
            ' request; focusing the second request shows its own value, 1.
            f.txtTalepKalDurum.EditValue = 2
            Assert.Equal(2, CInt(f.GridView1.GetRowCellValue(0, "TALKALDURUM")))
            f.GridView1.FocusedRowHandle = 1
            Assert.Equal(1, CInt(f.txtTalepKalDurum.EditValue))
            Kaydet(f)
        End Using
        ' Both requests are under-ordered (90 of 100, 40 of 50), so the warning appears but the
        ' save still finishes.
        Assert.Contains(Messages.Gecmis, Function(m) m.StartsWith("Dikkat Sipariş Miktarı Talep Edilen Miktarı Karşılamıyor"))
        Assert.Contains("Kayıt Başarıyla Tamamlandı ...", Messages.Gecmis)

        ' one order a supplier, numbered from the order series, its lines with the quote's prices
        Dim sip = Siparisler(kopya, kapat)
        ' There are three lines: A's 60 and 40, and B's 30.
        Assert.Equal(3, sip.Rows.Count)
        Dim a = sip.Select("SIPFISCARKOD='" & carA & "'")
        Dim b = sip.Select("SIPFISCARKOD='" & carB & "'")
        Assert.Equal(2, a.Length)
        Assert.Equal(1, b.Length)
        ' A's two lines come from different requests but share one order. B has its own order with
        ' another number, and each line carries its order's number.
        Assert.Equal(a(0)("SIPFISREFNO"), a(1)("SIPFISREFNO"))
        Assert.NotEqual(a(0)("SIPFISEVRAKNO"), b(0)("SIPFISEVRAKNO"))
        Assert.StartsWith("SAS", a(0)("SIPFISEVRAKNO").ToString)
        Assert.Equal(a(0)("SIPFISEVRAKNO"), a(0)("SIPHAREVRAKNO"))
        ' Two orders advance the order counter by two.
        Assert.Equal(sonNo + 2, CInt(Sql("SELECT EVRNO FROM EVRAKNO WHERE EVRNOMODUL=44 AND EVRSIRANO=1")))
        Assert.Equal(1, CInt(a(0)("SIPFISTIPI")))
        Assert.Equal(17, CInt(a(0)("SIPFISKAYNAK")))
        Assert.Equal("Kadıköy", a(0)("SIPFISVERDAIRE"))
        Assert.Equal("Moda Cad. 1", a(0)("SIPFISADRES1"))
        Dim la = sip.Select("SIPHAREKINT1=" & kopya & " AND SIPFISCARKOD='" & carA & "'")(0)
        Assert.Equal(60D, CDec(la("SIPHARMIKTAR")))
        Assert.Equal(10D, CDec(la("SIPHARFIYAT")))
        Assert.Equal(600D, CDec(la("SIPHARTUTAR")))
        ' 60 x 10 = 600 at VAT 20 % gives 120, in the request's depot 01.
        Assert.Equal(120D, CDec(la("SIPHARKDVTUTAR")))
        Assert.Equal("01", la("SIPHARDEPOKOD"))
        ' B's line uses its chosen price type 2, so the price is 12.
        Assert.Equal(12D, CDec(b(0)("SIPHARFIYAT")))
        ' the order's totals are those of its own lines (600 + 120, VAT 20 %)
        Dim toplam = Tablo("SELECT SIPFISMALTOP,SIPFISKDVTUTARI,SIPFISGENTOPLAM FROM SIPFIS WHERE SIPFISREFNO=@p0", a(0)("SIPFISREFNO")).Rows(0)
        ' A's order: goods 600 + 40 x 3 = 720, VAT 144, total 864.
        Assert.Equal({720D, 144D, 864D}, toplam.ItemArray.Select(Function(x) CDec(x)).ToArray())
        ' a request split over two suppliers: tracking numbers -1 and -2, one SATTAKIP row each
        Assert.Equal({takip & "-1", takip & "-2"}, sip.Select("SIPHAREKINT1=" & kopya).Select(Function(r) r("SIPHARTAKIPNO").ToString).OrderBy(Function(s) s).ToArray())
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM SATTAKIP WHERE TALID=@p0 AND TALTAKIPNO=@p1", kopya, takip)))
        ' The quote line keeps the quantity ordered from it.
        Assert.Equal(60D, CDec(Sql("SELECT SATTEKHARSIPMIKTAR FROM SATTEKHAR WHERE SATTEKHARTALID=@p0 AND SATTEKHARFISID=@p1", kopya, fisA)))
        ' the activity: approved, in purchasing
        For Each t In {kopya, kapat}
            Dim akt = Tablo("SELECT SATAKTTIPI,SATAKTACIKLAMA FROM SATAKT WHERE SATAKTREFNO=@p0 ORDER BY SATAKTID DESC", t).Rows(0)
            ' Both requests move to stage 7 with an approval note.
            Assert.Equal(7, CInt(akt("SATAKTTIPI")))
            Assert.Contains("Teklif Onaylandı", akt("SATAKTACIKLAMA").ToString)
        Next
        ' the rest of 100 - 90 as a new request; none for the closed one
        Dim yeni = Tablo("SELECT TALID,TALMIKTAR,TALNO,TALSTKKOD FROM SATTALEP WHERE TALESKIID=@p0", kopya)
        Assert.Equal(1, yeni.Rows.Count)
        ' kopya's remainder, 100 - 90 = 10, becomes a new request linked through TALESKIID with a
        ' new request number. kapat's remaining 10 is closed, so no request is made from it.
        Assert.Equal(10D, CDec(yeni.Rows(0)("TALMIKTAR")))
        Assert.NotEqual(Sql("SELECT TALNO FROM SATTALEP WHERE TALID=@p0", kopya), yeni.Rows(0)("TALNO"))
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SATTALEP WHERE TALESKIID=@p0", kapat)))
    End Sub

    <Fact>
    Public Sub KontrollerYetkiVeVazgecmeHicbirSeyYazmaz()
        Dim carA As String = Nothing, carB As String = Nothing
        Dim id = IkiTeklif(carA, carB)
        ' Each entry breaks the first line in one way and names the message the save must show:
        ' blank type 0, 61 above A's deliverable 60, type 3, a negative quantity, or both lines at
        ' zero. Each runs on a freshly opened form.
        Dim durum As New Dictionary(Of String, Action(Of GridView)) From {
            {"Lütfen Sipariş Oluşturulacak Satırlar İçin Fiyat Tipi Seçiniz...", Sub(v) v.SetRowCellValue(0, "SATTEKHARFIYTIP", 0)},
            {"Sipariş Miktarı Tedarik Edilebilir Miktardan Fazla Olamaz ...", Sub(v) v.SetRowCellValue(0, "SATTEKHARSIPMIKTAR", 61D)},
            {"Geçersiz Fiyat Tipi Seçimi ...", Sub(v) v.SetRowCellValue(0, "SATTEKHARFIYTIP", 3)},
            {"Geçersiz Sipariş Miktarı ...", Sub(v) v.SetRowCellValue(0, "SATTEKHARSIPMIKTAR", -1D)},
            {"Lütfen Sipariş Miktarı Belirtiniz ...", Sub(v)
                                                          v.SetRowCellValue(0, "SATTEKHARSIPMIKTAR", 0D)
                                                          v.SetRowCellValue(1, "SATTEKHARSIPMIKTAR", 0D)
                                                      End Sub}}
        For Each d In durum
            Using f = Ac(id)
                d.Value.Invoke(f.GridView2)
                Kaydet(f)
                Assert.Contains(d.Key, Messages.Gecmis)
            End Using
        Next
        ' a line saved by the quote without a price type (-1) needs one too
        Sql("UPDATE SATTEKHAR SET SATTEKHARFIYTIP=-1 WHERE SATTEKHARTALID=@p0 AND SATTEKHARFIYAT2=11", id)
        Using f = Ac(id)
            Kaydet(f)
            Assert.Contains("Lütfen Sipariş Oluşturulacak Satırlar İçin Fiyat Tipi Seçiniz...", Messages.Gecmis)
        End Using
        Sql("UPDATE SATTEKHAR SET SATTEKHARFIYTIP=1 WHERE SATTEKHARTALID=@p0 AND SATTEKHARFIYAT2=11", id)

        ' without the SatinAlma right, and when the user says no
        Dim yetki = Islemler.KulInfo.KULYETKIKOD
        Try
            Islemler.KulInfo.KULYETKIKOD = "YETKISIZ"
            Using f = Ac(id)
                Kaydet(f)
            End Using
        Finally
            Islemler.KulInfo.KULYETKIKOD = yetki
        End Try
        ' Without the SatinAlma right, the save stops before asking the confirmation question.
        Assert.DoesNotContain(Messages.Gecmis, Function(m) m.StartsWith("Ekrandaki Bilgiyi Kayıt"))
        ' Cancel answers the confirmation question with no.
        Messages.Cevap = DialogResult.Cancel
        Try
            Using f = Ac(id)
                Kaydet(f)
            End Using
        Finally
            Messages.Cevap = DialogResult.OK
        End Try
        ' Neither the missing right nor the refusal wrote orders, tracking rows or order
        ' quantities.
        Assert.Equal(0, Siparisler(id).Rows.Count)
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SATTAKIP WHERE TALID=@p0", id)))
        Assert.Equal(0D, CDec(Sql("SELECT SUM(SATTEKHARSIPMIKTAR) FROM SATTEKHAR WHERE SATTEKHARTALID=@p0", id)))
    End Sub

    <Fact>
    Public Sub TedarikciAdayinaSiparisOlmaz()
        Dim aday As String = Nothing
        Dim id = Talep(10)
        ' A quote of type Aday has no card, so the save refuses to make an order.
        Satir(Teklif(aday, "Aday"), id, 10, 1, 5, 0, #1/1/2027#)
        Using f = Ac(id)
            Kaydet(f)
        End Using
        Assert.Contains("Tedarikçi Adayına Sipariş Oluşturulamaz ...", Messages.Gecmis)
        ' once the candidate is an account (CAROZELKARTNO), the order goes to that account
        Dim car = YeniKod("TED")
        ' A card whose CAROZELKARTNO holds the candidate code turns the candidate into an account,
        ' and the order is made for that card.
        Sql("INSERT INTO CARKART(CARKOD,CARUNVAN,CAROZELKARTNO) VALUES(@p0,'Yeni Cari',@p1)", car, aday)
        Using f = Ac(id)
            Kaydet(f)
        End Using
        Assert.Equal(car, Siparisler(id).Rows(0)("SIPFISCARKOD"))
    End Sub

    <Fact>
    Public Sub FiyatTipiTedarikcininSatirlarinaVeVadeFarkiTablosu()
        Dim carA As String = Nothing, carB As String = Nothing
        Dim fisA = Teklif(carA)
        ' A's quote serves two requests: id1 (from IkiTeklif) and id2, a request of 20 for which A
        ' offers 25.
        Dim id1 = IkiTeklif(carA, carB, fisA)
        Dim id2 = Talep(20)
        Satir(fisA, id2, 25, 1, 4, 5, #1/1/2027#)
        Using f = Ac(id1, id2)
            ' supplier A's price type 2 for all its lines; the order quantity capped at the request's
            Dim i = Enumerable.Range(0, f.GridView5.RowCount).First(Function(r) f.GridView5.GetRowCellValue(r, "SATTEKFISCARKOD").ToString = carA)
            f.GridView5.FocusedRowHandle = i
            ' The type is set as the text "2" on A's supplier row, and GridColumn47's button
            ' copies it to every A line.
            f.GridView5.SetRowCellValue(i, "SATTEKHARFIYTIP", "2")
            Dugme(f.GridView5, f.GridColumn47)
            Assert.Contains("Fiyatlar Başarıyla Aktarıldı ...", Messages.Gecmis)
            f.GridView1.FocusedRowHandle = 1
            Assert.Equal(1, f.GridView2.RowCount)
            Assert.Equal("2", f.GridView2.GetRowCellValue(0, "SATTEKHARFIYTIP").ToString)
            ' On id2 the type is 2, and the order quantity is capped at the request's 20 even
            ' though A offers 25.
            Assert.Equal(20D, CDec(f.GridView2.GetRowCellValue(0, "SATTEKHARSIPMIKTAR")))

            ' 25 % a month: the 30-day price of a 10 cash price is 12.5, the 15-day one 10 x 1.25^0.5
            f.GridView1.FocusedRowHandle = 0
            ' At 25 % a month, the 30-day price of 10 is 10 x 1.25 = 12.5, and the 15-day price is
            ' 10 x 1.25^(15/30) = 10 x √1.25 ≈ 11.1803.
            f.txtOran.EditValue = 25
            f.BarButtonItem6.PerformClick()
            ' These are id1's two lines, A's first with price 10.
            Assert.Equal(2, f.GridView4.RowCount)
            Dim r0 = f.GridView4.GetDataRow(0)
            Assert.Equal(10D, CDec(r0("ORGINAL")))
            Assert.Equal(12.5D, Math.Round(CDec(r0("SATTEKHARFIYAT3")), 4))
            Assert.Equal(Math.Round(10 * Math.Sqrt(1.25), 4), Math.Round(CDbl(r0("SATTEKHARFIYAT2")), 4))
            ' the cheapest price of a column is painted green (the cell style the grid asks for while painting)
            Dim boya = Function(satir As Integer)
                           Dim app As New DevExpress.Utils.AppearanceObject()
                           Dim c = f.GridView4.Columns("SATTEKHARFIYAT")
                           GetType(GridView).GetMethod("OnRowCellStyle", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                               Invoke(f.GridView4, {satir, c, f.GridView4.GetRowCellValue(satir, c), app})
                           Return app.BackColor
                       End Function
            ' B's price 9 is below A's 10, so B's row is the one painted green.
            Assert.Equal(Drawing.Color.LightGreen, boya(1))
            Assert.NotEqual(Drawing.Color.LightGreen, boya(0))
        End Using
    End Sub

    <Fact>
    Public Sub KaldirilanTalepKaydedilmez()
        Dim carA As String = Nothing, carB As String = Nothing
        Dim fisA = Teklif(carA)
        Dim kalan = IkiTeklif(carA, carB, fisA)
        Dim kaldir = Talep(20)
        Satir(fisA, kaldir, 20, 1, 7, 0, #1/1/2027#)
        Using f = Ac(kalan, kaldir)
            f.GridView1.FocusedRowHandle = 1
            ' The focused request is removed from the list, so it is not saved.
            f.BarButtonItem7.PerformClick()
            Assert.Equal(1, f.GridView1.RowCount)
            Assert.Equal(kalan, CInt(f.GridView1.GetRowCellValue(0, "TALID")))
            Kaydet(f)
            Assert.Contains("Kayıt Başarıyla Tamamlandı ...", Messages.Gecmis)
        End Using
        ' Only kalan's two supplier lines become orders; the removed request gets no order and no
        ' stage-7 activity.
        Assert.Equal(2, Siparisler(kalan).Rows.Count)
        Assert.Equal(0, Siparisler(kaldir).Rows.Count)
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SATAKT WHERE SATAKTREFNO=@p0 AND SATAKTTIPI=7", kaldir)))
    End Sub

    <Fact>
    Public Sub KartlarTeklifTedarikciVeKapat()
        Dim carA As String = Nothing, carB As String = Nothing
        Dim id = IkiTeklif(carA, carB)
        Dim f = Ac(id)
        Try
            ' the request card
            f.btnTalepInfo.PerformClick()
            Using talep = Application.OpenForms.OfType(Of FrmSatTalepGiris).Last()
                Assert.Equal(Sql("SELECT TALNO FROM SATTALEP WHERE TALID=@p0", id), talep.txtTalepNo.Text)
            End Using
            ' the focused line's quote, and its supplier's card
            f.GridView2.FocusedRowHandle = 0
            ' The quote id on row 0 is compared with the quote form that opens.
            Dim fis = f.GridView2.GetRowCellValue(0, "SATTEKFISID").ToString
            Dim acilan As String = Nothing
            Using tm = Diyalogda(Of FrmSatTeklif)(Sub(d)
                                                      acilan = d.txtRefNo.Text
                                                      d.Close()
                                                  End Sub)
                f.btnTeklifFisi.PerformClick()
            End Using
            Assert.Equal(fis, acilan)
            ' the group quote the line's quote belongs to
            Dim grpNo = YeniKod("GRP")
            Dim grp = CInt(Sql("INSERT INTO SATTEKFISGRP(SATTEKFISEVRAKNO) VALUES(@p0); SELECT SCOPE_IDENTITY()", grpNo))
            ' Putting a group id on the line makes the group button open that group quote.
            f.GridView2.SetRowCellValue(0, "SATTEKFISGRPID", grp)
            Using tm = Diyalogda(Of FrmSatTeklifTop)(Sub(d)
                                                         acilan = d.txtEvrakNo.Text
                                                         d.Close()
                                                     End Sub)
                f.btnTeklifFisiToplu.PerformClick()
            End Using
            Assert.Equal(grpNo, acilan)
            Dim cari As String = Nothing
            Using tm = Diyalogda(Of ObredexCariForms.FrmCariKart)(Sub(d)
                                                                      cari = d.txtKod.Text
                                                                      d.Close()
                                                                  End Sub)
                f.btnTedarikciBilgi.PerformClick()
            End Using
            ' Row 0 is A's line, so A's card opens.
            Assert.Equal(carA, cari)
            ' close
            f.BarButtonItem4.PerformClick()
            ' Closing either disposes or hides the form, and Finally disposes it in both cases.
            Assert.True(f.IsDisposed OrElse Not f.Visible)
        Finally
            f.Dispose()
        End Try
    End Sub

End Class
