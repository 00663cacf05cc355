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

    ''' <summary>
    ''' Shows f modally, in the program's own message loop (where keys take the way they take for a user), runs one step
    ''' a tick, then closes it; a failed step fails the caller.
    ''' </summary>
    Public Sub Modalda(f As Form, ParamArray adimlar As Action())
        Dim i = 0
        Dim hata As Exception = Nothing
        Using tm As New Timer With {.Interval = 300}
            AddHandler tm.Tick, Sub()
                                    If i < adimlar.Length AndAlso hata Is Nothing Then
                                        Try
                                            adimlar(i)()
                                        Catch ex As Exception
                                            hata = ex
                                        End Try
                                        i += 1
                                    Else
                                        tm.Stop()
                                        f.Close()
                                    End If
                                End Sub
            tm.Start()
            f.ShowDialog()
        End Using
        If hata IsNot Nothing Then Throw New Exception("Adım " & i, hata)
    End Sub

    ''' <summary>Real keys typed on form f of the (virtual) screen, in xdotool's words: "key F2", "key ctrl+Insert", "type 7".</summary>
    Public Sub Klavye(f As Form, tuslar As String)
        Using p = Diagnostics.Process.Start("xdotool", "windowfocus --sync " & f.Handle.ToInt64() & " " & tuslar)
            p.WaitForExit()
        End Using
    End Sub

    ''' <summary>True when the grid's screen shows row h: its scroll offset puts the row inside the visible rows.</summary>
    Public Function Gorunur(v As DevExpress.XtraGrid.Views.Base.ColumnView, h As Integer) As Boolean
        Dim d = CType(v.GridControl.Controls(0), DataGridView)
        Dim ust = Enumerable.Range(0, h).Sum(Function(i) d.Rows(i).Height)
        Return ust >= d.VerticalScrollingOffset AndAlso
            ust + d.Rows(h).Height <= d.VerticalScrollingOffset + d.DisplayRectangle.Height - d.ColumnHeadersHeight
    End Function

    ''' <summary>Picks the row of code in the next pick list T that a job opens (searched, chosen, closed).</summary>
    Public Function Secimde(Of T As Form)(kod As String) As Timer
        Return Diyalogda(Of T)(Sub(l)
                                   Try
                                       CallByName(l, "txtAra", CallType.Get).Text = kod
                                       CallByName(l, "Listele", CallType.Method)
                                       CallByName(l, "Sec", CallType.Method)
                                   Finally
                                       If l.Visible Then l.Close()
                                   End Try
                               End Sub)
    End Function

    ''' <summary>A code no earlier run has used, for test rows that must not meet old ones.</summary>
    Public Function YeniKod(onEk As String) As String
        Return onEk & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpperInvariant()
    End Function

End Module
