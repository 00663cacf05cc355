' Estimates the weight of a stock piece from its shape, its dimensions and a density factor, and
' lets the user pick a counterparty from a list dialog. GetSecim does the weight work: it relabels
' and shows or hides the dimension editors for the selected shape, then writes the per-piece
' weight to agirlik2 and that weight times txtmiktar to agirlik. The dimension and density change
' handlers re-run it, so the weights follow every edit. Errors in the weight path are swallowed,
' while errors in the counterparty picker are reported through Msg.Hata.
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports ObredexCommon
Imports ObredexCommon.Obredex.Enums
Imports ObredexCommon.Tfonlar.Siparis

Partial Public Class FrmSatTalepGiris
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Both weight outputs are reset to zero before any shape branch runs, so an invalid input, an
    ''' unmatched shape or a swallowed exception always leaves zeros rather than a stale weight.
    ''' </summary>
    Public Sub GetSecim()
        Try

            ' Without a shape or a material nothing can be computed. Each editor reset below can
            ' raise EditValueChanged and re-enter this method, which then returns at once through
            ' this same branch.
            If txtSekil.SelectedIndex = -1 Or txtmateryal.EditValue Is Nothing Then
                grpEbat.Visible = False
                txtebat0.EditValue = 0D
                txtebat1.EditValue = 0D
                txtebat2.EditValue = 0D
                txtebat3.EditValue = 0D
                ebat02.Text = ""
                ebat12.Text = ""
                ebat21.Text = ""
                ebat31.Text = ""
                mm0.Visible = False
                mm1.Visible = False
                mm2.Visible = False
                mm3.Visible = False
                agirlik.EditValue = 0D
                agirlik2.EditValue = 0D
                txtebat0.Visible = False
                txtebat1.Visible = False
                txtebat2.Visible = False
                txtebat3.Visible = False
                Exit Sub
            End If
            grpEbat.Visible = True
            agirlik.EditValue = 0D
            agirlik2.EditValue = 0D
            ' The dimensions are read before the editors are relabelled for the current shape, so
            ' a value typed under another shape is reused in its new role. CDec turns a Nothing
            ' edit value into 0, which the positivity checks then reject.
            Dim Ebat0 As Decimal = CDec(txtebat0.EditValue)
            Dim Ebat1 As Decimal = CDec(txtebat1.EditValue)
            Dim Ebat2 As Decimal = CDec(txtebat2.EditValue)
            Dim Ebat3 As Decimal = CDec(txtebat3.EditValue)
            ' Every branch follows the same pattern: set captions and visibility, reject
            ' non-positive inputs, compute the per-piece weight, then multiply by quantity. A
            ' shape text matching no Case changes no captions and leaves both weights at zero.
            Select Case txtSekil.SelectedItem

                Case "Yuvarlak"
                    ebat02.Text = "Dış Çap"
                    mm0.Visible = True
                    txtebat0.Visible = True
                    ebat12.Text = "Uzunluk"
                    txtebat1.Visible = True
                    mm1.Visible = True
                    ebat21.Text = ""
                    txtebat2.Visible = False
                    txtebat3.Visible = False
                    mm2.Visible = False
                    mm3.Visible = False
                    ebat31.Text = ""
                    ' Round bar: density × d²/4 × length × π, divided by 1,000,000. Math.Round on
                    ' the Decimal keeps π to ten decimals. For example, density 7.85, diameter 20
                    ' and length 1000 give 785 × 1000 × 3.1415926536 / 1e6 ≈ 2.466.
                    If Ebat0 <= 0 Or Ebat1 <= 0 Or CDec(txtOzKutle.EditValue) <= 0 Then
                        agirlik2.EditValue = 0D
                        agirlik.EditValue = 0D
                    Else
                        agirlik2.EditValue = ((CDec(txtOzKutle.EditValue) * Ebat0 * Ebat0 / 4) * (Ebat1 * Math.Round(3.14159265358979D, 10))) / 1000000
                        ' Missing or zero quantity zeroes only the total, and the per-piece weight
                        ' stays visible.
                        If txtmiktar.EditValue Is Nothing Then
                            agirlik.EditValue = 0D
                        Else
                            If CDec(txtmiktar.EditValue) = 0 Then
                                agirlik.EditValue = 0D
                            Else
                                agirlik.EditValue = CDec(txtmiktar.EditValue) * CDec(agirlik2.EditValue)
                            End If
                        End If
                    End If
                Case "Kare/Dikdörtgen Demirler"
                    ebat02.Text = "En"
                    txtebat0.Visible = True
                    ebat12.Text = "Boy"
                    txtebat1.Visible = True
                    ebat21.Text = "Uzunluk"
                    txtebat2.Visible = True
                    txtebat3.Visible = False
                    ebat31.Text = ""
                    mm0.Visible = True
                    mm1.Visible = True
                    mm2.Visible = True
                    mm3.Visible = False
                    ' Solid rectangle: density × width × height × length / 1e6. For example, 7.85
                    ' × 20 × 30 × 1000 / 1e6 = 4.71.
                    If Ebat0 <= 0 Or Ebat1 <= 0 Or Ebat2 <= 0 Or CDec(txtOzKutle.EditValue) <= 0 Then
                        agirlik2.EditValue = 0D
                        agirlik.EditValue = 0D
                    Else
                        agirlik2.EditValue = (((CDec(txtOzKutle.EditValue) * Ebat0 * Ebat1) * Ebat2)) / 1000000
                        If txtmiktar.EditValue Is Nothing Then
                            agirlik.EditValue = 0D
                        Else
                            If CDec(txtmiktar.EditValue) = 0 Then
                                agirlik.EditValue = 0D
                            Else
                                agirlik.EditValue = CDec(txtmiktar.EditValue) * CDec(agirlik2.EditValue)
                            End If
                        End If
                    End If

                Case "Altı Köşe"

                    ebat02.Text = "Çap"
                    txtebat0.Visible = True
                    ebat12.Text = "Uzunluk"
                    txtebat1.Visible = True
                    ebat21.Text = ""
                    txtebat2.Visible = False
                    txtebat3.Visible = False
                    ebat31.Text = ""
                    mm0.Visible = True
                    mm1.Visible = True
                    mm2.Visible = False
                    mm3.Visible = False
                    ' Hexagon: density/2 × √3 (rounded to 1.732) × d² × length / 1e6, which is the
                    ' hexagon area expressed through the across-flats size. Math.Sqrt brings
                    ' Double into the expression, hence the outer CDec. For example, 3.925 × 1.732
                    ' × 400 × 1000 / 1e6 ≈ 2.719.
                    If Ebat0 <= 0 Or Ebat1 <= 0 Or CDec(txtOzKutle.EditValue) <= 0 Then
                        agirlik2.EditValue = 0D
                        agirlik.EditValue = 0D
                    Else
                        agirlik2.EditValue = CDec(((CDec(txtOzKutle.EditValue) / 2 * Math.Round(Math.Sqrt(3), 3)) * Ebat0 * Ebat0 * Ebat1) / 1000000)
                        If txtmiktar.EditValue Is Nothing Then
                            agirlik.EditValue = 0D
                        Else
                            If CDec(txtmiktar.EditValue) = 0 Then
                                agirlik.EditValue = 0D
                            Else
                                agirlik.EditValue = CDec(txtmiktar.EditValue) * CDec(agirlik2.EditValue)
                            End If
                        End If
                    End If

                Case "Boru"
                    ebat02.Text = "Dış Çap"
                    txtebat0.Visible = True
                    ebat12.Text = "Et Kalınlığı"
                    txtebat1.Visible = True
                    ebat21.Text = "Uzunluk"
                    txtebat2.Visible = True
                    txtebat3.Visible = False
                    ebat31.Text = ""
                    mm0.Visible = True
                    mm1.Visible = True
                    mm2.Visible = True
                    mm3.Visible = False
                    ' Here the outer diameter is read straight from the editor and rejected only
                    ' when it equals zero, while wall thickness, length and density must be
                    ' positive.
                    If CDec(txtebat0.EditValue) = 0 Or Ebat1 <= 0 Or Ebat2 <= 0 Or CDec(txtOzKutle.EditValue) <= 0 Then
                        agirlik2.EditValue = 0D
                        agirlik.EditValue = 0D
                    Else
                        ' Tube: the outer circle area minus the bore circle area, whose radius is
                        ' the outer radius minus the wall thickness, times length and density,
                        ' divided by 1e6. For example, outer 60, wall 5 and length 1000 give π(900
                        ' − 625) ≈ 863.94, and × 1000 × 7.85 / 1e6 ≈ 6.78.
                        Dim CikartmaOnce As Decimal = (CDec(txtebat0.EditValue) / 2 - CDec(txtebat1.EditValue))
                        agirlik2.EditValue = ((3.14159265358979D * (CDec(txtebat0.EditValue) / 2) * (CDec(txtebat0.EditValue) / 2)) - (CikartmaOnce * CikartmaOnce * 3.14159265358979D)) * (Ebat2 * CDec(txtOzKutle.EditValue)) / 1000000
                        If txtmiktar.EditValue Is Nothing Then
                            agirlik.EditValue = 0D
                        Else
                            If CDec(txtmiktar.EditValue) = 0 Then
                                agirlik.EditValue = 0D
                            Else
                                agirlik.EditValue = CDec(txtmiktar.EditValue) * CDec(agirlik2.EditValue)
                            End If
                        End If
                    End If
                Case "Levha - Sac"

                    ebat02.Text = "En"
                    txtebat0.Visible = True
                    ebat12.Text = "Boy"
                    txtebat1.Visible = True
                    ebat21.Text = "Kalınlık"
                    txtebat2.Visible = True
                    txtebat3.Visible = False
                    ebat31.Text = ""
                    mm0.Visible = True
                    mm1.Visible = True
                    mm2.Visible = True
                    mm3.Visible = False
                    ' Sheet uses the same product as the solid rectangle, with thickness as the
                    ' third dimension.
                    If Ebat0 <= 0 Or Ebat1 <= 0 Or Ebat2 <= 0 Or CDec(txtOzKutle.EditValue) <= 0 Then
                        agirlik2.EditValue = 0D
                        agirlik.EditValue = 0D
                    Else
                        agirlik2.EditValue = (((CDec(txtOzKutle.EditValue) * Ebat0 * Ebat1) * Ebat2)) / 1000000
                        If txtmiktar.EditValue Is Nothing Then
                            agirlik.EditValue = 0D
                        Else
                            If CDec(txtmiktar.EditValue) = 0 Then
                                agirlik.EditValue = 0D
                            Else
                                agirlik.EditValue = CDec(txtmiktar.EditValue) * CDec(agirlik2.EditValue)
                            End If
                        End If
                    End If

                Case "Kare/Dikdörtgen Profiller"
                    ebat02.Text = "A Kenarı"
                    txtebat0.Visible = True
                    ebat12.Text = "B Kenarı"
                    txtebat1.Visible = True
                    ebat21.Text = "Et Kalınlığı"
                    txtebat2.Visible = True
                    txtebat3.Visible = True
                    ebat31.Text = "Uzunluk"
                    mm0.Visible = True
                    mm1.Visible = True
                    mm2.Visible = True
                    mm3.Visible = True
                    ' Hollow profile needs all four dimensions positive: side A, side B, wall
                    ' thickness and length.
                    If Ebat0 <= 0 Or Ebat1 <= 0 Or Ebat2 <= 0 Or Ebat3 <= 0 Or CDec(txtOzKutle.EditValue) <= 0 Then
                        agirlik2.EditValue = 0D
                        agirlik.EditValue = 0D
                    Else
                        ' Wall cross-section is the outer rectangle minus the inner one, each
                        ' inner side shrunk by two wall thicknesses. For example, A=40, B=20 and
                        ' t=2 give 800 − 36×16 = 224, and with length 1000 and density 7.85 the
                        ' weight is 224 × 1000 × 7.85 / 1e6 ≈ 1.758.
                        Dim CikarmaEcikan = Ebat0 * Ebat1 - ((Ebat0 - (Ebat2 * 2)) * (Ebat1 - (Ebat2 * 2)))
                        Dim CarpmaTurkceus = (CDec(txtOzKutle.EditValue) * Ebat3 * CikarmaEcikan) / 1000000
                        agirlik2.EditValue = CarpmaTurkceus
                        If txtmiktar.EditValue Is Nothing Then
                            agirlik.EditValue = 0D
                        Else
                            If CDec(txtmiktar.EditValue) = 0 Then
                                agirlik.EditValue = 0D
                            Else
                                agirlik.EditValue = CDec(txtmiktar.EditValue) * CDec(agirlik2.EditValue)
                            End If
                        End If
                    End If

            End Select

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all four dimension editors, because any of them can change the result of
    ''' the active shape's formula.
    ''' </summary>
    Private Sub txtebat0_EditValueChanged(sender As Object, e As EventArgs) Handles txtebat3.EditValueChanged,
        txtebat1.EditValueChanged, txtebat2.EditValueChanged, txtebat0.EditValueChanged
        Try
            GetSecim()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Density takes part in every formula, so changing it recomputes the weights as well.
    ''' </summary>
    Private Sub txtOzKutle_EditValueChanged(sender As Object, e As EventArgs) Handles txtOzKutle.EditValueChanged
        Try
            GetSecim()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the list that matches the application mode and the selected counterparty type, and
    ''' passes only the first returned row to CariGetir together with CarType.OnGorulen.
    ''' </summary>
    Private Sub ButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtOnCarKod.ButtonClick
        Try
            ' In ASNA mode the type selector is ignored: the FrmListNCarKart list is always used
            ' and the type text is fixed to "Cari".
            If Islemler.Uygulama = ObredexCommon.Obredex.Enums.Uygulama.ASNA Then
                Using frm As New ObredexCariForms.FrmListNCarKart(True)
                If frm.ShowDialog() = DialogResult.OK Then
                    CariGetir(frm.Result.Item(0).CARI_KOD, CarType.OnGorulen, "Cari")
                End If
                End Using
            Else
                ' Outside ASNA, "Cari" reads CarKod from FrmListCarKart, while "Aday" reads SatKod
                ' from the TEKLIF potential list. Any other selection opens no dialog at all.
                If txtCarTip.SelectedItem = "Cari" Then
                    Using frm As New ObredexCariForms.FrmListCarKart(True)
                    If frm.ShowDialog() = DialogResult.OK Then
                        CariGetir(frm.Result.Item(0).CarKod, CarType.OnGorulen, txtCarTip.SelectedItem.ToString.Trim)
                    End If
                    End Using
                ElseIf txtCarTip.SelectedItem = "Aday" Then
                    Using frm As New ObredexCariForms.FrmListPotKart(ObredexCariForms.FrmListPotKart.PotType.TEKLIF, True)
                    If frm.ShowDialog() = DialogResult.OK Then
                        CariGetir(frm.Result.Item(0).SatKod, CarType.OnGorulen, txtCarTip.SelectedItem.ToString.Trim)
                    End If
                    End Using
                End If
            End If

        Catch ex As Exception
            ' Unlike the weight handlers, failures here are shown to the user instead of being
            ' swallowed.
            Msg.Hata(ex)
        End Try
    End Sub

End Class
