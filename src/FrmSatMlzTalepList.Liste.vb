' Lists purchase requests in a DevExpress grid and, as the focused row changes, fills side panels
' with that request's documents, activity history, offer lines and linked order lines. Action
' buttons are enabled according to the request's last status. Load sets up the lookups, column
' editors, pivot fields and saved layouts, then calls Liste to run the main query. When formdialog
' is True, the form works as a picker: a double-click puts the chosen TALID values into IResult
' and closes with DialogResult OK. Liste and FisTipDoldur close and reopen the shared connection
' Baglan for each query, and the detail queries reuse the shared Command.
Imports System.Data.SqlClient

Imports DevExpress.XtraTab

Imports ObredexCommon
Imports ObredexCommon.Islemler
Imports ObredexCommon.Obredex.Enums
Imports ObredexCommon.Obredex.Satinalma
Imports ObredexCommon.Obredex.Data


Imports ObredexStokForms
Imports ObredexOrderForms
Imports ObredexCariForms
Partial Public Class FrmSatMlzTalepList
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The order of steps matters. The editors for colTALKODTIP and the user columns are assigned
    ''' before PivotList runs, so the pivot fields copy those editors. PivotList runs before the
    ''' saved pivot layout is restored. Because the Catch is empty, an exception at any step
    ''' silently skips every step after it.
    ''' </summary>
    Private Sub FrmSatMlzTalepList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The status lookup expects a table with ID and NAME columns, which the next two lines
            ' map to value and display.
            Me.secDurum.DataSource = ISatinAlma.GetSatinAlmaDurum()
            Me.secDurum.ValueMember = "ID"
            Me.secDurum.DisplayMember = "NAME"


            ' The Moduller enum is turned into an ID/NAME table so the source column shows enum
            ' names instead of raw numbers.
            Me.secKaynak.DataSource = New Obredex.Convert().EnumToDatatable(GetType(Obredex.Enums.Moduller))
            Me.secKaynak.ValueMember = "ID"
            Me.secKaynak.DisplayMember = "NAME"

            ' Each of the three user columns gets its own repository editor, and all three read
            ' the same DtKullanicilar table.
            Me.colTALTALEPEDEN.ColumnEdit = New Obredex.Data.Eta.Repository.Kullanicilar(DtKullanicilar)
            Me.colTALBIRIMAMIRI.ColumnEdit = New Obredex.Data.Eta.Repository.Kullanicilar(DtKullanicilar)
            Me.colOLUSTURAN.ColumnEdit = New Obredex.Data.Eta.Repository.Kullanicilar(DtKullanicilar)

            SatinalmaBaslikGetir()
            UrunBaslikGetir()

            ' If the user lacks list permission, Liste exits early and the grid stays empty.
            Call Liste()
            ' In picker mode with no States list, multi-select is turned off, so a double-click
            ' returns only the focused request.
            If formdialog = True Then
                If States = "" Then
                    SatTalepGridView1.OptionsSelection.MultiSelect = False
                    SatTalepGridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.RowSelect

                End If
            End If
            ' Assigned before PivotList so the matching pivot field shows the same display text as
            ' the grid column.
            colTALKODTIP.ColumnEdit = New SatinAlmaKodTipGrid


            Call PivotList()
            ' The saved layout is applied only after PivotList has added the fields, so it has
            ' fields to act on; if the file is absent, all fields stay hidden.
            If My.Computer.FileSystem.FileExists(PivotLayoutPath) Then
                PivotGridControl1.RestoreLayoutFromXml(PivotLayoutPath)
            End If

            ' DtSecim gets an integer TALID column and is bound to GridControl4.
            DtSecim.Columns.Add("TALID", GetType(Integer))
            GridControl4.DataSource = DtSecim


            Call FisTipDoldur()

            ' The order grid, the offer grid and the activity grid each get ListeAyar(50, False)
            ' plus a layout saver keyed by LayoutPath, KulKod and the form name.
            Call New Obredex.Views.Grid(GridViewSiparisList).ListeAyar(50, False)
            Call New Obredex.Editors.SaveRestore(LayoutPath, KulKod).EventObject(GridViewSiparisList, Me.Name)

            Call New Obredex.Views.Grid(GridViewTeklifList).ListeAyar(50, False)
            Call New Obredex.Editors.SaveRestore(LayoutPath, KulKod).EventObject(GridViewTeklifList, Me.Name)

            Call New Obredex.Views.Grid(ObredexSatinalmaAktiviteList1.GridView2).ListeAyar(50, False)
            Call New Obredex.Editors.SaveRestore(LayoutPath, KulKod).EventObject(ObredexSatinalmaAktiviteList1.GridView2, Me.Name)
            ' The main request grid gets only the layout saver, not ListeAyar.
            Call New Obredex.Editors.SaveRestore(LayoutPath, KulKod).EventObject(SatTalepGridView1, Me.Name)
            SatTalepGridView1.OptionsView.EnableAppearanceEvenRow = True

            ObredexSatinalmaAktiviteList1.GridView2.OptionsView.ShowPreview = True
            GridViewSiparisList.OptionsView.ShowPreview = True

            Call UserDocument1.GizleIslemler()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Mirrors every column of the request grid as a hidden pivot field in the column area, with
    ''' the same field name and caption. The column's editor is shared where one is set. The user
    ''' picks visible fields later, or a restored layout does. Calling this again would add a second
    ''' copy of each field.
    ''' </summary>
    Sub PivotList()
        Try
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In SatTalepGridView1.Columns
                Dim pivotGridField1 As DevExpress.XtraPivotGrid.PivotGridField = New DevExpress.XtraPivotGrid.PivotGridField(col.FieldName, DevExpress.XtraPivotGrid.PivotArea.ColumnArea)
                pivotGridField1.Caption = col.Caption
                pivotGridField1.Visible = False


                If col.ColumnEdit IsNot Nothing Then
                    pivotGridField1.FieldEdit = col.ColumnEdit
                End If

                Call PivotGridControl1.Fields.Add(pivotGridField1)
            Next

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Checks the user's permission, builds the status filter, and picks one of two queries by
    ''' application type. It then binds a fresh DataTable to GridControl1, which replaces the
    ''' previous rows on every refresh.
    ''' </summary>
    Sub Liste()
        Try
            ' Closing first means Open never fails because the connection is already open.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim cmd As New SqlCommand
            cmd.Connection = Baglan
            ' This exit happens after Open, and the Finally block still closes the connection.
            If Yetki.Satinalma(Obredex.Yetki.Satinalma.SatinAlmaTalepListeGorme, True) = False Then
                Exit Sub
            End If
            ' Where is built from States (a comma-separated list) or State (-1 means any status).
            ' It is concatenated into both queries.
            Dim Where = ""
            ' Examples: States "2,5" gives SS.SONDURUM IN(2,5). State 4 gives SS.SONDURUM=4. State
            ' -1 gives a comparison that is true for every row.
            If States = "" Then
                If State = -1 Then
                    Where = "SS.SONDURUM=SS.SONDURUM"
                Else
                    Where = "SS.SONDURUM=" & State & ""
                End If
            Else
                Where = "SS.SONDURUM IN(" & States & ")"
            End If
            ' In this form, SONDURUM is the SATAKTTIPI of the newest activity, ordered by
            ' SATAKTTAR and then SATAKTID, or 0 when there is none. Order quantities are summed
            ' over SIPHAR lines whose SIPHARTAKIPNO starts with the TALID and a dash. For TALID
            ' 125, "125-1" matches but "1250-1" does not. FARK is the requested date minus now,
            ' cast to INT. Rows are sorted by TALTAR, newest first.
            If ObredexCommon.Islemler.Uygulama = Obredex.Enums.Uygulama.obredexNET Then

                cmd.CommandText = "select *,
case  WHEN TALKODTIP=3 THEN (SELECT  KOD_1 FROM TBLSTSABIT WITH(NOLOCK) WHERE STOK_KODU=TALSTKKOD) ELSE (SELECT TOP 1 KOD_1 FROM TBLSTSABIT WITH(NOLOCK) WHERE STOK_KODU=TALSTKKOD) END OZKOD1,
case  WHEN TALKODTIP=3 THEN (SELECT  KOD_2 FROM TBLSTSABIT WITH(NOLOCK) WHERE STOK_KODU=TALSTKKOD) ELSE (SELECT TOP 1 KOD_2 FROM TBLSTSABIT WITH(NOLOCK) WHERE STOK_KODU=TALSTKKOD) END OZKOD2,
case  WHEN TALKODTIP=3 THEN (SELECT  KOD_3 FROM TBLSTSABIT WITH(NOLOCK) WHERE STOK_KODU=TALSTKKOD) ELSE (SELECT TOP 1 KOD_3 FROM TBLSTSABIT WITH(NOLOCK) WHERE STOK_KODU=TALSTKKOD) END OZKOD3,
case  WHEN TALKODTIP=3 THEN (SELECT  KOD_4 FROM TBLSTSABIT WITH(NOLOCK) WHERE STOK_KODU=TALSTKKOD) ELSE (SELECT TOP 1 KOD_4 FROM TBLSTSABIT WITH(NOLOCK) WHERE STOK_KODU=TALSTKKOD) END OZKOD4,
case  WHEN TALKODTIP=3 THEN (SELECT  KOD_5 FROM TBLSTSABIT WITH(NOLOCK) WHERE STOK_KODU=TALSTKKOD) ELSE (SELECT TOP 1 KOD_5 FROM TBLSTSABIT WITH(NOLOCK) WHERE STOK_KODU=TALSTKKOD) END OZKOD5
from (select ISNULL((SELECT TOP 1 SATAKTTIPI FROM SATAKT WITH(NOLOCK)
WHERE SATAKTREFNO=TALID ORDER BY SATAKTTAR DESC,SATAKTID DESC),0) AS SONDURUM,
*,
datepart(wk,TALTALEPTAR) as TALEPHAFTA,
MONTH(TALTALEPTAR) AS TALEPAY,
YEAR(TALTALEPTAR) AS TALEPYIL,
CAST(TALTALEPTAR-GETDATE() AS INT) AS FARK,
ISNULL((select sum(SIPHARMIKTAR) FROM SIPHAR WITH(NOLOCK) WHERE SIPHARTAKIPNO LIKE CAST(TALID AS varchar) +'-%' AND SIPHARAKFLAG=1 AND SIPHARGCFLAG=1),0) AS SIPMIKTAR,
ISNULL((select sum(SIPHARTESMIKTAR) FROM SIPHAR WITH(NOLOCK) WHERE SIPHARTAKIPNO LIKE CAST(TALID AS varchar) +'-%' AND SIPHARAKFLAG=1 AND SIPHARGCFLAG=1),0) AS SIPTESMIKTAR
from SATTALEP WITH(NOLOCK))SS WHERE 1=1 and " & Where & " ORDER BY TALTAR DESC "

            Else
                ' The CTE numbers each request's activities by SATAKTID in both directions. Row 1
                ' descending gives the latest DURUM, and row 1 ascending gives OLUSTURAN. Order
                ' lines are reached through SATTAKIP and summed per request. Because T1.* is
                ' selected with GROUP BY, any column added to SATTALEP must also be added to the
                ' GROUP BY list. SONDURUM is then derived: TALMIKTAR 10 with SIPTESMIKTAR 10 gives
                ' 9, with 4 gives 11, and with 0 keeps DURUM. The Where filter sits in the outer
                ' query, so it tests this derived value. All tables are read from the database
                ' named by SirketName.
                cmd.CommandText = "WITH SonAktivite AS (

    SELECT 
        SATAKTREFNO, 
        SATAKTTIPI AS DURUM, 
        SATAKTKULKOD AS OLUSTURAN,
        ROW_NUMBER() OVER(PARTITION BY SATAKTREFNO ORDER BY SATAKTID DESC) as RowNum,
        ROW_NUMBER() OVER(PARTITION BY SATAKTREFNO ORDER BY SATAKTID ASC) as RowNumAsc
    FROM " & SirketName & "..SATAKT WITH(NOLOCK)
)
SELECT * FROM (SELECT 
    SS.*,
    CASE 
        WHEN SS.TALMIKTAR - SS.SIPTESMIKTAR <= 0 THEN 9 
        WHEN SS.SIPTESMIKTAR > 0 AND (SS.TALMIKTAR - SS.SIPTESMIKTAR) > 0 THEN 11
      
        ELSE SS.DURUM 
    END AS SONDURUM,
    CASE WHEN SS.TALKODTIP = 3 THEN H.HIZOZKOD1 ELSE S.STKOZKOD1 END AS OZKOD1,
    CASE WHEN SS.TALKODTIP = 3 THEN H.HIZOZKOD2 ELSE S.STKOZKOD2 END AS OZKOD2,
    CASE WHEN SS.TALKODTIP = 3 THEN H.HIZOZKOD3 ELSE S.STKOZKOD3 END AS OZKOD3,
    CASE WHEN SS.TALKODTIP = 3 THEN H.HIZOZKOD4 ELSE S.STKOZKOD4 END AS OZKOD4,
    CASE WHEN SS.TALKODTIP = 3 THEN H.HIZOZKOD5 ELSE S.STKOZKOD5 END AS OZKOD5
FROM (
    SELECT 
        T1.*,
        ISNULL(SA.DURUM, 0) AS DURUM,
        ISNULL(SA_First.OLUSTURAN, 0) AS OLUSTURAN,
        DATEPART(WK, T1.TALTALEPTAR) AS TALEPHAFTA,
        MONTH(T1.TALTALEPTAR) AS TALEPAY,
        YEAR(T1.TALTALEPTAR) AS TALEPYIL,
        DATEDIFF(DAY, GETDATE(), T1.TALTALEPTAR) AS FARK,
        SUM(ISNULL(T3.SIPHARMIKTAR, 0)) AS SIPMIKTAR,
        SUM(ISNULL(T3.SIPHARTESMIKTAR, 0)) AS SIPTESMIKTAR
    FROM " & SirketName & "..SATTALEP T1 WITH(NOLOCK)
    LEFT JOIN SonAktivite SA ON SA.SATAKTREFNO = T1.TALID AND SA.RowNum = 1
    LEFT JOIN SonAktivite SA_First ON SA_First.SATAKTREFNO = T1.TALID AND SA_First.RowNumAsc = 1
    LEFT JOIN " & SirketName & "..SATTAKIP T2 ON T1.TALID = T2.TALID
    LEFT JOIN " & SirketName & "..SIPHAR T3 ON T2.SIPHARTAKIPNO = T3.SIPHARTAKIPNO 
         AND T3.SIPHARAKFLAG = 1 
         AND T3.SIPHARGCFLAG = 1
    GROUP BY 
        T1.TALID, T1.TALNO, T1.TALTAR, T1.TALTALEPTAR, T1.TALTALEPEDEN, T1.TALBIRIMAMIRI, 
        T1.TALKODTIP, T1.TALSTKKOD, T1.TALSTKCINS, T1.TALSTKBRM, T1.TALSTKBRM2, 
        T1.TALMIKTAR, T1.TALMIKTAR2, T1.TALFIYAT, T1.TALDOVTUR, T1.TALDEPO, 
        T1.TALCARKOD, T1.TALCARUNVAN, T1.TALACIKLAMA, T1.TALMLZMARKA, T1.TALMLZKALITE, 
        T1.TALMLZMEKANIK, T1.TALMLZMATERYAL, T1.TALMLZOZKUTLE, T1.TALMLZSEKLI, 
        T1.TALEBT0, T1.TALEBT1, T1.TALEBT2, T1.TALEBT3, T1.TALTOPBRMAGR, 
        T1.TALTOPAGR, T1.TALSIRKET, T1.TALKAYNAK, T1.TALKAYNAKID, T1.TALONCARKOD, 
        T1.TALONCARUNVAN, T1.TALONCARTIP, T1.TALACIKLAMA1, T1.TALACIKLAMA2, 
        T1.TALACIKLAMA3, T1.TALOZKOD1, T1.TALSATONTAR, T1.TALTAKIPNO, 
        T1.TALDEPARTMAN, T1.TALESKIID,
        SA.DURUM, SA_First.OLUSTURAN
) SS LEFT JOIN " & SirketName & "..HIZMET H WITH(NOLOCK) ON H.HIZKOD = SS.TALSTKKOD AND SS.TALKODTIP = 3
LEFT JOIN " & SirketName & "..STKKART S WITH(NOLOCK) ON S.STKKOD = SS.TALSTKKOD AND SS.TALKODTIP <> 3
) SS WHERE " & Where & "
ORDER BY SS.TALID DESC"

            End If
            ' The adapter runs the command on the already open Baglan connection.
            Dim da As New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            da.Fill(dt)

            GridControl1.DataSource = dt
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Catch ex As Exception
            ' Errors are shown to the user, and Finally closes the connection whether Fill
            ' succeeded or not.
            Msg.Hata(ex)
        Finally
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form. In picker mode, DialogResult is not set here, so no selection is returned.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Try

            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reruns the main query with the current filters.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Try
            Call Liste()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens a blank request entry form modally. The grid keeps its current rows until the list is
    ''' refreshed.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try


            Dim GirisForm As New FrmSatTalepGiris
            GirisForm.YeniSatinAlmaTalep()

            GirisForm.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Double-click works only on data rows (handle 0 or higher). In picker mode, every selected
    ''' row's TALID is added to IResult, or the focused one if none are selected, and setting
    ''' DialogResult closes the modal form. Otherwise the request opens for editing. A TALID that
    ''' does not parse as an integer throws and is reported through Msg.Hata.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Try


            If SatTalepGridView1.FocusedRowHandle >= 0 Then
                Dim TALID As Integer = CType(SatTalepGridView1.GetFocusedRowCellValue("TALID").ToString.Trim, Integer)
                If formdialog = True Then
                    If SatTalepGridView1.OptionsSelection.MultiSelect = True Then
                        ' Row handles 0 through DataRowCount - 1 cover the data rows in their
                        ' current sorted and filtered order.
                        For i = 0 To SatTalepGridView1.DataRowCount - 1
                            If SatTalepGridView1.IsRowSelected(i) = True Then
                                TALID = CType(SatTalepGridView1.GetRowCellValue(i, "TALID").ToString.Trim, Integer)
                                IResult.Add(TALID)
                            End If
                        Next
                        If IResult.Count = 0 Then
                            TALID = CType(SatTalepGridView1.GetFocusedRowCellValue("TALID").ToString.Trim, Integer)

                            IResult.Add(TALID)
                            Me.DialogResult = DialogResult.OK
                        Else
                            Me.DialogResult = DialogResult.OK
                        End If


                    Else
                        IResult.Add(TALID)
                        Me.DialogResult = DialogResult.OK
                    End If

                Else
                    Dim GirisForm As New FrmSatTalepGiris
                    GirisForm.EskiSatinAlmaTalep(TALID)

                    GirisForm.ShowDialog()
                End If
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Passes the request grid and the form caption to the export dialog.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Try


            Dim export As New ObredexForms.FrmExport(SatTalepGridView1, Me.Text)
            export.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only right-clicks on a row replace the grid's built-in menu. The point is relative to the
    ''' grid control, so it is converted to screen coordinates for the popup.
    ''' </summary>
    Private Sub GridView1_PopupMenuShowing(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles SatTalepGridView1.PopupMenuShowing
        Try

            If e.HitInfo.InRow Then
                e.Allow = False
                PopupMenu1.ShowPopup(GridControl1.PointToScreen(e.Point))
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Loads the focused request's detail panels. These are its document folder under SatinalmaPath
    ''' plus TALNO, its activities by TALID, its offer lines and its order lines, both matched by
    ''' TALTAKIPNO. It also sets the buttons: the workflow buttons are enabled unless the status is
    ''' Sonlandirildi, and the customer button is enabled only when TALCARKOD is not empty. No
    ''' focused row, or any failure, clears both grids and disables every button.
    ''' </summary>
    Private Sub GridView1_FocusedRowObjectChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles SatTalepGridView1.FocusedRowObjectChanged
        Try


            If SatTalepGridView1.FocusedRowHandle >= 0 Then
                Dim TAKIPNO = CType(SatTalepGridView1.GetFocusedRowCellValue("TALNO").ToString.Trim, String)
                Dim Path = ObredexCommon.Islemler.Path.SatinalmaPath & TAKIPNO & "\"

                UserDocument1.Getir(ObredexCommon.Islemler.Path.SatinalmaPath & TAKIPNO)

                Dim TALID As Integer = CType(SatTalepGridView1.GetRowCellValue(e.RowHandle, "TALID").ToString.Trim, Integer)
                Dim TALTAKIPNO As String = CType(SatTalepGridView1.GetRowCellValue(e.RowHandle, "TALTAKIPNO").ToString.Trim, String)
                ' SONDURUM comes from the column computed in Liste and is converted through
                ' Integer into the SatinAlmaDurum enum.
                Dim SonDurum As SatinAlmaDurum = CType(SatTalepGridView1.GetFocusedRowCellValue("SONDURUM").ToString.Trim, Integer)

                ObredexSatinalmaAktiviteList1.Getir(TALID)

                ' Single quotes in TALTAKIPNO are doubled so the value stays inside the SQL string
                ' literal.
                Command.CommandText = "select SATTEKFISOZKOD1,SATTEKFISOZKOD2,SATTEKFISOZKOD3,SATTEKFISID,SATTEKFISTAR,SATTEKFISCARUNVAN,
