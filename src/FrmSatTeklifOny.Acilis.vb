' Runs the purchase quote approval form. The constructor takes a list of requests and keeps only
' those whose latest SATAKT action is stage Asama2 or Asama3. It loads their request rows into
' DtTalepList and their quote lines into Dt, then recomputes each line's amount from its quantity
' and its selected price type. Dt is shown through Dw, which is filtered to the request focused in
' GridView1, while DtTeklif holds one row per supplier, linked to a copy of the lines for a
' master-detail grid. Focus changes refill the header editors and refilter the lines, and quantity
' or price-type edits recompute the line amount before calling AltToplam.
Imports ObredexCommon.Obredex.Data.TTech.Repository
Imports ObredexCommon.Obredex.Enums
Imports ObredexCommon.Obredex.Satinalma

Partial Public Class FrmSatTeklifOny
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Tanımlamalar"
    ''' <summary>
    ''' Request rows, one load per accepted request; the constructor names this table "Talepler" and
    ''' binds it to GridControl1.
    ''' </summary>
    Dim DtTalepList As New DataTable
    ''' <summary>
    ''' Quote lines of all accepted requests, named "Fiyatlar"; the constructor fills it, adds
    ''' SATAKTNEDEN and KIYAS and rewrites SATTEKHARTUTAR.
    ''' </summary>
    Dim Dt As New DataTable
    ''' <summary>
    ''' Distinct suppliers taken from Dt, used as the master level of GridControl5.
    ''' </summary>
    Dim DtTeklif As New DataTable
    ''' <summary>
    ''' Replaced in the constructor by Dt.DefaultView; its RowFilter limits the lines grid to the
    ''' focused request, and "1=0" hides every line.
    ''' </summary>
    Dim Dw As New DataView
    ''' <summary>
    ''' Within this file it is used only for the column names of its typed columns, when the focused
    ''' request row is read.
    ''' </summary>
    Dim Ds As New DataSet1.SATTALEPDataTable
    ''' <summary>
    ''' Price table named "Kiyas"; FiyatTable gives it its columns.
    ''' </summary>
    Dim DtFiyat As New DataTable("Kiyas")
    ''' <summary>
    ''' Filled from BASLIKTANIM with the purchasing module's shared title rows (topic 1, empty user
    ''' code), ordered by item number.
    ''' </summary>
    Dim DtKiyas As New DataTable
    Dim Msg As New ObredexCommon.Obredex.Editors.Messages
    ''' <summary>
    ''' Opened by the constructor for its per-request queries and closed again once the grids are
    ''' bound.
    ''' </summary>
    Dim Baglan As New SqlClient.SqlConnection(ObredexCommon.Islemler.Command.Connection.ConnectionString)
    Dim MasterName As String = ObredexCommon.Islemler.MasterName
    ''' <summary>
    ''' Saves and restores grid layouts per layout path and user code; the Load handler registers
    ''' each view with it under the form name.
    ''' </summary>
    Dim Lay As New ObredexCommon.Obredex.Editors.SaveRestore(ObredexCommon.Islemler.LayoutPath, ObredexCommon.Islemler.KulKod)
    Dim Yetki As New ObredexCommon.Obredex.Yetki.Controls(ObredexCommon.Islemler.KulInfo.KULYETKIKOD, ObredexCommon.Islemler.Command)
#End Region

    ''' <summary>
    ''' Builds all data before the form is shown; if no quote lines are found, it shows a message,
    ''' closes the form and returns early.
    ''' </summary>
    Sub New(_List As List(Of TalepList))

        InitializeComponent()
        List = _List
        ' SATAKTTIPI is read from the newest SATAKT row of the request, as the query orders by
        ' SATAKTTAR descending.
        Try
            DtTalepList.TableName = "Talepler"
            Dt.TableName = "Fiyatlar"
            FiyatTable()
            ' The same remaining-status list feeds both the header lookup and the grid editor,
            ' with the same ID/NAME members.
            Dim Tablo = New ObredexCommon.Obredex.Satinalma.ISatinAlma().GetSatinalmaTalepKalan()
            Me.txtTalepKalDurum.Properties.DataSource = Tablo
            Me.txtTalepKalDurum.Properties.ValueMember = "ID"
            Me.txtTalepKalDurum.Properties.DisplayMember = "NAME"

            Me.secTalepKalan.DataSource = Tablo
            Me.secTalepKalan.ValueMember = Me.txtTalepKalDurum.Properties.ValueMember
            Me.secTalepKalan.DisplayMember = Me.txtTalepKalDurum.Properties.DisplayMember

            ' Closing first makes Open safe when the shared connection was left open.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Cmt As New SqlClient.SqlCommand
            Cmt.Connection = Baglan
            For Each Item In List
                ' One command serves all three queries of an iteration, so @TalepNo is reset once
                ' per request and reused by each query.
                Cmt.Parameters.Clear()
                Cmt.Parameters.AddWithValue("@TalepNo", Item.TalepNo)
                Cmt.CommandText = " select TOP 1 SATAKTTIPI,SATAKTDURUM from SATAKT WITH(NOLOCK)
