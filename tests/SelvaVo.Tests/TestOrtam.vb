Imports ObredexCommon
Imports ObredexCommon.Obredex.Editors

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Shared ground of the tests: the start's sign-in (once), unattended messages, and plain SQL for
' making and reading test data in the stand-in database.
Public Module TestOrtam

    Private girildi As Boolean

    ''' <summary>Signs in as the start does (the settings' user), and answers every question with OK.</summary>
    Public Sub Baslat()
        Messages.Otomatik = True
        Messages.Cevap = DialogResult.OK
        Messages.Gecmis.Clear()
        If girildi Then Exit Sub
        SelvaVo.Program.GirisYap(SelvaVo.Program.Ayarlar())
        girildi = True
    End Sub

    ''' <summary>Runs SQL with @p0, @p1, ... taken from the values; returns the first column of the first row.</summary>
    Public Function Sql(metin As String, ParamArray degerler As Object()) As Object
        Using cn As New SqlConnection(Islemler.Command.Connection.ConnectionString)
            cn.Open()
            Using k As New SqlCommand(metin, cn)
                For i = 0 To degerler.Length - 1
                    k.Parameters.AddWithValue("@p" & i, If(degerler(i), DBNull.Value))
                Next
                Return k.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>The rows that the SQL returns.</summary>
    Public Function Tablo(metin As String, ParamArray degerler As Object()) As DataTable
        Using cn As New SqlConnection(Islemler.Command.Connection.ConnectionString)
            Using k As New SqlCommand(metin, cn)
                For i = 0 To degerler.Length - 1
                    k.Parameters.AddWithValue("@p" & i, If(degerler(i), DBNull.Value))
                Next
                Dim dt As New DataTable
                Using da As New SqlDataAdapter(k)
                    da.Fill(dt)
                End Using
                Return dt
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Runs islem on the next form of type T that is shown after this call (a dialog the job opens, answered as its
    ''' user would), once; uygun narrows which form. Forms that were already open are left alone.
    ''' </summary>
    Public Function Diyalogda(Of T As Form)(islem As Action(Of T), Optional uygun As Func(Of T, Boolean) = Nothing) As Timer
        Dim once = Application.OpenForms.Cast(Of Form).ToList()
        Dim tm As New Timer With {.Interval = 50}
        AddHandler tm.Tick, Sub()
                                Dim d = Application.OpenForms.OfType(Of T).FirstOrDefault(
                                    Function(x) x.Visible AndAlso Not once.Contains(x) AndAlso (uygun Is Nothing OrElse uygun(x)))
                                If d Is Nothing Then Return
                                tm.Stop()
                                islem(d)
                            End Sub
        tm.Start()
        Return tm
    End Function

    ''' <summary>Runs is_ with the signed-in user holding another rights code (e.g. YETKISIZ, which allows nothing).</summary>
    Public Sub YetkiIle(kod As String, is_ As Action)
        Dim eski = Islemler.KulInfo.KULYETKIKOD
        Islemler.KulInfo.KULYETKIKOD = kod
        Try
            is_()
        Finally
            Islemler.KulInfo.KULYETKIKOD = eski
        End Try
    End Sub

    ''' <summary>Runs is_ under another application kind (the settings' Uygulama).</summary>
    Public Sub UygulamaIle(u As Obredex.Enums.Uygulama, is_ As Action)
        Dim eski = Islemler.Uygulama
        Islemler.Uygulama = u
        Try
            is_()
        Finally
            Islemler.Uygulama = eski
        End Try
    End Sub

    ''' <summary>A key pressed in an editor, as the user does.</summary>
    Public Sub Tus(c As Control, Optional k As Keys = Keys.Enter)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
            Invoke(c, {New KeyEventArgs(k)})
    End Sub

    ''' <summary>A code no earlier run has used, for test rows that must not meet old ones.</summary>
    Public Function YeniKod(onEk As String) As String
        Return onEk & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpperInvariant()
    End Function

End Module
