' Stand-in for DevExpress.XtraSplashScreen: the wait form calls do nothing visible.
Namespace DevExpress.XtraSplashScreen

    Public Class SplashScreenManager
        Inherits Component

        Public Shared Sub ShowDefaultWaitForm(caption As String, description As String)
        End Sub

        Public Shared Sub CloseDefaultWaitForm()
        End Sub
    End Class

End Namespace