WHERE SATAKTREFNO=@TalepNo ORDER BY SATAKTTAR DESC"
                Dim RD = Cmt.ExecuteReader
                Dim Typ As SatinAlmaTalepleri = Nothing
                If RD.Read Then
                    Typ = CInt(RD("SATAKTTIPI").ToString.Trim)
                    ' Each reader is closed before the next ExecuteReader, since a SqlConnection
                    ' without multiple active result sets allows only one open reader.
                    RD.Close()
                Else
                    RD.Close()
                End If
                If IsNothing(Typ) Then
                    Continue For
                Else
                    ' Only stages Asama2 and Asama3 fall through to loading; any other stage skips
                    ' the request.
                    Select Case Typ
                        Case SatinAlmaTalepleri.Asama3
                        Case SatinAlmaTalepleri.Asama2
                        Case Else
                            Continue For
                    End Select

                    ' Adds SIPMIKTAR as 0 and TALKALDURUM as 1, so each request row starts with
                    ' these values; TALKALDURUM is later read into the remaining-status editor.
                    Cmt.CommandText = "select *,CAST(0 AS NUMERIC(28,9)) AS SIPMIKTAR,CAST(1 AS INT) TALKALDURUM from SATTALEP WITH(NOLOCK)
WHERE TALID=@TalepNo"
                    RD = Cmt.ExecuteReader
                    DtTalepList.Load(RD)
                    RD.Close()
                    ' SATTEKHARSIPMIKTAR falls back to SATTEKHARTEDMIKTAR when it is null or 0.
                    ' The second-unit columns default to an empty unit and factors of 1 when the
                    ' stock card is missing.
                    Cmt.CommandText = "SELECT *, ISNULL(SK.STKBIRIM2,'') AS STKBIRIM2, ISNULL(SK.STKBRM2CAR,1) AS STKBRM2CAR, ISNULL(SK.STKBRM2BOL,1) AS STKBRM2BOL,