SATTEKFISEVRAKNO,
ISNULL(SATTEKHARTEDMIKTAR,0)SATTEKHARTEDMIKTAR,SATTEKHARFIYTIP,SATTEKHARTERMINTAR 
from SATTEKFIS,SATTEKHAR WHERE SATTEKFISID=SATTEKHARFISID
AND SATTEKHARTAKIPNO='" & TALTAKIPNO.Replace("'", "''") & "'"
                GridControl3.DataSource = Obredex.Data.DataFill.Datatable(Command)
                If SonDurum <> SatinAlmaDurum.Sonlandirildi Then
                    btnTalepOnay.Enabled = True
                    btnTeklifOlustur.Enabled = True
                    btnTeklifGonder.Enabled = True
                    btnTeklifOnay.Enabled = True
                    btnSiparis.Enabled = True
                Else
                    btnTalepOnay.Enabled = False
                    btnTeklifOlustur.Enabled = False
                    btnTeklifGonder.Enabled = False
                    btnTeklifOnay.Enabled = False
                    btnSiparis.Enabled = False
                End If
                ' Links the request to its order lines through SATTAKIP, joins each line to its
                ' order header, and sorts by line date and line number.
                Command.CommandText = "select * from SATTAKIP WITH(NOLOCK),SIPHAR WITH(NOLOCK),SIPFIS WITH(NOLOCK)
