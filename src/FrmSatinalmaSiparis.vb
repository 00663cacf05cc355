' Lists suppliers that have offer lines with a nonzero order quantity, shows the offer lines of
' the focused supplier, and copies selected lines into a new purchase order form. The constructor
' calls Liste to fill the supplier grid (GridControl2). Focusing a supplier row in GridView2 fills
' the supplier text boxes and calls Detay, which fills the line grid (GridControl1).
' BarButtonItem3 copies the selected GridView1 rows into an order form. Liste and Detay share one
' connection, Baglan, and each opens and closes it around its own query.
Imports System.Data.SqlClient
Imports ObredexCommon
Imports ObredexCommon.Obredex.Editors

Public Class FrmSatinalmaSiparis
    ''' <summary>
    ''' Shared by Liste and Detay. Each closes it first if it is still open, so a new query can
    ''' always open it.
    ''' </summary>
    Dim Baglan As New SqlClient.SqlConnection(Islemler.Command.Connection.ConnectionString)
    Dim Msg As New Messages(Islemler.ApplicationName)
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Liste()
    End Sub
    ''' <summary>
    ''' Groups the offer lines by supplier code, title and code type, so each supplier appears once.
    ''' Lines with a zero order quantity are left out, and the list is sorted by supplier title.
    ''' </summary>
    Sub Liste()
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Cmd As New SqlCommand

            Cmd.Connection = Baglan
            Cmd.CommandText = "SELECT SATTEKFISCARKOD,SATTEKFISCARUNVAN,SATTEKFISKODTIP 