cast(CASE WHEN ISNULL(SATTEKHARSIPMIKTAR,0)=0 THEN ISNULL(SATTEKHARTEDMIKTAR,0) ELSE ISNULL(SATTEKHARSIPMIKTAR,0) END as numeric(28,9)) SATTEKHARSIPMIKTAR 
FROM SATTEKHAR,SATTEKFIS WITH(NOLOCK),
SATTALEP WITH(NOLOCK)
LEFT JOIN STKKART SK WITH(NOLOCK) ON SATTALEP.TALSTKKOD = SK.STKKOD
WHERE SATTEKFISID=SATTEKHARFISID AND SATTEKHARTALID=TALID and SATTEKHARTALID=@TalepNo"

                    RD = Cmt.ExecuteReader
                    Dt.Load(RD)
                End If
            Next
            ' An empty Dt means no accepted request had quote lines.
            If Dt.Rows.Count = 0 Then
                Msg.Mesaj("Onaylanacak Kayıt Bulunamadı ...", True)
                Me.Close()
                Exit Sub
            End If
            ' These columns are added after loading, so every row starts with no SATAKTNEDEN
            ' value; GizleGoster treats a non-empty one as a reason that locks the lines.
            DtTalepList.Columns.Add("SATAKTNEDEN", GetType(String))
            Dt.Columns.Add("SATAKTNEDEN", GetType(String))
            Dt.Columns.Add("KIYAS", GetType(Decimal))

            For I As Integer = 0 To Dt.Rows.Count - 1
                Dim Miktar As Decimal
                Miktar = If(Dt(I)("SATTEKHARSIPMIKTAR").ToString = "", 0, CDec(Dt(I)("SATTEKHARSIPMIKTAR").ToString))
                Dim TedMiktar As Decimal
                TedMiktar = If(Dt(I)("SATTEKHARTEDMIKTAR").ToString = "", 0, CDec(Dt(I)("SATTEKHARTEDMIKTAR").ToString))
                ' Quantity zero or below takes the delivery quantity. For example, SIPMIKTAR 0
                ' with TEDMIKTAR 5 and price type "2" reading SATTEKHARFIYAT2 = 3 gives
                ' SATTEKHARTUTAR 15.
                If Miktar <= 0 Then
                    Dt(I)("SATTEKHARSIPMIKTAR") = TedMiktar
                    Miktar = TedMiktar
                End If
                Try
                    Dim FiyTip = Dt(I)("SATTEKHARFIYTIP").ToString
                    Dim Fiy As Decimal = 0
                    Dim FiyColmn As String = "SATTEKHARFIYAT"
                    ' Empty or "0" types keep the unnumbered SATTEKHARFIYAT column, as does any
                    ' type whose numbered column is missing; "1" uses SATTEKHARFIYAT1 only if such
                    ' a column exists.
                    If FiyTip <> "" AndAlso FiyTip <> "0" Then
                        If Dt.Columns.Contains("SATTEKHARFIYAT" & FiyTip) Then
                            FiyColmn = "SATTEKHARFIYAT" & FiyTip
                        ElseIf FiyTip = "1" AndAlso Dt.Columns.Contains("SATTEKHARFIYAT") Then
                            FiyColmn = "SATTEKHARFIYAT"
                        End If
                    End If
                    If Dt.Columns.Contains(FiyColmn) Then
                        ' A non-numeric price leaves Fiy at 0, so the amount becomes 0; any error
                        ' on one row is swallowed and the loop goes on.
                        If IsNumeric(Dt(I)(FiyColmn)) Then
                            Fiy = CDec(Dt(I)(FiyColmn))
                        End If
                    End If
                    If Dt.Columns.Contains("SATTEKHARTUTAR") Then
                        Dt(I)("SATTEKHARTUTAR") = Miktar * Fiy
                    End If
                Catch ex As Exception

                End Try
            Next
            ' The module value is concatenated into the SQL text, while the other filters are
            ' fixed literals.
            Cmt.CommandText = "SELECT * from BASLIKTANIM
