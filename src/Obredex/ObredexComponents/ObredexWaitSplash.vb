' Stands in for the ERP library's wait window (ObredexComponents.ObredexWaitSplash): a small "please wait" box over its owner with a changing description.
Namespace ObredexComponents

    ''' <summary>
    ''' Open shows the window, SetDescription changes its text, and Close disposes it. _Pencere and
    ''' _Aciklama are Nothing whenever no window is open.
    ''' </summary>
    Public Class ObredexWaitSplash

        Private ReadOnly _Sahip As Form
        Private _Pencere As Form
        Private _Aciklama As Label

        Public Sub New(sahip As Form)
            _Sahip = sahip
        End Sub

        Public Sub Open()
            ' Closing first means a second Open replaces the earlier window instead of leaving it
            ' behind.
            Close()
            _Aciklama = New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter, .Text = "Lütfen Bekleyiniz ..."}
            _Pencere = New Form With {.FormBorderStyle = FormBorderStyle.FixedSingle, .ControlBox = False, .ShowInTaskbar = False,
                                      .Size = New Size(320, 90), .Text = "Lütfen Bekleyiniz", .StartPosition = FormStartPosition.CenterParent}
            _Pencere.Controls.Add(_Aciklama)
            If _Sahip IsNot Nothing AndAlso _Sahip.Visible Then
                _Pencere.StartPosition = FormStartPosition.Manual
                ' This centres the box on the owner. With owner Left 100 and Width 800, Left is
                ' 100 + (800 - 320) \ 2 = 340.
                _Pencere.Location = New Point(_Sahip.Left + (_Sahip.Width - _Pencere.Width) \ 2, _Sahip.Top + (_Sahip.Height - _Pencere.Height) \ 2)
                _Pencere.Show(_Sahip)
            Else
                _Pencere.Show()
            End If
            ' DoEvents lets the box paint before the caller's blocking work holds the UI thread.
            Application.DoEvents()
        End Sub

        Public Sub SetDescription(aciklama As String)
            ' Before Open or after Close there is no label, so the call does nothing.
            If _Aciklama Is Nothing Then Return
            _Aciklama.Text = aciklama
            Application.DoEvents()
        End Sub

        Public Sub Close()
            If _Pencere IsNot Nothing Then _Pencere.Dispose()
            _Pencere = Nothing
            _Aciklama = Nothing
        End Sub

    End Class

End Namespace
