' Handles the toolbar buttons and editor events of the purchase offer form. These open the related
' supplier, request and order forms, print and export the offer grid, paste prices, add or remove
' request lines, and keep the currency rate and totals in step with the editors. The row handlers
' edit the form-level DataTable Dt, accept its changes, and then call AltToplam or Temizle.
' Turning the offer into an order runs as a chain: permission check, supplier type check, a prompt
' when Bekle is set, database checks on the saved offer, choice of order slip type, then the order
' form is filled from the grid's TALID values. The TextChanged handlers of txtRefNo and
' txtSipRefNo enable btnSiparis only while an offer number exists and no linked order number is
' set.
Imports DevExpress.XtraGrid.Views.Base
Imports ObredexComponents
Imports ObredexCommon.Obredex.Enums
Imports ObredexCommon.Obredex.Toolbar
Imports ObredexCommon
Partial Public Class FrmSatTeklif
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Opens the supplier card for the code in txtTedKod. When txtTedKodTip reads "Aday" it uses
    ''' the candidate module and type; any other text opens it as a current account.
    ''' </summary>
    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSeciliTedarikci.ItemClick
        Try

            If txtTedKodTip.Text.ToString = "Aday" Then
                Dim frm As New ObredexCariForms.FrmCariKart(Moduller.PotansiyelMusteri, ObredexCariForms.FrmCariKart.PotType.Aday)
                frm.Eski_carkart(txtTedKod.Text.Trim)
                frm.Show()
            Else
                Dim frm As New ObredexCariForms.FrmCariKart(Moduller.CariHesap, ObredexCariForms.FrmCariKart.PotType.Cari)
                frm.Eski_carkart(txtTedKod.Text.Trim)
                frm.Show()
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        Try
            ' A false result from the Tekliflerim permission check ends the handler before the
            ' report list opens.
            If Yetki.Satinalma(Obredex.Yetki.Satinalma.Tekliflerim, True) Then
            Else
                Exit Sub
            End If
            ' The report design list is opened for the offer report, keyed by the trimmed offer
            ' reference number.
            Dim Frm As New ObredexForms.FrmListDizaynTip(ObredexCommon.Obredex.Enums.Design.Moduller.SatinAlmaTeklifRapor, txtRefNo.Text.Trim, "", "")
            Frm.Show()

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSeciliTalepBilgi.ItemClick
        Try

            ' A negative handle means no data row is focused, for example a group row or an empty
            ' grid, so the user is warned instead.
            If SatTeklifBanded1.FocusedRowHandle >= 0 Then
                Dim RefNo As Integer = 0
                ' The TALID cell is read as a string and converted implicitly to Integer. An empty
                ' or non-numeric value throws and is reported by Msg.Hata.
                RefNo = SatTeklifBanded1.GetFocusedRowCellValue("TALID").ToString.Trim
                Dim Frm As New FrmSatTalepGiris
                Frm.EskiSatinAlmaTalep(RefNo)
                Frm.Show()
            Else
                Msg.Mesaj("Geçersiz Seçim ...", True)
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txtDovKod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtDovKod.SelectedIndexChanged
        Try
            ' Index -1 means no currency is selected, so the rate is reset to zero.
            If txtDovKod.SelectedIndex = -1 Then
                txtDovKuru.EditValue = 0D
            Else
                Dim Kod As String = txtDovKod.SelectedItem.ToString()
                ' Rates are read from a new DovizKurlari on every change. USD and EURO take their
                ' selling rates, and any other code gets zero.
                Dim idoviz As New ObredexCommon.Obredex.Views.DovizKurlari
                Select Case Kod
                    Case "USD"
                        txtDovKuru.EditValue = idoviz.Detay.UsdSatis
                    Case "EURO"
                        txtDovKuru.EditValue = idoviz.Detay.EuroSatis
                    Case Else
                        txtDovKuru.EditValue = 0D
                End Select
            End If

        Catch ex As Exception
            ' The rate is cleared before the error is reported, so a failed lookup never leaves
            ' the previous currency's rate in place.
            txtDovKuru.EditValue = 0D
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txtFiyatTipi_EditValueChanged(sender As Object, e As EventArgs) Handles txtFiyatTipi.EditValueChanged
        Try
            ' Totals are recalculated whenever the price type changes. Errors here are swallowed
            ' without a message.
            AltToplam()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridView1_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles SatTeklifBanded1.CustomColumnDisplayText
        Try
            ' Delivery dates that are null or in year 1900 show as blank. Lines added by
            ' btnSatirEkle carry '01.01.1900' as their initial delivery date, so they appear empty
            ' until a real date is entered.
            If e.Column.FieldName = "SATTEKHARTERMINTAR" Then
                If IsDBNull(e.Value) Or e.Value Is Nothing Then
                    e.DisplayText = ""
                Else
                    If CDate(e.Value).Year = 1900 Then
                        e.DisplayText = ""
                    End If
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub BarButtonItem17_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDisaVer.ItemClick
        Try
            ' Exports the offer grid through the shared export dialog, titled "Teklif Kalemleri".
            Dim Frm As New ObredexForms.FrmExport(SatTeklifBanded1, "Teklif Kalemleri")
            Frm.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSutunSecimi.ItemClick
        Try
            ' Opens the grid's column chooser. Errors are ignored.
            SatTeklifBanded1.ShowCustomization()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOtomatikGenislik.ItemClick
        Try
            ' Sizes every grid column to its content. Errors are ignored.
            SatTeklifBanded1.BestFitColumns()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem18_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSiparis.ItemClick
        Try
            ' Creating an order needs the Siparislerim permission. Without it the handler ends
            ' silently.
            If Yetki.Satinalma(Obredex.Yetki.Satinalma.Siparislerim, True) Then
            Else
                Exit Sub
            End If
            ' Orders can only be made for suppliers typed "Cari". A candidate supplier, or any
            ' other text, stops here with a message.
            If txtTedKodTip.Text.Trim = "Cari" Then
            Else
                Msg.Mesaj("Tedarikçi Adayına Sipariş Oluşturulamaz ...", True)
                Exit Sub
            End If
            ' When the form-level Bekle flag is True, the user must confirm before continuing. The
            ' prompt text says the screen data has not been saved.
            If Bekle = True Then
                If Msg.Sor("Ekrandaki Bilgi Kayıt Edilmemiş.
Yinede Siparişleştirme İşlemini Başlatmak İstediğinizden Emin misiniz ...", True) = DialogResult.OK Then
                Else
                    Exit Sub
                End If
            End If
            Dim FisTipNo As Integer = 0
            ' The shared connection is closed when open and then reopened, so the commands below
            ' always start on a freshly opened connection.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Komut As New SqlClient.SqlCommand
            Dim Ada As SqlClient.SqlDataAdapter
            Dim Dt As DataTable
            Komut.Connection = Baglan
            ' Reads the linked order number and price type of the saved offer. ISNULL maps missing
            ' values to 0, so "no order yet" and "no price type" both read as 0.
            Komut.CommandText = "select TOP 1 ISNULL(SATTEKFISSIPREFNO,0) AS SATTEKFISSIPREFNO,ISNULL(SATTEKFISFIYTIP,0) AS SATTEKFISFIYTIP
from SATTEKFIS WHERE SATTEKFISID=@RefNo"
            Komut.Parameters.AddWithValue("@RefNo", txtRefNo.Text.Trim)
            Dim istekkontrol As SqlClient.SqlDataReader
            istekkontrol = Komut.ExecuteReader
            If istekkontrol.Read = True Then
                Dim RefNoSip As Integer = istekkontrol.Item("SATTEKFISSIPREFNO").ToString.Trim
                Dim FiyatTipi As Integer = istekkontrol.Item("SATTEKFISFIYTIP").ToString.Trim
                ' The reader is closed before the same command and connection are reused by the
                ' data adapter below.
                istekkontrol.Close()
                ' A nonzero order number means the offer was already turned into an order, so a
                ' second order is refused.
                If RefNoSip = 0 Then
                Else
                    Msg.Mesaj("Siparişleştirilmiş Teklif Üzerinde Siparişleştirme İşlemi Yapılamaz ...", True)
                    Exit Sub
                End If
                ' The price type must be positive. Zero, including a null mapped by ISNULL, asks
                ' the user to set one.
                If FiyatTipi > 0 Then
                Else
                    Msg.Mesaj("Lütfen Fiyat Tipi Belirtiniz ...", True)
                    Exit Sub
                End If
            Else
                ' No row for this ID means the offer is not in the database, so nothing can be
                ' ordered.
                istekkontrol.Close()
                Msg.Mesaj("Satınalma Teklifi Bulunamadı ...", True)
                Exit Sub
            End If
            ' Lists approved order slip types of the orders module by joining the local SIPFISTIP
            ' table with SIPGENFISTIP in the master database named by Islemler.MasterName. The
            ' @RefNo parameter is still attached to the command but this query does not use it.
            Komut.CommandText = "select * from SIPFISTIP," & ObredexCommon.Islemler.MasterName & "..SIPGENFISTIP GENEL WHERE SIPFTONAY=1
AND GENEL.SIPGENFTNO=SIPFISTIP.SIPFTNO AND SIPGENFTTIP=1 AND SIPGENFTACKAPA=1
AND SIPFTMODUL='" & ObredexCommon.Obredex.Enums.Moduller.Siparisler & "'"
            Ada = New SqlClient.SqlDataAdapter(Komut)
            Dt = New DataTable
            Ada.Fill(Dt)
            ' The count decides the path. With zero types the user is told to define one; with one
            ' its SIPFTNO is used directly; with two or more, say three, a selection dialog opens
            ' and cancelling it ends the handler.
            If Dt.Rows.Count = 0 Then
                Msg.Mesaj("Lütfen Sipariş Fiş Tipi Tanımlamısı Yapınız ...", True)
                Exit Sub
            ElseIf Dt.Rows.Count = 1 Then
                FisTipNo = Dt(0).Item("SIPFTNO").ToString
            ElseIf Dt.Rows.Count > 1 Then
                Dim dialog = New ObredexOrderForms.FrmSipFisTipList(1, 1)
                If dialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    ' Only the first selected entry of the dialog result supplies the slip type.
                    FisTipNo = dialog.Result(0).FisTipNo
                Else
                    Exit Sub
                End If
            End If
            Dim TAlepFSip As New SatinalmaSiparis
            Dim LstId As New List(Of Integer)
            ' Collects the TALID of every data row in grid row order. DataRowCount excludes group
            ' rows.
            For i As Integer = 0 To SatTeklifBanded1.DataRowCount - 1
                LstId.Add(SatTeklifBanded1.GetRowCellValue(i, "TALID").ToString.ToString)
            Next
            Dim SipaGir As New ObredexOrderForms.FrmSiparis
            ' The order form is first prepared as a new order with the slip type and the offer
            ' number. SiparisOlustur then receives that form together with the offer number and
            ' the TALID list.
            SipaGir.Yeni(FisTipNo, True, txtRefNo.Text.Trim)
            TAlepFSip.SiparisOlustur(txtRefNo.Text.Trim, LstId, SipaGir)
            ' On OK, the new order number goes into txtSipRefNo. That fires its TextChanged
            ' handler, which disables btnSiparis.
            If SipaGir.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                txtSipRefNo.Text = SipaGir.IResult
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txtRefNo_TextChanged(sender As Object, e As EventArgs) Handles txtRefNo.TextChanged
        Try
            ' btnSiparis is enabled only when the offer number is neither empty nor "0" and the
            ' order number is empty or "0". Example: RefNo "15" with SipRefNo "" enables it; RefNo
            ' "15" with SipRefNo "42" disables it.
            If txtRefNo.Text.Trim = "" Or txtRefNo.Text.Trim = "0" Then
                btnSiparis.Enabled = False
            Else
                If txtSipRefNo.Text.Trim = "" Or txtSipRefNo.Text.Trim = "0" Then
                    btnSiparis.Enabled = True
                Else
                    btnSiparis.Enabled = False
                End If
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txtSipRefNo_TextChanged(sender As Object, e As EventArgs) Handles txtSipRefNo.TextChanged
        Try
            ' With no linked order, the order slip button is off and BarButtonItem1 is on. Here
            ' only an empty txtRefNo turns btnSiparis off. With a linked order, the three buttons
            ' flip the other way.
            If txtSipRefNo.Text.Trim = "" Or txtSipRefNo.Text.Trim = "0" Then
                btnSiparisFisi.Enabled = False
                BarButtonItem1.Enabled = True
                If txtRefNo.Text.Trim = "" Then
                    btnSiparis.Enabled = False
                Else
                    btnSiparis.Enabled = True
                End If
            Else
                btnSiparisFisi.Enabled = True
                BarButtonItem1.Enabled = False
                btnSiparis.Enabled = False
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnSiparisFisi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSiparisFisi.ItemClick
        Try
            ' The linked order opens modally only when an order number other than "0" is present.
            If txtSipRefNo.Text.Trim = "" Or txtSipRefNo.Text.Trim = "0" Then
            Else
                Dim Frm As New ObredexOrderForms.FrmSiparis
                Frm.Eski(txtSipRefNo.Text.Trim)
                Frm.ShowDialog()
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSatirKaldir.ItemClick
        Try
            Dim RefNo As Integer = 0
            ' Removal works only on a focused data row and only after the user confirms.
            If SatTeklifBanded1.FocusedRowHandle >= 0 Then
                RefNo = SatTeklifBanded1.GetFocusedRowCellValue("TALID").ToString()
                Dim Sor As DialogResult
                Sor = Msg.Sor("Talebi Kaldırmak İstediğinizden Emin misiniz ...", True)
                If Sor = DialogResult.OK Then
                Else
                    Exit Sub
                End If
                ' After the grid row is deleted, AcceptChanges drops it from Dt instead of keeping
                ' it as a Deleted row. AltToplam then recomputes the totals without it.
                SatTeklifBanded1.DeleteRow(SatTeklifBanded1.FocusedRowHandle)
                Dt.AcceptChanges()
                AltToplam()
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSatirEkle.ItemClick
        Try
            ' The request list is limited to the states Yeni, Restleniyor and TalepEdildi. Its
            ' IResult returns the chosen TALID values.
            Dim LstDurumlar As New List(Of Integer)

            LstDurumlar.Add(Obredex.Durumlar.Talep.Yeni)
            LstDurumlar.Add(Obredex.Durumlar.Talep.Restleniyor)
            LstDurumlar.Add(Obredex.Durumlar.Talep.TalepEdildi)
            Dim Frm As New FrmSatMlzTalepList(LstDurumlar, True)
            Dim Dg As DialogResult
            Dg = Frm.ShowDialog
            If Dg = DialogResult.OK Then
                Splash.Open()
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim Cmd As New SqlClient.SqlCommand
                Cmd.Connection = Baglan
                Dim Ada As New SqlClient.SqlDataAdapter(Cmd)
                ' Say is the 1-based position shown on the splash, for example "Yükleniyor ...2/5"
                ' for the second of five requests. Each request also waits half a second.
                Dim Say As Integer = 1
                For Each eleman In Frm.IResult
                    Splash.SetDescription("Yükleniyor ..." & Say.ToString & "/" & Frm.IResult.Count.ToString)
                    System.Threading.Thread.Sleep(500)
                    Say += 1
                    Dim eklensin As Integer = 0
                    ' A request whose TALID is already in Dt is skipped. Example: picking 7 and 9
                    ' while 7 is already listed adds only 9.
                    For i As Integer = 0 To Dt.Rows.Count - 1
                        If CInt(Dt(i).Item("TALID").ToString) = eleman Then
                            eklensin = 1
                            Exit For
                        End If
                    Next
                    If eklensin = 0 Then
                        ' Builds one offer line from the request row. All price, amount, tax and
                        ' discount fields start at 0, the VAT rate starts at 20, and dates start
                        ' at '01.01.1900'. The supplier quantity starts at the requested quantity,
                        ' and currency code and rate come from the form.
                        Cmd.CommandText = String.Format("SELECT TOP 1 *,
TALMIKTAR as SATTEKHARTEDMIKTAR2,
TALSTKBRM as SATTEKHARTEDBIRIM2,
CAST(0 AS NUMERIC(28,9)) AS SATTEKHARFIYAT,
CAST(0 AS NUMERIC(28,9)) AS SATTEKHARFIYAT2,
CAST(0 AS NUMERIC(28,9)) AS SATTEKHARFIYAT3,
CAST(0 AS NUMERIC(28,9)) AS SATTEKHARFIYAT4,
CAST(0 AS NUMERIC(28,9)) AS SATTEKHARFIYAT5,
CAST(0 AS NUMERIC(28,9)) AS SATTEKHARFIYAT6,
CAST(0 AS NUMERIC(28,9)) AS SATTEKHARFIYAT7,
CAST(0 AS NUMERIC(28,9)) AS SATTEKHARFIYAT8,
CAST(0 AS NUMERIC(28,9)) AS SATTEKHARFIYAT9,
CAST(0 AS NUMERIC(28,9)) AS SATTEKHARFIYAT10,
CAST(0 AS NUMERIC(28,9)) AS SATTEKHARTUTAR,
CAST(20 AS NUMERIC(28,9)) AS SATTEKHARKDVYUZ,
'01.01.1900' SATTEKHARTERMINTAR,
CAST(0 AS NUMERIC(28,9)) AS  SATTEKHARKDVTUTARI,
CAST(0 AS NUMERIC(28,9)) AS  SATTEKHARKDVMATRAHI,
CAST(0 AS NUMERIC(28,9)) AS  SATTEKHARINDTOP,
CAST(0 AS NUMERIC(28,9)) AS  SATTEKHARGENTOP,
CAST(0 AS NUMERIC(28,9)) AS  SATTEKHARISKYUZ1,
CAST(0 AS NUMERIC(28,9)) AS  SATTEKHARISKYUZ2,
CAST(0 AS NUMERIC(28,9)) AS  SATTEKHARISKYUZ3,
'' SATTEKHARACIKLAMA,
'' SATTEKHARACIKLAMA1,
'' SATTEKHARACIKLAMA2,
'' SATTEKHARACIKLAMA3,
'' SATTEKHAROZKOD,
'' SATTEKHARTAKIPNO,
'' SATTEKHARODEMESEKLI,
'' SATTEKHARTESSEKLI,
'01.01.1900' SATTEKHARVADETAR,
0 SATTEKHARVADEGUN,
@DovKod SATTEKHARDOVKOD,
@DovKur SATTEKHARDOVKUR,
'' SATTEKHARTEDBIRIM,
TALMIKTAR SATTEKHARTEDMIKTAR,
0 SATTEKHARFIYTIP FROM SATTALEP WHERE TALID={0}", eleman)
                        ' Parameters are cleared on every pass because the same command is reused.
                        ' Adding @DovKod and @DovKur again without clearing would duplicate them.
                        Cmd.Parameters.Clear()
                        ' With no currency selected, @DovKod is an empty string. With an empty
                        ' rate editor, @DovKur is 0.
                        Cmd.Parameters.AddWithValue("@DovKod", If(txtDovKod.SelectedIndex <> -1, txtDovKod.SelectedItem, "").ToString)
                        Cmd.Parameters.AddWithValue("@DovKur", If(txtDovKuru.EditValue Is Nothing, 0, txtDovKuru.EditValue).ToString)
                        ' Fill adds the returned row to the existing rows of Dt.
                        Ada.Fill(Dt)
                    End If
                Next
            End If
            ' AcceptChanges, Temizle and Splash.Close run whether or not the list dialog returned
            ' OK.
            Dt.AcceptChanges()
            Temizle()
            Splash.Close()
        Catch ex As Exception
            Splash.Close()
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txtVadeTAr_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtVadeTAr.ButtonClick
        Try
            ' Only the editor's button at index 1 acts. It copies the due date to every grid row,
            ' and copies the due days too when that editor holds a non-empty value.
            If txtVadeTAr.EditValue IsNot Nothing Then
                If e.Button.Index = 1 Then
                    For SatirNo As Integer = 0 To SatTeklifBanded1.DataRowCount - 1
                        SatTeklifBanded1.SetRowCellValue(SatirNo, "SATTEKHARVADETAR", txtVadeTAr.EditValue)
                        If txtVadeGun.EditValue IsNot Nothing Then
                            If txtVadeGun.EditValue.ToString <> "" Then
                                ' The due days are converted with CInt. Non-numeric text throws
                                ' and is reported by Msg.Hata.
                                SatTeklifBanded1.SetRowCellValue(SatirNo, "SATTEKHARVADEGUN", CInt(txtVadeGun.EditValue))
                            End If
                        End If
                    Next
                End If
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem12_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYapistir.ItemClick
        Try
            ' Pasting is allowed only into a price column, that is, any field name starting with
            ' SATTEKHARFIYAT. SATTEKHARFIYTIP does not match.
            If SatTeklifBanded1.FocusedColumn.FieldName.StartsWith("SATTEKHARFIYAT") Then

            Else
                Msg.Mesaj("Lütfen Fiyat Sahası Seçiniz ...", True)
                Exit Sub
            End If
            Dim PastedTable As New DataTable
            With PastedTable.Columns
                ' The single column is Decimal, so a clipboard line that cannot convert fails in
                ' Rows.Add and is reported by the inner handler.
                .Add("MIKTAR", GetType(Decimal))
            End With
            Try

                ' Line feeds and triple tabs are removed, then the text is split on carriage
                ' returns. Example: "12,5" CR LF "7" CR LF gives "12,5", "7" and a final empty
                ' entry, which is skipped.
                Dim BoyleGeldi As String = Clipboard.GetText.Replace(vbLf, "").Replace(vbTab & vbTab & vbTab, "")
                Dim Parse() As String = BoyleGeldi.Split(vbCr)
                For i As Integer = 0 To Parse.Length - 1
                    Dim FistAdd As String = Parse(i).Replace(vbLf, "")
                    If FistAdd = "" Then
                        Continue For
                    End If
                    ' Only lines with exactly one cell are kept. Lines holding several
                    ' tab-separated cells are ignored.
                    Dim Kolon As Integer = FistAdd.Split(vbTab).Length
                    Select Case Kolon
                        Case 0
                        Case 1
                            PastedTable.Rows.Add(FistAdd.Split(vbTab)(0))
                    End Select
                Next
                Dim KolonSayi As Integer = 0
                For i As Integer = 0 To PastedTable.Rows.Count - 1
                    ' KolonSayi stays 0, so pasting always starts at row handle 0, not at the
                    ' focused row. Value i is written to row i of the focused column; three values
                    ' fill rows 0, 1 and 2.
                    SatTeklifBanded1.FocusedRowHandle = KolonSayi + i
                    SatTeklifBanded1.SetFocusedRowCellValue(SatTeklifBanded1.FocusedColumn, PastedTable.Rows(i)(0).ToString.Trim)
                Next
            Catch ex As Exception
                PastedTable.Dispose()
                Msg.Hata(ex)
            End Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtSipRefNo_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtSipRefNo.ButtonClick
        Try
            ' Acts only when the order module is on in Config(0) and an order number other than
            ' "0" exists. Button 0 opens the order, and any other button opens its report design
            ' list.
            If Config(0).MdlSiparis = True Then
                If txtSipRefNo.Text.Trim = "" Or txtSipRefNo.Text.Trim = "0" Then
                    Exit Sub
                Else
                    If e.Button.Index = 0 Then
                        Dim Frm As New ObredexOrderForms.FrmSiparis
                        Frm.Eski(txtSipRefNo.Text)
                        Frm.Show()
                    Else
                        Dim Frm As New ObredexForms.FrmListDizaynTip(Obredex.Enums.Design.Moduller.Siparisler, txtSipRefNo.Text.Trim, "", "")
                        Frm.Show()
                    End If
                End If
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

End Class
