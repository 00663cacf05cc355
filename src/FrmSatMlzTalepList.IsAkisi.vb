' Drives the purchase-request list form: each toolbar handler walks the rows selected in
' SatTalepGridView1, checks their status and hands their fields to another form (request approval,
' quote creation, quote approval, order) or writes activity records. A request's current status is
' the newest SATAKT row for its SATAKTREFNO, ordered by SATAKTTAR. The approval and
' send-to-quote-approval handlers query that table through the shared Baglan connection, while
' quote creation reads the SONDURUM grid column instead. Column captions come from Titles lookups,
' the pivot grid follows the main grid's data source, and DtSecim keeps the TALID of each row
' selected.
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Imports DevExpress.XtraPivotGrid.Data
Imports DevExpress.Export
Imports ObredexCommon.Obredex
Imports ObredexCommon.Obredex.Data.Eta
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Office

Partial Public Class FrmSatMlzTalepList
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The toolbar button and a double-click on the grid run the same code; the ItemClickEventArgs
    ''' is passed on as the handler's EventArgs.
    ''' </summary>
    Private Sub BarButtonItem17_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem17.ItemClick
        Try
            GridControl1_DoubleClick(sender, e)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub BarButtonItem19_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem19.ItemClick
        Try
            ' YeniSatinAlmaTalep is called before ShowDialog so its setup has run before the modal
            ' form appears.
            Dim yeni As New FrmSatTalepGiris
            Call yeni.YeniSatinAlmaTalep()
            yeni.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ımageSlider1_DoubleClick(sender As Object, e As EventArgs)
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem20_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnTalepOnay.ItemClick
        Try
            ' The approval form is created up front so selected rows can be added to its Dt table
            ' inside the loop; it is shown only if at least one row was added.
            Dim Onay As New FrmSatTalepOnay
            ' Closing first and reopening means the command always starts on a freshly opened
            ' connection, whatever state an earlier handler left it in.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim CN As New SqlClient.SqlCommand
            Dim cmd As SqlClient.SqlDataReader
            CN.Connection = Baglan
            Dim Kayit As Integer = 0

            ' A selected row is copied only when SATAKT holds no matching activity for it.
            ' Example: with three rows selected and two already having activity, only the third is
            ' added, Kayit ends at 1 and the dialog opens.
            For i As Integer = 0 To SatTalepGridView1.DataRowCount - 1
                If SatTalepGridView1.IsRowSelected(i) Then
                    Dim dr As DataRow = SatTalepGridView1.GetDataRow(i)
                    '//SON TALEP DURUMUNU KONTROL EDİLİYOR
                    CN.CommandText = "select TOP 1 SATAKTTIPI from SATAKT WITH(NOLOCK)
