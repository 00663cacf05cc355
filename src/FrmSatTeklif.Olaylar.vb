Imports ObredexCommon
Imports ObredexCommon.Obredex.Enums

' The quote form's handlers that the designer's events call for and no first-commit file holds: close, the unsaved
' changes guard, the line edits that recompute the totals, row numbers, activity and new supplier cards.
Partial Public Class FrmSatTeklif
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Me.Close()
    End Sub

    Private Sub FrmSatTeklif_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Closing with unsaved edits goes ahead only if the user confirms with OK.
            If Bekle Then
                e.Cancel = Msg.Sor("Ekrandaki Bilgi Kayıt Edilmemiş." & vbNewLine & "Yinede Pencereyi Kapatmak İstediğinizden Emin misiniz ...", True) <> DialogResult.OK
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>Any edit to a header field marks the screen as unsaved.</summary>
    Private Sub txtTedKod_TextChanged(sender As Object, e As EventArgs) Handles txtDovKuru.TextChanged, txtEvrakNo.TextChanged, txtOdemeSekli.TextChanged,
        txtTarih.TextChanged, txtTedEPosta.TextChanged, txtTedKod.TextChanged, txtTedUnvan.TextChanged, txtTedYetkili.TextChanged, txtVerHesNo.TextChanged,
        txtVerdaire.TextChanged
        Bekle = True
        ' The header rate converts the lines that have no currency of their own, and the currency totals.
        If sender Is txtDovKuru AndAlso SatTeklifBanded1.DataRowCount > 0 Then AltToplam()
    End Sub

    ''' <summary>A line edit marks the screen as unsaved; an edit of what the amounts rest on recomputes them.</summary>
    Private Sub SatTeklifBanded1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles SatTeklifBanded1.CellValueChanged
        Try
            If YanBekle Then Exit Sub
            Bekle = True
            Dim Alan As String = e.Column.FieldName
            If Alan.StartsWith("SATTEKHARFIYAT") OrElse Alan.StartsWith("SATTEKHARISKYUZ") OrElse Alan = "SATTEKHARKDVYUZ" OrElse
               Alan = "SATTEKHARTEDMIKTAR2" OrElse Alan = "SATTEKHARDOVKOD" OrElse Alan = "SATTEKHARDOVKUR" Then
                AltToplam()
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub SatTeklifBanded1_CustomDrawRowIndicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles SatTeklifBanded1.CustomDrawRowIndicator
        ' Row handles start at 0, so the indicator shows 1-based row numbers.
        If e.Info.IsRowIndicator AndAlso e.RowHandle >= 0 Then e.Info.DisplayText = (e.RowHandle + 1).ToString
    End Sub

    Private Sub btnAktivite_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAktivite.ItemClick
        Try
            ' Activities belong to a saved quote.
            If txtRefNo.Text.Trim = "" OrElse txtRefNo.Text.Trim = "0" Then
                Msg.Mesaj("Lütfen Önce Teklifi Kayıt Ediniz ...", True)
                Exit Sub
            End If
            Dim Aktivite As New ObredexCrmForms.FrmAktivite(CInt(txtRefNo.Text.Trim), "", 43)
            Aktivite.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnYeniTedarikci_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYeniTedarikci.ItemClick
        YeniKart(Moduller.TedarikTalebi, ObredexCariForms.FrmCariKart.PotType.Cari)
    End Sub

    Private Sub btnYeniTedarikciAdayi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYeniTedarikciAdayi.ItemClick
        YeniKart(Moduller.SatinAlmaTedarikciAdayi, ObredexCariForms.FrmCariKart.PotType.Aday)
    End Sub

    ''' <summary>Opens a new supplier (Cari) or supplier candidate (Aday) card, when the accounts module is on.</summary>
    Private Sub YeniKart(Modul As Moduller, Tip As ObredexCariForms.FrmCariKart.PotType)
        Try
            If Islemler.Config(0).MdlCari Then
                Dim Form As New ObredexCariForms.FrmCariKart(Modul, Tip)
                Form.Yeni_carkart()
                Form.ShowDialog()
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

End Class
