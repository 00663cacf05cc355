Imports ObredexCommon
Imports ObredexCommon.Obredex.Editors

' Purchase quote (FrmSatTeklif): through the form as the start and its callers open it.
Public Class FrmSatTeklifTests

    ''' <summary>A purchase request for a new stock code (type 1), as the request entry saves it.</summary>
    Friend Shared Function YeniTalep(Optional miktar As Decimal = 4) As Integer
        ' YeniTalep writes the request straight into SATTALEP with a fresh number and a fresh
        ' stock code, then reads its id back by that number, so every call gives a request that no
        ' other test shares.
        Baslat()
        Dim no = YeniKod("TLP")
        ' The number goes in both as TALNO and as TALTAKIPNO, so the order test can later expect
        ' the tracking number plus a suffix. The default quantity of 4 is what the save test
        ' multiplies by 12.5 to get 50.
        Sql("INSERT INTO SATTALEP (TALNO,TALTAR,TALTALEPTAR,TALTALEPEDEN,TALBIRIMAMIRI,TALKODTIP,TALSTKKOD,TALSTKCINS,TALSTKBRM,TALMIKTAR,TALDEPO,TALTAKIPNO,TALSATONTAR) " &
            "VALUES (@p0,GETDATE(),GETDATE()+7,'ADMIN','ADMIN',1,@p1,'Test Malzeme','ADET',@p2,'01',@p0,GETDATE())", no, YeniKod("STK"), miktar)
        ' The id is found by the number just written, so the query must match exactly one row for
        ' CInt to give it.
        Return CInt(Sql("SELECT TALID FROM SATTALEP WHERE TALNO=@p0", no))
    End Function

    ''' <summary>A supplier card (CARKART, open, no warning unless given).</summary>
    Friend Shared Function YeniCari(Optional uyari As String = "", Optional calflag As Integer = 1) As String
        Baslat()
        Dim kod = YeniKod("CAR")
        ' The title is always "Tedarikçi " plus the code, which the tests compare with the
        ' supplier title shown on the form. A non-empty warning or a work flag of 0 is what the
        ' save rules test uses to stop a save.
        Sql("INSERT INTO CARKART (CARKOD,CARUNVAN,CARYETKILI,CARVERDAIRE,CARVERHESNO,CARUYARI,CARCALFLAG) VALUES (@p0,@p1,'Ali Veli','Kadıköy','1234567890',@p2,@p3)",
            kod, "Tedarikçi " & kod, uyari, calflag)
        Return kod
    End Function

    ''' <summary>A saved quote (as the form saves one): header with price type 1 and one line per request at the given price.</summary>
    Friend Shared Function YeniTeklif(car As String, fiyat As Decimal, ParamArray talIdler As Integer()) As Integer
        ' The insert and SCOPE_IDENTITY() run in one batch, so the new header id comes back from
        ' the same call. The due date 19000101 is the empty date that the order rules test expects
        ' to load as no date and 0 days.
        Dim id = CInt(Sql("INSERT INTO SATTEKFIS (SATTEKFISTAR,SATTEKFISEVRAKNO,SATTEKFISKODTIP,SATTEKFISCARKOD,SATTEKFISCARUNVAN,SATTEKFISVADETAR,SATTEKFISFIYTIP,SATTEKFISGENTOP) " &
                          "VALUES (GETDATE(),@p0,'Cari',@p1,@p2,'19000101',1,0) SELECT SCOPE_IDENTITY()", YeniKod("TKL"), car, "Tedarikçi " & car))
        For Each tal In talIdler
            ' Each line copies the request's quantity as the supplied quantity and stores quantity
            ' times price as the amount. For example, 3 x 7.5 gives 22.5. An id with no request
            ' row adds no line and raises no error.
            Sql("INSERT INTO SATTEKHAR (SATTEKHARFISID,SATTEKHARTALID,SATTEKHARTERMINTAR,SATTEKHARFIYAT,SATTEKHARKDVYUZ,SATTEKHARVADETAR,SATTEKHARTEDMIKTAR,SATTEKHARFIYTIP,SATTEKHARTUTAR) " &
                "SELECT @p0,TALID,'19000101',@p2,20,'19000101',TALMIKTAR,1,TALMIKTAR*@p2 FROM SATTALEP WHERE TALID=@p1", id, tal, fiyat)
        Next
        Return id
    End Function

    ''' <summary>Closes the non-modal forms of type T that a job opened; returns how many there were.</summary>
    Friend Shared Function AcikKapat(Of T As Form)() As Integer
        ' The forms are copied into a list before any is disposed, because disposing a form takes
        ' it out of Application.OpenForms while the loop would still be walking it.
        Dim l = Application.OpenForms.OfType(Of T).ToList
        For Each f In l
            f.Dispose()
        Next
        Return l.Count
    End Function

    Private Function YeniForm() As FrmSatTeklif
        ' Show is called so that the form's load steps run before the test reads or sets its
        ' editors.
        Baslat()
        Dim f As New FrmSatTeklif
        f.Show()
        Return f
    End Function

    Private Function EskiForm(id As Integer) As FrmSatTeklif
        Baslat()
        Dim f As New FrmSatTeklif
        ' Eski loads the saved quote before Show, so the form opens already filled with that
        ' quote.
        f.Eski(id)
        f.Show()
        Return f
    End Function

    ''' <summary>Adds the requests through "Talep Ekle", picking them in the request list dialog.</summary>
    Private Sub TalepEkle(f As FrmSatTeklif, ParamArray talIdler As Integer())
        ' The handler is registered before the click that opens the request list. It puts the
        ' given ids into the list's result and closes the list with OK, so the form adds those
        ' requests.
        Diyalogda(Of FrmSatMlzTalepList)(Sub(l)
                                                  l.IResult.AddRange(talIdler)
                                                  l.DialogResult = DialogResult.OK
                                              End Sub)
        f.btnSatirEkle.PerformClick()
    End Sub

    Private Function Kaydet(f As FrmSatTeklif) As Integer
        ' The message history is cleared first, so the messages a caller checks after the save are
        ' only those of this save.
        Messages.Gecmis.Clear()
        f.BarButtonItem1.PerformClick()
        ' The saved quote's id is read back from the reference box. An empty box means nothing was
        ' saved and gives 0, which the rules tests assert.
        Return If(f.txtRefNo.Text.Trim = "", 0, CInt(f.txtRefNo.Text))
    End Function

    <Fact>
    Public Sub AcilisFiyatTipleriVeBasliklar()
        Using f = YeniForm()
            Dim tipler = CType(f.txtFiyatTipi.Properties.DataSource, DataTable)
            ' Ten price types are loaded, and the first and tenth price columns take the titles of
            ' the first and tenth slots.
            Assert.Equal(10, tipler.Rows.Count)
            Assert.Equal("Peşin", f.colFiy.Caption)
            Assert.Equal("180 Gün Vadeli", f.colFiy10.Caption)
            Assert.True(CType(f.LookUpEdit1.Properties.DataSource, DataTable).Rows.Count > 0)
            ' A freshly opened form has nothing unsaved, so Bekle is false.
            Assert.False(f.Bekle)
        End Using
        ' A slot still titled with its placeholder is unused: left out of the price types and its column hidden.
        Const Baslik = "UPDATE BASLIKTANIM SET BASTANSTR=@p0 WHERE BASTANMODUL=106 AND BASTANKONU=1 AND BASTANKULKOD='' AND BASTANITEMNO=3"
        ' Slot 3 is given its placeholder title so the next form treats that price slot as unused.
        Sql(Baslik, "FİYAT 3")
        Try
            Using f = YeniForm()
                Assert.False(f.colFiy3.Visible)
                Assert.True(f.colFiy4.Visible)
            End Using
        Finally
            ' The original title is written back in Finally, so later tests see slot 3 as in use
            ' even if an assertion failed.
            Sql(Baslik, "30 Gün Vadeli")
        End Try
    End Sub

    <Fact>
    Public Sub KaydetEvrakNoFisSatirAktivite_TalepEkle()
        Dim tal = YeniTalep()
        Dim car = YeniCari()
        ' A counter row for sequence 2 is set to 500. The assertions below then show that the save
        ' only uses and advances sequence 1.
        Sql("DELETE FROM EVRAKNO WHERE EVRNOMODUL=43 AND EVRSIRANO=2")
        Sql("INSERT INTO EVRAKNO (EVRNOMODUL,EVRSIRANO,EVRONTAKI,EVRNO,EVRHANEBOY) VALUES (43,2,'IKI',500,6)")
        ' This is the sequence-1 counter before the save. The quote number should be built from it
        ' and the counter should then go up by one.
        Dim sayac = CInt(Sql("SELECT EVRNO FROM EVRAKNO WHERE EVRNOMODUL=43 AND EVRSIRANO=1"))
        Using f = YeniForm()
            ' The same request is picked twice, yet only one row is expected, so a request already
            ' on the quote is not added again.
            TalepEkle(f, tal, tal)
            Assert.Equal(1, f.SatTeklifBanded1.DataRowCount)
            Assert.Equal(4D, CDec(f.SatTeklifBanded1.GetRowCellValue(0, "SATTEKHARTEDMIKTAR2")))
            f.CariGetir(car, "", "Cari")
            ' Price type 1 makes SATTEKHARFIYAT the price the totals use.
            f.txtFiyatTipi.EditValue = 1
            f.SatTeklifBanded1.SetRowCellValue(0, "SATTEKHARFIYAT", 12.5D)
            Dim id = Kaydet(f)
            Assert.True(id > 0, String.Join(" | ", Messages.Gecmis))
            Assert.False(f.Bekle)
            Dim fis = Tablo("SELECT * FROM SATTEKFIS WHERE SATTEKFISID=@p0", id).Rows(0)
            Assert.Equal(car, fis("SATTEKFISCARKOD").ToString)
            ' The number is the prefix TKL and the counter padded to six digits. For example, a
            ' counter of 42 gives TKL000042.
            Assert.Equal("TKL" & sayac.ToString("000000"), fis("SATTEKFISEVRAKNO").ToString)
            Assert.Equal(sayac + 1, CInt(Sql("SELECT EVRNO FROM EVRAKNO WHERE EVRNOMODUL=43 AND EVRSIRANO=1")))
            Assert.Equal(500, CInt(Sql("SELECT EVRNO FROM EVRAKNO WHERE EVRNOMODUL=43 AND EVRSIRANO=2")))
            ' The header total is 4 x 12.5 = 50, plus 20% VAT of 10, giving 60.
            Assert.Equal(60D, CDec(fis("SATTEKFISGENTOP")))
            Dim har = Tablo("SELECT * FROM SATTEKHAR WHERE SATTEKHARFISID=@p0", id)
            Assert.Equal(1, har.Rows.Count)
            Assert.Equal(50D, CDec(har.Rows(0)("SATTEKHARTUTAR")))
            Assert.Equal(10D, CDec(har.Rows(0)("SATTEKHARKDVTUTARI")))
            ' Saving records one activity of type Fiyat_Alindi for the request.
            Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM SATAKT WHERE SATAKTREFNO=@p0 AND SATAKTTIPI=@p1", tal, CInt(Obredex.Enums.SatinAlmaTalepleri.Fiyat_Alindi))))

            ' A second save updates the same quote and rewrites its lines; the number stays.
            f.SatTeklifBanded1.SetRowCellValue(0, "SATTEKHARFIYAT", 10D)
            ' Saving again returns the same id, so the header is updated rather than added.
            Assert.Equal(id, Kaydet(f))
            Assert.Equal(fis("SATTEKFISEVRAKNO").ToString, Sql("SELECT SATTEKFISEVRAKNO FROM SATTEKFIS WHERE SATTEKFISID=@p0", id).ToString)
            ' At the new price the sum is 4 x 10 = 40, and there is still one line. This shows the
            ' old lines are replaced, not added to.
            Assert.Equal(40D, CDec(Sql("SELECT SUM(SATTEKHARTUTAR) FROM SATTEKHAR WHERE SATTEKHARFISID=@p0", id)))
            Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM SATTEKHAR WHERE SATTEKHARFISID=@p0", id)))
        End Using
        ' The sequence-2 counter row added at the start is removed again.
        Sql("DELETE FROM EVRAKNO WHERE EVRNOMODUL=43 AND EVRSIRANO=2")
    End Sub

    <Fact>
    Public Sub KurallarKaydiDurdurur()
        Dim tal = YeniTalep()
        Using f = YeniForm()
            ' The checks are met in turn: no lines, no supplier, a closed supplier, a warning the
            ' user cancels, and a quote already turned into an order.
            Assert.Equal(0, Kaydet(f))
            Assert.Contains("Kayıt Edilecek Talep Bilgisi Bulunamadı ...", Messages.Gecmis)
            TalepEkle(f, tal)
            Assert.Equal(0, Kaydet(f))
            Assert.Contains("Lütfen Tedarikçi Seçimi Yapınız ...", Messages.Gecmis)
            f.CariGetir(YeniCari(calflag:=0), "", "Cari")
            Assert.Equal(0, Kaydet(f))
            Assert.Contains("Belirtmiş Olduğunuz Tedarikçi Çalışma Durumu Kapalı ...", Messages.Gecmis)
            f.CariGetir(YeniCari(uyari:="Ödemeler geciktiriliyor"), "", "Cari")
            ' A Cancel answer to the supplier's warning stops the save. Single shows that only the
            ' warning was recorded and no later check ran.
            Messages.Cevap = DialogResult.Cancel
            Try
                Assert.Equal(0, Kaydet(f))
                Assert.Equal("Ödemeler geciktiriliyor", Messages.Gecmis.Single)
            Finally
                ' Cevap is set back to OK in Finally, because the other tests rely on questions
                ' being answered OK.
                Messages.Cevap = DialogResult.OK
            End Try
            ' Any order reference in this box makes the quote count as ordered, so it cannot be
            ' saved.
            f.txtSipRefNo.Text = "99"
            Assert.Equal(0, Kaydet(f))
            Assert.Contains("Siparişleştirilmiş Teklif Üzerinde Değişiklik Yapılamaz ...", Messages.Gecmis)
        End Using
        ' Without the right to add quotes nothing is saved.
        YetkiIle("YETKISIZ", Sub()
                                 Using f = YeniForm()
                                     TalepEkle(f, tal)
                                     f.CariGetir(YeniCari(), "", "Cari")
                                     Assert.Equal(0, Kaydet(f))
                                 End Using
                             End Sub)
        ' No quote line for the request exists, which shows that none of the attempts in this test
        ' wrote any line.
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SATTEKHAR WHERE SATTEKHARTALID=@p0", tal)))
    End Sub

    <Fact>
    Public Sub SatirYazilamazsaHicbirSeyKalmaz()
        Dim tal = YeniTalep()
        Dim car = YeniCari()
        Dim sayac = CInt(Sql("SELECT EVRNO FROM EVRAKNO WHERE EVRNOMODUL=43 AND EVRSIRANO=1"))
        Using f = YeniForm()
            TalepEkle(f, tal)
            f.CariGetir(car, "", "Cari")
            ' A 40-character unit is written into a line so that writing that line fails during
            ' the save.
            f.SatTeklifBanded1.SetRowCellValue(0, "SATTEKHARTEDBIRIM2", New String("X"c, 40))
            Assert.Equal(0, Kaydet(f))
            Assert.Contains(Messages.Gecmis, Function(m) m.StartsWith("Hata"))
        End Using
        ' After the line fails, no header for the supplier remains and the counter is unchanged,
        ' so the header and its number are undone together with the line.
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SATTEKFIS WHERE SATTEKFISCARKOD=@p0", car)))
        Assert.Equal(sayac, CInt(Sql("SELECT EVRNO FROM EVRAKNO WHERE EVRNOMODUL=43 AND EVRSIRANO=1")))
    End Sub

    <Fact>
    Public Sub EskiBaslikSatirlarVade_Dugmeler()
        Dim tal = YeniTalep(3)
        Dim car = YeniCari()
        Dim id = YeniTeklif(car, 7.5D, tal)
        ' Saved 15 days ago with 20 days: the due date stays, the days are counted again from today.
        Sql("UPDATE SATTEKFIS SET SATTEKFISVADETAR=@p0, SATTEKFISVADEGUN=20, SATTEKFISNOT='not', SATTEKFISDOVKOD='USD', SATTEKFISDOVKUR=29 WHERE SATTEKFISID=@p1",
            Date.Today.AddDays(5), id)
        ' The lines get their own rate of 30, while the header keeps 29. The TL totals use the
        ' line rate and the foreign totals use the header rate.
        Sql("UPDATE SATTEKHAR SET SATTEKHARDOVKOD='USD', SATTEKHARDOVKUR=30 WHERE SATTEKHARFISID=@p0", id)
        Using f = EskiForm(id)
            Assert.Equal(id.ToString, f.txtRefNo.Text)
            Assert.Equal(car, f.txtTedKod.Text)
            Assert.Equal("Cari", f.txtTedKodTip.Text)
            Assert.Equal("not", f.txtNot.Text)
            Assert.Equal(Date.Today.AddDays(5), CDate(f.txtVadeTAr.EditValue).Date)
            ' The days are counted again from today to the stored due date, so they show 5 and not
            ' the saved 20.
            Assert.Equal(5, CInt(f.txtVadeGun.EditValue))
            Assert.Equal(29D, CDec(f.txtDovKuru.EditValue))
            Assert.Equal("Peşin", f.txtFiyatTipi.Text)
            Assert.Equal(1, f.SatTeklifBanded1.DataRowCount)
            Assert.Equal(3D, CDec(f.SatTeklifBanded1.GetRowCellValue(0, "SATTEKHARTEDMIKTAR2")))
            Assert.Equal(22.5D, CDec(f.SatTeklifBanded1.GetRowCellValue(0, "SATTEKHARTUTAR")))
            ' The line is 3 x 7.5 = 22.5, plus 20% VAT gives 27, and at the line rate of 30 that
            ' is 810 TL.
            Assert.Equal(27D * 30, CDec(f.txtTopGenel.EditValue))
            ' 810 TL divided by the header rate 29 is 27.931, shown rounded as 27.93.
            Assert.Equal(Math.Round(27D * 30 / 29, 2), CDec(f.txtDovTopGenel.EditValue))
            Assert.False(f.Bekle)
            ' An unordered quote can be ordered but has no order slip to open. Once an order
            ' reference is present, this reverses and saving is disabled.
            Assert.True(f.btnSiparis.Enabled)
            Assert.False(f.btnSiparisFisi.Enabled)
            f.txtSipRefNo.Text = "12"
            Assert.False(f.btnSiparis.Enabled)
            Assert.True(f.btnSiparisFisi.Enabled)
            Assert.False(f.BarButtonItem1.Enabled)
            ' With nothing unsaved, "Yeni" opens a new quote without asking.
            Assert.False(f.Bekle)
            ' BarButtonItem4 starts a new quote, which empties the reference box.
            f.BarButtonItem4.PerformClick()
            Assert.Equal("", f.txtRefNo.Text)
        End Using
        ' A line's rate below 1 stays.
        Sql("UPDATE SATTEKHAR SET SATTEKHARDOVKUR=0.4 WHERE SATTEKHARFISID=@p0", id)
        ' The line rate of 0.4 loads as it is and is not raised to 1.
        Using f = EskiForm(id)
            Assert.Equal(0.4D, CDec(f.SatTeklifBanded1.GetRowCellValue(0, "SATTEKHARDOVKUR")))
        End Using
    End Sub

    <Fact>
    Public Sub AltToplam_FiyatTipiIskontoKdvDoviz()
        Dim t1 = YeniTalep(10)
        Dim t2 = YeniTalep(2)
        ' A USD rate with buying 31.5 and selling 32 is added to the master database's rate table.
        ' The form is expected to take the selling rate.
        Sql("INSERT INTO " & Islemler.MasterName & "..DOVIZKUR (DOVKOD,DOVTAR,DOVALIS,DOVSATIS) VALUES ('USD',GETDATE(),31.5,32)")
        Using f = YeniForm()
            f.txtDovKod.SelectedItem = "USD"
            Assert.Equal(32D, CDec(f.txtDovKuru.EditValue))
            TalepEkle(f, t1, t2)
            ' New lines take the header's currency.
            Assert.Equal("USD", f.SatTeklifBanded1.GetRowCellValue(0, "SATTEKHARDOVKOD").ToString)
            f.SatTeklifBanded1.SetRowCellValue(0, "SATTEKHARFIYAT", 100D)
            f.SatTeklifBanded1.SetRowCellValue(0, "SATTEKHARFIYAT2", 110D)
            f.SatTeklifBanded1.SetRowCellValue(0, "SATTEKHARISKYUZ1", 10D)
            f.SatTeklifBanded1.SetRowCellValue(0, "SATTEKHARISKYUZ2", 10D)
            ' The second line is in TL.
            f.SatTeklifBanded1.SetRowCellValue(1, "SATTEKHARDOVKOD", "TL")
            f.SatTeklifBanded1.SetRowCellValue(1, "SATTEKHARDOVKUR", 1D)
            f.SatTeklifBanded1.SetRowCellValue(1, "SATTEKHARFIYAT", 50D)
            f.SatTeklifBanded1.SetRowCellValue(1, "SATTEKHARFIYAT2", 60D)
            f.SatTeklifBanded1.SetRowCellValue(1, "SATTEKHARKDVYUZ", 10D)
            ' Line 1: 10 x 100 = 1000, less 10% and 10% = 810, VAT 162. Line 2: 2 x 50 = 100, VAT 10.
            Assert.Equal(810D, CDec(f.SatTeklifBanded1.GetRowCellValue(0, "SATTEKHARKDVMATRAHI")))
            ' The discount total is 1000 − 810 = 190.
            Assert.Equal(190D, CDec(f.SatTeklifBanded1.GetRowCellValue(0, "SATTEKHARINDTOP")))
            ' 810 plus 20% VAT of 162 gives 972.
            Assert.Equal(972D, CDec(f.SatTeklifBanded1.GetRowCellValue(0, "SATTEKHARGENTOP")))
            ' Each line is converted at its own rate: 1000 x 32 plus 100 x 1 gives 32100 TL.
            Assert.Equal(1000D * 32 + 100D, CDec(f.txtTopToplam.EditValue))
            Assert.Equal(810D * 32 + 100D, CDec(f.txtTopMatrah.EditValue))
            Assert.Equal(162D * 32 + 10D, CDec(f.txtTopKdv.EditValue))
            ' The foreign total is (972 x 32 + 110) / 32 = 975.4375, shown rounded as 975.44.
            Assert.Equal(Math.Round((972D * 32 + 110D) / 32, 2), CDec(f.txtDovTopGenel.EditValue))
            ' The currency grid sums each currency in that currency without conversion, so USD
            ' shows 972 and TL shows 110.
            Dim dovizler = CType(f.GridControl1.DataSource, DataTable)
            Assert.Equal(972D, CDec(dovizler.Select("SIPFISDOVKOD='USD'")(0)("SIPFISGENTOPLAM")))
            Assert.Equal(110D, CDec(dovizler.Select("SIPFISDOVKOD='TL'")(0)("SIPFISGENTOPLAM")))
            ' the second price type: 10 x 110 less 19% = 891; 2 x 60 = 120.
            f.txtFiyatTipi.EditValue = 2
            ' 891 x 32 + 120 gives 28632 TL.
            Assert.Equal(891D * 32 + 120D, CDec(f.txtTopMatrah.EditValue))
            ' a currency without a rate gives 0.
            f.txtDovKod.SelectedItem = "TL"
            Assert.Equal(0D, CDec(f.txtDovKuru.EditValue))
        End Using
    End Sub

    <Fact>
    Public Sub TedarikciVeVarsayilanKosullari()
        Dim car = YeniCari(uyari:="Kara gün")
        Dim odeme = YeniKod("ODM")
        Sql("INSERT INTO TTANODEME (ODEMEACIKLAMA) VALUES (@p0)", odeme)
        ' Two control rows for the supplier give item 3 the number 2, which becomes the delivery
        ' type, and item 2 the new payment text, which becomes the payment method.
        Sql("INSERT INTO MUHKONTROL (MUHKONTMODUL,MUHKONTKOD,MUHKONTISLEM,MUHKONTITEMNO,MUHKONTINT,MUHKONTSTR) VALUES (2,@p0,7,3,2,''),(2,@p0,7,2,0,@p1)", car, odeme)
        Dim aday = YeniKod("ADY")
        Sql("INSERT INTO SATKART (SATKOD,SATUNVAN,SATYETKILI) VALUES (@p0,@p1,'Ayşe')", aday, "Aday " & aday)
        Using f = YeniForm()
            f.txtTedKod.Text = car
            ' After Tus on the code editor, the form fills the title from the supplier card, shows
            ' its warning, and applies the supplier's defaults.
            Tus(f.txtTedKod)
            Assert.True("Tedarikçi " & car = f.txtTedUnvan.Text, String.Join(" | ", Messages.Gecmis))
            Assert.Equal("Cari", f.txtTedKodTip.Text)
            Assert.Contains("Kara gün", Messages.Gecmis)
            Assert.Equal(odeme, f.txtOdemeSekli.SelectedItem)
            Assert.Equal(2, CInt(f.txtTeslimatSekli.EditValue))
            f.txtTedKod.Text = aday
            Tus(f.txtTedKod)
            ' A code found in SATKART becomes a candidate supplier. It brings its contact and
            ' clears the payment method.
            Assert.Equal("Aday", f.txtTedKodTip.Text)
            Assert.Equal("Ayşe", f.txtTedYetkili.Text)
            Assert.Equal("", f.txtOdemeSekli.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Siparislestir_SiparisFisi()
        Dim tal = YeniTalep(4)
        Dim car = YeniCari()
        Dim id = YeniTeklif(car, 12.5D, tal)
        Using f = EskiForm(id)
            Dim satirlar As DataTable = Nothing
            ' The order type list is answered with Sec, and the handler's returned value is
            ' stopped once the order click is done.
            Dim tip = Diyalogda(Of ObredexOrderForms.FrmSipFisTipList)(Sub(l) l.Sec())
            Diyalogda(Of ObredexOrderForms.FrmSiparis)(Sub(s)
                                                                ' The order's lines are copied before Kaydet runs,
                                                                ' so their prices and quantities can be checked
                                                                ' afterwards. The order dialog is closed with OK
                                                                ' only if saving the order succeeds.
                                                                satirlar = CType(s.GridControl1.DataSource, DataTable).Copy
                                                                If s.Kaydet() Then s.DialogResult = DialogResult.OK
                                                            End Sub)
            f.btnSiparis.PerformClick()
            tip.Stop()
            ' The order reference is written back to the quote header, and the form shows it and
            ' disables ordering.
            Dim sip = CInt(Sql("SELECT SATTEKFISSIPREFNO FROM SATTEKFIS WHERE SATTEKFISID=@p0", id))
            Assert.True(sip > 0, String.Join(" | ", Messages.Gecmis))
            Assert.Equal(sip.ToString, f.txtSipRefNo.Text)
            Assert.False(f.btnSiparis.Enabled)
            ' Each order line carries the request id in SIPHAREKINT1. The price 12.5 and quantity
            ' 4 give 50.
            Dim satir = satirlar.Select("SIPHAREKINT1=" & tal).Single
            Assert.Equal(12.5D, CDec(satir("SIPHARFIYAT")))
            Assert.Equal(4D, CDec(satir("SIPHARMIKTAR")))
            Dim har = Tablo("SELECT * FROM SIPHAR WHERE SIPHARREFNO=@p0", sip).Rows(0)
            Assert.Equal(tal, CInt(har("SIPHAREKINT1")))
            Assert.Equal(50D, CDec(har("SIPHARTUTAR")))

            ' An ordered quote is not ordered again.
            Messages.Gecmis.Clear()
            ' A second attempt on the ordered quote is refused with a message.
            f.btnSiparis.PerformClick()
            Assert.Contains("Siparişleştirilmiş Teklif Üzerinde Siparişleştirme İşlemi Yapılamaz ...", Messages.Gecmis)

            ' the linked order opens.
            Dim acilan As String = ""
            Diyalogda(Of ObredexOrderForms.FrmSiparis)(Sub(s)
                                                                acilan = s.txtcarkod.Text
                                                                s.Close()
                                                            End Sub)
            ' The order slip button opens the linked order, and the handler reads its supplier
            ' code before closing it.
            f.btnSiparisFisi.PerformClick()
            Assert.Equal(car, acilan)
        End Using
    End Sub

    <Fact>
    Public Sub SiparisKurallari_DovizliFiyatVeTakipNo()
        Dim tal = YeniTalep(4)
        Dim car = YeniCari()
        Dim id = YeniTeklif(car, 10D, tal)
        ' The line is set to USD at a rate of 30 with 3 supplied against the 4 requested.
        Sql("UPDATE SATTEKHAR SET SATTEKHARDOVKOD='USD', SATTEKHARDOVKUR=30, SATTEKHARTEDMIKTAR=3 WHERE SATTEKHARFISID=@p0", id)
        Using s As New ObredexOrderForms.FrmSiparis
            s.Yeni(1, True, id.ToString)
            ' SiparisOlustur fills the order form that Yeni prepared for this quote, using the
            ' listed requests.
            Call New SatinalmaSiparis().SiparisOlustur(id, New List(Of Integer) From {tal}, s)
            Dim r = CType(s.GridControl1.DataSource, DataTable).Select("SIPHAREKINT1=" & tal).Single
            ' The order price is the TL price: 10 USD x 30 = 300. The foreign price stays 10.
            Assert.Equal(300D, CDec(r("SIPHARFIYAT")))
            Assert.Equal(10D, CDec(r("SIPHARDOVFIYAT")))
            Assert.Equal(3D, CDec(r("SIPHARMIKTAR")))
            ' Fewer than requested: the tracking number gets a suffix.
            Dim takip = Sql("SELECT TALTAKIPNO FROM SATTALEP WHERE TALID=@p0", tal).ToString
            ' Because 3 is fewer than the 4 requested, the order line's tracking number is the
            ' request's number with "-1" added.
            Assert.Equal(takip & "-1", r("SIPHARTAKIPNO").ToString)
        End Using
        ' Orders go only to registered suppliers and priced quotes.
        Using f = EskiForm(id)
            ' The stored date 19000101 loads as no due date and 0 days.
            Assert.Null(f.txtVadeTAr.EditValue)
            Assert.Equal(0, CInt(f.txtVadeGun.EditValue))
            f.txtTedKodTip.Text = "Aday"
            f.btnSiparis.PerformClick()
            Assert.Contains("Tedarikçi Adayına Sipariş Oluşturulamaz ...", Messages.Gecmis)
        End Using
        ' A price type of -1 leaves the quote with no price type, so ordering is refused.
        Sql("UPDATE SATTEKFIS SET SATTEKFISFIYTIP=-1 WHERE SATTEKFISID=@p0", id)
        Using f = EskiForm(id)
            Messages.Gecmis.Clear()
            f.btnSiparis.PerformClick()
            Assert.Contains("Lütfen Fiyat Tipi Belirtiniz ...", Messages.Gecmis)
        End Using
        YetkiIle("YETKISIZ", Sub()
                                 Using f = EskiForm(id)
                                     f.btnSiparis.PerformClick()
                                 End Using
                             End Sub)
        ' None of these attempts produced an order, so the reference stays 0.
        Assert.Equal(0, CInt(Sql("SELECT SATTEKFISSIPREFNO FROM SATTEKFIS WHERE SATTEKFISID=@p0", id)))
    End Sub

    <Fact>
    Public Sub VadeGunTarihVeSatirlara()
        Dim tal = YeniTalep()
        Using f = YeniForm()
            TalepEkle(f, tal)
            ' Days and date follow each other from today: 30 days sets the date to today plus 30,
            ' and a date of today plus 10 sets 10 days.
            f.txtVadeGun.EditValue = 30
            Assert.Equal(Date.Today.AddDays(30), CDate(f.txtVadeTAr.EditValue).Date)
            f.txtVadeTAr.EditValue = Date.Today.AddDays(10)
            Assert.Equal(10, CInt(f.txtVadeGun.EditValue))
            Assert.True(f.Bekle)
            ' Button 1 of the date editor copies the header's due date and days onto the lines.
            f.txtVadeTAr.PerformClick(f.txtVadeTAr.Properties.Buttons(1))
            Assert.Equal(Date.Today.AddDays(10), CDate(f.SatTeklifBanded1.GetRowCellValue(0, "SATTEKHARVADETAR")))
            Assert.Equal(10, CInt(f.SatTeklifBanded1.GetRowCellValue(0, "SATTEKHARVADEGUN")))
        End Using
    End Sub

    <Fact>
    Public Sub Yeni_Kaldir_Sira_KapatirkenSorar()
        Dim t1 = YeniTalep()
        Dim t2 = YeniTalep()
        ' The form is not in a Using block because closing it through BarButtonItem3 is what
        ' disposes it, and that is asserted at the end.
        Dim f = YeniForm()
        TalepEkle(f, t1, t2)
        f.CariGetir(YeniCari(), "", "Cari")
        ' row down and up.
        f.SatTeklifBanded1.FocusedRowHandle = 0
        ' The down and up buttons move the focused request one row each way.
        f.btnAsagi.PerformClick()
        Assert.Equal(t1, CInt(f.SatTeklifBanded1.GetRowCellValue(1, "TALID")))
        f.btnYukari.PerformClick()
        Assert.Equal(t1, CInt(f.SatTeklifBanded1.GetRowCellValue(0, "TALID")))
        ' the focused request leaves the quote, and its amount the totals (4 x 10 + 4 x 20).
        f.SatTeklifBanded1.SetRowCellValue(0, "SATTEKHARFIYAT", 10D)
        f.SatTeklifBanded1.SetRowCellValue(1, "SATTEKHARFIYAT", 20D)
        ' 4 x 10 + 4 x 20 gives 120.
        Assert.Equal(120D, CDec(f.txtTopToplam.EditValue))
        ' The focused row 0 holds t1, so removing it leaves t2 and a total of 4 x 20 = 80.
        f.btnSatirKaldir.PerformClick()
        Assert.Equal(1, f.SatTeklifBanded1.DataRowCount)
        Assert.Equal(t2, CInt(f.SatTeklifBanded1.GetRowCellValue(0, "TALID")))
        Assert.Equal(80D, CDec(f.txtTopToplam.EditValue))
        ' a new quote after confirming the unsaved changes clears the header.
        Assert.True(f.Bekle)
        ' With Cevap at OK, the question about unsaved changes is confirmed and the new quote
        ' starts. The supplier type resets to Cari.
        f.BarButtonItem4.PerformClick()
        Assert.Equal("", f.txtTedKod.Text)
        Assert.Equal("Cari", f.txtTedKodTip.Text)
        Assert.False(f.Bekle)
        ' Closing with unsaved changes asks; Cancel keeps the form.
        f.txtTedKod.Text = "X"
        Messages.Cevap = DialogResult.Cancel
        Try
            ' BarButtonItem3 closes the form. A Cancel answer keeps the form open, and OK lets it
            ' close and dispose.
            f.BarButtonItem3.PerformClick()
            Assert.False(f.IsDisposed)
        Finally
            Messages.Cevap = DialogResult.OK
        End Try
        f.BarButtonItem3.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub FiyatYapistir_OzelKod()
        Dim t1 = YeniTalep()
        Dim t2 = YeniTalep()
        Using f = YeniForm()
            TalepEkle(f, t1, t2)
            f.SatTeklifBanded1.FocusedColumn = f.colFiy2
            ' Pasting fills the focused price column from the first row down, one clipboard line
            ' per row, so 12 and 7 go into rows 0 and 1.
            Clipboard.SetText("12" & vbCrLf & "7" & vbCrLf)
            f.btnYapistir.PerformClick()
            Assert.Equal(12D, CDec(f.SatTeklifBanded1.GetRowCellValue(0, "SATTEKHARFIYAT2")))
            Assert.Equal(7D, CDec(f.SatTeklifBanded1.GetRowCellValue(1, "SATTEKHARFIYAT2")))
            ' A column that is not a price column refuses the paste with a message.
            f.SatTeklifBanded1.FocusedColumn = f.BandedGridColumn10
            f.btnYapistir.PerformClick()
            Assert.Contains("Lütfen Fiyat Sahası Seçiniz ...", Messages.Gecmis)
            ' the special-code pick list writes the picked code.
            Diyalogda(Of ObredexForms.FrmListOzkod)(Sub(l)
                                                             ' The code is picked with spaces around it and
                                                             ' written trimmed.
                                                             l.Result.Add(New ObredexForms.FrmListOzkod.OzkodModel With {.OzKod = " OZ1 "})
                                                             l.DialogResult = DialogResult.OK
                                                         End Sub)
            f.txtOzkod2.PerformClick(f.txtOzkod2.Properties.Buttons(0))
            Assert.Equal("OZ1", f.txtOzkod2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub YazdirKartlarBelgelerDisaVer()
        Dim tal = YeniTalep()
        Dim car = YeniCari()
        Dim id = YeniTeklif(car, 5D, tal)
        ' The folder is the purchase path plus the request number. The one file put in it becomes
        ' the one document shown for the focused line.
        Dim klasor = Islemler.Path.SatinalmaPath & Sql("SELECT TALNO FROM SATTALEP WHERE TALID=@p0", tal).ToString
        IO.Directory.CreateDirectory(klasor)
        IO.File.WriteAllText(IO.Path.Combine(klasor, "teklif.txt"), "x")
        ' Line price 2 is set to 7 and the line's price type to 2, so printing should use 7 rather
        ' than the header's first price.
        Sql("UPDATE SATTEKHAR SET SATTEKHARFIYAT2=7, SATTEKHARFIYTIP=2 WHERE SATTEKHARFISID=@p0", id)
        Using f = EskiForm(id)
            f.btnPrint.PerformClick()
            ' The quote form prints each line's price of its price type (7 of type 2, not the first price 5).
            Dim dizayn = Application.OpenForms.OfType(Of ObredexForms.FrmListDizaynTip).Single
            Dim gizli = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            ' The private Belge(0) and its _Satirlar field are read, and column 5 of the single
            ' row holds the printed price formatted as N2.
            Dim belge = dizayn.GetType.GetMethod("Belge", gizli).Invoke(dizayn, {0})
            Dim satirlar = CType(belge.GetType.GetField("_Satirlar", gizli).GetValue(belge), List(Of String()))
            Assert.Equal(7D.ToString("N2"), satirlar.Single()(5))
            Assert.Equal(1, AcikKapat(Of ObredexForms.FrmListDizaynTip)())
            ' Each of these buttons opens exactly one non-modal form of the given type. The form
            ' is closed before the next button is clicked.
            f.btnSeciliTedarikci.PerformClick()
            Assert.Equal(1, AcikKapat(Of ObredexCariForms.FrmCariKart)())
            f.SatTeklifBanded1.FocusedRowHandle = 0
            f.btnSeciliTalepBilgi.PerformClick()
            Assert.Equal(1, AcikKapat(Of FrmSatTalepGiris)())
            f.btnUrunDetay.PerformClick()
            Assert.Equal(1, AcikKapat(Of ObredexStokForms.FrmDetayStk)())
            ' the focused line shows its request's documents.
            Assert.Equal(1, CType(f.UserDocument1.GridControl1.DataSource, DataTable).Rows.Count)
            ' export.
            Dim disa = False
            Diyalogda(Of ObredexForms.FrmExport)(Sub(x)
                                                          disa = True
                                                          x.Close()
                                                      End Sub)
            f.btnDisaVer.PerformClick()
            Assert.True(disa)
            ' The activity of the quote, and a new supplier card.
            Dim aktivite = 0
            ' The activity form and the new supplier card both open as dialogs. Each handler adds
            ' one, so a total of 2 shows both opened.
            Diyalogda(Of ObredexCrmForms.FrmAktivite)(Sub(x)
                                                               aktivite += 1
                                                               x.Close()
                                                           End Sub)
            f.btnAktivite.PerformClick()
            Diyalogda(Of ObredexCariForms.FrmCariKart)(Sub(x)
                                                                aktivite += 1
                                                                x.Close()
                                                            End Sub)
            f.btnYeniTedarikciAdayi.PerformClick()
            Assert.Equal(2, aktivite)
        End Using
    End Sub

    <Fact>
    Public Sub GenelMuhasebeNetsisKarti()
        Baslat()
        Dim kod = YeniKod("NTS")
        Sql("INSERT INTO TBLCASABIT (CARI_KOD,CARI_ISIM,VERGI_DAIRESI,VERGI_NUMARASI) VALUES (@p0,@p1,'Ulus','987')", kod, "Netsis " & kod)
        Dim eski = Islemler.Uygulama
        ' The mode is switched to GenelMuhasebe, which makes supplier codes come from TBLCASABIT.
        ' The previous mode is restored in Finally.
        Islemler.Uygulama = Obredex.Enums.Uygulama.GenelMuhasebe
        Try
            Using f = YeniForm()
                TalepEkle(f, YeniTalep())
                f.txtTedKod.Text = kod
                Tus(f.txtTedKod)
                Assert.Equal("Netsis " & kod, f.txtTedUnvan.Text)
                ' The tax number from VERGI_NUMARASI is shown in the account-number box.
                Assert.Equal("987", f.txtVerHesNo.Text)
                Assert.Equal("Cari", f.txtTedKodTip.Text)
                ' Saving checks the supplier in the same table.
                Assert.True(Kaydet(f) > 0, String.Join(" | ", Messages.Gecmis))
                ' With no single match, Enter opens the list of the same table.
                Dim kod2 = YeniKod("NTS")
                Sql("INSERT INTO TBLCASABIT (CARI_KOD,CARI_ISIM) VALUES (@p0,@p1)", kod2, "Netsis " & kod2)
                ' The Secimde scope picks kod2 in the list that opens during the key press, and it
                ' ends once the key press is handled.
                Using Secimde(Of Form)(kod2)
                    f.txtTedKod.Text = "YOK" & kod
                    Tus(f.txtTedKod)
                End Using
                Assert.Equal("Netsis " & kod2, f.txtTedUnvan.Text)
            End Using
        Finally
            Islemler.Uygulama = eski
        End Try
    End Sub

End Class