WHERE SATAKTREFNO=@REFNO and SATAKTTIPI>'" & 0 & "' order by SATAKTTAR DESC"
                    ' The same SqlCommand is reused for every row, so the parameters are cleared
                    ' each time; otherwise a second @REFNO would be added on the next pass.
                    CN.Parameters.Clear()
                    CN.Parameters.AddWithValue("@REFNO", dr("TALID").ToString)
                    ' The reader is closed on both branches before the loop continues, because the
                    ' next ExecuteReader on the same connection fails while a reader is still open
                    ' on it, by default.
                    cmd = CN.ExecuteReader()
                    If cmd.Read Then
                        ' A row with activity is not sent for approval; instead its newest status
                        ' is written into SONDURUM, which RowCellStyle then colours.
                        SatTalepGridView1.SetRowCellValue(i, "SONDURUM", cmd("SATAKTTIPI").ToString)
                        cmd.Close()
                    Else
                        cmd.Close()
                        Kayit += 1
                        ' Numeric fields go through Con.StringToDecimal, the status text is fixed
                        ' to "Onay Bekliyor", and TALID is passed along so the approval form can
                        ' refer back to the request; only the later text fields are trimmed.
                        Onay.Dt.AddSATTALEPRow(dr("TALNO").ToString, dr("TALTAR").ToString, dr("TALTALEPTAR").ToString, _
                                               dr("TALTALEPEDEN").ToString, dr("TALBIRIMAMIRI").ToString, dr("TALKODTIP").ToString, _
                                               dr("TALSTKKOD").ToString, dr("TALSTKCINS").ToString, Con.StringToDecimal(dr("TALMIKTAR").ToString), _
                                               dr("TALSTKBRM").ToString, dr("TALDEPO").ToString, dr("TALCARKOD").ToString, dr("TALCARUNVAN").ToString, _
                                               dr("TALACIKLAMA").ToString, Con.StringToDecimal(dr("TALEBT0").ToString), Con.StringToDecimal(dr("TALEBT1").ToString), _
                                               Con.StringToDecimal(dr("TALEBT2").ToString), Con.StringToDecimal(dr("TALEBT3").ToString), Con.StringToDecimal(dr("TALTOPBRMAGR").ToString), _
                                               Con.StringToDecimal(dr("TALTOPAGR").ToString), "Onay Bekliyor", "", dr("TALID").ToString, 0, dr("TALACIKLAMA1").ToString.Trim, _
                                               dr("TALACIKLAMA2").ToString.Trim, dr("TALACIKLAMA3").ToString.Trim, dr("TALOZKOD1").ToString.Trim, dr("TALTAKIPNO").ToString.Trim, dr("TALSATONTAR").ToString.Trim)
                    End If
                End If
            Next
            ' When no row qualified, the unused form is disposed and the user gets a message
            ' instead of an empty dialog.
            If Kayit = 0 Then
                Onay.Dispose()
                Msg.Mesaj("Onay Bekleyen Talep Bulunamadı ...", True)
                Exit Sub
            End If
            Onay.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem21_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnTeklifOlustur.ItemClick
        Try

            Dim mlz As New FrmSatTeklifTop
            ' Yeni is called before any lines are added to DtKalem, so the quote form is set up
            ' before the loop fills it.
            mlz.Yeni()
            Dim sayac As Integer = 0
            For i As Integer = 0 To SatTalepGridView1.DataRowCount - 1
                If SatTalepGridView1.IsRowSelected(i) Then
                    Dim dataRow As DataRow = SatTalepGridView1.GetDataRow(i)
                    ' SONDURUM is parsed with CInt; an empty or non-numeric status throws, which
                    ' ends the whole loop in the Catch and shows Msg.Hata, so no quote form opens.
                    Dim talepDurum As Enums.SatinAlmaTalepleri = CInt(dataRow("SONDURUM").ToString.Trim)
                    ' Only requests whose status is Talep_Onaylandi or Onay_Ok become quote lines;
                    ' every other selected row is skipped without a message.
                    If talepDurum = Enums.SatinAlmaTalepleri.Talep_Onaylandi Or talepDurum = Enums.SatinAlmaTalepleri.Onay_Ok Then '// Durumu Teklif Onay Bekliyor ise
                        sayac += 1
                        ' Values are read using DtKalem's own column names, so the grid's data
                        ' source must carry columns with the same names. CDate on TALTAR,
                        ' TALTALEPTAR and TALSATONTAR throws on a null value; TALTALEPTAR is
                        ' passed twice, and the remaining fields take fixed literal values.
                        mlz.DtKalem.AddSATTALEPTEKLIFRow(dataRow(mlz.DtKalem.TALNOColumn.ColumnName).ToString, CDate(dataRow(mlz.DtKalem.TALTARColumn.ColumnName)), CDate(dataRow(mlz.DtKalem.TALTALEPTARColumn.ColumnName)), CStr(dataRow(mlz.DtKalem.TALTALEPEDENColumn.ColumnName)), CStr(dataRow(mlz.DtKalem.TALBIRIMAMIRIColumn.ColumnName)), CStr(dataRow(mlz.DtKalem.TALKODTIPColumn.ColumnName)), CStr(dataRow(mlz.DtKalem.TALSTKKODColumn.ColumnName)), CStr(dataRow(mlz.DtKalem.TALSTKCINSColumn.ColumnName)), Con.StringToDecimal(CStr(dataRow(mlz.DtKalem.TALMIKTARColumn.ColumnName))), CStr(dataRow(mlz.DtKalem.TALSTKBRMColumn.ColumnName)), CStr(dataRow(mlz.DtKalem.TALDEPOColumn.ColumnName)), CStr(dataRow(mlz.DtKalem.TALCARKODColumn.ColumnName)), CStr(dataRow(mlz.DtKalem.TALCARUNVANColumn.ColumnName)), CStr(dataRow(mlz.DtKalem.TALACIKLAMAColumn.ColumnName)), CStr(dataRow(mlz.DtKalem.TALACIKLAMA1Column.ColumnName)), CStr(dataRow(mlz.DtKalem.TALACIKLAMA2Column.ColumnName)), CStr(dataRow(mlz.DtKalem.TALACIKLAMA3Column.ColumnName)), CStr(dataRow(mlz.DtKalem.TALOZKOD1Column.ColumnName)), Con.StringToDecimal(dataRow(mlz.DtKalem.TALEBT0Column.ColumnName).ToString), Con.StringToDecimal(dataRow(mlz.DtKalem.TALEBT1Column.ColumnName).ToString), Con.StringToDecimal(dataRow(mlz.DtKalem.TALEBT2Column.ColumnName).ToString), Con.StringToDecimal(dataRow(mlz.DtKalem.TALEBT3Column.ColumnName).ToString), Con.StringToDecimal(dataRow(mlz.DtKalem.TALTOPBRMAGRColumn.ColumnName).ToString), Con.StringToDecimal(dataRow(mlz.DtKalem.TALTOPAGRColumn.ColumnName).ToString), "", "", CStr(dataRow(mlz.DtKalem.TALIDColumn.ColumnName)), 0, 0, 0, CDate(dataRow(mlz.DtKalem.TALTALEPTARColumn.ColumnName)), 0, Nothing, "", 0, 0, 0, 0, 20, "", "", "", 0, 0, 0, 0, CStr(dataRow(mlz.DtKalem.TALTAKIPNOColumn.ColumnName)), CDate(dataRow(mlz.DtKalem.TALSATONTARColumn.ColumnName)))
                    End If
                End If
            Next

            ' sayac counts the lines added; zero means nothing qualified, so the form is disposed
            ' rather than shown empty.
            If sayac = 0 Then
                Msg.Mesaj("Teklif Oluşturulacak Talep Bulunamadı ...", True)
                mlz.Dispose()
                Exit Sub
            End If

            mlz.ShowDialog()


        Catch ex As Exception

            Msg.Hata(ex)

        End Try
    End Sub

    ''' <summary>
    ''' Two Titles lookups, one per module: the quote module's Teklif captions label the quote
    ''' columns and the purchasing module's Talep captions label the request description columns.
    ''' </summary>
    Sub SatinalmaBaslikGetir()
        Try


            Dim _Islem As New Titles(ObredexCommon.Islemler.Command, Enums.Moduller.SatinAlma)
            Dim _Baslik As New Titles(ObredexCommon.Islemler.Command, Enums.Moduller.SatinAlmaTeklif)

            Dim result As Titles.IResult

            ' The same result variable is reused, so the first set of captions must be assigned
            ' before the second lookup overwrites it.
            result = _Baslik.Islem(Titles.Type.Teklif)

            colSATTEKFISOZKOD1.Caption = result.Saha1
            colSATTEKFISOZKOD2.Caption = result.Saha2
            colSATTEKFISOZKOD3.Caption = result.Saha3

            result = _Islem.Islem(Titles.Type.Talep)

            colTALACIKLAMA1.Caption = result.Saha1
            colTALACIKLAMA2.Caption = result.Saha2
            colTALACIKLAMA3.Caption = result.Saha3



        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Sub UrunBaslikGetir()

        Try

            ' The stock module's Ozel titles supply the captions for the five OZKOD columns, Saha1
            ' to Saha5 in order.
            Dim _Islem As New Titles(ObredexCommon.Islemler.Command, Enums.Moduller.Stok)
            Dim result As Titles.IResult

            result = _Islem.Islem(Titles.Type.Ozel)

            colOZKOD1.Caption = result.Saha1
            colOZKOD2.Caption = result.Saha2
            colOZKOD3.Caption = result.Saha3
            colOZKOD4.Caption = result.Saha4
            colOZKOD5.Caption = result.Saha5


        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub

    Private Sub GridView1_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles SatTalepGridView1.RowCellStyle
        Try
            ' Negative handles belong to group or new-item rows, which have no data row to style.
            If e.RowHandle >= 0 Then
                If e.Column.FieldName = "TALTALEPTAR" Then
                    ' Both dates are formatted as fixed-width yyyyMMdd digits, so comparing them
                    ' as strings orders them like dates. A request date of yesterday gives a
                    ' smaller string and is painted critical; today's date is equal and is left
                    ' alone.
                    If Now.ToString("yyyyMMdd") > CDate(e.CellValue).ToString("yyyyMMdd") Then
                        e.Appearance.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Critical
                        e.Appearance.ForeColor = Color.White
                    End If
                ElseIf e.Column.FieldName = "SONDURUM" Then
                    If Not e.CellValue Is Nothing Then
                        ' SONDURUM is cast to SatinAlmaDurum here, not SatinAlmaTalepleri as
                        ' elsewhere in this form, and TalepColor sets the cell's appearance
                        ' through e.
                        Dim Durum As Enums.SatinAlmaDurum = CInt(e.CellValue)
                        SatinalmaIslemler.TalepColor(Durum, e)

                    End If
                End If
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BarButtonItem22_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnTeklifOnay.ItemClick
        Try

            ' Every selected row is passed by TALID with no status check; with nothing selected
            ' the form still opens with an empty list.
            Dim Talepler As New List(Of FrmSatTeklifOny.TalepList)

            For i As Integer = 0 To SatTalepGridView1.DataRowCount - 1
                If SatTalepGridView1.IsRowSelected(i) Then
                    Dim TalepNo As String = SatTalepGridView1.GetRowCellValue(i, "TALID").ToString.Trim
                    Talepler.Add(New FrmSatTeklifOny.TalepList With {.TalepNo = TalepNo})
                End If
            Next

            Dim mlz As New FrmSatTeklifOny(Talepler)
            mlz.WindowState = FormWindowState.Maximized
            ' The form opens maximized and non-modal with Show, so this list stays usable while it
            ' is open.
            mlz.Show()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs in two passes: first every selected request is checked, then activity rows are written,
    ''' so a single invalid row stops the action before anything is written.
    ''' </summary>
    Private Sub BarButtonItem23_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnTeklifGonder.ItemClick
        Try

            If SatTalepGridView1.SelectedRowsCount = 0 Then
                Msg.Mesaj("Lütfen Kayıt Seçimi Yapınız ...", True)
                Exit Sub
            End If

            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim CN As New SqlClient.SqlCommand
            CN.Connection = Baglan
            Dim TalepListesi As New List(Of String)
            Dim cmd As SqlClient.SqlDataReader = Nothing
            Dim Kayit As Integer = 0
            Dim TalepDurumu As Enums.SatinAlmaTalepleri

            For i As Integer = 0 To SatTalepGridView1.DataRowCount - 1
                If SatTalepGridView1.IsRowSelected(i) Then
                    Dim TalepNo As String = SatTalepGridView1.GetRowCellValue(i, "TALID").ToString.Trim
                    ' Unlike the approval handler, this query has no SATAKTTIPI filter, so the
                    ' newest activity of any type decides the status.
                    CN.CommandText = "select TOP 1 * from SATAKT WITH(NOLOCK)
