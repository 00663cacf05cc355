' Manages the supplier grid of a quote form: typing a code or name into a row's code cell searches
' the customer table (CARKART) or the candidate table (SATKART). The matched card, or the one
' picked from a list, then fills the row's title, contact, term days, phone, e-mail, payment and
' delivery cells. Two form-level flags are shared across handlers. YanBekle stops the cell-change
' handler from starting a new lookup while code itself writes cells, and Bekle marks unsaved
' header edits, which closing and e-mailing check. Each query closes and reopens the shared Baglan
' connection before use, so no earlier reader stays attached to it. Other handlers copy a stored
' supplier group into the grid, insert or delete rows, open card forms, and build a bulk-mail list
' from the saved supplier rows.
Imports ObredexCariForms
Imports ObredexCrmForms
Imports DevExpress.XtraBars.Helpers
Imports System.Drawing.Imaging
Imports ObredexResources
Imports DevExpress.Snap
Imports DevExpress.Snap.Core.API
Imports DevExpress.Snap.Core.Fields


Partial Public Class FrmSatTeklifTop
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Try

            ' YanBekle is True only while CariGetir or the group-add handler writes cells, so
            ' their own writes to TEDGRPKOD do not start another lookup.
            If YanBekle = True Then Exit Sub
            YanTopla(sender, e)

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub YanTopla(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)
        Try '15.11.2019
            ' Reads the changed cell and the focused row's type; the lookup below runs only for
            ' the code column, so edits to any other column, including the type cell written
            ' below, end here.
            Dim Kod As String = e.Value.ToString().Trim()
            Dim Kolon As String = e.Column.FieldName
            Dim TedTip As String = GridView1.GetFocusedRowCellValue("TEDGRPTIP").ToString().Trim()
            Dim CarTip As CarType
            If Kolon = "TEDGRPKOD" Then
                If Kod = "" Then Exit Sub
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim Komut As New SqlClient.SqlCommand
                Komut.Connection = Baglan
                ' A typed * becomes the SQL % wildcard, and the text is also wrapped in % on both
                ' sides; for example "AB*X" searches LIKE '%AB%X%'.
                Komut.Parameters.AddWithValue("@Ara", Kod.Replace("*", "%"))
                ' An empty type is treated as a customer, and "Cari" is written back into the row
                ' so later steps and the card-open button see a type.
                If TedTip = "Cari" Or TedTip = "" Then
                    CarTip = CarType.Cari
                    GridView1.SetFocusedRowCellValue("TEDGRPTIP", "Cari")
                    ' The pattern is matched against code and title joined by a space, so the
                    ' typed text can hit either one or span both.
                    Komut.CommandText = "select COUNT(*) from CARKART WITH(NOLOCK) WHERE CARKOD +' ' + CARUNVAN LIKE '%'+@Ara+'%'"
                ElseIf TedTip = "Aday" Then
                    CarTip = CarType.Aday
                    ' Candidate rows count only when their SATKOD starts with TED.
                    Komut.CommandText = "select COUNT(*) from SATKART WITH(NOLOCK) WHERE SATKOD +' ' + SATUNVAN LIKE '%'+@Ara+'%' AND SATKOD LIKE 'TED%'"
                End If
                ' The match count picks the path: exactly one match is loaded directly, while zero
                ' or several matches open a picker list with the typed text already in its search
                ' box.
                Dim Adet As Integer = CInt(Komut.ExecuteScalar)
                If Adet = 1 Then
                    If TedTip = "Cari" Or TedTip = "" Then
                        GridView1.SetFocusedRowCellValue("TEDGRPTIP", "Cari")
                        CarTip = CarType.Cari
                        ' The same pattern is run again to fetch the single matching code, and the
                        ' reader is closed before CariGetir reuses the connection.
                        Komut.CommandText = "select TOP 1 CARKOD from CARKART WITH(NOLOCK) WHERE CARKOD +' ' + CARUNVAN LIKE '%'+@Ara+'%'"
                    ElseIf TedTip = "Aday" Then
                        CarTip = CarType.Aday
                        Komut.CommandText = "select TOP 1 SATKOD AS CARKOD from SATKART WITH(NOLOCK) WHERE SATKOD +' ' + SATUNVAN LIKE '%'+@Ara+'%' AND SATKOD LIKE 'TED%'"
                    End If
                    Dim Oku As SqlClient.SqlDataReader = Komut.ExecuteReader
                    If Oku.Read Then
                        Kod = Oku("CARKOD").ToString
                        Oku.Close()
                        CariGetir(CarTip, Kod)
                    Else
                        Oku.Close()
                    End If
                Else
                    ' When the dialog returns OK, only the first selected result is loaded.
                    If CarTip = CarType.Cari Then
                        Dim Frm As New FrmListCarKart(True)
                        Frm.txtAra.Text = Kod
                        If Frm.ShowDialog = DialogResult.OK Then CariGetir(CarType.Cari, Frm.Result(0).CarKod)
                    Else
                        Dim Frm As New FrmListPotKart(FrmListPotKart.PotType.Aday, True)
                        Frm.txtAra.Text = Kod
                        Frm.WindowState = FormWindowState.Maximized
                        If Frm.ShowDialog = DialogResult.OK Then CariGetir(CarType.Aday, Frm.Result(0).SatKod)
                    End If
                End If
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Loads one card by its exact code and fills the focused row. Candidate columns are aliased to
    ''' the customer column names so the same reader code serves both tables. It then reads the
    ''' first address record (ADRITEMNO=1) of the matching module for phone and e-mail, and finally
    ''' the accounting defaults. If the code is not found, a message is shown and the row stays as
    ''' it was.
    ''' </summary>
    Public Sub CariGetir(Tip As CarType, Kod As String)
        Try

            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Komut As New SqlClient.SqlCommand
            Komut.Connection = Baglan
            Komut.Parameters.AddWithValue("@Kod", Kod)
            Dim Modul As ObredexCommon.Obredex.Enums.Moduller
            If Tip = CarType.Cari Then
                Komut.CommandText = "SELECT * FROM CARKART WITH(NOLOCK) WHERE CARKOD=@Kod"
                Modul = ObredexCommon.Obredex.Enums.Moduller.CariKart
            Else
                Modul = ObredexCommon.Obredex.Enums.Moduller.Potansiyeller
                Komut.CommandText = "SELECT SATKOD AS CARKOD,
SATUNVAN AS CARUNVAN,
SATYETKILI AS CARYETKILI,
SATMUAFGUN AS CARMUAFGUN FROM SATKART WITH(NOLOCK) WHERE SATKOD=@Kod"
            End If
            Dim Oku As SqlClient.SqlDataReader = Komut.ExecuteReader
            If Oku.Read Then
                ' The guard is raised around these writes because setting TEDGRPKOD would
                ' otherwise fire YanTopla and search again for the code just written.
                YanBekle = True
                ' Kod is replaced by the stored, trimmed code, so the address and accounting
                ' lookups use the card's own key.
                Kod = Oku("CARKOD").ToString.Trim
                GridView1.SetFocusedRowCellValue("TEDGRPKOD", Kod)
                GridView1.SetFocusedRowCellValue("TEDGRPUNVAN", Oku("CARUNVAN").ToString)
                GridView1.SetFocusedRowCellValue("TEDGRPYETKILI", Oku("CARYETKILI").ToString)
                GridView1.SetFocusedRowCellValue("TEDGRPVADEGUN", Oku("CARMUAFGUN").ToString)
                YanBekle = False
                Oku.Close()
                ' The command is reused for the address query, so the old parameter set is cleared
                ' before the new pair is added.
                Komut.Parameters.Clear()
                Komut.Parameters.AddWithValue("@Kod", Kod)
                ' ADRMODUL is compared with the module's integer value passed as text, for example
                ' CariKart versus Potansiyeller, which keeps customer and candidate addresses with
                ' the same code apart.
                Komut.Parameters.AddWithValue("@Modul", CInt(Modul).ToString)
                Komut.CommandText = "select * FROM ADRESLER WITH(NOLOCK) WHERE ADRKOD1=@Kod AND ADRMODUL=@Modul
and ADRITEMNO=1"
                Oku = Komut.ExecuteReader
                If Oku.Read Then
                    YanBekle = True
                    GridView1.SetFocusedRowCellValue("TEDGRPTEL", Oku("ADRTEL1").ToString)
                    GridView1.SetFocusedRowCellValue("TEDGRPEMAIL", Oku("ADREMAIL1").ToString)
                    YanBekle = False
                    Oku.Close()
                Else
                    Oku.Close()
                End If
                CariMuhasebeBilgiGetir(Kod, If(Tip = CarType.Cari, ObredexCommon.Obredex.Enums.Moduller.CariKart, ObredexCommon.Obredex.Enums.Moduller.Potansiyeller))
            Else
                Oku.Close()
                Msg.Mesaj("Belirmiş Olduğunuz Tedarikçi Tabloda Bulunamadı ...", True)
                Exit Sub
            End If
        Catch ex As Exception
            ' The guard is lowered here too, so a failure in the middle of the writes does not
            ' leave later user edits ignored.
            YanBekle = False
            Msg.Hata(ex)
        End Try

    End Sub
    ''' <summary>
    ''' Reads rows of MUHKONTROL with MUHKONTISLEM '7' for this module and code. Item 3 gives the
    ''' delivery cell from MUHKONTINT, item 2 gives the payment cell from MUHKONTSTR, and other item
    ''' numbers are ignored. When there are no rows, both cells are cleared, so values from an
    ''' earlier supplier do not remain.
    ''' </summary>
    Public Sub CariMuhasebeBilgiGetir(_Carkod As String, _Modul As ObredexCommon.Obredex.Enums.Moduller)

        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Komut As New SqlClient.SqlCommand
            Komut.Connection = Baglan
            ' The table lives in the database named by SirketName, joined in by three-part naming,
            ' while the module and code go in as parameters.
            Komut.CommandText = "SELECT * FROM  " & ObredexCommon.Islemler.SirketName & "..MUHKONTROL WHERE MUHKONTMODUL=@Modul AND MUHKONTKOD=@Kod AND MUHKONTISLEM='7'"
            Komut.Parameters.AddWithValue("@Modul", CInt(_Modul).ToString)
            Komut.Parameters.AddWithValue("@Kod", _Carkod)
            Dim Ad As New SqlClient.SqlDataAdapter(Komut)
            Dim Tablo As New DataTable
            Ad.Fill(Tablo)
            If Tablo.Rows.Count <> 0 Then
                Dim i As Integer
                For i = 0 To Tablo.Rows.Count - 1
                    ' The item number is read as text and converted, so a non-numeric value raises
                    ' an error that reaches Msg.Hata and stops the loop.
                    Select Case CInt(Tablo(i)("MUHKONTITEMNO").ToString)
                        Case 3 'Tessekli
                            GridView1.SetFocusedRowCellValue("TEDGRPTESSEKLI", Tablo(i)("MUHKONTINT").ToString.Trim)
                        Case 2 'Odeme Shekli
                            GridView1.SetFocusedRowCellValue("TEDGRPODEMESEKLI", Tablo(i)("MUHKONTSTR").ToString.Trim)
                    End Select
                Next
            Else
                GridView1.SetFocusedRowCellValue("TEDGRPTESSEKLI", "")
                GridView1.SetFocusedRowCellValue("TEDGRPODEMESEKLI", "")
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Shows 1-based numbers in the banded view's row indicator, so handle 0 shows "1". Negative
    ''' handles, such as the new-item row, keep their default drawing.
    ''' </summary>
    Public Sub indicatorBand(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles BandedGridView1.CustomDrawRowIndicator
        Try
            If e.Info.IsRowIndicator And e.RowHandle >= 0 Then
                e.Info.DisplayText = (e.RowHandle + 1).ToString
                Dim banknet As Boolean = False
                e.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
            End If
        Catch ex As Exception
            Msg.Mesaj(ex.Message, True)
        End Try
    End Sub

    ''' <summary>
    ''' Any edit to these header fields marks the form as having unsaved changes, which the close
    ''' and e-mail handlers check.
    ''' </summary>
    Private Sub txtDovKod_TextChanged(sender As Object, e As EventArgs) Handles txtTedEPosta.TextChanged, txtTedKod.TextChanged, txtTedUnvan.TextChanged, txtTedYetkili.TextChanged, txtEvrakNo.TextChanged, txtTarih.TextChanged, txtTeslimatSekli.TextChanged, txtDovKod.TextChanged, txtOdemeSekli.TextChanged, txtDovKuru.TextChanged
        Try

            Bekle = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKapat.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' With unsaved changes, closing goes ahead only if the user answers OK; otherwise the close is
    ''' cancelled.
    ''' </summary>
    Private Sub FrmSatTeklif_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            If Bekle Then
                If Msg.Sor("Ekrandaki Bilgi Kayıt Edilmemiş." & vbNewLine & "Yinede Pencereyi Kapatmak İstediğinizden Emin misiniz ...", True) = DialogResult.OK Then
                    e.Cancel = False
                Else
                    e.Cancel = True
                End If
            Else
                e.Cancel = False
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The reference number is parsed as an integer; a non-numeric value raises an error that is
    ''' caught here without any message.
    ''' </summary>
    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYeniAktivite.ItemClick
        Dim Aktivite As FrmAktivite
        Try
            Aktivite = New FrmAktivite(CInt(txtRefNo.Text.Trim), "", 43)
            Aktivite.ShowDialog()

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The activity button is shown only when the first configuration entry has the CRM module
    ''' enabled.
    ''' </summary>
    Public Sub GizleGoster()
        Try
            If ObredexCommon.Islemler.Config(0).MdlCrm Then
                btnAktivite.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnAktivite.VisibleInSearchMenu = False
            Else
                btnAktivite.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnAktivite.VisibleInSearchMenu = True
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Copies every stored member of the selected supplier group into the grid. The first loop
    ''' counts rows that have both a code and a type, and writing starts at that row handle. This
    ''' places the group after the filled rows only when those rows sit at the top, with blank rows
    ''' after them. For example, three filled rows and a group of two write into rows 3 and 4, and
    ''' focus then moves to row 5.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles btnTedarikciEkle.Click
        Try
            If txtTedGrup.SelectedIndex = -1 Then
                Msg.Mesaj("Lütfen Tedarikçi Grubu Seçiniz ...", True)
                Exit Sub
            End If
            Dim TedarikciAdet = 0 'Kontrol için
            Dim YeniSatir As Integer = 0
            For i As Integer = 0 To GridView1.DataRowCount - 1
                Dim TedAdi As String = GridView1.GetRowCellValue(i, "TEDGRPADI").ToString.Trim
                Dim TedKod As String = GridView1.GetRowCellValue(i, "TEDGRPKOD").ToString.Trim
                Dim TedTip As String = GridView1.GetRowCellValue(i, "TEDGRPTIP").ToString.Trim
                If TedAdi = txtTedGrup.SelectedItem.ToString.Trim Then
                    TedarikciAdet += 1
                End If
                If TedKod <> "" And TedTip <> "" Then
                    YeniSatir += 1
                End If
            Next
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Komut As New SqlClient.SqlCommand
            Komut.Connection = Baglan
            Komut.CommandText = "select * from SATTEDGRP WITH(NOLOCK) WHERE TEDGRPADI=@Adi"
            Komut.Parameters.AddWithValue("@Adi", txtTedGrup.SelectedItem.ToString)
            Dim AD As New SqlClient.SqlDataAdapter(Komut)
            Dim Tablo As New DataTable
            AD.Fill(Tablo)
            ' The guard keeps the written TEDGRPKOD values from starting a lookup for each copied
            ' row.
            YanBekle = True
            For Each Row As DataRow In Tablo.Rows
                GridView1.SetRowCellValue(YeniSatir, "TEDGRPADI", Row("TEDGRPADI").ToString)
                GridView1.SetRowCellValue(YeniSatir, "TEDGRPTIP", Row("TEDGRPTIP").ToString)
                GridView1.SetRowCellValue(YeniSatir, "TEDGRPKOD", Row("TEDGRPKOD").ToString)
                GridView1.SetRowCellValue(YeniSatir, "TEDGRPUNVAN", Row("TEDGRPUNVAN").ToString)
                GridView1.SetRowCellValue(YeniSatir, "TEDGRPYETKILI", Row("TEDGRPYETKILI").ToString)
                GridView1.SetRowCellValue(YeniSatir, "TEDGRPEMAIL", Row("TEDGRPEMAIL").ToString)
                GridView1.SetRowCellValue(YeniSatir, "TEDGRPTEL", Row("TEDGRPTEL").ToString)
                GridView1.SetRowCellValue(YeniSatir, "TEDGRPACIKLAMA", Row("TEDGRPACIKLAMA").ToString)
                GridView1.SetRowCellValue(YeniSatir, "TEDGRPVADEGUN", Row("TEDGRPVADEGUN").ToString)
                GridView1.SetRowCellValue(YeniSatir, "TEDGRPODEMESEKLI", Row("TEDGRPODEMESEKLI").ToString)
                GridView1.SetRowCellValue(YeniSatir, "TEDGRPTESSEKLI", Row("TEDGRPTESSEKLI").ToString)
                YeniSatir += 1
            Next
            YanBekle = False
            ' The group choice is cleared after copying, so the next add needs a new selection.
            txtTedGrup.SelectedIndex = -1
            GridView1.FocusedRowHandle = YeniSatir
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts a blank row: with no rows, the grid's own new row is used; otherwise a new DataRow
    ''' is inserted into the bound table at the focused row's index, moving that row down, and the
    ''' table is bound again.
    ''' </summary>
    Private Sub BarButtonItem17_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSatirEkle.ItemClick
        Try
            If GridView1.DataRowCount = 0 Then
                GridView1.AddNewRow()
                Exit Sub
            End If
            Dim dtMain_Malzeme As New DataTable
            dtMain_Malzeme = CType(GridControl1.DataSource, DataTable)
            Dim nRow As DataRow = dtMain_Malzeme.NewRow
            dtMain_Malzeme.Rows.InsertAt(nRow, GridView1.FocusedRowHandle)
            GridControl1.DataSource = dtMain_Malzeme
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BarButtonItem18_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSatirSil.ItemClick
        Try
            GridView1.DeleteRow(GridView1.FocusedRowHandle)
        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the existing card of the focused row's supplier in the customer or candidate card
    ''' form, chosen by its type. Rows without a code or type, or with any other type, open nothing.
    ''' </summary>
    Private Sub BarButtonItem19_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRibSeciliTedarik.ItemClick, btnBarTedarikBilgi.ItemClick
        Try
            If GridView1.FocusedRowHandle >= 0 Then
                Dim tip As String = GridView1.GetFocusedRowCellValue("TEDGRPTIP").ToString.Trim
                Dim kod As String = GridView1.GetFocusedRowCellValue("TEDGRPKOD").ToString.Trim
                If kod <> "" And tip <> "" Then
                    If tip = "Cari" Then
                        Dim frm As New FrmCariKart(ObredexCommon.Obredex.Enums.Moduller.CariKart, FrmCariKart.PotType.Cari)
                        frm.Eski_carkart(kod)
                        frm.ShowDialog()
                    ElseIf tip = "Aday" Then
                        Dim frm As New FrmCariKart(ObredexCommon.Obredex.Enums.Moduller.Potansiyeller, FrmCariKart.PotType.Aday)
                        frm.Eski_carkart(kod)
                        frm.ShowDialog()
                    End If
                End If
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens an empty customer card for entering a new supplier.
    ''' </summary>
    Private Sub BarButtonItem20_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBarYeniTedarik.ItemClick
        Try
            Dim Frm As New FrmCariKart(ObredexCommon.Obredex.Enums.Moduller.CariKart, FrmCariKart.PotType.Cari)
            Frm.Yeni_carkart()
            Frm.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens an empty candidate card for entering a new supplier.
    ''' </summary>
    Private Sub BarButtonItem21_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem21.ItemClick
        Try
            Dim Frm As New FrmCariKart(ObredexCommon.Obredex.Enums.Moduller.Potansiyeller, FrmCariKart.PotType.Aday)
            Frm.Yeni_carkart()
            Frm.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Shows 1-based numbers in GridView1's row indicator, the same way as the banded view.
    ''' </summary>
    Public Sub indicator(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GridView1.CustomDrawRowIndicator
        Try
            Dim grid As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            If e.Info.IsRowIndicator And e.RowHandle >= 0 Then
                e.Info.DisplayText = (e.RowHandle + 1).ToString
                Dim banknet As Boolean = False

                e.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
            End If
        Catch ex As Exception
            Msg.Mesaj(ex.Message, True)
        End Try
    End Sub

    ''' <summary>
    ''' Sending is blocked while unsaved changes exist, because the mail list is built from the
    ''' saved records and not from the grid as edited.
    ''' </summary>
    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEpostaGonder.ItemClick
        Try
            If Bekle Then
                Msg.Mesaj("Ekrandaki Bilgi Kayıt Edilmemiş.", True)
                Exit Sub
            End If
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Komut As New SqlClient.SqlCommand
            Komut.Connection = Baglan
            Komut.CommandText = "SELECT * FROM SATTEKFISTED WITH(NOLOCK)
WHERE TEDGRPFISID=@FisId"
            Komut.Parameters.AddWithValue("@FisId", txtRefNo.Text.Trim)
            Dim AD As New SqlClient.SqlDataAdapter(Komut)
            Dim Tablo As New DataTable
            AD.Fill(Tablo)
            ' The grid is bound again to the saved supplier rows of this reference number,
            ' replacing whatever it showed before.
            GridControl1.DataSource = Tablo

            ' Fifty-one blank rows (0 to 50) are appended for later entry; the mail loop skips
            ' them because their code is empty.
            For i = 0 To 50
                GridView1.AddNewRow()
            Next
            GridView1.FocusedRowHandle = 0

            Dim Mail As List(Of FrmTopluMail.TopluMailModel)
            Mail = New List(Of FrmTopluMail.TopluMailModel)()
            For i As Integer = 0 To GridView1.DataRowCount - 1
                Dim Row As DataRow = GridView1.GetDataRow(i)
                Dim TedKod As String = Row!TEDGRPKOD.ToString.Trim
                Dim TedUnvan As String = Row!TEDGRPUNVAN.ToString.Trim
                Dim TedMail As String = Row!TEDGRPEMAIL.ToString.Trim
                If TedKod <> "" Then
                    ' Each supplier row with a code becomes one mail entry holding its code,
                    ' title, e-mail and TEDGRPTEKID, which is converted to an integer; rows with
                    ' an empty e-mail are still added.
                    Mail.Add(New FrmTopluMail.TopluMailModel() With {.MusteriKodu = TedKod, .Adres = TedMail, .MusteriUnvani = TedUnvan, .TekRefNo = CInt(Row!TEDGRPTEKID.ToString)})
                End If
            Next
            Dim Frm As New FrmTopluMail(Mail)
            Frm.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

End Class
