' Event handlers for a ribbon form that lists purchase requests in BandedGridView1 and
' supplier-group offer rows in GridView1. When focus moves in the request grid, the focus handler
' loads that request's photos from a folder named after its number and its activity rows into
' GridControl3. It also turns the request's buttons on or off, and the other handlers then read
' the focused row. The shared Islemler.Command is reused for the activity query, and its
' parameters are cleared before and after use so no stale @TALID stays behind. Most other handlers
' open a list, card or print form for the focused row and report any exception through Msg.Hata; a
' few ignore exceptions.
#Region "Imports"
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports ObredexCariForms
Imports ObredexCommon
Imports ObredexCommon.Obredex.Data
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Enums
Imports ObredexCommon.Obredex.Satinalma
Imports ObredexCommon.Obredex.Yetki
Imports ObredexOrderForms
Imports ObredexPreview
Imports FrmEpostaGonder = ObredexForms.FrmEpostaGonder
Imports FrmExport = ObredexForms.FrmExport
Imports FrmHizmetKarti = ObredexForms.FrmHizmetKarti
Imports FrmListDizaynTip = ObredexForms.FrmListDizaynTip
Imports FrmListOzkod = ObredexForms.FrmListOzkod
Imports FrmMalzemeIstegi = ObredexStokForms.FrmMalzemeIstegi
Imports FrmStkKart = ObredexStokForms.FrmStkKart
#End Region

