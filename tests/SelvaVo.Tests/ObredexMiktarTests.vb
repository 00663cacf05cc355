Imports System.Drawing
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports ObredexCommon.Obredex.Editors
Imports SelvaVo.Compoments.Edit

' The quantity editor helper (Compoments/Edit/obredexMiktar).
Public Class ObredexMiktarTests

    <Fact>
    Public Sub SutunVeKutuBicimi_NegatifKirmizi()
        Baslat()
        Dim m As New obredexMiktar
        Dim dt As New DataTable
        dt.Columns.Add("MIKTAR", GetType(Decimal))
        dt.Rows.Add(1234.5D)
        Using frm As New Form, grid As New GridControl, kutu As New TextEdit, hesap As New CalcEdit
            Dim v As New GridView(grid)
            grid.MainView = v
            Dim c = v.Columns.AddVisible("MIKTAR")
            grid.DataSource = dt
            frm.Controls.AddRange({grid, kutu, hesap})
            frm.Show()

            ' a grid column shows three decimals and gets a right-aligned text editor
            m.Ayar(3, c)
            Assert.Equal((1234.5D).ToString("n3"), v.GetRowCellDisplayText(0, c))
            Dim repo = Assert.IsType(Of RepositoryItemTextEdit)(c.ColumnEdit)
            Assert.Equal("n3", repo.EditFormat.FormatString)

            ' a text box: formats, mask, and the sign colour
            m.Ayar(2, kutu)
            Assert.Equal("n2", kutu.Properties.DisplayFormat.FormatString)
            Assert.Equal("n2", kutu.Properties.MaskSettings.Get("mask"))
            kutu.EditValue = 1234.5D
            Assert.Equal((1234.5D).ToString("n2"), kutu.Text)
            ' a negative value turns the box red with white text, a positive one back
            kutu.EditValue = -3D
            Assert.Equal(DXSkinColors.ForeColors.Critical, kutu.Properties.Appearance.BackColor)
            Assert.Equal(Color.White, kutu.Properties.Appearance.ForeColor)
            kutu.EditValue = 3D
            Assert.Equal(Color.Transparent, kutu.Properties.Appearance.BackColor)
            Assert.Equal(Color.Black, kutu.Properties.Appearance.ForeColor)
            ' a second Ayar does not attach the colour handler twice, and an empty value is plain
            m.Ayar(2, kutu)
            kutu.EditValue = Nothing
            Assert.Equal(Color.Black, kutu.Properties.Appearance.ForeColor)

            ' only the exact types are formatted: a calculator box is left as it is
            m.Ayar(2, hesap)
            Assert.NotEqual("n2", hesap.Properties.DisplayFormat.FormatString)
        End Using
    End Sub

    <Fact>
    Public Sub TarihKisaltmalari()
        Baslat()
        Dim m As New obredexMiktar
        Using frm As New Form, t As New TextEdit
            frm.Controls.Add(t)
            frm.Show()
            Dim cevir = Function(metin As String) As String
                            t.Text = metin
                            m.Tarih(t)
                            Return t.Text
                        End Function
            Dim bugun = Date.Today
            Assert.Equal(bugun.ToString("dd.MM.yyyy"), cevir("*"))
            Assert.Equal(bugun.AddDays(5).ToString("dd.MM.yyyy"), cevir("*5"))
            Assert.Equal(bugun.AddDays(-3).ToString("dd.MM.yyyy"), cevir("*-3"))
            Assert.Equal(bugun.AddDays(2).ToString("dd.MM.yyyy"), cevir("2*"))
            ' a day alone is a day of this month
            Assert.Equal(New Date(bugun.Year, bugun.Month, 7).ToString("dd.MM.yyyy"), cevir("7"))
            Assert.Equal("", cevir(""))
            Assert.Empty(Messages.Gecmis)
            ' what is no date is refused with a message, the text left for correction
            Assert.Equal("*x", cevir("*x"))
            Assert.Equal("32", cevir("32"))
            Assert.Equal(2, Messages.Gecmis.Where(Function(s) s = "Geçersiz Tarih Girişi").Count())
        End Using
    End Sub

End Class