FROM SATTEKHAR WITH(NOLOCK),SATTEKFIS WITH(NOLOCK) WHERE SATTEKHARSIPMIKTAR<>0 
AND SATTEKFISID=SATTEKHARFISID 
GROUP BY SATTEKFISCARKOD,SATTEKFISCARUNVAN,SATTEKFISKODTIP 
ORDER BY SATTEKFISCARUNVAN"

            Dim Da As New SqlDataAdapter(Cmd)
            Dim Dt As New DataTable
            Da.Fill(Dt)
            GridControl2.DataSource = Dt
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' The inner query picks the unit price column named by SATTEKHARFIYTIP. Type 3 with a quantity
    ''' of 5 and SATTEKHARFIYAT3 of 20 gives TUTAR 100. A type outside 1 to 10 gives a NULL price,
    ''' so TUTAR is NULL too. TAKIPNO joins the request number and the line id with a slash, so 'T1'
    ''' and 42 give 'T1/42'.
    ''' </summary>
    Sub Detay(ByVal Kod As String)
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Cmd As New SqlCommand

            Cmd.Connection = Baglan
            Cmd.CommandText = "SELECT  SATTEKHARSIPMIKTAR*SATTEKHARFIY TUTAR,TALNO + '/' + CAST(SATTEKHARID AS VARCHAR) AS TAKIPNO,* FROM (
            select CASE  SATTEKHARFIYTIP 
            WHEN 1 THEN SATTEKHARFIYAT 
            WHEN 2 THEN SATTEKHARFIYAT2 
            WHEN 3 THEN SATTEKHARFIYAT3 
            WHEN 4 THEN SATTEKHARFIYAT4 
            WHEN 5 THEN SATTEKHARFIYAT5 
            WHEN 6 THEN SATTEKHARFIYAT6 
            WHEN 7 THEN SATTEKHARFIYAT7 
            WHEN 8 THEN SATTEKHARFIYAT8 
            WHEN 9 THEN SATTEKHARFIYAT9 
            WHEN 10 THEN SATTEKHARFIYAT10 END SATTEKHARFIY,* 
            FROM SATTEKHAR,
            SATTALEP,
            SATTEKFIS
            WHERE SATTEKHARSIPMIKTAR<>0 AND TALID=SATTEKHARTALID
            AND SATTEKFISID=SATTEKHARFISID AND SATTEKFISCARKOD=@Kod)SS order by SATTEKFISCARKOD"
            ' The supplier code is passed as a parameter rather than joined into the SQL text.
            Cmd.Parameters.AddWithValue("@Kod", Kod)

            Dim Da As New SqlDataAdapter(Cmd)
            Dim Dt As New DataTable
            Da.Fill(Dt)
            GridControl1.DataSource = Dt
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub GridView2_FocusedRowObjectChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles GridView2.FocusedRowObjectChanged
        Try
            ' A negative handle means no data row is focused, for example when the grid is empty.
            ' The detail grid and the supplier boxes are then cleared so they don't keep showing
            ' the previous supplier. Any exception in this handler is ignored.
            If GridView2.FocusedRowHandle >= 0 Then
                Dim Tip As String = GridView2.GetFocusedRowCellValue("SATTEKFISKODTIP").ToString.Trim
                Dim Kod As String = GridView2.GetFocusedRowCellValue("SATTEKFISCARKOD").ToString.Trim
                Dim Unvan As String = GridView2.GetFocusedRowCellValue("SATTEKFISCARUNVAN").ToString.Trim

                txtTedKod.Text = Kod
                txtTedTip.Text = Tip
                txtTedUnvan.Text = Unvan

                Detay(Kod)
            Else
                GridControl1.DataSource = ""
                txtTedKod.Text = ""
                txtTedTip.Text = ""
                txtTedUnvan.Text = ""
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Try
            ' Filters are cleared first so that the loop below, which runs up to DataRowCount,
            ' reaches every row and not only the rows a filter let through.
            GridView1.ClearColumnsFilter()

            GridView1.FocusedRowHandle = -1
            If GridView1.SelectedRowsCount = 0 Then
                Msg.Mesaj("Lütfen Seçim Yapınız ...", True)
                Exit Sub
            End If

            ' The user picks an order slip type. The FisTipNo of the first result decides which
            ' kind of order Yeni creates.
            Dim FrmTip As New ObredexOrderForms.FrmSipFisTipList(1, 1)
            If FrmTip.ShowDialog = DialogResult.OK Then
                Dim Tip As Integer = FrmTip.Result(0).FisTipNo

                Dim Frm As New ObredexOrderForms.FrmSiparis()
                Frm.Yeni(Tip)

                ' The supplier code comes from the focused master row, so the order header matches
                ' the supplier whose lines were selected.
                Dim CariKod As String = GridView2.GetFocusedRowCellValue("SATTEKFISCARKOD").ToString.Trim
                Frm.txtcarkod.Text = CariKod
                Frm.Carigetir_teklif(CariKod, "Kayıtlı")

                ' pos is the target row in the order grid. It only advances for copied rows, so
                ' unselected source rows leave no gaps.
                Dim pos As Integer = 0

                For index = 0 To GridView1.DataRowCount - 1
                    If GridView1.IsRowSelected(index) = True Then

                        ' YanBekle is set to False before the row's cells are copied and back to
                        ' True before the currency and price cells are written.
                        Frm.YanBekle = False

                        Dim dr As DataRow = GridView1.GetDataRow(index)


                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHARKODTIP", 1)
                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHARSTKKOD", dr("TALSTKKOD").ToString)
                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHARSTKCINS", dr("TALSTKCINS").ToString)
                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHARSTKBRM", dr("SATTEKHARTEDBIRIM").ToString)
                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHARMIKTAR", dr("TALMIKTAR").ToString)
                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHARFIYTIP", dr("SATTEKHARFIYTIP").ToString)
                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHARTAKIPNO", dr("TAKIPNO").ToString)
                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHARTERMINTAR", dr("SATTEKHARTERMINTAR").ToString)
                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHARTAKIPNO", dr("TAKIPNO").ToString)
                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHAREBTEN", dr("TALEBT0").ToString)
                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHAREBTBOY", dr("TALEBT1").ToString)
                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHAREBTYUK", dr("TALEBT2").ToString)
                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHARDEPOKOD", dr("TALDEPO").ToString)
                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHARKDVYUZ", dr("SATTEKHARKDVYUZ").ToString)

                        ' An empty due-day value counts as 0, and then no due date is set. A value
                        ' of 30 sets the due date to 30 days after the current moment, including
                        ' the time of day.
                        Dim VadeGun As Integer = If(dr("SATTEKHARVADEGUN").ToString = "", 0, dr("SATTEKHARVADEGUN"))
                        If VadeGun <> 0 Then
                            Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHARVADETAR", Now.AddDays(VadeGun))
                        End If
                        Dim Dvkod = dr("SATTEKHARDOVKOD").ToString
                        ' An empty exchange rate becomes 0, which sends the price step below into
                        ' its local-currency branch.
                        Dim DvKur As Decimal = If(dr("SATTEKHARDOVKUR").ToString = "", 0, dr("SATTEKHARDOVKUR").ToString)
                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHARDOVKOD", Dvkod)
                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHARDOVKUR", DvKur)

                        ' Both prices start from the same selected offer price.
                        Dim Fiyt As Decimal = If(dr("SATTEKHARFIY").ToString = "", 0, dr("SATTEKHARFIY").ToString)
                        Dim fytdov As Decimal = If(dr("SATTEKHARFIY").ToString = "", 0, dr("SATTEKHARFIY").ToString)
                        ' A foreign-currency line is only converted when it has both a currency
                        ' code and a nonzero rate. A price of 10 at a rate of 30 gives SIPHARFIYAT
                        ' 300 and SIPHARDOVFIYAT 10. Otherwise the price stays as it is and the
                        ' foreign price is 0.
                        If Dvkod <> "" And DvKur <> 0 Then
                            Fiyt = fytdov * DvKur
                        Else
                            fytdov = 0
                        End If
                        Frm.YanBekle = True
                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHARDOVTUR", "MBNKSAT")
                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHARDOVFIYAT", fytdov)
                        Frm.FrmSipFisGridView1.SetRowCellValue(pos, "SIPHARFIYAT", Fiyt)
                        ' A new grid row is added after each line is filled, so that pos + 1
                        ' exists for the next selected line.
                        Frm.FrmSipFisGridView1.AddNewRow()
                        pos = pos + 1
                    End If
                Next

                ' The order form is shown modally only after every selected line has been copied.
                Frm.ShowDialog()
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Select-all and clear-selection work on the line grid, whose selection BarButtonItem3
        ' reads.
        GridView1.SelectAll()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        GridView1.ClearSelection()
    End Sub

    Private Sub FrmSatinalmaSiparis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception

        End Try
    End Sub
End Class