WHERE BASTANMODUL='" & Moduller.Satinalma & "'
AND BASTANKONU=1 AND BASTANKULKOD=''
order by BASTANITEMNO"

            Dim dr As New SqlClient.SqlDataAdapter(Cmt)
            dr.Fill(DtKiyas)
            Dw = Dt.DefaultView

            GridControl2.DataSource = Dw
            ' Bound after the quote view, so the first focused request already filters it and totals its lines.
            GridControl1.DataSource = DtTalepList
            ' TalepNo is set by the focus handler when GridControl1 is bound; this line applies
            ' the same filter again.
            If GridView1.FocusedRowHandle >= 0 Then Dw.RowFilter = "SATTEKHARTALID='" & TalepNo & "'"
            GridView1.OptionsBehavior.Editable = True
            Dim DsTeklif As New DataSet
            DsTeklif.Tables.Add(DtTeklif)
            ' A copy is added because Dt itself stays bound through Dw; lines edited later in
            ' GridView2 are not reflected in this detail level.
            DsTeklif.Tables.Add(Dt.Copy)
            DtTeklif.Columns.Add("SATTEKFISCARKOD", GetType(String))
            DtTeklif.Columns.Add("SATTEKFISCARUNVAN", GetType(String))
            DtTeklif.Columns.Add("SATTEKHARFIYTIP", GetType(String))
            ' Duplicates are found by a linear scan of DtTeklif on SATTEKFISCARKOD; the unvan and
            ' price type of the first line seen for a supplier are kept.
            For I = 0 To Dt.Rows.Count - 1
                Dim Dev = 0
                For D = 0 To DtTeklif.Rows.Count - 1
                    If DtTeklif(D)("SATTEKFISCARKOD").ToString = Dt(I)("SATTEKFISCARKOD").ToString Then
                        Dev = 1
                        Exit For
                    End If
                Next
                If Dev = 0 Then
                    DtTeklif.Rows.Add(Dt(I)("SATTEKFISCARKOD").ToString, Dt(I)("SATTEKFISCARUNVAN").ToString, Dt(I)("SATTEKHARFIYTIP").ToString)
                End If

            Next

            Dim dc1 As DataColumn = DsTeklif.Tables(0).Columns("SATTEKFISCARKOD")
            Dim dc2 As DataColumn = DsTeklif.Tables(1).Columns("SATTEKFISCARKOD")
            ' No constraints are created, so no unique key is enforced on
            ' DtTeklif.SATTEKFISCARKOD.
            Dim relation As New DataRelation("Level1", dc1, dc2, False)
            DsTeklif.Relations.Add(relation)
            ' Marks the supplier rows as unchanged, so they do not show as added.
            DtTeklif.AcceptChanges()

            GridControl5.DataSource = DtTeklif
            txtKodTipi.Properties.DataSource = New ObredexCommon.Obredex.Satinalma.ISatinAlma().GetSatinalmaKodTipi()
            txtKodTipi.Properties.ValueMember = "ID"
            txtKodTipi.Properties.DisplayMember = "NAME"
            secKodTip.DataSource = New ObredexCommon.Obredex.Satinalma.ISatinAlma().GetSatinalmaKodTipi()
            secKodTip.ValueMember = "ID"
            secKodTip.DisplayMember = "NAME"
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Dim _Grid = New ObredexCommon.Obredex.Views.Grid(GridView5)
            _Grid.Indicator(50)
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Called once from the constructor; it adds the supplier name, price type, the unnumbered and
    ''' 2 to 10 numbered price columns and ORGINAL.
    ''' </summary>
    Sub FiyatTable()
        Try
            DtFiyat.Columns.Add("CARUNVAN", GetType(String))
            DtFiyat.Columns.Add("FIYTIP", GetType(String))
            DtFiyat.Columns.Add("SATTEKHARFIYAT", GetType(Decimal))
            DtFiyat.Columns.Add("SATTEKHARFIYAT2", GetType(Decimal))
            DtFiyat.Columns.Add("SATTEKHARFIYAT3", GetType(Decimal))
            DtFiyat.Columns.Add("SATTEKHARFIYAT4", GetType(Decimal))
            DtFiyat.Columns.Add("SATTEKHARFIYAT5", GetType(Decimal))
            DtFiyat.Columns.Add("SATTEKHARFIYAT6", GetType(Decimal))
            DtFiyat.Columns.Add("SATTEKHARFIYAT7", GetType(Decimal))
            DtFiyat.Columns.Add("SATTEKHARFIYAT8", GetType(Decimal))
            DtFiyat.Columns.Add("SATTEKHARFIYAT9", GetType(Decimal))
            DtFiyat.Columns.Add("SATTEKHARFIYAT10", GetType(Decimal))
            DtFiyat.Columns.Add("ORGINAL", GetType(Decimal))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmSatTeklifOny_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Price column captions are applied to both line views and to two separate columns.
            SatinalmaIslemler.GetFiyatCaption(GridView2)
            SatinalmaIslemler.GetFiyatCaption(GridColumn23)
            SatinalmaIslemler.GetFiyatCaption(GridView4)
            SatinalmaIslemler.GetFiyatCaption(GridColumn45)

            Dim _Grid As New ObredexCommon.Obredex.Views.Grid(GridView1)
            _Grid.ListeAyar(50, True)
            ' The list settings make the view non-editable; the constructor opened it for the "Red" buttons.
            GridView1.OptionsBehavior.Editable = True
            Dim _Grid4 As New ObredexCommon.Obredex.Views.Grid(GridView4)
            _Grid4.ListeAyar(50, True)
            ' Delivery-type and user lookup editors are assigned here; the requester and
            ' unit-supervisor columns share one editor instance.
            colSATTEKFISTESLIMAT.ColumnEdit = New ObredexCommon.Obredex.Data.TTech.Repository.TeslimatTipGrid(ObredexCommon.Islemler.Command)
            colTALTALEPEDEN.ColumnEdit = New ObredexCommon.Obredex.Data.Eta.Repository.Kullanicilar(ObredexCommon.Islemler.DtKullanicilar)
            colTALBIRIMAMIRI.ColumnEdit = colTALTALEPEDEN.ColumnEdit
            Lay.EventObject(GridView1, Name)
            Lay.EventObject(GridView2, Name)
            Lay.EventObject(GridView3, Name)
            Lay.EventObject(GridView4, Name)
            Lay.EventObject(GridView5, Name)
            Lay.EventObject(GridView6, Name)
            DepoGetir()
            SatinalmaBaslikGetir()
            GridColumn25.Visible = False
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Gives the three special-code columns the titles of the purchasing module's order-slip
    ''' special fields.
    ''' </summary>
    Sub SatinalmaBaslikGetir()
        Try
            Dim titles = New ObredexCommon.Obredex.Data.Eta.Titles(ObredexCommon.Islemler.Command, Moduller.Satinalma)
            Dim caption = titles.Islem(ObredexCommon.Obredex.Data.Eta.Titles.Type.SiparisFisOzelAlan)
            colSATTEKFISOZKOD1.Caption = caption.Saha1
            colSATTEKFISOZKOD2.Caption = caption.Saha2
            colSATTEKFISOZKOD3.Caption = caption.Saha3
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The header editors mirror the focused request, and the lines are filtered to it before
    ''' AltToplam runs, so AltToplam sees only that request's lines.
    ''' </summary>
    Private Sub GridView1_FocusedRowObjectChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles GridView1.FocusedRowObjectChanged
        Try
            If GridView1.FocusedRowHandle >= 0 Then
                Dim RowView As DataRow
                RowView = GridView1.GetDataRow(GridView1.FocusedRowHandle)
                TalepNo = RowView(Ds.TALIDColumn.ColumnName)
                txtTalepNo.Text = TalepNo
                txtKodTipi.EditValue = RowView(Ds.TALKODTIPColumn.ColumnName)
                txtKod.Text = RowView(Ds.TALSTKKODColumn.ColumnName)
                txtCins.Text = RowView(Ds.TALSTKCINSColumn.ColumnName)
                txtTalepMiktar.EditValue = CDec(RowView(Ds.TALMIKTARColumn.ColumnName))
                ' TALKALDURUM is read through its text, so a null value makes CInt fail, and the
                ' swallowed exception skips the rest of this handler.
                txtTalepKalDurum.EditValue = CInt(RowView("TALKALDURUM").ToString)
                Dw.RowFilter = "SATTEKHARTALID='" & txtTalepNo.Text.Trim & "'"
                AltToplam()
                btnMusteriInfo.Enabled = True
                btnStkDetay.Enabled = True
                btnTalepInfo.Enabled = True
            Else
                ' With no focused request, the "1=0" filter hides every line. Only this branch
                ' resets the order quantity and delivery date.
                Dw.RowFilter = "1=0"
                txtTalepNo.Text = ""
                txtKodTipi.EditValue = Nothing
                txtKod.Text = ""
                txtCins.Text = ""
                txtSipMiktar.EditValue = 0D
                txtTalepMiktar.EditValue = 0D
                txtTeslimTar.EditValue = ""
                btnMusteriInfo.Enabled = False
                btnStkDetay.Enabled = False
                btnTalepInfo.Enabled = False
            End If
            ' Runs in both branches, after TalepNo and the filter are set.
            GizleGoster()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' A focused request with a SATAKTNEDEN text makes GridView2 read-only and shows the reason
    ''' item; without focus, GridView2's editable state is left as it was.
    ''' </summary>
    Sub GizleGoster()
        Try
            If GridView1.FocusedRowHandle >= 0 Then
                If GridView1.GetFocusedRowCellValue("SATAKTNEDEN").ToString <> "" Then
                    GridView2.OptionsBehavior.Editable = False
                    LayoutControlItem9.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                    txtIptalNeden.Text = GridView1.GetFocusedRowCellValue("SATAKTNEDEN").ToString
                Else
                    GridView2.OptionsBehavior.Editable = True
                    LayoutControlItem9.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                    txtIptalNeden.Text = ""
                End If
            Else
                LayoutControlItem9.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                txtIptalNeden.Text = ""
            End If
            ' The request number's disabled background turns to the critical skin color when a
            ' reason is shown, and otherwise uses the fixed dark blue.
            If txtIptalNeden.Text <> "" Then
                txtTalepNo.Properties.AppearanceDisabled.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Critical
            Else
                txtTalepNo.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(11, 65, 123)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridView2_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged
        Try
            Dim FieldName As String = e.Column.FieldName
            ' Only quantity and price-type edits recompute the amount; a delivery-quantity edit
            ' only reruns the totals.
            If FieldName = "SATTEKHARSIPMIKTAR" Or FieldName = "SATTEKHARFIYTIP" Then
                Dim View As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)

                Dim rowHandle As Integer = e.RowHandle

                ' Detay kolonlardaki değerleri al
                Dim miktar As Decimal = 0
                If IsNumeric(View.GetRowCellValue(rowHandle, "SATTEKHARSIPMIKTAR")) Then
                    miktar = CType(View.GetRowCellValue(rowHandle, "SATTEKHARSIPMIKTAR"), Decimal)
                End If

                Dim fiyatTipi As String = If(View.GetRowCellValue(rowHandle, "SATTEKHARFIYTIP") Is Nothing, "", View.GetRowCellValue(rowHandle, "SATTEKHARFIYTIP").ToString())
                Dim seciliFiyat As Decimal = 0D

                ' Detay gridi üzerinde dön, FieldName başında "SATTEKHARFIYAT" bulunan kolonları bul
                For Each kolon As DevExpress.XtraGrid.Columns.GridColumn In View.Columns

                    ' A column's suffix after SATTEKHARFIYAT is compared with the price type. For
                    ' example, type "2" matches SATTEKHARFIYAT2, and an empty type matches the
                    ' unnumbered column, whose suffix is empty.
                    If kolon.FieldName.StartsWith("SATTEKHARFIYAT") Then
                        Dim karTip As String = kolon.FieldName.Replace("SATTEKHARFIYAT", "")
                        ' Seçili fiyat tipini bulunan kolonlardan al
                        If karTip = fiyatTipi Then
                            Dim fiyatVal = View.GetRowCellValue(rowHandle, kolon.FieldName)
                            If IsNumeric(fiyatVal) Then
                                seciliFiyat = CType(fiyatVal, Decimal)
                            End If
                            Exit For
                        End If
                    End If
                Next

                ' Fallback when the suffix loop gave 0: types "1" and "0" map to the unnumbered
                ' column, as on opening, and other numeric types map to SATTEKHARFIYATn. Type "1"
                ' with SATTEKHARFIYAT 7 and quantity 4 gives 28.
                If seciliFiyat = 0D AndAlso IsNumeric(fiyatTipi) Then
                    Dim fiyatKol As String = "SATTEKHARFIYAT" & fiyatTipi
                    If fiyatTipi = "1" OrElse fiyatTipi = "0" Then fiyatKol = "SATTEKHARFIYAT"
                    If View.Columns(fiyatKol) IsNot Nothing Then
                        Dim fiyatVal As Object = View.GetRowCellValue(rowHandle, fiyatKol)
                        If IsNumeric(fiyatVal) Then
                            seciliFiyat = CType(fiyatVal, Decimal)
                        End If
                    End If
                End If

                ' For example, quantity 4 with type "2" and SATTEKHARFIYAT2 = 12.5 gives 50.
                Dim hesaplananTutar As Decimal = miktar * seciliFiyat

                Dim currentTutar As Decimal = 0D
                If IsNumeric(View.GetRowCellValue(rowHandle, "SATTEKHARTUTAR")) Then
                    currentTutar = CType(View.GetRowCellValue(rowHandle, "SATTEKHARTUTAR"), Decimal)
                End If

                ' The amount cell is written only when the computed value differs. The change
                ' event that follows is for SATTEKHARTUTAR, which this handler ignores.
                If currentTutar <> hesaplananTutar Then
                    View.SetRowCellValue(rowHandle, "SATTEKHARTUTAR", hesaplananTutar)
                End If

                AltToplam()
            ElseIf FieldName = "SATTEKHARTEDMIKTAR" Then
                AltToplam()
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
