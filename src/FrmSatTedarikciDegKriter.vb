' Maintains evaluation templates and their weighted criteria rows in SQL Server through two
' DevExpress grids and a set of header text boxes. The template grid lists headers from
' SATDEGSABLON, and double-clicking one loads its header fields and its SATDEGKRITER rows into the
' editable criteria grid. Saving checks the header and requires the criteria weights to total
' exactly 100. In one transaction it then inserts or updates the header, deletes every criterion
' of that template and re-inserts the named grid rows. All database work shares one connection
' field, and a flag records unsaved criterion edits so closing the form can ask for confirmation.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports ObredexCommon

Public Class FrmSatTedarikciDegKriter
    ''' <summary>
    ''' Shared by every database method. Each one closes it if it is already open, opens it before
    ''' its own commands and closes it again in its Finally block.
    ''' </summary>
    Private ReadOnly Baglan As New SqlConnection(Islemler.Command.Connection.ConnectionString)
    Private ReadOnly Msg As New Obredex.Editors.Messages(Islemler.ApplicationName, Me)
    ''' <summary>
    ''' Set to True by any criterion cell edit and cleared by Yeni, Eski and a successful save. Only
    ''' FormClosing reads it.
    ''' </summary>
    Private Bekle As Boolean = False

    ''' <summary>
    ''' Grid layouts and list settings are applied first, then the form is cleared to an empty
    ''' template, and last the template list is loaded.
    ''' </summary>
    Private Sub FrmSatTedarikciDegKriter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim Save As New Obredex.Editors.SaveRestore(Islemler.LayoutPath, Islemler.KulKod)
            Save.EventObject(GridViewSablon, Name)
            Save.EventObject(GridViewKriter, Name)
            Dim vg As New Obredex.Views.Grid(GridViewSablon)
            vg.ListeAyar(50, False)
            Dim vgk As New Obredex.Views.Grid(GridViewKriter)
            vgk.VeriListeAyar(50)
            Yeni()
            Liste()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' A blank txtId marks the form as a new template, so the next save takes the INSERT branch.
    ''' </summary>
    Private Sub Yeni()
        txtId.Text = ""
        txtSabKod.Text = ""
        txtSabAdi.Text = ""
        txtAciklama.Text = ""
        chkAktif.Checked = True

        ' These column names must match the ones the save loop reads and the SATDEGKRITER columns,
        ' because Eski replaces this table with one filled by SELECT *.
        Dim dt As New DataTable
        dt.Columns.Add("SATKRITID",       GetType(Integer))
        dt.Columns.Add("SATKRITSIRA",     GetType(Integer))
        dt.Columns.Add("SATKRITKATEGORI", GetType(String))
        dt.Columns.Add("SATKRITKOD",      GetType(String))
        dt.Columns.Add("SATKRITADI",      GetType(String))
        dt.Columns.Add("SATKRITACIKLAMA", GetType(String))
        dt.Columns.Add("SATKRITAGIRLIK",  GetType(Decimal))
        dt.Columns.Add("SATKRITPUANTIP",  GetType(String))
        dt.Columns.Add("SATKRITMAXPUAN",  GetType(Decimal))
        dt.Columns.Add("SATKRITMINPUAN",  GetType(Decimal))
        dt.Columns.Add("SATKRITKRITIK",   GetType(Boolean))
        dt.Columns.Add("SATKRITKANITZOR", GetType(Boolean))
        dt.Columns.Add("SATKRITACIKLAMAZOR", GetType(Boolean))
        dt.Columns.Add("SATKRITAKTIF",    GetType(Boolean))
        GridControlKriter.DataSource = dt

        ' Boş 10 satır ekle
        For i As Integer = 1 To 10
            ' Ten placeholder rows numbered 1 to 10 get a 0-100 scale and active status. Rows
            ' whose name stays blank are ignored by the weight check and by the insert loop.
            Dim dr = dt.NewRow()
            dr("SATKRITSIRA")    = i
            dr("SATKRITAGIRLIK") = 0D
            dr("SATKRITPUANTIP") = "0-100"
            dr("SATKRITMAXPUAN") = 100D
            dr("SATKRITMINPUAN") = 0D
            dr("SATKRITAKTIF")   = True
            dt.Rows.Add(dr)
        Next

        Bekle = False
        txtSabKod.Focus()
    End Sub

    Private Sub Liste()
        Try
            ' Fill opens and closes Baglan by itself when the connection is closed on entry.
            Using da As New SqlDataAdapter("SELECT SATSABID,SATSABKOD,SATSABADI,SATSABAKTIF FROM SATDEGSABLON WITH(NOLOCK) ORDER BY SATSABADI", Baglan)
                Dim dt As New DataTable
                da.Fill(dt)
                GridControlSablon.DataSource = dt
            End Using
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Loads one template by id into the header controls and the criteria grid, replacing any
    ''' unsaved content.
    ''' </summary>
    Private Sub Eski(SabId As Integer)
        Try
            Using cmd As New SqlCommand("SELECT * FROM SATDEGSABLON WITH(NOLOCK) WHERE SATSABID=@ID", Baglan)
                cmd.Parameters.AddWithValue("@ID", SabId)
                ' Closing first keeps Open from throwing on a connection left open.
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader
                    If dr.Read Then
                        txtId.Text       = dr("SATSABID").ToString
                        txtSabKod.Text   = dr("SATSABKOD").ToString
                        txtSabAdi.Text   = dr("SATSABADI").ToString
                        txtAciklama.Text = dr("SATSABACIKLAMA").ToString
                        chkAktif.Checked = dr("SATSABAKTIF")
                    End If
                End Using
            End Using

            ' Kriterler
            Using da As New SqlDataAdapter("SELECT * FROM SATDEGKRITER WITH(NOLOCK) WHERE SATKRITSABID=@ID ORDER BY SATKRITSIRA,SATKRITID", Baglan)
                ' Baglan is still open from the reader above, so Fill leaves it open and the
                ' Finally block closes it. Loaded rows are Unchanged rather than Deleted, so the
                ' save loop still picks them up.
                da.SelectCommand.Parameters.AddWithValue("@ID", SabId)
                Dim dt As New DataTable
                da.Fill(dt)
                GridControlKriter.DataSource = dt
            End Using

            Bekle = False
        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Validates the input, asks for confirmation, then writes the header and all criteria in a
    ''' single transaction.
    ''' </summary>
    Private Sub btnKaydet_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnKaydet.ItemClick
        Try
            ' Commits any cell still being edited into the DataTable, so its value counts in the
            ' weight total and the inserts.
            GridViewKriter.CloseEditor()
            GridViewKriter.UpdateCurrentRow()

            If txtSabKod.Text.Trim = "" Or txtSabAdi.Text.Trim = "" Then
                Msg.BildirimAlert(Msg.BaslikHata, "Lütfen kod ve şablon adını giriniz ...", Obredex.Editors.Messages.BildirimTipi.Kirmizi, "0", 0, 0, 0, 0, 0, "", "", "", "")
                Exit Sub
            End If

            ' Ağırlık toplamı kontrolü
            Dim dt As DataTable = GridControlKriter.DataSource
            ' For example, named rows weighted 40, 35 and 25 total 100 and pass, while 40, 35 and
            ' 20 total 95 and show the total formatted with two decimals. A blank weight counts as
            ' 0.
            Dim tplm As Decimal = 0
            For Each dr As DataRow In dt.Rows
                ' Deleted rows are skipped because reading a field of a deleted DataRow throws an
                ' exception.
                If dr.RowState <> DataRowState.Deleted AndAlso dr("SATKRITADI").ToString.Trim <> "" Then
                    tplm += If(IsDBNull(dr("SATKRITAGIRLIK")), 0, CDec(dr("SATKRITAGIRLIK")))
                End If
            Next
            ' The comparison is exact on Decimal, so a total of 99.99 is rejected.
            If Decimal.Compare(tplm, 100) <> 0 Then
                Msg.BildirimAlert(Msg.BaslikHata, "Kriter ağırlık toplamı 100 olmalıdır. Toplam: " & tplm.ToString("n2"), Obredex.Editors.Messages.BildirimTipi.Kirmizi, "0", 0, 0, 0, 0, 0, "", "", "", "")
                Exit Sub
            End If

            If Msg.Sor(Msg.AskSave, False) <> DialogResult.OK Then Exit Sub

            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            ' Every command below runs in this transaction, so any exception rolls back both the
            ' header and the criteria changes.
            Dim tran As SqlTransaction = Baglan.BeginTransaction
            Try
                ' An empty id gives 0, which selects the insert path and makes the duplicate check
                ' compare against every template.
                Dim SabId As Integer = If(txtId.Text.Trim = "", 0, CInt(txtId.Text))
                Using cmd As New SqlCommand("", Baglan, tran)
                    ' Excludes the template's own id, so re-saving an unchanged code is not
                    ' reported as a duplicate.
                    cmd.CommandText = "SELECT COUNT(*) FROM SATDEGSABLON WHERE SATSABKOD=@KOD AND SATSABID<>@ID"
                    cmd.Parameters.AddWithValue("@KOD", txtSabKod.Text.Trim)
                    cmd.Parameters.AddWithValue("@ID", SabId)
                    If CInt(cmd.ExecuteScalar) > 0 Then
                        Msg.BildirimAlert(Msg.BaslikHata, "Bu şablon kodu daha önce kullanılmış ...", Obredex.Editors.Messages.BildirimTipi.Kirmizi, "0", 0, 0, 0, 0, 0, "", "", "", "")
                        ' Exit Sub still runs the outer Finally, which closes the connection.
                        tran.Rollback() : Exit Sub
                    End If
                    cmd.Parameters.Clear()

                    If SabId = 0 Then
                        ' SCOPE_IDENTITY returns the new header id in the same batch. That id
                        ' becomes the foreign key of the criteria inserted below.
                        cmd.CommandText = "INSERT INTO SATDEGSABLON(SATSABKOD,SATSABADI,SATSABACIKLAMA,SATSABAKTIF,SATSABILKKULKOD,SATSABILKTAR) VALUES(@KOD,@ADI,@ACK,@AKTIF,@KUL,GETDATE()); SELECT SCOPE_IDENTITY()"
                        cmd.Parameters.AddWithValue("@KOD", txtSabKod.Text.Trim)
                        cmd.Parameters.AddWithValue("@ADI", txtSabAdi.Text.Trim)
                        cmd.Parameters.AddWithValue("@ACK", txtAciklama.Text.Trim)
                        cmd.Parameters.AddWithValue("@AKTIF", chkAktif.Checked)
                        cmd.Parameters.AddWithValue("@KUL", Islemler.KulKod)
                        SabId = CInt(cmd.ExecuteScalar)
                    Else
                        ' Only the last-modified user and time are set here; the creation columns
                        ' written by the insert are left as they are.
                        cmd.CommandText = "UPDATE SATDEGSABLON SET SATSABKOD=@KOD,SATSABADI=@ADI,SATSABACIKLAMA=@ACK,SATSABAKTIF=@AKTIF,SATSABSONKULKOD=@KUL,SATSABSONTAR=GETDATE() WHERE SATSABID=@ID"
                        cmd.Parameters.AddWithValue("@KOD", txtSabKod.Text.Trim)
                        cmd.Parameters.AddWithValue("@ADI", txtSabAdi.Text.Trim)
                        cmd.Parameters.AddWithValue("@ACK", txtAciklama.Text.Trim)
                        cmd.Parameters.AddWithValue("@AKTIF", chkAktif.Checked)
                        cmd.Parameters.AddWithValue("@KUL", Islemler.KulKod)
                        cmd.Parameters.AddWithValue("@ID", SabId)
                        cmd.ExecuteNonQuery()
                    End If
                    cmd.Parameters.Clear()

                    ' Eski kriterleri sil, yenilerini ekle
                    cmd.CommandText = "DELETE FROM SATDEGKRITER WHERE SATKRITSABID=@ID"
                    ' The existing criteria of the template are removed so the grid contents fully
                    ' replace them, including rows the user deleted.
                    cmd.Parameters.AddWithValue("@ID", SabId)
                    cmd.ExecuteNonQuery()

                    For Each dr As DataRow In dt.Rows
                        If dr.RowState <> DataRowState.Deleted AndAlso dr("SATKRITADI").ToString.Trim <> "" Then
                            ' The same command object is reused for each row, so the parameters
                            ' are cleared before each row's set is added.
                            cmd.Parameters.Clear()
                            cmd.CommandText = "INSERT INTO SATDEGKRITER(SATKRITSABID,SATKRITSIRA,SATKRITKATEGORI,SATKRITKOD,SATKRITADI,SATKRITACIKLAMA,SATKRITAGIRLIK,SATKRITPUANTIP,SATKRITMAXPUAN,SATKRITMINPUAN,SATKRITKRITIK,SATKRITKANITZOR,SATKRITACIKLAMAZOR,SATKRITAKTIF) " &
                                "VALUES(@SABID,@SIRA,@KAT,@KOD,@ADI,@ACK,@AGIRLIK,@TIP,@MAX,@MIN,@KRITIK,@KANIT,@ACKZOR,@AKTIF)"
                            cmd.Parameters.AddWithValue("@SABID",    SabId)
                            ' Null cells fall back to defaults: order 0, weight and score limits
                            ' 0, the three flags False and active True.
                            cmd.Parameters.AddWithValue("@SIRA",     If(IsDBNull(dr("SATKRITSIRA")), 0, dr("SATKRITSIRA")))
                            cmd.Parameters.AddWithValue("@KAT",      dr("SATKRITKATEGORI").ToString.Trim)
                            cmd.Parameters.AddWithValue("@KOD",      dr("SATKRITKOD").ToString.Trim)
                            cmd.Parameters.AddWithValue("@ADI",      dr("SATKRITADI").ToString.Trim)
                            cmd.Parameters.AddWithValue("@ACK",      dr("SATKRITACIKLAMA").ToString.Trim)
                            cmd.Parameters.AddWithValue("@AGIRLIK",  If(IsDBNull(dr("SATKRITAGIRLIK")), 0D, dr("SATKRITAGIRLIK")))
                            cmd.Parameters.AddWithValue("@TIP",      dr("SATKRITPUANTIP").ToString.Trim)
                            cmd.Parameters.AddWithValue("@MAX",      If(IsDBNull(dr("SATKRITMAXPUAN")), 0D, dr("SATKRITMAXPUAN")))
                            cmd.Parameters.AddWithValue("@MIN",      If(IsDBNull(dr("SATKRITMINPUAN")), 0D, dr("SATKRITMINPUAN")))
                            cmd.Parameters.AddWithValue("@KRITIK",   If(IsDBNull(dr("SATKRITKRITIK")), False, dr("SATKRITKRITIK")))
                            cmd.Parameters.AddWithValue("@KANIT",    If(IsDBNull(dr("SATKRITKANITZOR")), False, dr("SATKRITKANITZOR")))
                            cmd.Parameters.AddWithValue("@ACKZOR",   If(IsDBNull(dr("SATKRITACIKLAMAZOR")), False, dr("SATKRITACIKLAMAZOR")))
                            cmd.Parameters.AddWithValue("@AKTIF",    If(IsDBNull(dr("SATKRITAKTIF")), True, dr("SATKRITAKTIF")))
                            cmd.ExecuteNonQuery()
                        End If
                    Next
                End Using

                ' After the commit, txtId receives the id, so a second save of the same form
                ' updates this template instead of inserting a new one.
                tran.Commit()
                txtId.Text = SabId.ToString
                ' The transaction is finished but Baglan is still open, so Fill leaves it open and
                ' the outer Finally closes it.
                Liste()
                Bekle = False
                Msg.BildirimAlert(Msg.BaslikBasarili, Msg.KayitBasarili, Obredex.Editors.Messages.BildirimTipi.Yesil, "0", 0, 0, 0, 0, 0, "", "", "", "")
            Catch ex As Exception
                ' This inner handler reports the error itself, so the outer Catch does not run for
                ' failures inside the transaction.
                tran.Rollback()
                Msg.Hata(ex)
            End Try
        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        End Try
    End Sub

    Private Sub btnYeni_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnYeni.ItemClick
        Yeni()
    End Sub

    Private Sub btnYenile_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnYenile.ItemClick
        Liste()
    End Sub

    Private Sub btnSatirEkle_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSatirEkle.ItemClick
        ' New rows get active status, a 0-100 scale and a maximum of 100. Their order and minimum
        ' stay null and are saved as 0.
        GridViewKriter.AddNewRow()
        GridViewKriter.SetFocusedRowCellValue("SATKRITAKTIF", True)
        GridViewKriter.SetFocusedRowCellValue("SATKRITPUANTIP", "0-100")
        GridViewKriter.SetFocusedRowCellValue("SATKRITMAXPUAN", 100D)
    End Sub

    Private Sub btnSatirSil_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSatirSil.ItemClick
        ' For a row loaded from the database this marks it Deleted; for a newly added row it
        ' removes the row. Either way the save loop skips it.
        GridViewKriter.DeleteRow(GridViewKriter.FocusedRowHandle)
    End Sub

    Private Sub btnGenislik_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGenislik.ItemClick
        GridViewKriter.BestFitColumns()
        GridViewSablon.BestFitColumns()
    End Sub

    Private Sub btnKapat_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnKapat.ItemClick
        Close()
    End Sub

    Private Sub btnSil_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSil.ItemClick
        Try
            If txtId.Text.Trim = "" Then Exit Sub
            If Msg.Sor(Msg.AskDelete, True) <> DialogResult.OK Then Exit Sub
            ' Criteria are deleted before their header in a single batch that uses the same @ID
            ' parameter.
            Using cmd As New SqlCommand("DELETE FROM SATDEGKRITER WHERE SATKRITSABID=@ID; DELETE FROM SATDEGSABLON WHERE SATSABID=@ID", Baglan)
                cmd.Parameters.AddWithValue("@ID", CInt(txtId.Text))
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                cmd.ExecuteNonQuery()
            End Using
            ' After deleting, the form is cleared and the template list is reloaded so the removed
            ' template disappears.
            Yeni()
            Liste()
        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        End Try
    End Sub

    Private Sub GridViewSablon_DoubleClick(sender As Object, e As EventArgs) Handles GridViewSablon.DoubleClick
        ' A negative handle means no data row is focused, for example a group row or an empty
        ' grid.
        If GridViewSablon.FocusedRowHandle < 0 Then Exit Sub
        Eski(CInt(GridViewSablon.GetFocusedRowCellValue("SATSABID")))
    End Sub

    ''' <summary>
    ''' Only criterion cell edits set the flag; changes in the header text boxes do not.
    ''' </summary>
    Private Sub GridViewKriter_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GridViewKriter.CellValueChanged
        Bekle = True
    End Sub

    Private Sub FrmSatTedarikciDegKriter_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The close is cancelled unless the user confirms leaving with unsaved criterion edits.
        If Bekle Then
            If Msg.Sor("Ekrandaki bilgi kayıt edilmemiş." & vbCrLf & "Çıkmak istediğinizden emin misiniz ...", True) <> DialogResult.OK Then
                e.Cancel = True
            End If
        End If
    End Sub

End Class
