' Handles the ribbon buttons and editor events of the purchase request entry form. It covers
' opening an earlier request, showing the stock, service or supplier card for the codes in the
' editors, opening the design list, deleting a request, and keeping controls in step with the
' loaded record. Deleting checks the request's SATAKT activity rows on the shared Baglan
' connection, asks the user, then removes the SATTALEP and SATAKT rows in one transaction. Whether
' txtId is empty decides which buttons and the activity tab are available, and showing that tab
' reloads the activity list for the id.
Imports ObredexCommon
Imports ObredexCommon.Islemler
Imports ObredexCommon.ObreDex
Imports System.Data.SqlClient
Imports ObredexCommon.Obredex.Koles
Imports DevExpress.XtraBars.Ribbon.ViewInfo
Imports DevExpress.XtraBars.Ribbon
Imports ObredexCommon.Obredex.Satinalma
Imports ObredexCommon.Obredex.Enums

Partial Public Class FrmSatTalepGiris
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Returns at once when Yetki.Satinalma returns False for the query right; otherwise lists
    ''' requests in every state and loads the chosen one.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Try

            If Yetki.Satinalma(ObredexCommon.Obredex.Yetki.Satinalma.Eski_Satinalma_Talep_Sorgula, True) = False Then : Exit Sub : End If

            Dim f As New FrmSatMlzTalepList(SatinAlmaDurum.Tumu, True)
            If f.ShowDialog = DialogResult.OK Then
                ' Only the first element of IResult is passed on, so a multi-row selection loads
                ' just one request.
                EskiSatinAlmaTalep(f.IResult(0))
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' The popup is shown at the cursor only when a code type is set and the code is not blank; any
    ''' exception is swallowed, so the user sees no error.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles btnInfo.Click
        Try
            If txtKodTip.EditValue IsNot Nothing And txtStkKod.Text.Trim <> "" Then
                Dim p As New Point(MousePosition.X, MousePosition.Y)
                PopupMenu1.ShowPopup(p)
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Serves two bar items and tells them apart only by e.Item.Name, so renaming BarButtonItem7
    ''' would send it down the other branch. StokKart and IsTanim open the same forms; Hizmet reacts
    ''' only to BarButtonItem7, and only when Config(0).MdlHizmet is True.
    ''' </summary>
    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick, BarButtonItem8.ItemClick
        Try
            Dim stokkodu As String = txtStkKod.Text.Trim
            ' An empty code type is treated as StokKart, and the editor is left set to it
            ' afterwards.
            If txtKodTip.EditValue Is Nothing Then txtKodTip.EditValue = SatinalmaKodTipi.StokKart
            Select Case txtKodTip.EditValue
                Case SatinalmaKodTipi.StokKart
                    If e.Item.Name = "BarButtonItem7" Then
                        Dim f As New ObredexStokForms.FrmStkKart
                        f.Eski_stok(stokkodu)
                        f.ShowDialog()
                    Else
                        Dim f As New ObredexStokForms.FrmDetayStk(stokkodu)
                        f.ShowDialog()
                    End If

                Case SatinalmaKodTipi.IsTanim
                    If e.Item.Name = "BarButtonItem7" Then
                        Dim f As New ObredexStokForms.FrmStkKart
                        f.Eski_stok(stokkodu)
                        f.ShowDialog()
                    Else
                        Dim f As New ObredexStokForms.FrmDetayStk(stokkodu)
                        f.ShowDialog()
                    End If

                Case SatinalmaKodTipi.Hizmet
                    If e.Item.Name = "BarButtonItem7" Then
                        If Config(0).MdlHizmet = True Then
                            Dim f As New ObredexForms.FrmHizmetKarti
                            f.eski_hizmet(stokkodu)
                            f.ShowDialog()
                        End If

                    End If

            End Select

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' A blank supplier code opens nothing; errors are ignored silently.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles btnCarInfo.Click
        Try
            If txtCarKod.Text.Trim <> "" Then
                Dim f As New ObredexCariForms.FrmCariKart(Obredex.Enums.Moduller.Satinalma, ObredexCariForms.FrmCariKart.PotType.TedarikciPot)
                f.Eski_carkart(txtCarKod.Text.Trim)
                f.ShowDialog()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick
        Try
            If Yetki.Satinalma(ObredexCommon.Obredex.Yetki.Satinalma.Satinalma_Talep_Dizayn_Ekrani, True) = False Then : Exit Sub : End If
            ' A design list needs a saved request number, so an empty txtTalepNo stops here with a
            ' message.
            If txtTalepNo.Text.Trim = "" Then Msg.Mesaj("Lütfen Ekrandaki Bilgiyi Kayıt Ediniz ...", True) : Exit Sub
            Dim f As New ObredexForms.FrmListDizaynTip(ObredexCommon.Obredex.Enums.Design.Moduller.SatinAlmaDizayn, txtTalepNo.Text.Trim, "", "")
            f.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Deletion is refused when the newest activity with a non-zero type exists for the id: type 2
    ''' gets the rejected message, any other non-zero type the past-approval message. With no such
    ''' row, a type-0 row, if present, must belong to Islemler.KulKod; with no type-0 row no owner
    ''' check is made.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Try
            If Yetki.Satinalma(ObredexCommon.Obredex.Yetki.Satinalma.Satinalma_Talep_Sil, True) = False Then : Exit Sub : End If

            ' Baglan is closed and reopened so the readers and the transaction below start on a
            ' freshly opened connection.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Komut As New SqlCommand
            Komut.Connection = Baglan
            Komut.Parameters.AddWithValue("@id", txtId.Text)
            Komut.CommandText = "SELECT TOP 1 SATAKTTIPI FROM SATAKT WITH(NOLOCK) WHERE SATAKTREFNO=@id AND SATAKTTIPI<>0 ORDER BY SATAKTTAR DESC"
            Dim dr As SqlDataReader = Komut.ExecuteReader
            If dr.Read = True Then
                ' The trimmed text is compared with the number 2, so a stored value of 2 matches
                ' and the handler leaves before the shared close further down.
                If dr("SATAKTTIPI").ToString.Trim = 2 Then
                    Msg.Mesaj("Red Edilmiş Talep Üzerinde Silme İşlemi Gerçekleştirilemez ...", True)
                    If Baglan.State = ConnectionState.Open Then Baglan.Close()
                    Exit Sub
                End If

                dr.Close()
                Msg.Mesaj("Talep Onay Sürecini Aşmış Silinemez ...", True)
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Exit Sub
            Else

                dr.Close()

                ' The type-0 activity row is read for the user code it carries, and that code is
                ' compared with the current user.
                Komut.CommandText = "Select TOP 1 SATAKTKULKOD from SATAKT where SATAKTTIPI='0' AND SATAKTREFNO=@id"
                dr = Komut.ExecuteReader

                If dr.Read Then
                    Dim kulkod As String = dr("SATAKTKULKOD").ToString.Trim
                    dr.Close()
                    If kulkod = Islemler.KulKod Then

                    Else
                        Msg.Mesaj("Talep Tarafınızdan Oluşturulmamış." + vbCrLf + "Silme İşlemi Gerçekleştirilemez ...", True)
                        If Baglan.State = ConnectionState.Open Then Baglan.Close()
                        Exit Sub
                    End If
                Else
                    dr.Close()
                End If
            End If


            ' Declining the question closes the connection and leaves both tables untouched.
            If Msg.Sor(Msg.AskDelete, True) <> Windows.Forms.DialogResult.OK Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Exit Sub
            End If

            ' Both deletes share one transaction, so the request and its activity rows are removed
            ' together; on failure the rollback is tried and both the rollback error and the
            ' original error are shown.
            Dim TsnAkt As SqlTransaction
            TsnAkt = Baglan.BeginTransaction
            Komut.Transaction = TsnAkt
            Try
                Komut.CommandText = "delete from SATTALEP Where TALID=@id"
                Komut.ExecuteNonQuery()

                Komut.CommandText = "delete from SATAKT WHERE SATAKTREFNO=@id"
                Komut.ExecuteNonQuery()

                TsnAkt.Commit()
                Baglan.Close()

                Msg.Mesaj("Kayıt Başarıyla Silindi ...", False)
                ' After a successful commit the form is reset for a new request.
                YeniSatinAlmaTalep()
            Catch ex As Exception
                Try
                    TsnAkt.Rollback()
                Catch ex1 As Exception
                    Msg.Hata(ex1)
                End Try

                Msg.Hata(ex)
            End Try
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
	
    ''' <summary>
    ''' An empty txtId means no record is loaded, so delete, design, the activity tab and
    ''' UserDocument1 are turned off; any non-empty text turns them on.
    ''' </summary>
    Private Sub txtId_TextChanged(sender As Object, e As EventArgs) Handles txtId.TextChanged
        Try
            If txtId.Text = "" Then
                BarButtonItem3.Enabled = False
                BarButtonItem10.Enabled = False
                XtraTabPage2.PageVisible = False
                UserDocument1.Enabled = False
            Else
                BarButtonItem3.Enabled = True
                BarButtonItem10.Enabled = True
                XtraTabPage2.PageVisible = True
                UserDocument1.Enabled = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The activity list is reloaded each time the tab becomes visible. If txtId cannot be
    ''' converted by CInt, the exception is caught and ignored, so the list stays as it was.
    ''' </summary>
    Private Sub XtraTabPage2_VisibleChanged(sender As Object, e As EventArgs) Handles XtraTabPage2.VisibleChanged
        Try
            If XtraTabPage2.PageVisible = True Then
                ObredexSatinalmaAktiviteList1.Getir(CInt(txtId.Text.Trim))
            Else
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtmiktar_TextChanged(sender As Object, e As EventArgs) Handles txtebat0.TextChanged, txtebat1.TextChanged, txtebat2.TextChanged, txtebat3.TextChanged, txtOzKutle.TextChanged, agirlik2.TextChanged, agirlik.TextChanged, txtmiktar.TextChanged
        Try

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Button index 1 opens the material definitions; the material list is rebuilt only when that
    ''' form returns OK.
    ''' </summary>
    Private Sub txtmateryal_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtmateryal.ButtonClick
        Try
            If e.Button.Index = 1 Then
                Dim f As New ObredexForms.FrmMateryalTanimlari(True)
                If f.ShowDialog = DialogResult.OK Then
                    MateryelList()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the chosen material's density into txtOzKutle; for example, a density column value of
    ''' 7.85 sets txtOzKutle to 7.85, while clearing the material sets 0. GetSecim runs in both
    ''' cases.
    ''' </summary>
    Private Sub txtmateryal_EditValueChanged(sender As Object, e As EventArgs) Handles txtmateryal.EditValueChanged
        Try
            If txtmateryal.EditValue Is Nothing Then
                txtOzKutle.EditValue = 0D

            Else
                txtOzKutle.EditValue = CDec(txtmateryal.GetColumnValue("density").ToString)

            End If

            GetSecim()
        Catch ex As Exception

        End Try

    End Sub

End Class
