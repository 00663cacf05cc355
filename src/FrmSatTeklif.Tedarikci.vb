' Fills the form's party section from either an account table or SATKART, chosen by the running
' application and a code type. Typing a code and pressing Enter counts matches across both tables:
' one match goes straight to CariGetir, and any other count opens the list form, whose OK also
' ends in CariGetir. CariGetir then calls CariMuhasebeBilgiGetir, which reads delivery and payment
' defaults over the second connection Baglan. The due-day and due-date fields update each other
' through the shared TarihBekle guard. Both set Bekle, which the new-record button checks before
' calling Yeni.
Imports DevExpress.XtraNavBar
Imports ObredexCommon.Obredex
Imports ObredexCommon
Imports DevExpress.Spreadsheet
Imports DevExpress.Snap
Imports DevExpress.Snap.Utils
Imports DevExpress.Spreadsheet.Functions
Imports System.Data.SqlClient
Partial Public Class FrmSatTeklif
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Serves all three code boxes. The box that raised the event picks the list type (6, 7 or 8)
    ''' under module 106, and the chosen code is written back into that same box. Only the first
    ''' selected row is used.
    ''' </summary>
    Private Sub txtOzkod1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtOzkod1.ButtonClick, txtOzkod3.ButtonClick, txtOzkod2.ButtonClick
        Try
            Dim TipId As Integer
            Dim Modulu As Integer = 106
            Select Case sender.name
                Case txtOzkod1.Name
                    TipId = 6
                Case txtOzkod2.Name
                    TipId = 7
                Case txtOzkod3.Name
                    TipId = 8
            End Select
            Dim frm As New ObredexForms.FrmListOzkod(TipId, Modulu)
            If frm.ShowDialog = DialogResult.OK Then
                ' sender is always one of the three ButtonEdit boxes wired to this handler, so the
                ' cast finds an editor.
                TryCast(sender, DevExpress.XtraEditors.ButtonEdit).Text = frm.Result(0).OzKod.Trim
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the supplier fields for one code. KodTipi "Cari" reads the account table of the
    ''' running application: TBLCASABIT under GenelMuhasebe, CARKART otherwise. Any other value,
    ''' such as "Aday", reads SATKART. Columns are aliased to common CAR names so one set of
    ''' assignments serves every table. A missing row only shows a message and leaves the fields as
    ''' they were.
    ''' </summary>
    Sub CariGetir(carkod As String, tipi As String, KodTipi As String)
        Try
            ' Closing first lets this run even when a caller left Baglanti open.
            If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
            Baglanti.Open()
            Dim cmd As New SqlCommand
            cmd.Connection = Baglanti
            ' A timeout of 0 lets the query wait without a time limit.
            cmd.CommandTimeout = 0
            ' A null code is sent as an empty string so the parameter always carries a value.
            cmd.Parameters.AddWithValue("@carkod", If(carkod, ""))
            Dim Modul As Obredex.Enums.Moduller = Obredex.Enums.Moduller.CarKart
            If Islemler.Uygulama = Obredex.Enums.Uygulama.GenelMuhasebe Then
                If KodTipi = "Cari" Then
                    cmd.CommandText = "select top 1 dbo.TRK(CARI_KOD) AS CARKOD,dbo.TRK(CARI_ISIM) CARUNVAN,dbo.TRK(CARI_ADRES) AS ADRADRES1, dbo.TRK(CARI_IL) ADRIL, dbo.TRK(CARI_ILCE) ADRILCE,dbo.TRK(VERGI_DAIRESI) as CARVERDAIRE,dbo.TRK(VERGI_NUMARASI) AS CARVERHESNO from TBLCASABIT WITH(NOLOCK) WHERE CARI_KOD=@carkod"
                Else
                    cmd.CommandText = "select top 1 SATUYARI CARUYARI,
