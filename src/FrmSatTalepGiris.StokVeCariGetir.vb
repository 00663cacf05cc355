' Looks up stock items, services and accounts for a purchase request entry form and copies their
' code, name and unit into the form's editors. Islemler.Uygulama picks one of two table sets:
' TBLSTSABIT/TBLCASABIT in Ebat mode, and STKKART/HIZMET/CARKART/SATKART otherwise. Enter on a
' code field counts rows whose code plus name contains the typed text. Exactly one match is loaded
' directly; otherwise a picker opens and its first result is passed to StokGetir or CariGetir.
' Every method shares the Baglan connection, so each one closes it before reopening and closes it
' again before handing off to another loader. Carpan and Bolen feed the second-quantity
' calculation, and any text change sets Bekle, which FormClosing checks.
Imports ObredexCommon
Imports DevExpress.XtraEditors
Imports Bunifu
Imports DevExpress.XtraEditors.Controls
Imports ObredexCommon.Obredex
Imports System.Drawing.Printing
Imports System.ComponentModel.DataAnnotations
Imports System.Data.SqlClient
Imports ObredexCommon.Obredex.Check
Imports ObredexStokForms
Imports ObredexForms
Imports ObredexCariForms


Partial Public Class FrmSatTalepGiris
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Loads one item by exact code into txtStkKod, txtStkCinsi and txtBirim. The table and columns
    ''' depend on the mode and on IKodTip. In Ebat mode a missing code leaves the fields as they
    ''' were, and only Stok and Hizmet run a query. In the other mode a missing code opens a picker
    ''' and calls this method again with the chosen code.
    ''' </summary>
    Public Sub StokGetir(StkKod As String, IKodTip As Obredex.Satinalma.SatinalmaKodTipi)
        Try
            ' Closing first lets the shared connection be opened cleanly, whatever state an
            ' earlier call left it in.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim komut As New SqlCommand
            komut.Connection = Baglan
            ' A Nothing code is sent as an empty string, so the parameter always carries a value.
            komut.Parameters.AddWithValue("@StkKod", If(StkKod, ""))

            If Islemler.Uygulama = Obredex.Enums.Uygulama.Ebat Then
                If IKodTip = Obredex.Satinalma.SatinalmaKodTipi.Stok Then
                    ' ISNULL turns a missing PAY_1 or PAYDA_1 into 0, and the zero checks below
                    ' then replace it with 1.
                    komut.CommandText = "select TOP 1 STOK_KODU as STKKOD, dbo.TRK(STOK_ADI) STKCINSI, dbo.TRK(OLCU_BR1) STKBIRIM," &
 "ISNULL(PAY_1,0) AS STKBRM2CAR, " & vbCrLf &
 "ISNULL(PAYDA_1,0) AS STKBRM2BOL, dbo.TRK(KOD_1) STKOZKOD1, dbo.TRK(KOD_2) STKOZKOD2, dbo.TRK(KOD_3) STKOZKOD3 " &
 "from TBLSTSABIT WITH(NOLOCK) WHERE STOK_KODU=@StkKod"
                    Dim Sread = komut.ExecuteReader
                    If Sread.Read = True Then
                        txtStkKod.Text = Sread("STKKOD").ToString
                        txtStkCinsi.Text = Sread("STKCINSI").ToString
                        txtBirim.Text = Sread("STKBIRIM").ToString
                        ' The values are read as strings and converted on assignment to the Carpan
                        ' and Bolen fields.
                        Carpan = Sread("STKBRM2CAR").ToString
                        Bolen = Sread("STKBRM2BOL").ToString
                        If Carpan = 0 Then Carpan = 1
                        If Bolen = 0 Then Bolen = 1
                        Dim Ozel1 = Sread("STKOZKOD1").ToString.Trim
                        Dim Ozel2 = Sread("STKOZKOD2").ToString.Trim
                        Dim Ozel3 = Sread("STKOZKOD3").ToString.Trim
                        Sread.Close()
                        ' With no first quantity, the second quantity is reset to 0.
                        If txtmiktar.EditValue Is Nothing Then
                            ' IsCalculating stays True only while txtMiktar2 is written from code.
                            IsCalculating = True
                            txtMiktar2.EditValue = 0D
                            IsCalculating = False
                        Else
                            IsCalculating = True
                            ' When both values are 1, including when both were stored as 0 or
                            ' null, no conversion is applied and the second quantity is 0, not a
                            ' copy of the first.
                            If Carpan = 1 And Bolen = 1 Then
                                txtMiktar2.EditValue = 0
                            Else
                                ' Second quantity = quantity × divisor ÷ factor, as in the edit
                                ' handlers. For example, 10 × 12 ÷ 1 gives 120, and 10 × 1 ÷ 4 gives 2.5.
                                txtMiktar2.EditValue = CDec(txtmiktar.EditValue) * Bolen / Carpan
                            End If
                            IsCalculating = False
                        End If

                        ' The connection is closed on both outcomes. In Ebat mode a missing code
                        ' shows no picker.
                        If Baglan.State = ConnectionState.Open Then Baglan.Close()
                    Else
                        Sread.Close()
                        If Baglan.State = ConnectionState.Open Then Baglan.Close()
                    End If
                ElseIf IKodTip = Obredex.Satinalma.SatinalmaKodTipi.Hizmet Then
                    ' Ebat services come from the same stock table, limited to GRUP_KODU 'HIZMET',
                    ' so a stock code outside that group is not found. No unit factors are read,
                    ' so Carpan, Bolen and txtMiktar2 keep their earlier values.
                    komut.CommandText = "select TOP 1 STOK_KODU AS HIZKOD," &
                                "dbo.TRK(STOK_ADI) AS HIZADI, " &
                                "dbo.TRK(OLCU_BR1) AS HIZBIRIM " &
                                "from TBLSTSABIT WITH(NOLOCK) WHERE STOK_KODU=@StkKod AND GRUP_KODU='HIZMET'"

                    Dim Sread = komut.ExecuteReader
                    If Sread.Read = True Then
                        txtStkKod.Text = Sread("HIZKOD").ToString
                        txtStkCinsi.Text = Sread("HIZADI").ToString
                        txtBirim.Text = Sread("HIZBIRIM").ToString

                        Sread.Close()
                        If Baglan.State = ConnectionState.Open Then Baglan.Close()
                    Else
                        Sread.Close()
                        If Baglan.State = ConnectionState.Open Then Baglan.Close()
                    End If
                End If




            Else
                ' UrunHizmet is loaded from STKKART exactly like Stok, and this branch also fills
                ' txtBirim2.
                If IKodTip = Obredex.Satinalma.SatinalmaKodTipi.Stok Or IKodTip = Obredex.Satinalma.SatinalmaKodTipi.UrunHizmet Then
                    komut.CommandText = "select TOP 1 * from STKKART WITH(NOLOCK) WHERE STKKOD=@StkKod"

                    Dim Sread = komut.ExecuteReader
                    If Sread.Read = True Then
                        txtStkKod.Text = Sread("STKKOD").ToString
                        txtStkCinsi.Text = Sread("STKCINSI").ToString
                        txtBirim.Text = Sread("STKBIRIM").ToString
                        txtBirim2.Text = Sread("STKBIRIM2").ToString
                        Carpan = Sread("STKBRM2CAR").ToString
                        Bolen = Sread("STKBRM2BOL").ToString
                        If Carpan = 0 AndAlso Bolen = 0 Then
                        Else
                            If Carpan = 0 Then Carpan = 1
                            If Bolen = 0 Then Bolen = 1
                        End If

                        Dim Ozel1 = Sread("STKOZKOD1").ToString.Trim
                        Dim Ozel2 = Sread("STKOZKOD2").ToString.Trim
                        Dim Ozel4 = Sread("STKOZKOD4").ToString.Trim
                        Sread.Close()
                        ' When the purchasing parameter is 1, StokAlisGetir runs with the code
                        ' that was passed in. The reader is already closed at that point.
                        If Obredex.Params.ParamList.Satinalma.GTalepStokKontrolKullan = 1 Then StokAlisGetir(StkKod)
                        If txtmiktar.EditValue Is Nothing Then
                            IsCalculating = True
                            txtMiktar2.EditValue = 0D
                            IsCalculating = False
                        Else
                            IsCalculating = True
                            ' Both factors at 0 give a second quantity of 0 without dividing.
                            If Carpan = 0 AndAlso Bolen = 0 Then
                                txtMiktar2.EditValue = 0D
                            ElseIf Carpan = 1 And Bolen = 1 Then
                                txtMiktar2.EditValue = 0D
                            Else
                                ' For example, quantity 5 with Carpan 2 and Bolen 3 gives 5 × 3 ÷
                                ' 2 = 7.5.
                                txtMiktar2.EditValue = CDec(txtmiktar.EditValue) * Bolen / Carpan
                            End If
                            IsCalculating = False
                        End If

                        If Baglan.State = ConnectionState.Open Then Baglan.Close()
                    Else
                        Sread.Close()
                        ' The connection must be closed before the recursive call, because that
                        ' call opens it again.
                        If Baglan.State = ConnectionState.Open Then Baglan.Close()
                        ' A miss opens the stock picker. The first selected row is reloaded as
                        ' Stok, even when this call came in as UrunHizmet. Cancelling leaves the
                        ' fields unchanged.
                        Dim ListStk As New FrmListStk(True)
                        If ListStk.ShowDialog = Windows.Forms.DialogResult.OK Then
                            StokGetir(ListStk.Result(0).StkKod, Obredex.Satinalma.SatinalmaKodTipi.Stok)
                        End If
                    End If
                ElseIf IKodTip = Obredex.Satinalma.SatinalmaKodTipi.Hizmet Then
                    ' In this mode services have their own HIZMET table, keyed by HIZKOD.
                    komut.CommandText = "select TOP 1 * from HIZMET WITH(NOLOCK) WHERE HIZKOD=@StkKod"

                    Dim Sread = komut.ExecuteReader
                    If Sread.Read = True Then
                        txtStkKod.Text = Sread("HIZKOD").ToString
                        txtStkCinsi.Text = Sread("HIZADI").ToString
                        txtBirim.Text = Sread("HIZBIRIM").ToString

                        Sread.Close()
                        If Baglan.State = ConnectionState.Open Then Baglan.Close()
                    Else
                        Sread.Close()
                        If Baglan.State = ConnectionState.Open Then Baglan.Close()
                        ' A missing service code opens the service picker, and the chosen HizKod
                        ' is reloaded as Hizmet.
                        Dim ListStk As New FrmListHizmet(True)
                        If ListStk.ShowDialog = Windows.Forms.DialogResult.OK Then
                            StokGetir(ListStk.Result(0).HizKod, Obredex.Satinalma.SatinalmaKodTipi.Hizmet)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' On any error the connection is closed and the message is shown with its stack trace.
            ' Fields set before the error keep their new values.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Msg.Mesaj(ex.Message & vbCrLf & ex.StackTrace, True)
        End Try
    End Sub

    ''' <summary>
    ''' Finds the most recent SATTALEP row, by TALTAR, for the given code kind and item code. The
    ''' reader is closed whether or not a row exists.
    ''' </summary>
    Public Sub SonTalep(Tip As Obredex.Satinalma.SatinalmaKodTipi, Kod As String)
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim komut As New SqlCommand
            komut.Connection = Baglan
            ' The enum is sent as the text of its number. For example, a value of 2 is sent as "2"
            ' to compare with TALKODTIP.
            komut.Parameters.AddWithValue("@Tip", CStr(CInt(Tip)))
            komut.Parameters.AddWithValue("@Kod", If(Kod, ""))
            komut.CommandText = "select top 1 * from SATTALEP WHERE TALKODTIP=@Tip" & vbCrLf &
                "AND TALSTKKOD=@Kod order by TALTAR DESC"
            Dim OGread = komut.ExecuteReader
            If OGread.Read = True Then
                OGread.Close()

            Else
                OGread.Close()
            End If
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Loads an account by exact code into one pair of fields chosen by Tip. OnGorulen fills
    ''' txtOnCarKod/txtOnCarUnvan and Musteri fills txtCarKod/txtCarUnvan, so Tip must be one of
    ''' these two. CariTip matters only outside Ebat mode, where "Cari" reads CARKART and "Aday"
    ''' reads SATKART.
    ''' </summary>
    Public Sub CariGetir(CarKod As String, Tip As CarType, CariTip As String)
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim komut As New SqlCommand
            komut.Connection = Baglan
            komut.Parameters.AddWithValue("@CarKod", If(CarKod, ""))
            Dim OzelKod As ButtonEdit
            Dim OzelUnvan As TextEdit
            If Tip = CarType.OnGorulen Then
                OzelKod = txtOnCarKod
                OzelUnvan = txtOnCarUnvan
            ElseIf Tip = CarType.Musteri Then
                OzelKod = txtCarKod
                OzelUnvan = txtCarUnvan
            End If

            ' Ebat mode ignores CariTip and reads TBLCASABIT. A missing code leaves the fields
            ' untouched and shows no picker.
            If Islemler.Uygulama = Obredex.Enums.Uygulama.Ebat Then
                komut.CommandText = "select TOP 1 [CARI_KOD],dbo.TRK(CARI_ISIM) as CARI_ISIM from TBLCASABIT WITH(NOLOCK) WHERE CARI_KOD=@CarKod"
                Dim Oread = komut.ExecuteReader
                If Oread.Read = True Then
                    OzelKod.Text = Oread("CARI_KOD").ToString
                    OzelUnvan.Text = Oread("CARI_ISIM").ToString
                    Oread.Close()
                    If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Else
                    Oread.Close()
                    If Baglan.State = ConnectionState.Open Then Baglan.Close()

                End If
            Else
                ' The comparison is exact and case-sensitive. Any other CariTip text runs no
                ' query.
                If CariTip = "Cari" Then
                    komut.CommandText = "select TOP 1 * from CARKART WITH(NOLOCK) WHERE CARKOD=@CarKod"

                    Dim Oread = komut.ExecuteReader
                    If Oread.Read = True Then
                        OzelKod.Text = Oread("CARKOD").ToString
                        OzelUnvan.Text = Oread("CARUNVAN").ToString
                        Oread.Close()
                        If Baglan.State = ConnectionState.Open Then Baglan.Close()
                    Else
                        Oread.Close()
                        If Baglan.State = ConnectionState.Open Then Baglan.Close()
                        Dim Fcar As New FrmListCarKart(True)
                        If Fcar.ShowDialog = Windows.Forms.DialogResult.OK Then
                            ' The reload passes the same Tip, so the picked code fills the fields
                            ' this call began with. txtCarTip must have a selected item here.
                            CariGetir(Fcar.Result(0).CarKod, Tip, txtCarTip.SelectedItem.ToString.Trim)
                        End If
                    End If

                ElseIf CariTip = "Aday" Then
                    ' SATKOD and SATUNVAN are aliased to CARKOD and CARUNVAN, so the read below
                    ' uses the same column names as the CARKART branch.
                    komut.CommandText = "select TOP 1 SATKOD AS CARKOD,SATUNVAN AS CARUNVAN from SATKART WITH(NOLOCK) WHERE SATKOD=@CarKod"

                    Dim Oread = komut.ExecuteReader
                    If Oread.Read = True Then
                        OzelKod.Text = Oread("CARKOD").ToString
                        OzelUnvan.Text = Oread("CARUNVAN").ToString
                        Oread.Close()
                        If Baglan.State = ConnectionState.Open Then Baglan.Close()
                    Else
                        Oread.Close()
                        If Baglan.State = ConnectionState.Open Then Baglan.Close()
                        ' A missing candidate code opens the potential-account picker. The reload
                        ' takes CariTip from txtCarTip, not from the CariTip passed in.
                        Dim Fpot As New FrmListPotKart(FrmListPotKart.PotType.Potansiyel, True)
                        If Fpot.ShowDialog = Windows.Forms.DialogResult.OK Then
                            CariGetir(Fpot.Result(0).SatKod, Tip, txtCarTip.SelectedItem.ToString.Trim)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Errors close the connection and show the message with its stack trace, as in
            ' StokGetir.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Msg.Mesaj(ex.Message & vbCrLf & ex.StackTrace, True)
        End Try
    End Sub

    ''' <summary>
    ''' Enter on a non-empty code searches for it as a substring of code, space and name, with each
    ''' "*" turned into "%". For example, "VIDA*M8" matches '%VIDA%M8%'. A count of exactly 1 loads
    ''' that row directly. A count of 0 or more than 1 opens a picker with the typed text as its
    ''' search.
    ''' </summary>
    Private Sub txtStkKod_KeyDown(sender As Object, e As KeyEventArgs) Handles txtStkKod.KeyDown
        Try
            If txtStkKod.Text.Trim <> "" Then
                If e.KeyCode = Keys.Enter Then
                    If Baglan.State = ConnectionState.Open Then Baglan.Close()
                    Baglan.Open()
                    Dim komut As New SqlCommand
                    komut.Connection = Baglan
                    komut.Parameters.AddWithValue("@Ara", Replace(txtStkKod.Text.Trim, "*", "%"))
                    Dim sayi As Integer
                    ' With no kind selected, Stok is set. Only UrunHizmet and Hizmet have cases
                    ' below, so Stok and any other value run no search.
                    If txtKodTip.EditValue Is Nothing Then txtKodTip.EditValue = Obredex.Satinalma.SatinalmaKodTipi.Stok
                    Select Case txtKodTip.EditValue
                        Case Obredex.Satinalma.SatinalmaKodTipi.UrunHizmet
                            komut.CommandText = "select count(*) FROM STKKART WITH(NOLOCK) WHERE STKKOD + ' ' + STKCINSI LIKE '%' + @Ara +'%'"
                            ' ExecuteScalar's count is converted to Integer for the single-match
                            ' test.
                            sayi = komut.ExecuteScalar

                            If sayi = 1 Then
                                komut.CommandText = "select top 1 STKKOD FROM STKKART WITH(NOLOCK) WHERE STKKOD + ' ' + STKCINSI LIKE '%' + @Ara +'%'"
                                Dim Sread = komut.ExecuteReader
                                If Sread.Read = True Then
                                    Dim StkKod = Sread("STKKOD").ToString
                                    Sread.Close()
                                    If Baglan.State = ConnectionState.Open Then Baglan.Close()
                                    ' The connection is closed first because StokGetir opens it
                                    ' itself. A single UrunHizmet match is loaded as Stok.
                                    StokGetir(StkKod, Obredex.Satinalma.SatinalmaKodTipi.Stok)
                                Else
                                    Sread.Close()
                                    If Baglan.State = ConnectionState.Open Then Baglan.Close()
                                End If
                            Else
                                ' No match or several matches open the stock picker, pre-filled
                                ' with the typed text, and the chosen code is loaded as Stok.
                                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                                Dim ListStk As New FrmListStk(True)
                                ListStk.txtAra.Text = txtStkKod.Text.Trim
                                If ListStk.ShowDialog = Windows.Forms.DialogResult.OK Then
                                    StokGetir(ListStk.Result(0).StkKod, Obredex.Satinalma.SatinalmaKodTipi.Stok)
                                End If
                            End If

                        ' Services use the same count-then-load flow against HIZMET on HIZKOD and
                        ' HIZADI.
                        Case Obredex.Satinalma.SatinalmaKodTipi.Hizmet
                            komut.CommandText = "select count(*) FROM HIZMET WITH(NOLOCK) WHERE HIZKOD + ' ' + HIZADI LIKE '%' + @Ara +'%'"
                            sayi = komut.ExecuteScalar
                            If sayi = 1 Then
                                komut.CommandText = "select top 1 HIZKOD FROM HIZMET WITH(NOLOCK) WHERE HIZKOD + ' ' + HIZADI LIKE '%' + @Ara +'%'"
                                Dim Sread = komut.ExecuteReader
                                If Sread.Read = True Then
                                    Dim StkKod = Sread("HIZKOD").ToString
                                    Sread.Close()
                                    If Baglan.State = ConnectionState.Open Then Baglan.Close()
                                    StokGetir(StkKod, Obredex.Satinalma.SatinalmaKodTipi.Hizmet)
                                Else
                                    Sread.Close()
                                    If Baglan.State = ConnectionState.Open Then Baglan.Close()
                                End If
                            Else
                                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                                Dim ListStk As New FrmListHizmet(True)
                                ListStk.txtara.Text = txtStkKod.Text.Trim
                                If ListStk.ShowDialog = Windows.Forms.DialogResult.OK Then
                                    StokGetir(ListStk.Result(0).HizKod, Obredex.Satinalma.SatinalmaKodTipi.Hizmet)
                                End If
                            End If
                    End Select
                End If
            Else
                ' When the code is empty, any key clears the name and unit. Other fields, such as
                ' txtBirim2, keep their values.
                txtStkCinsi.Text = ""
                txtBirim.Text = ""
            End If
        Catch ex As Exception
            Msg.Mesaj(ex.Message & vbCrLf & ex.StackTrace, True)
        End Try
    End Sub

    ''' <summary>
    ''' Any text change in the listed editors sets Bekle. Nothing here resets it, and FormClosing
    ''' reads it to warn about unsaved input.
    ''' </summary>
    Private Sub TextEdit3_TextChanged(sender As Object, e As EventArgs) Handles txtStkCinsi.TextChanged, txtBirim.TextChanged, txtTalepNo.TextChanged, txtTalepEden.TextChanged, txtTalepEdilenTarih.TextChanged, txtTalepTar.TextChanged, txtStkKod.TextChanged, txtOzelKod1.TextChanged, txtOnCarUnvan.TextChanged, txtOnCarKod.TextChanged, txtKaynakId.TextChanged, txtDovizKodu.TextChanged, txtDepo.TextChanged, txtBirimFiyat.TextChanged, txtBirimAmiri.TextChanged, txtBirim2.TextChanged, txtAciklama3.TextChanged, txtAciklama2.TextChanged, txtAciklama1.TextChanged, txtAciklama.TextChanged, txtMiktar2.TextChanged, txtKodTip.TextChanged, txtCarUnvan.TextChanged, txtCarKod.TextChanged
        Try
            Bekle = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Works like the stock-code search, but for accounts, and it always fills the customer fields
    ''' (Musteri) with CariTip "Cari". The table and picker depend on the mode: Ebat uses TBLCASABIT
    ''' with FrmListNCarKart, and the other mode uses CARKART with FrmListCarKart.
    ''' </summary>
    Private Sub txtCarKod_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCarKod.KeyDown
        Try
            If txtCarKod.Text.Trim <> "" Then
                If e.KeyCode = Keys.Enter Then
                    If Baglan.State = ConnectionState.Open Then Baglan.Close()
                    Baglan.Open()
                    Dim komut As New SqlCommand
                    komut.Connection = Baglan
                    komut.Parameters.AddWithValue("@Ara", Replace(txtCarKod.Text.Trim, "*", "%"))
                    Dim sayi As Integer
                    If Islemler.Uygulama = Obredex.Enums.Uygulama.Ebat Then
                        komut.CommandText = "select count(*) FROM TBLCASABIT WITH(NOLOCK) WHERE CARI_KOD + ' ' + CARI_ISIM LIKE '%' + @Ara +'%'"
                        sayi = komut.ExecuteScalar
                        ' Only an exact count of 1 loads directly. Zero or many matches go to the
                        ' picker, which here is not pre-filled with the typed text.
                        If sayi = 1 Then
                            komut.CommandText = "select top 1 CARI_KOD FROM TBLCASABIT WITH(NOLOCK) WHERE CARI_KOD + ' ' + CARI_ISIM LIKE '%' + @Ara +'%'"
                            Dim Sread = komut.ExecuteReader
                            If Sread.Read = True Then
                                Dim CarKod = Sread("CARI_KOD").ToString
                                Sread.Close()
                                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                                ' The reader and connection are closed first because CariGetir
                                ' reopens Baglan.
                                CariGetir(CarKod, CarType.Musteri, "Cari")
                            Else
                                Sread.Close()
                                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                            End If
                        Else
                            If Baglan.State = ConnectionState.Open Then Baglan.Close()
                            Dim ListCar As New FrmListNCarKart(True)
                            If ListCar.ShowDialog = Windows.Forms.DialogResult.OK Then
                                ' The Ebat picker returns its code in CARI_KOD, not CarKod.
                                CariGetir(ListCar.Result(0).CARI_KOD, CarType.Musteri, "Cari")
                            End If
                        End If
                    Else
                        komut.CommandText = "select count(*) FROM CARKART WITH(NOLOCK) WHERE CARKOD + ' ' + CARUNVAN LIKE '%' + @Ara +'%'"
                        sayi = komut.ExecuteScalar
                        If sayi = 1 Then
                            komut.CommandText = "select top 1 CARKOD FROM CARKART WITH(NOLOCK) WHERE CARKOD + ' ' + CARUNVAN LIKE '%' + @Ara +'%'"
                            Dim Sread = komut.ExecuteReader
                            If Sread.Read = True Then
                                Dim CarKod = Sread("CARKOD").ToString
                                Sread.Close()
                                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                                CariGetir(CarKod, CarType.Musteri, "Cari")
                            Else
                                Sread.Close()
                                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                            End If
                        Else
                            If Baglan.State = ConnectionState.Open Then Baglan.Close()
                            Dim ListCar As New FrmListCarKart(True)
                            If ListCar.ShowDialog = Windows.Forms.DialogResult.OK Then
                                CariGetir(ListCar.Result(0).CarKod, CarType.Musteri, "Cari")
                            End If
                        End If
                    End If
                End If
            Else
                ' An empty code clears only the title; txtCarKod keeps whatever is in it.
                txtCarUnvan.Text = ""
            End If
        Catch ex As Exception
            Msg.Mesaj(ex.Message & vbCrLf & ex.StackTrace, True)
        End Try
    End Sub

    ''' <summary>
    ''' The button always opens the mode's account picker without a search text and loads the choice
    ''' into the customer fields. Errors are swallowed silently.
    ''' </summary>
    Private Sub txtCarKod_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtCarKod.ButtonClick
        Try
            If Islemler.Uygulama = Obredex.Enums.Uygulama.Ebat Then
                Dim ListCar As New FrmListNCarKart(True)
                If ListCar.ShowDialog = Windows.Forms.DialogResult.OK Then
                    CariGetir(ListCar.Result(0).CARI_KOD, CarType.Musteri, "Cari")
                End If
            Else
                Dim ListCar As New FrmListCarKart(True)
                If ListCar.ShowDialog = Windows.Forms.DialogResult.OK Then
                    CariGetir(ListCar.Result(0).CarKod, CarType.Musteri, "Cari")
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Me.Close raises FormClosing, so the unsaved-input question still applies.
    ''' </summary>
    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' When Bekle is set, the form closes only if Msg.Sor returns OK. Any other answer cancels
    ''' closing. When Bekle is not set, the form closes with no question.
    ''' </summary>
    Private Sub FrmSatTalepGiris_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If Bekle = True Then
                If Msg.Sor("Ekrandaki Bilgi Kayıt Edilmemiş." & vbCrLf &
                "Yinede Çıkmak İstediğinizden Emin misiniz ...", True) = Windows.Forms.DialogResult.OK Then
                    e.Cancel = False
                Else
                    e.Cancel = True
                End If
            Else
                e.Cancel = False
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