Partial Public Class FrmSatTeklifTop
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Form Events"

    ''' <summary>
    ''' Refreshes the photos, the activity history and the button states for the focused request.
    ''' Any exception outside the photo block is shown, and everything tied to the request is cleared.
    ''' </summary>
    Private Sub BandedGridView1_FocusedRowObjectChanged(sender As Object,
                                                        e As FocusedRowObjectChangedEventArgs) _
        Handles BandedGridView1.FocusedRowObjectChanged


        Try
            Dim ResimSay As Integer
            ' A negative handle means no data row is focused, so the Else branch resets the photo
            ' slider, the activity grid and every request button.
            If (BandedGridView1.FocusedRowHandle < 0) = False Then
                ' A DBNull cell turns into an empty string through ToString, so TalepNo can be
                ' empty and the folder path then ends right after SatinalmaPath.
                Dim TalepNo As String = BandedGridView1.GetFocusedRowCellValue("TALNO").ToString.Trim()
                ' TALKODTIP must hold the enum's numeric value as text. Any other text makes the
                ' conversion throw, and the outer Catch shows the error and disables the
                ' request's buttons.
                Dim KodTipi As SatinalmaKodTipi = CType(BandedGridView1.GetFocusedRowCellValue("TALKODTIP").ToString.Trim, SatinalmaKodTipi)
                ' The folder is SatinalmaPath plus the trimmed request number plus a separator;
                ' for example, TALNO " 15 " gives SatinalmaPath & "15" & "\" on Windows.
                Dim directoryPath As String = Islemler.Path.SatinalmaPath & TalepNo & IO.Path.DirectorySeparatorChar
                ' The inner Try keeps photo errors local: a missing folder makes GetFiles throw,
                ' and the slider is only emptied, while buttons and activities still load.
                Try

                    ' Belirtilen dizini tarama ve dosya yollarını bir diziye al
                    Dim filePaths As String() = IO.Directory.GetFiles(directoryPath)

                    ' The old images are disposed and removed only after GetFiles has succeeded,
                    ' so the new request's files are never mixed with the previous request's
                    ' images.
                    ResimleriTemizle()
                    ' Dizideki her dosya yolunu bir FileInfo nesnesine dönüştürerek kullanabilirsiniz
                    For Each filePath As String In filePaths
                        Dim dosya = New IO.FileInfo(filePath)
                        ' Only the extension decides whether a file is loaded; FileInfo.Extension
                        ' includes the leading dot, for example ".jpg".
                        If ObredexCommon.Obredex.Satinalma.ISatinAlma.ResimFormatKontrol(dosya.Extension) = True Then
                            ' Image.FromFile keeps the file open until the Image is disposed,
                            ' which is why ResimleriTemizle disposes each image before clearing.
                            imageSlider1.Images.Add(Image.FromFile(filePath))
                            ResimSay = ResimSay + 1
                        End If
                    Next
                    If ResimSay = 0 Then
                        imageSlider1.Images.Clear()
                    End If
                Catch ex As Exception
                    ResimleriTemizle()
                End Try

                ' Hizmet-type requests turn off btnUrunHar, which opens a stock detail form for
                ' TALSTKKOD; every other type turns it on.
                Select Case KodTipi
                    Case SatinalmaKodTipi.Hizmet
                        btnUrunHar.Enabled = False
                    Case Else
                        btnUrunHar.Enabled = True
                End Select

                ' The command is shared, so parameters left by an earlier caller are removed
                ' before the query text and @TALID are set.
                Islemler.Command.Parameters.Clear()
                Islemler.Command.CommandText =
                    "select * FROM SATAKT WITH(NOLOCK) WHERE " +
                    "@TALID=SATAKTREFNO ORDER BY SATAKTTAR ASC"
                ' TALID is passed as trimmed text and matched against SATAKTREFNO; rows come back
                ' oldest first by SATAKTTAR.
                Islemler.Command.Parameters.AddWithValue("@TALID", BandedGridView1.GetFocusedRowCellValue("TALID").ToString.Trim)
                GridControl3.DataSource = DataFill.Datatable(Islemler.Command)
                ' Clearing again afterwards leaves the shared command without @TALID for the next
                ' caller.
                Islemler.Command.Parameters.Clear()

                btnSeciliTalepBilgi.Enabled = True
                btnKartBilgileri.Enabled = True
                btnTalep.Enabled = True
                Dim CarKod As String = BandedGridView1.GetFocusedRowCellValue("TALCARKOD").ToString.Trim
                ' An empty or DBNull TALCARKOD turns off btnCarKart, so btnCarKart_ItemClick only
                ' runs for requests that carry an account code.
                If CarKod <> "" Then
                    btnCarKart.Enabled = True
                Else
                    btnCarKart.Enabled = False
                End If
            Else
                btnSeciliTalepBilgi.Enabled = False
                ResimleriTemizle()
                GridControl3.DataSource = ""
                btnKartBilgileri.Enabled = False
                btnTalep.Enabled = False
                btnCarKart.Enabled = False
                btnUrunHar.Enabled = False
            End If
        Catch Ex As Exception
            ' A failure after AddWithValue would otherwise leave @TALID on the shared command, so
            ' it is cleared here before the request's controls are reset.
            Islemler.Command.Parameters.Clear()
            btnSeciliTalepBilgi.Enabled = False
            ResimleriTemizle()
            GridControl3.DataSource = ""
            btnKartBilgileri.Enabled = False
            btnTalep.Enabled = False
            btnCarKart.Enabled = False
            btnUrunHar.Enabled = False
            Msg.Hata(Ex)
        End Try


    End Sub


    ''' <summary>
    ''' Disposes every image before emptying the slider so the file handles taken by Image.FromFile
    ''' are released; on an empty slider the loop does not run.
    ''' </summary>
    Private Sub ResimleriTemizle()
        For i = 0 To imageSlider1.Images.Count - 1
            imageSlider1.Images(i).Dispose()
        Next
        imageSlider1.Images.Clear()
    End Sub

    ''' <summary>
    ''' There is no focus check here; the handler relies on the focus handler turning btnTalep off
    ''' when no row is focused, and a TALID that is not an integer ends in Msg.Hata.
    ''' </summary>
    Private Sub btnTalep_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnTalep.ItemClick
        Try
            Dim Form As New FrmSatTalepGiris
            Dim TalepId As Integer = CType(BandedGridView1.GetFocusedRowCellValue("TALID").ToString.Trim, Integer)
            Form.EskiSatinAlmaTalep(TalepId)
            Form.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub


    ''' <summary>
    ''' All three special-code editors share this handler, and the editor that raised the event
    ''' picks the list index passed to FrmListOzkod.
    ''' </summary>
    Private Sub txtOzkod1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtOzkod1.ButtonClick,
                                                                                             txtOzkod2.ButtonClick,
                                                                                             txtOzkod3.ButtonClick
        Try
            Dim Modul As Integer = 106
            Dim Index As Integer

            ' sender is typed as Object, so .name is resolved late; a sender that matches none of
            ' the three names leaves Index at 0.
            Select Case sender.name
                Case txtOzkod1.Name : Index = 6
                Case txtOzkod2.Name : Index = 7
                Case txtOzkod3.Name : Index = 8
            End Select

            Dim list As New FrmListOzkod(Index, Modul)

            If list.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Only the first selected entry is used, and its trimmed OzKod is written into the
                ' editor that was clicked.
                TryCast(sender, ButtonEdit).Text = list.Result(0).OzKod.Trim()
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the card that matches the request's code type, but only if Config(0) enables that
    ''' module; otherwise nothing happens and no message is shown.
    ''' </summary>
    Private Sub btnKartBilgileri_ItemClick(sender As Object, e As ItemClickEventArgs) _
        Handles btnKartBilgileri.ItemClick
        Try
            Dim KodTipi As SatinalmaKodTipi = CType(BandedGridView1.GetFocusedRowCellValue("TALKODTIP").ToString.Trim,
                                                     SatinalmaKodTipi)
            Dim StkKod As String = BandedGridView1.GetFocusedRowCellValue("TALSTKKOD").ToString.Trim

            Select Case KodTipi
                Case SatinalmaKodTipi.Hizmet
                    If Islemler.Config(0).MdlHizmet = True Then
                        Dim Form As New FrmHizmetKarti
                        Form.eski_hizmet(StkKod)
                        Form.Show()
                    End If
                ' Malzeme and Urun both open the stock card under the MdlUrun flag; a code type
                ' outside the three cases does nothing.
                Case SatinalmaKodTipi.Malzeme
                    If Islemler.Config(0).MdlUrun = True Then
                        Dim Form As New FrmStkKart
                        Form.Eski_stok(StkKod)
                        Form.Show()
                    End If
                Case SatinalmaKodTipi.Urun
                    If Islemler.Config(0).MdlUrun = True Then
                        Dim Form As New FrmStkKart
                        Form.Eski_stok(StkKod)
                        Form.Show()
                    End If
            End Select

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txtTedGrup_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtTedGrup.ButtonClick
        Try
            ' Button 1 opens the supplier-group picker and button 2 opens an empty group form; any
            ' other button index is ignored.
            If e.Button.Index = 1 Then '################## Tedarik Grubu Dıştan Seçim
                TedarikciGrupList()
            ElseIf e.Button.Index = 2 Then '################## Tedarik Grubu Dıştan Yeni
                Dim Form As New FrmTedarikciGrubu
                Form.Yeni()
                Form.Show()
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' TALCARKOD is read from the focused request and opened as a regular account (PotType.Cari) in
    ''' a non-modal card.
    ''' </summary>
    Private Sub btnCarKart_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCarKart.ItemClick
        Try
            Dim CariKod As String = BandedGridView1.GetFocusedRowCellValue("TALCARKOD").ToString.Trim
            Dim List As New FrmCariKart(Moduller.TedarikTalebi, FrmCariKart.PotType.Cari)
            List.Eski_carkart(CariKod)
            List.Show()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The fit, column chooser and export buttons here act on the supplier grid GridView1, while
    ''' btnOtomatikGenislik and btnSutunSecimi act on the request grid.
    ''' </summary>
    Private Sub BarButtonItem25_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem25.ItemClick
        Try
            GridView1.BestFitColumns()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub


    Private Sub BarButtonItem26_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem26.ItemClick
        Try
            GridView1.ColumnsCustomization()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BarButtonItem24_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem24.ItemClick
        Try
            Dim List As New FrmExport(GridView1, "Satınalma Tedarikçi Listesi")
            List.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BarButtonItem23_ItemClick(sender As Object, e As ItemClickEventArgs) _
        Handles btnYeniTedarikciGrubu.ItemClick
        Try
            Dim Form As New FrmTedarikciGrubu
            Form.Yeni()
            Form.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As ItemClickEventArgs) _
        Handles btnSeciliTalepBilgi.ItemClick

        Try
            If (BandedGridView1.FocusedRowHandle < 0) = False Then
                Dim Form As New FrmSatTalepGiris
                Dim TalepId As Integer = CType(BandedGridView1.GetFocusedRowCellValue("TALID").ToString.Trim, Integer)
                Form.EskiSatinAlmaTalep(TalepId)
                Form.ShowDialog()
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Leaves silently when Yetki.Satinalma returns False for the offer-design permission.
    ''' </summary>
    Private Sub BarButtonItem6_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnYazdir.ItemClick
        Try
            If Yetki.Satinalma(Satinalma.DizaynTeklif, True) = True Then
            Else
                Exit Sub
            End If

            ' The focused supplier row's TEDGRPTEKID and the trimmed txtRefNo are handed to the
            ' design list for the offer module.
            Dim TeklifId As String = CType(GridView1.GetFocusedRowCellValue("TEDGRPTEKID").ToString(), String)
            Dim Form As New FrmListDizaynTip(Design.Moduller.SatinalmaTeklif, TeklifId, txtRefNo.Text.Trim(), "")
            Form.ShowDialog()

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' btnTedarikciEkle stays off while no supplier group is selected in txtTedGrup.
    ''' </summary>
    Private Sub txtTedGrup_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles txtTedGrup.SelectedIndexChanged
        Try
            Bekle = True
            If txtTedGrup.EditValue Is Nothing Then
                btnTedarikciEkle.Enabled = False
            Else
                btnTedarikciEkle.Enabled = True
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a new candidate card (PotType.Aday) when the account module is enabled; any exception
    ''' is ignored without a message.
    ''' </summary>
    Private Sub btnYeniTedarikciAdayi_ItemClick(sender As Object, e As ItemClickEventArgs) _
        Handles btnYeniTedarikciAdayi.ItemClick
        Try
            If Islemler.Config(0).MdlCari Then
                Dim Form As New FrmCariKart(Moduller.SatinAlmaTedarikciAdayi, FrmCariKart.PotType.Aday)
                Form.Yeni_carkart()
                Form.ShowDialog()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the candidate button, but it creates a regular account card under the
    ''' TedarikTalebi module and reports errors.
    ''' </summary>
    Private Sub btnRibYeniTedarik_ItemClick(sender As Object, e As ItemClickEventArgs) _
        Handles btnRibYeniTedarik.ItemClick
        Try
            If Islemler.Config(0).MdlCari = True Then
                Dim Form As New FrmCariKart(Moduller.TedarikTalebi, FrmCariKart.PotType.Cari)
                Form.Yeni_carkart()
                Form.ShowDialog()
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub secCarKod_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles secCarKod.ButtonClick
        Try
            If Islemler.Config(0).MdlCari = True Then
                ' TEDGRPTIP picks the list: "Aday" opens the candidate list, "Cari" or empty opens
                ' the account list, and any other value does nothing.
                Dim CariTipi As String = GridView1.GetFocusedRowCellValue("TEDGRPTIP").ToString.Trim
                Dim CariKod As String = GridView1.GetFocusedRowCellValue("TEDGRPKOD").ToString.Trim

                If CariTipi = "Aday" Then
                    Dim List As New FrmListPotKart(FrmListPotKart.PotType.Aday, True)
                    ' The search box is pre-filled with the row's current code, and only the first
                    ' result on OK is passed to CariGetir along with the matching CarType.
                    List.txtAra.Text = CariKod
                    If List.ShowDialog() = DialogResult.OK Then
                        CariGetir(CarType.Aday, List.Result(0).SatKod)
                    End If
                ElseIf CariTipi = "Cari" Or CariTipi = "" Then
                    Dim List = New FrmListCarKart(True)
                    List.txtAra.Text = CariKod
                    If List.ShowDialog() = DialogResult.OK Then
                        CariGetir(CarType.Cari, List.Result(0).CarKod)
                    End If
                End If
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub secYazdir_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles secYazdir.ButtonClick
        Try
            Dim TeklifId = GridView1.GetFocusedRowCellValue("TEDGRPTEKID").ToString.Trim()
            ' Rows without an offer id are skipped, so neither printing nor opening an offer is
            ' tried.
            If TeklifId = "" Then
                Exit Sub
            End If
            ' Button 0 opens the print design list; any other button opens the saved offer
            ' non-modally, which needs TEDGRPTEKID to parse as an integer.
            If e.Button.Index = 0 Then
                Dim form As New FrmListDizaynTip(Design.Moduller.SatinalmaTeklif, GridView1.GetFocusedRowCellValue("TEDGRPTEKID").ToString(), txtRefNo.Text.Trim(), "")
                form.ShowDialog()
            Else
                Dim Form As New FrmSatTeklif()
                Form.Eski(CType(GridView1.GetFocusedRowCellValue("TEDGRPTEKID").ToString(), Integer))
                Form.Show()
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Tells CariGetir whether the picked code came from the candidate list or the account list.
    ''' </summary>
    Public Enum CarType
        Aday
        Cari
    End Enum

    Private Sub imageSlider1_DoubleClick(sender As Object, e As EventArgs) Handles imageSlider1.DoubleClick
        Try
            ' With no images there is nothing to show, so the viewer form is not created.
            If imageSlider1.Images.Count = 0 Then Exit Sub

            Dim Form As New FrmResim
            ' The slider's Image objects are added to the viewer one by one; exceptions here are
            ' ignored without a message.
            For i = 0 To imageSlider1.Images.Count - 1
                Form.imageSlider1.Images.Add(imageSlider1.Images(i))
            Next
            Form.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem22_ItemClick(sender As Object, e As ItemClickEventArgs) _
        Handles btnSutunSecimi.ItemClick
        Try
            BandedGridView1.ColumnsCustomization()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem27_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOtomatikGenislik.ItemClick
        Try
            BandedGridView1.BestFitColumns()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens stock history for TALSTKKOD; the focus handler turns this button off for Hizmet
    ''' requests and when no row is focused.
    ''' </summary>
    Private Sub BarButtonItem28_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUrunHar.ItemClick
        Try
            Dim StkKod As String = BandedGridView1.GetFocusedRowCellValue("TALSTKKOD").ToString.Trim
            Dim Form As New ObredexStokForms.FrmDetayStk(StkKod)
            Form.ShowDialog()

        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub

    Private Sub txtRefNo_TextChanged(sender As Object, e As EventArgs) Handles txtRefNo.TextChanged
        Try
            ' An empty or "0" reference number turns off printing, e-mail and activity; any other
            ' text turns all three on.
            If txtRefNo.Text.Trim = "" Or txtRefNo.Text.Trim() = "0" Then
                btnYazdir.Enabled = False
                btnEpostaGonder.Enabled = False
                btnAktivite.Enabled = False
            Else
                btnYazdir.Enabled = True
                btnEpostaGonder.Enabled = True
                btnAktivite.Enabled = True
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDisaVer.ItemClick
        Try
            ' Exports the request grid, using the group box caption as the export title.
            Dim Form As New FrmExport(BandedGridView1, GroupControl1.Text)
            Form.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Pairs a grid row handle with a reference number, both as integers.
    ''' </summary>
    Public Class TeklifIdList
        Public Property Handle() As Integer
        Public Property RefNo() As Integer
    End Class

    ''' <summary>
    ''' Values start at 1: OdemeGun 1, OdemeSekli 2, TeslimatSekli 3.
    ''' </summary>
    Public Enum CariMuhasebeBilgi
        OdemeGun = 1
        OdemeSekli = 2
        TeslimatSekli = 3
    End Enum

End Class
