' Applies a numeric display format with a chosen number of decimal places to a grid column or text
' editor, and expands shorthand date entries typed into a text editor. Ayar sends its decimal
' count and target to Islem, which picks a branch by the target's exact runtime type. For text
' editors, Islem also hooks TextStyle to TextChanged, which recolours the editor whenever its
' value changes. Tarih stands alone and rewrites the editor's text in place as a day.month.year
' date.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace Compoments.Edit
Public Class obredexMiktar
    ''' <summary>
    ''' Messages object tied to the application name; it is used only by Tarih's error path to
    ''' report a bad date.
    ''' </summary>
    Dim Msg As New ObredexCommon.Obredex.Editors.Messages(ObredexCommon.Islemler.ApplicationName)

    Public Sub Ayar(HaneBoy As Integer, sender As Object)
        Try
            Call Islem(HaneBoy, sender)
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' The format string is "n" followed by HaneBoy, so HaneBoy 2 gives "n2" and shows 1234.5 as
    ''' 1,234.50 in a culture with comma grouping.
    ''' </summary>
    Private Sub Islem(HaneBoy As Integer, sender As Object)
        Try
            Dim fi As New FormatInfo With {
                .FormatType = FormatType.Numeric,
                .FormatString = "n" & HaneBoy
            }
            ' Declared as Object, so the property calls below are late-bound.
            Dim Edt As Object = Nothing
            ' Matches only the exact types GridColumn and TextEdit, so a subclass of either falls
            ' through and nothing is changed.
            Select Case sender.GetType()
                Case GetType(GridColumn)
                    Dim Repo As New RepositoryItemTextEdit
                    Repo.DisplayFormat.FormatType = fi.FormatType
                    Repo.DisplayFormat.FormatString = fi.FormatString
                    Repo.EditFormat.FormatType = fi.FormatType
                    Repo.EditFormat.FormatString = fi.FormatString
                    Repo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                    TryCast(sender, GridColumn).ColumnEdit = Repo
                    TryCast(sender, GridColumn).DisplayFormat.FormatType = FormatType.Numeric 'düz girildiğinde yanına virgül vs koymuyor düz yazı oluyor. format atamazsam hem sağa spalı hem de yanına bi binlik ayracı. 
                    TryCast(sender, GridColumn).DisplayFormat.FormatString = "n" & HaneBoy
                Case GetType(TextEdit)
                    Edt = TryCast(sender, TextEdit)
                    Edt.Properties.DisplayFormat.FormatType = fi.FormatType
                    Edt.Properties.DisplayFormat.FormatString = fi.FormatString
                    Edt.Properties.EditFormat.FormatType = fi.FormatType
                    Edt.Properties.EditFormat.FormatString = fi.FormatString
                    Edt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                    ' The numeric zero is converted to the string "0", which is shown when the
                    ' value is null.
                    Edt.Properties.NullText = 0
                    Edt.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
                    Edt.Properties.MaskSettings.Set("mask", "n" & HaneBoy)
                    Edt.Properties.UseMaskAsDisplayFormat = True
                    ' Removing the handler first keeps a second Ayar call on the same editor from
                    ' attaching TextStyle twice.
                    RemoveHandler TryCast(sender, TextEdit).TextChanged, AddressOf TextStyle
                    AddHandler TryCast(sender, TextEdit).TextChanged, AddressOf TextStyle
            End Select

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Empty or null values reset to transparent with black text; a negative value gets the skin's
    ''' critical colour with white text; a non-numeric value makes CDec throw, and the exception is
    ''' rethrown.
    ''' </summary>
    Private Sub TextStyle(sender As Object, e As EventArgs)
        Try
            If TryCast(sender, TextEdit).EditValue Is Nothing Then
                CType(TryCast(sender, TextEdit).Properties, RepositoryItem).Appearance.BackColor = Color.Transparent
                CType(TryCast(sender, TextEdit).Properties, RepositoryItem).Appearance.ForeColor = Color.Black
                Exit Sub
            End If

            If TryCast(sender, TextEdit).EditValue.ToString() = "" Then
                CType(TryCast(sender, TextEdit).Properties, RepositoryItem).Appearance.BackColor = Color.Transparent
                CType(TryCast(sender, TextEdit).Properties, RepositoryItem).Appearance.ForeColor = Color.Black
                Exit Sub
            End If
            If CDec(TryCast(sender, TextEdit).EditValue) < 0 Then
                CType(TryCast(sender, TextEdit).Properties, RepositoryItem).Appearance.BackColor = CType(DevExpress.LookAndFeel.DXSkinColors.ForeColors.Critical, Color)
                CType(TryCast(sender, TextEdit).Properties, RepositoryItem).Appearance.ForeColor = Color.White
            Else
                CType(TryCast(sender, TextEdit).Properties, RepositoryItem).Appearance.BackColor = Color.Transparent
                CType(TryCast(sender, TextEdit).Properties, RepositoryItem).Appearance.ForeColor = Color.Black
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Public Sub Tarih(Sender As Object)
        Try


            Dim Dtm As String = TryCast(Sender, TextEdit).Text
            If Dtm = "" Then
            ElseIf Dtm <> "" Then
                ' A star at both ends, including a lone "*", means now.
                If Dtm(0).ToString = "*" And Dtm(Dtm.Length - 1).ToString = "*" Then
                    Dtm = Now
                ElseIf Dtm(0).ToString = "*" And Dtm(Dtm.Length - 1).ToString <> "*" Then
                    ' A leading star offsets from now by the remaining number, so "*5" is five
                    ' days ahead and "*-1" is yesterday.
                    Dtm = Now.AddDays(Dtm.Replace("*", ""))
                ElseIf Dtm(0).ToString <> "*" And Dtm(Dtm.Length - 1).ToString = "*" Then
                    Dtm = Now.AddDays(Dtm.Replace("*", ""))
                ElseIf Dtm.Length = 2 Or Dtm.Length = 1 Then
                    ' "7" becomes the 7th of the current month and year.
                    Dtm = New Date(Now.Year, Now.Month, CInt(Dtm))
                End If
                ' Text matching no shorthand is parsed as typed by CDate, and any time of day is
                ' dropped by the format.
                TryCast(Sender, TextEdit).Text = CDate(Dtm).ToString("dd.MM.yyyy")
            End If


        Catch ex As Exception
            ' On any parse failure the user is warned and focus returns to the editor, leaving its
            ' text unchanged.
            Msg.Mesaj("Geçersiz Tarih Girişi", True)
            CType(TryCast(Sender, TextEdit), Control).Focus()
        End Try
    End Sub

End Class
End Namespace
