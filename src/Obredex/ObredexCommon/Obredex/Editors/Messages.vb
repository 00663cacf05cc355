' Stands in for the ERP library's message boxes (ObredexCommon.Obredex.Editors.Messages): errors, notices, yes/no questions and toasts, in Turkish.
Namespace ObredexCommon.Obredex.Editors

    ''' <summary>
    ''' Shows messages with the given title and owner form. Every text is first added to the shared
    ''' Gecmis list; when Otomatik is set, that is all that happens.
    ''' </summary>
    Public Class Messages

        ''' <summary>
        ''' Several names share each value, so, for example, Error and Kirmizi compare equal to Hata
        ''' in BildirimAlert's color choice.
        ''' </summary>
        Public Enum BildirimTipi
            Hata = 0
            [Error] = 0
            Kirmizi = 0
            Basarili = 1
            Success = 1
            Yesil = 1
            Bilgi = 2
        End Enum

        ''' <summary>
        ''' Unattended mode (tests, batch runs): nothing is shown, every text is added to Gecmis and
        ''' Sor answers Cevap.
        ''' </summary>
        Public Shared Property Otomatik As Boolean
        ''' <summary>
        ''' In unattended mode Sor returns this. OK stands for "yes", the same value Sor returns for
        ''' a Yes click.
        ''' </summary>
        Public Shared Property Cevap As DialogResult = DialogResult.OK
        ''' <summary>
        ''' Shared by all instances and never cleared here, so it keeps every text recorded since
        ''' start.
        ''' </summary>
        Public Shared ReadOnly Property Gecmis As New List(Of String)

        Private ReadOnly _Baslik As String
        Private ReadOnly _Sahip As Form

        Public Sub New()
            Me.New(Nothing, Nothing)
        End Sub

        Public Sub New(applicationName As String)
            Me.New(applicationName, Nothing)
        End Sub

        ''' <summary>
        ''' An empty or Nothing name falls back to Islemler.ApplicationName. A Nothing owner shows
        ''' the boxes without an owner form.
        ''' </summary>
        Public Sub New(applicationName As String, owner As Form)
            _Baslik = If(String.IsNullOrEmpty(applicationName), Islemler.ApplicationName, applicationName)
            _Sahip = owner
        End Sub

        Public ReadOnly Property AskNew As String = "Ekrandaki Bilgiler Kaydedilmedi. Yeni Kayıt Açmak İstediğinizden Emin misiniz ..."
        Public ReadOnly Property AskSave As String = "Ekrandaki Bilgileri Kaydetmek İstediğinizden Emin misiniz ..."
        Public ReadOnly Property AskDelete As String = "Kaydı Silmek İstediğinizden Emin misiniz ..."
        Public ReadOnly Property Saved As String = "Kayıt Başarıyla Tamamlandı ..."
        Public ReadOnly Property BaslikHata As String = "Hata"
        Public ReadOnly Property BaslikBasarili As String = "Başarılı"
        Public ReadOnly Property KayitBasarili As String = "Kayıt Başarıyla Tamamlandı ..."

        ''' <summary>
        ''' The lock lets calls from several threads add to the shared list.
        ''' </summary>
        Private Sub Kaydet(metin As String)
            SyncLock Gecmis
                Gecmis.Add(metin)
            End SyncLock
        End Sub

        ''' <summary>Shows an error with its details.</summary>
        Public Sub Hata(ex As Exception)
            ' Only the message is recorded, but the box below shows the message followed by the
            ' full exception text with its stack trace.
            Kaydet("Hata: " & ex.Message)
            If Otomatik Then Return
            MessageBox.Show(_Sahip, ex.Message & Environment.NewLine & Environment.NewLine & ex.ToString, _Baslik & " - Hata",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub

        ''' <summary>A notice; uyari=True shows it as a warning, False as information.</summary>
        Public Sub Mesaj(metin As String, uyari As Boolean)
            Kaydet(metin)
            If Otomatik Then Return
            MessageBox.Show(_Sahip, metin, _Baslik, MessageBoxButtons.OK,
                            If(uyari, MessageBoxIcon.Warning, MessageBoxIcon.Information))
        End Sub

        ''' <summary>A yes/no question: OK means yes, Cancel no. hayirVarsayilan makes "No" the default button.</summary>
        Public Function Sor(metin As String, Optional hayirVarsayilan As Boolean = False) As DialogResult
            Kaydet(metin)
            If Otomatik Then Return Cevap
            Dim r = MessageBox.Show(_Sahip, metin, _Baslik, MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                                    If(hayirVarsayilan, MessageBoxDefaultButton.Button2, MessageBoxDefaultButton.Button1))
            ' Yes becomes OK and No becomes Cancel, so callers compare with OK and not with Yes.
            Return If(r = DialogResult.Yes, DialogResult.OK, DialogResult.Cancel)
        End Function

        ''' <summary>A toast in the corner of the screen that closes itself; the numeric and text extras are not used.</summary>
        Public Function BildirimAlert(baslik As String, metin As String, tip As BildirimTipi, kod As String,
                                      s1 As Integer, s2 As Integer, s3 As Integer, s4 As Integer, s5 As Integer,
                                      e1 As String, e2 As String, e3 As String, e4 As String) As Boolean
            Kaydet(baslik & ": " & metin)
            If Otomatik Then Return True
            ' Basarili (and its aliases) gives green, Hata gives red, and any other value, such as
            ' Bilgi, gives blue.
            Dim f As New Form With {
                .FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False, .TopMost = True,
                .StartPosition = FormStartPosition.Manual, .Size = New Size(320, 90),
                .BackColor = If(tip = BildirimTipi.Basarili, Color.FromArgb(4, 105, 39),
                                If(tip = BildirimTipi.Hata, Color.FromArgb(190, 30, 45), Color.FromArgb(16, 110, 190)))}
            Dim ekran = Screen.PrimaryScreen.WorkingArea
            ' Places the toast at the bottom right of the primary screen's working area with a
            ' 10-pixel margin. For example, a 1920 x 1040 area gives X = 1920 - 320 - 10 = 1590
            ' and Y = 1040 - 90 - 10 = 940.
            f.Location = New Point(ekran.Right - f.Width - 10, ekran.Bottom - f.Height - 10)
            f.Controls.Add(New Label With {.Dock = DockStyle.Fill, .ForeColor = Color.White, .Padding = New Padding(8),
                                           .Text = baslik & Environment.NewLine & metin})
            ' A Tick-based timer that closes the toast after 4000 ms.
            Dim t As New Timer With {.Interval = 4000}
            AddHandler t.Tick, Sub()
                                   t.Stop()
                                   f.Close()
                               End Sub
            ' The timer is disposed when the form closes, whether the timer or something else
            ' closed it.
            AddHandler f.FormClosed, Sub() t.Dispose()
            ' Show is non-modal, so the method returns at once and always returns True.
            f.Show()
            t.Start()
            Return True
        End Function

    End Class

End Namespace
