' Stand-in for DevExpress.XtraSplashScreen: the default wait form, a small window with a caption and a description while the caller works.
Namespace DevExpress.XtraSplashScreen

    Public Class SplashScreenManager
        Inherits Component

        Private Shared _bekle As Form

        ''' <summary>Shows the wait form (one at a time) and paints it at once, as the caller keeps the UI thread busy.</summary>
        Public Shared Sub ShowDefaultWaitForm(caption As String, description As String)
            If _bekle IsNot Nothing Then Throw New InvalidOperationException("The wait form is already shown.")
            _bekle = New Form With {.FormBorderStyle = FormBorderStyle.FixedSingle, .ControlBox = False, .ShowInTaskbar = False,
                .TopMost = True, .StartPosition = FormStartPosition.CenterScreen, .Size = New Size(260, 90)}
            _bekle.Controls.Add(New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter,
                .Text = caption & Environment.NewLine & description})
            _bekle.Show()
            _bekle.Refresh()
        End Sub

        ''' <summary>Closes the wait form; throws when none is shown.</summary>
        Public Shared Sub CloseDefaultWaitForm()
            If _bekle Is Nothing Then Throw New InvalidOperationException("The wait form is not shown.")
            _bekle.Dispose()
            _bekle = Nothing
        End Sub
    End Class

End Namespace