WHERE  SIPFISREFNO=SIPHARREFNO AND SATTAKIP.TALTAKIPNO = '" & TALTAKIPNO.Replace("'", "''") & "' AND SATTAKIP.SIPHARTAKIPNO=SIPHAR.SIPHARTAKIPNO  order by SIPHARTAR,SIPHARSIRANO"
                GridControl2.DataSource = Obredex.Data.DataFill.Datatable(Command)
                If CType(SatTalepGridView1.GetRowCellValue(e.RowHandle, "TALCARKOD").ToString, String) <> "" Then
                    btnMusteriInfo.Enabled = True
                Else
                    btnMusteriInfo.Enabled = False
                End If

            Else
                ' With a negative handle, such as no row or a group row, the panels are emptied
                ' and every action button is turned off.
                GridControl3.DataSource = ""
                GridControl2.DataSource = ""
                btnMusteriInfo.Enabled = False
                btnTalepOnay.Enabled = False
                btnTeklifOlustur.Enabled = False
                btnTeklifGonder.Enabled = False
                btnTeklifOnay.Enabled = False
                btnSiparis.Enabled = False
            End If
        Catch ex As Exception
            ' Matches the no-row state, so a failed lookup never leaves buttons enabled from the
            ' previously focused request.
            GridControl3.DataSource = ""
            GridControl2.DataSource = ""
            btnMusteriInfo.Enabled = False
            btnTalepOnay.Enabled = False
            btnTeklifOlustur.Enabled = False
            btnTeklifGonder.Enabled = False
            btnTeklifOnay.Enabled = False
            btnSiparis.Enabled = False
        End Try

    End Sub

    ''' <summary>
    ''' Fills the secFisTip lookup from SIPFISTIP in the company database, using SIPFTNO as the
    ''' value and SIPFTACIKLAMA as the text. The connection is closed before use so that Open
    ''' succeeds.
    ''' </summary>
    Sub FisTipDoldur()
        Try

            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim cmd As New SqlCommand
            cmd.Connection = Baglan
            cmd.CommandText = "SELECT SIPFTNO,SIPFTACIKLAMA FROM " & SirketName & "..SIPFISTIP WITH(NOLOCK)"
            Dim dt As New DataTable
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(dt)

            secFisTip.DataSource = dt
            secFisTip.ValueMember = "SIPFTNO"
            secFisTip.DisplayMember = "SIPFTACIKLAMA"
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        Try


            ' Selects every row. This matters only when multi-select is on, for example before a
            ' picker double-click.
            SatTalepGridView1.SelectAll()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick
        Try


            ' Unselects each data row by handle, from 0 through DataRowCount - 1.
            For i = 0 To SatTalepGridView1.DataRowCount - 1
                SatTalepGridView1.UnselectRow(i)
            Next

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        Try

            ' Opens the grid's column chooser so hidden columns can be shown again.
            SatTalepGridView1.ColumnsCustomization()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        Try
            ' Removes all column filters but leaves the query filter from Liste in place.
            SatTalepGridView1.ClearColumnsFilter()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem18_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem18.ItemClick
        Try

            ' Reloads the list, the same as the other refresh button.
            Call Liste()
        Catch ex As Exception

        End Try
    End Sub

End Class
