' Fills the focused row of the purchase-request grid (GridViewSatTalepTop) with stock, customer,
' depot and currency data, loads whole request batches into the shared table Dt, and keeps the
' side panels in step with the focused row. Lookups query either the Netsis tables (TBLCASABIT,
' TBLSTSABIT) or the native ones (CARKART, STKKART), chosen by Uygulama. When a typed code is not
' found, a picker dialog opens and the chosen code is fed back into the same lookup. Programmatic
' cell writes are wrapped in YanBekle = True/False. Stock lookups end in StokAlisGetir for
' lead-time dates and in StkDetay for the balance panel.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports ObredexCommon
Imports ObredexCommon.Islemler
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Params
Imports ObredexCommon.Obredex.Satinalma
Imports ObredexCommon.Obredex.Yetki

Partial Public Class userTopluTalep
	Inherits System.Windows.Forms.UserControl

	''' <summary>
	''' Looks up a customer code and writes its trimmed code and name into TALCARKOD and TALCARUNVAN
	''' of the focused row. Netsis and TTECH read TBLCASABIT through dbo.TRK; any other application
	''' reads CARKART. Errors are shown through Msg.Hata rather than rethrown.
	''' </summary>
	Public Sub CariGetir(ByVal Kod As String)
		Try
			Dim V1 As New SqlConnection(Command.Connection.ConnectionString)
			If V1.State = 1 Then V1.Close()
			V1.Open()
			Dim V2 As New SqlCommand
			V2.Connection = V1

			If Uygulama = Obredex.Enums.Uygulama.Netsis OrElse Uygulama = Obredex.Enums.Uygulama.TTECH Then
				V2.CommandText = "select TOP 1 dbo.TRK(CARI_KOD) AS CARI_KOD,dbo.TRK(CARI_ISIM) AS CARI_ISIM from TBLCASABIT WHERE CARI_KOD=@Kod"
				V2.Parameters.AddWithValue("@Kod", If(Kod, ""))
				Dim Dr As SqlDataReader = V2.ExecuteReader
				' A missing code opens the matching customer list; picking a row re-enters
				' CariGetir with that code, which then opens its own connection. Cancelling the
				' dialog leaves the row unchanged.
				If Dr.Read Then
					' YanBekle is True only while these two cells are written programmatically.
					YanBekle = True
					GridViewSatTalepTop.SetFocusedRowCellValue("TALCARKOD", Dr.Item("CARI_KOD").ToString.Trim)
					GridViewSatTalepTop.SetFocusedRowCellValue("TALCARUNVAN", Dr.Item("CARI_ISIM").ToString.Trim)
					YanBekle = False
					Dr.Close()
				Else
					Dr.Close()
					Dim CarKartLst As New ObredexCariForms.FrmListNCarKart(True)
					If CarKartLst.ShowDialog = DialogResult.OK Then
						CariGetir(CarKartLst.Result(0).CARI_KOD.ToString.Trim)
					End If
				End If
			Else
				V2.CommandText = "select TOP 1 * from CARKART WHERE CARKOD=@Kod"
				V2.Parameters.AddWithValue("@Kod", If(Kod, ""))
				Dim Dr As SqlDataReader = V2.ExecuteReader
				If Dr.Read Then
					YanBekle = True
					GridViewSatTalepTop.SetFocusedRowCellValue("TALCARKOD", Dr.Item("CARKOD").ToString.Trim)
					GridViewSatTalepTop.SetFocusedRowCellValue("TALCARUNVAN", Dr.Item("CARUNVAN").ToString.Trim)
					YanBekle = False
					Dr.Close()
				Else
					Dr.Close()
					Dim CarKartLst As New ObredexCariForms.FrmListCarKart(True)
					If CarKartLst.ShowDialog = DialogResult.OK Then
						CariGetir(CarKartLst.Result(0).CarKod.ToString.Trim)
					End If
				End If
			End If
			If V1.State = 1 Then V1.Close()

		Catch ex As Exception
			Msg.Hata(ex)
		End Try

	End Sub
	''' <summary>
	''' Same lookup pattern as CariGetir, applied to stock: it fills TALSTKKOD, TALSTKCINS and
	''' TALSTKBRM, then refreshes the balance panel through StkDetay. Only Netsis uses TBLSTSABIT
	''' here, so TTECH reads STKKART.
	''' </summary>
	Public Sub StokGetir(ByVal Kod As String)
		Try
			Dim V1 As New SqlConnection(Command.Connection.ConnectionString)
			If V1.State = 1 Then V1.Close()
			V1.Open()
			Dim V2 As New SqlCommand
			V2.Connection = V1
			If Uygulama = Obredex.Enums.Uygulama.Netsis Then
				' The Netsis branch sets only the first unit and does not touch Carpan, Bolen or
				' the lead-time dates.
				V2.CommandText = "select TOP 1 dbo.TRK(STOK_KODU) AS STOK_KODU,dbo.TRK(STOK_ADI) AS STOK_ADI,OLCU_BR1 from TBLSTSABIT WHERE STOK_KODU=@Kod"
				V2.Parameters.AddWithValue("@Kod", If(Kod, ""))
				Dim Dr As SqlDataReader = V2.ExecuteReader
				If Dr.Read Then
					YanBekle = True
					GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKKOD", Dr.Item("STOK_KODU").ToString.Trim)
					GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKCINS", Dr.Item("STOK_ADI").ToString.Trim)
					GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKBRM", Dr.Item("OLCU_BR1").ToString.Trim)
					YanBekle = False
					Dr.Close()
				Else
					Dr.Close()
					Dim StokLst As New ObredexStokForms.FrmListStk(True)
					If StokLst.ShowDialog = DialogResult.OK Then
						StokGetir(StokLst.Result(0).StkKod.ToString.Trim)
					End If
				End If
			Else
				V2.CommandText = "select TOP 1 * from STKKART WITH(NOLOCK) WHERE STKKOD=@Kod"
				V2.Parameters.AddWithValue("@Kod", If(Kod, ""))
				Dim Dr As SqlDataReader = V2.ExecuteReader
				If Dr.Read Then
					YanBekle = True
					GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKKOD", Dr.Item("STKKOD").ToString.Trim)
					GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKCINS", Dr.Item("STKCINSI").ToString.Trim)
					GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKBRM", Dr.Item("STKBIRIM").ToString.Trim)
					GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKBRM2", Dr.Item("STKBIRIM2").ToString.Trim)
					' Carpan and Bolen hold the second-unit factors from the card, and a stored 0
					' is replaced by 1. For example, STKBRM2CAR = 0 with STKBRM2BOL = 12 ends as
					' Carpan 1, Bolen 12.
					Carpan = Dr.Item("STKBRM2CAR").ToString
					Bolen = Dr.Item("STKBRM2BOL").ToString
					If Carpan = 0 Then Carpan = 1
					If Bolen = 0 Then Bolen = 1
					YanBekle = False
					Dr.Close()
					' Runs after the reader is closed. It receives the code as typed, not the
					' trimmed card code.
					StokAlisGetir(Kod)
				Else
					Dr.Close()
					Dim StokLst As New ObredexStokForms.FrmListStk(True)
					If StokLst.ShowDialog = DialogResult.OK Then
						StokGetir(StokLst.Result(0).StkKod.ToString.Trim)
					End If
				End If
			End If
			If V1.State = 1 Then V1.Close()
			StkDetay()
		Catch ex As Exception
			Msg.Hata(ex)
		End Try
	End Sub
	''' <summary>
	''' Loads the min/max quantity and lead days for a stock code from STKREZERV and derives the
	''' purchase date from them. It runs only when the GTalepStokKontrolKullan parameter is 1. Rows
	''' whose TALKODTIP is Hizmet get all three values reset to 0 and their dates are left alone.
	''' </summary>
	Public Sub StokAlisGetir(ByVal stkkod As String)
		Try
			If ParamList.Satinalma.GTalepStokKontrolKullan = 1 Then
				If CInt(GridViewSatTalepTop.GetFocusedRowCellValue("TALKODTIP").ToString.Trim) <> SatinalmaKodTipi.Hizmet Then

					Dim cns As New SqlConnection
					cns.ConnectionString = Command.Connection.ConnectionString
					If cns.State = 1 Then cns.Close()
					cns.Open()
					Dim cm As New SqlCommand
					cm.Connection = cns
					' SirketName is concatenated in as the database part of a three-part name;
					' only the stock code is a parameter.
					cm.CommandText = "SELECT * FROM " & SirketName & "..STKREZERV WITH(NOLOCK) WHERE STKREZSTKKOD=@StkKod"
					cm.Parameters.AddWithValue("@StkKod", If(stkkod, ""))
					Dim dr As SqlDataReader = cm.ExecuteReader
					If dr.Read Then
						MinMiktar = CDec(dr("STKREZGIRSIPMINMIK")).ToString
						MaxMiktar = CDec(dr("STKREZGIRSIPMAXMIK")).ToString
						TedarikGun = CDec(dr("STKREZGIRSIPTEMGUN")).ToString
						dr.Close()
					Else
						' A stock with no STKREZERV row is treated as having no limits and no lead
						' time.
						MinMiktar = 0D
						MaxMiktar = 0D
						TedarikGun = 0D
						dr.Close()
					End If
					If cns.State = 1 Then cns.Close()

					' With no lead time, TALSATONTAR equals the request date. An empty TALTALEPTAR
					' falls back to the current moment and is written back, so both cells end up
					' filled.
					If TedarikGun = 0 Then
						Dim TalepTar As Object = GridViewSatTalepTop.GetFocusedRowCellValue("TALTALEPTAR")
						Dim BsTar As Date
						If TalepTar Is Nothing OrElse IsDBNull(TalepTar) Then
							BsTar = Date.Now
						Else
							BsTar = TalepTar
						End If
						YanBekle = True
						GridViewSatTalepTop.SetFocusedRowCellValue("TALSATONTAR", BsTar)
						GridViewSatTalepTop.SetFocusedRowCellValue("TALTALEPTAR", BsTar)
						YanBekle = False
					Else
						Dim TalepTar As Object = GridViewSatTalepTop.GetFocusedRowCellValue("TALTALEPTAR")
						Dim BsTar As Date
						If TalepTar Is Nothing OrElse IsDBNull(TalepTar) Then
							BsTar = Date.Now
						Else
							BsTar = TalepTar
						End If
						YanBekle = True
						' TALSATONTAR is the request date moved back by TedarikGun days. For
						' example, with TedarikGun 5 and a request date ten days from now,
						' TALSATONTAR becomes five days from now.
						GridViewSatTalepTop.SetFocusedRowCellValue("TALSATONTAR", BsTar.AddDays(-TedarikGun))
						GridViewSatTalepTop.SetFocusedRowCellValue("TALTALEPTAR", BsTar)
						YanBekle = False
					End If

				Else
					MinMiktar = 0D
					MaxMiktar = 0D
					TedarikGun = 0D
				End If
			End If
		Catch ex As Exception
			Msg.Hata(ex)
		End Try
	End Sub
	''' <summary>
	''' Replaces Dt's contents with one new unsaved SATTALEP row per TalepModel and binds the grid
	''' to Dt. The WHERE 1=0 query returns no rows, so Fill only supplies the column schema.
	''' </summary>
	Public Sub YeniTalep(ByVal Talep As List(Of TalepModel))
		Try
			Dim cns As New SqlConnection(Command.Connection.ConnectionString)
			If cns.State = 1 Then cns.Close()
			cns.Open()
			Dim cm1 As New SqlCommand
			cm1.Connection = cns
			cm1.CommandText = "select * from SATTALEP WITH(NOLOCK) WHERE 1=0"
			Dim da As New SqlDataAdapter(cm1)

			Dt.Rows.Clear()
			da.Fill(Dt)

			Dim k As Integer = 0
			For Each T As TalepModel In Talep
				' Every row is typed as Stok, stamped with the current user and time, and inserted
				' at index k, which keeps the grid order the same as the input list.
				Dim dr As DataRow = Dt.NewRow()
				dr("TALKODTIP") = SatinalmaKodTipi.Stok
				dr("TALSTKKOD") = T.StkKod
				dr("TALSTKCINS") = T.StkCinsi
				dr("TALSTKBRM") = T.Birim
				dr("TALMIKTAR") = T.Miktar
				dr("TALNO") = T.TalNo
				dr("TALTALEPEDEN") = KulKod
				dr("TALTAR") = Now
				dr("TALKAYNAK") = T.Kaynak
				dr("TALKAYNAKID") = T.KaynakId
				Dt.Rows.InsertAt(dr, k)
				k += 1
			Next
			GridControl1.DataSource = Dt
			If cns.State = 1 Then cns.Close()
			' Clearing Bekle signals that the batch load has finished.
			Bekle = False
		Catch ex As Exception
			Msg.Hata(ex)
		End Try
	End Sub
	''' <summary>
	''' Loads saved requests by TALID into Dt, one query per id, and binds the grid. Dt is not
	''' cleared here, so any loaded rows are appended to whatever Dt already holds; ids with no
	''' match add nothing.
	''' </summary>
	Public Sub Eski(ByVal TalId As List(Of Integer))
		Try
			Dim cns As New SqlConnection(Command.Connection.ConnectionString)
			If cns.State = 1 Then cns.Close()
			cns.Open()
			Dim cm1 As New SqlCommand
			cm1.Connection = cns
			cm1.CommandText = "select * from SATTALEP WITH(NOLOCK) WHERE 1=0"
			Dim da As New SqlDataAdapter(cm1)
			da.Fill(Dt)
			GridControl1.DataSource = Dt
			Dim dr As SqlDataReader = Nothing
			For Each i As Integer In TalId
				cm1.CommandText = "select * FROM SATTALEP WITH(NOLOCK) WHERE TALID=@TalId"
				' The command object is reused, so the previous @TalId must be removed before the
				' next one is added.
				cm1.Parameters.Clear()
				cm1.Parameters.AddWithValue("@TalId", i)
				dr = cm1.ExecuteReader
				If dr.HasRows Then
					Dt.Load(dr)
					dr.Close()
				Else
					dr.Close()
				End If
			Next
			If cns.State = 1 Then cns.Close()
			Bekle = False
		Catch ex As Exception
			Msg.Hata(ex)
		End Try
	End Sub

	''' <summary>
	''' Writes the picked depot code into TALDEPO of the focused row.
	''' </summary>
	Private Sub RepositoryItemButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
		Try
			Dim Frm As New ObredexForms.FrmListDepo
			If Frm.ShowDialog = DialogResult.OK Then
				GridViewSatTalepTop.SetFocusedRowCellValue("TALDEPO", Frm.Result(0).DepKod.Trim)
			End If
		Catch ex As Exception
			Msg.Hata(ex)
		End Try
	End Sub
	''' <summary>
	''' Only Netsis uses the Netsis customer list here; every other application, TTECH included,
	''' uses the CARKART list. Both routes go through CariGetir.
	''' </summary>
	Private Sub secCarKod_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles secCarKod.ButtonClick
		Try
			If Uygulama = Obredex.Enums.Uygulama.Netsis Then
				Dim NetsisCarKartLst As New ObredexCariForms.FrmListNCarKart(True)
				If NetsisCarKartLst.ShowDialog = DialogResult.OK Then
					CariGetir(NetsisCarKartLst.Result(0).CARI_KOD.ToString.Trim)
				End If
			Else
				Dim CarKartLst As New ObredexCariForms.FrmListCarKart(True)
				If CarKartLst.ShowDialog = DialogResult.OK Then
					CariGetir(CarKartLst.Result(0).CarKod.ToString.Trim)
				End If
			End If

		Catch ex As Exception
			Msg.Hata(ex)
		End Try
	End Sub

	''' <summary>
	''' Chooses the item picker from the focused row's TALKODTIP and does nothing when the type is
	''' empty. Exceptions are swallowed silently.
	''' </summary>
	Private Sub secStkKod_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles secStkKod.ButtonClick
		Try
			Dim T As String = GridViewSatTalepTop.GetRowCellValue(GridViewSatTalepTop.FocusedRowHandle, "TALKODTIP").ToString.Trim
			If T = "" Then Exit Sub
			If Uygulama = Obredex.Enums.Uygulama.Netsis Then
				' For Netsis, a stock-group filter is picked per code type.
				Dim Sart = ""
				Select Case T
					Case SatinalmaKodTipi.Hizmet
						Sart = NetsisStokGrup.SartHizmet
					Case SatinalmaKodTipi.Sekil
						Sart = NetsisStokGrup.SartSarf
					Case SatinalmaKodTipi.Stok
						Sart = NetsisStokGrup.SartHammadde
				End Select
			Else

				Select Case T
					Case SatinalmaKodTipi.Hizmet
						' A service is written straight into the row without a lookup, so
						' StokAlisGetir and StkDetay are not run for it.
						Dim HizmetLst As New ObredexForms.FrmListHizmet(True)
						If HizmetLst.ShowDialog = DialogResult.OK Then
							YanBekle = True
							GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKKOD", HizmetLst.Result(0).HizKod.ToString.Trim)
							GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKCINS", HizmetLst.Result(0).HizAdi.ToString.Trim)
							GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKBRM", HizmetLst.Result(0).HizBirim.Trim)
							YanBekle = False
						End If

					' Every non-service type goes through StokGetir, which also sets the unit
					' factors and the lead-time dates.
					Case Else
						Dim StokLst As New ObredexStokForms.FrmListStk(True)
						If StokLst.ShowDialog = DialogResult.OK Then
							StokGetir(StokLst.Result(0).StkKod.ToString.Trim)
						End If
				End Select
			End If
		Catch ex As Exception

		End Try
	End Sub
	''' <summary>
	''' On every focus change the balance panel is refreshed. The detail and card buttons are
	''' enabled only for a real data row, meaning a handle of zero or more. Attached documents are
	''' loaded from SatinalmaPath plus TALNO when the row has a request number.
	''' </summary>
	Private Sub GridView1_FocusedRowObjectChanged(sender As Object, e As FocusedRowObjectChangedEventArgs) Handles GridViewSatTalepTop.FocusedRowObjectChanged
		Try
			StkDetay()
			If GridViewSatTalepTop.FocusedRowHandle >= 0 Then
				btnUrunDetay.Enabled = True
				btnUrunKarti.Enabled = True
				Dim TalNo As String = GridViewSatTalepTop.GetFocusedRowCellValue("TALNO").ToString.Trim
				If TalNo = "" Then Exit Sub
				Me.UserDocument1.Getir(Path.SatinalmaPath & TalNo, True)
			Else
				btnUrunDetay.Enabled = False
				btnUrunKarti.Enabled = False
			End If

		Catch ex As Exception

		End Try
	End Sub

	''' <summary>
	''' Shows the focused row's stock name as the group caption, or "..." when it has no stock code,
	''' and asks UserStokBakiye1 for that code's balances. With no data row focused, the balance
	''' grid is emptied instead.
	''' </summary>
	Public Sub StkDetay()
		Try
			If GridViewSatTalepTop.FocusedRowHandle >= 0 Then
				Dim StkKod As String = GridViewSatTalepTop.GetFocusedRowCellValue("TALSTKKOD").ToString.Trim
				Dim StkCinsi As String = GridViewSatTalepTop.GetFocusedRowCellValue("TALSTKCINS").ToString.Trim
				If StkKod = "" Then
					GroupControl1.Text = "..."
				Else
					GroupControl1.Text = StkCinsi
				End If
				UserStokBakiye1.Getir(StkKod)
			Else
				UserStokBakiye1.GridControl1.DataSource = ""
				GroupControl1.Text = "..."
			End If

		Catch ex As Exception
			Msg.Hata(ex)
		End Try
	End Sub
	''' <summary>
	''' Opens the stock detail form only after the current user's permission code passes the
	''' DetayStokKartBilgi check; without it, nothing happens.
	''' </summary>
	Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
		Try
			Dim yetki As New Controls(KulInfo.KULYETKIKOD, Command)

			If yetki.Stok(Obredex.Yetki.Stok.DetayStokKartBilgi, True) Then
				Dim StkKod As String = GridViewSatTalepTop.GetFocusedRowCellValue("TALSTKKOD").ToString.Trim
				Dim StkKart As New ObredexStokForms.FrmDetayStk(StkKod)
				StkKart.ShowDialog()
			Else
				Exit Sub
			End If
		Catch ex As Exception
		End Try
	End Sub
	''' <summary>
	''' Writes the picked currency code into TALDOVTUR.
	''' </summary>
	Private Sub secDovizKodu_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles secDovizKodu.ButtonClick
		Try
			Dim FrmDoviz As New ObredexForms.FrmListDovizKod
			If FrmDoviz.ShowDialog = DialogResult.OK Then
				GridViewSatTalepTop.SetFocusedRowCellValue("TALDOVTUR", FrmDoviz.Result(0).DovKod)
			End If
		Catch ex As Exception
			Msg.Hata(ex)
		End Try
	End Sub
	''' <summary>
	''' Passes the grid view and a fixed title to the export form, which shows the current grid
	''' contents. Errors are ignored.
	''' </summary>
	Private Sub BarButtonItem10_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDisaVer.ItemClick
		Try
			Dim LstExport = New ObredexForms.FrmExport(Me.GridViewSatTalepTop, "Satınalma Kalem Listesi")
			LstExport.ShowDialog()
		Catch ex As Exception

		End Try
	End Sub

	''' <summary>
	''' Opens the card that fits the row's code type, as a non-modal form. Stok and Sekil open the
	''' stock card when the MdlUrun module is on, and Hizmet opens the service card when MdlHizmet
	''' is on. An empty code stops with a message first.
	''' </summary>
	Private Sub BarButtonItem9_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUrunKarti.ItemClick
		Try
			Dim stok As String = GridViewSatTalepTop.GetFocusedRowCellValue("TALSTKKOD").ToString.Trim
			If stok = "" Then
				Msg.Mesaj("Lütfen Ürün Seçimi Yapınız ...", True)
				Exit Sub
			End If
			Select Case CInt(GridViewSatTalepTop.GetFocusedRowCellValue("TALKODTIP").ToString)
				Case SatinalmaKodTipi.Stok
					If Config(0).MdlUrun Then
						Dim Control As New ObredexStokForms.FrmStkKart()
						Control.Eski_stok(stok)
						Control.Show()
					End If
				Case SatinalmaKodTipi.Sekil
					If Config(0).MdlUrun Then
						Dim Control As New ObredexStokForms.FrmStkKart()
						Control.Eski_stok(stok)
						Control.Show()
					End If
				Case SatinalmaKodTipi.Hizmet
					If Config(0).MdlHizmet Then
						Dim Control As New ObredexForms.FrmHizmetKarti()
						Control.eski_hizmet(stok)
						Control.Show()
					End If
			End Select
		Catch ex As Exception
			Msg.Hata(ex)
		End Try
	End Sub
	''' <summary>
	''' Hides the three stock-card related bar buttons under Netsis and shows them otherwise, so it
	''' must be called after Uygulama is set.
	''' </summary>
	Public Sub NetsisGoster()
		Try
			If Uygulama = Obredex.Enums.Uygulama.Netsis Then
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
End Class
