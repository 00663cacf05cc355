' Backs the purchase-request list form's toolbar and grid handlers. It restores row selection
' after filtering, blanks empty dates, and opens stock cards and orders for the focused or
' selected request. Each database action re-opens the shared Baglan connection, builds one
' SqlCommand and closes Baglan when done. Activity SQL comes from ISatinAlma.GetAktiviteKayit, and
' handlers that change data call Liste afterwards to reload the grid. Cancel, status reset and
' remaining-quantity actions first pass a Yetki.Satinalma permission check.
Imports System.Data.SqlClient
Imports DevExpress.Mvvm
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask.UseMaskAsDisplayFormatProviderInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraRichEdit.Import.OpenXml
Imports ObredexCommon
Imports ObredexCommon.Islemler
Imports ObredexCommon.Obredex.Data
Imports ObredexCommon.Obredex.Managers

Partial Public Class FrmSatMlzTalepList
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Re-selects every visible grid row whose TALID appears in the first column of DtSecim, by
    ''' comparing each saved ID with each row. For example, 3 saved IDs against 50 visible rows
    ''' means 150 comparisons. Only rows that pass the current filter are visited, because the loop
    ''' runs up to DataRowCount.
    ''' </summary>
    Sub Filtrele()
        Try


            For i As Integer = 0 To DtSecim.Rows.Count - 1
                Dim KTALID As Integer = CType(DtSecim.Rows(i).Item(0), Integer)
                For j As Integer = 0 To SatTalepGridView1.DataRowCount - 1
                    Dim CTALID As Integer = SatTalepGridView1.GetRowCellValue(j, "TALID")
                    If KTALID = CTALID Then SatTalepGridView1.SelectRow(j)

                Next
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Filtering changes which rows are visible and what their handles are, so the saved selection
    ''' is applied again after each filter change.
    ''' </summary>
    Private Sub GridView1_ColumnFilterChanged(sender As Object, e As EventArgs) Handles SatTalepGridView1.ColumnFilterChanged
        Try
            Filtrele()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the stock card for the focused request's TALSTKKOD as a modal dialog. Nothing happens
    ''' when no data row is focused, that is, when the handle is negative.
    ''' </summary>
    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem15.ItemClick
        Try
            If SatTalepGridView1.FocusedRowHandle < 0 Then Exit Sub
            Dim NewFrm As New ObredexStokForms.FrmStkKart

            NewFrm.Eski_stok(SatTalepGridView1.GetFocusedRowCellValue("TALSTKKOD").ToString.Trim)
            NewFrm.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Cancels the focused request. It needs the Talep_Iptal permission and a non-empty reason. A
    ''' cancelled input box also ends here, since VB treats Nothing = "" as true.
    ''' </summary>
    Private Sub BarButtonItem20_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem20.ItemClick
        Try

            If Yetki.Satinalma(ObredexCommon.Obredex.Yetki.Satinalma.Talep_Iptal, True) Then

            Else
                Exit Sub
            End If
            Dim Neden As String = ""
            Neden = XtraInputBox.Show("Talep İptal Nedeni Giriniz ...", "İptal Nedeni", "")
            If Neden = "" Then Exit Sub
            Dim TalepId As Integer = SatTalepGridView1.GetFocusedRowCellValue("TALID").ToString.Trim
            Dim TalepTakipNo As String = SatTalepGridView1.GetFocusedRowCellValue("TALTAKIPNO").ToString.Trim
            Dim Aciklama As String = ""

            Dim SatAct As ObredexCommon.Obredex.Enums.SatinAlmaTalepleri
            ' The activity text combines the user name and a fixed phrase, e.g. "<KulAdi>
            ' Tarafından Talep İptal Edildi ...". The reason entered by the user is passed to
            ' GetAktiviteKayit separately.
            Aciklama = ObredexCommon.Islemler.KulAdi & " Tarafından "

            SatAct = ObredexCommon.Obredex.Enums.SatinAlmaTalepleri.TalebiIptalEt
            Aciklama += "Talep İptal Edildi ..."
            ' Baglan is shared by the form, so it is closed before being opened. Opening an
            ' already open connection would throw.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()

            Dim Cmd As New SqlCommand
            Cmd.Connection = Baglan
            Dim lSatinAlma As New ObredexCommon.Obredex.Satinalma.ISatinAlma
            ' GetAktiviteKayit returns SQL text that records a TalebiIptalEt activity for this
            ' TALID, and that text is executed directly.
            Cmd.CommandText = lSatinAlma.GetAktiviteKayit(0, 0, TalepId, "", Aciklama, Neden, SatAct)
            Cmd.ExecuteNonQuery()
            Msg.Mesaj("Talep Başarıyla İptal Edildi ...", True)

            ' A notification is written only when the first Config entry enables notifications. It
            ' reuses the same Cmd, so it runs while Baglan is still open.
            If Config(0).MdlBildirim Then

                Dim lTalBildirim As New ObredexCommon.Obredex.Data.PrileZo.Manage.ManageBildirim(Cmd, ObredexCommon.Islemler.MasterName, KulKod, KulAdi, SirketName)
                lTalBildirim.BildirimYaz(ObredexCommon.Obredex.Enums.CrmAnaModul.Satinalma, ObredexCommon.Obredex.Enums.CrmAltModul.Talep, 10, TalepTakipNo, TalepId)
            End If


            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the order form for the focused row of the order list, keyed by its SIPFISREFNO.
    ''' </summary>
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        Try
            If GridViewSiparisList.FocusedRowHandle < 0 Then Exit Sub
            Dim NewFrm As New ObredexOrderForms.FrmSiparis
            NewFrm.Eski(GridViewSiparisList.GetFocusedRowCellValue("SIPFISREFNO").ToString)
            NewFrm.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Dates that are null or whose year is 1900 are shown blank in the three date columns. Any
    ''' other date keeps the grid's normal formatting.
    ''' </summary>
    Private Sub GridView1_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles SatTalepGridView1.CustomColumnDisplayText
        Try
            If e.Column.FieldName = "TALSATONTAR" Then
                e.DisplayText = If(IsDBNull(e.Value) Or e.Value Is Nothing, "", If(CType(e.Value, Date).Year = 1900, "", e.DisplayText))
            ElseIf e.Column.FieldName = "TALTAR" Then
                e.DisplayText = If(IsDBNull(e.Value) Or e.Value Is Nothing, "", If(CType(e.Value, Date).Year = 1900, "", e.DisplayText))
            ElseIf e.Column.FieldName = "TALTALEPTAR" Then
                e.DisplayText = If(IsDBNull(e.Value) Or e.Value Is Nothing, "", If(CType(e.Value, Date).Year = 1900, "", e.DisplayText))
            End If
        Catch ex As Exception

        End Try
    End Sub



    ''' <summary>
    ''' Finds the order linked to the focused request through its tracking number and opens that
    ''' order as a non-modal form.
    ''' </summary>
    Private Sub btnSiparisGoruntule_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSiparisGoruntule.ItemClick
        Try
            Dim TalepTakip As String = SatTalepGridView1.GetFocusedRowCellValue("TALTAKIPNO").ToString.Trim()
            '------------------

            If Baglan.State = ConnectionState.Open Then Baglan.Close()

            Baglan.Open()

            Dim CmdCR As New SqlCommand
            CmdCR.Connection = Baglan

            ' The query is limited to SIPFISAKFLAG = 1 and SIPFISGCFLAG = 1 and sorted by line
            ' date and sequence. ExecuteScalar therefore yields the order reference of the first
            ' matching line.
            CmdCR.CommandText = "select SIPFISREFNO from " & SirketName & "..SIPHAR WITH(NOLOCK),SIPFIS WITH(NOLOCK) 
WHERE  SIPFISREFNO=SIPHARREFNO AND SIPHARTAKIPNO = @TAKIPNO AND SIPFISAKFLAG=" & 1 & " AND SIPFISGCFLAG=" & 1 & " order by SIPHARTAR,SIPHARSIRANO"
            CmdCR.Parameters.AddWithValue("@TAKIPNO", TalepTakip)
            ' When no row matches, ExecuteScalar returns Nothing, which converts to 0 and leads to
            ' the "no order" message.
            Dim SqlNum As Integer = CmdCR.ExecuteScalar

            If SqlNum <> 0 Then
                Dim NewFrm As New ObredexOrderForms.FrmSiparis
                NewFrm.Eski(SqlNum)
                NewFrm.Show()
            Else
                Msg.Mesaj("Bu Talebe Ait Sipariş Bulunmamaktadır ...", True)
                Exit Sub
            End If

        Catch ex As Exception
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the focused request, which requires the status-update permission and a SONDURUM of
    ''' exactly 6. The reset deletes its later activity rows and its tracking rows inside one
    ''' transaction.
    ''' </summary>
    Private Sub btnTalDurumGuncelle_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTalDurumGuncelle.ItemClick
        Try
            If Yetki.Satinalma(ObredexCommon.Obredex.Yetki.Satinalma.Talep_Durumu_Guncelle, True) Then

            Else
                Exit Sub
            End If
            Dim SonDurum As String = SatTalepGridView1.GetFocusedRowCellValue("SONDURUM").ToString.Trim
            If SonDurum <> 6 Then
                Msg.Mesaj("Talep Durumu Güncellemek İçin Uygun Değil!", True)
                Exit Sub
            End If
            Dim TalepTakip As String = SatTalepGridView1.GetFocusedRowCellValue("TALTAKIPNO").ToString.Trim()
            Dim RefNo As Integer = SatTalepGridView1.GetFocusedRowCellValue("TALID").ToString.Trim()
            '------------------

            If Baglan.State = ConnectionState.Open Then Baglan.Close()

            Baglan.Open()

            Dim CmdCR As New SqlCommand
            CmdCR.Connection = Baglan

            ' Counts order lines whose tracking number is linked in SATTAKIP to this request. Any
            ' count above zero blocks the reset, so orders must be removed first.
            CmdCR.CommandText = "SELECT COUNT(*) FROM " & SirketName & "..SIPHAR WHERE SIPHARTAKIPNO IN(SELECT SIPHARTAKIPNO FROM " & SirketName & "..SATTAKIP WHERE TALTAKIPNO=@TAKIPNO)"
            CmdCR.Parameters.AddWithValue("@TAKIPNO", TalepTakip)
            Dim SqlNum As Integer = CmdCR.ExecuteScalar

            If SqlNum > 0 Then
                Msg.Mesaj("Talebin Sipariş İle Bağlantısı Bulunmaktadır." & vbNewLine & "Lütfen Sipariş Hareketini Siliniz.", True)
                Exit Sub
            Else

            End If
            If Msg.Sor("Talebi Teklif Hazırlanacak Durumuna Almak İstediğinize Emin Misiniz ?", False) = DialogResult.OK Then

            Else
                Exit Sub
            End If

            ' The @TAKIPNO parameter added for the count query stays on CmdCR and is reused by the
            ' second DELETE. Both deletes commit together or not at all.
            CmdCR.Transaction = Baglan.BeginTransaction()
            ' Only activity rows with SATAKTTIPI of 3 or more are removed, so activity types below
            ' 3 for this TALID remain.
            CmdCR.CommandText = "DELETE FROM " & SirketName & "..SATAKT WHERE SATAKTREFNO=" & RefNo & " AND SATAKTTIPI>=" & 3 & ""
            CmdCR.ExecuteNonQuery()


            CmdCR.CommandText = "DELETE FROM " & SirketName & "..SATTAKIP WHERE TALID='" & RefNo & "'  AND TALTAKIPNO=@TAKIPNO"
            CmdCR.ExecuteNonQuery()
            CmdCR.Transaction.Commit()


            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            ' Reloads the list so the grid shows the request's recalculated status.
            Liste()

        Catch ex As Exception
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Msg.Hata(ex)
        End Try


    End Sub

    ''' <summary>
    ''' The edit button behaves exactly like double-clicking the main grid.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDuzenle.ItemClick
        Try
            GridControl1_DoubleClick(sender, e)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Marks each selected request as received by writing a TeslimAlindiOlarakIsaretle activity.
    ''' Rows in an unsuitable status are skipped and counted.
    ''' </summary>
    Private Sub btnTeslimAlındıGuncelle_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTeslimAlındıGuncelle.ItemClick
        Try
            If SatTalepGridView1.SelectedRowsCount = 0 Then
                Msg.Mesaj("Lütfen Kayıt Seçiniz ...", True)
                Exit Sub
            End If

            If Msg.Sor("Seçili Taleplerin Durumunu 'Teslim Alındı' Olarak Güncellemek İstediğinize Emin Misiniz?", False) = DialogResult.OK Then

            Else
                Exit Sub
            End If

            Dim lGuncellenen As Integer = 0
            Dim lUygunsuz As Integer = 0

            If Baglan.State = ConnectionState.Open Then Baglan.Close()


            Baglan.Open()
            Dim Cmd As New SqlCommand
            Cmd.Connection = Baglan
            Dim lSatinAlma As New ObredexCommon.Obredex.Satinalma.ISatinAlma

            For Each lRowHandle As Integer In SatTalepGridView1.GetSelectedRows
                Dim lSonDurum As String = SatTalepGridView1.GetRowCellValue(lRowHandle, "SONDURUM").ToString.Trim
                Dim lTalId As Integer = SatTalepGridView1.GetRowCellValue(lRowHandle, "TALID").ToString.Trim

                ' Only SONDURUM values 1, 3 or 4 qualify. For example, with 5 rows selected and 2
                ' in other states, 3 activities are written and the message reports 3 updated and
                ' 2 skipped.
                If lSonDurum <> 1 AndAlso lSonDurum <> 4 AndAlso lSonDurum <> 3 Then
                    lUygunsuz += 1
                    Continue For
                End If

                Cmd.CommandText = lSatinAlma.GetAktiviteKayit(0, 0, lTalId, "", KulAdi & " Tarafından Teslim Alındı.", "",
                                                              ObredexCommon.Obredex.Enums.SatinAlmaTalepleri.TeslimAlindiOlarakIsaretle)
                Cmd.ExecuteNonQuery()
                lGuncellenen += 1
            Next

            If Baglan.State = ConnectionState.Open Then Baglan.Close()

            ' The list is reloaded before the summary message, even when nothing was updated.
            Liste()

            If lGuncellenen > 0 Then
                Msg.Mesaj(lGuncellenen & " Adet Talep Başarıyla Güncellendi." &
                        If(lUygunsuz > 0, vbNewLine & lUygunsuz & " Adet Uygun Olmayan Talep Atlandı.", ""), False)
            Else
                Msg.Mesaj("Seçilen Taleplerden Hiçbiri Güncelleme İçin Uygun Değil!", True)
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub


    ''' <summary>
    ''' Creates a new request for the unordered remainder of each selected request. The focused-row
    ''' check only guards against an empty grid, while the loop itself works on the selected rows.
    ''' </summary>
    Private Sub btnKalTalepOlustur_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKalTalepOlustur.ItemClick
        Try
            If Yetki.Satinalma(ObredexCommon.Obredex.Yetki.Satinalma.KalanMiktarIcinTalepOlustur, True) Then

            Else
                Exit Sub
            End If
            If SatTalepGridView1.FocusedRowHandle < 0 Then
                Msg.Mesaj("Lütfen Bir Kayıt Seçiniz ...", True)
                Exit Sub
            End If

            If Msg.Sor("Kalan Miktar İçin Yeni Talep Oluşturmak İstediğinize Emin Misiniz?", False) = DialogResult.OK Then

            Else
                Exit Sub
            End If
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()

            Dim Cmd As New SqlCommand
            Cmd.Connection = Baglan
            Dim lSatinAlma As New ObredexCommon.Obredex.Satinalma.ISatinAlma
            ' ManegeSatinalma is given the same Cmd, so CopyTalep runs on Baglan, which was opened
            ' just above.
            Dim lMngTalep As New ObredexCommon.Obredex.Data.PrileZo.Manage.ManegeSatinalma(Cmd, ObredexCommon.Islemler.MasterName, ObredexCommon.Islemler.KulKod, lSatinAlma)


            For i = 0 To SatTalepGridView1.SelectedRowsCount - 1
                Dim RowHndl As Integer = SatTalepGridView1.GetSelectedRows(i)

                Dim lTalId As Integer = SatTalepGridView1.GetRowCellValue(RowHndl, "TALID").ToString.Trim
                Dim TalMik As Decimal = SatTalepGridView1.GetRowCellValue(RowHndl, "TALMIKTAR").ToString.Trim
                Dim SipMik As Decimal = SatTalepGridView1.GetRowCellValue(RowHndl, "SIPMIKTAR").ToString.Trim

                ' Remaining quantity is the requested amount minus the ordered amount. For
                ' example, TALMIKTAR 10 and SIPMIKTAR 4 give 6, which is passed to CopyTalep.
                Dim KalMik As Decimal = TalMik - SipMik

                ' A copy is made only for partly ordered requests, where the ordered amount is
                ' above 0 and below the requested amount. Requests that are unordered or fully
                ' ordered are skipped.
                If SipMik < TalMik And SipMik > 0 Then
                    lMngTalep.CopyTalep(lTalId, KalMik)
                Else
                    ' With a single selected row, the user is told why nothing happened and the
                    ' handler exits without reloading. With several rows, unsuitable ones are
                    ' skipped silently.
                    If SatTalepGridView1.SelectedRowsCount = 1 Then
                        Msg.Mesaj("Seçilen Talep İçin Kalan Miktar Bulunamadı ..." & vbNewLine &
                    "Talep Miktarı : " & TalMik & vbNewLine &
                    "Sipariş Miktarı : " & SipMik, True)
                        If Baglan.State = ConnectionState.Open Then Baglan.Close()
                        Exit Sub
                    End If
                    Continue For
                End If
            Next

            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Liste()
            Msg.Mesaj("İşlem Başarıyla Tamamlandı ...", False)
        Catch ex As Exception
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Msg.Hata(ex)
        End Try
    End Sub
End Class
