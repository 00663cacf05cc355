' Lists purchase offer receipts in a master grid and, for the focused receipt, its lines joined to
' their purchase requests in a banded detail grid. Both grids are filled through one SqlConnection
' that is closed before every reopen. Double-clicking a receipt works in one of two modes, chosen
' in the constructor. In dialog mode it hands the receipt back through Result and closes.
' Otherwise it opens the receipt editor. Toolbar buttons open related forms, exports and activity
' views for the focused master or detail row.
Imports System.Data.SqlClient
Imports ObredexComponents

Public Class FrmSatTeklifList
    ''' <summary>
    ''' One connection per form instance, shared by Liste and the master focus handler. Neither uses
    ''' it concurrently, since both run on the UI thread.
    ''' </summary>
    Dim Baglan As New SqlConnection(ObredexCommon.Islemler.Command.Connection.ConnectionString)
    ''' <summary>
    ''' Set only by the constructor. When True, a double-click returns the receipt to the caller
    ''' instead of opening it.
    ''' </summary>
    Dim FormDialog As Boolean = False
    ''' <summary>
    ''' Carries the chosen receipt's ids and account fields back to a caller that opened this form
    ''' as a picker.
    ''' </summary>
    Public Class IResult
        Public Property TekFisId As Integer
        Public Property TekFisGrpId As Integer
        Public Property TekFisCarKod As String
        Public Property TekFisCarUnvan As String
        Public Property TekFisCarTip As String
    End Class
    ''' <summary>
    ''' Filled only in dialog mode and never cleared here. A caller reads it after ShowDialog
    ''' returns OK.
    ''' </summary>
    Public Result As New List(Of IResult)
    Dim Msg As New ObredexCommon.Obredex.Editors.Messages(ObredexCommon.Islemler.ApplicationName)
    ''' <summary>
    ''' With no argument the form opens in browse mode, where double-click opens the receipt editor.
    ''' </summary>
    Sub New(Optional _FormDialog As Boolean = False)
        InitializeComponent()
        FormDialog = _FormDialog
    End Sub
    ''' <summary>
    ''' Steps run in order: bind the master data, set button visibility, register both views for
    ''' per-user layout save and restore, then attach editors. An exception at any step skips the
    ''' steps after it without a message.
    ''' </summary>
    Private Sub FrmSatTeklifList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Liste()
            NetsisGoster()
            Dim Duzen As New ObredexCommon.Obredex.Editors.SaveRestore(ObredexCommon.Islemler.LayoutPath, ObredexCommon.Islemler.KulKod)
            Duzen.EventObject(SatTeklifGridView1, Me.Name)
            Duzen.EventObject(SatTeklifBandedGridView1, Me.Name)
            ' A single repository editor instance is built from the shared user table and reused
            ' by the four user-code columns.
            colSATTEKFISILKKULKOD.ColumnEdit = New ObredexCommon.Obredex.Data.Eta.Repository.Kullanicilar(ObredexCommon.Islemler.DtKullanicilar)
            colSATTEKFISSONKULKOD.ColumnEdit = colSATTEKFISILKKULKOD.ColumnEdit
            GridColumn5.ColumnEdit = colSATTEKFISILKKULKOD.ColumnEdit
            GridColumn6.ColumnEdit = colSATTEKFISILKKULKOD.ColumnEdit
            GridColumn7.ColumnEdit = New ObredexCommon.Obredex.Satinalma.SatinAlmaKodTipGrid()
            ' Turns on even-row appearance so alternate rows can be styled differently in both
            ' views.
            SatTeklifGridView1.OptionsView.EnableAppearanceEvenRow = True
            SatTeklifBandedGridView1.OptionsView.EnableAppearanceEvenRow = True
        Catch ex As Exception

        End Try
    End Sub
    Public Sub NetsisGoster()
        Try
            ' The card info button is hidden for Netsis and shown otherwise. The detail focus
            ' handler changes only Enabled, so this hiding persists.
            If ObredexCommon.Islemler.Uygulama = ObredexCommon.Obredex.Enums.Uygulama.Netsis Then
                btnKartInfo.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Else
                btnKartInfo.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Sub Liste()
        Try
            ' A failed refresh leaves the previous rows on screen.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Cmd As New SqlCommand
            Cmd.Connection = Baglan
            ' The subquery takes the newest TEKAKTDURUMU (by TEKAKTTAR) among activity rows with
            ' module 106 that point at the receipt. ISNULL turns "no such row" into an empty
            ' string. NOLOCK reads without shared locks, so uncommitted rows can appear.
            Cmd.CommandText = "SELECT *,
 ISNULL((SELECT TOP 1 TEKAKTDURUMU FROM TEKAKT WHERE TEKAKTMODUL=106 AND TEKAKTREFNO=SATTEKFISID ORDER BY TEKAKTTAR DESC),'') AS TEKAKTDURUM
