' Lets a user enter, check and save many purchase-request rows at once in the GridViewSatTalepTop
' grid of UserTopluTalep1. The grid is bound to Dt, which callers fill either with new rows built
' from TalepModel objects (YeniTalep) or with existing SATTALEP records by TALID (Eski). List
' dialogs write picked codes into the focused row. Saving first validates every row against the
' database, and only then creates each request through ManegeSatinalma.CreateTalep and writes the
' returned id, number and tracking number back into the grid. The database methods share the
' Baglan connection, closing and reopening it on entry.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports ObredexResources.My.Resources
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Satinalma
Imports DevExpress.XtraGrid.Views.Grid
Imports ObredexCommon.Obredex.Enums
Imports ObredexCommon.Obredex.Data.Eta

Public Class FrmSatTalepGirisTop
    ''' <summary>
    ''' Receives caught exceptions through Hata and user messages through Mesaj; its Sor dialogs
    ''' return a DialogResult, and only OK lets a confirm step go ahead.
    ''' </summary>
    Dim Msg As New ObredexCommon.Obredex.Editors.Messages
    ''' <summary>
    ''' Backing table bound to the grid. It takes SATTALEP's column structure by being filled from a
    ''' query that returns no rows. YeniTalep clears its rows before adding new ones, while Eski
    ''' adds loaded records to whatever is already there.
    ''' </summary>
    Dim Dt As New DataTable
    ''' <summary>
    ''' Read only by the new-entry button: while True, the user must confirm before
    ''' UserTopluTalep1.Yeni runs. YeniTalep, Eski and a completed save set it back to False.
    ''' </summary>
    Dim Bekle As Boolean = False
    ''' <summary>
    ''' Raised to True just before the code writes cells of the focused or saved row itself, and
    ''' lowered right after, so it is True only during those code-driven writes.
    ''' </summary>
    Dim YanBekle As Boolean = False
    ''' <summary>
    ''' One connection shared by every database method here. Each method closes it if it is still
    ''' open and then reopens it, because calling Open on an already open connection would throw.
    ''' </summary>
    Dim Baglan As New SqlClient.SqlConnection(ObredexCommon.Islemler.Command.Connection.ConnectionString)
    Dim Con As New ObredexCommon.Obredex.Convert
    ''' <summary>
    ''' Permission checks for the current user's authority code; a False result from Stok or
    ''' Satinalma makes the calling handler stop before doing anything.
    ''' </summary>
    Dim Yetki As New ObredexCommon.Obredex.Yetki.Controls(ObredexCommon.Islemler.KulInfo.KULYETKIKOD, ObredexCommon.Islemler.Command)
    ''' <summary>
    ''' MinMiktar, MaxMiktar and TedarikGun hold the STKREZERV values that StokAlisGetir last read
    ''' for a stock code. They are zeroed when no reserve row exists or the focused row is a
    ''' service.
    ''' </summary>
    Dim MinMiktar As Decimal = 0
    Dim MaxMiktar As Decimal = 0
    Dim TedarikGun As Decimal = 0

    ''' <summary>
    ''' Restores this user's saved grid and splitter layouts, keyed by the form name. It then
    ''' applies the grid edit settings, hides the TALTAR column and sets the description column
    ''' captions. Any failure here is swallowed, so the form still opens with default settings.
    ''' </summary>
    Private Sub FrmSatTalepGirisTop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try

            ' Layout is created per user code, so each user gets back their own column and
            ' splitter arrangement for this form.
            Dim Layout As New ObredexCommon.Obredex.Editors.SaveRestore(ObredexCommon.Islemler.LayoutPath, ObredexCommon.Islemler.KulKod)
            Layout.EventObject(UserTopluTalep1.GridViewSatTalepTop, Me.Name)
            Dim gr As New ObredexCommon.Obredex.Views.Grid(UserTopluTalep1.GridViewSatTalepTop)
            gr.EditSettings()
            gr.Indicator(50)
            Layout.EventObject(UserTopluTalep1.SplitContainerControl1, Me.Name)
            Layout.EventObject(UserTopluTalep1.SplitContainerControl2, Me.Name)
            Dim grv As New ObredexCommon.Obredex.Views.Grid(UserTopluTalep1.GridViewSatTalepTop)
            grv.VeriListeAyar(50)

            ' Hiding the column alone would let the user show it again from the customization
            ' form; clearing ShowInCustomizationForm removes that route as well.
            UserTopluTalep1.colTALTAR.Visible = False
            UserTopluTalep1.colTALTAR.OptionsColumn.ShowInCustomizationForm = False
            BaslikGetir()

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Ozellikler runs right after InitializeComponent, so the user control is configured before
    ''' Load restores saved layouts over it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        UserTopluTalep1.Ozellikler()
    End Sub

    ''' <summary>
    ''' Asks Titles for the SATTALEP module's Munferit titles and copies Saha1, Saha2 and Saha3 into
    ''' the captions of the three extra description columns. These are the same TALACIKLAMA1 to
    ''' TALACIKLAMA3 cells that the save copies into each request.
    ''' </summary>
    Sub BaslikGetir()
        Try

            Dim Title As New ObredexCommon.Obredex.Data.Eta.Titles(ObredexCommon.Islemler.Command, ObredexCommon.Obredex.Enums.Moduller.SATTALEP)


            Dim Res As ObredexCommon.Obredex.Data.Eta.Titles.IResult = Title.Islem(ObredexCommon.Obredex.Data.Eta.Titles.Type.Munferit)
            UserTopluTalep1.colTALACIKLAMA1.Caption = Res.Saha1
            UserTopluTalep1.colTALACIKLAMA2.Caption = Res.Saha2
            UserTopluTalep1.colTALACIKLAMA3.Caption = Res.Saha3

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up a supplier code and writes its code and name into TALCARKOD and TALCARUNVAN of the
    ''' focused row. Under the Uygulama.NETSIS setting it reads TBLCASABIT through dbo.TRK;
    ''' otherwise it reads CARKART. An unknown code opens the matching list dialog, and the picked
    ''' code re-enters CariGetir, which reopens Baglan and looks again. Cancelling the dialog leaves
    ''' the row unchanged.
    ''' </summary>
    Sub CariGetir(Kod As String)
        Try
            ' Closing first keeps Open from throwing when an earlier call left Baglan open.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Komut As New SqlClient.SqlCommand
            Komut.Connection = Baglan

            If ObredexCommon.Islemler.Uygulama = ObredexCommon.Obredex.Enums.Uygulama.NETSIS Then
                Komut.CommandText = "select TOP 1 dbo.TRK(CARI_KOD) AS CARI_KOD,dbo.TRK(CARI_ISIM) AS CARI_ISIM from TBLCASABIT WHERE CARI_KOD=@Kod"
                Komut.Parameters.AddWithValue("@Kod", Kod)
                Dim oku As SqlClient.SqlDataReader = Komut.ExecuteReader
                If oku.Read Then
                    ' Code and name are written as a pair, both trimmed, with YanBekle raised
                    ' around the two writes.
                    YanBekle = True
                    UserTopluTalep1.GridViewSatTalepTop.SetFocusedRowCellValue("TALCARKOD", oku("CARI_KOD").ToString.Trim)
                    UserTopluTalep1.GridViewSatTalepTop.SetFocusedRowCellValue("TALCARUNVAN", oku("CARI_ISIM").ToString.Trim)
                    YanBekle = False
                    oku.Close()
                Else
                    ' The reader is closed before the list dialog opens, so nothing is left
                    ' pending on Baglan when the recursive lookup reopens it.
                    oku.Close()
                    Dim Cari As New ObredexCariForms.FrmListNCarKart(True)
                    If Cari.ShowDialog = Windows.Forms.DialogResult.OK Then
                        CariGetir(Cari.Result(0).CARI_KOD.ToString.Trim)
                    End If
                End If
            Else
                Komut.CommandText = "select TOP 1 * from CARKART WHERE CARKOD=@Kod"
                Komut.Parameters.AddWithValue("@Kod", Kod)
                Dim oku As SqlClient.SqlDataReader = Komut.ExecuteReader
                If oku.Read Then
                    YanBekle = True
                    UserTopluTalep1.GridViewSatTalepTop.SetFocusedRowCellValue("TALCARKOD", oku("CARKOD").ToString.Trim)
                    UserTopluTalep1.GridViewSatTalepTop.SetFocusedRowCellValue("TALCARUNVAN", oku("CARUNVAN").ToString.Trim)
                    YanBekle = False
                    oku.Close()
                Else
                    oku.Close()
                    Dim Cari As New ObredexCariForms.FrmListCarKart(True)
                    If Cari.ShowDialog = Windows.Forms.DialogResult.OK Then
                        CariGetir(Cari.Result(0).CarKod.ToString.Trim)
                    End If
                End If
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the grid rows with one new row per TalepModel, keeping the list order. Each row
    ''' gets the model's code, description, unit, amount, request number and source. The requester
    ''' is the current user code and the entry time is now. TALKODTIP is set to Stok on every row
    ''' whatever the model's KodTipi holds.
    ''' </summary>
    Public Sub YeniTalep(Talep As List(Of TalepModel))
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Komut As New SqlClient.SqlCommand
            Komut.Connection = Baglan
            ' WHERE 1=0 matches nothing, so the adapter brings back only SATTALEP's column
            ' structure; Fill then gives Dt those columns without any data.
            Komut.CommandText = "select * from SATTALEP WITH(NOLOCK) WHERE 1=0"
            Dim Odapte As New SqlClient.SqlDataAdapter(Komut)
            ' Only the rows are cleared, so a second call keeps the columns, and the empty Fill
            ' adds nothing to them.
            Dt.Rows.Clear()
            Odapte.Fill(Dt)
            Dim StkIndex As Integer = 0
            For Each Model As TalepModel In Talep
                Dim mRow As DataRow = Dt.NewRow
                mRow("TALKODTIP") = ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi.Stok
                mRow("TALSTKKOD") = Model.StkKod
                mRow("TALSTKCINS") = Model.StkCinsi
                mRow("TALSTKBRM") = Model.Birim
                mRow("TALMIKTAR") = Model.Miktar
                mRow("TALNO") = Model.TalNo
                mRow("TALTALEPEDEN") = ObredexCommon.Islemler.KulKod
                mRow("TALTAR") = Now
                mRow("TALKAYNAK") = Model.Kaynak
                mRow("TALKAYNAKID") = Model.KaynakId
                ' Rows are inserted at a running index, so models A, B and C land at positions 0,
                ' 1 and 2, in the same order as the list.
                Dt.Rows.InsertAt(mRow, StkIndex)
                StkIndex = StkIndex + 1
            Next
            ' Binding after the loop shows all new rows at once. The Bekle reset that follows
            ' means a later new-entry click will not ask for confirmation.
            UserTopluTalep1.GridControl1.DataSource = Dt
            Bekle = False
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Loads existing SATTALEP records into the grid by TALID. Dt gets its structure from the empty
    ''' query and is bound first. Each id is then read with its own query, and DataTable.Load adds
    ''' the returned rows to Dt. Ids without a record are skipped. Dt is not cleared beforehand, so
    ''' rows already present stay in the grid.
    ''' </summary>
    Public Sub Eski(TalId As List(Of Integer))
        Try

            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Komut As New SqlClient.SqlCommand
            Komut.Connection = Baglan
            Komut.CommandText = "select * from SATTALEP WITH(NOLOCK) WHERE 1=0"
            Dim Odapte As New SqlClient.SqlDataAdapter(Komut)

            ' Filling with the empty query gives Dt SATTALEP's columns before any records are
            ' loaded, so Load finds matching column names.
            Odapte.Fill(Dt)

            UserTopluTalep1.GridControl1.DataSource = Dt
            Dim Oku As SqlClient.SqlDataReader = Nothing
            For Each Id As Integer In TalId
                Komut.CommandText = "select * FROM SATTALEP WITH(NOLOCK) WHERE TALID='" & Id & "'"
                Oku = Komut.ExecuteReader
                ' HasRows tells whether the id exists; when it does not, the reader is only closed
                ' and the loop moves to the next id.
                If Oku.HasRows Then
                    Dt.Load(Oku)
                    Oku.Close()
                Else
                    Oku.Close()
                End If

            Next


            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Bekle = False


        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the depot list and writes the first selected DepKod, trimmed, into TALDEPO of the
    ''' focused row. Cancelling the dialog changes nothing. During save, a depot code typed in the
    ''' row is checked against DEPO.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit1_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)

        Try

            Dim Depo As New ObredexForms.FrmListDepo()
            If Depo.ShowDialog = Windows.Forms.DialogResult.OK Then
                UserTopluTalep1.GridViewSatTalepTop.SetFocusedRowCellValue("TALDEPO", Depo.Result(0).DepKod.Trim)
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the supplier list that matches the Uygulama setting and passes the first result's code
    ''' to CariGetir, which fills both code and name of the focused row.
    ''' </summary>
    Private Sub secCarKod_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            If ObredexCommon.Islemler.Uygulama = ObredexCommon.Obredex.Enums.Uygulama.NETSIS Then
                Dim Cari As New ObredexCariForms.FrmListNCarKart(True)
                If Cari.ShowDialog = Windows.Forms.DialogResult.OK Then
                    CariGetir(Cari.Result(0).CARI_KOD.ToString.Trim)
                End If
            Else
                Dim Cari As New ObredexCariForms.FrmListCarKart(True)
                If Cari.ShowDialog = Windows.Forms.DialogResult.OK Then
                    CariGetir(Cari.Result(0).CarKod.ToString.Trim)
                End If
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Stops quietly unless the stock card view/change permission is granted, then shows the stock
    ''' detail form for the focused row's TALSTKKOD. Errors, such as a focused row with no value,
    ''' are swallowed without any message.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs)
        Try
            If Yetki.Stok(ObredexCommon.Obredex.Yetki.Stok.Kart_GoruntuleDegistir, True) = False Then Exit Sub
            Dim StkKod As String = UserTopluTalep1.GridViewSatTalepTop.GetFocusedRowCellValue("TALSTKKOD").ToString.Trim


            Dim detay As New ObredexStokForms.FrmDetayStk(StkKod)
            detay.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes the first chosen currency code from the list into TALDOVTUR of the focused row; it is
    ''' saved untouched as the request's currency.
    ''' </summary>
    Private Sub secDovizKodu_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            Dim Doviz As New ObredexForms.FrmListDovizKod
            If Doviz.ShowDialog = Windows.Forms.DialogResult.OK Then
                UserTopluTalep1.GridViewSatTalepTop.SetFocusedRowCellValue("TALDOVTUR", Doviz.Result(0).DovKod)
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the existing stock card for the focused row, only when its code type converts to 1 and
    ''' the product module flag in Config(0) is on. It does nothing under the Uygulama.NETSIS
    ''' setting, where NetsisGoster hides this button. An empty TALSTKKOD stops with a prompt before
    ''' the type is even read.
    ''' </summary>
    Private Sub BarButtonItem9_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUrunKarti.ItemClick 'Eski Stok Kartı
        Try
            Dim StkKod As String = UserTopluTalep1.GridViewSatTalepTop.GetFocusedRowCellValue("TALSTKKOD").ToString.Trim
            If StkKod = "" Then
                Msg.Mesaj("Lütfen Ürün Seçimi Yapınız ...", True)
                Exit Sub
            End If
            ' The cell text is turned into the SatinalmaKodTipi enum by implicit conversion; text
            ' that is not numeric throws and ends in Msg.Hata.
            Dim KodTipi As ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi = UserTopluTalep1.GridViewSatTalepTop.GetFocusedRowCellValue("TALKODTIP").ToString


            If ObredexCommon.Islemler.Uygulama = ObredexCommon.Obredex.Enums.Uygulama.NETSIS Then
            Else
                If KodTipi = 1 Then
                    If ObredexCommon.Islemler.Config(0).MdlUrun = True Then
                        Dim Stk As New ObredexStokForms.FrmStkKart
                        Stk.Eski_stok(StkKod)
                        Stk.ShowDialog()
                    End If
                Else


                End If


            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Hides the product-card, detail and product-detail buttons under the Uygulama.NETSIS setting
    ''' and shows them otherwise. This matches their handlers, which do nothing in that setting.
    ''' </summary>
    Sub NetsisGoster()
        Try

            If ObredexCommon.Islemler.Uygulama = ObredexCommon.Obredex.Enums.Uygulama.NETSIS Then
                btnUrunKarti.Visibility = BarItemVisibility.Never
                btnDetayBilgi.Visibility = BarItemVisibility.Never
                btnUrunDetay.Visibility = BarItemVisibility.Never
            Else
                btnUrunKarti.Visibility = BarItemVisibility.Always
                btnDetayBilgi.Visibility = BarItemVisibility.Always
                btnUrunDetay.Visibility = BarItemVisibility.Always
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shows stock detail for the focused row when its code type is 1, after the same permission
    ''' check as the detail button. Type 2, any other type, and the Uygulama.NETSIS setting do
    ''' nothing. A blank code stops with a prompt.
    ''' </summary>
    Private Sub BarButtonItem8_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUrunDetay.ItemClick
        Try
            ' A negative handle means no data row is focused, for example a group row or no focus
            ' at all, so the handler returns without reading any cells.
            If UserTopluTalep1.GridViewSatTalepTop.FocusedRowHandle < 0 Then

                Exit Sub
            End If
            Dim StkKod As String = UserTopluTalep1.GridViewSatTalepTop.GetFocusedRowCellValue("TALSTKKOD").ToString.Trim
            If StkKod = "" Then
                Msg.Mesaj("Lütfen Ürün & Hizmet Seçimi Yapınız ...", True)
                Exit Sub
            End If

            Dim KodTipi As ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi = UserTopluTalep1.GridViewSatTalepTop.GetFocusedRowCellValue("TALKODTIP").ToString.Trim

            If ObredexCommon.Islemler.Uygulama = ObredexCommon.Obredex.Enums.Uygulama.NETSIS Then

            Else
                Select Case KodTipi
                    Case 2

                    Case 1
                        If Yetki.Stok(ObredexCommon.Obredex.Yetki.Stok.Kart_GoruntuleDegistir, True) = False Then Exit Sub
                        Dim detay As New ObredexStokForms.FrmDetayStk(StkKod)
                        detay.ShowDialog()
                    Case Else

                End Select
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the grid as purchase requests in two passes. The first pass only validates and writes
    ''' nothing: it checks approval state, preferred supplier, dates, requester, unit manager,
    ''' depot, card and amount. The first failing row stops the whole save, with focus moved to the
    ''' offending cell where the code sets it. The second pass runs only after the user confirms,
    ''' and creates each coded row through CreateTalep. btnKaydet and btnKaydetYeni share this
    ''' handler; the latter also resets the control afterwards.
    ''' </summary>
    Private Sub btnKaydet_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKaydet.ItemClick, btnKaydetYeni.ItemClick
        Try
            If Yetki.Satinalma(ObredexCommon.Obredex.Yetki.Satinalma.Talep, True) = False Then Exit Sub
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Komut As New SqlClient.SqlCommand
            Komut.Connection = Baglan
            ' Focus leaves the row being edited before the rows are read by index, so the loop
            ' reads values with no cell still open for editing.
            UserTopluTalep1.GridViewSatTalepTop.FocusedRowHandle = -1
            Dim Result As SqlClient.SqlDataReader
            Dim SatirVAr As Integer = 0
            ' Data row handles run from 0 to DataRowCount minus 1 in view order, so the loop
            ' visits each data row once and skips group rows.
            For sat As Integer = 0 To UserTopluTalep1.GridViewSatTalepTop.DataRowCount - 1

                'Kontroller Başlıyor
                Dim kSTK As Boolean = False
                Dim KStkKod As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALSTKKOD").ToString.Trim
                Dim KKodTip As String = If(UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALKODTIP").ToString.Trim = "", 0, UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALKODTIP").ToString.Trim)
                ' A blank TALID becomes 0 and marks a row that has not been saved yet. A row saved
                ' earlier keeps the id that the save pass writes back.
                Dim KtalId As Integer = If(UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALID").ToString.Trim = "", 0, UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALID").ToString.Trim)
                If KtalId <> 0 Then
                    ' For a saved row, the latest SATAKT entry by SATAKTTAR with a non-zero type
                    ' decides the outcome. Type 2 gives the rejected message, and any other
                    ' non-zero type gives the past-approval message; both end the save. For
                    ' example, entries of type 1 and then 2 give 2, so the request counts as
                    ' rejected. With no such entry, the row can still be changed.
                    Komut.CommandText = "SELECT TOP 1 SATAKTTIPI FROM SATAKT WHERE SATAKTREFNO='" & KtalId & "' AND SATAKTTIPI<>0 ORDER BY SATAKTTAR DESC"
                    Result = Komut.ExecuteReader
                    If Result.Read Then
                        Dim Tip As Double = Result("SATAKTTIPI").ToString.Trim
                        If Tip = 2 Then
                            'Red Edilmiş Talep Üzerinde Değişiklik Yapamaz
                            Msg.Mesaj("Red Edilmiş Talep Üzerinde İşlem Yapılamaz ...", True)
                            If Baglan.State = ConnectionState.Open Then Baglan.Close()
                            Exit Sub

                        Else
                            'Onay Sürecini Aşmış Talep Üzerinde Değişiklik Yapılamaz
                            Result.Close()
                            Msg.Mesaj("Talep Onay Sürecini Aşmış Değişiklik Yapılamaz ...", True)
                            If Baglan.State = ConnectionState.Open Then Baglan.Close()
                            Exit Sub

                        End If
                    Else
                        Result.Close()
                    End If

                End If

                ' TALONCARTIP selects the lookup. 'Cari' reads TBLCASABIT under Uygulama.NETSIS,
                ' where FLAG is fixed at 1 so it always passes, or otherwise CARKART's CARCALFLAG.
                ' Any other non-empty type reads SATKART's SATCALFLAG. A FLAG of 0, or a code not
                ' found, stops the save.
                Dim OnCarTip As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALONCARTIP").ToString.Trim
                Dim OnCarKod As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALONCARKOD").ToString.Trim
                If OnCarTip = "" Then
                Else
                    If OnCarTip = "Cari" Then
                        If ObredexCommon.Islemler.Uygulama = ObredexCommon.Obredex.Enums.Uygulama.NETSIS = True Then
                            Komut.CommandText = "select TOP 1 dbo.TRK(CARI_ISIM) AS CARUNVAN,cast(1 as int) FLAG FROM TBLCASABIT WHERE CARI_KOD=@OnCarKod"
                        Else
                            Komut.CommandText = "select TOP 1 CARUNVAN,CARCALFLAG AS FLAG FROM CARKART WHERE CARKOD=@OnCarKod"
                        End If
                    Else
                        Komut.CommandText = "select TOP 1 SATUNVAN AS CARUNVAN,SATCALFLAG AS FLAG from SATKART WHERE SATKOD=@OnCarKod"
                    End If
                    ' Komut is reused for every check and every row, so its parameters are cleared
                    ' first; a second @OnCarKod would be rejected when the command runs.
                    Komut.Parameters.Clear()
                    Komut.Parameters.AddWithValue("@OnCarKod", OnCarKod)
                    Result = Komut.ExecuteReader
                    If Result.Read Then
                        Dim OnCarUnvan As String = Result("CARUNVAN").ToString.Trim


                        Dim OnCardurum As Integer = Result("FLAG").ToString
                        Result.Close()

                        If OnCardurum = 0 Then
                            Msg.Mesaj("Seçmiş Olduğunuz Tedarikçi Çalışma Durumu Kapalı Olarak İşaretlenmiş ...", True)
                            UserTopluTalep1.GridViewSatTalepTop.FocusedRowHandle = sat
                            UserTopluTalep1.GridViewSatTalepTop.FocusedColumn = UserTopluTalep1.GridViewSatTalepTop.Columns("TALONCARKOD")
                            Exit Sub
                        End If
                    Else
                        Result.Close()
                        Msg.Mesaj("Belirtmiş Olduğunuz Tedarikçi Tabloda Bulunamadı ...", True)
                        Exit Sub
                    End If
                End If

                ' Rows without a TALSTKKOD skip the remaining checks and are not counted. The save
                ' pass skips them as well, so blank grid lines are neither validated further nor
                ' saved.
                If KStkKod = "" Then
                Else

                    SatirVAr = SatirVAr + 1

                    ' Header editors act as defaults for blank row cells. A row may leave the
                    ' requested date or the unit manager empty only when the matching header
                    ' editor holds a value; otherwise the save stops on that cell.
                    If UserTopluTalep1.txtTalepTar.EditValue Is Nothing Then
                        If UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALTALEPTAR").ToString = "" Then
                            If Baglan.State = ConnectionState.Open Then Baglan.Close()
                            Msg.Mesaj("Lütfen Talep Edilen Tarihi Giriniz ...", True)
                            UserTopluTalep1.GridViewSatTalepTop.FocusedRowHandle = sat
                            UserTopluTalep1.GridViewSatTalepTop.FocusedColumn = UserTopluTalep1.GridViewSatTalepTop.Columns("TALTALEPTAR")
                            Exit Sub
                        End If
                    End If

                    ' The requester is never an error. A blank row value is filled in place, from
                    ' txtTalepEden when it holds a value, otherwise with the current user code.
                    If UserTopluTalep1.txtTalepEden.EditValue Is Nothing Then
                        If UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALTALEPEDEN").ToString = "" Then
                            UserTopluTalep1.GridViewSatTalepTop.SetRowCellValue(sat, "TALTALEPEDEN", ObredexCommon.Islemler.KulKod)
                        End If
                    Else
                        If UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALTALEPEDEN").ToString = "" Then
                            UserTopluTalep1.GridViewSatTalepTop.SetRowCellValue(sat, "TALTALEPEDEN", UserTopluTalep1.txtTalepEden.EditValue)
                        End If

                    End If
                    If UserTopluTalep1.txtBirimAmiri.EditValue Is Nothing Then
                        If UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALBIRIMAMIRI").ToString.Trim = "" Then
                            If Baglan.State = ConnectionState.Open Then Baglan.Close()
                            Msg.Mesaj("Lütfen Birim Amirini Belirtiniz ...", True)
                            UserTopluTalep1.GridViewSatTalepTop.FocusedRowHandle = sat
                            UserTopluTalep1.GridViewSatTalepTop.FocusedColumn = UserTopluTalep1.GridViewSatTalepTop.Columns("TALBIRIMAMIRI")
                            Exit Sub
                        End If
                    End If

                    ' Depot works like the other defaults, but the header is tested through its
                    ' trimmed Text, so an editor holding only spaces counts as empty.
                    If UserTopluTalep1.txtDepo.Text.Trim = "" Then
                        If UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALDEPO").ToString.Trim = "" Then
                            If Baglan.State = ConnectionState.Open Then Baglan.Close()
                            Msg.Mesaj("Lütfen Depo Seçiniz ...", True)

                            UserTopluTalep1.GridViewSatTalepTop.FocusedRowHandle = sat
                            UserTopluTalep1.GridViewSatTalepTop.FocusedColumn = UserTopluTalep1.GridViewSatTalepTop.Columns("TALDEPO")
                            Exit Sub
                        End If

                    End If

                    ' Only a depot code typed into the row is checked against DEPO. A row that
                    ' relies on the header depot passes here without a lookup.
                    If UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALDEPO").ToString <> "" Then

                        Komut.CommandText = "SELECT TOP 1 * FROM DEPO WHERE DEPKOD=@DepKod"
                        Komut.Parameters.Clear()
                        Komut.Parameters.AddWithValue("@DepKod", UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALDEPO").ToString)
                        Result = Komut.ExecuteReader
                        If Result.Read = True Then
                            'Depo Kodu Listede Bulunmakta

                            Result.Close()
                        Else
                            Result.Close()
                            Msg.Mesaj("Belirtmiş Olduğunuz Depo Kodu Listede Bulunamadı ...", True)
                            UserTopluTalep1.GridViewSatTalepTop.FocusedRowHandle = sat
                            UserTopluTalep1.GridViewSatTalepTop.FocusedColumn = UserTopluTalep1.GridViewSatTalepTop.Columns("TALDEPO")
                            If Baglan.State = ConnectionState.Open Then Baglan.Close()
                            Exit Sub

                        End If

                    End If


                    ' KKodTip is text, and Select Case matches it to the enum members through
                    ' implicit conversion, so '2' matches the member whose value is 2. Stok and
                    ' Demirbas both require an STKKART row with a non-zero STKCALFLAG, and Hizmet
                    ' requires a HIZMET row. Other values skip the card check.
                    Select Case KKodTip
                        Case ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi.Stok
                            Komut.CommandText = "select * from STKKART WHERE STKKOD=@StkKod"
                            Komut.Parameters.Clear()
                            Komut.Parameters.AddWithValue("@StkKod", KStkKod)

                            Result = Komut.ExecuteReader
                            If Result.Read = True Then
                                'Stok Bulunmakta
                                If Result("STKCALFLAG").ToString.Trim = 0 Then
                                    Msg.Mesaj("Seçmiş Olduğunuz Ürün Çalışma Durumu Kapalı ...", True)
                                    UserTopluTalep1.GridViewSatTalepTop.FocusedRowHandle = sat
                                    UserTopluTalep1.GridViewSatTalepTop.FocusedColumn = UserTopluTalep1.GridViewSatTalepTop.Columns("TALSTKKOD")
                                    Exit Sub
                                Else
                                    Result.Close()
                                    kSTK = True
                                End If
                            Else
                                Result.Close()
                                UserTopluTalep1.GridViewSatTalepTop.FocusedRowHandle = sat
                                UserTopluTalep1.GridViewSatTalepTop.FocusedColumn = UserTopluTalep1.GridViewSatTalepTop.Columns("TALSTKKOD")
                                Msg.Mesaj("Belirtmiş Olduğunuz Ürün Bulunamadı ...", True)
                                Exit Sub
                            End If
                        Case ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi.Demirbas
                            Komut.CommandText = "select * from STKKART WHERE STKKOD=@StkKod"
                            Komut.Parameters.Clear()
                            Komut.Parameters.AddWithValue("@StkKod", KStkKod)
                            Result = Komut.ExecuteReader
                            If Result.Read = True Then
                                'Stok Bulunmakta
                                If Result("STKCALFLAG").ToString.Trim = 0 Then
                                    Msg.Mesaj("Seçmiş Olduğunuz Ürün Çalışma Durumu Kapalı ...", True)
                                    UserTopluTalep1.GridViewSatTalepTop.FocusedRowHandle = sat
                                    UserTopluTalep1.GridViewSatTalepTop.FocusedColumn = UserTopluTalep1.GridViewSatTalepTop.Columns("TALSTKKOD")
                                    Exit Sub
                                Else
                                    Result.Close()
                                    kSTK = True
                                End If
                            Else
                                Result.Close()
                                UserTopluTalep1.GridViewSatTalepTop.FocusedRowHandle = sat
                                UserTopluTalep1.GridViewSatTalepTop.FocusedColumn = UserTopluTalep1.GridViewSatTalepTop.Columns("TALSTKKOD")
                                Msg.Mesaj("Belirtmiş Olduğunuz Ürün Bulunamadı ...", True)
                                Exit Sub
                            End If
                        Case ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi.Hizmet
                            Komut.CommandText = "SELECT * FROM HIZMET WITH(NOLOCK) WHERE HIZKOD=@StkKod"
                            Komut.Parameters.Clear()
                            Komut.Parameters.AddWithValue("@StkKod", KStkKod)
                            Result = Komut.ExecuteReader
                            If Result.Read Then
                                kSTK = True
                                Result.Close()
                            Else
                                Result.Close()
                                UserTopluTalep1.GridViewSatTalepTop.FocusedRowHandle = sat
                                UserTopluTalep1.GridViewSatTalepTop.FocusedColumn = UserTopluTalep1.GridViewSatTalepTop.Columns("TALSTKKOD")
                                Msg.Mesaj("Belirtmiş Olduğunuz Hizmet Kartı Bulunamadı ...", True)
                                Exit Sub
                            End If

                    End Select


                    If KKodTip = ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi.Stok Then
                        If kSTK = False Then
                            Dim Cevap As DialogResult = Msg.Sor("Ürün Kartı Bulunamadı ." & vbCrLf & "Yeni Ürün Kartı Açmak İster misiniz ...", True)
                            If Cevap = Windows.Forms.DialogResult.OK Then
                                Dim yeni_stk As New ObredexStokForms.FrmStkKart
                                yeni_stk.Yeni_stok()
                                yeni_stk.Show()
                                Exit Sub
                            Else
                                Exit Sub
                            End If
                        End If
                    End If


                    ' The amount must be above zero, and a blank cell counts as 0. For example,
                    ' '0' or '-5' stops the save with focus on TALMIKTAR. Text is converted using
                    ' the current culture's number format.
                    Dim Miktar As Decimal = If(UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALMIKTAR").ToString = "", 0, UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALMIKTAR").ToString)
                    If Not Miktar > 0 Then
                        Msg.Mesaj("Lütfen Miktar Girişi Yapınız ...", True)
                        UserTopluTalep1.GridViewSatTalepTop.FocusedRowHandle = sat
                        UserTopluTalep1.GridViewSatTalepTop.FocusedColumn = UserTopluTalep1.GridViewSatTalepTop.Columns("TALMIKTAR")
                        Exit Sub
                    End If

                End If


            Next

            ' No row carried a code, so there is nothing to save. Focus goes to row 0's TALKODTIP
            ' and its editor opens, ready for the first entry.
            If SatirVAr = 0 Then
                Msg.Mesaj("Kayıt Edilecek Kalem Bilgisi Bulunamadı ...", True)
                UserTopluTalep1.GridViewSatTalepTop.Focus()
                UserTopluTalep1.GridViewSatTalepTop.FocusedRowHandle = 0
                UserTopluTalep1.GridViewSatTalepTop.ShowEditor()
                UserTopluTalep1.GridViewSatTalepTop.FocusedColumn = UserTopluTalep1.GridViewSatTalepTop.Columns("TALKODTIP")
                Exit Sub
            End If

            ' Nothing reaches the database until the user confirms. Any answer other than OK
            ' closes Baglan and leaves the grid as it was.
            If Msg.Sor(Msg.AskSave, False) = Windows.Forms.DialogResult.OK Then

                'Kayıt Başlıyor

                For sat As Integer = 0 To UserTopluTalep1.GridViewSatTalepTop.DataRowCount - 1
                    Dim StkKod As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALSTKKOD").ToString.Trim
                    If StkKod = "" Then
                        Continue For
                    End If
                    ' TALSATONTAR must be present and not earlier than today. The check uses the
                    ' cell as typed, even though the value saved later is recomputed from the
                    ' requested date and the STKREZERV lead days.
                    Dim StrTedarikTarih = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALSATONTAR").ToString.Trim
                    If String.IsNullOrEmpty(StrTedarikTarih) Then
                        Msg.Mesaj("Öngörülen Sipariş Tarihi Boş Olamaz!", True)
                        Exit Sub
                    End If
                    ' The cell text is converted to a Date implicitly; text that cannot be read as
                    ' a date throws into the outer Catch.
                    Dim TedarikTarih As Date = StrTedarikTarih
                    If TedarikTarih < Date.Today Then
                        Msg.Mesaj("Öngörülen Sipariş Tarihi Bugünden Küçük Olamaz!", True)
                        UserTopluTalep1.GridViewSatTalepTop.FocusedRowHandle = sat
                        UserTopluTalep1.GridViewSatTalepTop.FocusedColumn = UserTopluTalep1.GridViewSatTalepTop.Columns("TALSATONTAR")
                        Exit Sub
                    End If

                    Dim KodTip As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALKODTIP").ToString.Trim
                    Dim StkCins As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALSTKCINS").ToString.Trim
                    Dim StkBrm As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALSTKBRM").ToString.Trim
                    Dim TalepEden As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALTALEPEDEN").ToString.Trim
                    Dim Departman As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALDEPARTMAN").ToString.Trim
                    Dim BirimAmiri As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALBIRIMAMIRI").ToString.Trim

                    ' The source module defaults to SATTALEP. A TALKAYNAK that is neither blank
                    ' nor '0', such as one set by YeniTalep from Model.Kaynak, replaces it through
                    ' implicit conversion of its text.
                    Dim KaynakTip As ObredexCommon.Obredex.Enums.Moduller = ObredexCommon.Obredex.Enums.Moduller.SATTALEP
                    If UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALKAYNAK").ToString.Trim = "" Or UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALKAYNAK").ToString.Trim = "0" Then
                    Else
                        KaynakTip = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALKAYNAK").ToString.Trim
                    End If

                    Dim KaynakId As Integer = If(UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALKAYNAKID").ToString.Trim = "", 0, UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALKAYNAKID").ToString.Trim)

                    ' A blank row unit manager takes the header value. The first pass already
                    ' stopped any row where both the row cell and the header were empty, so the
                    ' header holds a value here.
                    If BirimAmiri = "" Then BirimAmiri = UserTopluTalep1.txtBirimAmiri.EditValue.ToString


                    Dim OnCarKod As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALCARKOD").ToString.Trim
                    Dim OnCarUnvan As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALCARUNVAN").ToString.Trim
                    Dim OnCarTip As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALONCARTIP").ToString.Trim
                    Dim OnKarKod As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALONCARKOD").ToString.Trim
                    Dim OnCarUnvan1 As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALONCARUNVAN").ToString.Trim
                    Dim Aciklama As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALACIKLAMA").ToString.Trim
                    Dim Aciklama1 As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALACIKLAMA1").ToString.Trim
                    Dim Aciklama2 As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALACIKLAMA2").ToString.Trim
                    Dim Aciklama3 As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALACIKLAMA3").ToString.Trim
                    Dim OzKod As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALOZKOD1").ToString.Trim
                    Dim Depo As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALDEPO").ToString.Trim
                    ' The row depot wins, and the trimmed header depot fills in only when the row
                    ' cell is blank.
                    If Depo = "" Then Depo = UserTopluTalep1.txtDepo.Text.Trim

                    Dim DovTur As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALDOVTUR").ToString.Trim

                    ' TalepTar and STalepTar start as yyyyMMdd text from the grid, but both are
                    ' overwritten further down from TalepTarih and SiptemTar. Only the blank test
                    ' on TalepTar affects the result.
                    Dim TalepTar As String = If(UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALTALEPTAR").ToString.Trim = "", "", CDate(UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALTALEPTAR").ToString.Trim).ToString("yyyyMMdd"))
                    Dim STalepTar As String = If(UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALSATONTAR").ToString.Trim = "", "", CDate(UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALSATONTAR").ToString.Trim).ToString("yyyyMMdd"))
                    Dim Tar As String = If(UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALTAR").ToString.Trim = "", "", CDate(UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALTAR").ToString.Trim).ToString("yyyyMMdd HH:mm:ss"))
                    If Tar = "" Then
                        Tar = Now.ToString("yyyyMMdd HH:mm:ss")
                    Else
                        Tar = CDate(UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALTAR").ToString.Trim)
                    End If
                    ' The requested date comes from the row's TALTALEPTAR, else from the header
                    ' txtTalepTar, else from now. Now always passes the check below, because it is
                    ' never earlier than today's midnight.
                    Dim TalepTarih As Date
                    If TalepTar = "" Then
                        If UserTopluTalep1.txtTalepTar.EditValue Is Nothing OrElse UserTopluTalep1.txtTalepTar.Text = "" Then
                            TalepTarih = Now
                        Else
                            TalepTarih = UserTopluTalep1.txtTalepTar.EditValue
                        End If
                    Else
                        TalepTarih = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALTALEPTAR").ToString.Trim
                    End If

                    ' A requested date before today stops the save on this row. Rows earlier in
                    ' the loop have already been created by then.
                    If TalepTarih < Date.Today Then
                        Msg.Mesaj("Talep Edilen Tarih Bugünden Küçük Olamaz!", True)
                        UserTopluTalep1.GridViewSatTalepTop.FocusedRowHandle = sat
                        UserTopluTalep1.GridViewSatTalepTop.FocusedColumn = UserTopluTalep1.GridViewSatTalepTop.Columns("TALTALEPTAR")
                        Exit Sub
                    End If

                    ' Lead days are read from STKREZERV in the database named by SirketName. This
                    ' happens only when GTalepStokKontrolKullan is 1 and the row is not a service;
                    ' otherwise 0 is used.
                    Dim Mxtedarik = 0R
                    If CInt(ObredexCommon.Obredex.Params.ParamList.Satinalma.GTalepStokKontrolKullan) = 1 AndAlso KodTip <> "" AndAlso CInt(KodTip) <> ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi.Hizmet Then
                        ' The lookup runs on its own connection, and any error is reported but
                        ' treated as 0 lead days, so this row still gets saved.
                        Dim _con As New SqlClient.SqlConnection(ObredexCommon.Islemler.Command.Connection.ConnectionString)
                        Try
                            If _con.State = ConnectionState.Open Then _con.Close()
                            _con.Open()
                            Dim kom As New SqlClient.SqlCommand
                            kom.Connection = _con
                            kom.CommandText = "SELECT * FROM " & ObredexCommon.Islemler.SirketName & "..STKREZERV WITH(NOLOCK) WHERE STKREZSTKKOD=@StkKod"
                            kom.Parameters.AddWithValue("@StkKod", StkKod)
                            Dim Oku = kom.ExecuteReader
                            If Oku.Read Then
                                Mxtedarik = CDbl(Oku("STKREZGIRSIPTEMGUN"))
                                Oku.Close()
                            Else
                                Mxtedarik = 0R
                                Oku.Close()
                            End If
                            If _con.State = ConnectionState.Open Then _con.Close()
                        Catch ex As Exception
                            If _con.State = ConnectionState.Open Then _con.Close()
                            Mxtedarik = 0R
                            Msg.Hata(ex)
                        End Try
                    End If
                    Dim SiptemTar As Date
                    ' With 0 lead days, the planned order date is now. Otherwise it is the
                    ' requested date minus the lead days; for example, a requested date D with 7
                    ' lead days gives D minus 7. This value, not the grid's TALSATONTAR, is saved
                    ' and written back.
                    If Mxtedarik = 0R Then
                        SiptemTar = Now
                    Else
                        SiptemTar = TalepTarih.AddDays(-Mxtedarik)
                    End If
                    TalepTar = TalepTarih.ToString("yyyyMMdd")
                    STalepTar = SiptemTar.ToString("yyyyMMdd")
                    Dim Miktar As Decimal = If(UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALMIKTAR").ToString.Trim = "", 0, UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALMIKTAR").ToString.Trim)
                    Dim Miktar2 As Decimal = If(UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALMIKTAR2").ToString.Trim = "", 0, UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALMIKTAR2").ToString.Trim)
                    Dim Fiyat As Decimal = If(UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALFIYAT").ToString.Trim = "", 0, UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALFIYAT").ToString.Trim)
                    ' Rows lacking an amount, a code or a code type are passed over without a
                    ' message. A zero amount on a coded row was already rejected in the first
                    ' pass.
                    If Miktar <> 0 And StkKod <> "" And KodTip <> "" Then
                        Dim talId As Integer = If(UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALID").ToString.Trim = "", 0, UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALID").ToString.Trim)
                        Dim TalepNo As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALNO").ToString
                        Dim TakipNo As String = UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALTAKIPNO").ToString
                        ' TALDURUM is a grid-only column added by UserTopluTalep1.Yeni; rows loaded by
                        ' YeniTalep or Eski have none, so a missing cell counts as 0.
                        Dim Durum As Integer = If(System.Convert.ToString(UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALDURUM")).Trim = "", 0, UserTopluTalep1.GridViewSatTalepTop.GetRowCellValue(sat, "TALDURUM").ToString.Trim)
                        KodTip = CInt(KodTip)
                        Dim KulAd As New ObredexCommon.Obredex.Satinalma.ISatinAlma(ObredexCommon.Islemler.KulKod, ObredexCommon.Islemler.KulAdi)
                        ' Komut still holds parameters from the last validation query, and a new
                        ' ManegeSatinalma receives it for each row, so the parameters are cleared
                        ' first.
                        Komut.Parameters.Clear()
                        Dim satn As New ObredexCommon.Obredex.Data.PrileZo.Manage.ManegeSatinalma(Komut, ObredexCommon.Islemler.MasterName, ObredexCommon.Islemler.KulKod, KulAd)

                        Dim mTalep As New List(Of ObredexCommon.Obredex.Data.PrileZo.Models.ModelSatinalmaGrup.TALEP)
                        ' One model per row. Fields that have no grid column go out as fixed zeros
                        ' or empty strings. TALTAR is stamped with the time of saving, and
                        ' TALSATONTAR carries the recomputed SiptemTar.
                        mTalep.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelSatinalmaGrup.TALEP With {
                                       .TALNO = TalepNo,
                                       .TALACIKLAMA = Aciklama,
                                       .TALBIRIMAMIRI = BirimAmiri,
                                       .TALCARKOD = OnCarKod,
                                       .TALCARUNVAN = OnCarUnvan,
                                       .TALDEPO = Depo,
                                       .TALDOVTUR = DovTur,
                                       .TALFIYAT = Fiyat,
                                       .TALKODTIP = KodTip,
                                       .TALID = talId,
                                       .TALMIKTAR = Miktar,
                                       .TALSTKKOD = StkKod,
                                       .TALSTKCINS = StkCins,
                                       .TALSTKBRM = StkBrm,
                                       .TALSTKBRM2 = "",
                                       .TALTALEPEDEN = TalepEden,
                                       .TALTAR = Date.Now,
                                       .TALTALEPTAR = TalepTarih,
                                       .TALMIKTAR2 = Miktar2,
                                       .TALKAYNAK = KaynakTip,
                                       .TALKAYNAKID = KaynakId,
                                       .TALEBT0 = 0D,
                                       .TALEBT1 = 0D,
                                       .TALEBT2 = 0D,
                                       .TALEBT3 = 0D,
                                       .TALMLZOZKUTLE = 0D,
                                       .TALMLZSEKLI = "",
                                       .TALMLZMATERYAL = "",
                                       .TALTOPAGR = 0D,
                                       .TALDEPARTMAN = Departman,
                                       .TALSATONTAR = SiptemTar,
                                       .TALONCARKOD = OnKarKod,
                                       .TALONCARUNVAN = OnCarUnvan1,
                                       .TALONCARTIP = OnCarTip,
                                       .TALACIKLAMA1 = Aciklama1,
                                       .TALACIKLAMA2 = Aciklama2,
                                       .TALACIKLAMA3 = Aciklama3,
                                       .TALOZKOD1 = OzKod,
                                       .TALMLZKALITE = 0,
                                       .TALMLZMARKA = 0,
                                       .TALMLZMEKANIK = "",
                                       .TALTOPBRMAGR = 0D,
                                       .TALTAKIPNO = TakipNo,
                                       .TALDURUM = Durum,
                                       .TALESKIID = 0
                                       })
                        ' Only the first result is read, since the list holds a single model. Its
                        ' TalId, TalNo and TakipNo are the values written back into the row.
                        Dim Sonuc = satn.CreateTalep(mTalep)
                        talId = Sonuc(0).TalId.ToString.Trim
                        TalepNo = Sonuc(0).TalNo.ToString.Trim
                        TakipNo = Sonuc(0).TakipNo.ToString.Trim

                        ' Writing the id back means a later save of the same grid sends this row
                        ' with its TALID. The first pass then checks it against SATAKT.
                        UserTopluTalep1.GridViewSatTalepTop.SetRowCellValue(sat, "TALID", talId.ToString.Trim)
                        UserTopluTalep1.GridViewSatTalepTop.SetRowCellValue(sat, "TALNO", TalepNo.ToString.Trim)
                        ' The document panel is pointed at the path formed by SatinalmaPath plus
                        ' the new request number, so files attach to this request.
                        UserTopluTalep1.UserDocument1.Getir(ObredexCommon.Islemler.Path.SatinalmaPath + TalepNo, True)
                        UserTopluTalep1.GridViewSatTalepTop.SetRowCellValue(sat, "TALTAKIPNO", TakipNo.ToString.Trim)
                        ' YanBekle is raised only around these two date writes, which put the
                        ' dates actually saved back into the row.
                        YanBekle = True
                        UserTopluTalep1.GridViewSatTalepTop.SetRowCellValue(sat, "TALTALEPTAR", TalepTarih)
                        UserTopluTalep1.GridViewSatTalepTop.SetRowCellValue(sat, "TALSATONTAR", SiptemTar)
                        YanBekle = False


                        Try

                            ' Makes sure a folder named after the request number exists under
                            ' SatinalmaPath. Any error here is ignored, so it does not stop the
                            ' rows that follow.
                            If My.Computer.FileSystem.DirectoryExists(IO.Path.Combine(ObredexCommon.Islemler.Path.SatinalmaPath, TalepNo.ToString)) = True Then

                            Else
                                My.Computer.FileSystem.CreateDirectory(IO.Path.Combine(ObredexCommon.Islemler.Path.SatinalmaPath, TalepNo.ToString))

                            End If
                        Catch ex As Exception

                        End Try

                    End If

                Next


                ' Once every row is processed, the saved message shows and Bekle is cleared, so a
                ' new-entry click will not ask for confirmation.
                Msg.Mesaj(Msg.Saved, False)
                Bekle = False
                ' Only btnKaydetYeni resets the control for a fresh entry; btnKaydet keeps the
                ' saved rows on screen.
                If e.Item.Name = btnKaydetYeni.Name Then
                    UserTopluTalep1.Yeni()
                End If
                ' Setting DialogResult to OK closes the form when it was opened modally and tells
                ' the caller the save finished.
                Me.DialogResult = DialogResult.OK
                Exit Sub
            Else
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Exit Sub
            End If

        Catch ex As Exception
            ' Any unexpected error closes Baglan and shows the message with its stack trace.
            ' Requests created before the error keep the ids already written into their rows.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Msg.Mesaj(ex.Message & vbNewLine & ex.StackTrace.ToString, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the minimum amount, maximum amount and lead days from STKREZERV for a stock code into
    ''' the form fields, then sets the focused row's TALSATONTAR. With 0 lead days it copies
    ''' TALTALEPTAR; otherwise it uses TALTALEPTAR minus the lead days, for example 10 days earlier.
    ''' It works only on the focused row.
    ''' </summary>
    Public Sub StokAlisGetir(stkkod As String)
        Try
            ' When GTalepStokKontrolKullan is not 1, nothing runs and the three fields keep their
            ' previous values.
            If CInt(ObredexCommon.Obredex.Params.ParamList.Satinalma.GTalepStokKontrolKullan) = 1 Then
                If CInt(UserTopluTalep1.GridViewSatTalepTop.GetFocusedRowCellValue("TALKODTIP").ToString.Trim) <> ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi.Hizmet Then
                    Dim _con As New SqlClient.SqlConnection(Baglan.ConnectionString)
                    If _con.State = ConnectionState.Open Then _con.Close()
                    _con.Open()
                    Dim kom As New SqlClient.SqlCommand
                    kom.Connection = _con
                    kom.CommandText = "SELECT * FROM " & ObredexCommon.Islemler.SirketName & "..STKREZERV WITH(NOLOCK) WHERE STKREZSTKKOD=@StkKod"
                    kom.Parameters.AddWithValue("@StkKod", stkkod)
                    Dim Oku = kom.ExecuteReader
                    If Oku.Read Then
                        ' Each value goes through CDec and text before landing in a Decimal field;
                        ' a DBNull column makes CDec throw, and the error goes to Msg.Hata.
                        MinMiktar = CDec(Oku("STKREZGIRSIPMINMIK")).ToString
                        MaxMiktar = CDec(Oku("STKREZGIRSIPMAXMIK")).ToString
                        TedarikGun = CDec(Oku("STKREZGIRSIPTEMGUN")).ToString
                        Oku.Close()
                    Else
                        MinMiktar = 0
                        MaxMiktar = 0
                        TedarikGun = 0
                        Oku.Close()
                    End If
                    If _con.State = ConnectionState.Open Then _con.Close()

                    ' With no lead time, the planned order date simply mirrors the requested date
                    ' text, including an empty one.
                    If TedarikGun = 0 Then
                        UserTopluTalep1.GridViewSatTalepTop.SetFocusedRowCellValue("TALSATONTAR", UserTopluTalep1.GridViewSatTalepTop.GetFocusedRowCellValue("TALTALEPTAR").ToString.Trim)
                    Else
                        ' TALTALEPTAR must hold a date here: CDate throws on an empty cell, and
                        ' the error goes to Msg.Hata.
                        Dim TalTarih As Date = CDate(UserTopluTalep1.GridViewSatTalepTop.GetFocusedRowCellValue("TALTALEPTAR"))
                        UserTopluTalep1.GridViewSatTalepTop.SetFocusedRowCellValue("TALSATONTAR", TalTarih.AddDays(-TedarikGun))
                    End If
                Else
                    MinMiktar = 0
                    MaxMiktar = 0
                    TedarikGun = 0
                End If
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sizes every grid column to fit its content; errors are ignored.
    ''' </summary>
    Private Sub BarButtonItem7_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOtomatikGenislik.ItemClick
        Try
            UserTopluTalep1.GridViewSatTalepTop.BestFitColumns()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation only while Bekle is True. OK continues, any other answer keeps the
    ''' current rows, and then UserTopluTalep1.Yeni resets the entry.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Try
            If Bekle = True Then
                Dim Soru As DialogResult = Msg.Sor(Msg.AskNew, True)
                If Soru = Windows.Forms.DialogResult.OK Then

                Else
                    Exit Sub
                End If
            End If
            UserTopluTalep1.Yeni()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a blank stock card modally. The grid is not updated afterwards, so a new code has to
    ''' be entered or picked in the row.
    ''' </summary>
    Private Sub BarButtonItem12_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYeniUrunKarti.ItemClick 'Yeni Stok Kartı
        Try
            Dim Stk As New ObredexStokForms.FrmStkKart
            Stk.Yeni_stok()
            Stk.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs only when the service module flag in Config(0) is on; it opens a blank service card
    ''' modally and swallows any error.
    ''' </summary>
    Private Sub BarButtonItem13_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYeniHizmetKarti.ItemClick
        Try

            If ObredexCommon.Islemler.Config(0).MdlHizmet = False Then
                Exit Sub
            End If

            Dim Hizmet As New ObredexForms.FrmHizmetKarti
            Hizmet.yeni()
            Hizmet.ShowDialog()
            Exit Sub

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens a blank supplier card in the TEDARIKCI module with the argument 2, modally; errors are
    ''' ignored.
    ''' </summary>
    Private Sub BarButtonItem14_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYeniTedarikci.ItemClick
        Try
            Dim yeni_carkart As New ObredexCariForms.FrmCariKart(ObredexCommon.Obredex.Enums.Moduller.TEDARIKCI, 2)
            yeni_carkart.Yeni_carkart()
            yeni_carkart.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Picks the preferred supplier according to the focused row's TALONCARTIP. Under
    ''' Uygulama.NETSIS it always uses the account list. Otherwise 'Cari' uses the account list,
    ''' 'Aday' uses the TedarikPot candidate list, and any other value opens nothing. The chosen
    ''' code goes with the type to OnCariGetir.
    ''' </summary>
    Private Sub secOnCarKod_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)

        Try
            Dim carTip As String = UserTopluTalep1.GridViewSatTalepTop.GetFocusedRowCellValue("TALONCARTIP").ToString.Trim

            If ObredexCommon.Islemler.Uygulama = ObredexCommon.Obredex.Enums.Uygulama.NETSIS Then

                Dim Cari As New ObredexCariForms.FrmListNCarKart(True)
                If Cari.ShowDialog = Windows.Forms.DialogResult.OK Then
                    OnCariGetir(Cari.Result(0).CARI_KOD.ToString.Trim, carTip)
                End If
            Else
                If carTip = "Cari" Then
                    Dim Cari As New ObredexCariForms.FrmListCarKart(True)
                    If Cari.ShowDialog = Windows.Forms.DialogResult.OK Then
                        OnCariGetir(Cari.Result(0).CarKod.ToString.Trim, carTip)
                    End If

                ElseIf carTip = "Aday" Then


                    Dim Aday As New ObredexCariForms.FrmListPotKart(ObredexCariForms.FrmListPotKart.PotType.TedarikPot, True)

                    If Aday.ShowDialog = Windows.Forms.DialogResult.OK Then
                        OnCariGetir(Aday.Result(0).SatKod.ToString.Trim, carTip)
                    End If

                End If

            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Works like CariGetir, but fills TALONCARKOD and TALONCARUNVAN and follows the given type. An
    ''' unknown code reopens the list for that type and recurses with the same type, so the row
    ''' always pairs a code with a name from the matching table.
    ''' </summary>
    Sub OnCariGetir(Kod As String, Tip As String)
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Komut As New SqlClient.SqlCommand
            Komut.Connection = Baglan

            If ObredexCommon.Islemler.Uygulama = ObredexCommon.Obredex.Enums.Uygulama.NETSIS Then
                Komut.CommandText = "select TOP 1 dbo.TRK(CARI_KOD) AS CARI_KOD,dbo.TRK(CARI_ISIM) AS CARI_ISIM from TBLCASABIT WHERE CARI_KOD=@Kod"
                Komut.Parameters.AddWithValue("@Kod", Kod)
                Dim oku As SqlClient.SqlDataReader = Komut.ExecuteReader
                If oku.Read Then
                    YanBekle = True
                    UserTopluTalep1.GridViewSatTalepTop.SetFocusedRowCellValue("TALONCARKOD", oku("CARI_KOD").ToString.Trim)
                    UserTopluTalep1.GridViewSatTalepTop.SetFocusedRowCellValue("TALONCARUNVAN", oku("CARI_ISIM").ToString.Trim)
                    YanBekle = False
                    oku.Close()
                Else
                    oku.Close()
                    Dim Cari As New ObredexCariForms.FrmListNCarKart(True)
                    If Cari.ShowDialog = Windows.Forms.DialogResult.OK Then
                        OnCariGetir(Cari.Result(0).CARI_KOD.ToString.Trim, Tip)
                    End If
                End If
            Else

                ' A type other than 'Cari' or 'Aday' runs no query, so the row stays unchanged
                ' after Baglan opens.
                If Tip = "Cari" Then
                    Komut.CommandText = "select TOP 1 * from CARKART WHERE CARKOD=@Kod"
                    Komut.Parameters.AddWithValue("@Kod", Kod)
                    Dim oku As SqlClient.SqlDataReader = Komut.ExecuteReader
                    If oku.Read Then
                        YanBekle = True
                        UserTopluTalep1.GridViewSatTalepTop.SetFocusedRowCellValue("TALONCARKOD", oku("CARKOD").ToString.Trim)
                        UserTopluTalep1.GridViewSatTalepTop.SetFocusedRowCellValue("TALONCARUNVAN", oku("CARUNVAN").ToString.Trim)
                        YanBekle = False
                        oku.Close()
                    Else
                        oku.Close()
                        Dim Cari As New ObredexCariForms.FrmListCarKart(True)
                        If Cari.ShowDialog = Windows.Forms.DialogResult.OK Then
                            OnCariGetir(Cari.Result(0).CarKod.ToString.Trim, Tip)
                        End If
                    End If
                ElseIf Tip = "Aday" Then

                    ' Candidate columns are aliased to CARKOD and CARUNVAN, so this branch reads
                    ' the same names as the account branch.
                    Komut.CommandText = "select TOP 1 SATKOD AS CARKOD, SATUNVAN AS CARUNVAN from SATKART WHERE SATKOD=@Kod"
                    Komut.Parameters.AddWithValue("@Kod", Kod)
                    Dim oku As SqlClient.SqlDataReader = Komut.ExecuteReader
                    If oku.Read Then
                        YanBekle = True
                        UserTopluTalep1.GridViewSatTalepTop.SetFocusedRowCellValue("TALONCARKOD", oku("CARKOD").ToString.Trim)
                        UserTopluTalep1.GridViewSatTalepTop.SetFocusedRowCellValue("TALONCARUNVAN", oku("CARUNVAN").ToString.Trim)
                        YanBekle = False
                        oku.Close()
                    Else
                        oku.Close()
                        ' An unknown candidate code opens the TedarikPot list again, and the pick
                        ' re-enters with the same 'Aday' type.
                        Dim Aday As New ObredexCariForms.FrmListPotKart(ObredexCariForms.FrmListPotKart.PotType.TedarikPot, True)
                        If Aday.ShowDialog = Windows.Forms.DialogResult.OK Then
                            OnCariGetir(Aday.Result(0).SatKod.ToString.Trim, Tip)
                        End If
                    End If

                End If


            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the existing supplier card for the focused row's TALCARKOD, not TALONCARKOD, in the
    ''' TEDARIKCI module. This happens only when the cari module flag in Config(0) is on, and never
    ''' under the Uygulama.NETSIS setting.
    ''' </summary>
    Private Sub btnSeciliTedarikci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSeciliTedarikci.ItemClick
        Try


            ' An empty code stops with a prompt before any card is opened.
            Dim CarKod As String = UserTopluTalep1.GridViewSatTalepTop.GetFocusedRowCellValue("TALCARKOD").ToString.Trim
            If CarKod = "" Then
                Msg.Mesaj("Lütfen Cari Seçimi Yapınız ...", True)
                Exit Sub
            End If

            If ObredexCommon.Islemler.Uygulama = ObredexCommon.Obredex.Enums.Uygulama.NETSIS Then

            Else
                If ObredexCommon.Islemler.Config(0).MdlCari = True Then
                    Dim Cari As New ObredexCariForms.FrmCariKart(Moduller.TEDARIKCI, ObredexCariForms.FrmCariKart.PotType.TedarikPot)
                    Cari.Eski_carkart(CarKod)
                    Cari.ShowDialog()
                End If
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the existing service card for the focused row when its code type converts to 2 and the
    ''' service module flag in Config(0) is on. It does nothing under Uygulama.NETSIS, and a blank
    ''' code stops with a prompt.
    ''' </summary>
    Private Sub btnEskiHizmet_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEskiHizmet.ItemClick
        Try
            Dim StkKod As String = UserTopluTalep1.GridViewSatTalepTop.GetFocusedRowCellValue("TALSTKKOD").ToString.Trim
            If StkKod = "" Then
                Msg.Mesaj("Lütfen  Hizmet Seçimi Yapınız ...", True)
                Exit Sub
            End If

            If ObredexCommon.Islemler.Uygulama = ObredexCommon.Obredex.Enums.Uygulama.NETSIS Then

            Else

                ' The type is read only in this branch, so non-numeric text throws here and goes
                ' to Msg.Hata.
                Dim KodTipi As ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi = UserTopluTalep1.GridViewSatTalepTop.GetFocusedRowCellValue("TALKODTIP").ToString
                If KodTipi = 2 Then
                    If ObredexCommon.Islemler.Config(0).MdlHizmet = True Then
                        Dim hizmet As New ObredexForms.FrmHizmetKarti
                        hizmet.eski_hizmet(StkKod)
                        hizmet.ShowDialog()
                    End If

                End If

            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Lists special codes and writes the first selection, trimmed, into TALOZKOD1 of the focused
    ''' row; the save copies it into the request.
    ''' </summary>
    Private Sub secOzkod_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)

        Try


            ' The list is opened with 9 and the SATINALMA module, as the call stands.
            Dim Frm As New ObredexForms.FrmListOzkod(9, ObredexCommon.Obredex.Enums.Moduller.SATINALMA)

            If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                UserTopluTalep1.GridViewSatTalepTop.SetFocusedRowCellValue("TALOZKOD1", Frm.Result(0).OzKod.ToString.Trim)
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try


    End Sub

    ''' <summary>
    ''' Closes the form and ignores any error raised while closing.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Try
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Input to YeniTalep, one object per new grid row. TalNo, StkKod, StkCinsi, Birim, Miktar,
    ''' Kaynak and KaynakId are copied into the matching SATTALEP columns. KodTipi is carried along,
    ''' but YeniTalep types every row as Stok.
    ''' </summary>
    Public Class TalepModel
        Public Property TalNo As String
        Public Property KodTipi As SatinalmaKodTipi
        Public Property StkKod As String
        Public Property StkCinsi As String
        Public Property Birim As String
        Public Property Miktar As Decimal
        Public Property Kaynak As Moduller
        Public Property KaynakId As Integer
    End Class
End Class
