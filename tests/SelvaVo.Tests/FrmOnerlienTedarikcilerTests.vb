Imports System.Reflection
Imports DevExpress.XtraEditors
Imports ObredexCommon.Obredex.Editors
Imports SelvaVo

' Suggested suppliers of a stock item (FrmOnerlienTedarikciler).
Public Class FrmOnerlienTedarikcilerTests

    ''' <summary>
    ''' Supplier A quoted 10 and delivered an order of 10 on time; supplier B quoted 20 and has an evaluation of 90.
    ''' A: price 100, quality 50, delivery 100 -> 85. B: price 50, quality 90, delivery 50 -> 62.
    ''' </summary>
    Private Shared Function Hazirla(ByRef a As String, ByRef b As String) As String
        Dim stk = YeniKod("STK")
        a = YeniKod("TEDA") : b = YeniKod("TEDB")
        Dim tal = CInt(Sql("INSERT INTO SATTALEP(TALNO,TALSTKKOD,TALTALEPTAR) VALUES(@p0,@p0,GETDATE()); SELECT SCOPE_IDENTITY()", stk))
        ' Supplier a quotes 10 and supplier b quotes 20, both against the same request.
        For Each t In {New With {.Kod = a, .Fiyat = 10D}, New With {.Kod = b, .Fiyat = 20D}}
            ' The title is built as "Ünvan " plus the supplier code, the same text the first test
            ' later expects in SeciliCariUnvani.
            Dim fis = CInt(Sql("INSERT INTO SATTEKFIS(SATTEKFISTAR,SATTEKFISCARKOD,SATTEKFISCARUNVAN) VALUES('2026-01-10',@p0,@p1); SELECT SCOPE_IDENTITY()", t.Kod, "Ünvan " & t.Kod))
            Sql("INSERT INTO SATTEKHAR(SATTEKHARFISID,SATTEKHARTALID,SATTEKHARFIYAT,SATTEKHARTERMINTAR) VALUES(@p0,@p1,@p2,'2026-01-20')", fis, tal, t.Fiyat)
        Next
        ' Only supplier a gets an order header, so b has no order history; the test expects
        ' SIPARIS_SAYISI 1 for a.
        Dim sip = CInt(Sql("INSERT INTO SIPFIS(SIPFISCARKOD,SIPFISCARUNVAN,SIPFISAKFLAG,SIPFISGCFLAG) VALUES(@p0,@p1,1,1); SELECT SCOPE_IDENTITY()", a, "Ünvan " & a))
        ' The order line is for 10 with 10 delivered, and its delivery date is a day before its
        ' due date; the test reads this as a ZAMANINDA_TESLIM_ORANI of 100 for a.
        Sql("INSERT INTO SIPHAR(SIPHARREFNO,SIPHARTAR,SIPHARTERMINTAR,SIPHARTESSONTAR,SIPHARCARKOD,SIPHARSTKKOD,SIPHARMIKTAR,SIPHARTESMIKTAR,SIPHARFIYAT,SIPHARAKFLAG,SIPHARGCFLAG) " &
            "VALUES(@p0,'2026-02-01','2026-02-10','2026-02-09',@p1,@p2,10,10,10,1,1)", sip, a, stk)
        ' Only b has an evaluation record, and its total of 90 is what the grid shows as b's
        ' KALITE_PUANI.
        Sql("INSERT INTO SATDEGFIS(SATDEGFISCARKOD,SATDEGFISTOPLAMPUAN) VALUES(@p0,90)", b)
        Return stk
    End Function

    ''' <summary>
    ''' Sends Escape through the form's protected ProcessCmdKey by reflection, with an empty
    ''' Message, so the form reacts as it would to the key without a real keystroke; the caller then
    ''' expects DialogResult.Cancel.
    ''' </summary>
    Private Shared Sub Esc(f As Form)
        Dim m As New Message
        f.GetType().GetMethod("ProcessCmdKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {m, Keys.Escape})
    End Sub

    <Fact>
    Public Sub SiralarVeSecileniDondurur()
        Baslat()
        Dim a As String = Nothing, b As String = Nothing
        Dim stk = Hazirla(a, b)
        ' Built through FormOlustur with the form name and the stock code, the way the program
        ' opens it; the title is expected to start with that code.
        Using f = DirectCast(SelvaVo.Program.FormOlustur({"FrmOnerlienTedarikciler", stk}), FrmOnerlienTedarikciler)
            Assert.Equal(stk & " | Önerilen Tedarikçiler", f.Text)
            Dim v = f.GridViewOnerilenTedarikci
            Dim hata As Exception = Nothing
            ' ShowDialog blocks until the form closes, so the checks run in Shown inside the modal
            ' loop. A failure is kept in hata and rethrown once ShowDialog returns, and Finally
            ' closes the form so the test cannot hang.
            AddHandler f.Shown, Sub()
                                    Try
                                        ' best first, with the score columns
                                        Assert.Equal(2, v.RowCount)
                                        ' Rows are expected in order of total score, so a (85)
                                        ' comes before b (62).
                                        Assert.Equal(a, v.GetRowCellValue(0, "CARI_KODU"))
                                        Assert.Equal("Önerilen", v.GetRowCellValue(0, "ONERI_DURUMU"))
                                        Assert.Equal(85D, CDec(v.GetRowCellValue(0, "TOPLAM_PUAN")))
                                        Assert.Equal(100D, CDec(v.GetRowCellValue(0, "ZAMANINDA_TESLIM_ORANI")))
                                        Assert.Equal(1, CInt(v.GetRowCellValue(0, "SIPARIS_SAYISI")))
                                        Assert.Equal(10D, CDec(v.GetRowCellValue(0, "SON_BIRIM_FIYAT")))
                                        Assert.Equal(b, v.GetRowCellValue(1, "CARI_KODU"))
                                        Assert.Equal(90D, CDec(v.GetRowCellValue(1, "KALITE_PUANI")))
                                        Assert.Equal(62D, CDec(v.GetRowCellValue(1, "TOPLAM_PUAN")))
                                        Assert.Equal("Şartlı Uygun", v.GetRowCellValue(1, "ONERI_DURUMU"))
                                        ' the row's "Seç" button
                                        v.FocusedRowHandle = 1
                                        ' Focusing b's row and GridColumn22 and then opening the
                                        ' in-place editor creates the ButtonEdit whose first
                                        ' button is clicked. Picking b, the lower-ranked row,
                                        ' shows that the choice follows the focused row and not
                                        ' the ranking.
                                        v.FocusedColumn = f.GridColumn22
                                        v.ShowEditor()
                                        Dim ed = DirectCast(v.ActiveEditor, ButtonEdit)
                                        ed.PerformClick(ed.Properties.Buttons(0))
                                    Catch ex As Exception
                                        hata = ex
                                    Finally
                                        ' Choosing a row already closes the form, so Close runs
                                        ' only when the form is still visible, for example after a
                                        ' failed assertion.
                                        If f.Visible Then f.Close()
                                    End Try
                                End Sub
            Dim sonuc = f.ShowDialog()
            If hata IsNot Nothing Then Throw hata
            ' After the click the dialog ends with OK and exposes the chosen supplier's code and
            ' title.
            Assert.Equal(DialogResult.OK, sonuc)
            Assert.Equal(b, f.SeciliCariKodu)
            Assert.Equal("Ünvan " & b, f.SeciliCariUnvani)
        End Using
    End Sub

    <Fact>
    Public Sub EscIptal_BosSatirSecilemez()
        Baslat()
        ' A new code with no quotes or orders leaves the grid empty, and the second argument shows
        ' up in the title.
        Using f As New FrmOnerlienTedarikciler(YeniKod("YOK"), "Olmayan")
            Assert.EndsWith(" - Olmayan | Önerilen Tedarikçiler", f.Text)
            Dim hata As Exception = Nothing
            AddHandler f.Shown, Sub()
                                    Try
                                        ' an item without quotes or orders has no suggestion; "Seç" without a row is refused
                                        Assert.Equal(0, f.GridViewOnerilenTedarikci.RowCount)
                                        ' The handler is private and there is no row to host the
                                        ' button editor, so it is invoked by reflection with
                                        ' Nothing for both sender and arguments.
                                        f.GetType().GetMethod("secTedarikci_ButtonClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {Nothing, Nothing})
                                        ' Messages.Gecmis holds the messages shown so far; the
                                        ' refusal leaves the form open.
                                        Assert.Contains(Messages.Gecmis, Function(m) m.Contains("tedarikçi seçiniz"))
                                        Assert.True(f.Visible)
                                    Catch ex As Exception
                                        hata = ex
                                    Finally
                                        ' Escape closes the form whether or not the checks passed,
                                        ' which gives the Cancel result checked below.
                                        Esc(f)
                                    End Try
                                End Sub
            Dim sonuc = f.ShowDialog()
            If hata IsNot Nothing Then Throw hata
            Assert.Equal(DialogResult.Cancel, sonuc)
            ' Cancelling leaves SeciliCariKodu as an empty string, not Nothing.
            Assert.Equal("", f.SeciliCariKodu)
        End Using
    End Sub

End Class
