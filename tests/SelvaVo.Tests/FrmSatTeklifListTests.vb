Imports ObredexCommon.Obredex.Editors
Imports DevExpress.XtraBars

' Purchase quote list (FrmSatTeklifList): through the form as the start opens it.
Public Class FrmSatTeklifListTests

    ''' <summary>A saved quote with one line (its request has the given type), and the list shown with it focused.</summary>
    Private Function Hazirla(ByRef id As Integer, ByRef tal As Integer, Optional dialog As Boolean = False) As FrmSatTeklifList
        ' The request is made first so that the quote line can refer to it; its id is handed back
        ' for the line assertions.
        tal = FrmSatTeklifTests.YeniTalep()
        id = FrmSatTeklifTests.YeniTeklif(FrmSatTeklifTests.YeniCari(), 5D, tal)
        Dim f As New FrmSatTeklifList(dialog)
        ' The list is shown before any row is focused.
        f.Show()
        Odakla(f, id)
        Return f
    End Function

    Private Sub Odakla(f As FrmSatTeklifList, id As Integer)
        ' The loop searches the data rows for the quote id and focuses that row. If the id is
        ' absent it throws, so a missing quote fails the test plainly instead of leaving another
        ' row focused.
        For i = 0 To f.SatTeklifGridView1.DataRowCount - 1
            If CInt(f.SatTeklifGridView1.GetRowCellValue(i, "SATTEKFISID")) = id Then
                f.SatTeklifGridView1.FocusedRowHandle = i
                Return
            End If
        Next
        Throw New Xunit.Sdk.XunitException("Teklif listede yok: " & id)
    End Sub

    Private Sub CiftTikla(f As FrmSatTeklifList)
        ' OnDoubleClick is protected on Control, so it is called by reflection on the grid control
        ' to raise the DoubleClick event the form handles.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.GridControl1, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub ListeSatirlarDugmeler()
        Dim id, tal As Integer
        Using f = Hazirla(id, tal)
            ' the focused quote's lines, with their requests.
            Assert.Equal(1, f.SatTeklifBandedGridView1.DataRowCount)
            Assert.Equal(tal, CInt(f.SatTeklifBandedGridView1.GetRowCellValue(0, "TALID")))
            ' The order button stays hidden while the focused quote has no order number.
            Assert.Equal(BarItemVisibility.Never, f.btnSiparis.Visibility)
            ' the line buttons follow the line focus.
            f.SatTeklifBandedGridView1.FocusedRowHandle = 0
            ' Focusing the single line enables all three line buttons.
            Assert.True(f.btnKartInfo.Enabled AndAlso f.btnTalepInfo.Enabled AndAlso f.BarButtonItem7.Enabled)
            ' a 1900 date shows blank.
            Assert.Equal("", f.SatTeklifBandedGridView1.GetRowCellDisplayText(0, f.BandedGridColumn1))
            ' refresh shows a quote saved meanwhile, and an order number shows the order button.
            Dim yeni = FrmSatTeklifTests.YeniTeklif(FrmSatTeklifTests.YeniCari(), 1D, tal)
            ' The new quote gets an order number after the list has loaded, so seeing it shows
            ' that the refresh re-reads the database.
            Sql("UPDATE SATTEKFIS SET SATTEKFISSIPREFNO=77 WHERE SATTEKFISID=@p0", yeni)
            f.BarButtonItem5.PerformClick()
            Odakla(f, yeni)
            Assert.Equal(BarItemVisibility.Always, f.btnSiparis.Visibility)
        End Using
    End Sub

    <Fact>
    Public Sub SatirsizTeklifteSatirDugmeleriKapali()
        Dim id, tal As Integer
        ' The header is inserted with no lines, and SCOPE_IDENTITY returns its id.
        Dim bos = CInt(Sql("INSERT INTO SATTEKFIS (SATTEKFISTAR,SATTEKFISKODTIP,SATTEKFISCARKOD) VALUES (GETDATE(),'Cari','X') SELECT SCOPE_IDENTITY()"))
        Using f = Hazirla(id, tal)
            ' The first quote has a line, so the buttons start enabled; focusing the empty quote
            ' must switch them off.
            Assert.True(f.btnKartInfo.Enabled)
            ' A quote without lines leaves no line focused: the line buttons are off.
            Odakla(f, bos)
            Assert.False(f.btnKartInfo.Enabled OrElse f.btnTalepInfo.Enabled OrElse f.BarButtonItem7.Enabled OrElse f.BarButtonItem8.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub CiftTiklamaVeDuzenle()
        Dim id, tal As Integer
        ' In dialog mode the quote is handed back.
        Using f = Hazirla(id, tal, True)
            ' In dialog mode the double-click fills Result with the focused quote instead of
            ' opening it.
            CiftTikla(f)
            Assert.Equal(id, f.Result.Single.TekFisId)
            Assert.Equal("Cari", f.Result.Single.TekFisCarTip)
        End Using
        ' Otherwise a double-click, and Düzenle, open the quote in its form.
        Using f = Hazirla(id, tal)
            CiftTikla(f)
            f.BarButtonItem2.PerformClick()
            Dim acilan = Application.OpenForms.OfType(Of FrmSatTeklif).ToList
            ' The double-click and Düzenle each opened one FrmSatTeklif on the same quote, so two
            ' are open.
            Assert.Equal(2, acilan.Count)
            Assert.All(acilan, Sub(t) Assert.Equal(id.ToString, t.txtRefNo.Text))
            ' Both are closed before BarButtonItem1 is checked to open exactly one
            ' FrmSatTeklifTop.
            FrmSatTeklifTests.AcikKapat(Of FrmSatTeklif)()
            f.BarButtonItem1.PerformClick()
            Assert.Equal(1, FrmSatTeklifTests.AcikKapat(Of FrmSatTeklifTop)())
        End Using
    End Sub

    <Fact>
    Public Sub YazdirDisaVerKartlarAktivite()
        Dim id, tal As Integer
        Using f = Hazirla(id, tal)
            f.SatTeklifBandedGridView1.FocusedRowHandle = 0
            Dim acilanlar As New List(Of String)
            ' The handler records each opened form's type name, then closes it so the click can
            ' return.
            Dim kapat = Sub(x As Form)
                            acilanlar.Add(x.GetType.Name)
                            x.Close()
                        End Sub
            ' Each handler is registered just before the click expected to open its form, so the
            ' names arrive in click order.
            Diyalogda(Of ObredexForms.FrmListDizaynTip)(kapat)
            f.BarButtonItem6.PerformClick()
            Diyalogda(Of ObredexForms.FrmExport)(kapat)
            f.BarButtonItem4.PerformClick()
            Diyalogda(Of ObredexForms.FrmExport)(kapat)
            f.BarButtonItem7.PerformClick()
            Diyalogda(Of ObredexStokForms.FrmStkKart)(kapat)
            f.btnKartInfo.PerformClick()
            Dim talep = 0
            Diyalogda(Of FrmSatTalepGiris)(Sub(x)
                                                                      talep = CInt(x.txtId.Text)
                                                                      x.Close()
                                                                  End Sub)
            f.btnTalepInfo.PerformClick()
            ' The activity window is matched by its title, since its type is the base XtraForm.
            Diyalogda(Of DevExpress.XtraEditors.XtraForm)(kapat, Function(x) x.Text = "Satınalma Talep Aktiviteleri")
            f.BarButtonItem8.PerformClick()
            Assert.Equal({"FrmListDizaynTip", "FrmExport", "FrmExport", "FrmStkKart", "XtraForm"}, acilanlar)
            ' The request form's id must be the line's request; the message history goes into the
            ' failure text.
            Assert.True(tal = talep, talep & " " & String.Join(" | ", Messages.Gecmis))
            ' BarButtonItem3 closes the list, which disposes it.
            f.BarButtonItem3.PerformClick()
            Assert.True(f.IsDisposed)
        End Using
    End Sub

End Class
