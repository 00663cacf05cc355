' Drives the request grid (GridView1) and quote line grid (GridView2) of the quote approval and
' rejection screen. It focuses rows by id and loads the warehouse lookup and per-warehouse stock
' balances through the shared Baglan connection. Ribbon buttons open related forms from the
' focused row, and GridView5's price type and quantities are pushed onto Dt rows. It projects
' supplier prices over time into DtFiyat using the day counts in DtKiyas, and highlights the
' lowest price in each price column. Most handlers swallow or report exceptions, so a bad cell
' value ends the action quietly.
Imports ObredexCommon

Partial Public Class FrmSatTeklifOny
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Class TalepList
        Public TalepNo As String
    End Class

    ''' <summary>
    ''' Focuses the first GridView1 row whose TALID equals TalId, then the first GridView2 row whose
    ''' SATTEKHARID equals HarId. Only GridView1's column filters are cleared, so GridView2 is
    ''' searched among the rows its current filter shows. Any exception is swallowed, and focus
    ''' stays wherever the loops had reached.
    ''' </summary>
    Sub Secim(ByVal TalId As Integer, ByVal HarId As Integer)
        Try
            GridView1.ClearColumnsFilter()

            For I As Integer = 0 To GridView1.DataRowCount - 1
                ' The cell text is converted implicitly to Integer, so an empty or non-numeric
                ' TALID throws and ends both searches.
                Dim TalepId As Integer = GridView1.GetRowCellValue(I, "TALID").ToString
                If TalepId = TalId Then
                    GridView1.FocusedRowHandle = I
                    Exit For
                End If
            Next

            For I As Integer = 0 To GridView2.DataRowCount - 1
                Dim HaretId As Integer = GridView2.GetRowCellValue(I, "SATTEKHARID").ToString
                If HaretId = HarId Then
                    GridView2.FocusedRowHandle = I
                    Exit For
                End If
            Next

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the secDepo lookup with every warehouse. DEPKOD is aliased to DEPSTKDEPOKOD so the
    ''' lookup's value member has the same name as the warehouse column in the stock-balance query
    ''' in txtKod_TextChanged.
    ''' </summary>
    Sub DepoGetir()
        Try
            ' Baglan is a shared connection, so it is closed before reopening, because Open throws
            ' on a connection that is already open. The Finally block closes it again on failure.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Com As New SqlClient.SqlCommand
            Com.Connection = Baglan
            Com.CommandText = "SELECT DEPKOD as DEPSTKDEPOKOD,DEPADI  FROM DEPO WITH(NOLOCK)"
            Dim Adt As New SqlClient.SqlDataAdapter(Com)
            Dim Dt As New DataTable
            Adt.Fill(Dt)
            secDepo.DataSource = Dt
            secDepo.ValueMember = "DEPSTKDEPOKOD"
            secDepo.DisplayMember = "DEPADI"
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Toggles the focused request's rejection reason. If SATAKTNEDEN is empty, the user is asked
    ''' for a reason; otherwise the reason is cleared. The same value is then written to every
    ''' GridView2 row, with filters cleared, and to the request before GizleGoster runs.
    ''' </summary>
    Private Sub secIptal_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles secIptal.ButtonClick
        Try
            Dim Neden As String = ""
            If GridView1.GetFocusedRowCellValue("SATAKTNEDEN").ToString = "" Then
                Neden = DevExpress.XtraEditors.XtraInputBox.Show("Red Nedeni Giriniz ...", "Red Nedeni", "")
            Else
                Neden = ""
            End If
            GridView2.ClearColumnsFilter()
            For I As Integer = 0 To GridView2.DataRowCount - 1
                GridView2.SetRowCellValue(I, "SATAKTNEDEN", Neden)
            Next
            GridView1.SetFocusedRowCellValue("SATAKTNEDEN", Neden)
            GizleGoster()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A double-click on the SATTEKHARSIPMIKTAR column copies that cell's value into
    ''' SATTEKHARTEDMIKTAR on the same row. Clicks on group or new-item rows (negative handles) are
    ''' ignored.
    ''' </summary>
    Private Sub GridView2_DoubleClick(sender As Object, e As EventArgs) Handles GridView2.DoubleClick
        Try
            If GridView2.FocusedRowHandle < 0 Then Exit Sub

            If GridView2.FocusedColumn.FieldName = "SATTEKHARSIPMIKTAR" Then
                GridView2.SetFocusedRowCellValue("SATTEKHARTEDMIKTAR", GridView2.GetFocusedRowCellValue("SATTEKHARSIPMIKTAR").ToString)
            End If


        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shows or hides the dock panel whose Name equals the clicked item's Name, based on the item's
    ''' check state. If the item is not a BarCheckItem, TryCast gives Nothing, and the resulting
    ''' exception is swallowed, so the panel is left unchanged.
    ''' </summary>
    Private Sub btn_click(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            For Each panel As DevExpress.XtraBars.Docking.DockPanel In DockManager1.Panels
                If panel.Name = e.Item.Name Then
                    panel.Visibility = If((TryCast(e.Item, DevExpress.XtraBars.BarCheckItem)).Checked, DevExpress.XtraBars.Docking.DockVisibility.Visible, DevExpress.XtraBars.Docking.DockVisibility.Hidden)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' One handler for four buttons, chosen by comparing e.Item.Name. Each form opens only when its
    ''' module flag in Islemler.Config(0) is set. A TALKODTIP of 1 or 3 selects the stock forms; any
    ''' other value selects the service card for card info and does nothing for stock detail.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTalepInfo.ItemClick, btnStkDetay.ItemClick, btnMusteriInfo.ItemClick, btnKartInfo.ItemClick
        Try
            ' All four fields are read before the Select, even by buttons that need only some of
            ' them. An empty or missing TALID therefore throws, and no form opens.
            Dim TalepId As Integer = GridView1.GetFocusedRowCellValue("TALID").ToString
            Dim TalepMusteriKod As String = GridView1.GetFocusedRowCellValue("TALCARKOD").ToString.Trim
            Dim TalepStokKod As String = GridView1.GetFocusedRowCellValue("TALSTKKOD").ToString
            Dim TalepTip As String = GridView1.GetFocusedRowCellValue("TALKODTIP").ToString
            Select Case e.Item.Name
                Case btnTalepInfo.Name
                    Dim frm As New FrmSatTalepGiris
                    frm.EskiSatinAlmaTalep(TalepId)
                    frm.Show()
                Case btnMusteriInfo.Name
                    If TalepMusteriKod <> "" Then
                        If Islemler.Config(0).MdlCari Then
                            Dim frm As New ObredexCariForms.FrmCariKart(Obredex.Enums.Moduller.Alis, ObredexCariForms.FrmCariKart.PotType.Musteri)
                            frm.Eski_carkart(TalepMusteriKod)
                            frm.Show()
                        End If
                    End If
                Case btnStkDetay.Name
                    ' TalepTip is a String compared with numbers, so VB converts it for the
                    ' comparison; a non-numeric value throws and is reported by Msg.Hata.
                    If TalepTip = 1 Or TalepTip = 3 Then
                        If Islemler.Config(0).MdlUrun = True Then
                            ' Stock detail also needs the Stok detail permission from Yetki, which
                            ' the card button does not check.
                            If Yetki.Stok(Obredex.Yetki.Stok.Detay, True) Then
                                Dim frmdetay As New ObredexStokForms.FrmDetayStk(TalepStokKod)
                                frmdetay.Show()
                            End If
                        End If
                    Else

                    End If

                Case btnKartInfo.Name
                    If TalepTip = 1 Or TalepTip = 3 Then
                        If Islemler.Config(0).MdlUrun Then
                            Dim Frm As New ObredexStokForms.FrmStkKart
                            Frm.Eski_stok(TalepStokKod)
                            Frm.Show()
                        End If
                    Else
                        If Islemler.Config(0).MdlHizmet Then
                            Dim Frm As New ObredexForms.FrmHizmetKarti
                            Frm.eski_hizmet(TalepStokKod)
                            Frm.Show()
                        End If
                    End If
            End Select
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every keystroke, querying balances per warehouse for the trimmed stock code through
    ''' a parameter. Blank text, or any failure, clears GridControl3.
    ''' </summary>
    Private Sub txtKod_TextChanged(sender As Object, e As EventArgs) Handles txtKod.TextChanged
        Try
            If txtKod.Text.Trim <> "" Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim Com As New SqlClient.SqlCommand
                Com.Connection = Baglan
                Com.CommandText = "select DEPSTKDEPOKOD,DEPSTKBAKIYE,DEPSTKBAKIYE2 from DEPSTKKART WITH(NOLOCK) " & vbNewLine &
                                    "WHERE DEPSTKSTKKOD=@StokKod ORDER BY DEPSTKDEPOKOD"
                Com.Parameters.AddWithValue("@StokKod", txtKod.Text.Trim)
                Dim Adt As New SqlClient.SqlDataAdapter(Com)
                Dim Dt As New DataTable
                Adt.Fill(Dt)
                GridControl3.DataSource = Dt
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Else
                GridControl3.DataSource = ""
            End If

        Catch ex As Exception
            GridControl3.DataSource = ""
            Msg.Hata(ex)
        Finally
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the quote document modally using the focused line's SATTEKFISID, although the variable
    ''' name suggests a line id. Nothing happens when no data row is focused.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTeklifFisi.ItemClick
        Try
            If GridView2.FocusedRowHandle < 0 Then Exit Sub
            Dim SatTeklifHarId As Integer = GridView2.GetFocusedRowCellValue("SATTEKFISID").ToString.Trim
            Dim Frm As New FrmSatTeklif
            Frm.Eski(SatTeklifHarId)
            Frm.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the grouped quote form for the focused line's SATTEKFISGRPID. There is no focus check;
    ''' a missing value throws and is swallowed.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTeklifFisiToplu.ItemClick
        Try
            Dim SatTeklifGrpId As Integer = GridView2.GetFocusedRowCellValue("SATTEKFISGRPID").ToString.Trim
            Dim Frm As New FrmSatTeklifTop
            Frm.Eski(SatTeklifGrpId)
            Frm.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only a SATTEKFISKODTIP of "Cari" opens the account card, and it opens modally; "Aday" and
    ''' any other value do nothing.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTedarikciBilgi.ItemClick
        Try
            Dim CariKod As String = GridView2.GetFocusedRowCellValue("SATTEKFISCARKOD").ToString.Trim
            Dim KayipSebebiKod As String = GridView2.GetFocusedRowCellValue("SATTEKFISKODTIP").ToString.Trim
            Select Case KayipSebebiKod
                Case "Cari"
                    Dim Frm As New ObredexCariForms.FrmCariKart(Obredex.Enums.Moduller.Alis, ObredexCariForms.FrmCariKart.PotType.Musteri)
                    Frm.Eski_carkart(CariKod)
                    Frm.ShowDialog()
                Case "Aday"

            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds DtFiyat with one computed row per GridView2 line that has a positive price. Each
    ''' price level is projected from the line's first positive price by compound monthly growth,
    ''' using the day count that DtKiyas gives for each level.
    ''' </summary>
    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Try
            DtFiyat.Rows.Clear()
            GridControl4.DataSource = DtFiyat

            Dim Oran As Decimal = 0
            ' txtOran above 1 is read as a percent and otherwise as a fraction. So 25 becomes 1.25
            ' and 0.25 becomes 1.25, but exactly 1 becomes 2. Results of 1 or less, such as zero
            ' or negative input, are raised to 1, which means no growth.
            If IsNumeric(txtOran.EditValue) Then Oran = txtOran.EditValue

            Dim OranDecimal As Double
            If Oran > 1 Then
                OranDecimal = 1 + (Convert.ToDouble(Oran) / 100)
            Else
                OranDecimal = 1 + Oran
            End If
            If OranDecimal <= 1 Then OranDecimal = 1

            Dim DepoGunMap As New Dictionary(Of Integer, Integer)
            ' Maps each level number (BASTANITEMNO) to its day count (BASTANINT). When an item
            ' number repeats, the first row wins.
            For Each Row As DataRow In DtKiyas.Rows
                Dim ItemNo As Integer = Row("BASTANITEMNO")
                Dim GunSayisi As Integer = Row("BASTANINT")

                If Not DepoGunMap.ContainsKey(ItemNo) Then
                    DepoGunMap.Add(ItemNo, GunSayisi)
                End If
            Next

            For I As Integer = 0 To GridView2.DataRowCount - 1
                Dim CariUnvan As String = GridView2.GetRowCellValue(I, "SATTEKFISCARUNVAN").ToString.Trim
                ' A non-numeric or zero exchange rate counts as 1, so the price is used
                ' unconverted.
                Dim Kur As Decimal = If(IsNumeric(GridView2.GetRowCellValue(I, "SATTEKHARDOVKUR")), GridView2.GetRowCellValue(I, "SATTEKHARDOVKUR"), 1)
                If Kur = 0 Then Kur = 1

                ' FİYAT1'den başlayarak FİYAT10'a kadar sırayla dolu olan ilk fiyatı bul
                Dim TempFiyat As Decimal = 0
                Dim PriceDepoItemNo As Integer = 0
                Dim HasPrice As Boolean = False

                For FiyatNo As Integer = 1 To 10
                    Dim ColumnName As String = If(FiyatNo = 1, "SATTEKHARFIYAT", "SATTEKHARFIYAT" & FiyatNo)
                    Dim FiyatValue As Object = GridView2.GetRowCellValue(I, ColumnName)
                    Dim Fiyat As Decimal = If(IsNumeric(FiyatValue), CDec(FiyatValue), 0)

                    If Fiyat > 0 Then
                        TempFiyat = Fiyat * Kur
                        ' Despite its name, PriceDepoItemNo holds the base level's day count, or 0
                        ' when that level has no entry in DtKiyas. Every level's month offset is
                        ' measured from it.
                        PriceDepoItemNo = If(DepoGunMap.ContainsKey(FiyatNo), DepoGunMap(FiyatNo), 0)
                        HasPrice = True
                        Exit For
                    End If
                Next

                ' Eğer hesaplamaya uygun bir fiyat bulunamadıysa, bu satırı atla
                If Not HasPrice Then Continue For

                ' Yeni satır oluştur ve temel bilgileri doldur
                Dim D_Tmp As DataRow = DtFiyat.NewRow
                ' Each computed row is labelled with the supplier title and the fixed type
                ' "Hesaplanan".
                D_Tmp("CARUNVAN") = CariUnvan
                D_Tmp("FIYTIP") = "Hesaplanan"

                ' Her bir fiyatlandırma seviyesi için hesapla
                For FiyatNo As Integer = 1 To 10
                    ' O fiyatın depo için gereken gün sayısı
                    Dim BuSeviyeDepoGun As Integer = If(DepoGunMap.ContainsKey(FiyatNo), DepoGunMap(FiyatNo), 0)

                    ' Süre farkını hesapla
                    Dim SureAy As Double = (BuSeviyeDepoGun - PriceDepoItemNo) / 30

                    ' Örnek : 1.25,ay=2,Eski_Fiyat=100 ise  1.25 aylık artış ile 2 ay sonraki fiyat
                    ' Yani bugünkü 100 fiyatı ay aylık 25 artış olursa 2 ay sonraki fiyat=? bulmak
                    ' 100*(1.25)^2=156.25
                    Dim HesaplananFiyat As Decimal = TempFiyat * CDec(OranDecimal ^ SureAy)

                    ' Sonucu yaz (sadece bu seviye için satıra yaz)
                    Dim ColRafName As String = If(FiyatNo = 1, "SATTEKHARFIYAT", "SATTEKHARFIYAT" & FiyatNo)
                    ' Example: the base price is 100 at a level with 30 days and the factor is
                    ' 1.25. A level with 90 days gives SureAy=2, so 156.25. A level with 0 days,
                    ' including levels missing from DtKiyas, gives SureAy=-1, so 80. The base
                    ' level itself gives 100.
                    D_Tmp(ColRafName) = HesaplananFiyat
                Next

                ' ORGINAL keeps the exchange-converted base price that every level was projected
                ' from.
                D_Tmp("ORGINAL") = TempFiyat
                DtFiyat.Rows.Add(D_Tmp)
            Next

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the price type of GridView5's focused row to every Dt row with the same
    ''' SATTEKFISCARKOD. For each such row, a nonzero SATTEKHARTEDMIKTAR is copied into
    ''' SATTEKHARSIPMIKTAR, capped at TALMIKTAR.
    ''' </summary>
    Private Sub secIslem_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles secIslem.ButtonClick
        Try
            If GridView5.GetFocusedRowCellValue("SATTEKHARFIYTIP").ToString = "" Then
                Msg.Mesaj("Lütfen Fiyat Tipi Belirtiniz ...", True)
            Else
                Dim FiyatTip As String = GridView5.GetFocusedRowCellValue("SATTEKHARFIYTIP").ToString
                Dim CariKod As String = GridView5.GetFocusedRowCellValue("SATTEKFISCARKOD").ToString.Trim
                Dim S As String = Dw.RowFilter
                Dim MikTarTed As Decimal
                ' The view's filter is saved and cleared, then restored at the end. The loop
                ' itself walks Dt.Rows directly.
                Dw.RowFilter = ""
                For I As Integer = 0 To Dt.Rows.Count - 1
                    If Dt(I)("SATTEKFISCARKOD") = CariKod Then
                        MikTarTed = If(Dt(I)("TALMIKTAR").ToString = "", 0, Dt(I)("TALMIKTAR").ToString)
                        Dim SipMikTarTem As Decimal = If(Dt(I)("SATTEKHARTEDMIKTAR").ToString = "", 0, Dt(I)("SATTEKHARTEDMIKTAR").ToString)
                        ' Example: with TALMIKTAR 50, a SATTEKHARTEDMIKTAR of 80 gives 50 and 30
                        ' gives 30. A value of 0 leaves the row and its price type untouched.
                        If SipMikTarTem <> 0 Then
                            If SipMikTarTem >= MikTarTed Then SipMikTarTem = MikTarTed
                            Dt(I)("SATTEKHARFIYTIP") = FiyatTip
                            Dt(I)("SATTEKHARSIPMIKTAR") = SipMikTarTem
                        End If

                    End If

                Next
                Dw.RowFilter = S
                Dw = Dt.DefaultView
                ' AcceptChanges commits these edits, so the changed Dt rows no longer carry the
                ' Modified state.
                Dt.AcceptChanges()
                GizleGoster()

                Msg.Mesaj("Fiyatlar Başarıyla Aktarıldı ...", False)
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the edited value into the focused request's TALKALDURUM. PostEditor and
    ''' UpdateCurrentRow then push it from the grid into the underlying row at once.
    ''' </summary>
    Private Sub txtTalepKalDurum_EditValueChanged(sender As Object, e As EventArgs) Handles txtTalepKalDurum.EditValueChanged
        Try
            If GridView1.FocusedRowHandle < 0 Then Exit Sub
            GridView1.SetFocusedRowCellValue("TALKALDURUM", txtTalepKalDurum.EditValue)
            GridView1.PostEditor()
            GridView1.UpdateCurrentRow()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
        Try
            If GridView1.FocusedRowHandle < 0 Then Exit Sub
            If Msg.Sor("Seçili Talebi Teklif Onay / Red Ekranından Kaldırmak İstediğinizden Emin misiniz ...", True) = Windows.Forms.DialogResult.OK Then
                ' The request and its quote lines are removed only from the in-memory tables, so the
                ' save neither checks nor orders them. AcceptChanges drops them rather than leaving
                ' them marked as deleted.
                For Each Satir As DataRow In Dt.Select("SATTEKHARTALID=" & CInt(GridView1.GetFocusedRowCellValue("TALID")))
                    ' Dt.Select returns an array, so deleting rows inside this loop does not
                    ' disturb the iteration. TALID is read here, before DeleteRow moves the focus
                    ' to another request.
                    Satir.Delete()
                Next
                GridView1.DeleteRow(GridView1.FocusedRowHandle)
                Dt.AcceptChanges()
                DtTalepList.AcceptChanges()
            Else

            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Highlights a price cell in green and bold when it holds the lowest positive value in its
    ''' column. Example: for 120, 0, 95 and 95, both 95 cells are highlighted. Zero, negative and
    ''' non-numeric cells are never highlighted. Every column is scanned again for each cell drawn.
    ''' </summary>
    Private Sub GridView4_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView4.RowCellStyle
        Try
            If e.Column.FieldName.StartsWith("SATTEKHARFIYAT") Then

                Dim fiyat As Decimal = If(IsNumeric(e.CellValue), CDec(e.CellValue), 0)


                If fiyat <= 0 Then Exit Sub


                Dim enKucuk As Decimal = Decimal.MaxValue
                Dim grid As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
                For I As Integer = 0 To grid.DataRowCount - 1
                    Dim cellValueFarkli As Object = grid.GetRowCellValue(I, e.Column)
                    Dim sFiyat As Decimal = If(IsNumeric(cellValueFarkli), CDec(cellValueFarkli), 0)
                    If sFiyat > 0 AndAlso sFiyat < enKucuk Then enKucuk = sFiyat
                Next


                If fiyat = enKucuk AndAlso enKucuk < Decimal.MaxValue Then

                    e.Appearance.BackColor = Color.LightGreen
                    e.Appearance.ForeColor = Color.Black
                    e.Appearance.Font = New Font(e.Appearance.Font, FontStyle.Bold)
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

End Class
