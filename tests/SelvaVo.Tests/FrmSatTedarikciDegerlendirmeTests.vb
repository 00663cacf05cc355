Imports System.Reflection
Imports ObredexCommon
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Enums
Imports SelvaVo

' Supplier evaluation (FrmSatTedarikciDegerlendirme).
Public Class FrmSatTedarikciDegerlendirmeTests

    ''' <summary>A supplier and an active template: Kalite 60 (critical), Termin 40 (maximum 10), and an inactive criterion.</summary>
    Friend Shared Function Hazirla(ByRef carKod As String) As Integer
        ' Each call makes a fresh supplier code, so tests sharing the database do not collide. The
        ' title is "Tedarikçi " plus the code, and the form is expected to show it later.
        carKod = YeniKod("TED")
        Sql("INSERT INTO CARKART(CARKOD,CARUNVAN) VALUES(@p0,@p1)", carKod, "Tedarikçi " & carKod)
        Dim sabKod = YeniKod("SAB")
        ' The template is inserted as active, and the batch ends with SELECT SCOPE_IDENTITY(), so
        ' the returned scalar is the new template id, converted with CInt.
        Dim id = CInt(Sql("INSERT INTO SATDEGSABLON(SATSABKOD,SATSABADI,SATSABAKTIF) VALUES(@p0,@p1,1); SELECT SCOPE_IDENTITY()", sabKod, "Şablon " & sabKod))
        ' The template gets three criteria: Kalite at weight 60 out of 100 and critical, Termin at
        ' weight 40 out of 10, and a third with SATKRITAKTIF 0 that the form must leave out. A
        ' row's weighted score is its score over the maximum times the weight, e.g. Termin 8 of 10
        ' gives 8 / 10 x 40 = 32.
        Sql("INSERT INTO SATDEGKRITER(SATKRITSABID,SATKRITSIRA,SATKRITKOD,SATKRITADI,SATKRITACIKLAMA,SATKRITAGIRLIK,SATKRITMAXPUAN,SATKRITKRITIK,SATKRITAKTIF) VALUES" &
            "(@p0,1,'K1','Kalite','Kalite açıklaması',60,100,1,1),(@p0,2,'K2','Termin','',40,10,0,1),(@p0,3,'K3','Pasif','',50,100,0,0)", id)
        Return id
    End Function

    ''' <summary>
    ''' The score is set through the grid view, as the user's typing would be, and that change is
    ''' what refreshes the total, band, sufficiency and risk asserted after each call.
    ''' </summary>
    Private Shared Sub Puan(f As FrmSatTedarikciDegerlendirme, satir As Integer, deger As Decimal)
        f.GridViewPuan.SetRowCellValue(satir, "SATDEGHARPUAN", deger)
    End Sub

    <Fact>
    Public Sub YeniPuanlaKaydetYukleSil()
        Baslat()
        Dim car As String = Nothing
        Dim sab = Hazirla(car)
        Dim id As Integer
        Using f As New FrmSatTedarikciDegerlendirme
            f.Show()
            ' a new rating
            Assert.Equal("Taslak", f.cmbDurum.Text)
            ' A new slip takes the signed-in user as its responsible person and today as its date.
            Assert.Equal(Islemler.KulKod, f.txtSorumlu.EditValue)
            Assert.Equal(Date.Today, CDate(f.dtTarih.EditValue))

            ' YeniCari sets the supplier code directly, without the lookup list, and the title is
            ' filled from the CARKART row.
            f.YeniCari(car)
            Assert.Equal("Tedarikçi " & car, f.txtUnvan.Text)

            ' the template's active criteria at zero scores
            f.cmbSablon.EditValue = sab
            ' Only the two active criteria become rows; the inactive third is dropped.
            Assert.Equal(2, f.GridViewPuan.RowCount)
            Assert.Equal("Termin", f.GridViewPuan.GetRowCellValue(1, "SATDEGHARKRITADI"))

            ' 80 of 100 at 60 and 8 of 10 at 40: 48 + 32 = 80
            Puan(f, 0, 80)
            Puan(f, 1, 8)
            Assert.Equal(80D, f.calcToplam.Value)
            ' 80 falls in the 70 to 89 band; with the critical Kalite row at 80 and no
            ' nonconformity, sufficiency is Yeterli and risk Orta.
            Assert.Equal("70-89 Yeterli", f.txtPuanSonuc.Text)
            Assert.Equal("Yeterli", f.txtYeterlilik.Text)
            ' The band's colour is what the read-only boxes show.
            Assert.Equal(Drawing.Color.FromArgb(226, 242, 255).ToArgb, f.txtPuanSonuc.Controls(0).BackColor.ToArgb)
            Assert.Equal("Orta", f.cmbRisk.Text)
            Assert.Equal(32D, CDec(f.GridViewPuan.GetRowCellValue(1, "SATDEGHARAGIRLIKPUAN")))

            ' save
            f.cmbDurum.Text = "Kaliteye Yönlendirildi"
            f.txtAciklama.Text = "ilk"
            f.btnKaydet.PerformClick()
            ' The new id is read back from the form, and the header row is then checked against
            ' what was entered and computed.
            id = CInt(f.txtId.Text)
            Dim b = Tablo("SELECT * FROM SATDEGFIS WHERE SATDEGFISID=@p0", id).Rows(0)
            Assert.Equal(car, b("SATDEGFISCARKOD"))
            Assert.Equal(sab, CInt(b("SATDEGFISSABID")))
            ' The header stores the template's name as well as its id.
            Assert.StartsWith("Şablon ", CStr(b("SATDEGFISSABADI")))
            Assert.Equal(80D, CDec(b("SATDEGFISTOPLAMPUAN")))
            Assert.Equal("Orta", b("SATDEGFISRISK"))
            Assert.True(CBool(b("SATDEGFISKALITEYONLENDIR")))
            Assert.Equal(Islemler.KulKod, b("SATDEGFISSORUMLU"))
            Dim h = Tablo("SELECT SATDEGHARKRITADI,SATDEGHARPUAN,SATDEGHARAGIRLIKPUAN FROM SATDEGHAR WHERE SATDEGHARFISID=@p0 ORDER BY SATDEGHARID", id)
            Assert.Equal(2, h.Rows.Count)
            ' Lines keep their weighted scores; 48 is 80 of 100 at weight 60.
            Assert.Equal(48D, CDec(h.Rows(0)("SATDEGHARAGIRLIKPUAN")))

            ' a second save updates the same record and replaces its lines
            Puan(f, 0, 95)
            Puan(f, 1, 10)
            f.btnKaydet.PerformClick()
            ' The id is unchanged and the line count stays at two, so the save updated the header
            ' and replaced its lines instead of adding new ones.
            Assert.Equal(id.ToString, f.txtId.Text)
            Assert.Equal(97D, CDec(Sql("SELECT SATDEGFISTOPLAMPUAN FROM SATDEGFIS WHERE SATDEGFISID=@p0", id)))
            Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM SATDEGHAR WHERE SATDEGHARFISID=@p0", id)))
        End Using

        ' load it into another form
        Using f As New FrmSatTedarikciDegerlendirme
            f.Show()
            ' A fresh form loading by id rebuilds the supplier, template, lines with their
            ' criterion descriptions, total, band and status from the database alone.
            f.Yukle(id)
            Assert.Equal(id.ToString, f.txtId.Text)
            Assert.Equal(car, f.secCari.Text)
            Assert.Equal(sab, CInt(f.cmbSablon.EditValue))
            Assert.Equal(2, f.GridViewPuan.RowCount)
            Assert.Equal("Kalite açıklaması", f.GridViewPuan.GetRowCellValue(0, "SATDEGHARKRITACIKLAMA"))
            Assert.Equal(97D, f.calcToplam.Value)
            ' 97 lands in the 90 to 100 band.
            Assert.Equal("90-100 Çok İyi", f.txtPuanSonuc.Text)
            Assert.Equal("Kaliteye Yönlendirildi", f.cmbDurum.Text)

            ' delete
            f.btnSil.PerformClick()
            ' Deleting removes the header and its lines, then clears the form.
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SATDEGFIS WHERE SATDEGFISID=@p0", id)))
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SATDEGHAR WHERE SATDEGHARFISID=@p0", id)))
            Assert.Equal("", f.txtId.Text)
            Assert.Equal(0, f.GridViewPuan.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub KritikSatirVeUygunsuzlukYetersizSayilir_BantSiniri()
        Baslat()
        Dim car As String = Nothing
        Dim sab = Hazirla(car)
        Using f As New FrmSatTedarikciDegerlendirme
            f.Show()
            f.cmbSablon.EditValue = sab
            ' the critical row scored 75 forces Yetersiz and Kritik although the total is 85
            Puan(f, 0, 75)
            Puan(f, 1, 10)
            ' 75 of 100 at 60 is 45, plus 40 for full Termin, giving 85.
            Assert.Equal(85D, f.calcToplam.Value)
            Assert.Equal("70-89 Yeterli", f.txtPuanSonuc.Text)
            Assert.Equal("Yetersiz", f.txtYeterlilik.Text)
            ' The band still follows the total, but the critical Kalite row at 75 overrides
            ' sufficiency and risk.
            Assert.Equal("Kritik", f.cmbRisk.Text)
            ' 76 clears it: 45.6 + 40 = 85.6, risk Düşük from 85
            Puan(f, 0, 76)
            ' At 76 the critical row no longer forces failure, and the risk goes back to the one
            ' the total gives: Düşük for 85.6.
            Assert.Equal(85.6D, f.calcToplam.Value)
            Assert.Equal("Yeterli", f.txtYeterlilik.Text)
            Assert.Equal("Düşük", f.cmbRisk.Text)
            ' a nonconformity on any row forces Yetersiz
            f.GridViewPuan.SetRowCellValue(1, "SATDEGHARUYGUNSUZ", True)
            Assert.Equal("Yetersiz", f.txtYeterlilik.Text)
            Assert.Equal("Kritik", f.cmbRisk.Text)
            ' The flag is cleared again so the next cases are judged on scores alone.
            f.GridViewPuan.SetRowCellValue(1, "SATDEGHARUYGUNSUZ", False)
            ' 50 to 69: Şartlı, risk Yüksek
            Puan(f, 0, 100)
            Puan(f, 1, 0)
            ' 100 of 100 at 60 plus 0 of 10 at 40 gives 60, which is inside 50 to 69.
            Assert.Equal("50-69 Zorunlu", f.txtPuanSonuc.Text)
            Assert.Equal("Şartlı", f.txtYeterlilik.Text)
            Assert.Equal("Yüksek", f.cmbRisk.Text)
            ' a critical row is judged on its own scale: 10 of 10 is full marks
            f.GridViewPuan.SetRowCellValue(1, "SATDEGHARKRITIK", True)
            Puan(f, 1, 10)
            Assert.Equal("Yeterli", f.txtYeterlilik.Text)
            Assert.Equal("Düşük", f.cmbRisk.Text)
            ' the read-only columns refuse the editor
            f.GridViewPuan.FocusedColumn = f.GridViewPuan.Columns.ColumnByFieldName("SATDEGHARAGIRLIK")
            Dim ce As New ComponentModel.CancelEventArgs
            ' The private handler is invoked by reflection with a fresh CancelEventArgs, and its
            ' Cancel flag shows the editor would be refused.
            f.GetType().GetMethod("GridViewPuan_ShowingEditor", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.GridViewPuan, ce})
            Assert.True(ce.Cancel)
        End Using
    End Sub

    <Fact>
    Public Sub ZorunlularVeIslemButunlugu_KapatmaSorusu()
        Baslat()
        Dim car As String = Nothing
        Dim sab = Hazirla(car)
        ' The form is not in a Using block because it gets closed during the test; Finally
        ' disposes it either way.
        Dim f As New FrmSatTedarikciDegerlendirme
        Try
            f.Show()
            ' With nothing filled in, saving reports the missing supplier first; once the supplier
            ' is set, it reports the missing template.
            f.btnKaydet.PerformClick()
            Assert.Contains(Messages.Gecmis, Function(m) m.Contains("tedarikçi seçiniz"))
            f.YeniCari(car)
            f.btnKaydet.PerformClick()
            Assert.Contains(Messages.Gecmis, Function(m) m.Contains("şablonu seçiniz"))

            ' a line that cannot be written rolls back the header
            f.cmbSablon.EditValue = sab
            Puan(f, 0, 90)
            ' A 250-character description makes this line impossible to write, and the header is
            ' written before the lines.
            f.GridViewPuan.SetRowCellValue(1, "SATDEGHARACIKLAMA", New String("x"c, 250))
            f.btnKaydet.PerformClick()
            ' The failure shows as a message starting "Hata:", the id stays empty and no header
            ' exists for the supplier, so the header insert was rolled back along with the line.
            Assert.Contains(Messages.Gecmis, Function(m) m.StartsWith("Hata:"))
            Assert.Equal("", f.txtId.Text)
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SATDEGFIS WHERE SATDEGFISCARKOD=@p0", car)))

            ' unsaved scores make closing ask; No keeps the form
            Messages.Cevap = DialogResult.Cancel
            f.btnKapat.PerformClick()
            Assert.True(f.Visible)
            ' so does an edit of the header alone
            f.btnYeni.PerformClick()
            f.txtAciklama.Text = "değişti"
            f.btnKapat.PerformClick()
            Assert.True(f.Visible)
            ' With OK as the answer, closing goes through and the form is hidden.
            Messages.Cevap = DialogResult.OK
            f.btnGenislik.PerformClick()
            f.btnKapat.PerformClick()
            Assert.False(f.Visible)
        Finally
            ' Cevap is shared state, so it is set back to OK even when an assertion fails, leaving
            ' later tests the default answer.
            Messages.Cevap = DialogResult.OK
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TedarikciUygulamayaGoreSecilir()
        Baslat()
        Dim kod = YeniKod("FON")
        ' One account is set up in TBLCASABIT and a different one as a CARKART card, so the source
        ' that was picked can be told apart by code and title.
        Sql("INSERT INTO TBLCASABIT(CARI_KOD,CARI_ISIM) VALUES(@p0,@p1)", kod, "Fon Tedarikçi")
        Dim car = YeniKod("TED")
        Sql("INSERT INTO CARKART(CARKOD,CARUNVAN) VALUES(@p0,@p1)", car, "Kart Tedarikçi")
        ' Islemler.Uygulama is shared, so the old value is kept and put back in Finally.
        Dim eski = Islemler.Uygulama
        Using f As New FrmSatTedarikciDegerlendirme
            f.Show()
            Try
                ' the other accounting system's accounts (TBLCASABIT) for FonNd
                Islemler.Uygulama = Uygulama.FonNd
                ' Secimde is bound to the list form this setting should open and to the code to
                ' pick there; pressing the editor's first button opens the list.
                Using Secimde(Of ObredexCariForms.FrmListNCarKart)(kod)
                    f.secCari.PerformClick(f.secCari.Properties.Buttons(0))
                End Using
                ' Code and title both come from TBLCASABIT.
                Assert.Equal(kod, f.secCari.Text)
                Assert.Equal("Fon Tedarikçi", f.txtUnvan.Text)
            Finally
                Islemler.Uygulama = eski
            End Try
            ' the customer cards (CARKART) otherwise
            Using Secimde(Of ObredexCariForms.FrmListCarKart)(car)
                f.secCari.PerformClick(f.secCari.Properties.Buttons(0))
            End Using
            Assert.Equal(car, f.secCari.Text)
            Assert.Equal("Kart Tedarikçi", f.txtUnvan.Text)
            ' another code drops that title, so it is not saved with the new code
            f.secCari.Text = kod
            Assert.Equal("", f.txtUnvan.Text)
            ' leaving a typed code looks it up while the title is empty; the FonNd code is no card here
            f.btnYeni.PerformClick()
            f.secCari.Text = kod
            ' The private Leave handler is invoked by reflection. With the title empty it looks
            ' the typed code up in CARKART, where the FonNd code is missing, so the title stays
            ' empty and a not-found message is shown.
            f.GetType().GetMethod("secCari_Leave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.secCari, EventArgs.Empty})
            Assert.Equal("", f.txtUnvan.Text)
            Assert.Contains(Messages.Gecmis, Function(m) m.Contains("cari kartta bulunamadı"))
        End Using
    End Sub

End Class
