' Builds a stock report that suggests how much of each item to reorder. For each stock card, it
' totals movement quantities over a date range, averages the total per month and multiplies that
' by an entered factor. It then subtracts the current balance and prices the result. Two code
' editors bound the item range, and their single button switches between picking and clearing as
' their text changes. SimpleButton1 checks the inputs, builds SQL from optional filter fragments
' and binds the result to the grid. The grid supports export, row numbering, layout handling and a
' detail view on double-click.
Imports ObredexCommon.Islemler
Imports DevExpress.Utils
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraSplashScreen
Imports ObredexCommon.Obredex.Editors
Imports DevExpress.XtraGrid.Views.Grid
Public Class frm_rpr_stkaylik
    Private Msg As New ObredexCommon.Obredex.Editors.Messages
    Private sirketname As String = ObredexCommon.Islemler.SirketName
    ''' <summary>
    ''' The form owns this one connection for every report run, and each run closes it both before
    ''' and after use.
    ''' </summary>
    Private Baglan As New SqlConnection(ObredexCommon.Islemler.Command.Connection.ConnectionString)

    ''' <summary>
    ''' Handles both code editors. The button's current kind decides the action: Ellipsis opens the
    ''' stock list dialog and copies the code of the first selected item, while any other kind
    ''' clears the text. The text change then fires the handler below, which flips the button kind.
    ''' </summary>
    Private Sub TextEdit3_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TextEdit3.ButtonClick, ButtonEdit1.ButtonClick
        Try
            If CType(sender, DevExpress.XtraEditors.ButtonEdit).Properties.Buttons(0).Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                Using LStk As New ObredexStokForms.FrmListStk(True)
                    If LStk.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                        CType(sender, DevExpress.XtraEditors.ButtonEdit).Text = LStk.Result(0).StkKod
                        Return
                    End If
                End Using
            Else
                CType(sender, DevExpress.XtraEditors.ButtonEdit).Text = ""
                Return
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the button kind matched to the content, so an empty editor offers picking (Ellipsis)
    ''' and a filled one offers clearing (Delete).
    ''' </summary>
    Private Sub ButtonEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles ButtonEdit1.EditValueChanged, TextEdit3.EditValueChanged
        Try
            Dim TxtStkKod As DevExpress.XtraEditors.ButtonEdit
            TxtStkKod = CType(sender, DevExpress.XtraEditors.ButtonEdit)
            If TxtStkKod.Text = "" Then
                TxtStkKod.Properties.Buttons(0).Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis
            Else
                TxtStkKod.Properties.Buttons(0).Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Closes a connection left open by an earlier run, so the Open call below does not
            ' fail on an already open connection.
            If Baglan.State = ConnectionState.Open Then
                Baglan.Close()
            End If
            Dim aylik As Integer = 0
            If txttar1.Text.Trim = "" Then
                Msg.Mesaj("Lütfen İlk Tarihi Seçiniz ...", True)
                txttar1.Focus()
                Return
            End If
            If txttar2.Text.Trim = "" Then
                Msg.Mesaj("Lütfen Son Tarihi Seçiniz ...", True)
                txttar2.Focus()
                Return
            End If
            ' Counts months inclusively by calendar-month boundaries: 15 Jan to 3 Mar gives 2 + 1
            ' = 3, and two dates in the same month give 1. A result of zero or less stops the run,
            ' so the divisor @aylik is at least 1.
            aylik = CInt(DateDiff(DateInterval.Month, CDate(txttar1.Text.Trim), CDate(txttar2.Text.Trim))) + 1
            If aylik <= 0 Then
                Msg.Mesaj("Lütfen İlk Tarihi Son Tarihten Önce Seçiniz ...", True)
                txttar1.Focus()
                Return
            End If
            ' Rejects only empty text or the exact text "0" as the factor.
            If txtcarpan.Text.Trim = "" Or txtcarpan.Text.Trim = "0" Then
                Msg.Mesaj("Lütfen Çarpan Sayısını Giriniz ...", True)
                txtcarpan.Focus()
                Return
            End If
            Baglan.Open()
            Dim tar1 As String = ""
            ' Builds the date filter for the movement subqueries. Both dates are required above,
            ' so the branch with both bounds is the one reached here, and the other branches
            ' mirror the conditional parameters added below.
            If txttar1.Text.ToString = "" And txttar2.Text.ToString = "" Then
                tar1 = ""
            End If
            If txttar1.Text.ToString <> "" And txttar2.Text.ToString = "" Then
                tar1 = " and STKHARTAR>=@tar1"
            End If
            If txttar1.Text.ToString = "" And txttar2.Text.ToString <> "" Then
                tar1 = " and STKHARTAR<=@tar2"
            End If
            If txttar1.Text.ToString <> "" And txttar2.Text.ToString <> "" Then
                tar1 = " and STKHARTAR>=@tar1 and STKHARTAR<=@tar2"
            End If

            ' Builds the code range filter for movement rows. Either end may be empty, and the
            ' comparisons are string comparisons on codes.
            Dim kod1 As String = ""
            If TextEdit3.Text.ToString = "" And ButtonEdit1.Text.ToString = "" Then
                kod1 = ""
            End If
            If TextEdit3.Text.ToString <> "" And ButtonEdit1.Text.ToString = "" Then
                kod1 = " and STKHARSTKKOD>=@kod1"
            End If
            If TextEdit3.Text.ToString = "" And ButtonEdit1.Text.ToString <> "" Then
                kod1 = " and STKHARSTKKOD<=@kod2"
            End If
            If TextEdit3.Text.ToString <> "" And ButtonEdit1.Text.ToString <> "" Then
                kod1 = " and STKHARSTKKOD>=@kod1 and STKHARSTKKOD<=@kod2"
            End If
            ' Applies the same range to the stock cards themselves. The @kod1 and @kod2 parameters
            ' are added below only when the matching editor has text, so the fragments and the
            ' parameters always agree.
            Dim stkkod As String = ""
            If TextEdit3.Text.ToString = "" And ButtonEdit1.Text.ToString = "" Then
                stkkod = ""
            End If
            If TextEdit3.Text.ToString <> "" And ButtonEdit1.Text.ToString = "" Then
                stkkod = " and STKKOD>=@kod1"
            End If
            If TextEdit3.Text.ToString = "" And ButtonEdit1.Text.ToString <> "" Then
                stkkod = " and STKKOD<=@kod2"
            End If
            If TextEdit3.Text.ToString <> "" And ButtonEdit1.Text.ToString <> "" Then
                stkkod = " and STKKOD>=@kod1 and STKKOD<=@kod2"
            End If

            ' The failure path also closes this wait form, so it never stays on screen after an
            ' error.
            SplashScreenManager.ShowDefaultWaitForm("Lütfen Bekleyiniz", "Yükleniyor ...")

            Dim kmt As New SqlCommand
            kmt.Connection = Baglan
            ' The inner table ss gives, per stock card, the flag 2 quantity total cast to a whole
            ' number, the flag 1 total, and the price from the row with STKFIYNO=1 and
            ' STKFIYITEMNO=1 (0 if none). Outside it, the average is the flag 2 total divided by
            ' @aylik. SIPMIKTAR is the rounded average times @carpan minus STKBAKIYE, held at 0 or
            ' more, and SIPTUTAR is SIPMIKTAR times the price. Example: a total of 100 over 3
            ' months gives 33.33, rounded to 33; with factor 2 and balance 20 this gives 66 - 20 =
            ' 46 units, or 230 at price 5. sirketname is joined into the text as the database
            ' prefix. Items with a zero flag 2 total are dropped unless chksatilmayan is checked.
            kmt.CommandText = "select *,ss.SATISMIKTARTOPLAMI/@aylik AS 'Ortalama'," & vbNewLine &
                "CASE WHEN ((CAST((ss.SATISMIKTARTOPLAMI/@aylik)AS numeric(28,0))*@carpan)-STKBAKIYE)<=0 THEN 0 ELSE ((CAST((ss.SATISMIKTARTOPLAMI/@aylik)AS numeric(28,0))*@carpan)-STKBAKIYE) END as SIPMIKTAR," & vbNewLine &
                "(CASE WHEN ((CAST((ss.SATISMIKTARTOPLAMI/@aylik)AS numeric(28,0))*@carpan)-STKBAKIYE)<=0 THEN 0 ELSE ((CAST((ss.SATISMIKTARTOPLAMI/@aylik)AS numeric(28,0))*@carpan)-STKBAKIYE) END)*ALISFIYAT AS SIPTUTAR from (Select STKKOD , STKCINSI ,STKBIRIM ,STKBAKIYE ," & vbNewLine &
                "CAST((Select ISNULL(SUM(STKHARMIKTAR),0) FROM " & sirketname & "..STKHAR WHERE STKHARSTKKOD=STKKOD " & tar1 & "  " & kod1 & " And STKHARGCFLAG = 2)As NUMERIC(28,0)) As 'SATISMIKTARTOPLAMI'," & vbNewLine &
                "CAST((SELECT ISNULL(SUM(STKHARMIKTAR),0) FROM " & sirketname & "..STKHAR WHERE STKHARSTKKOD=STKKOD " & tar1 & "  " & kod1 & " AND STKHARGCFLAG=1)as NUMERIC(28,2)) AS 'ALISMIKTARTOPLAMI'," & vbNewLine &
                "ISNULL(CAST((SELECT TOP 1  STKFIYTUTAR  FROM " & sirketname & "..STKFIYAT WHERE STKFIYSTKKOD=STKKOD AND STKFIYNO=1 AND STKFIYITEMNO=1 ) AS NUMERIC(28,2)),0) AS ALISFIYAT" & vbNewLine &
                "FROM " & sirketname & "..STKKART WITH(NOLOCK) WHERE 1=1 " & stkkod & ")ss where 1=1 " & If(chksatilmayan.Checked, "", " AND ss.SATISMIKTARTOPLAMI>0 ") & " order BY STKKOD ASC"
            ' Both values are sent as text, and SQL Server converts them to numbers where the
            ' arithmetic uses them.
            kmt.Parameters.Add("@aylik", SqlDbType.VarChar).Value = aylik.ToString
            kmt.Parameters.Add("@carpan", SqlDbType.VarChar).Value = txtcarpan.Text.Trim
            If txttar1.Text.ToString <> "" Then
                ' The yyyyMMdd form is read the same way under any SQL Server date-format setting
                ' when the server converts it to a date.
                kmt.Parameters.Add("@tar1", SqlDbType.VarChar).Value = CType(txttar1.EditValue, Date).ToString("yyyyMMdd")
            End If
            If txttar2.Text.ToString <> "" Then
                kmt.Parameters.Add("@tar2", SqlDbType.VarChar).Value = CType(txttar2.EditValue, Date).ToString("yyyyMMdd")
            End If
            If TextEdit3.Text.ToString <> "" Then
                kmt.Parameters.Add("@kod1", SqlDbType.VarChar).Value = TextEdit3.EditValue.ToString
            End If
            If ButtonEdit1.Text.ToString <> "" Then
                kmt.Parameters.Add("@kod2", SqlDbType.VarChar).Value = ButtonEdit1.EditValue.ToString
            End If
            ' The adapter reads over the connection already opened above, and the connection is
            ' closed right after the grid is bound.
            Dim da As New SqlDataAdapter(kmt)
            Dim dt As New DataTable
            da.Fill(dt)
            GridControl1.DataSource = dt

            If Baglan.State = ConnectionState.Open Then
                Baglan.Close()
            End If
            SplashScreenManager.CloseDefaultWaitForm()
        Catch ex As Exception
            ' Closing the wait form is guarded on its own because the failure may have happened
            ' before the form was shown. Its own error must not hide the original one reported
            ' below.
            Try
                SplashScreenManager.CloseDefaultWaitForm()
            Catch exx As Exception
            End Try
            If Baglan.State = ConnectionState.Open Then
                Baglan.Close()
            End If
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            ' Passes the grid view and the title "Bulundurma Listesi" to the export dialog. Any
            ' error from it is ignored.
            Dim kk As New ObredexForms.FrmExport(GridView1, "Bulundurma Listesi")
            kk.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frm_rpr_stkaylik_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Hands the grid view and the form Name to SaveRestore, together with the layout path
            ' and the current user code, so the layout is kept per user and per form.
            Dim sv As New ObredexCommon.Obredex.Editors.SaveRestore(ObredexCommon.Islemler.LayoutPath, ObredexCommon.Islemler.KulKod)
            sv.EventObject(GridView1, Name)
        Catch ex As Exception
        End Try
    End Sub

    Public Sub indicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GridView1.CustomDrawRowIndicator
        Try
            Dim View = CType(sender, GridView)
            ' Numbers only data rows, starting at 1. Negative handles, such as group rows, keep
            ' their default indicator.
            If (e.Info.IsRowIndicator And e.RowHandle >= 0) Then
                e.Info.DisplayText = (e.RowHandle + 1).ToString
                e.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            ' A negative handle means no data row is focused. The wait form covers only the
            ' building of the detail form and closes before the modal dialog opens, so it never
            ' covers the dialog.
            If GridView1.FocusedRowHandle >= 0 Then
                SplashScreenManager.ShowDefaultWaitForm("Lütfen Bekleyiniz", "Yükleniyor ...")
                Dim stkfrm As New ObredexStokForms.FrmDetayStk(GridView1.GetFocusedRowCellValue("STKKOD").ToString.Trim)
                SplashScreenManager.CloseDefaultWaitForm()
                stkfrm.ShowDialog()
            End If
        Catch ex As Exception
            Try
                SplashScreenManager.CloseDefaultWaitForm()
            Catch exx As Exception
            End Try
        End Try
    End Sub
End Class
