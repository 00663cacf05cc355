' Saves one purchase request from this form and supports two small helpers. The save handler first
' checks permissions. It refuses to proceed if the request already has an approval action. It then
' validates the supplier, the item code, the quantity, the warehouse and the dates against the
' database, and asks for confirmation. After that it packs the form fields into a single TALEP
' model and passes it to ManegeSatinalma.CreateTalep. The returned id, number and tracking number
' are written back to the form, and non-placeholder images are stored in a folder named after the
' request number. The other two routines show all images in a preview form and load three label
' captions for the purchasing module.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports ObredexCommon
Imports ObredexCommon.Obredex
Imports ObredexForms
Imports ObredexOrderForms
Imports ObredexStokForms

Partial Public Class FrmSatTalepGiris
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Both ribbon buttons share this handler and follow the same path; only BarButtonItem2 also
    ''' calls YeniSatinAlmaTalep after a successful save. Every validation failure shows a message
    ''' and leaves with Exit Sub, so nothing is written until the confirmation at the end is
    ''' accepted.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick, BarButtonItem2.ItemClick
        Try
            ' Focus is moved to txtKaynak before the fields are read.
            txtKaynak.Focus()
            ' An empty id means a new request (0). Text that is not a number makes CInt throw, and
            ' the outer Catch reports it.
            Dim taleId As Integer = If(txtId.Text.Trim = "", 0, CInt(txtId.Text.Trim))

            ' A nonzero Integer counts as True here, so an existing request needs the change
            ' permission and a new one needs the add permission.
            If taleId Then
                If Yetki.Satinalma(Obredex.Yetki.Satinalma.Degistir, True) = False Then Exit Sub
            Else
                If Yetki.Satinalma(Obredex.Yetki.Satinalma.Ekle, True) = False Then Exit Sub
            End If
            ' The shared connection is closed if it is already open and then reopened, so every
            ' query below runs on a connection in a known open state.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()

            Dim cmd As New SqlCommand
            cmd.Connection = Baglan
            If taleId Then
                ' Reads the newest action row for this request with a nonzero SATAKTTIPI, ordered
                ' by SATAKTTAR. If any such row exists the save stops, so editing is possible only
                ' while no nonzero action has been recorded.
                cmd.CommandText = "SELECT TOP 1 SATAKTTIPI FROM SATAKT WITH(NOLOCK) WHERE SATAKTREFNO='" & taleId & "' AND SATAKTTIPI<>0 ORDER BY SATAKTTAR DESC"
                Dim dr = cmd.ExecuteReader
                If dr.Read Then
                    ' The trimmed text is compared with the number 2 under VB conversion; 2 gets
                    ' one message, and any other nonzero type gets a different one.
                    If dr("SATAKTTIPI").ToString.Trim = 2 Then
                        Msg.Mesaj("Red Edilmiş Talep Üzerinde İşlem Yapılamaz ...", True)
                        If Baglan.State = ConnectionState.Open Then Baglan.Close()
                        Exit Sub
                    Else
                        dr.Close()
                        Msg.Mesaj("Talep Onay Sürecini Aşmış Değişiklik Yapılamaz ...", True)
                        If Baglan.State = ConnectionState.Open Then Baglan.Close()
                        Exit Sub
                    End If
                Else
                    dr.Close()
                End If
            End If
            Dim Satinalma As Obredex.Satinalma.ISatinAlma
            Dim Mng As Data.TTech.Manage.ManegeSatinalma
            Dim hList As List(Of Data.TTech.Models.ModelSatinalmaGrup.TALEP)
            Dim Kayit As List(Of Data.TTech.Manage.ManegeSatinalma.TalepIResult)
            ' The supplier check runs only when a supplier type has been selected; with no type,
            ' the supplier fields are saved as they are.
            If txtCarTip.SelectedItem Is Nothing OrElse txtCarTip.SelectedItem.ToString = "" Then
            Else
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@CARKOD", txtOnCarKod.Text.Trim)
                If txtCarTip.SelectedItem.ToString.Trim = "Cari" Then
                    ' In the Netsis branch FLAG is a constant 1, so the closed-status test below
                    ' can only reject suppliers read from CARKART or SATKART.
                    If Islemler.Uygulama = Enums.Uygulama.Netsis Then
                        cmd.CommandText = "select TOP 1 dbo.TRK(CARI_ISIM) AS CARUNVAN,cast(1 as int) FLAG FROM TBLCASABIT WHERE CARI_KOD=@CARKOD"
                    Else
                        cmd.CommandText = "select TOP 1 CARUNVAN,CARCALFLAG AS FLAG FROM CARKART WHERE CARKOD=@CARKOD"
                    End If
                ElseIf txtCarTip.SelectedItem.ToString.Trim = "Aday" Then
                    ' "Aday" suppliers are looked up in SATKART, with their columns aliased to the
                    ' same CARUNVAN and FLAG names so the reader below handles both tables alike.
                    cmd.CommandText = "select TOP 1 SATUNVAN AS CARUNVAN,SATCALFLAG AS FLAG from SATKART WHERE SATKOD=@CARKOD"
                End If
                Dim dr = cmd.ExecuteReader
                If dr.Read Then
                    Dim Unvan = dr("CARUNVAN").ToString.Trim
                    Dim Falg = CInt(dr("FLAG").ToString)
                    dr.Close()
                    ' A FLAG of 0 marks the supplier's working status as closed, and the save is
                    ' refused.
                    If Falg = 0 Then
                        Msg.Mesaj("Seçmiş Olduğunuz Tedarikçi Çalışma Durumu Kapalı Olarak İşaretlenmiş ...", True)
                        txtOnCarKod.Focus()
                        Exit Sub
                    End If
                    ' The looked-up name fills the field only when it is empty, so a name the user
                    ' typed is kept.
                    If txtOnCarUnvan.Text.Trim = "" Then txtOnCarUnvan.Text = Unvan
                Else
                    dr.Close()
                    Msg.Mesaj("Belirtmiş Olduğunuz Tedarikçi Tabloda Bulunamadı ...", True)
                    txtOnCarKod.Focus()
                    Exit Sub
                End If

            End If
            If txtTalepEdilenTarih.EditValue Is Nothing Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Msg.Mesaj("Lütfen Talep Edilen Tarihi Giriniz ...", True)
                txtTalepEdilenTarih.Focus()
                Exit Sub
            End If
            If txtTalepEden.EditValue Is Nothing Then
                ' DepartmanBekle is True only while the current user is assigned as the requester,
                ' so any code that checks the flag sees it set during that EditValue change.
                DepartmanBekle = True
                txtTalepEden.EditValue = Islemler.KulKod
                DepartmanBekle = False
            End If
            If txtBirimAmiri.EditValue Is Nothing Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Msg.Mesaj("Lütfen Birim Amirini Belirtiniz ...", True)
                txtBirimAmiri.Focus()
                Exit Sub
            End If

            Dim StokTip As Boolean = False
            ' When no code type is chosen, Malzeme is used, so the Select Case below always has a
            ' value to test.
            If txtKodTip.EditValue Is Nothing Then txtKodTip.EditValue = Obredex.Satinalma.SatinalmaKodTipi.Malzeme
            If txtStkKod.Text.Trim <> "" Then
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@STKKOD", txtStkKod.Text.Trim)
                ' For Netsis each code type queries TBLSTSABIT with a group condition from
                ' SatinalmaIslemler.NetsisStokGrup appended to the WHERE clause; only existence is
                ' checked, not a working-status flag.
                If Islemler.Uygulama = Enums.Uygulama.Netsis Then
                    Select Case txtKodTip.EditValue
                        Case Obredex.Satinalma.SatinalmaKodTipi.Malzeme
                            cmd.CommandText = "select top 1 * from TBLSTSABIT WITH(NOLOCK) WHERE STOK_KODU=@STKKOD" & SatinalmaIslemler.NetsisStokGrup.SartHammadde
                            Dim dr = cmd.ExecuteReader
                            If dr.Read Then
                                dr.Close()
                                StokTip = True
                            Else
                                dr.Close()
                                Msg.Mesaj("Belirtmiş Olduğunuz Ürün Bulunamadı ...", True)
                                Exit Sub
                            End If
                        Case Obredex.Satinalma.SatinalmaKodTipi.Sarf
                            cmd.CommandText = "select top 1 * from TBLSTSABIT WITH(NOLOCK) WHERE STOK_KODU=@STKKOD" & SatinalmaIslemler.NetsisStokGrup.SartSarf
                            Dim dr = cmd.ExecuteReader
                            If dr.Read Then
                                dr.Close()
                                StokTip = True
                            Else
                                dr.Close()
                                Msg.Mesaj("Belirtmiş Olduğunuz Sarf Bulunamadı ...", True)
                                Exit Sub
                            End If
                        Case Obredex.Satinalma.SatinalmaKodTipi.Hizmet
                            cmd.CommandText = "SELECT top 1  * FROM TBLSTSABIT WITH(NOLOCK) WHERE STOK_KODU=@STKKOD" & SatinalmaIslemler.NetsisStokGrup.SartHizmet
                            Dim dr = cmd.ExecuteReader
                            If dr.Read Then
                                StokTip = True
                                dr.Close()
                            Else
                                dr.Close()
                                Msg.Mesaj("Belirtmiş Olduğunuz Hizmet Kartı Bulunamadı ...", True)
                                Exit Sub
                            End If
                        Case Else
                            Msg.Mesaj("Lütfen Kod Tipi Seçiniz ...", True)
                            txtKodTip.Focus()
                            Exit Sub
                    End Select
                Else
                    ' Outside Netsis, Malzeme and Sarf are looked up in STKKART and rejected when
                    ' STKCALFLAG is 0, while Hizmet codes are looked up in HIZMET without a status
                    ' check.
                    Select Case txtKodTip.EditValue
                        Case Obredex.Satinalma.SatinalmaKodTipi.Malzeme
                            cmd.CommandText = "select top 1  * from STKKART WITH(NOLOCK) WHERE STKKOD=@STKKOD"
                            Dim dr = cmd.ExecuteReader
                            If dr.Read Then
                                If CDbl(dr("STKCALFLAG").ToString.Trim) = 0 Then
                                    Msg.Mesaj("Seçmiş Olduğunuz Ürün Çalışma Durumu Kapalı ...", True)
                                    txtStkKod.Focus()
                                    Exit Sub
                                End If
                                dr.Close()
                                StokTip = True
                            Else
                                dr.Close()
                                Msg.Mesaj("Belirtmiş Olduğunuz Ürün Bulunamadı ...", True)
                                Exit Sub
                            End If
                        Case Obredex.Satinalma.SatinalmaKodTipi.Sarf
                            cmd.CommandText = "select top 1  * from STKKART WITH(NOLOCK) WHERE STKKOD=@STKKOD"
                            Dim dr = cmd.ExecuteReader
                            If dr.Read Then
                                If CDbl(dr("STKCALFLAG").ToString.Trim) = 0 Then
                                    Msg.Mesaj("Seçmiş Olduğunuz Sarf Çalışma Durumu Kapalı ...", True)
                                    txtStkKod.Focus()
                                    Exit Sub
                                End If
                                dr.Close()
                                StokTip = True
                            Else
                                dr.Close()
                                Msg.Mesaj("Belirtmiş Olduğunuz Sarf Bulunamadı ...", True)
                                Exit Sub
                            End If
                        Case Obredex.Satinalma.SatinalmaKodTipi.Hizmet
                            cmd.CommandText = "SELECT top 1  * FROM HIZMET WITH(NOLOCK) WHERE HIZKOD=@STKKOD"
                            Dim dr = cmd.ExecuteReader
                            If dr.Read Then
                                StokTip = True
                                dr.Close()
                            Else
                                dr.Close()
                                Msg.Mesaj("Belirtmiş Olduğunuz Hizmet Kartı Bulunamadı ...", True)
                                Exit Sub
                            End If
                        Case Else
                            Msg.Mesaj("Lütfen Kod Tipi Seçiniz ...", True)
                            txtKodTip.Focus()
                            Exit Sub
                    End Select
                End If
            Else
                ' An empty item code is rejected before any lookup is made.
                Msg.Mesaj("Lütfen Seçim Yapınız ...", True)
                txtStkKod.Focus()
                Exit Sub
            End If
            ' This block applies only to Malzeme or Sarf codes that were not marked as found.
            ' Netsis simply stops, while other systems offer to open a new stock card form and
            ' then end the save either way.
            If txtKodTip.EditValue = Obredex.Satinalma.SatinalmaKodTipi.Malzeme Or txtKodTip.EditValue = Obredex.Satinalma.SatinalmaKodTipi.Sarf Then
                If txtStkKod.Text.Trim <> "" Then
                    If StokTip = False Then
                        If Islemler.Uygulama = Enums.Uygulama.Netsis Then
                            Msg.Mesaj("Ürün Kartı Bulunamadı.", True)
                            Exit Sub
                        Else
                            If Msg.Sor("Ürün Kartı Bulunamadı ." & vbCrLf & "Yeni Ürün Kartı Açmak İster misiniz ...", True) = DialogResult.OK Then
                                Dim Frm As New FrmStkKart
                                Frm.Yeni_stok()
                                Frm.Show()
                                Exit Sub
                            Else
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            End If
            ' The quantity must be present and strictly positive; for example, 0 or -3 are both
            ' rejected with the same message.
            If txtmiktar.EditValue Is Nothing Then
                Msg.Mesaj("Lütfen Miktar Girişi Yapınız ...", True)
                txtmiktar.Focus()
                Exit Sub
            ElseIf CDec(txtmiktar.EditValue) <= 0 Then
                Msg.Mesaj("Lütfen Miktar Girişi Yapınız ...", True)
                txtmiktar.Focus()
                Exit Sub
            End If

            If txtDepo.EditValue Is Nothing Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Msg.Mesaj("Lütfen Depo Seçiniz ...", True)
                txtDepo.Focus()
                Exit Sub
            End If
            ' CDate of an empty value gives Date.MinValue, which is earlier than today, so an
            ' empty estimated purchase date is rejected here as well.
            If CDate(txtSatOnTar.EditValue) < Date.Today Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Msg.Mesaj("Öngörülen Satınalma Tarihi bugünden küçük olamaz.", True)
                txtTalepEdilenTarih.Focus()
                Exit Sub
            End If
            If CDate(txtTalepEdilenTarih.EditValue) < Date.Today Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Msg.Mesaj("Talep Edilen Tarih bugünden küçük olamaz.", True)
                txtTalepEdilenTarih.Focus()
                Exit Sub
            End If
            ' Minimum and maximum limits apply only when the GTalepStokKontrolKullan parameter is
            ' 1, and each bound only when it is above 0. For example, with MinMiktar 10 and
            ' MaxMiktar 0, a quantity of 5 is refused and any quantity of 10 or more passes.
            If Obredex.Params.ParamList.Satinalma.GTalepStokKontrolKullan = 1 Then
                If MinMiktar > 0 Then
                    If txtmiktar.EditValue < MinMiktar Then
                        Msg.Mesaj("Minimum Alış Sipariş Miktarından Düşük Girilemez ...", True)
                        Exit Sub
                    End If
                End If
                If MaxMiktar > 0 Then
                    If txtmiktar.EditValue > MaxMiktar Then
                        Msg.Mesaj("Maksimum Alış Sipariş Miktarından Yüksek Girilemez ...", True)
                        Exit Sub
                    End If
                End If
            End If
            ' Nothing is written unless the user confirms the save question.
            If Msg.Sor(Msg.AskSave, False) = DialogResult.OK Then
            Else
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Exit Sub
            End If

            cmd.Parameters.Clear()
            ' The manager is built on the same cmd, and so on the same open connection, together
            ' with the current user's code and the master name from Islemler.
            Satinalma = New Obredex.Satinalma.ISatinAlma(Islemler.KulKod, Islemler.KulAdi)
            Mng = New Data.TTech.Manage.ManegeSatinalma(cmd, Islemler.MasterName, Islemler.KulKod, Satinalma)
            hList = New List(Of Data.TTech.Models.ModelSatinalmaGrup.TALEP)
            ' Exactly one TALEP is built. TALID carries taleId, so 0 stands for a new request.
            ' Dimension, material and weight fields fall back to 0 or "" when their group or
            ' editor is hidden. TALDURUM is 1 only when the quantity equals EskiMiktar; for
            ' example, EskiMiktar 5 with quantity 5 gives 1, and quantity 6 gives 0.
            hList.Add(New Data.TTech.Models.ModelSatinalmaGrup.TALEP With {
                      .TALNO = txtTalepNo.Text.Trim,
                      .TALACIKLAMA = txtAciklama.Text.Trim,
                      .TALBIRIMAMIRI = txtBirimAmiri.EditValue.ToString,
                      .TALCARKOD = txtCarKod.Text.Trim,
                      .TALCARUNVAN = txtCarUnvan.Text.Trim,
                      .TALDEPO = txtDepo.EditValue.ToString.Trim,
                      .TALDOVTUR = txtDovizKodu.SelectedItem.ToString.Trim,
                      .TALFIYAT = If(txtBirimFiyat.EditValue Is Nothing, 0, CDec(txtBirimFiyat.EditValue)),
                      .TALKODTIP = txtKodTip.EditValue,
                      .TALID = taleId,
                      .TALMIKTAR = If(txtmiktar.EditValue Is Nothing, 0, CDec(txtmiktar.EditValue)),
                      .TALSTKKOD = txtStkKod.Text.Trim,
                      .TALSTKCINS = txtStkCinsi.Text.Trim,
                      .TALSTKBRM = txtBirim.Text.Trim,
                      .TALSTKBRM2 = txtBirim2.Text.Trim,
                      .TALTALEPEDEN = txtTalepEden.EditValue.ToString,
                      .TALTAR = CDate(txtTalepTar.EditValue),
                      .TALTALEPTAR = CDate(txtTalepEdilenTarih.EditValue),
                      .TALMIKTAR2 = If(txtMiktar2.EditValue Is Nothing, 0, CDec(txtMiktar2.EditValue)),
                      .TALKAYNAK = CInt(txtKaynak.EditValue),
                      .TALKAYNAKID = CInt(txtKaynakId.Text.Trim),
                      .TALEBT0 = If(grpMlz.Visible = False, 0, If(txtebat0.Visible = False, 0, txtebat0.EditValue.ToString)),
                      .TALEBT1 = If(grpMlz.Visible = False, 0, If(txtebat1.Visible = False, 0, txtebat1.EditValue.ToString)),
                      .TALEBT2 = If(grpMlz.Visible = False, 0, If(txtebat2.Visible = False, 0, txtebat2.EditValue.ToString)),
                      .TALEBT3 = If(grpMlz.Visible = False, 0, If(txtebat3.Visible = False, 0, txtebat3.EditValue.ToString)),
                      .TALMLZOZKUTLE = If(grpMlz.Visible = False, 0, txtOzKutle.EditValue.ToString),
                      .TALMLZSEKLI = If(grpMlz.Visible = False, "", If(txtSekil.EditValue Is Nothing, "", txtSekil.SelectedItem.ToString)),
                      .TALMLZMATERYAL = If(grpMlz.Visible = False, 0, If(txtmateryal.EditValue Is Nothing, 0, txtmateryal.EditValue.ToString)),
                      .TALTOPAGR = If(grpEbat.Visible = False, 0, agirlik.EditValue.ToString),
                      .TALONCARKOD = txtOnCarKod.Text.Trim,
                      .TALONCARUNVAN = txtOnCarUnvan.Text.Trim,
                      .TALONCARTIP = txtCarTip.Text,
                      .TALACIKLAMA1 = txtAciklama1.Text.Trim,
                      .TALACIKLAMA2 = txtAciklama2.Text.Trim,
                      .TALACIKLAMA3 = txtAciklama3.Text.Trim,
                      .TALOZKOD1 = txtOzelKod1.Text.Trim,
                      .TALTOPBRMAGR = If(grpEbat.Visible = False, 0, agirlik2.EditValue.ToString),
                      .TALSATONTAR = CDate(txtSatOnTar.EditValue),
                      .TALDEPARTMAN = CStr(lookBirim.EditValue),
                      .TALTAKIPNO = txtTakipNo.Text.Trim,
                      .TALDURUM = If(If(txtmiktar.EditValue Is Nothing, 0, CDec(txtmiktar.EditValue)) = EskiMiktar, 1, 0),
                      .TALESKIID = EskiId
                     })
            ' The first result's id, number and tracking number are written back to the form.
            ' Because txtId becomes nonzero, a second save of the same form takes the change path
            ' and the action check above.
            Kayit = Mng.CreateTalep(hList)
            txtId.Text = Kayit(0).TalId.ToString.Trim
            txtTalepNo.Text = Kayit(0).TalNo.ToString.Trim
            txtTakipNo.Text = Kayit(0).TakipNo.ToString.Trim
            ' The document path is SatinalmaPath concatenated directly with the request number, so
            ' the number must exist before the document control and image folder can be used.
            Dim docpath As String = Islemler.Path.SatinalmaPath & txtTalepNo.Text.Trim
            UserDocument1.Getir(docpath, True)
            XtraTabControl1.SelectedTabPage = tabDokuman

            Try
                ' Images are handled in their own Try, so a failure here is reported through
                ' Msg.Hata but does not undo the save or stop the saved message.
                If txtImages.Images.Count Then
                    Dim UygunResim As Boolean = False
                    ' A first pass decides whether any image differs from the ResimYok
                    ' placeholder, using Equals, while DtResim has rows. Only then is the folder
                    ' created.
                    For i As Integer = 0 To txtImages.Images.Count - 1
                        If DtResim.Rows.Count Then
                            If Not txtImages.Images(i).Equals(My.Resources.ResimYok) Then
                                UygunResim = True
                                Exit For
                            End If
                        End If
                    Next
                    Dim Yol As String = Islemler.Path.SatinalmaPath & txtTalepNo.Text.ToString
                    If UygunResim Then
                        If My.Computer.FileSystem.DirectoryExists(Yol) = False Then My.Computer.FileSystem.CreateDirectory(Yol)
                        For i As Integer = 0 To txtImages.Images.Count - 1
                            If DtResim.Rows.Count Then
                                If Not txtImages.Images(i).Equals(My.Resources.ResimYok) Then
                                    ' The file name comes from column 0 of the DtResim row with
                                    ' the same index, so the images and the table rows must stay
                                    ' in the same order. A file that already exists is never
                                    ' overwritten.
                                    Dim UrunYol As String = Yol & IO.Path.DirectorySeparatorChar & DtResim(i)(0).ToString
                                    If My.Computer.FileSystem.FileExists(UrunYol) = False Then
                                        txtImages.Images(i).Save(UrunYol)
                                    End If
                                End If
                            End If
                        Next
                    End If
                End If
            Catch ex As Exception
                Msg.Hata(ex)
            End Try

            Msg.Mesaj(Msg.Saved, False)
            ' Bekle is cleared only after a successful save.
            Bekle = False

            If e.Item.Name = BarButtonItem2.Name Then YeniSatinAlmaTalep()

            ' Setting DialogResult to OK lets a caller that opened the form modally see that a
            ' save happened.
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            ' Any unexpected error closes the connection and shows the message together with the
            ' stack trace.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Msg.Mesaj(ex.Message & vbNewLine & ex.StackTrace.ToString, True)
        End Try
    End Sub
    ''' <summary>
    ''' Copies every image in txtImages into the slider of a new FrmResim and shows it modally. Any
    ''' exception is caught and nothing is reported.
    ''' </summary>
    Private Sub txtImages_DoubleClick(sender As Object, e As EventArgs) Handles txtImages.DoubleClick
        Try
            Dim frm As New ObredexPreview.FrmResim
            For i As Integer = 0 To txtImages.Images.Count - 1
                frm.imageSlider1.Images.Add(txtImages.Images(i))
            Next
            frm.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reads the stored titles for the Satinalma module through Titles.Islem with the Okuma type,
    ''' using Islemler.Command, and shows Saha1 to Saha3 on the three lblacik labels. Errors are
    ''' reported through Msg.Hata.
    ''' </summary>
    Public Sub BaslikGetir()
        Try
            Dim bsl As New ObredexCommon.Obredex.Data.Eta.Titles(Islemler.Command, Enums.Moduller.Satinalma)
            Dim Bslk = bsl.Islem(Data.Eta.Titles.Type.Okuma)
            lblacik1.Text = Bslk.Saha1
            lblacik2.Text = Bslk.Saha2
            lblacik3.Text = Bslk.Saha3
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
End Class
