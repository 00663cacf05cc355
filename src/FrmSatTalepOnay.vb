' Lets a user review the purchase requests bound to Dt, mark the selected ones as approved or
' rejected in memory, and then write those decisions to the database in one save step. Focusing a
' request row loads its per-depot stock balances, its activity history and its attached documents
' into side panels. Approve, reject and remove only change grid rows. btnKaydet first checks every
' row and aborts before any write if one fails, then for each row records an activity, may raise a
' notification and shifts the request's dates. Baglanti serves the focus and save handlers, while
' Baglan is used only by the constructor.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports ObredexCommon
Imports ObredexCommon.Obredex.Editors

Public Class FrmSatTalepOnay

    ''' <summary>
    ''' Rows shown in the main grid; the save handler reads TALID, TALNO, TALDURUM, the dates and
    ''' the reject reason straight from this table, so a row removed from the grid must also leave
    ''' its Rows collection.
    ''' </summary>
    Public Dt As New DataSet1.SATTALEPDataTable

    ''' <summary>
    ''' Opened and closed around each focus lookup and around the save; the exit paths of those
    ''' handlers close it so the next call can open it again.
    ''' </summary>
    Dim Baglanti As New SqlClient.SqlConnection(Islemler.Command.Connection.ConnectionString)
    ''' <summary>
    ''' Separate connection used only for the constructor's depot query.
    ''' </summary>
    Dim Baglan As New SqlClient.SqlConnection(Islemler.Command.Connection.ConnectionString)
    Dim Msg As New Messages(Islemler.ApplicationName)
    Dim Con As New Obredex.Convert
    Dim Yetki As New Obredex.Yetki.Controls(Islemler.KulInfo.KULYETKIKOD, Islemler.Command)

    Public Sub NetsisGoster()
        Try
            If Islemler.Uygulama = Obredex.Enums.Uygulama.Nebim Then

            Else

            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the grid to Dt and fills the lookup editors for activity type, user and depot before
    ''' the form is shown.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        GridControl1.DataSource = Dt
        secAktiviteTipi.DataSource = Obredex.Satinalma.ISatinAlma.SatinAlmaTalepleri()
        secAktiviteTipi.ValueMember = "id"
        secAktiviteTipi.DisplayMember = "name"
        secKulKod.DataSource = Islemler.DtKullanicilar
        secKulKod.ValueMember = "KULKOD"
        secKulKod.DisplayMember = "KULADI"
        GridColumn4.ColumnEdit = New Obredex.Data.Eta.Repository.Kullanicilar(Islemler.DtKullanicilar)
        ' Column 5 reuses column 4's user lookup editor, so both show user names from
        ' Islemler.DtKullanicilar.
        GridColumn5.ColumnEdit = GridColumn4.ColumnEdit
        GridColumn6.ColumnEdit = New ObredexCommon.Obredex.Satinalma.SatinAlmaKodTipGrid

        ' Closing first avoids the exception SqlConnection.Open throws on a connection that is
        ' already open.
        If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Baglan.Open()
        Dim YeniKomut As New SqlClient.SqlCommand
        YeniKomut.Connection = Baglan

        ' Both branches return columns named DEPO_KODU and DEPO_ISMI, the second by aliasing
        ' DEPKOD and DEPADI, so secDepo uses the same value and display members whichever
        ' application type is configured.
        If Islemler.Uygulama = Obredex.Enums.Uygulama.Nebim Then
            YeniKomut.CommandText = "SELECT * FROM TBLSTOKDP"

            Dim adptr As New SqlClient.SqlDataAdapter(YeniKomut)
            Dim tablo As New DataTable
            adptr.Fill(tablo)

            secDepo.DataSource = tablo
            secDepo.ValueMember = "DEPO_KODU"
            secDepo.DisplayMember = "DEPO_ISMI"

            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Else
            YeniKomut.CommandText = "SELECT DEPKOD DEPO_KODU,DEPADI DEPO_ISMI FROM DEPO WITH(NOLOCK)"

            Dim adptr As New SqlClient.SqlDataAdapter(YeniKomut)
            Dim tablo As New DataTable
            adptr.Fill(tablo)

            secDepo.DataSource = tablo
            secDepo.ValueMember = "DEPO_KODU"
            secDepo.DisplayMember = "DEPO_ISMI"

            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        End If

        NetsisGoster()
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSelectAll.ItemClick
        Try
            GridViewSatinalmaTalepOnay.SelectAll()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUnSelect.ItemClick
        Try
            ' Clears the selection one row at a time over every data row handle, after which
            ' GridView1_SelectionChanged resets the buttons.
            For x As Integer = 0 To GridViewSatinalmaTalepOnay.DataRowCount - 1
                GridViewSatinalmaTalepOnay.UnselectRow(x)
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmSatTalepOnay_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Passes both grid views and both splitters to SaveRestore under this form's Name,
            ' with the layout folder and user code from Islemler.
            Dim Sv As New SaveRestore(Islemler.LayoutPath, Islemler.KulKod)
            Sv.EventObject(GridViewSatinalmaTalepOnay, Name)
            Sv.EventObject(GridView2, Name)
            Sv.EventObject(SplitContainerControl1, Name)
            Sv.EventObject(SplitContainerControl2, Name)

            ' Column filters are cleared afterwards, so the request list starts with every row
            ' visible.
            GridViewSatinalmaTalepOnay.ClearColumnsFilter()
            GridView2.ClearColumnsFilter()

            UserDocument1.GizleIslemler()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the three detail areas for the newly focused request: stock balances per depot in
    ''' GridControl2, activity history in GridControl3 and documents in UserDocument1.
    ''' </summary>
    Private Sub GridView1_FocusedRowObjectChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles GridViewSatinalmaTalepOnay.FocusedRowObjectChanged
        Try
            ' A negative handle means no data row is focused, as after the save handler sets -1,
            ' so the buttons are disabled and both detail grids emptied.
            If GridViewSatinalmaTalepOnay.FocusedRowHandle >= 0 Then
                Dim KodTipi As Integer = CInt(GridViewSatinalmaTalepOnay.GetFocusedRowCellValue("TALKODTIP").ToString)
                Dim talcar As String = CStr(GridViewSatinalmaTalepOnay.GetFocusedRowCellValue("TALCARKOD"))
                Dim YeniKomut As New SqlClient.SqlCommand

                ' Code type 2 rows get no stock lookup: the balance grid is emptied, and the stock
                ' buttons' handler also does nothing for that type.
                If KodTipi <> 2 Then
                    If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
                    Baglanti.Open()
                    YeniKomut.Connection = Baglanti
                    YeniKomut.Parameters.AddWithValue("@STKKOD", GridViewSatinalmaTalepOnay.GetFocusedRowCellValue("TALSTKKOD").ToString.Trim)

                    If Islemler.Uygulama = Obredex.Enums.Uygulama.Nebim Then
                        ' Balance is computed from movements: for each depot, the sum of
                        ' quantities with code G minus the sum with code C, so entries of 10 and 4
                        ' with an exit of 3 give 11. DEPSTKBAKIYE2 is a constant '0', so the
                        ' result has the same column names as the other branch.
                        YeniKomut.CommandText = "SELECT STOK_KODU,DEPO_KODU DEPSTKDEPOKOD,'0' AS DEPSTKBAKIYE2,
	SUM(CASE WHEN STHAR_GCKOD = 'G' THEN STHAR_GCMIK ELSE 0 END) - SUM(CASE WHEN STHAR_GCKOD = 'C' THEN STHAR_GCMIK ELSE 0 END) AS DEPSTKBAKIYE
FROM dbo.TBLSTHAR WHERE STOK_KODU=@STKKOD
GROUP BY STOK_KODU,DEPO_KODU  
ORDER BY STOK_KODU"
                    Else
                        ' Depot rows with an empty depot code are left out.
                        YeniKomut.CommandText = "select DEPSTKDEPOKOD,DEPSTKBAKIYE,DEPSTKBAKIYE2 from DEPSTKKART WITH(NOLOCK) 
WHERE DEPSTKSTKKOD=@STKKOD and DEPSTKDEPOKOD<>'' ORDER BY DEPSTKDEPOKOD"
                    End If

                    Dim adptr As New SqlClient.SqlDataAdapter(YeniKomut)
                    Dim tablo As New DataTable
                    adptr.Fill(tablo)
                    GridControl2.DataSource = tablo
                    ' Closed here; the history query below still runs because SqlDataAdapter.Fill
                    ' opens a closed connection itself and closes it again afterwards.
                    If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
                Else
                    GridControl2.DataSource = ""
                    ' Only the connection is attached; the Fill below opens and closes it.
                    YeniKomut.Connection = Baglanti
                End If

                ' The command may still hold @STKKOD from the stock query, but the history query
                ' refers only to @TALID.
                YeniKomut.Parameters.AddWithValue("@TALID", GridViewSatinalmaTalepOnay.GetFocusedRowCellValue("TALID").ToString.Trim)
                YeniKomut.CommandText = "select * FROM SATAKT WITH(NOLOCK) WHERE @TALID=SATAKTREFNO ORDER BY SATAKTTAR ASC"
                Dim adptr2 As New SqlClient.SqlDataAdapter(YeniKomut)
                Dim tablo2 As New DataTable
                adptr2.Fill(tablo2)
                GridControl3.DataSource = tablo2

                If GridViewSatinalmaTalepOnay.FocusedRowHandle >= 0 Then
                    Dim evrakno As String = GridViewSatinalmaTalepOnay.GetFocusedRowCellValue("TALNO").ToString.Trim
                    ' Documents are looked up under the purchasing path joined with the request's
                    ' TALNO.
                    UserDocument1.Getir(Islemler.Path.SatinalmaPath & evrakno)
                End If

                btnStkDurum.Enabled = True
                btnStkKart.Enabled = True
                ' The account card button is enabled only when the request has an account code.
                If talcar = "" Then
                    btnCarKart.Enabled = False
                Else
                    btnCarKart.Enabled = True
                End If
            Else
                btnStkDurum.Enabled = False
                btnStkKart.Enabled = False
                btnCarKart.Enabled = False
                GridControl2.DataSource = ""
                GridControl3.DataSource = ""
            End If

        Catch ex As Exception
            ' Any failure, such as a null TALKODTIP, leaves both detail grids empty and the three
            ' buttons disabled rather than showing another request's data.
            GridControl2.DataSource = ""
            GridControl3.DataSource = ""
            btnStkDurum.Enabled = False
            btnStkKart.Enabled = False
            btnCarKart.Enabled = False
        End Try
    End Sub

    ''' <summary>
    ''' Approve, reject, unselect and remove need at least one selected row; select-all is offered
    ''' only while nothing is selected.
    ''' </summary>
    Private Sub GridView1_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GridViewSatinalmaTalepOnay.SelectionChanged
        Try
            If GridViewSatinalmaTalepOnay.SelectedRowsCount = 0 Then
                btnOnayla.Enabled = False
                btnRed.Enabled = False
                btnUnSelect.Enabled = False
                btnSelectAll.Enabled = True
                btnKaldir.Enabled = False
            Else
                btnOnayla.Enabled = True
                btnRed.Enabled = True
                btnUnSelect.Enabled = True
                btnSelectAll.Enabled = False
                btnKaldir.Enabled = True

                If GridViewSatinalmaTalepOnay.DataRowCount = GridViewSatinalmaTalepOnay.SelectedRowsCount Then
                    btnSelectAll.Enabled = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Colors the status cell by its exact text, and marks the requested-date cell when that date
    ''' is already past.
    ''' </summary>
    Private Sub GridView1_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridViewSatinalmaTalepOnay.RowCellStyle
        Try
            If e.RowHandle >= 0 Then
                If e.Column.FieldName = "TALDURUM" Then
                    Dim durum As String = e.CellValue.ToString
                    Select Case durum
                        Case "Onay Bekliyor"
                            e.Appearance.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Warning
                        Case "Onaylandı"
                            e.Appearance.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Information
                            e.Appearance.ForeColor = Color.White
                        Case "Red Edildi"
                            e.Appearance.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Critical
                            e.Appearance.ForeColor = Color.White
                    End Select
                End If

                If e.Column.FieldName = "TALTALEPTAR" Then
                    ' Both sides are fixed-width yyyyMMdd strings, so comparing them as text
                    ' orders them like dates by day: a date of yesterday turns red, while today's
                    ' date does not.
                    If Now.ToString("yyyyMMdd") > CDate(e.CellValue).ToString("yyyyMMdd") Then
                        e.Appearance.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Critical
                        e.Appearance.ForeColor = Color.White
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDisaVer.ItemClick
        Try
            Dim Form As New ObredexForms.FrmExport(GridViewSatinalmaTalepOnay, Text)
            Form.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' One handler serves both stock buttons and tells them apart by the clicked item's Name.
    ''' </summary>
    Private Sub btnStkKart_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnStkKart.ItemClick, btnStkDurum.ItemClick
        Try
            Dim KodTipi As String = CStr(GridViewSatinalmaTalepOnay.GetFocusedRowCellValue("TALKODTIP"))
            Dim STKKOD As String = CStr(GridViewSatinalmaTalepOnay.GetFocusedRowCellValue("TALSTKKOD"))

            If KodTipi = 2 Then
            Else
                If e.Item.Name.ToString = btnStkKart.Name Then
                    Dim Form As New ObredexStokForms.FrmStkKart
                    Form.Eski_stok(STKKOD)
                    Form.ShowDialog()
                Else
                    ' The stock status report form opens only when the user holds that report
                    ' permission.
                    If Yetki.Stok(Obredex.Yetki.Stok.Stok_Durumu_Raporu, True) Then
                        Dim Form As New ObredexStokForms.FrmDetayStk(STKKOD)
                        Form.ShowDialog()
                    End If
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the account card for the focused request's TALCARKOD in purchasing-module mode.
    ''' </summary>
    Private Sub btnCarKart_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCarKart.ItemClick
        Try
            Dim CarKod As String = CStr(GridViewSatinalmaTalepOnay.GetFocusedRowCellValue("TALCARKOD"))

            Dim Form As New ObredexCariForms.FrmCariKart(Obredex.Enums.Moduller.SatinAlma, ObredexCariForms.FrmCariKart.PotType.Modul)
            Form.Eski_carkart(CarKod)
            Form.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Persists the decisions made with the approve and reject buttons. A first pass checks every
    ''' row and stops at the first problem before anything is written; a second pass writes one row
    ''' at a time.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnKaydet.ItemClick
        Try
            ' Clearing focus and column filters first makes DataRowCount cover every row, since a
            ' filtered view counts only rows that pass the filter.
            GridViewSatinalmaTalepOnay.FocusedRowHandle = -1
            GridViewSatinalmaTalepOnay.ClearColumnsFilter()

            If GridViewSatinalmaTalepOnay.DataRowCount = 0 Then
                Msg.Mesaj("Ekranda Kayıt Edilecek Talep Bulunamadı ...", True)
                Exit Sub
            End If

            ' The permission check and the confirmation both come before the connection is opened.
            If Yetki.Satinalma(Obredex.Yetki.Satinalma.SatAlma_Talep_Onay_Red_Kayit, True) = False Then Exit Sub

            If Msg.Sor("Ekrandaki Bilgiyi Kayıt Etmek İstediğinizden Emin misiniz ...", False) <> DialogResult.OK Then Exit Sub


            If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
            Baglanti.Open()
            Dim YeniKomut As New SqlClient.SqlCommand
            YeniKomut.Connection = Baglanti

            Try
                Dim drm As String
                Dim TalepID As Integer

                For x As Integer = 0 To GridViewSatinalmaTalepOnay.DataRowCount - 1
                    drm = GridViewSatinalmaTalepOnay.GetRowCellValue(x, "TALDURUM").ToString.Trim
                    TalepID = CInt(Dt.Rows(x).Item("TALID"))
                    ' A row still at "Onay Bekliyor" stops the whole save and focuses that row, so
                    ' the user must decide every remaining request or remove it.
                    If drm = "Onay Bekliyor" Then
                        Msg.Mesaj("Lütfen Talep Durumunu Belirtiniz ...", True)
                        GridViewSatinalmaTalepOnay.FocusedRowHandle = x
                        Exit Sub
                    End If

                    ' Any activity whose type is outside 0, 1 and 2 means the request has already
                    ' moved past the approval stage, so the save stops and asks for that request
                    ' to be removed.
                    YeniKomut.CommandText = "SELECT TOP 1 SATAKTTIPI FROM SATAKT WITH(NOLOCK) 
WHERE SATAKTREFNO='" & TalepID & "' and SATAKTTIPI NOT IN (0,1,2) ORDER BY SATAKTTAR DESC"
                    Dim dr As SqlClient.SqlDataReader = YeniKomut.ExecuteReader
                    If dr.Read Then
                        Dim Alt_Aktivite As Integer = CInt(dr("SATAKTTIPI").ToString)
                        ' The reader must be closed before the same connection runs another
                        ' command, since a SqlConnection allows one open reader by default.
                        dr.Close()

                        Msg.Mesaj("Talep Onay/Red Sürecini Aşmış." + vbCrLf + "Onaylama/Red Etme İşlemi Yapılamaz." + vbCrLf + "Lütfen Talebi Ekrandan Kaldırınız ...", True)

                        If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
                        GridViewSatinalmaTalepOnay.FocusedRowHandle = x
                        Exit Sub
                    Else
                        dr.Close()

                        ' The document check applies only to approvals, and only when the
                        ' GTalepOnayDokumanZorunlu parameter is 1. It loads this request's documents
                        ' into UserDocument1 and counts them.
                        If drm = "Onaylandı" AndAlso ObredexCommon.Obredex.Params.ParamList.Satinalma.GTalepOnayDokumanZorunlu = 1 Then
                            UserDocument1.Getir(Islemler.Path.SatinalmaPath & Dt.Rows(x).Item("TALNO").ToString.Trim)
                            If UserDocument1.GridView1.DataRowCount = 0 Then
                                Msg.Mesaj("Talep No: " & Dt.Rows(x).Item("TALNO") & " için doküman yüklenmesi zorunludur." & vbCrLf & "Lütfen doküman ekleyiniz.", True)

                                If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
                                GridViewSatinalmaTalepOnay.FocusedRowHandle = x
                                Exit Sub
                            End If
                        End If
                    End If
                Next

                ' Write pass, driven by Dt rather than the grid; by now every row has passed the
                ' checks above.
                For i As Integer = 0 To Dt.Rows.Count - 1
                    Dim drmnn As String = Dt.Rows(i).Item("TALDURUM").ToString.Trim
                    Dim talid As Integer = CInt(Dt.Rows(i).Item("TALID"))
                    Dim aktaciklama As String = Islemler.KulAdi & " Tarafından " & drmnn
                    Dim Talepno As String = CStr(Dt.Rows(i).Item("TALTAKIPNO"))
                    Dim TalepTaraf As Date = CDate(Dt.Rows(i).Item("TALSATONTAR"))
                    Dim TalepEdilenTarih As Date = CDate(Dt.Rows(i).Item("TALTALEPTAR"))
                    Dim Talep_Tarihi As Date = CDate(Dt.Rows(i).Item("TALTAR"))
                    Dim AktiviteDurum As Obredex.Enums.SatinAlmaTalepleri = New Obredex.Enums.SatinAlmaTalepleri

                    Dim Red_Nedeni As String = ""
                    ' Any status other than "Onaylandı" takes the reject path and carries
                    ' TALIPTALNEDEN as the reason.
                    If drmnn = "Onaylandı" Then
                        AktiviteDurum = Obredex.Enums.SatinAlmaTalepleri.Onayla
                    Else
                        AktiviteDurum = Obredex.Enums.SatinAlmaTalepleri.Red_Et
                        Red_Nedeni = Dt.Rows(i).Item("TALIPTALNEDEN").ToString.Trim
                    End If

                    'Son Aktiviteyi Bul siparis Taleplerinde Ana Aktivite Oluşturmuyoruz//
                    YeniKomut.CommandText = "SELECT TOP 1 SATAKTID FROM " & Islemler.SirketName & "..SATAKT WITH(NOLOCK)
                    WHERE SATAKTREFNO='" & talid & "' and SATAKTTIPI NOT IN (0) ORDER BY SATAKTTAR DESC"
                    Dim drSon As SqlClient.SqlDataReader = YeniKomut.ExecuteReader
                    ' Stays zero when the request has no activity outside type 0; the value is
                    ' passed to GetAktiviteKayit as the previous activity.
                    Dim LastAktID As Integer = 0
                    If drSon.Read Then
                        LastAktID = CInt(drSon("SATAKTID").ToString)
                        drSon.Close()
                    Else
                        drSon.Close()
                        LastAktID = 0
                    End If

                    '//Talebin Onay/Red Aktivitesini Kaydet//
                    Dim SatinAlmaIslem As New Obredex.Satinalma.ISatinAlma
                    ' GetAktiviteKayit returns SQL text that runs on the same open command,
                    ' recording this user's approve or reject activity with its description and
                    ' reason.
                    YeniKomut.CommandText = SatinAlmaIslem.GetAktiviteKayit(LastAktID, 0, talid, "", aktaciklama, Red_Nedeni, AktiviteDurum)
                    YeniKomut.ExecuteNonQuery()

                    ' A notification is written only for rejections, and only when the
                    ' notification module is enabled in the first config entry.
                    If Islemler.Config(0).MdlBildirim = True Then
                        If drmnn = "Red Edildi" Then
                            Dim Bildirim As New Obredex.Data.TTech.Manage.ManageBildirim(YeniKomut, Islemler.MasterName, Islemler.KulKod, Islemler.KulAdi, Islemler.SirketName)
                            Bildirim.BildirimYaz(43, 3, 3, Talepno, talid)
                        End If
                    End If


                    ' Both target dates move forward by the days elapsed since TALTAR. For a
                    ' request entered 4 days ago, TALSATONTAR and TALTALEPTAR are each pushed 4
                    ' days later, keeping their distance from today.
                    Dim SiparisTarihi As String = Con.DateToSting(CStr(DateAdd(DateInterval.Day, DateDiff(DateInterval.Day, Talep_Tarihi, Now), TalepTaraf)))
                    Dim TalepTarihi As String = Con.DateToSting(CStr(DateAdd(DateInterval.Day, DateDiff(DateInterval.Day, Talep_Tarihi, Now), TalepEdilenTarih)))
                    ' The parameter is added again for each row, so the collection is cleared
                    ' before adding it and after the row finishes; this keeps a duplicate
                    ' @TALTAKIPNO out of the next iteration.
                    YeniKomut.Parameters.Clear()
                    YeniKomut.Parameters.AddWithValue("@TALTAKIPNO", Talepno)
                    YeniKomut.CommandText = "UPDATE " & Islemler.SirketName & "..SATTALEP SET TALSATONTAR='" & SiparisTarihi & "',TALTALEPTAR='" & TalepTarihi & "' WHERE TALTAKIPNO=@TALTAKIPNO"
                    YeniKomut.ExecuteNonQuery()

                    ' With the production module on, the linked production request rows that share
                    ' the tracking number get the same shifted dates.
                    If Islemler.Config(0).MdlUretim = True Then
                        YeniKomut.CommandText = "UPDATE " & Islemler.SirketName & "..TURTEMRSATTALEP SET URTEMRTALSATONTAR='" & SiparisTarihi & "',URTEMRTALEPTAR='" & TalepTarihi & "' WHERE URTEMRTALTAKIPNO=@TALTAKIPNO"
                        YeniKomut.ExecuteNonQuery()
                    End If
                    YeniKomut.Parameters.Clear()
                Next

                If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
                Msg.Mesaj("Onaylama / Red İşlemi Başarıyla Tamamlandı ...", False)

            Catch ex As Exception
                If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
                Msg.Hata(ex)
            End Try
        Catch ex As Exception
            If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnKapat.ItemClick
        Try
            Close()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Approve and reject only change the grid rows' TALDURUM and TALIPTALNEDEN; nothing reaches
    ''' the database until btnKaydet saves.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick_1(sender As Object, e As ItemClickEventArgs) Handles btnOnayla.ItemClick, btnRed.ItemClick
        Try
            GridViewSatinalmaTalepOnay.ClearColumnsFilter()

            Dim drmn As String = If(e.Item.Name = "btnOnayla", "Onaylandı", "Red Edildi")
            ' Reject asks for a reason once and applies it to every selected row, while approving
            ' writes an empty reason.
            Dim Talep_Iptal_Nedeni As String = If(e.Item.Name = "btnOnayla", "", XtraInputBox.Show("Red Nedeni Giriniz ...", "Red Nedeni", ""))

            ' An empty reason cancels the rejection before any row changes.
            If e.Item.Name = "btnRed" And Talep_Iptal_Nedeni = "" Then
                Msg.Mesaj("Lütfen İptal Nedeni Giriniz ..." + vbCrLf + "İşlem İptal Edildi.", True)
                Exit Sub
            End If

            For i As Integer = 0 To GridViewSatinalmaTalepOnay.DataRowCount - 1
                If GridViewSatinalmaTalepOnay.IsRowSelected(i) = True Then
                    GridViewSatinalmaTalepOnay.SetRowCellValue(i, "TALDURUM", drmn)
                    GridViewSatinalmaTalepOnay.SetRowCellValue(i, "TALIPTALNEDEN", Talep_Iptal_Nedeni)
                    ' Each changed row is unselected, so once the loop ends the selection is empty
                    ' and the selection handler disables the action buttons.
                    GridViewSatinalmaTalepOnay.UnselectRow(i)
                End If
            Next

            GridViewSatinalmaTalepOnay.FocusedRowHandle = -1
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub XtraTabControl1_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        Try
            ' The tab control's first custom header button is shown on every page except
            ' XtraTabPage1.
            If e.Page.Name = "XtraTabPage1" Then
                XtraTabControl1.CustomHeaderButtons.Item(0).Visible = False
            Else
                XtraTabControl1.CustomHeaderButtons.Item(0).Visible = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected requests from this screen only; no database command runs here.
    ''' </summary>
    Private Sub btnKaldir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnKaldir.ItemClick
        Try
            If GridViewSatinalmaTalepOnay.SelectedRowsCount = 0 Then
                Msg.Mesaj("Lütfen Önce Seçim Yapınız ...", True)
                Exit Sub
            End If

            If Msg.Sor("Seçili Talep/Talepleri Kaldırmak İstediğinizden Emin misiniz ...", True) <> DialogResult.OK Then
                Exit Sub
            End If

            GridViewSatinalmaTalepOnay.ClearColumnsFilter()
            GridViewSatinalmaTalepOnay.FocusedRowHandle = -1

            ' Deleting from the last handle down keeps the handles of rows not yet visited
            ' unchanged, whereas going upward would shift them after each deletion.
            For i As Integer = GridViewSatinalmaTalepOnay.DataRowCount - 1 To 0 Step -1
                If GridViewSatinalmaTalepOnay.IsRowSelected(i) = True Then
                    GridViewSatinalmaTalepOnay.DeleteRow(i)
                End If
            Next

            ' AcceptChanges drops the deleted rows from Dt.Rows, which the save pass walks by
            ' index; left in the Deleted state, they would still be counted there.
            Dt.AcceptChanges()

        Catch ex As Exception

        End Try
    End Sub
End Class
