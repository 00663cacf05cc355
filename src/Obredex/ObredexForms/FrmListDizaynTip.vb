' Stands in for the ERP library's print-design list (ObredexForms.FrmListDizaynTip): the print designs of a module (known in code); the chosen one is previewed or printed with the record's data.
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports Design = ObredexCommon.Obredex.Enums.Design

Namespace ObredexForms

    Public Class FrmListDizaynTip
        Inherits XtraForm

        ''' <summary>A print design: a header query (one row) and a lines query, both on @Ref, with the fields shown (field, caption, ...).</summary>
        Private Class Dizayn
            ''' <summary>
            ''' These fields are set only through Ekle.
            ''' </summary>
            Public Ad, BaslikSql, SatirSql As String
            ''' <summary>
            ''' Each array alternates column name and caption, so even indexes hold column names and
            ''' odd indexes hold captions; Belge relies on this pairing.
            ''' </summary>
            Public BaslikAlanlar, SatirAlanlar As String()
        End Class

        ''' <summary>
        ''' Filled only in the constructor and in the same order as the list box entries, so a list
        ''' index is also an index into this list.
        ''' </summary>
        Private ReadOnly _Dizaynlar As New List(Of Dizayn)
        Private ReadOnly _Ref As Object
        Private ReadOnly lstDizayn As New ListBox With {.Dock = DockStyle.Fill, .IntegralHeight = False}
        Private ReadOnly Msg As New ObredexCommon.Obredex.Editors.Messages()

        ''' <param name="refNo">The record printed: the request number (TALNO), the quote id (SATTEKFISID) or the order number (SIPFISREFNO).</param>
        Public Sub New(modul As Design.Moduller, refNo As String, refNo2 As String, ek As String)
            Text = "Dizayn Listesi"
            Size = New Size(420, 300)
            StartPosition = FormStartPosition.CenterParent
            Select Case modul
                Case Design.Moduller.SatinAlmaDizayn
                    ' A Nothing refNo becomes an empty string before trimming.
                    _Ref = If(refNo, "").Trim
                    Ekle("Satınalma Talep Formu",
                         "SELECT TOP 1 * FROM SATTALEP WITH(NOLOCK) WHERE TALNO=@Ref",
                         {"TALNO", "Talep No", "TALTAR", "Tarih", "TALTALEPEDEN", "Talep Eden", "TALDEPARTMAN", "Departman", "TALDEPO", "Depo"},
                         "SELECT * FROM SATTALEP WITH(NOLOCK) WHERE TALNO=@Ref ORDER BY TALID",
                         {"TALSTKKOD", "Kod", "TALSTKCINS", "Açıklama", "TALMIKTAR", "Miktar", "TALSTKBRM", "Birim", "TALTALEPTAR", "İstenen Tarih", "TALACIKLAMA", "Not"})
                Case Design.Moduller.SatinalmaTeklif
                    ' Val reads the leading number of the text, so "12abc" gives 12 and an empty
                    ' or non-numeric text gives 0. CInt then rounds any fraction.
                    _Ref = CInt(Val(refNo))
                    ' These header and line pairs are shared by both quote designs below.
                    Dim bas = {"SATTEKFISEVRAKNO", "Evrak No", "SATTEKFISTAR", "Tarih", "SATTEKFISCARKOD", "Tedarikçi Kodu", "SATTEKFISCARUNVAN", "Tedarikçi", "SATTEKFISDOVKOD", "Döviz"}
                    Dim sat = {"TALSTKKOD", "Kod", "TALSTKCINS", "Açıklama", "MIKTAR", "Miktar", "BIRIM", "Birim", "SATTEKHARTERMINTAR", "Termin"}
                    Const basSql = "SELECT TOP 1 * FROM SATTEKFIS WITH(NOLOCK) WHERE SATTEKFISID=@Ref"
                    ' FIYAT is the line's price of its price type (SATTEKHARFIYTIP), the one its amount comes from.
                    Const satSql = "SELECT H.*, T.TALSTKKOD, T.TALSTKCINS, " &
                        "CASE H.SATTEKHARFIYTIP WHEN 2 THEN H.SATTEKHARFIYAT2 WHEN 3 THEN H.SATTEKHARFIYAT3 WHEN 4 THEN H.SATTEKHARFIYAT4 " &
                        "WHEN 5 THEN H.SATTEKHARFIYAT5 WHEN 6 THEN H.SATTEKHARFIYAT6 WHEN 7 THEN H.SATTEKHARFIYAT7 WHEN 8 THEN H.SATTEKHARFIYAT8 " &
                        "WHEN 9 THEN H.SATTEKHARFIYAT9 WHEN 10 THEN H.SATTEKHARFIYAT10 ELSE H.SATTEKHARFIYAT END AS FIYAT, " &
                        "CASE WHEN ISNULL(H.SATTEKHARTEDMIKTAR,0)=0 THEN T.TALMIKTAR ELSE H.SATTEKHARTEDMIKTAR END AS MIKTAR, " &
                        "CASE WHEN ISNULL(H.SATTEKHARTEDBIRIM,'')='' THEN T.TALSTKBRM ELSE H.SATTEKHARTEDBIRIM END AS BIRIM " &
                        "FROM SATTEKHAR H WITH(NOLOCK) LEFT JOIN SATTALEP T WITH(NOLOCK) ON T.TALID=H.SATTEKHARTALID WHERE H.SATTEKHARFISID=@Ref ORDER BY H.SATTEKHARID"
                    ' This design adds the total to the header and price and amount to the lines.
                    ' The next design runs the same two queries but shows only the base pairs.
                    Ekle("Satınalma Teklif Formu", basSql, bas.Concat({"SATTEKFISGENTOP", "Genel Toplam"}).ToArray, satSql,
                         sat.Concat({"FIYAT", "Fiyat", "SATTEKHARTUTAR", "Tutar"}).ToArray)
                    Ekle("Teklif İstek Formu", basSql, bas, satSql, sat)
                Case Design.Moduller.Siparisler
                    ' The same numeric conversion as for quotes: a non-numeric number gives 0.
                    _Ref = CInt(Val(refNo))
                    Ekle("Satınalma Sipariş Formu",
                         "SELECT TOP 1 * FROM SIPFIS WITH(NOLOCK) WHERE SIPFISREFNO=@Ref",
                         {"SIPFISEVRAKNO", "Sipariş No", "SIPFISTAR", "Tarih", "SIPFISCARKOD", "Tedarikçi Kodu", "SIPFISCARUNVAN", "Tedarikçi", "SIPFISGENTOPLAM", "Genel Toplam"},
                         "SELECT * FROM SIPHAR WITH(NOLOCK) WHERE SIPHARREFNO=@Ref ORDER BY SIPHARSIRANO",
                         {"SIPHARSTKKOD", "Kod", "SIPHARSTKCINS", "Açıklama", "SIPHARMIKTAR", "Miktar", "SIPHARSTKBRM", "Birim", "SIPHARFIYAT", "Fiyat", "SIPHARTUTAR", "Tutar", "SIPHARTERMINTAR", "Termin"})
            End Select
            For Each d In _Dizaynlar
                lstDizayn.Items.Add(d.Ad)
            Next
            ' Preselecting the first design lets preview and print work without a click. With no
            ' designs the index stays -1, and Yazdir returns at once.
            If lstDizayn.Items.Count > 0 Then lstDizayn.SelectedIndex = 0
            ' With right-to-left flow the first control added sits at the right edge, so Kapat is
            ' rightmost, then Yazdır, then Önizle.
            Dim alt As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft}
            Dim btnKapat As New SimpleButton With {.Text = "Kapat", .DialogResult = DialogResult.Cancel}
            Dim btnYazdir As New SimpleButton With {.Text = "Yazdır"}
            Dim btnOnizle As New SimpleButton With {.Text = "Önizle"}
            AddHandler btnKapat.Click, Sub() Close()
            AddHandler btnYazdir.Click, Sub() Yazdir(False)
            AddHandler btnOnizle.Click, Sub() Yazdir(True)
            ' A double click on a design opens its preview, the same as the Önizle button.
            AddHandler lstDizayn.DoubleClick, Sub() Yazdir(True)
            alt.Controls.AddRange({btnKapat, btnYazdir, btnOnizle})
            ' WinForms docks later-added controls first, so the bottom panel takes its strip
            ' before the list fills the rest.
            Controls.Add(lstDizayn)
            Controls.Add(alt)
            ' Escape closes the form through the cancel button.
            CancelButton = btnKapat
        End Sub

        Private Sub Ekle(ad As String, basSql As String, bas As String(), satSql As String, sat As String())
            _Dizaynlar.Add(New Dizayn With {.Ad = ad, .BaslikSql = basSql, .BaslikAlanlar = bas, .SatirSql = satSql, .SatirAlanlar = sat})
        End Sub

        Private Sub Yazdir(onizle As Boolean)
            Try
                If lstDizayn.SelectedIndex < 0 Then Return
                ' Belge runs both queries here, so a database error lands in the Catch and is
                ' reported through Msg.Hata. Using disposes the document after preview or print.
                Using belge = Me.Belge(lstDizayn.SelectedIndex)
                    If onizle Then
                        ' The preview window is titled with the list entry's text. Its pages are
                        ' drawn as bitmaps, so no printer is needed.
                        OnizlemeGoster(lstDizayn.Items(lstDizayn.SelectedIndex).ToString, belge.Sayfalar())
                    Else
                        Using dlg As New PrintDialog With {.Document = belge, .UseEXDialog = True}
                            ' Printing starts only after OK. Print raises OnBeginPrint, which
                            ' rewinds _Sira before the first page.
                            If dlg.ShowDialog(Me) = DialogResult.OK Then belge.Print()
                        End Using
                    End If
                End Using
            Catch ex As Exception
                Msg.Hata(ex)
            End Try
        End Sub

        ''' <summary>The pages one under the other in a window (drawn without a printer).</summary>
        Private Sub OnizlemeGoster(baslik As String, sayfalar As List(Of Bitmap))
            Using f As New XtraForm With {.Text = baslik, .Size = New Size(900, 760), .StartPosition = FormStartPosition.CenterParent}
                ' Top-down flow with no wrapping and auto scroll stacks the pages in one
                ' scrollable column.
                Dim liste As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown,
                                                       .WrapContents = False, .BackColor = Color.Gray}
                For Each s In sayfalar
                    ' AutoSize shows each 827×1169 page picture at its full pixel size.
                    liste.Controls.Add(New PictureBox With {.Image = s, .SizeMode = PictureBoxSizeMode.AutoSize, .Margin = New Padding(10)})
                Next
                f.Controls.Add(liste)
                f.ShowDialog(Me)
            End Using
        End Sub

        ''' <summary>The pages of design number no (the order of the list), filled with the record's data, as pictures.</summary>
        Public Function Sayfalar(no As Integer) As List(Of Bitmap)
            ' Lets a caller get the filled pages without showing the form. no must be a valid list
            ' index, or the list lookup in Belge throws.
            Using b = Belge(no)
                Return b.Sayfalar()
            End Using
        End Function

        ''' <summary>The printable document of design number no (the order of the list), filled with the record's data.</summary>
        Private Function Belge(no As Integer) As RaporBelgesi
            Dim d = _Dizaynlar(no)
            ' Both queries take the same @Ref value, so header and lines come from one record.
            Dim basTablo = Veri.Tablo(d.BaslikSql, "@Ref", _Ref)
            Dim satTablo = Veri.Tablo(d.SatirSql, "@Ref", _Ref)
            Dim bas As New List(Of String())
            ' The loop steps over name-caption pairs. The Length - 2 bound drops a trailing
            ' unpaired name: 10 entries give i = 0, 2, 4, 6, 8, which is five fields with each
            ' caption at i + 1.
            For i = 0 To d.BaslikAlanlar.Length - 2 Step 2
                ' Only the first row is read. If there is no row or the column is missing, the
                ' value is empty, but the caption still prints.
                Dim deger = If(basTablo.Rows.Count > 0 AndAlso basTablo.Columns.Contains(d.BaslikAlanlar(i)), Metin(basTablo.Rows(0)(d.BaslikAlanlar(i))), "")
                bas.Add({d.BaslikAlanlar(i + 1), deger})
            Next
            Dim basliklar As New List(Of String)
            Dim satirlar As New List(Of String())
            ' Captions at odd indexes become the column headings, in the same order as the values
            ' gathered for each row below.
            For i = 1 To d.SatirAlanlar.Length - 1 Step 2
                basliklar.Add(d.SatirAlanlar(i))
            Next
            For Each r As DataRow In satTablo.Rows
                Dim s As New List(Of String)
                For i = 0 To d.SatirAlanlar.Length - 2 Step 2
                    ' A missing column gives an empty value. Each row therefore has exactly as
                    ' many values as there are headings, which Ciz indexes column by column.
                    s.Add(If(satTablo.Columns.Contains(d.SatirAlanlar(i)), Metin(r(d.SatirAlanlar(i))), ""))
                Next
                satirlar.Add(s.ToArray)
            Next
            Return New RaporBelgesi(d.Ad, bas, basliklar, satirlar)
        End Function

        Private Shared Function Metin(v As Object) As String
            If v Is Nothing OrElse v Is DBNull.Value Then Return ""
            If TypeOf v Is Date Then
                Dim t = CDate(v)
                ' Midnight values print as the short date alone, other times as short date and
                ' time, both in the current culture.
                Return If(t.TimeOfDay = TimeSpan.Zero, t.ToString("d"), t.ToString("g"))
            End If
            ' Both numeric types print with two decimals and group separators from the current
            ' culture, e.g. 1234.5 gives "1,234.50" under en-US.
            If TypeOf v Is Decimal OrElse TypeOf v Is Double Then Return CDec(v).ToString("N2")
            Return v.ToString.Trim
        End Function

        ''' <summary>The printed page(s): the title, the header fields, then the lines as a table continued over pages.</summary>
        Private Class RaporBelgesi
            Inherits PrintDocument

            Private ReadOnly _Baslik As String
            Private ReadOnly _Alanlar As List(Of String())
            Private ReadOnly _Kolonlar As List(Of String)
            Private ReadOnly _Satirlar As List(Of String())
            ''' <summary>
            ''' The index of the next line to draw. It carries over between pages, so each page
            ''' continues where the previous one stopped, and it is zero only while the first page
            ''' is drawn.
            ''' </summary>
            Private _Sira As Integer

            Public Sub New(baslik As String, alanlar As List(Of String()), kolonlar As List(Of String), satirlar As List(Of String()))
                _Baslik = baslik
                _Alanlar = alanlar
                _Kolonlar = kolonlar
                _Satirlar = satirlar
                ' DocumentName is the name the printing system shows for the job, here the
                ' design's title.
                DocumentName = baslik
            End Sub

            Protected Overrides Sub OnBeginPrint(e As PrintEventArgs)
                MyBase.OnBeginPrint(e)
                ' Resetting here makes a repeated Print of the same document start again from the
                ' first line, with the title and header.
                _Sira = 0
            End Sub

            Protected Overrides Sub OnPrintPage(e As PrintPageEventArgs)
                MyBase.OnPrintPage(e)
                ' The printing system keeps requesting pages while Ciz reports lines left.
                e.HasMorePages = Ciz(e.Graphics, e.MarginBounds)
            End Sub

            ''' <summary>The pages as A4 pictures at 100 dpi.</summary>
            Public Function Sayfalar() As List(Of Bitmap)
                ' Rewinds so each call renders the whole document from the first page.
                _Sira = 0
                Dim liste As New List(Of Bitmap)
                Dim devam As Boolean
                Do
                    Dim once = _Sira
                    ' 827×1169 pixels at 100 dpi is 8.27×11.69 inches, A4. The 60-pixel margins
                    ' leave a 707×1049 drawing area (827 − 120, 1169 − 120).
                    Dim b As New Bitmap(827, 1169)
                    b.SetResolution(100, 100)
                    Using g = Graphics.FromImage(b)
                        g.Clear(Color.White)
                        devam = Ciz(g, New Rectangle(60, 60, 707, 1049))
                    End Using
                    liste.Add(b)
                    ' The loop stops when a page after the first draws no line although lines
                    ' remain, e.g. a row taller than the empty area; otherwise it would never end.
                    ' The first page is exempt because the title and header fields alone may fill
                    ' it.
                    If devam AndAlso _Sira = once AndAlso liste.Count > 1 Then Exit Do
                Loop While devam
                Return liste
            End Function

            ''' <summary>Draws the next page into alan: the title and header fields on the first page, then as many lines as fit. True when lines are left.</summary>
            Private Function Ciz(g As Graphics, alan As Rectangle) As Boolean
                Dim y As Single = alan.Top
                Using fBaslik As New Font("Arial", 14, FontStyle.Bold), f As New Font("Arial", 9), fKalin As New Font("Arial", 9, FontStyle.Bold)
                    ' Row height is the font's line height plus 4 for spacing, used for header
                    ' fields, headings and lines alike.
                    Dim h = f.GetHeight(g) + 4
                    ' Only the first page, where _Sira is still 0, gets the title and the header
                    ' fields.
                    If _Sira = 0 Then
                        g.DrawString(_Baslik, fBaslik, Brushes.Black, alan.Left, y)
                        y += fBaslik.GetHeight(g) + 10
                        For Each a In _Alanlar
                            g.DrawString(a(0) & ":", fKalin, Brushes.Black, alan.Left, y)
                            ' Values are drawn in a column 130 units right of the captions' left
                            ' edge.
                            g.DrawString(a(1), f, Brushes.Black, alan.Left + 130, y)
                            y += h
                        Next
                        y += 10
                    End If
                    ' All columns share the width equally, e.g. 707 / 7 ≈ 101 for the order
                    ' design's seven columns. Math.Max keeps a design with no columns from
                    ' dividing by zero.
                    Dim genislik = alan.Width / Math.Max(1, _Kolonlar.Count)
                    For i = 0 To _Kolonlar.Count - 1
                        ' Headings repeat at the top of every page's table. Each is drawn inside
                        ' its cell rectangle, so the text stays within its cell.
                        g.DrawString(_Kolonlar(i), fKalin, Brushes.Black, New RectangleF(alan.Left + i * genislik, y, genislik, h))
                    Next
                    y += h
                    g.DrawLine(Pens.Black, alan.Left, y, alan.Right, y)
                    y += 3
                    ' A line is drawn only if a whole row height still fits above the bottom edge.
                    ' The loop also ends when the lines run out.
                    While _Sira < _Satirlar.Count AndAlso y + h <= alan.Bottom
                        For i = 0 To _Kolonlar.Count - 1
                            g.DrawString(_Satirlar(_Sira)(i), f, Brushes.Black, New RectangleF(alan.Left + i * genislik, y, genislik, h))
                        Next
                        y += h
                        _Sira += 1
                    End While
                End Using
                ' True means lines remain. This serves as HasMorePages when printing and as the
                ' continue flag in Sayfalar.
                Return _Sira < _Satirlar.Count
            End Function
        End Class

    End Class

End Namespace
