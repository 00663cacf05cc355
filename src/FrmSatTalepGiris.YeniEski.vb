' Resets the form's editors to defaults for a new record, or fills them from one SATTALEP row
' looked up by TALID. The loader then reads the unit factors Carpan and Bolen from a stock table
' and the record's pictures from a folder under SatinalmaPath. Both loaders first pass a
' Yetki.Satinalma check and end by setting Bekle to False, which BarButtonItem4 reads to decide
' whether to ask before starting over. Images in txtImages are released through ResimleriTemizle
' before each reload. A change to txtKodTip reshapes the layout and, like a change to txtSekil,
' ends in GetSecim.
Imports DevExpress.XtraPivotGrid
Imports Bunifu.Framework.Lib
Imports System.Data.SqlClient
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraSpreadsheet.Layout
Imports DevExpress.XtraGrid.Views.Base
Imports System.Drawing.Printing

Partial Public Class FrmSatTalepGiris
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Listeler runs before the permission check, so the lists are refreshed even when the user is
    ''' refused. Any exception during the reset is swallowed without a message.
    ''' </summary>
    Sub YeniSatinAlmaTalep()
        Try
            Listeler()
            If Yetki.Satinalma(ObredexCommon.Obredex.Yetki.Satinalma.UretimSatinAlmaTalep, True) = False Then Exit Sub

            ' Old images are disposed before the fields are reset; the placeholder picture is
            ' added back further down so the gallery is never left empty.
            ResimleriTemizle()

            txtId.Text = ""
            txtCarKod.Text = ""
            txtCarUnvan.Text = ""
            txtStkKod.Text = ""
            txtStkCinsi.Text = ""
            txtBirim.Text = ""
            txtBirim2.Text = ""
            txtTakipNo.Text = ""
            Carpan = 0
            Bolen = 0
            txtKaynak.EditValue = ObredexCommon.Obredex.Enums.Moduller.Satinalma
            txtKaynakId.Text = "0"
            ' Going through Nothing makes EditValueChanged fire even if the value was already
            ' Stok, so the Stok layout is reapplied every time.
            txtKodTip.EditValue = Nothing
            txtKodTip.EditValue = CInt(ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi.Stok)
            txtmiktar.EditValue = 0D
            txtMiktar2.EditValue = 0D
            txtBirimFiyat.EditValue = 0D
            txtDovizKodu.EditValue = "TL"
            txtTalepEden.EditValue = ObredexCommon.Islemler.KulKod
            txtBirimAmiri.EditValue = Nothing
            ' The requested date defaults to exactly 24 hours ahead, e.g. 10:00 today becomes
            ' 10:00 tomorrow.
            txtTalepEdilenTarih.EditValue = Now.AddHours(24)
            txtTalepTar.EditValue = Now
            txtSatOnTar.EditValue = Now
            txtDepo.EditValue = Nothing
            txtebat0.EditValue = 0D
            txtebat1.EditValue = 0D
            txtebat2.EditValue = 0D
            txtebat3.EditValue = 0D
            txtmateryal.EditValue = Nothing
            txtSekil.SelectedIndex = -1
            txtOzKutle.EditValue = 0D
            txtOnCarKod.Text = ""
            txtOnCarUnvan.Text = ""
            txtOzelKod1.Text = ""
            txtAciklama1.Text = ""
            txtAciklama2.Text = ""
            txtAciklama3.Text = ""
            ' This placeholder has no matching DtResim row, unlike pictures loaded from disk.
            txtImages.Images.Add(My.Resources.Resources.ResimYok)


            txtAciklama.Text = ""
            txtTalepNo.Text = ""
            DtResim.Rows.Clear()
            txtCarTip.SelectedItem = ""
            ' An empty path is given here, while the loader passes the record's folder.
            UserDocument1.Getir("")

            ' Clearing Bekle means the next BarButtonItem4 click starts a new record without
            ' asking.
            Bekle = False
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads the record whose TALID equals RefNo. If no row matches, the reader is closed and the
    ''' form keeps its current values, including its pictures. Errors are shown through Msg.Hata.
    ''' </summary>
    Sub EskiSatinAlmaTalep(RefNo As Integer)
        Dim Okuyucu As SqlDataReader = Nothing
        Try
            If Yetki.Satinalma(ObredexCommon.Obredex.Yetki.Satinalma.UretimSatinAlmaGuncelleme, True) = False Then Exit Sub

            ' The connection is closed and reopened so it starts Open whatever state it was left
            ' in.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Komut As New SqlCommand
            Komut.Connection = Baglan
            Komut.CommandText = "select TOP 1 * from SATTALEP WITH(NOLOCK) WHERE [TALID]=@TALID"
            Komut.Parameters.AddWithValue("@TALID", RefNo.ToString)
            Okuyucu = Komut.ExecuteReader
            If Okuyucu.Read Then
                ' OnSipTarBekle stays True while the fields are filled and is reset after the last
                ' one; if a conversion throws first, the outer Catch runs and the flag is left
                ' True.
                OnSipTarBekle = True
                txtTalepNo.Text = Okuyucu.Item("TALNO").ToString
                txtTalepTar.EditValue = CDate(Okuyucu.Item("TALTAR").ToString)
                txtSatOnTar.EditValue = CDate(Okuyucu.Item("TALSATONTAR").ToString)
                ' Date columns have no empty-value guard, so a NULL date reaches CDate and ends in
                ' the outer Catch.
                txtTalepEdilenTarih.EditValue = CDate(Okuyucu.Item("TALTALEPTAR"))
                ' DepartmanBekle is raised only around the txtTalepEden assignment.
                DepartmanBekle = True
                txtTalepEden.EditValue = Okuyucu.Item("TALTALEPEDEN").ToString.Trim
                DepartmanBekle = False
                txtBirimAmiri.EditValue = Okuyucu.Item("TALBIRIMAMIRI").ToString.Trim
                txtKaynak.EditValue = CInt(Okuyucu.Item("TALKAYNAK").ToString)
                txtKaynakId.Text = CInt(Okuyucu.Item("TALKAYNAKID").ToString)
                lookBirim.EditValue = Okuyucu.Item("TALDEPARTMAN").ToString
                txtKodTip.EditValue = CInt(Okuyucu.Item("TALKODTIP").ToString.Trim)
                txtStkKod.Text = Okuyucu.Item("TALSTKKOD").ToString
                txtStkCinsi.Text = Okuyucu.Item("TALSTKCINS").ToString
                txtBirim.Text = Okuyucu.Item("TALSTKBRM").ToString
                txtBirim2.Text = Okuyucu.Item("TALSTKBRM2").ToString
                ' A NULL column gives an empty string from ToString, which maps to 0; otherwise
                ' the text goes through CDec, e.g. "12.5" gives 12.5 under a culture with a dot
                ' decimal separator.
                txtmiktar.EditValue = If(Okuyucu.Item("TALMIKTAR").ToString = "", 0, CDec(Okuyucu.Item("TALMIKTAR").ToString))
                txtMiktar2.EditValue = If(Okuyucu.Item("TALMIKTAR2").ToString = "", 0, CDec(Okuyucu.Item("TALMIKTAR2").ToString))
                txtBirimFiyat.EditValue = If(Okuyucu.Item("TALFIYAT").ToString = "", 0, CDec(Okuyucu.Item("TALFIYAT").ToString))
                txtDovizKodu.SelectedItem = Okuyucu.Item("TALDOVTUR").ToString
                txtDepo.EditValue = Okuyucu.Item("TALDEPO").ToString
                txtCarKod.Text = Okuyucu.Item("TALCARKOD").ToString
                txtCarUnvan.Text = Okuyucu.Item("TALCARUNVAN").ToString
                txtCarTip.SelectedItem = Okuyucu.Item("TALONCARTIP").ToString
                txtOnCarKod.Text = Okuyucu.Item("TALONCARKOD").ToString
                txtOnCarUnvan.Text = Okuyucu.Item("TALONCARUNVAN").ToString
                txtAciklama.Text = Okuyucu.Item("TALACIKLAMA").ToString.Trim
                txtAciklama1.Text = Okuyucu.Item("TALACIKLAMA1").ToString.Trim
                txtAciklama2.Text = Okuyucu.Item("TALACIKLAMA2").ToString.Trim
                txtAciklama3.Text = Okuyucu.Item("TALACIKLAMA3").ToString.Trim
                txtTakipNo.Text = Okuyucu.Item("TALTAKIPNO").ToString.Trim
                txtOzelKod1.Text = Okuyucu.Item("TALOZKOD1").ToString.Trim
                txtSekil.EditValue = Okuyucu.Item("TALMLZSEKLI").ToString.Trim
                txtmateryal.EditValue = If(Okuyucu.Item("TALMLZMATERYAL").ToString = "", 0, CInt(Okuyucu.Item("TALMLZMATERYAL").ToString))
                txtOzKutle.EditValue = If(Okuyucu.Item("TALMLZOZKUTLE").ToString = "", 0, CDec(Okuyucu.Item("TALMLZOZKUTLE").ToString))
                txtebat0.EditValue = If(Okuyucu.Item("TALEBT0").ToString = "", 0, CDec(Okuyucu.Item("TALEBT0").ToString))
                txtebat1.EditValue = If(Okuyucu.Item("TALEBT1").ToString = "", 0, CDec(Okuyucu.Item("TALEBT1").ToString))
                txtebat2.EditValue = If(Okuyucu.Item("TALEBT2").ToString = "", 0, CDec(Okuyucu.Item("TALEBT2").ToString))
                txtebat3.EditValue = If(Okuyucu.Item("TALEBT3").ToString = "", 0, CDec(Okuyucu.Item("TALEBT3").ToString))
                agirlik.EditValue = If(Okuyucu.Item("TALTOPAGR").ToString = "", 0, CDec(Okuyucu.Item("TALTOPAGR").ToString))
                agirlik2.EditValue = If(Okuyucu.Item("TALTOPBRMAGR").ToString = "", 0, CDec(Okuyucu.Item("TALTOPBRMAGR").ToString))
                OnSipTarBekle = False
                ' The reader must be closed before Komut runs another query on the same
                ' connection, since SqlClient allows one open reader per connection unless
                ' multiple active result sets are enabled.
                Okuyucu.Close()

                ' Unit factors come from TBLSTSABIT (PAY_1, PAYDA_1) under the Uretim application
                ' and from STKKART (STKBRM2CAR, STKBRM2BOL) otherwise; Hizmet codes skip the
                ' lookup in both cases.
                If ObredexCommon.Islemler.Uygulama = ObredexCommon.Obredex.Enums.Uygulama.Uretim Then
                    If txtKodTip.EditValue <> ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi.Hizmet Then
                        Komut.Parameters.Clear()
                        Komut.CommandText = "select TOP 1 * from TBLSTSABIT WITH(NOLOCK) WHERE STOK_KODU=@STKKOD"
                        Komut.Parameters.AddWithValue("@STKKOD", txtStkKod.Text.Trim)
                        Okuyucu = Komut.ExecuteReader
                        If Okuyucu.Read Then
                            Carpan = CDec(Okuyucu.Item("PAY_1").ToString)
                            Bolen = CDec(Okuyucu.Item("PAYDA_1").ToString)
                            Okuyucu.Close()
                        Else
                            Okuyucu.Close()
                            ' When no stock row is found, both factors are reset instead of
                            ' keeping the previous record's values.
                            Carpan = Nothing
                            Bolen = Nothing
                        End If
                    Else
                        Carpan = Nothing
                        Bolen = Nothing
                    End If
                Else
                    If txtKodTip.EditValue <> ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi.Hizmet Then
                        Komut.Parameters.Clear()
                        Komut.CommandText = "select TOP 1 * from STKKART WITH(NOLOCK) WHERE STKKOD=@STKKOD"
                        Komut.Parameters.AddWithValue("@STKKOD", txtStkKod.Text.Trim)
                        Okuyucu = Komut.ExecuteReader
                        If Okuyucu.Read Then
                            Carpan = CDec(Okuyucu.Item("STKBRM2CAR").ToString)
                            Bolen = CDec(Okuyucu.Item("STKBRM2BOL").ToString)
                            Okuyucu.Close()
                        Else
                            Okuyucu.Close()
                            Carpan = Nothing
                            Bolen = Nothing
                        End If
                    Else
                        Carpan = Nothing
                        Bolen = Nothing
                    End If
                End If


                txtId.Text = RefNo.ToString.Trim
                ResimleriTemizle()
                DtResim.Rows.Clear()
                ' Pictures are read from SatinalmaPath & TalepNo & the separator. A missing folder throws,
                ' and this inner Try swallows it so the rest of the load goes on.
                Try
                    Dim ResimPath As String = ObredexCommon.Islemler.Path.SatinalmaPath & txtTalepNo.Text.Trim & IO.Path.DirectorySeparatorChar
                    Dim Dosyalar As String() = System.IO.Directory.GetFiles(ResimPath)
                    For Each resim As String In Dosyalar
                        Dim fInfo As New IO.FileInfo(resim)
                        ' Only files whose extension passes ResimFormatKontrol are shown. Each
                        ' accepted file adds one image and one DtResim row in the same pass, so
                        ' index i in both lists refers to the same file.
                        If ObredexCommon.Obredex.Satinalma.ISatinAlma.ResimFormatKontrol(fInfo.Extension) Then
                            ' Image.FromFile keeps the file open until the image is disposed,
                            ' which is why ResimleriTemizle disposes each image before clearing.
                            txtImages.Images.Add(Image.FromFile(resim))
                            DtResim.Rows.Add(fInfo.Name.ToString, fInfo.Extension.ToString)
                        End If
                    Next
                Catch ex As Exception

                End Try
                ' The placeholder is shown only when no picture was read, e.g. for an empty or
                ' missing folder.
                If txtImages.Images.Count = 0 Then txtImages.Images.Add(My.Resources.Resources.ResimYok)
                Bekle = False
                ' This path has no trailing separator, unlike the picture path above.
                UserDocument1.Getir(ObredexCommon.Islemler.Path.SatinalmaPath & txtTalepNo.Text.Trim)
            Else
                Okuyucu.Close()
            End If
        Catch ex As Exception
            ' Okuyucu is still Nothing if the failure came before ExecuteReader, such as a
            ' connection that would not open.
            If Okuyucu IsNot Nothing Then Okuyucu.Close()
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Dispose must come before Clear, because Clear only drops the references and the images would
    ''' otherwise keep their resources, including open files.
    ''' </summary>
    Private Sub ResimleriTemizle()
        For i = 0 To txtImages.Images.Count - 1
            txtImages.Images(i).Dispose()
        Next
        txtImages.Images.Clear()
    End Sub

    ''' <summary>
    ''' When Bekle is True the user is asked first, and only an OK answer goes on; any other answer
    ''' leaves the form as it is.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Try
            If Bekle = True Then
                If Msg.Sor(Msg.AskNew, True) = Windows.Forms.DialogResult.OK Then

                Else
                    Exit Sub
                End If
            End If
            YeniSatinAlmaTalep()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Every shape change reruns GetSecim, including the reset to index -1 in YeniSatinAlmaTalep.
    ''' </summary>
    Private Sub txtSekil_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtSekil.SelectedIndexChanged
        Try
            GetSecim()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Bound to EditValueChanged despite its name. A Nothing value is replaced by Stok, which
    ''' re-enters this handler before the outer call goes on, so the Stok layout and GetSecim then
    ''' run twice.
    ''' </summary>
    Private Sub txtKodTip_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtKodTip.EditValueChanged
        Try
            If txtKodTip.EditValue Is Nothing Then txtKodTip.EditValue = ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi.Stok
            Select Case txtKodTip.EditValue
                Case ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi.Stok
                    ' Stok keeps the material and size groups visible, with the tab 511 high and
                    ' the image box 434. Sarflar and Hizmet hide those groups and grow both by
                    ' about 140, to 652 and 573.
                    XtraTabControl1.Size = New System.Drawing.Size(808, 511)
                    txtImages.Size = New System.Drawing.Size(808, 434)
                    grpMlz.Visible = True
                    grpEbat.Visible = True
                    LabelControl1.Text = "Hammadde Kodu"
                    LabelControl2.Text = "Hammadde Cinsi"
                    ' txtSatOnTar can be edited only for Sarflar and Hizmet.
                    txtSatOnTar.Enabled = False
                Case ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi.Sarflar
                    XtraTabControl1.Size = New System.Drawing.Size(808, 652)
                    txtImages.Size = New System.Drawing.Size(808, 573)
                    grpMlz.Visible = False
                    grpEbat.Visible = False
                    LabelControl1.Text = "Sarf Kodu"
                    LabelControl2.Text = "Sarf Cinsi"
                    txtSatOnTar.Enabled = True
                Case ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi.Hizmet
                    XtraTabControl1.Size = New System.Drawing.Size(808, 652)
                    txtImages.Size = New System.Drawing.Size(808, 573)
                    grpMlz.Visible = False
                    grpEbat.Visible = False
                    LabelControl1.Text = "Hizmet Kodu"
                    LabelControl2.Text = "Hizmet Cinsi"
                    txtSatOnTar.Enabled = True
            End Select
            ' A value matching no case leaves the layout unchanged, but GetSecim still runs.
            GetSecim()
        Catch ex As Exception

        End Try
    End Sub

End Class