FROM SATTEKFIS WITH(NOLOCK) ORDER BY SATTEKFISTAR"
            Dim Adap As New SqlDataAdapter(Cmd)
            Dim Dt As New DataTable
            Adap.Fill(Dt)
            GridControl1.DataSource = Dt
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the detail grid whenever the master focus moves to a data row. Negative handles,
    ''' meaning no row or a group row, leave the detail grid unchanged.
    ''' </summary>
    Private Sub GridView1_FocusedRowObjectChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles SatTeklifGridView1.FocusedRowObjectChanged
        Try
            If SatTeklifGridView1.FocusedRowHandle >= 0 Then
                ' The cell value goes through ToString and is converted implicitly to Integer, so
                ' a non-numeric value throws and lands in the catch.
                Dim TekId As Integer = SatTeklifGridView1.GetFocusedRowCellValue("SATTEKFISID").ToString
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim Cmd As New SqlCommand
                Cmd.Connection = Baglan
                ' The comma join is an inner join, so offer lines whose TALID has no matching
                ' request row are not shown.
                Cmd.CommandText = "select * from SATTEKHAR,SATTALEP 
WHERE SATTEKHARTALID=TALID AND SATTEKHARFISID=@FisId ORDER BY SATTEKHARID"
                Cmd.Parameters.AddWithValue("@FisId", TekId)
                Dim Adap As New SqlDataAdapter(Cmd)
                Dim Dt As New DataTable
                Adap.Fill(Dt)
                GridControl2.DataSource = Dt
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                ' The order button is hidden when the order reference is 0 or empty and shown for
                ' any other value.
                If SatTeklifGridView1.GetRowCellValue(e.RowHandle, "SATTEKFISSIPREFNO").ToString = "0" Or SatTeklifGridView1.GetRowCellValue(e.RowHandle, "SATTEKFISSIPREFNO").ToString = "" Then
                    btnSiparis.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Else
                    btnSiparis.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                End If

            End If
        Catch ex As Exception
            ' The connection is closed here because the try block may have failed between Open and
            ' Close.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            ' Replaces the detail binding so lines of the previously focused receipt do not stay
            ' bound after a failed load.
            GridControl2.DataSource = ""
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            Dim TekFisId As Integer = 0
            Dim TekFisGropId As Integer = 0
            If SatTeklifGridView1.FocusedRowHandle >= 0 Then
                TekFisId = SatTeklifGridView1.GetFocusedRowCellValue("SATTEKFISID")
                TekFisGropId = SatTeklifGridView1.GetFocusedRowCellValue("SATTEKFISGRPID")
                ' A DBNull company value defaults to 1.
                Dim FisFirma As Integer = If(IsDBNull(SatTeklifGridView1.GetFocusedRowCellValue("SATTEKFISFIRMA")), 1, SatTeklifGridView1.GetFocusedRowCellValue("SATTEKFISFIRMA"))
                Dim TekFisCarKod As String = SatTeklifGridView1.GetFocusedRowCellValue("SATTEKFISCARKOD").ToString.Trim
                Dim TekFisCarUnvan As String = SatTeklifGridView1.GetFocusedRowCellValue("SATTEKFISCARUNVAN").ToString.Trim
                Dim TekFisCarTip As String = SatTeklifGridView1.GetFocusedRowCellValue("SATTEKFISKODTIP").ToString.Trim
                ' In dialog mode, setting DialogResult ends a modal ShowDialog and returns control
                ' to the caller with the appended entry. In browse mode a non-modal editor opens
                ' on the receipt id.
                If FormDialog Then
                    Result.Add(New IResult() With {.TekFisCarKod = TekFisCarKod, .TekFisCarUnvan = TekFisCarUnvan, .TekFisId = TekFisId, .TekFisGrpId = TekFisGropId, .TekFisCarTip = TekFisCarTip})
                    Me.DialogResult = DialogResult.OK
                Else
                    Dim FrmSatTeklif As New FrmSatTeklif()
                    FrmSatTeklif.Eski(TekFisId)
                    FrmSatTeklif.Show()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Try
            Dim ExpFrm As New ObredexForms.FrmExport(SatTeklifGridView1, Me.Text)
            ExpFrm.ShowDialog()
            ExpFrm.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Try
            ' Reloads the master grid. The detail grid keeps its rows until the master focus
            ' changes again.
            Liste()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens the group-level form using the focused receipt's group id, not its receipt id.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try
            Dim TekFisId As Integer = 0
            Dim TekFisGrpId As Integer = 0
            If SatTeklifGridView1.FocusedRowHandle >= 0 Then
                TekFisId = SatTeklifGridView1.GetFocusedRowCellValue("SATTEKFISID")
                TekFisGrpId = SatTeklifGridView1.GetFocusedRowCellValue("SATTEKFISGRPID")
                Dim FrmTekTop As New FrmSatTeklifTop
                FrmTekTop.Eski(TekFisGrpId)
                FrmTekTop.Show()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Does the same as a browse-mode double-click: opens the receipt editor non-modally.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Try
            Dim TekFisId As Integer = 0
            Dim TekFisGrpId As Integer = 0
            If SatTeklifGridView1.FocusedRowHandle >= 0 Then
                TekFisId = SatTeklifGridView1.GetFocusedRowCellValue("SATTEKFISID")
                TekFisGrpId = SatTeklifGridView1.GetFocusedRowCellValue("SATTEKFISGRPID")
                Dim FrmTek As New FrmSatTeklif()
                FrmTek.Eski(TekFisId)
                FrmTek.Show()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Try
            Dim TekFisId As Integer = 0
            Dim TekFisGrpId As Integer = 0
            If SatTeklifGridView1.FocusedRowHandle >= 0 Then
                TekFisId = SatTeklifGridView1.GetFocusedRowCellValue("SATTEKFISID")
                TekFisGrpId = SatTeklifGridView1.GetFocusedRowCellValue("SATTEKFISGRPID")
                ' Opens the design list for the purchase-offer module, keyed by the focused
                ' receipt id, with both remaining arguments empty.
                Dim FrmListDizaynTip As New ObredexForms.FrmListDizaynTip(ObredexCommon.Obredex.Enums.Design.Moduller.ModulSatinAlmaTeklif, TekFisId, "", "")
                FrmListDizaynTip.ShowDialog()
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub BandedGridView1_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles SatTeklifBandedGridView1.CustomColumnDisplayText
        Try
            ' These date columns show blank for null or DBNull values and for any date in the year
            ' 1900. Other dates keep the column's formatted text.
            If e.Column.FieldName = "SATTEKHARTERMINTAR" Or e.Column.FieldName = "SATTEKHARVADETAR" Then
                e.DisplayText = If(Not (IsDBNull(e.Value) Or e.Value Is Nothing), If(CType(e.Value, Date).Year = 1900, "", e.DisplayText), "")
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
        Try
            Dim ExpFrm As New ObredexForms.FrmExport(SatTeklifBandedGridView1, "Talep Listesi")
            ExpFrm.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub btnKartInfo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKartInfo.ItemClick
        Try
            ' TALKODTIP is parsed as an integer and cast to the code-type enum. Only Hizmet opens
            ' the service card and only Stok opens the stock card. Any other value returns without
            ' opening a form.
            Dim KodTip As ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi = CInt(SatTeklifBandedGridView1.GetFocusedRowCellValue("TALKODTIP").ToString)
            Dim KartKod As String = SatTeklifBandedGridView1.GetFocusedRowCellValue("TALSTKKOD").ToString
            If KodTip = ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi.Hizmet Then
                Dim FrmHizmet As New ObredexForms.FrmHizmetKarti()
                FrmHizmet.eski_hizmet(KartKod)
                FrmHizmet.ShowDialog()
            ElseIf KodTip = ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi.Stok Then
                Dim FrmStk As New ObredexStokForms.FrmStkKart()
                FrmStk.Eski_stok(KartKod)
                FrmStk.ShowDialog()
            Else
                Exit Sub
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub btnTalepInfo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTalepInfo.ItemClick
        Try
            ' The banded focus handler keeps this button disabled unless a detail row is focused,
            ' so a request row is expected here.
            Dim TalId As Integer = SatTeklifBandedGridView1.GetFocusedRowCellValue("TALID").ToString
            Dim SatTalep As New FrmSatTalepGiris()
            SatTalep.EskiSatinAlmaTalep(TalId)
            SatTalep.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' All four detail-row buttons follow one rule: enabled for a real row (handle 0 or above) and
    ''' disabled otherwise.
    ''' </summary>
    Private Sub BandedGridView1_FocusedRowObjectChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles SatTeklifBandedGridView1.FocusedRowObjectChanged
        Try
            If SatTeklifBandedGridView1.FocusedRowHandle >= 0 Then
                btnKartInfo.Enabled = True
                btnTalepInfo.Enabled = True
                BarButtonItem7.Enabled = True
                BarButtonItem8.Enabled = True
            Else
                btnKartInfo.Enabled = False
                btnTalepInfo.Enabled = False
                BarButtonItem7.Enabled = False
                BarButtonItem8.Enabled = False
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Holds the activity dialog so the key handler, which gets only the grid as sender, can close
    ''' it.
    ''' </summary>
    Dim f As DevExpress.XtraEditors.XtraForm
    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        Try
            ' TalId comes from the focused detail line's request, not from the master receipt.
            Dim TalId As Integer = SatTeklifBandedGridView1.GetFocusedRowCellValue("TALID").ToString
            f = New DevExpress.XtraEditors.XtraForm
            f.Size = New Point(600, 800)
            f.Text = "Satınalma Talep Aktiviteleri"
            f.FormBorderStyle = FormBorderStyle.FixedDialog
            f.WindowState = FormWindowState.Normal
            f.StartPosition = FormStartPosition.CenterScreen
            Dim Aktivite As New ObredexComponents.obredexSatinalmaAktiviteList()
            f.Controls.Add(Aktivite)
            ' The activity control is added to the form before Getir loads it with the request id.
            Aktivite.Getir(TalId)
            Aktivite.Dock = DockStyle.Fill
            f.MaximizeBox = False
            f.MinimizeBox = False
            ' Lets Escape pressed in the activity grid close the dialog through aktFrm_keydown.
            AddHandler Aktivite.GridView2.KeyDown, AddressOf aktFrm_keydown
            ' ShowDialog blocks until the dialog closes, after which the form and its controls are
            ' disposed.
            f.ShowDialog()
            f.Dispose()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub aktFrm_keydown(sender As Object, e As KeyEventArgs)
        Try
            If e.KeyCode = Keys.Escape Then
                ' Closes whichever dialog f currently refers to, which is the one most recently
                ' opened by BarButtonItem8.
                f.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        Try
            ' Opens the column customization window for the banded detail view. Changes it makes
            ' fall under the layout registration done at load.
            SatTeklifBandedGridView1.ShowCustomization()
        Catch ex As Exception

        End Try
    End Sub
End Class
