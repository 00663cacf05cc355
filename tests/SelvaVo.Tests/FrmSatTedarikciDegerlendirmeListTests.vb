Imports System.Drawing
Imports System.Reflection
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports SelvaVo

' The list of supplier evaluations (FrmSatTedarikciDegerlendirmeList).
Public Class FrmSatTedarikciDegerlendirmeListTests

    ''' <summary>
    ''' Inserts an evaluation header with fixed texts and returns its id from SCOPE_IDENTITY; the
    ''' score is an Object, so a decimal goes as a parameter as it is, and kalite sets the
    ''' quality-routing flag.
    ''' </summary>
    Private Shared Function Fis(car As String, puan As Object, kalite As Integer) As Integer
        Return CInt(Sql("INSERT INTO SATDEGFIS(SATDEGFISTAR,SATDEGFISCARKOD,SATDEGFISCARUNVAN,SATDEGFISTOPLAMPUAN,SATDEGFISYETERLILIK,SATDEGFISRISK,SATDEGFISKALITEYONLENDIR,SATDEGFISDURUM,SATDEGFISSORUMLU) " &
                        "VALUES(GETDATE(),@p0,'Liste',@p1,'Yetersiz','Kritik',@p2,'Kaliteye Yönlendirildi','ADMIN'); SELECT SCOPE_IDENTITY()", car, puan, kalite))
    End Function

    ''' <summary>
    ''' Returns the grid handle of the record with this id, or -1 if the grid has not loaded it.
    ''' </summary>
    Private Shared Function Satir(f As FrmSatTedarikciDegerlendirmeList, id As Integer) As Integer
        For h = 0 To f.GridViewListe.RowCount - 1
            If CInt(f.GridViewListe.GetRowCellValue(h, "SATDEGFISID")) = id Then Return h
        Next
        Return -1
    End Function

    <Fact>
    Public Sub ListeleYenileAc()
        Baslat()
        Dim car = YeniKod("TED")
        Dim id = Fis(car, 45.5D, 1)
        Using f As New FrmSatTedarikciDegerlendirmeList
            f.Show()
            Dim h = Satir(f, id)
            Assert.True(h >= 0)
            ' A score of 45.5 falls in the band "0-49", flag 1 shows "Evet", and the responsible
            ' user ADMIN is displayed as "Yönetici".
            Assert.Equal("0-49", f.GridViewListe.GetRowCellValue(h, "PUANARALIK"))
            Assert.Equal("Evet", f.GridViewListe.GetRowCellValue(h, "KALITEYON"))
            Assert.Equal("Yönetici", f.GridViewListe.GetRowCellDisplayText(h, f.colSatSorumlu))

            ' a record made since shows after refresh, with its band
            Dim id2 = Fis(car, 70D, 0)
            ' The grid does not pick up new records by itself, so the record is missing until
            ' Yenile.
            Assert.Equal(-1, Satir(f, id2))
            f.btnYenile.PerformClick()
            ' A score of 70 gives the band "70-89", and flag 0 shows "Hayır".
            Assert.Equal("70-89", f.GridViewListe.GetRowCellValue(Satir(f, id2), "PUANARALIK"))
            Assert.Equal("Hayır", f.GridViewListe.GetRowCellValue(Satir(f, id2), "KALITEYON"))

            ' the focused record opens in the evaluation form
            f.GridViewListe.FocusedRowHandle = Satir(f, id)
            f.btnAc.PerformClick()
            ' The opened form is taken as the last FrmSatTedarikciDegerlendirme in
            ' Application.OpenForms.
            Dim acilan = Application.OpenForms.OfType(Of FrmSatTedarikciDegerlendirme).Last()
            Try
                Assert.Equal(id.ToString, acilan.txtId.Text)
                Assert.Equal(car, acilan.secCari.Text)
            Finally
                acilan.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub YeniRenklerKapat()
        Baslat()
        Dim car = YeniKod("TED")
        Dim id = Fis(car, 49.99D, 0)
        Using f As New FrmSatTedarikciDegerlendirmeList
            f.Show()
            ' an empty evaluation form
            Dim once = Application.OpenForms.OfType(Of FrmSatTedarikciDegerlendirme).Count()
            f.btnYeni.PerformClick()
            Dim yeni = Application.OpenForms.OfType(Of FrmSatTedarikciDegerlendirme).Last()
            Try
                Assert.Equal(once + 1, Application.OpenForms.OfType(Of FrmSatTedarikciDegerlendirme).Count())
                Assert.Equal("", yeni.txtId.Text)
            Finally
                yeni.Dispose()
            End Try

            ' the score band colours, the verdict, risk and quality colours
            Dim h = Satir(f, id)
            ' Builds the style event for row h and the column of the given field, calls the
            ' private RowCellStyle handler through reflection, and returns the back colour the
            ' handler set.
            Dim renk = Function(alan As String) As Color
                           Dim a As New AppearanceObject
                           Dim e As New RowCellStyleEventArgs(h, f.GridViewListe.Columns.ColumnByFieldName(alan), Nothing, a)
                           f.GetType().GetMethod("GridViewListe_RowCellStyle", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.GridViewListe, e})
                           Return a.BackColor
                       End Function
            ' 49.99 is below 50, so the score, band and verdict cells share the colour (255, 230,
            ' 230).
            Assert.Equal(Color.FromArgb(255, 230, 230), renk("SATDEGFISTOPLAMPUAN"))
            Assert.Equal(Color.FromArgb(255, 230, 230), renk("PUANARALIK"))
            Assert.Equal(Color.FromArgb(255, 230, 230), renk("YETERLILIK"))
            Assert.Equal(Color.FromArgb(255, 220, 220), renk("SATDEGFISRISK"))
            Assert.Equal(Color.FromArgb(226, 242, 255), renk("SATDEGFISDURUM"))
            Sql("UPDATE SATDEGFIS SET SATDEGFISTOPLAMPUAN=90 WHERE SATDEGFISID=@p0", id)
            f.btnYenile.PerformClick()
            ' The handle is looked up again after the refresh, because the reload can put the row
            ' at a different handle.
            h = Satir(f, id)
            ' After the score is raised to 90, the score cell gets (225, 245, 225) instead.
            Assert.Equal(Color.FromArgb(225, 245, 225), renk("SATDEGFISTOPLAMPUAN"))

            ' close
            f.btnKapat.PerformClick()
            Assert.False(f.Visible)
        End Using
    End Sub

End Class
