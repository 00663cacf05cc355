Imports System.Reflection
Imports DevExpress.XtraEditors.Controls
Imports ObredexCommon.Obredex.Editors
Imports ObredexForms
Imports ObredexStokForms
Imports SelvaVo

' The stock holding report (frm_rpr_stkaylik).
Public Class frm_rpr_stkaylikTests

    ''' <summary>Three items of one range: A sold 100 in Jan-Mar (+ 7 in April, outside), balance 40, price 5; B balance 70; C unsold.</summary>
    Private Shared Function Hazirla() As String
        ' A fresh prefix per run keeps these rows apart from those of earlier runs; the items are
        ' that prefix plus A, B or C, so a code range from the A item to the C item spans all
        ' three.
        Dim on1 = YeniKod("R")
        For Each s In {New With {.Kod = on1 & "A", .Bakiye = 40D}, New With {.Kod = on1 & "B", .Bakiye = 70D}, New With {.Kod = on1 & "C", .Bakiye = 0D}}
            Sql("INSERT INTO STKKART(STKKOD,STKCINSI,STKBIRIM,STKBAKIYE) VALUES(@p0,@p1,'AD',@p2)", s.Kod, "Ürün " & s.Kod, s.Bakiye)
            ' Each item gets one price row with amount 5, the figure the test multiplies order
            ' quantities by (26 x 5 = 130).
            Sql("INSERT INTO STKFIYAT(STKFIYSTKKOD,STKFIYNO,STKFIYITEMNO,STKFIYTUTAR) VALUES(@p0,1,1,5)", s.Kod)
        Next
        ' As the expected totals show, flag 2 rows count as sales and flag 1 as a purchase: A's
        ' in-range sales are 60 + 40 = 100 and its purchase is 200, while the April 7 falls after
        ' the end date of 31 March.
        For Each h In {New With {.Kod = "A", .Tar = "2026-01-15", .Mik = 60D, .Gc = 2}, New With {.Kod = "A", .Tar = "2026-03-03", .Mik = 40D, .Gc = 2},
                       New With {.Kod = "A", .Tar = "2026-02-01", .Mik = 200D, .Gc = 1}, New With {.Kod = "A", .Tar = "2026-04-02", .Mik = 7D, .Gc = 2},
                       New With {.Kod = "B", .Tar = "2026-02-10", .Mik = 30D, .Gc = 2}}
            ' CDate turns the ISO text into a Date, so the parameter goes in as a date value
            ' rather than as text.
            Sql("INSERT INTO STKHAR(STKHARSTKKOD,STKHARTAR,STKHARMIKTAR,STKHARGCFLAG) VALUES(@p0,@p1,@p2,@p3)", on1 & h.Kod, CDate(h.Tar), h.Mik, h.Gc)
        Next
        Return on1
    End Function

    ''' <summary>
    ''' Returns the row handle showing the given stock code, or -1 when that item is not listed, so
    ''' the assertions do not depend on the grid's row order.
    ''' </summary>
    Private Shared Function Satir(f As frm_rpr_stkaylik, kod As String) As Integer
        For h = 0 To f.GridView1.RowCount - 1
            If CStr(f.GridView1.GetRowCellValue(h, "STKKOD")) = kod Then Return h
        Next
        Return -1
    End Function

    <Fact>
    Public Sub ListeleAylikOrtalamaCarpiBakiye()
        Baslat()
        Dim on1 = Hazirla()
        ' The form is built through the program's factory by its name, then cast so the test can
        ' reach its controls.
        Using f = DirectCast(SelvaVo.Program.FormOlustur({"frm_rpr_stkaylik"}), frm_rpr_stkaylik)
            f.Show()
            ' The start date is A's first sale day, so that 60 falls inside the range.
            f.txttar1.EditValue = #2026-01-15#
            f.txttar2.EditValue = #2026-03-31#
            f.TextEdit3.EditValue = on1 & "A"
            f.ButtonEdit1.EditValue = on1 & "C"
            f.txtcarpan.EditValue = "2"
            f.SimpleButton1.PerformClick()
            ' A message starting with "Hata:" would mean the listing hit an error, not just an
            ' empty result.
            Assert.DoesNotContain(Messages.Gecmis, Function(m) m.StartsWith("Hata:"))
            ' A: 100 over 3 months = 33 a month, x2 = 66, less 40 = 26, at 5 = 130
            Dim a = Satir(f, on1 & "A")
            Assert.Equal(100D, CDec(f.GridView1.GetRowCellValue(a, "SATISMIKTARTOPLAMI")))
            Assert.Equal(200D, CDec(f.GridView1.GetRowCellValue(a, "ALISMIKTARTOPLAMI")))
            Assert.Equal(26D, CDec(f.GridView1.GetRowCellValue(a, "SIPMIKTAR")))
            Assert.Equal(130D, CDec(f.GridView1.GetRowCellValue(a, "SIPTUTAR")))
            ' B: 10 a month x2 = 20 is below the balance 70: nothing to order
            Assert.Equal(0D, CDec(f.GridView1.GetRowCellValue(Satir(f, on1 & "B"), "SIPMIKTAR")))
            ' C sold nothing: left out unless asked for
            Assert.Equal(-1, Satir(f, on1 & "C"))
            ' Only A and B come back until the unsold box is ticked; a second click then brings in
            ' C.
            Assert.Equal(2, f.GridView1.RowCount)
            f.chksatilmayan.Checked = True
            f.SimpleButton1.PerformClick()
            Assert.Equal(3, f.GridView1.RowCount)

            ' the row indicator shows the row number
            Dim info As New DevExpress.XtraGrid.Views.Grid.IndicatorObjectInfoArgs
            ' Row handle 1 goes in and "2" is expected out: the indicator shows the handle plus
            ' one.
            Dim e As New DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs(1, Nothing, Drawing.Rectangle.Empty, info, New DevExpress.Utils.AppearanceObject)
            ' The handler is called directly, and it writes its text into the info object passed
            ' inside the event args.
            f.indicator(f.GridView1, e)
            Assert.Equal("2", info.DisplayText)
        End Using
    End Sub

    <Fact>
    Public Sub YerlesimKullaniciyaGoreSaklanir()
        Baslat()
        ' Each instance is created, changed, closed and then shown again as a new one, so the
        ' column state only survives if it is stored between instances; the second round checks
        ' that un-hiding is stored as well.
        Using f As New frm_rpr_stkaylik
            f.Show()
            f.GridColumn3.Visible = False
            f.Close()
        End Using
        Using f As New frm_rpr_stkaylik
            f.Show()
            Assert.False(f.GridColumn3.Visible)
            f.GridColumn3.Visible = True
            f.Close()
        End Using
        Using f As New frm_rpr_stkaylik
            f.Show()
            Assert.True(f.GridColumn3.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TarihlerVeCarpanZorunlu()
        Baslat()
        Using f As New frm_rpr_stkaylik
            f.Show()
            ' The fields are filled one at a time, and each click is stopped by the check for the
            ' next missing field; a multiplier of "0" counts as missing.
            f.SimpleButton1.PerformClick()
            Assert.Contains("Lütfen İlk Tarihi Seçiniz ...", Messages.Gecmis)
            f.txttar1.EditValue = #2026-01-01#
            f.SimpleButton1.PerformClick()
            Assert.Contains("Lütfen Son Tarihi Seçiniz ...", Messages.Gecmis)
            f.txttar2.EditValue = #2026-01-31#
            f.txtcarpan.EditValue = "0"
            f.SimpleButton1.PerformClick()
            Assert.Contains("Lütfen Çarpan Sayısını Giriniz ...", Messages.Gecmis)
            ' A data source that is still empty shows that none of the three clicks ran the
            ' listing.
            Assert.Null(f.GridControl1.DataSource)
        End Using
    End Sub

    <Fact>
    Public Sub KodSecilirVeTemizlenir()
        Baslat()
        Dim kod = YeniKod("R")
        ' A code and a name are enough for the pick list's search to find this item.
        Sql("INSERT INTO STKKART(STKKOD,STKCINSI) VALUES(@p0,'Seçilen')", kod)
        Using f As New frm_rpr_stkaylik
            f.Show()
            ' an empty box's button picks from the stock list (answered by a timer of the UI thread)
            Assert.Equal(ButtonPredefines.Ellipsis, f.ButtonEdit1.Properties.Buttons(0).Kind)
            ' The timer must tick on the UI thread because PerformClick opens the list modally and
            ' does not return until it closes; the tick waits until the list is visible.
            Dim z As New Timer With {.Interval = 150}
            AddHandler z.Tick, Sub()
                                   Dim l = Application.OpenForms.OfType(Of FrmListStk).FirstOrDefault()
                                   If l Is Nothing OrElse Not l.Visible Then Return
                                   z.Stop()
                                   Try
                                       l.txtAra.Text = kod
                                       l.Listele()
                                       l.Sec()
                                   Finally
                                       ' Closing in Finally ends the modal loop even if the search
                                       ' fails, so the click can return and the test cannot hang.
                                       If l.Visible Then l.Close()
                                   End Try
                               End Sub
            z.Start()
            Try
                f.ButtonEdit1.PerformClick(f.ButtonEdit1.Properties.Buttons(0))
            Finally
                ' Disposing the timer stops it from acting on list forms that later tests open.
                z.Dispose()
            End Try
            Assert.Equal(kod, f.ButtonEdit1.Text)
            ' a filled box's button clears it
            Assert.Equal(ButtonPredefines.Delete, f.ButtonEdit1.Properties.Buttons(0).Kind)
            ' With the box filled, the same button now clears it and switches back to Ellipsis.
            f.ButtonEdit1.PerformClick(f.ButtonEdit1.Properties.Buttons(0))
            Assert.Equal("", f.ButtonEdit1.Text)
            Assert.Equal(ButtonPredefines.Ellipsis, f.ButtonEdit1.Properties.Buttons(0).Kind)
        End Using
    End Sub

    <Fact>
    Public Sub DisaVerVeStokDetayi()
        Baslat()
        Dim on1 = Hazirla()
        Using f As New frm_rpr_stkaylik
            f.Show()
            f.txttar1.EditValue = #2026-01-01#
            f.txttar2.EditValue = #2026-03-31#
            f.TextEdit3.EditValue = on1 & "A"
            f.ButtonEdit1.EditValue = on1 & "B"
            f.txtcarpan.EditValue = "1"
            f.SimpleButton1.PerformClick()
            ' the modal windows are answered by a timer of the UI thread
            Dim yol = IO.Path.GetTempFileName()
            ' The tick records what the detail window showed; a value of -1 means the detail form
            ' was never seen.
            Dim baslik As String = Nothing, bekleyen = -1
            Dim t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   ' The open forms are copied first because closing one inside
                                   ' the loop changes the collection.
                                   For Each fr In Application.OpenForms.Cast(Of Form).ToList()
                                       Try
                                           If TypeOf fr Is FrmExport Then
                                               ' The export window is answered by writing straight
                                               ' to the temp file.
                                               DirectCast(fr, FrmExport).Yaz(yol, 2)
                                           ElseIf TypeOf fr Is FrmDetayStk Then
                                               baslik = fr.Text
                                               ' Counts the open forms whose type is exactly the
                                               ' base Form; 0 is expected while the detail is
                                               ' shown.
                                               bekleyen = Application.OpenForms.Cast(Of Form).Count(Function(x) x.GetType() Is GetType(Form))
                                           End If
                                       Finally
                                           ' Both windows are closed in Finally, even if the write
                                           ' fails, so the blocked call can return.
                                           If TypeOf fr Is FrmExport OrElse TypeOf fr Is FrmDetayStk Then fr.Close()
                                       End Try
                                   Next
                               End Sub
            t.Start()
            Try
                ' export
                f.SimpleButton2.PerformClick()
                ' The file is read only after PerformClick returns, which happens once the export
                ' window has closed.
                Dim metin = IO.File.ReadAllText(yol)
                Assert.Contains(on1 & "B", metin)
                ' a double-click on a row opens its stock detail; the wait form is gone by then
                f.GridView1.FocusedRowHandle = Satir(f, on1 & "B")
                ' The double-click handler is private, so it is invoked by reflection on the
                ' focused row.
                f.GetType().GetMethod("GridControl1_DoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.GridControl1, EventArgs.Empty})
                Assert.StartsWith("Stok Detay - " & on1 & "B", baslik)
                Assert.Equal(0, bekleyen)
            Finally
                ' The timer and the temp file are removed even when an assertion fails.
                t.Dispose()
                IO.File.Delete(yol)
            End Try
        End Using
    End Sub

End Class