WHERE SATAKTREFNO=@REFNO ORDER BY SATAKTTAR DESC"
                    CN.Parameters.Clear()
                    CN.Parameters.AddWithValue("@REFNO", TalepNo)
                    cmd = CN.ExecuteReader()
                    If cmd.Read Then
                        ' The status text from the reader is converted to the enum implicitly; a
                        ' non-numeric value throws and ends in the Catch.
                        TalepDurumu = cmd("SATAKTTIPI").ToString
                        cmd.Close()

                        ' Onay_Ok requests are queued; Onay_Surecinde ones are skipped silently
                        ' because they were already sent. Any other status, or no activity at all,
                        ' focuses that row and aborts with a message.
                        If TalepDurumu = Enums.SatinAlmaTalepleri.Onay_Ok Then
                            TalepListesi.Add(TalepNo)
                        ElseIf TalepDurumu = Enums.SatinAlmaTalepleri.Onay_Surecinde Then
                        Else
                            Msg.Mesaj("Talep Onay Sürecinde Değil ...", True)
                            SatTalepGridView1.FocusedRowHandle = i
                            Exit Sub
                        End If
                    Else
                        cmd.Close()
                        Msg.Mesaj("Talep Onay Sürecinde Değil ...", True)
                        SatTalepGridView1.FocusedRowHandle = i
                        Exit Sub
                    End If
                End If
            Next

            ' The connection is closed before returning when every selected row was already in
            ' process.
            If TalepListesi.Count = 0 Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Msg.Mesaj("Teklif Onayına Gönderilecek Talep Bulunamadı ...", True)
                Exit Sub
            End If

            If Msg.Sor("Talep/Talepleri Teklif Onaya Göndermek İstediğinizden Emin misiniz ...", False) = Windows.Forms.DialogResult.OK Then

                Dim Islem As New ObredexCommon.Obredex.Satinalma.ISatinAlma
                CN.Parameters.Clear()
                For Each item As String In TalepListesi
                    ' GetAktiviteKayit returns SQL text that is executed per request, recording an
                    ' Onay_Surecinde activity with the user name, so a repeat run skips these
                    ' requests.
                    CN.CommandText = Islem.GetAktiviteKayit(0, 0, item, "", ObredexCommon.Islemler.KulAdi & " Tarafından Teklif Onaya Gönderildi.", "", Enums.SatinAlmaTalepleri.Onay_Surecinde)
                    CN.ExecuteNonQuery()
                Next

                Msg.Mesaj("Talep/Talepler Başarıyla Onaya Gönderildi ...", False)
                ' The list is reloaded so the grid shows the new statuses.
                Call Liste()

            Else
                Exit Sub
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BarButtonItem24_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSiparis.ItemClick
        Try
            Dim SiparisDetay As New List(Of String)
            ' TALID strings are converted implicitly as they are added to this integer list.
            Dim SiparisStok As New List(Of Integer)

            For i As Integer = 0 To SatTalepGridView1.DataRowCount - 1
                If SatTalepGridView1.IsRowSelected(i) Then
                    SiparisStok.Add(SatTalepGridView1.GetRowCellValue(i, "TALID").ToString)
                End If
            Next

            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim CN As New SqlClient.SqlCommand
            CN.Connection = Baglan

            ' The user first picks an order document type; only on OK is an order form created
            ' using the first selection's FisTipNo.
            Dim SipList As New ObredexOrderForms.FrmSipFisTipList(1, 1)
            If SipList.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim Sip As New ObredexOrderForms.FrmSiparis
                Sip.Yeni(SipList.Result(0).FisTipNo)
                Sip.txtcarkod.Text = ""
                Dim SatSip As New SatinalmaSiparis
                ' The quote ID comes from the focused row of GridViewTeklifList, not from the
                ' request grid, so a quote must be focused there for the order to be built from
                ' it.
                Call SatSip.SiparisOlustur(GridViewTeklifList.GetFocusedRowCellValue("SATTEKFISID"), SiparisStok, Sip)
                Sip.ShowDialog()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridControl3_DoubleClick(sender As Object, e As EventArgs) Handles GridControl3.DoubleClick
        Try
            ' A negative handle means no data row is focused, so nothing opens.
            If GridViewTeklifList.FocusedRowHandle >= 0 Then
                Dim Id As Integer = GridViewTeklifList.GetFocusedRowCellValue("SATTEKFISID").ToString.Trim
                Dim mlz As New FrmSatTeklif
                mlz.Eski(Id)
                mlz.ShowDialog()
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub panelContainer2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles panelContainer2.CustomButtonClick
        Try
            ' Only the custom button in group 1 exports; it exports the activity list's grid,
            ' titled with the dock panel's text.
            If CType(e.Button, DevExpress.XtraEditors.ButtonPanel.IBaseButton).Properties.GroupIndex = 1 Then
                Dim mlz As New ObredexForms.FrmExport(ObredexSatinalmaAktiviteList1.GridView2, DockPanel1.Text)
                mlz.ShowDialog()
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnMusteriInfo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMusteriInfo.ItemClick
        Try

            ' With no focused row the value is Nothing, ToString throws, and the error is shown by
            ' Msg.Hata.
            Dim Cari As String = SatTalepGridView1.GetFocusedRowCellValue("TALCARKOD").ToString.Trim
            Dim mlz As New ObredexCariForms.FrmCariKart(Enums.Moduller.Cari, ObredexCariForms.FrmCariKart.PotType.Dunamik)
            mlz.Eski_carkart(Cari)
            mlz.ShowDialog()

        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub

    Private Sub GridControl1_DataSourceChanged(sender As Object, e As EventArgs) Handles GridControl1.DataSourceChanged
        Try
            ' Each time the grid gets a new data source the pivot is pointed at it too, so both
            ' summarize the same rows.
            PivotGridControl1.DataSource = GridControl1.DataSource
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' The saved layout file at PivotLayoutPath is what the pivot setup can load back
            ' later.
            PivotGridControl1.SaveLayoutToXml(PivotLayoutPath)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            If Msg.Sor("Ayarları Sıfırlamak İstediğinizden Emin misiniz ...", True) = Windows.Forms.DialogResult.OK Then
                ' Fields are cleared before PivotList runs so it rebuilds the default layout from
                ' an empty pivot.
                PivotGridControl1.Fields.Clear()
                Call PivotList()
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            PivotGridControl1.ShowCustomization()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try
            If SatTalepSplitContainerControl1.Collapsed Then
                SatTalepSplitContainerControl1.Collapsed = False
            Else
                SatTalepSplitContainerControl1.Collapsed = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Try
            ' The pivot is exported under the form title with " (Özet)" appended.
            Dim ex As New ObredexForms.FrmExport(PivotGridControl1, Me.Text + " (Özet)")
            ex.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ObredexPreviewSlider1_DoubleClick(sender As Object, e As EventArgs)
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridView1_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles SatTalepGridView1.SelectionChanged
        Try
            If SatTalepGridView1.FocusedRowHandle >= 0 Then
                ' e.ControllerRow is the row whose selection changed; for a negative value the
                ' focused row's TALID is used instead.
                Dim TalepID As Integer = SatTalepGridView1.GetRowCellValue(If(e.ControllerRow < 0, SatTalepGridView1.FocusedRowHandle, e.ControllerRow), "TALID").ToString
                '//SEÇİLENLER MİNİ LİSTEYE EKLENİYOR
                If SatTalepGridView1.IsRowSelected(e.ControllerRow) Then ' SEÇİLEN SATIR İÇİN YAPILIYOR
                    ' A selected row's TALID is appended to DtSecim; a deselected one is removed
                    ' by looking for its value.
                    DtSecim.Rows.Add(New Object() {TalepID})
                Else
                    Dim SilinecekIndex As Integer = -1

                    ' Only the first row whose first column equals TalepID is removed; if none
                    ' matches, DtSecim is left as it was.
                    For p As Integer = 0 To DtSecim.Rows.Count - 1
                        If DtSecim.Rows(p).ItemArray(0) = TalepID Then
                            SilinecekIndex = p
                            Exit For
                        End If
                    Next
                    If SilinecekIndex <> -1 Then
                        DtSecim.Rows.RemoveAt(SilinecekIndex)
                    End If
                    '//SEÇİM KALDIRILANLAR MİNİ LİSTEDEN TEMİZLENİYOR

                    DtSecim.AcceptChanges()
                End If

            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
