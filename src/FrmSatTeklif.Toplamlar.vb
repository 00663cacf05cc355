' Handlers for the offer-line grid SatTeklifBanded1 act on whichever row is focused. They write a
' picked special code into it, open the product or service card for its stock code, move it up or
' down, and reload the attached user document whenever focus changes. Each handler reports errors
' through Msg.Hata instead of letting them escape the form.
Imports System.IO
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraCharts
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports ObredexCommon
Imports ObredexCommon.Obredex.Enums
Partial Public Class FrmSatTeklif
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Değişkenler"
    ''' <summary>
    ''' Holds one set of amounts keyed by the DovKod string; it has no logic of its own.
    ''' </summary>
    Public Class Toplam
        Property DovKod As String
        Property Tutar As Decimal
        Property KdvTutar As Decimal
        Property KdvMatrah As Decimal
        Property GenelToplam As Decimal
    End Class
    ''' <summary>
    ''' OdemeGun is fixed at 1, so OdemeSekli is 2 and TeslimatSekli is 3.
    ''' </summary>
    Public Enum CariMuhasebeBilgi
        OdemeGun = 1
        OdemeSekli
        TeslimatSekli
    End Enum
#End Region

    Private Sub secOzkod_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles secOzkod.ButtonClick
        ' The outer Try discards any exception thrown while the inner Catch is reporting an error.
        Try
            Try
                Dim f As New ObredexForms.FrmListOzkod(9, Moduller.Satinalma)
                If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' Only the first returned selection is used, trimmed, and written into the
                    ' focused row's SATTEKHAROZKOD cell.
                    SatTeklifBanded1.SetFocusedRowCellValue("SATTEKHAROZKOD", f.Result(0).OzKod.ToString.Trim)
                End If
            Catch ex As Exception
                Msg.Hata(ex)
            End Try
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnUrunDetay_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUrunDetay.ItemClick
        Try
            ' A negative handle is not a data row, so there is no stock code to read.
            If SatTeklifBanded1.FocusedRowHandle < 0 Then Exit Sub
            Dim talStkKod As String = SatTeklifBanded1.GetFocusedRowCellValue("TALSTKKOD").ToString.Trim
            If (talStkKod = "") Then
                Msg.Mesaj("Lütfen Ürün & Hizmet Seçimi Yapınız ...", True)
                Exit Sub
            End If
            ' An empty TALKODTIP is treated as a product; other text is converted implicitly, and
            ' a failed conversion lands in the Catch below.
            Dim talKodTip As Eta.KodTipi = If(SatTeklifBanded1.GetFocusedRowCellValue("TALKODTIP").ToString() = "", Eta.KodTipi.Urun, SatTeklifBanded1.GetFocusedRowCellValue("TALKODTIP").ToString())
            If (talKodTip = Eta.KodTipi.Urun) Then
                ' If the module flag in the first config entry is off, the click does nothing and
                ' shows no message.
                If Islemler.Config(0).MdlUrun Then
                    If Yetki.Stok(Obredex.Yetki.Stok.DetayStok, True) Then
                        Dim frm As New ObredexStokForms.FrmDetayStk(talStkKod)
                        frm.Show()
                    End If
                End If
            ElseIf (talKodTip = Eta.KodTipi.Hizmet) Then
                If Islemler.Config(0).MdlHizmet Then
                    Dim Hizmetkart As New ObredexForms.FrmHizmetKarti
                    Hizmetkart.eski_hizmet(talStkKod)
                    Hizmetkart.Show()
                End If
            Else
                Exit Sub
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub btnYukari_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYukari.ItemClick
        Try
            ' A new wrapper is built over the view on each click.
            Dim Grid As New Obredex.Views.Grid(SatTeklifBanded1)
            Grid.UpRow()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub btnAsagi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAsagi.ItemClick
        Try
            Dim Grid As New Obredex.Views.Grid(SatTeklifBanded1)
            Grid.DownRow()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub SatTeklifBanded1_FocusedRowObjectChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles SatTeklifBanded1.FocusedRowObjectChanged
        Try
            If SatTeklifBanded1.FocusedRowHandle >= 0 Then
                ' The path is plain concatenation, so any separator must already end
                ' SatinalmaPath.
                UserDocument1.Getir(Islemler.Path.SatinalmaPath & SatTeklifBanded1.GetFocusedRowCellValue("TALNO").ToString.Trim)
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
End Class