SATKARALISTEFLAG CARKARALISTEFLAG,SATKOD CARKOD,SATUNVAN CARUNVAN,SATYETKILI CARYETKILI,SATVERDAIRE AS CARVERDAIRE,SATVERHESNO CARVERHESNO from SATKART WITH(NOLOCK) WHERE SATKOD=@carkod"
                End If
                Dim dr As SqlDataReader = cmd.ExecuteReader
                If dr.Read Then
                    ' Unlike the other branch, this one leaves txtTedYetkili untouched and shows
                    ' no warning or blacklist message.
                    txtTedKod.Text = dr("CARKOD").ToString.Trim
                    txtTedUnvan.Text = dr("CARUNVAN").ToString.Trim
                    txtVerHesNo.Text = dr("CARVERHESNO").ToString.Trim
                    txtVerdaire.Text = dr("CARVERDAIRE").ToString.Trim
                    ' The e-mail field is cleared because none of the queries return one.
                    txtTedEPosta.Text = ""
                    txtTedKodTip.Text = KodTipi
                    dr.Close()
                Else
                    dr.Close()
                    Msg.Mesaj("Seçmiş Olduğunuz Kart Tabloda Kayıtlı Değil", True)
                End If
            Else
                If KodTipi = "Cari" Then
                    cmd.CommandText = "select top 1 * from CARKART WITH(NOLOCK) WHERE CARKOD=@carkod"
                Else
                    ' The module changes to SatKart only here, so the later accounting lookup
                    ' reads rows stored under that module.
                    Modul = Obredex.Enums.Moduller.SatKart
                    cmd.CommandText = "select top 1 SATUYARI CARUYARI,
