' Stands in for the ERP library's picture viewer (ObredexPreview.FrmResim): the pictures given to imageSlider1, large, one at a time.
Imports DevExpress.XtraEditors.Controls

Namespace ObredexPreview

    ''' <summary>
    ''' The caller adds the pictures to imageSlider1 before showing the form. The &lt; and &gt;
    ''' buttons and the arrow keys move between them.
    ''' </summary>
    Public Class FrmResim
        Inherits DevExpress.XtraEditors.XtraForm

        Public ReadOnly imageSlider1 As New ImageSlider With {.Dock = DockStyle.Fill, .LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze}

        Public Sub New()
            Text = "Resim"
            Size = New Size(900, 680)
            StartPosition = FormStartPosition.CenterParent
            ' KeyPreview sends keys to OnKeyDown before the focused control gets them. Escape then
            ' closes the form, and Left and Right move the slider whichever control has focus.
            KeyPreview = True
            Dim alt As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36}
            Dim btnGeri As New DevExpress.XtraEditors.SimpleButton With {.Text = "<"}
            Dim btnIleri As New DevExpress.XtraEditors.SimpleButton With {.Text = ">"}
            AddHandler btnGeri.Click, Sub() imageSlider1.SlidePrev()
            AddHandler btnIleri.Click, Sub() imageSlider1.SlideNext()
            alt.Controls.Add(btnGeri)
            alt.Controls.Add(btnIleri)
            Controls.Add(imageSlider1)
            Controls.Add(alt)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            ' The base call runs first so KeyDown handlers still see the key.
            MyBase.OnKeyDown(e)
            Select Case e.KeyCode
                Case Keys.Escape : Close()
                Case Keys.Left : imageSlider1.SlidePrev()
                Case Keys.Right : imageSlider1.SlideNext()
            End Select
        End Sub

    End Class

End Namespace
