' Handles the toolbar and editor buttons around the bulk request grid GridViewSatTalepTop: opening
' stock, service and account cards, editing and moving rows, pasting code and quantity lines from
' the clipboard, and pushing one header value into every filled row. Header editors route through
' Degistir, which maps the clicked control to a grid column and, after confirmation, writes the
' value into each row that has a stock code. Account lookups go from secOnCarKod_ButtonClick to
' OnCariGetir, which queries by code and falls back to a picker dialog, recursing until a match is
' found or the picker is cancelled. Yeni rebinds the grid to an empty table shaped like SATTALEP
' with 21 blank rows and resets the header editors. Several card actions stop early when
' Islemler.Uygulama is Mercek.
Imports DevExpress.XtraEditors.Controls
Imports ObredexCommon
Imports ObredexCommon.Islemler
Imports ObredexCommon.Obredex.Enums
Imports ObredexCommon.Obredex
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.SqlClient
Partial Public Class userTopluTalep
    Inherits System.Windows.Forms.UserControl

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUrunDetay.ItemClick
        Try
            ' Negative handles mean the focused row is not a data row, such as the new-item row or
            ' a group row, so nothing opens.
            If GridViewSatTalepTop.FocusedRowHandle >= 0 Then
                Dim Stok = GridViewSatTalepTop.GetFocusedRowCellValue("TALSTKKOD").ToString.Trim
                ' A blank stock code ends the handler here, before the code type is read or any
                ' permission is checked.
                If Stok = "" Then
                    Msg.Mesaj("Lütfen Ürün & Hizmet Seçimi Yapınız ...", True)
                    Exit Sub
                End If
                ' VB converts the string to the enum through its numeric value, so the cell must
                ' hold the numeric form of the code type; other text throws, and the Catch block
                ' reports it.
                Dim KodTipi As Satinalma.SatinalmaKodTipi = CType(GridViewSatTalepTop.GetFocusedRowCellValue("TALKODTIP").ToString.Trim, Satinalma.SatinalmaKodTipi)
                If Islemler.Uygulama = Enums.Uygulama.Mercek Then
                    Exit Sub
                End If
                ' Only Urun opens a dialog. Hizmet is matched but does nothing, and any other
                ' value falls through silently.
                Select Case KodTipi
                    Case Satinalma.SatinalmaKodTipi.Hizmet
                    Case Satinalma.SatinalmaKodTipi.Urun
                        Dim Yetki As New ObredexCommon.Obredex.Yetki.Controls(Islemler.KulInfo.KULYETKIKOD, Islemler.Command)
                        ' The stock detail form opens only when the permission check returns True;
                        ' a denied check simply ends the handler.
                        If Yetki.Stok(ObredexCommon.Obredex.Yetki.Stok.Detay, True) = True Then

                            Dim Detay As New ObredexStokForms.FrmDetayStk(Stok)
                            Detay.ShowDialog()
                        Else
                            Exit Sub
                        End If
                End Select
            Else
                Exit Sub
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Errors from the row-insert helper are discarded without a message, unlike the handlers that
    ''' report through Msg.Hata.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSatirEkle.ItemClick
        Try
            ObredexCommon.Obredex.Views.Grid.ArayaSatir(GridViewSatTalepTop)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSatirSil.ItemClick
        Try
            GridViewSatTalepTop.DeleteRow(GridViewSatTalepTop.FocusedRowHandle)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOtomatikGenislik.ItemClick
        Try
            GridViewSatTalepTop.BestFitColumns()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub txtDepo_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtDepo.ButtonClick
        Try
            ' Button 0 picks a depot from the list and uses the first selected entry's code. Any
            ' other button takes the current text and applies it to every row through Degistir.
            If e.Button.Index = 0 Then
                Dim Liste As New ObredexForms.FrmListDepo
                If Liste.ShowDialog = Windows.Forms.DialogResult.OK Then
                    txtDepo.Text = Liste.Result(0).DepKod.ToString
                End If
            Else
                Degistir(sender)
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Resolves the clicked editor by its control name through late binding to three values: the
    ''' new value (Eleman), the grid column to set (Kolon) and the word used in the confirmation
    ''' prompt (Konu). After confirmation it writes the value into every data row whose TALSTKKOD is
    ''' not blank. For example, txtDepo set to "D01" over three rows where only row 1 has a blank
    ''' code updates rows 0 and 2.
    ''' </summary>
    Sub Degistir(sender As Object)
        Try
            Dim Konu As String = ""
            Dim Eleman As String = ""
            Dim Kolon As String = ""

            Select Case sender.name
                Case "txtDepo"
                    ' Depot and description read .Text and have no empty check, so an empty editor
                    ' clears that column on every filled row.
                    Eleman = txtDepo.Text.Trim
                    Konu = "Depoları"
                    Kolon = "TALDEPO"
                Case "txtTalepEden"
                    If txtTalepEden.EditValue Is Nothing Then
                        Msg.Mesaj("Lütfen Seçim Yapınız ...", True)
                        Exit Sub
                    End If
                    Eleman = txtTalepEden.EditValue.ToString.Trim
                    Kolon = "TALTALEPEDEN"
                    Konu = "Talep Edenleri"
                Case "txtTalepTar"
                    ' An empty string also counts as no selection here, which matches the "" that
                    ' Yeni puts into this editor.
                    If txtTalepTar.EditValue Is Nothing OrElse txtTalepTar.EditValue.ToString = "" Then
                        Msg.Mesaj("Lütfen Seçim Yapınız ...", True)
                        Exit Sub
                    End If
                    ' The date is carried as its text form, so the column receives whatever string
                    ' the value's ToString produces.
                    Eleman = txtTalepTar.EditValue.ToString.Trim
                    Kolon = "TALTALEPTAR"
                    Konu = "Talep Tarihlerini"
                Case "txtBirimAmiri"
                    If txtBirimAmiri.EditValue Is Nothing Then
                        Msg.Mesaj("Lütfen Seçim Yapınız ...", True)
                        Exit Sub
                    End If
                    Eleman = txtBirimAmiri.EditValue.ToString.Trim
                    Kolon = "TALBIRIMAMIRI"
                    Konu = "Birim Amirlerini"
                Case "txtAciklama"
                    Kolon = "TALACIKLAMA"
                    Eleman = txtAciklama.Text.ToString.Trim
                    Konu = "Açıklamaları"
                Case "lookDepartman"
                    If lookDepartman.EditValue Is Nothing Then
                        Msg.Mesaj("Lütfen Seçim Yapınız ...", True)
                        Exit Sub
                    End If
                    Kolon = "TALDEPARTMAN"
                    Eleman = lookDepartman.EditValue.ToString.Trim
                    Konu = "Departmanları"
            End Select

            ' Only an OK answer applies the change; any other answer leaves the grid untouched.
            If Msg.Sor("Tüm " & Konu & " Değiştirmek İstediğinizden Emin misiniz ...", True) = DialogResult.OK Then
                ' DataRowCount covers only data rows, so the new-item row is never written. Rows
                ' without a stock code are skipped so that empty template rows stay empty.
                For i As Integer = 0 To GridViewSatTalepTop.DataRowCount - 1
                    Dim Stok = GridViewSatTalepTop.GetRowCellValue(i, "TALSTKKOD").ToString.Trim
                    If Stok <> "" Then
                        GridViewSatTalepTop.SetRowCellValue(i, Kolon, Eleman)
                    End If
                Next
            Else
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Any button on the description editor starts the bulk apply, whatever its index.
    ''' </summary>
    Private Sub txtAciklama_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtAciklama.ButtonClick
        Try
            Degistir(sender)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A single handler serves four editors. Only button index 1 starts the bulk apply, and clicks
    ''' on other buttons do nothing here.
    ''' </summary>
    Private Sub txtBirimAmiri_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtBirimAmiri.ButtonClick, txtTalepEden.ButtonClick, txtTalepTar.ButtonClick, lookDepartman.ButtonClick
        Try
            If e.Button.Index = 1 Then
                Degistir(sender)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYeniUrunKarti.ItemClick
        Try
            ' The new stock card opens in creation mode. Nothing from the dialog is written back
            ' into the grid.
            Dim Kart As New ObredexStokForms.FrmStkKart
            Kart.Yeni_stok()
            Kart.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYeniHizmetKarti.ItemClick
        Try
            ' The service card opens only when the first configuration entry has the service
            ' module flag set.
            If Islemler.Config(0).MdlHizmet = True Then
                Dim Hizmet As New ObredexForms.FrmHizmetKarti
                Hizmet.Yeni()
                Hizmet.ShowDialog()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYeniTedarikci.ItemClick
        Try
            ' The account card is opened with the supplier type and put into new-record mode
            ' before it is shown.
            Dim Cari As New ObredexCariForms.FrmCariKart(Moduller.Satinalma, ObredexCariForms.FrmCariKart.PotType.Tedarikci)
            Cari.Yeni_carkart()
            Cari.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem8_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDisardanAl.ItemClick
        Try
            ' The import form receives the live grid view and the purchase-request module value,
            ' so whatever it imports goes straight into this grid.
            Dim [Imports] As New ObredexForms.FrmImports(GridViewSatTalepTop, Moduller.Satinalma_Talep)
            [Imports].ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnYukari_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYukari.ItemClick
        Try
            ' A helper instance is bound to the grid view and moves the focused row up; the down
            ' button works the same way.
            Dim Satir As New ObredexCommon.Obredex.Views.Grid(GridViewSatTalepTop)
            Satir.UpRow()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnAsagi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAsagi.ItemClick
        Try
            Dim Satir As New ObredexCommon.Obredex.Views.Grid(GridViewSatTalepTop)
            Satir.DownRow()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnCopy_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCopy.ItemClick
        Try
            ObredexCommon.Obredex.Views.Grid.CopyRow(GridViewSatTalepTop)
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnYapistir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYapistir.ItemClick
        ' Dt2 holds the parsed clipboard lines as code and quantity pairs before anything touches
        ' the grid.
        Dim Dt2 As New DataTable
        Dim Clm As DataColumnCollection = Dt2.Columns
        Clm.Add("KOD", GetType(String))
        Clm.Add("MIKTAR", GetType(Decimal))
        Clm = Nothing
        Try
            Dim Str As String
            Str = Clipboard.GetText()
            ' Removing every LF first and then splitting on CR turns both CRLF and bare CR line
            ' endings into separate lines.
            Str = Str.Replace(vbLf, "")
            ' Runs of three tabs are removed, so a line such as "A" followed by three tabs counts
            ' as a one-field line.
            Str = Str.Replace(vbTab + vbTab + vbTab, "")
            Dim sentences() As String
            sentences = Str.Split(New String() {Chr(13)}, StringSplitOptions.None)
            For Me_i As Integer = 0 To sentences.Length - 1
                Dim sen As String = sentences(Me_i).Replace(vbLf, "")
                If sen = "" Then Continue For
                ' Split always returns at least one element, so Case 0 never matches. A line with
                ' three or more fields matches no case and is skipped.
                Select Case sen.Split(New String() {Chr(9)}, StringSplitOptions.None).Length
                    Case 0
                    Case 1
                        ' A line with one field becomes the code with quantity 0. For a two-field
                        ' line, the text quantity is converted to Decimal by the DataTable, and
                        ' non-numeric text throws into the Catch block. Example: "STK1<tab>5" CRLF
                        ' "STK2" gives (STK1, 5) and (STK2, 0), and the trailing empty line is
                        ' skipped.
                        Dt2.Rows.Add(sen.Split(New String() {Chr(9)}, StringSplitOptions.None)(0), 0)
                    Case 2
                        Dt2.Rows.Add(sen.Split(New String() {Chr(9)}, StringSplitOptions.None)(0), sen.Split(New String() {Chr(9)}, StringSplitOptions.None)(1))
                End Select
            Next

            Dim Me_sayi As Integer
            ' The start is captured before rows are added because AddNewRow moves the focus.
            Me_sayi = GridViewSatTalepTop.FocusedRowHandle - 1
            For Me_i As Integer = 0 To Dt2.Rows.Count - 1
                ' One row is appended for each parsed line so that enough rows exist below the
                ' starting point.
                GridViewSatTalepTop.AddNewRow()
            Next
            For Me_i As Integer = 0 To Dt2.Rows.Count - 1
                ' Writes begin at the row that was focused before pasting and continue downward.
                ' With row 3 focused and two lines, handles 3 and 4 receive the values.
                GridViewSatTalepTop.FocusedRowHandle = Me_sayi + 1 + Me_i
                GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKKOD", Dt2.Rows(Me_i).Item(0).ToString.Trim)
                ' The second clipboard field, or 0 when the line had none, is the quantity.
                GridViewSatTalepTop.SetFocusedRowCellValue("TALMIKTAR", Dt2.Rows(Me_i).Item(1))
            Next
        Catch ex As Exception
            Dt2.Dispose()
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnSutunSecimi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSutunSecimi.ItemClick
        Try
            ' Opens the grid's column chooser so the user can show or hide columns.
            GridViewSatTalepTop.ShowCustomization()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub secOnCarKod_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles secOnCarKod.ButtonClick
        Try
            Dim Tip As String
            ' The focused row's TALONCARTIP decides which list is shown outside Mercek. Values
            ' other than "Cari" and "Aday" open nothing.
            Tip = GridViewSatTalepTop.GetFocusedRowCellValue("TALONCARTIP").ToString.Trim

            If Islemler.Uygulama = Enums.Uygulama.Mercek Then
                Dim Liste As New ObredexCariForms.FrmListNCarKart(True)
                If Liste.ShowDialog = Windows.Forms.DialogResult.OK Then
                    OnCariGetir(Liste.Result(0).CARI_KOD.ToString.Trim, Tip)
                End If
            Else
                If Tip = "Cari" Then
                    Dim Liste As New ObredexCariForms.FrmListCarKart(True)
                    If Liste.ShowDialog = Windows.Forms.DialogResult.OK Then
                        OnCariGetir(Liste.Result(0).CarKod.ToString.Trim, Tip)
                    End If
                ElseIf Tip = "Aday" Then
                    Dim FrmPot As New ObredexCariForms.FrmListPotKart(ObredexCariForms.FrmListPotKart.PotType.Talep, True)
                    If FrmPot.ShowDialog = Windows.Forms.DialogResult.OK Then
                        OnCariGetir(FrmPot.Result(0).SatKod.ToString.Trim, Tip)
                    End If
                End If
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Looks up an account by code on a new connection opened from the shared command's connection
    ''' string. A match writes its code and title into the focused row's TALONCARKOD and
    ''' TALONCARUNVAN. With no match, the reader is closed, the matching picker opens, and the
    ''' chosen code is passed back into this method, which repeats until a row is found or the
    ''' picker is not confirmed.
    ''' </summary>
    Sub OnCariGetir(Kod As String, Tip As String)
        Dim CarCon As New SqlConnection
        Try
            CarCon.ConnectionString = Islemler.Command.Connection.ConnectionString
            If CarCon.State = ConnectionState.Open Then CarCon.Close()
            CarCon.Open()

            Dim CarCmd As New SqlCommand
            CarCmd.Connection = CarCon
            ' The code is sent as a parameter, and a Nothing code is sent as an empty string.
            CarCmd.Parameters.AddWithValue("@Kod", If(Kod, ""))

            If Islemler.Uygulama = Enums.Uygulama.Mercek Then
                CarCmd.CommandText = "select TOP 1 dbo.TRK(CARI_KOD) AS CARI_KOD,dbo.TRK(CARI_ISIM) AS CARI_ISIM from TBLCASABIT WHERE CARI_KOD=@Kod"
                Dim CarRd As SqlDataReader = CarCmd.ExecuteReader
                If CarRd.Read = True Then
                    ' YanBekle is True only while the two cells are written and is reset right
                    ' after.
                    YanBekle = True
                    GridViewSatTalepTop.SetFocusedRowCellValue("TALONCARKOD", CarRd("CARI_KOD").ToString.Trim)
                    GridViewSatTalepTop.SetFocusedRowCellValue("TALONCARUNVAN", CarRd("CARI_ISIM").ToString.Trim)
                    YanBekle = False
                    CarRd.Close()
                Else
                    CarRd.Close()

                    Dim Liste As New ObredexCariForms.FrmListNCarKart(True)
                    If Liste.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' The recursive call opens its own connection while this one is still
                        ' open, so every level of recursion holds one connection until it returns.
                        OnCariGetir(Liste.Result(0).CARI_KOD.ToString.Trim, Tip)
                    End If

                End If
            Else
                If Tip = "Cari" Then
                    CarCmd.CommandText = "select TOP 1 * from CARKART WHERE CARKOD=@Kod"
                    Dim CarRd As SqlDataReader = CarCmd.ExecuteReader
                    If CarRd.Read = True Then
                        YanBekle = True
                        GridViewSatTalepTop.SetFocusedRowCellValue("TALONCARKOD", CarRd("CARKOD").ToString.Trim)
                        GridViewSatTalepTop.SetFocusedRowCellValue("TALONCARUNVAN", CarRd("CARUNVAN").ToString.Trim)
                        YanBekle = False
                        CarRd.Close()
                    Else
                        CarRd.Close()

                        Dim Liste As New ObredexCariForms.FrmListCarKart(True)
                        If Liste.ShowDialog = Windows.Forms.DialogResult.OK Then
                            OnCariGetir(Liste.Result(0).CarKod.ToString.Trim, Tip)
                        End If
                    End If
                ElseIf Tip = "Aday" Then
                    ' The aliases give candidate rows the same column names as the CARKART branch,
                    ' so the same reads work below.
                    CarCmd.CommandText = "select TOP 1 SATKOD AS CARKOD, SATUNVAN AS CARUNVAN from SATKART WHERE SATKOD=@Kod"
                    Dim CarRd As SqlDataReader = CarCmd.ExecuteReader
                    If CarRd.Read = True Then
                        YanBekle = True
                        GridViewSatTalepTop.SetFocusedRowCellValue("TALONCARKOD", CarRd("CARKOD").ToString.Trim)
                        GridViewSatTalepTop.SetFocusedRowCellValue("TALONCARUNVAN", CarRd("CARUNVAN").ToString.Trim)
                        YanBekle = False
                        CarRd.Close()
                    Else
                        CarRd.Close()

                        Dim FrmPot As New ObredexCariForms.FrmListPotKart(ObredexCariForms.FrmListPotKart.PotType.Talep, True)
                        If FrmPot.ShowDialog = Windows.Forms.DialogResult.OK Then
                            OnCariGetir(FrmPot.Result(0).SatKod.ToString.Trim, Tip)
                        End If
                    End If
                End If
            End If
            If CarCon.State = ConnectionState.Open Then CarCon.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            ' Finally disposes the connection even when a query or a dialog throws.
            CarCon.Dispose()
        End Try
    End Sub

    Private Sub btnSeciliTedarikci_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSeciliTedarikci.ItemClick
        Try
            ' TALCARKOD must be non-blank before the existing account card opens; the Mercek check
            ' and the account-module flag are checked after it.
            Dim Arizali = GridViewSatTalepTop.GetFocusedRowCellValue("TALCARKOD").ToString.Trim
            If Arizali = "" Then
                Msg.Mesaj("Lütfen Cari Seçimi Yapınız ...", True)
                Exit Sub
            End If
            If Islemler.Uygulama = Obredex.Enums.Uygulama.Mercek Then
                Exit Sub
            End If

            If Islemler.Config(0).MdlCari = True Then
                Dim Cari As New ObredexCariForms.FrmCariKart(Moduller.Satinalma, ObredexCariForms.FrmCariKart.PotType.Cari)
                Cari.Eski_carkart(Arizali)
                Cari.ShowDialog()
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnEskiHizmet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEskiHizmet.ItemClick
        Try
            Dim Arizali = GridViewSatTalepTop.GetFocusedRowCellValue("TALSTKKOD").ToString.Trim
            If Arizali = "" Then
                Msg.Mesaj("Lütfen  Hizmet Seçimi Yapınız ...", True)
                Exit Sub
            End If
            If Islemler.Uygulama = Enums.Uygulama.Mercek Then
                Exit Sub
            End If
            ' Only rows whose code type is Hizmet open the existing service card, and only when
            ' the service module is enabled.
            Select Case CType(GridViewSatTalepTop.GetFocusedRowCellValue("TALKODTIP").ToString, Satinalma.SatinalmaKodTipi)
                Case Satinalma.SatinalmaKodTipi.Hizmet
                    If Islemler.Config(0).MdlHizmet = True Then
                        Dim Hizmet As New ObredexForms.FrmHizmetKarti
                        Hizmet.eski_hizmet(Arizali)
                        Hizmet.ShowDialog()
                    End If
            End Select
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub secOzkod_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles secOzkod.ButtonClick
        Try
            ' The first selected special code is written into the focused row's TALOZKOD1.
            Dim Liste As New ObredexForms.FrmListOzkod(9, Obredex.Enums.Moduller.SabitListeler_SatinalmaOzelKodlar)
            If Liste.ShowDialog = Windows.Forms.DialogResult.OK Then
                GridViewSatTalepTop.SetFocusedRowCellValue("TALOZKOD1", Liste.Result(0).OzKod.ToString.Trim)
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the control for a new request. If the purchase-request permission is denied, the
    ''' handler exits before anything is cleared.
    ''' </summary>
    Sub Yeni()
        Try
            Dim Yetki As New ObredexCommon.Obredex.Yetki.Controls(Islemler.KulInfo.KULYETKIKOD, Islemler.Command)
            If Yetki.Satinalma(ObredexCommon.Obredex.Yetki.Satinalma.SatTalep, True) = True Then
            Else
                Exit Sub
            End If
            Dim Tblcon As New SqlConnection
            Dim Tblcmd As SqlCommand
            Dim Tbladp As SqlDataAdapter
            Tblcon.ConnectionString = Islemler.Command.Connection.ConnectionString

            If Tblcon.State = ConnectionState.Open Then Tblcon.Close()
            Tblcon.Open()
            Tblcmd = New SqlCommand
            Tblcmd.Connection = Tblcon
            ' WHERE 1=0 returns no rows, so Fill only adds the SATTALEP columns to Dt, with
            ' CHECKED and TALDURUM placed in front. Rows are cleared first so that no earlier data
            ' survives.
            Tblcmd.CommandText = "select top 1 CAST(0 AS bit) AS CHECKED,CAST(0 AS integer) AS TALDURUM, * from SATTALEP WITH(NOLOCK) WHERE 1=0"
            Tbladp = New SqlDataAdapter(Tblcmd)
            Dt.Rows.Clear()
            Tbladp.Fill(Dt)
            If Tblcon.State = ConnectionState.Open Then Tblcon.Close()
            GridControl1.DataSource = Dt

            ' The loop runs from 0 to 20 inclusive and adds 21 blank rows for entry. Focus then
            ' returns to the first row.
            For i As Integer = 0 To 20
                GridViewSatTalepTop.AddNewRow()
            Next
            GridViewSatTalepTop.FocusedRowHandle = 0
            txtBirimAmiri.EditValue = Nothing
            txtTalepEden.EditValue = Nothing
            txtDepo.Text = ""
            ' The date editor is set to "", which Degistir treats the same as no selection.
            txtTalepTar.EditValue = ""
            txtAciklama.Text = ""

            Bekle = False
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

End Class
