' Stands in for the ERP library's bulk mail screen (ObredexCrmForms.FrmTopluMail): one mail per supplier with the lines of its quote request, sent over SMTP.
Imports System.Net.Mail
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Namespace ObredexCrmForms

    Public Class FrmTopluMail
        Inherits XtraForm

        ''' <summary>The mail server and the sender; the start may set them from its settings.</summary>
        Public Shared Property SmtpSunucu As String = "127.0.0.1"
        ''' <summary>
        ''' These are shared by every instance and read each time Gonder runs. A change made before
        ''' sending applies to the next send.
        ''' </summary>
        Public Shared Property SmtpPort As Integer = 25
        Public Shared Property Gonderen As String = "satinalma@localhost"

        ''' <summary>
        ''' Each item is one mail to one supplier. Gonder writes Durum, and the grid shows it.
        ''' </summary>
        Public Class TopluMailModel
            Public Property MusteriKodu As String
            Public Property MusteriUnvani As String
            Public Property Adres As String
            Public Property TekRefNo As Integer
            Public Property Durum As String = ""
        End Class

        Public ReadOnly txtKonu As New TextEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly txtMesaj As New MemoEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly GridControl1 As New GridControl With {.Dock = DockStyle.Fill}
        Public ReadOnly GridView1 As New GridView(GridControl1)
        ''' <summary>
        ''' This is the caller's own list object. The Durum values that Gonder writes are therefore
        ''' visible to the caller after the form closes.
        ''' </summary>
        Private ReadOnly _Liste As List(Of TopluMailModel)
        Private ReadOnly Msg As New ObredexCommon.Obredex.Editors.Messages()

        Public Sub New(liste As List(Of TopluMailModel))
            _Liste = liste
            Text = "Toplu E-Posta"
            Size = New Size(760, 560)
            StartPosition = FormStartPosition.CenterParent
            txtKonu.Text = "Fiyat Teklifi Talebi"
            txtMesaj.Text = "Aşağıdaki malzemeler için fiyat teklifinizi rica ederiz."
            GridControl1.MainView = GridView1
            GridView1.OptionsBehavior.Editable = False
            GridView1.Columns.AddVisible("MusteriKodu", "Kod")
            GridView1.Columns.AddVisible("MusteriUnvani", "Ünvan")
            GridView1.Columns.AddVisible("Adres", "E-Posta")
            GridView1.Columns.AddVisible("TekRefNo", "Teklif No")
            GridView1.Columns.AddVisible("Durum", "Durum")
            ' The list raises no change notifications, so Gonder calls RefreshDataSource to make
            ' the new Durum values appear.
            GridControl1.DataSource = New BindingSource With {.DataSource = _Liste}
            Dim giris As New TableLayoutPanel With {.Dock = DockStyle.Top, .Height = 140, .ColumnCount = 2, .RowCount = 2, .Padding = New Padding(4)}
            giris.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 70))
            giris.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
            giris.RowStyles.Add(New RowStyle(SizeType.Absolute, 28))
            giris.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
            giris.Controls.Add(New Label With {.Text = "Konu", .Dock = DockStyle.Fill}, 0, 0)
            giris.Controls.Add(txtKonu, 1, 0)
            giris.Controls.Add(New Label With {.Text = "Mesaj", .Dock = DockStyle.Fill}, 0, 1)
            giris.Controls.Add(txtMesaj, 1, 1)
            Dim alt As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft}
            Dim btnKapat As New SimpleButton With {.Text = "Kapat", .DialogResult = DialogResult.Cancel}
            Dim btnGonder As New SimpleButton With {.Text = "Gönder"}
            AddHandler btnGonder.Click, Sub()
                                            Dim n = Gonder()
                                            ' Shows, for example, "3 / 5 ...". The second argument
                                            ' is True whenever at least one row was not sent.
                                            Msg.Mesaj(n & " / " & _Liste.Count & " E-Posta Gönderildi ...", n < _Liste.Count)
                                        End Sub
            alt.Controls.AddRange({btnKapat, btnGonder})
            Controls.Add(GridControl1)
            Controls.Add(giris)
            Controls.Add(alt)
            CancelButton = btnKapat
        End Sub

        ''' <summary>Sends each row its mail; Durum tells what happened. Returns the number sent.</summary>
        Public Function Gonder() As Integer
            Dim sayi = 0
            ' One SMTP client serves every row and is disposed after the loop.
            Using smtp As New SmtpClient(SmtpSunucu, SmtpPort)
                For Each m In _Liste
                    Try
                        ' A row with no address is skipped and its reason recorded. It does not
                        ' count toward the number sent.
                        If String.IsNullOrWhiteSpace(m.Adres) Then
                            m.Durum = "E-posta adresi yok"
                            Continue For
                        End If
                        ' The address is trimmed. The body comes from Metin, which queries the
                        ' database for each row. An invalid address, a failed query or a failed
                        ' send only marks that row, and the loop goes on.
                        Using mail As New MailMessage(Gonderen, m.Adres.Trim, txtKonu.Text.Trim, Metin(m))
                            smtp.Send(mail)
                        End Using
                        m.Durum = "Gönderildi"
                        sayi += 1
                    Catch ex As Exception
                        ' Only rows that reach this point are not counted. sayi grows only after a
                        ' send completes.
                        m.Durum = "Hata: " & ex.Message
                    End Try
                Next
            End Using
            ' Refreshes the grid so that each row's new Durum is shown.
            GridControl1.RefreshDataSource()
            Return sayi
        End Function

        ''' <summary>The mail text: the greeting, the message and the lines of quote request TekRefNo.</summary>
        Private Function Metin(m As TopluMailModel) As String
            Dim sb As New Text.StringBuilder
            ' The mail opens with a greeting to the supplier's title, a blank line, the typed
            ' message and another blank line.
            sb.AppendLine("Sayın " & m.MusteriUnvani & ",").AppendLine().AppendLine(txtMesaj.Text.Trim).AppendLine()
            sb.AppendLine("Teklif No: " & m.TekRefNo)
            ' Gets one line per SATTEKHAR row of the quote, in line order. Quantity and unit come
            ' from the quote line unless they are zero or empty. For example, a quote quantity of
            ' 0 with TALMIKTAR 12 yields 12. Lines with no request row get empty code and name.
            Dim satirlar = ObredexForms.Veri.Tablo("SELECT T.TALSTKKOD, T.TALSTKCINS, " &
                "CASE WHEN ISNULL(H.SATTEKHARTEDMIKTAR,0)=0 THEN T.TALMIKTAR ELSE H.SATTEKHARTEDMIKTAR END AS MIKTAR, " &
                "CASE WHEN ISNULL(H.SATTEKHARTEDBIRIM,'')='' THEN T.TALSTKBRM ELSE H.SATTEKHARTEDBIRIM END AS BIRIM " &
                "FROM SATTEKHAR H WITH(NOLOCK) LEFT JOIN SATTALEP T WITH(NOLOCK) ON T.TALID=H.SATTEKHARTALID WHERE H.SATTEKHARFISID=@Id ORDER BY H.SATTEKHARID", "@Id", m.TekRefNo)
            For Each r As DataRow In satirlar.Rows
                ' A NULL quantity prints as 0. N2 always gives two decimals in the current
                ' culture, so 12 prints as "12.00" or "12,00".
                sb.AppendLine(String.Format("- {0} {1}: {2:N2} {3}", r(0).ToString.Trim, r(1).ToString.Trim, If(r(2) Is DBNull.Value, 0D, CDec(r(2))), r(3).ToString.Trim))
            Next
            ' The mail is signed with the signed-in user's name.
            sb.AppendLine().AppendLine(ObredexCommon.Islemler.KulAdi)
            Return sb.ToString
        End Function

    End Class

End Namespace