SATKARALISTEFLAG CARKARALISTEFLAG,SATKOD CARKOD,SATUNVAN CARUNVAN,SATYETKILI CARYETKILI,SATVERDAIRE AS CARVERDAIRE,SATVERHESNO CARVERHESNO from SATKART WITH(NOLOCK) WHERE SATKOD=@carkod"
                End If
                Dim dr As SqlDataReader = cmd.ExecuteReader
                If dr.Read Then
                    ' The card's warning text, if any, is shown before the fields are filled.
                    If dr("CARUYARI").ToString.Trim <> "" Then
                        Msg.Mesaj(dr("CARUYARI").ToString.Trim, False)
                    End If
                    ' Only the exact text "1" counts as blacklisted. The message is a warning, and
                    ' the card is still loaded.
                    If CType(dr("CARKARALISTEFLAG").ToString.Trim, String) = "1" Then
                        Msg.Mesaj("Dikkat Seçmiş Olduğunuz Kart Kara Liste Olarak İşaretlenmiş", True)
                    End If
                    txtTedKod.Text = dr("CARKOD").ToString.Trim
                    txtTedUnvan.Text = dr("CARUNVAN").ToString.Trim
                    txtTedYetkili.Text = dr("CARYETKILI").ToString
                    txtVerHesNo.Text = dr("CARVERHESNO").ToString.Trim
                    txtVerdaire.Text = dr("CARVERDAIRE").ToString.Trim
                    txtTedEPosta.Text = ""
                    txtTedKodTip.Text = KodTipi
                    dr.Close()
                Else
                    dr.Close()
                    Msg.Mesaj("Seçmiş Olduğunuz Kart Tabloda Kayıtlı Değil", True)
                End If
            End If

            ' Reads the code back from txtTedKod, so when no card was found it runs with whatever
            ' code the box already held.
            CariMuhasebeBilgiGetir(txtTedKod.Text.Trim, Modul)

            If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
        Catch ex As Exception
            If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
            Msg.Mesaj(ex.Message, True)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the list form that matches the running application. On OK it passes the first selected
    ''' code with type "Cari", so the account table is read, never SATKART.
    ''' </summary>
    Private Sub txtTedKod_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtTedKod.ButtonClick
        Try
            If Islemler.Uygulama = Obredex.Enums.Uygulama.GenelMuhasebe Then
                Dim frm As New ObredexCariForms.FrmListNCarKart(True)
                If frm.ShowDialog = DialogResult.OK Then
                    CariGetir(frm.Result(0).CARI_KOD, "", "Cari")
                End If
            Else
                Dim frm As New ObredexCariForms.FrmListCarKart(True)
                If frm.ShowDialog = DialogResult.OK Then
                    CariGetir(frm.Result(0).CarKod, "", "Cari")
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Turns the due-day count into a due date; for example, 30 sets the date to now plus 30 days.
    ''' TarihBekle is set around the write so the date handler below does not recompute the count
    ''' and loop back.
    ''' </summary>
    Private Sub txtVadeGun_TextChanged(sender As Object, e As EventArgs) Handles txtVadeGun.TextChanged
        Try
            ' Bekle marks the screen as holding unsaved changes for the new-record button.
            Bekle = True
            If TarihBekle = False Then
                TarihBekle = True
                ' An empty box counts as 0 days, which gives today.
                Dim Gun As Integer = If(txtVadeGun.EditValue Is Nothing, 0, txtVadeGun.EditValue)
                txtVadeTAr.EditValue = Now.AddDays(Gun)
                TarihBekle = False
            End If
        Catch ex As Exception
            ' Resetting the guard here keeps later edits working after a failed conversion, such
            ' as non-numeric input.
            TarihBekle = False
        End Try
    End Sub

    ''' <summary>
    ''' Turns the due date into a day count. The guard stops the write to txtVadeGun from rewriting
    ''' the date.
    ''' </summary>
    Private Sub txtVadeTAr_EditValueChanged(sender As Object, e As EventArgs) Handles txtVadeTAr.EditValueChanged
        Try
            Bekle = True
            If TarihBekle = False Then
                If txtVadeTAr.EditValue Is Nothing Then
                    TarihBekle = True
                    ' Clearing the date sets the count to 0 and keeps the date empty.
                    txtVadeGun.EditValue = 0
                    txtVadeTAr.EditValue = Nothing
                    TarihBekle = False
                Else
                    TarihBekle = True
                    ' TimeSpan.Days drops any part of a day, so 1 is added. For example, at 10:00
                    ' a date at midnight 30 days ahead is 29 days 14 hours away, giving 29 + 1 =
                    ' 30.
                    txtVadeGun.EditValue = (CDate(txtVadeTAr.EditValue) - Now).Days + 1
                    TarihBekle = False
                End If
            End If
        Catch ex As Exception
            TarihBekle = False
        End Try
    End Sub

    ''' <summary>
    ''' When Bekle is set, asks before discarding the screen. Any answer other than OK stops here,
    ''' so Yeni runs only after confirmation or when nothing is pending.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Try
            If Bekle Then
                If Msg.Sor("Ekrandaki Bilgi Kayıt Edilmemiş.
Yinede Yeni Kayıt Açmak İstediğinizden Emin misiniz...", True) = DialogResult.OK Then
                Else
                    Exit Sub
                End If
            End If
            Yeni()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every key press, and the text is read before the key takes effect. An empty box
    ''' clears the name, contact, code type and e-mail fields on any key but leaves the tax number
    ''' and tax office.
    ''' </summary>
    Private Sub txtTedKod_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTedKod.KeyDown
        Try
            If txtTedKod.Text.Trim = "" Then
                txtTedUnvan.Text = ""
                txtTedYetkili.Text = ""
                txtTedKodTip.Text = ""
                txtTedEPosta.Text = ""
                Exit Sub
            End If
            Dim Toplam As Integer = 0
            Dim Kod As String = ""
            Dim Tipi As String = ""
            Dim KodTipi As String = ""
            ' Enter searches the code and title of both the account table and SATKART as one
            ' substring match. Any % or _ typed by the user acts as a LIKE wildcard.
            If e.KeyCode = Keys.Enter Then
                If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
                Baglanti.Open()
                Dim cmd As New SqlCommand
                cmd.Connection = Baglanti
                cmd.Parameters.AddWithValue("@Ara", txtTedKod.Text.Trim)
                If Islemler.Uygulama = Obredex.Enums.Uygulama.GenelMuhasebe Then
                    ' The count only decides which path to take; its Tipi labels are never read.
                    cmd.CommandText = "select COUNT(*) AS SAY from (
select dbo.TRK(CARI_KOD) CARKOD,dbo.TRK(CARI_ISIM) CARUNVAN,'Kayıtlı' as 'Tipi' from TBLCASABIT
UNION ALL 
SELECT SATKOD,SATUNVAN,'Kayıtsız' FROM SATKART)a
where (CARKOD + CARUNVAN) LIKE '%' + @Ara + '%'"
                Else
                    cmd.CommandText = "select COUNT(*) AS SAY from (
select CARKOD,CARUNVAN,'Kayıtlı' as 'Tipi' from CARKART
UNION ALL 
SELECT SATKOD,SATUNVAN,'Kayıtsız' FROM SATKART)a
where (CARKOD + CARUNVAN) LIKE '%' + @Ara + '%'"
                End If
                Dim dr As SqlDataReader = cmd.ExecuteReader
                If dr.Read Then
                    Toplam = CType(dr("SAY").ToString.Trim, Integer)
                Else
                    Toplam = 0
                End If
                dr.Close()
                ' Exactly one match loads directly, while zero or several matches open the list
                ' form instead.
                If Toplam = 1 Then
                    If Islemler.Uygulama = Obredex.Enums.Uygulama.GenelMuhasebe Then
                        ' The 'Cari' or 'Aday' label returned here is passed on as KodTipi and
                        ' picks the table CariGetir reads.
                        cmd.CommandText = "select top 1 * from (
select dbo.TRK(CARI_KOD) CARKOD,dbo.TRK(CARI_ISIM) CARUNVAN,'Cari' as 'Tipi' from TBLCASABIT
UNION ALL 
SELECT SATKOD,SATUNVAN,'Aday' FROM SATKART)a
where (CARKOD + CARUNVAN) LIKE '%' + @Ara + '%'
order by a.CARKOD,a.[Tipi]"
                    Else
                        cmd.CommandText = "select top 1 * from (
select CARKOD,CARUNVAN,'Cari' as 'Tipi' from CARKART
UNION ALL 
SELECT SATKOD,SATUNVAN,'Aday' FROM SATKART)a
where (CARKOD + CARUNVAN) LIKE '%' + @Ara + '%'
order by a.CARKOD,a.[Tipi]"
                    End If
                    Dim dr1 As SqlDataReader = cmd.ExecuteReader
                    If dr1.Read Then
                        Kod = dr1("CARKOD").ToString.Trim
                        Tipi = "tedarikçi"
                        KodTipi = dr1("Tipi").ToString
                        dr1.Close()

                        ' Closed before CariGetir, which opens Baglanti again itself.
                        If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
                        CariGetir(Kod, Tipi, KodTipi)
                        Exit Sub
                    End If
                Else
                    If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
                    ' The box's button opens the card list of the table the count read.
                    txtTedKod_ButtonClick(txtTedKod, Nothing)
                End If
            End If
        Catch ex As Exception
            Msg.Mesaj(ex.Message, True)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the delivery and payment defaults stored for one code and module in the company
    ''' database's MUHKONTROL table. It uses Baglan rather than Baglanti, so it can run while
    ''' CariGetir still holds Baglanti open.
    ''' </summary>
    Sub CariMuhasebeBilgiGetir(_Carkod As String, _Modul As Obredex.Enums.Moduller)
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = Baglan
            ' The company name is joined in as the database part of the table name, and the module
            ' enum goes in as its number. Only rows with MUHKONTISLEM 7 are read.
            cmd.CommandText = "SELECT * FROM  " & Islemler.SirketName & "..MUHKONTROL WHERE MUHKONTMODUL='" & _Modul & "' AND MUHKONTKOD=@Carkod AND MUHKONTISLEM='7'"
            cmd.Parameters.AddWithValue("@Carkod", If(_Carkod, ""))

            Dim da As New SqlClient.SqlDataAdapter(cmd)
            Dim dt As New DataTable
            ' Both fields are reset before filling, so a code with no rows keeps nothing from the
            ' previous supplier.
            txtTeslimatSekli.EditValue = 0
            txtOdemeSekli.Text = ""
            da.Fill(dt)

            If dt.Rows.Count <> 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    ' Item 3 holds the delivery method in the integer column and item 2 holds the
                    ' payment method in the string column. Other item numbers are ignored, and a
                    ' repeated item number keeps the last row's value.
                    Select Case CType(dt(i)("MUHKONTITEMNO").ToString, Integer)
                        Case 3 'Teslimat Şekli
                            txtTeslimatSekli.EditValue = dt(i)("MUHKONTINT").ToString.Trim
                        Case 2
                            txtOdemeSekli.Text = dt(i)("MUHKONTSTR").ToString.Trim
                    End Select
                Next
            Else
                txtTeslimatSekli.EditValue = 0
                txtOdemeSekli.Text = ""
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

End Class
