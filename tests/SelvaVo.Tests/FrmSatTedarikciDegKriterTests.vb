Imports System.Reflection
Imports ObredexCommon.Obredex.Editors
Imports SelvaVo

' Supplier evaluation criteria templates (FrmSatTedarikciDegKriter).
Public Class FrmSatTedarikciDegKriterTests

    ''' <summary>
    ''' Writes a name and a weight into one criterion row by its grid handle; the weights of named
    ''' rows must add up to 100 for a save.
    ''' </summary>
    Private Shared Sub Kriter(f As FrmSatTedarikciDegKriter, satir As Integer, adi As String, agirlik As Decimal)
        f.GridViewKriter.SetRowCellValue(satir, "SATKRITADI", adi)
        f.GridViewKriter.SetRowCellValue(satir, "SATKRITAGIRLIK", agirlik)
    End Sub

    ''' <summary>
    ''' Counts template headers with this code, showing whether a save or a delete reached the
    ''' table.
    ''' </summary>
    Private Shared Function SablonSay(kod As String) As Integer
        Return CInt(Sql("SELECT COUNT(*) FROM SATDEGSABLON WHERE SATSABKOD=@p0", kod))
    End Function

    <Fact>
    Public Sub KaydetListeleYukleSil()
        Baslat()
        Dim kod = YeniKod("SAB")
        Using f As New FrmSatTedarikciDegKriter
            ' Shown so the form's load runs and fills the grids.
            f.Show()
            ' an empty template with ten placeholder rows
            Assert.Equal(10, f.GridViewKriter.RowCount)
            ' Each new row starts with the score type "0-100".
            Assert.Equal("0-100", f.GridViewKriter.GetRowCellValue(0, "SATKRITPUANTIP"))

            f.txtSabKod.Text = kod
            f.txtSabAdi.Text = "Şablon " & kod
            Kriter(f, 0, "Kalite", 60)
            Kriter(f, 1, "Termin", 40)
            f.GridViewKriter.SetRowCellValue(1, "SATKRITKRITIK", True)
            f.btnKaydet.PerformClick()

            ' After a save, txtId holds the new header id, which links the criteria rows through
            ' SATKRITSABID.
            Dim id = CInt(f.txtId.Text)
            ' Sorted by SATKRITSIRA so rows 0 and 1 match the grid order Kalite, Termin; only the
            ' two named rows out of the ten are written.
            Dim k = Tablo("SELECT SATKRITADI,SATKRITAGIRLIK,SATKRITKRITIK,SATKRITMAXPUAN FROM SATDEGKRITER WHERE SATKRITSABID=@p0 ORDER BY SATKRITSIRA", id)
            Assert.Equal(2, k.Rows.Count)
            Assert.Equal("Kalite", k.Rows(0)("SATKRITADI"))
            Assert.Equal(40D, CDec(k.Rows(1)("SATKRITAGIRLIK")))
            Assert.True(CBool(k.Rows(1)("SATKRITKRITIK")))
            ' The maximum score was never set, so the saved value 100 comes from the row default.
            Assert.Equal(100D, CDec(k.Rows(0)("SATKRITMAXPUAN")))
            Assert.Contains(Messages.Gecmis, Function(m) m.Contains("Kayıt Başarıyla"))

            ' the list shows the new template
            Dim h = Enumerable.Range(0, f.GridViewSablon.RowCount).First(Function(i) CStr(f.GridViewSablon.GetRowCellValue(i, "SATSABKOD")) = kod)

            ' a double-click on the list loads it back
            f.btnYeni.PerformClick()
            ' btnYeni clears the form, so the load below starts from empty fields.
            Assert.Equal("", f.txtId.Text)
            f.GridViewSablon.FocusedRowHandle = h
            ' The double-click handler is private, so it is called through reflection with the
            ' template view as sender.
            f.GetType().GetMethod("GridViewSablon_DoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.GridViewSablon, EventArgs.Empty})
            Assert.Equal(id.ToString, f.txtId.Text)
            Assert.Equal("Şablon " & kod, f.txtSabAdi.Text)
            ' Only the two saved criteria come back, not the ten placeholder rows.
            Assert.Equal(2, f.GridViewKriter.RowCount)

            ' saved again: an update of the same header, criteria replaced
            f.GridViewKriter.SetRowCellValue(0, "SATKRITAGIRLIK", 70D)
            f.GridViewKriter.SetRowCellValue(1, "SATKRITAGIRLIK", 30D)
            f.btnKaydet.PerformClick()
            ' Still one header for this code, so the second save did not add a new one.
            Assert.Equal(1, SablonSay(kod))
            Assert.Equal(70D, CDec(Sql("SELECT SATKRITAGIRLIK FROM SATDEGKRITER WHERE SATKRITSABID=@p0 AND SATKRITADI='Kalite'", id)))

            ' delete removes header and criteria
            f.btnSil.PerformClick()
            ' Both the header and its criteria are gone, and txtId is cleared.
            Assert.Equal(0, SablonSay(kod))
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM SATDEGKRITER WHERE SATKRITSABID=@p0", id)))
            Assert.Equal("", f.txtId.Text)
        End Using
    End Sub

    <Fact>
    Public Sub KodAdVeAgirlikToplamiZorunlu_AyniKodReddedilir()
        Baslat()
        Dim kod = YeniKod("SAB")
        Using f As New FrmSatTedarikciDegKriter
            f.Show()
            ' A full weight of 100 but no code or name: the save is refused for the missing
            ' fields.
            Kriter(f, 0, "Kalite", 100)
            f.btnKaydet.PerformClick()
            Assert.Contains(Messages.Gecmis, Function(m) m.Contains("kod ve şablon adını"))

            f.txtSabKod.Text = kod
            f.txtSabAdi.Text = "Toplam"
            Kriter(f, 0, "Kalite", 60)
            Kriter(f, 1, "Termin", 30)
            ' a weight without a criterion name is not counted
            f.GridViewKriter.SetRowCellValue(2, "SATKRITAGIRLIK", 10D)
            f.btnKaydet.PerformClick()
            Assert.Contains(Messages.Gecmis, Function(m) m.Contains("Kriter ağırlık toplamı 100 olmalıdır"))
            Assert.Equal(0, SablonSay(kod))

            ' the answer No to the question saves nothing
            Kriter(f, 1, "Termin", 40)
            Messages.Cevap = DialogResult.Cancel
            f.btnKaydet.PerformClick()
            ' Set back to OK so the next save is answered yes.
            Messages.Cevap = DialogResult.OK
            Assert.Equal(0, SablonSay(kod))

            ' Same data, answered OK, so the header is written.
            f.btnKaydet.PerformClick()
            Assert.Equal(1, SablonSay(kod))
        End Using
        ' another template with the same code is refused
        Using f As New FrmSatTedarikciDegKriter
            f.Show()
            f.txtSabKod.Text = kod
            f.txtSabAdi.Text = "İkinci"
            Kriter(f, 0, "Kalite", 100)
            f.btnKaydet.PerformClick()
            ' A second form with an existing code is refused, leaving one header and an empty
            ' txtId.
            Assert.Contains(Messages.Gecmis, Function(m) m.Contains("daha önce kullanılmış"))
            Assert.Equal(1, SablonSay(kod))
            Assert.Equal("", f.txtId.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BirKriterYazilamazsaBaslikDaGeriAlinir()
        Baslat()
        Dim kod = YeniKod("SAB")
        Using f As New FrmSatTedarikciDegKriter
            f.Show()
            f.txtSabKod.Text = kod
            f.txtSabAdi.Text = "İşlem"
            Kriter(f, 0, "Kalite", 50)
            Kriter(f, 1, "Termin", 50)
            ' A 60-character code on row 1 makes writing that criterion fail; the check below
            ' shows the header written before it is not left behind.
            f.GridViewKriter.SetRowCellValue(1, "SATKRITKOD", New String("X"c, 60))
            f.btnKaydet.PerformClick()
            Assert.Contains(Messages.Gecmis, Function(m) m.StartsWith("Hata:"))
            Assert.Equal(0, SablonSay(kod))
            Assert.Equal("", f.txtId.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SatirEkleSilVeKapatmaSorusu()
        Baslat()
        Dim kod = YeniKod("SAB")
        ' Not a Using block, because the Finally must also reset Messages.Cevap before disposing.
        Dim f As New FrmSatTedarikciDegKriter
        Try
            f.Show()
            f.btnSatirEkle.PerformClick()
            ' One row is added after the ten placeholders, at handle 10, and gets the focus.
            Assert.Equal(11, f.GridViewKriter.RowCount)
            Assert.Equal(10, f.GridViewKriter.FocusedRowHandle)
            Assert.True(CBool(f.GridViewKriter.GetRowCellValue(10, "SATKRITAKTIF")))
            Assert.Equal(100D, CDec(f.GridViewKriter.GetRowCellValue(10, "SATKRITMAXPUAN")))

            ' a named row that is deleted is left out of the total and the save
            f.txtSabKod.Text = kod
            f.txtSabAdi.Text = "Satır"
            Kriter(f, 0, "Kalite", 100)
            ' Weights 100 + 25 would make 125; deleting row 10 brings the grid back to 10 rows and
            ' the total to 100.
            Kriter(f, 10, "Silinen", 25)
            f.GridViewKriter.FocusedRowHandle = 10
            f.btnSatirSil.PerformClick()
            Assert.Equal(10, f.GridViewKriter.RowCount)
            f.btnGenislik.PerformClick()
            f.btnKaydet.PerformClick()
            Dim id = CInt(f.txtId.Text)
            ' Only the Kalite criterion was written; the deleted row is left out.
            Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM SATDEGKRITER WHERE SATKRITSABID=@p0", id)))

            ' after a cell edit, closing asks; No keeps the form open
            f.GridViewKriter.SetRowCellValue(0, "SATKRITACIKLAMA", "değişti")
            Messages.Cevap = DialogResult.Cancel
            f.btnKapat.PerformClick()
            Assert.False(f.IsDisposed)
            Assert.True(f.Visible)
            Assert.Contains(Messages.Gecmis, Function(m) m.Contains("kayıt edilmemiş"))
            Messages.Cevap = DialogResult.OK
            ' With OK the form closes and is hidden.
            f.btnKapat.PerformClick()
            Assert.False(f.Visible)
        Finally
            ' Reset even on failure so later tests get OK answers.
            Messages.Cevap = DialogResult.OK
            f.Dispose()
        End Try
    End Sub

End Class
