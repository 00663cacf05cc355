' Handles field events on FrmSatTalepGiris: a cari lookup on Enter, special-code picking, date and
' department defaults, a record-info window, and two quantity fields kept in step. The lookup uses
' the shared connection Baglan. It counts matches in a table chosen by Islemler.Uygulama and
' txtCarTip, then loads the single match directly or lets the user pick one from a list form, and
' passes the code to CariGetir either way. The two quantity handlers convert each other's value
' through Carpan and Bolen and share the IsCalculating flag, so a value written by one does not
' bounce back through the other.
Imports ObredexCommon
Imports ObredexCommon.Obredex
Imports ObredexCommon.Obredex.Data
Imports ObredexCommon.Obredex.Editors
Imports System.Data.SqlClient
Imports ObredexComponents
Imports ObredexCommon.Obredex.Data.Eta.Models.ModelYardimciAraclarGrup
Partial Public Class FrmSatTalepGiris
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Values passed to CariGetir to say which slot is being filled; every lookup in this file
    ''' passes OnGorulen.
    ''' </summary>
    Public Enum CarType
        OnGorulen
        Musteri
    End Enum

    Private Sub txtOnCarKod_KeyDown(sender As Object, e As KeyEventArgs) Handles txtOnCarKod.KeyDown
        Try
            ' Runs for any key, before the Enter check, so an empty code clears the title at once.
            If txtOnCarKod.Text.Trim = "" Then
                'Cari Kodu boşaltıldığı zaman varsa Cari Ünvanını da temizle
                txtOnCarUnvan.Text = ""
                Exit Sub
            End If

            If e.KeyCode = Keys.Enter Then
                ' Baglan is shared, so it is closed first if a previous call left it open, giving
                ' each lookup a fresh open.
                If Baglan.State = ConnectionState.Open Then
                    Baglan.Close()
                End If
                Baglan.Open()
                Dim Komut As New SqlCommand, Say As Integer, OK As String

                Komut.Connection = Baglan
                ' A '*' typed by the user becomes a SQL wildcard, and the query wraps the value in
                ' '%'. For example, "AB*12" becomes the pattern '%AB%12%', which matches "AB0012
                ' Foo" because the code and name are searched as one string joined by a space.
                Komut.Parameters.AddWithValue("@Ara", Replace(txtOnCarKod.Text.Trim, "*", "%"))


                ' The table is chosen by application type first; only outside Ticaret does the
                ' txtCarTip selection decide between CARKART and SATKART.
                If Islemler.Uygulama = Enums.Uygulama.Ticaret Then
                    Komut.CommandText = "select count(*) FROM TBLCASABIT WITH(NOLOCK) WHERE CARI_KOD + ' ' + CARI_ISIM LIKE '%' + @Ara +'%'"
                    ' Exactly one match is loaded without asking. Zero or several matches fall
                    ' through to the list form.
                    Say = Komut.ExecuteScalar
                    If Say = 1 Then
                        Komut.CommandText = "select top 1 CARI_KOD FROM TBLCASABIT WITH(NOLOCK) WHERE CARI_KOD + ' ' + CARI_ISIM LIKE '%' + @Ara +'%'"
                        Dim Dr As SqlDataReader = Komut.ExecuteReader

                        If Dr.Read Then
                            OK = Dr("CARI_KOD").ToString
                            Dr.Close()

                            ' The connection is closed before CariGetir runs, so it is not held
                            ' open during the load.
                            If Baglan.State = ConnectionState.Open Then
                                Baglan.Close()
                            End If

                            CariGetir(OK, CarType.OnGorulen, txtCarTip.SelectedItem.ToString.Trim)
                        Else
                            Dr.Close()
                            If Baglan.State = ConnectionState.Open Then
                                Baglan.Close()
                            End If
                        End If
                    Else
                        ' The connection is closed before the modal list opens, so it is not held
                        ' while the user chooses. Only the first selected row is used.
                        If Baglan.State = ConnectionState.Open Then
                            Baglan.Close()
                        End If
                        Dim f As New ObredexCariForms.FrmListNCarKart(True)
                        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                            CariGetir(f.Result.Item(0).CARI_KOD, CarType.OnGorulen, txtCarTip.SelectedItem.ToString.Trim)
                        End If
                    End If
                Else
                    If txtCarTip.SelectedItem.ToString.Trim = "Cari" Then
                        Komut.CommandText = "select count(*) FROM CARKART WITH(NOLOCK) WHERE CARKOD + ' ' + CARUNVAN LIKE '%' + @Ara +'%'"
                        Say = Komut.ExecuteScalar
                        If Say = 1 Then
                            Komut.CommandText = "select top 1 CARKOD FROM CARKART WITH(NOLOCK) WHERE CARKOD + ' ' + CARUNVAN LIKE '%' + @Ara +'%'"
                            Dim Dr As SqlDataReader = Komut.ExecuteReader

                            If Dr.Read Then
                                OK = Dr("CARKOD").ToString
                                Dr.Close()

                                If Baglan.State = ConnectionState.Open Then
                                    Baglan.Close()
                                End If

                                CariGetir(OK, CarType.OnGorulen, txtCarTip.SelectedItem.ToString.Trim)
                            Else
                                Dr.Close()
                                If Baglan.State = ConnectionState.Open Then
                                    Baglan.Close()
                                End If
                            End If
                        Else
                            If Baglan.State = ConnectionState.Open Then
                                Baglan.Close()
                            End If
                            Dim f As New ObredexCariForms.FrmListCarKart(True)
                            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                                CariGetir(f.Result.Item(0).CarKod, CarType.OnGorulen, txtCarTip.SelectedItem.ToString.Trim)
                            End If
                        End If
                    ElseIf txtCarTip.SelectedItem.ToString.Trim = "Aday" Then
                        Komut.CommandText = "select count(*) FROM SATKART WITH(NOLOCK) WHERE SATKOD + ' ' + SATUNVAN LIKE '%' + @Ara +'%'"
                        Say = Komut.ExecuteScalar
                        If Say = 1 Then
                            ' SATKOD is aliased to CARKOD so the reader is read by the same column
                            ' name as in the Cari branch.
                            Komut.CommandText = "select top 1 SATKOD AS CARKOD FROM SATKART WITH(NOLOCK) WHERE SATKOD + ' ' + SATUNVAN LIKE '%' + @Ara +'%'"
                            Dim Dr As SqlDataReader = Komut.ExecuteReader

                            If Dr.Read Then
                                OK = Dr("CARKOD").ToString
                                Dr.Close()

                                If Baglan.State = ConnectionState.Open Then
                                    Baglan.Close()
                                End If

                                CariGetir(OK, CarType.OnGorulen, txtCarTip.SelectedItem.ToString.Trim)
                            Else
                                Dr.Close()
                                If Baglan.State = ConnectionState.Open Then
                                    Baglan.Close()
                                End If
                            End If
                        Else
                            If Baglan.State = ConnectionState.Open Then
                                Baglan.Close()
                            End If
                            Dim f As New ObredexCariForms.FrmListPotKart(ObredexCariForms.FrmListPotKart.PotType.Aday, True)
                            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                                CariGetir(f.Result.Item(0).SatKod, CarType.OnGorulen, txtCarTip.SelectedItem.ToString.Trim)
                            End If
                        End If


                    End If
                End If

            End If
        Catch ex As Exception
            ' Any failure in the lookup closes the shared connection before reporting, so the next
            ' Enter starts clean.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Msg.Mesaj(ex.Message & vbNewLine & ex.StackTrace, True)
        End Try
    End Sub

    Private Sub txtOzelKod1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtOzelKod1.ButtonClick
        Try
            ' The first selected row's trimmed OzKod replaces the field text. Cancelling the
            ' dialog leaves the text unchanged.
            Dim f As New ObredexForms.FrmListOzkod(9, Obredex.Enums.Moduller.SatinAlmaSatinAlmaTalebiGirisi)
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then txtOzelKod1.Text = f.Result.Item(0).OzKod.ToString.Trim
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txtTalepEdilenTarih_EditValueChanged(sender As Object, e As EventArgs) Handles txtTalepEdilenTarih.EditValueChanged
        Try
            ' When a stock code is present, the stock purchase data is reloaded for the new date.
            ' Otherwise txtSatOnTar is given txtTalepTar's value, but only if txtSatOnTar is still
            ' empty.
            If Not txtStkKod.Text.Trim = "" Then
                StokAlisGetir(txtStkKod.Text.Trim)
            Else
                If txtSatOnTar.EditValue Is Nothing Then
                    txtSatOnTar.EditValue = txtTalepTar.EditValue
                End If
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txtTalepEden_EditValueChanged(sender As Object, e As EventArgs) Handles txtTalepEden.EditValueChanged
        Try
            ' DepartmanBekle suppresses the automatic department fill. When it is off, the first
            ' user record found sets lookBirim, and failures are silently ignored.
            If Me.DepartmanBekle = False Then
                Dim KullaniciListe As List(Of KullaniciModel) = Obredex.Data.TTech.Repository.KullaniciBilgileriniDoldur(txtTalepEden.EditValue, Islemler.Command)
                If Not KullaniciListe Is Nothing Then
                    If KullaniciListe.Count > 0 Then
                        Dim Model As KullaniciModel = KullaniciListe(0)
                        lookBirim.EditValue = Model.KULDEPARTMAN
                    End If
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnKayitBilgisi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Nothing opens without an id. CInt throws if txtId holds non-numeric text. The window
        ' opens modeless.
        If txtId.Text.Trim = "" Then Exit Sub
        Dim f As New ObredexForms.FrmKayitBilgi(CType(43, Obredex.Enums.Moduller), CInt(txtId.Text.Trim), "")
        f.Show()
    End Sub

    Private Sub txtmiktar_EditValueChanged(sender As Object, e As EventArgs) Handles txtmiktar.EditValueChanged
        Try
            ' IsCalculating breaks the loop: writing txtMiktar2 raises its own handler, which
            ' would otherwise write txtmiktar back.
            If IsCalculating Then Exit Sub
            IsCalculating = True
            ' GetSecim runs before Carpan and Bolen are read. The txtMiktar2 handler does not call
            ' it and uses whatever values are current.
            GetSecim()

            ' When both factors are zero, there is no conversion to make and the second field is
            ' left alone.
            If Carpan = 0 AndAlso Bolen = 0 Then
                IsCalculating = False
                Exit Sub
            End If

            ' A single zero factor is replaced by 1 in the field itself, so the change persists
            ' for later conversions and the division can never be by zero.
            If Carpan = 0 Then Carpan = 1
            If Bolen = 0 Then Bolen = 1
            Dim Miktar As Decimal = 0
            ' Non-numeric input counts as 0.
            If IsNumeric(txtmiktar.EditValue) Then Miktar = txtmiktar.EditValue

            ' For example, with Miktar 3, Bolen 12 and Carpan 1, this gives 3 * 12 / 1 = 36.
            Dim MiktarAdet As Decimal = (Miktar * Bolen) / Carpan

            ' Skipping an equal value avoids a needless write and event. Exit Sub still runs the
            ' Finally, which clears the flag.
            If IsNumeric(txtMiktar2.EditValue) AndAlso CDec(txtMiktar2.EditValue) = MiktarAdet Then
                Exit Sub
            Else
                txtMiktar2.EditValue = MiktarAdet
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            IsCalculating = False
        End Try
    End Sub

    Private Sub txtMiktar2_EditValueChanged(sender As Object, e As EventArgs) Handles txtMiktar2.EditValueChanged
        Try
            If IsCalculating Then Exit Sub
            IsCalculating = True

            If Carpan = 0 AndAlso Bolen = 0 Then
                IsCalculating = False
                Exit Sub
            End If

            If Carpan = 0 Then Carpan = 1
            If Bolen = 0 Then Bolen = 1
            Dim Miktar2 As Decimal = 0
            If IsNumeric(txtMiktar2.EditValue) Then Miktar2 = txtMiktar2.EditValue

            ' This is the inverse of the txtmiktar conversion. For example, 36 * 1 / 12 gives back
            ' 3 with the same factors.
            Dim MiktarKutu As Decimal = (Miktar2 * Carpan) / Bolen

            If IsNumeric(txtmiktar.EditValue) AndAlso CDec(txtmiktar.EditValue) = MiktarKutu Then
                Exit Sub
            Else
                txtmiktar.EditValue = MiktarKutu
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            ' The flag is cleared on every path, including errors and early exits, so later edits
            ' are not blocked.
            IsCalculating = False
        End Try
    End Sub

End Class
