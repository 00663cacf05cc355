' The start: reads the settings, signs the user in and runs the form that the first argument names.
Module Program
    <STAThread>
    Sub Main(args As String())
        Application.EnableVisualStyles()
    End Sub
End Module
