' Sums the SATTEKHARSIPMIKTAR values of the GridView2 rows into txtSipMiktar and shows the
' earliest SATTEKHARTERMINTAR date in txtTeslimTar, but only when the focused GridView1 row has a
' blank SATAKTNEDEN; otherwise the sum shown is zero. The text-changed handler then sets
' txtKalMiktar to txtTalepMiktar minus txtSipMiktar under the same SATAKTNEDEN rule.
Imports ObredexCommon.Obredex
Imports ObredexCommon.Obredex.Editors

Partial Public Class FrmSatTeklifOny
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Sub AltToplam()
        Try
            Dim Mik As Decimal = 0
            Dim SipMik As Decimal = 0
            Dim BtnDurum As String = GridView1.GetFocusedRowCellValue("SATAKTNEDEN").ToString().Trim
            Dim TeslimTarihi As Date = Date.MinValue

            If BtnDurum = "" Then
                For i = 0 To GridView2.DataRowCount - 1
                    Dim Miktar As Decimal = If(GridView2.GetRowCellValue(i, "SATTEKHARTEDMIKTAR").ToString = "", 0, CDec(GridView2.GetRowCellValue(i, "SATTEKHARTEDMIKTAR").ToString()))
                    Dim SipMiktar As Decimal = If(GridView2.GetRowCellValue(i, "SATTEKHARSIPMIKTAR").ToString = "", 0, CDec(GridView2.GetRowCellValue(i, "SATTEKHARSIPMIKTAR").ToString()))

                    Mik += Miktar
                    SipMik += SipMiktar

                    If GridView2.GetRowCellValue(i, "SATTEKHARTERMINTAR").ToString.Trim <> "" Then
                        Dim TerTar As Date = CDate(GridView2.GetRowCellValue(i, "SATTEKHARTERMINTAR").ToString.ToString())


                        ' A year of 1900 marks a row with no usable date, so that row is skipped.
                        If TerTar.Year = 1900 Then Continue For
                        ' Still at Date.MinValue (year 1), so no date has been kept yet.
                        If TeslimTarihi.Year = 1 Then
                            TeslimTarihi = TerTar
                        Else
                            ' Comparing yyyyMMdd strings orders by calendar day only. An equal day
                            ' also replaces the kept value.
                            If Not TerTar.ToString("yyyyMMdd") > TeslimTarihi.ToString("yyyyMMdd") Then TeslimTarihi = TerTar
                        End If
                    End If

                Next
            Else
                SipMik = 0
            End If

            ' A year of 1 means no row gave a date, so the editor is cleared.
            txtTeslimTar.EditValue = If(TeslimTarihi.Year = 1, "", CObj(TeslimTarihi))
            txtSipMiktar.EditValue = SipMik

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txtSipMiktar_TextChanged(sender As Object, e As EventArgs) Handles txtSipMiktar.TextChanged, txtTalepMiktar.TextChanged
        Try
            ' A negative handle means no data row is focused.
            If GridView1.FocusedRowHandle >= 0 Then
                Dim BtnDurum As String = GridView1.GetFocusedRowCellValue("SATAKTNEDEN").ToString().Trim

                If BtnDurum = "" Then
                    ' CDec throws on empty or non-numeric text. The empty Catch then leaves
                    ' txtKalMiktar unchanged.
                    Dim SipMik As Decimal = CDec(txtSipMiktar.EditValue)
                    Dim TalMik As Decimal = CDec(txtTalepMiktar.EditValue)

                    ' A request of 10 with 4 ordered gives 6. This goes negative when more is
                    ' ordered than requested.
                    txtKalMiktar.EditValue = TalMik - SipMik
                Else
                    txtKalMiktar.EditValue = 0D
                End If
            Else
                txtKalMiktar.EditValue = 0D
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        'Kapat
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
