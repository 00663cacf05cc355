' Records a supplier evaluation as a header row in SATDEGFIS plus one score row per criterion in
' SATDEGHAR, with criteria copied from an active template's SATDEGKRITER rows. Load prepares the
' grid and lookups and then calls Yeni; picking a template fills the score grid through
' SablondanAl, and editing a score or nonconformity reruns Hesapla, which writes the weighted
' scores, the total, the result texts and the risk level. Saving writes the header and then
' replaces every score row inside one transaction, and deleting removes both in one batch. The
' form shares two flags: Bekle marks unsaved work and SablonYukleniyor suppresses template reloads
' while fields are filled from code. All SQL goes through the single connection Baglan, which each
' method opens and closes itself.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Islemler
Public Class FrmSatTedarikciDegerlendirme

    ''' <summary>
    ''' Single connection shared by every query. Methods that use a reader close any open state
    ''' before opening it, and close it again in Finally. SqlDataAdapter.Fill opens a closed
    ''' connection and closes it again by itself.
    ''' </summary>
    Private ReadOnly Baglan As New SqlClient.SqlConnection(Command.Connection.ConnectionString)
    Private ReadOnly Msg As New Messages(ApplicationName, Me)
    ''' <summary>
    ''' Unsaved-work flag. Header edits, grid edits and template picks set it; Yeni, Eski and a
    ''' successful save clear it. Eski checks it before replacing the screen, and FormClosing checks
    ''' it before closing.
    ''' </summary>
    Private Bekle As Boolean = False
    ''' <summary>
    ''' Stays True while Yeni or Eski assign cmbSablon from code, so cmbSablon_EditValueChanged does
    ''' not overwrite the grid with fresh template rows.
    ''' </summary>
    Private SablonYukleniyor As Boolean = False

    ''' <summary>
    ''' Opens a stored evaluation through Eski, so the unsaved-work prompt still applies.
    ''' </summary>
    Public Sub Yukle(FisId As Integer)
        Eski(FisId)
    End Sub

    ''' <summary>
    ''' Clears the form first. It then looks up the supplier only for a non-blank code; an unknown
    ''' code shows a notice and leaves the supplier fields empty.
    ''' </summary>
    Public Sub YeniCari(CariKod As String)
        Yeni()
        If CariKod.Trim <> "" Then
            CariGetir(CariKod.Trim)
        End If
    End Sub

    ''' <summary>
    ''' The order matters: Yeni runs last so that the grid already has its columns locked and the
    ''' lookups have data sources when defaults are applied. The first failure is reported and the
    ''' remaining steps are skipped.
    ''' </summary>
    Private Sub FrmSatTedarikciDegerlendirme_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            Dim Save As New SaveRestore(LayoutPath, KulKod)
            Save.EventObject(GridViewPuan, Name)

            Dim Grid As New ObredexCommon.Obredex.Views.Grid(GridViewPuan)
            Grid.VeriListeAyar(50)
            PuanGridAyar()
            KullaniciSecimAyarla()
            SablonListe()
            Yeni()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Both responsible-person lookups bind to the same active-user table and store KULKOD while
    ''' showing KULADI. The Standard text style lets the user type into the box.
    ''' </summary>
    Private Sub KullaniciSecimAyarla()
        txtSorumlu.Properties.DataSource = DtKullanicilarAktif
        txtKaliteSorumlu.Properties.DataSource = DtKullanicilarAktif
        For Each Sec As LookUpEdit In {txtSorumlu, txtKaliteSorumlu}
            Sec.Properties.Columns.Clear()
            Sec.Properties.Columns.Add(New LookUpColumnInfo("KULKOD", "Kullanıcı Kodu", 90))
            Sec.Properties.Columns.Add(New LookUpColumnInfo("KULADI", "Kullanıcı Adı", 180))
            Sec.Properties.DisplayMember = "KULADI"
            Sec.Properties.ValueMember = "KULKOD"
            Sec.Properties.NullText = ""
            Sec.Properties.PopupWidth = 300
            Sec.Properties.TextEditStyle = TextEditStyles.Standard
        Next
    End Sub

    ''' <summary>
    ''' Lists only active templates, ordered by name. The adapter opens and closes Baglan by itself.
    ''' </summary>
    Private Sub SablonListe()
        Using Da As New SqlClient.SqlDataAdapter("SELECT SATSABID,SATSABKOD,SATSABADI FROM SATDEGSABLON WITH(NOLOCK) WHERE SATSABAKTIF=1 ORDER BY SATSABADI", Baglan)
            Dim Dt As New DataTable
            Da.Fill(Dt)
            cmbSablon.Properties.DataSource = Dt
            cmbSablon.Properties.Columns.Clear()
            cmbSablon.Properties.Columns.Add(New LookUpColumnInfo("SATSABKOD", "Kod", 110))
            cmbSablon.Properties.Columns.Add(New LookUpColumnInfo("SATSABADI", "Şablon Adı", 240))
            cmbSablon.Properties.PopupWidth = 420
        End Using
    End Sub

    ''' <summary>
    ''' Shows at most the 500 most recent evaluations: newest date first and, within one date,
    ''' highest id first.
    ''' </summary>
    Private Sub Liste()
        Try
            Const sorgu = "SELECT TOP 500 SATDEGFISID,SATDEGFISTAR,SATDEGFISCARKOD,SATDEGFISCARUNVAN,SATDEGFISSABADI,SATDEGFISTOPLAMPUAN,SATDEGFISRISK,SATDEGFISDURUM FROM SATDEGFIS WITH(NOLOCK) ORDER BY SATDEGFISTAR DESC,SATDEGFISID DESC"
            Using Da As New SqlClient.SqlDataAdapter(sorgu, Baglan)
                Dim Dt As New DataTable
                Da.Fill(Dt)
                GridControlListe.DataSource = Dt
            End Using
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Locks the columns that come from the template or are computed, and hides the evidence
    ''' column. PuanSaltOkunurMu repeats the same nine field names, so the two lists have to change
    ''' together.
    ''' </summary>
    Private Sub PuanGridAyar()
        colKanit.Visible = False
        Dim readOnlyColor = Color.FromArgb(245, 248, 252)
        For Each isim In {"SATDEGHARKATEGORI", "SATDEGHARKRITKOD", "SATDEGHARKRITADI", "SATDEGHARKRITACIKLAMA", "SATDEGHARAGIRLIK", "SATDEGHARMAXPUAN", "SATDEGHARAGIRLIKPUAN", "SATDEGHARKRITIK", "SATDEGHARKANIT"}
            Dim Col = GridViewPuan.Columns.ColumnByFieldName(isim)
            If Col IsNot Nothing Then
                Col.OptionsColumn.AllowEdit = False
                Col.OptionsColumn.ReadOnly = True
                Col.AppearanceCell.BackColor = readOnlyColor
                Col.AppearanceCell.Options.UseBackColor = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Used by ShowingEditor and RowCellStyle. Any field outside the list, such as the score, the
    ''' nonconformity flag or the row note, stays editable.
    ''' </summary>
    Private Function PuanSaltOkunurMu(fieldName As String) As Boolean
        Select Case fieldName
            Case "SATDEGHARKATEGORI", "SATDEGHARKRITKOD", "SATDEGHARKRITADI", "SATDEGHARKRITACIKLAMA", "SATDEGHARAGIRLIK", "SATDEGHARMAXPUAN", "SATDEGHARAGIRLIKPUAN", "SATDEGHARKRITIK", "SATDEGHARKANIT"
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Joins the path as is, with no separator inserted. For example, id 42 gives SatinalmaPath
    ''' followed by "TEDDEG_42".
    ''' </summary>
    Private Function DokumanYolu(fisId As Integer) As String
        Return Path.SatinalmaPath + "TEDDEG_" + fisId.ToString()
    End Function

    ''' <summary>
    ''' Returns the trimmed KULKOD of the selection, or "" when nothing is selected, so an empty
    ''' string is saved rather than NULL.
    ''' </summary>
    Private Function KullaniciEditDeger(secKullanici As LookUpEdit) As String
        If secKullanici.EditValue Is Nothing Then
            Return ""
        End If
        Return secKullanici.EditValue.ToString.Trim
    End Function

    ''' <summary>
    ''' Turns a stored value back into a user code. Each row is tested first on KULKOD and then on
    ''' KULADI, and the first match wins. For example, with a row U01/"User One", either "U01" or
    ''' "User One" returns "U01". A value that matches no row is returned unchanged, and a blank
    ''' value returns Nothing, which empties the lookup. The search uses DtKullanicilar, not the
    ''' DtKullanicilarAktif table bound to the editors.
    ''' </summary>
    Private Function KullaniciKodBul(deger As String) As Object
        deger = deger.Trim
        If deger = "" Then
            Return Nothing
        End If
        Dim Dt = DtKullanicilar
        If Dt IsNot Nothing Then
            For Each Satir As DataRow In Dt.Rows
                If Satir("KULKOD").ToString.Trim = deger Then
                    Return deger
                End If
                If Satir("KULADI").ToString.Trim = deger Then
                    Return Satir("KULKOD").ToString.Trim
                End If
            Next
        End If
        Return deger
    End Function

    ''' <summary>
    ''' The assignments below raise the header TextChanged handlers, which set Bekle, so Bekle is
    ''' cleared only after all of them. Clearing secCari also clears txtUnvan through
    ''' secCari_TextChanged.
    ''' </summary>
    Private Sub Yeni()
        SablonYukleniyor = True
        txtId.Text = ""
        dtTarih.EditValue = Date.Today
        secCari.Text = ""
        txtUnvan.Text = ""
        cmbSablon.EditValue = Nothing
        cmbSablon.Text = ""
        cmbDurum.Text = "Taslak"
        cmbRisk.Text = "Düşük"
        ' A new evaluation starts with the current user as the responsible person.
        txtSorumlu.EditValue = KulKod
        txtKaliteSorumlu.EditValue = Nothing
        calcToplam.Value = 0
        txtPuanSonuc.Text = ""
        txtYeterlilik.Text = ""
        txtAciklama.Text = ""
        txtKaliteAciklama.Text = ""
        ' An empty table with the template's column layout lets the grid bind its columns before
        ' any template is chosen.
        GridControlPuan.DataSource = BosPuanTablosu()
        UserDocument1.Getir("")
        SablonYukleniyor = False
        Bekle = False
        secCari.Focus()
    End Sub

    ''' <summary>
    ''' The column names and types match the aliases in the SablondanAl and Eski queries. Hesapla
    ''' and the save loop read the columns by these names.
    ''' </summary>
    Private Function BosPuanTablosu() As DataTable
        Dim Dt As New DataTable
        Dt.Columns.Add("SATDEGHARID", GetType(Integer))
        Dt.Columns.Add("SATDEGHARKRITID", GetType(Integer))
        Dt.Columns.Add("SATDEGHARKATEGORI", GetType(String))
        Dt.Columns.Add("SATDEGHARKRITKOD", GetType(String))
        Dt.Columns.Add("SATDEGHARKRITADI", GetType(String))
        Dt.Columns.Add("SATDEGHARKRITACIKLAMA", GetType(String))
        Dt.Columns.Add("SATDEGHARAGIRLIK", GetType(Decimal))
        Dt.Columns.Add("SATDEGHARMAXPUAN", GetType(Decimal))
        Dt.Columns.Add("SATDEGHARPUAN", GetType(Decimal))
        Dt.Columns.Add("SATDEGHARAGIRLIKPUAN", GetType(Decimal))
        Dt.Columns.Add("SATDEGHARUYGUNSUZ", GetType(Boolean))
        Dt.Columns.Add("SATDEGHARKRITIK", GetType(Boolean))
        Dt.Columns.Add("SATDEGHARKANIT", GetType(String))
        Dt.Columns.Add("SATDEGHARACIKLAMA", GetType(String))
        Return Dt
    End Function

    ''' <summary>
    ''' Replaces the whole grid with the template's active criteria in their set order, so any
    ''' scores already entered are lost. Every row starts with a score of 0, so the Hesapla call
    ''' then gives a total of 0, "0-49 Yetersiz" and risk "Kritik". Any critical row also counts as
    ''' insufficient, because 0 is at or below 75 percent.
    ''' </summary>
    Private Sub SablondanAl()
        Try
            If cmbSablon.EditValue Is Nothing OrElse cmbSablon.EditValue.ToString = "" Then
                Msg.BildirimAlert(Msg.BaslikHata, "Lütfen kriter şablonu seçiniz ...", Messages.BildirimTipi.Error, "0", 0, 0, 0, 0, 0, "", "", "", "") : Exit Sub
            End If
            Const sorgu = "SELECT SATKRITID SATDEGHARKRITID,SATKRITKATEGORI SATDEGHARKATEGORI,SATKRITKOD SATDEGHARKRITKOD,SATKRITADI SATDEGHARKRITADI,SATKRITACIKLAMA SATDEGHARKRITACIKLAMA,SATKRITAGIRLIK SATDEGHARAGIRLIK,SATKRITMAXPUAN SATDEGHARMAXPUAN,CAST(0 AS DECIMAL(18,2)) SATDEGHARPUAN,CAST(0 AS DECIMAL(18,2)) SATDEGHARAGIRLIKPUAN,CAST(0 AS BIT) SATDEGHARUYGUNSUZ,SATKRITKRITIK SATDEGHARKRITIK,CAST('' AS VARCHAR(200)) SATDEGHARKANIT,CAST('' AS VARCHAR(200)) SATDEGHARACIKLAMA FROM SATDEGKRITER WITH(NOLOCK) WHERE SATKRITSABID=@ID AND SATKRITAKTIF=1 ORDER BY SATKRITSIRA,SATKRITID"
            Using Da As New SqlClient.SqlDataAdapter(sorgu, Baglan)
                ' CInt requires the lookup's EditValue to be the numeric template id.
                Da.SelectCommand.Parameters.AddWithValue("@ID", CInt(cmbSablon.EditValue))
                Dim Dt As New DataTable
                Da.Fill(Dt)
                GridControlPuan.DataSource = Dt
            End Using
            Hesapla()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Setting SablonYukleniyor keeps the cmbSablon assignment from reloading the template over the
    ''' stored rows. If the id is not found, the header fields keep their previous values and the
    ''' grid is filled with no rows.
    ''' </summary>
    Private Sub Eski(FisId As Integer)
        Try
            If Bekle AndAlso Msg.Sor("Ekrandaki bilgi kayıt edilmemiş." & vbCrLf & "Seçili değerlendirme yüklensin mi ...", True) <> DialogResult.OK Then Exit Sub

            SablonYukleniyor = True
            Using Cmd As New SqlClient.SqlCommand("SELECT * FROM SATDEGFIS WITH(NOLOCK) WHERE SATDEGFISID=@ID", Baglan)
                Cmd.Parameters.AddWithValue("@ID", FisId)
                ' The reader must be disposed before the adapter below runs on the same
                ' connection, because a SqlConnection allows only one open reader unless MARS is
                ' enabled.
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Using R = Cmd.ExecuteReader
                    If R.Read Then
                        txtId.Text = R("SATDEGFISID").ToString
                        dtTarih.EditValue = CDate(R("SATDEGFISTAR"))
                        secCari.Text = R("SATDEGFISCARKOD").ToString
                        txtUnvan.Text = R("SATDEGFISCARUNVAN").ToString
                        cmbSablon.EditValue = CInt(R("SATDEGFISSABID"))
                        cmbTip.Text = R("SATDEGFISTIP").ToString
                        ' KullaniciKodBul selects the right user whether the stored value is a
                        ' code or a name.
                        txtSorumlu.EditValue = KullaniciKodBul(R("SATDEGFISSORUMLU").ToString)
                        txtKaliteSorumlu.EditValue = KullaniciKodBul(R("SATDEGFISKALITESOR").ToString)
                        txtAciklama.Text = R("SATDEGFISACIKLAMA").ToString
                        ' Null totals load as 0. SonucYaz fills the result texts from the total,
                        ' and non-blank stored texts then replace them.
                        calcToplam.Value = If(IsDBNull(R("SATDEGFISTOPLAMPUAN")), 0, CDec(R("SATDEGFISTOPLAMPUAN")))
                        SonucYaz(calcToplam.Value)
                        If R("SATDEGFISPUANSONUC").ToString.Trim <> "" Then txtPuanSonuc.Text = R("SATDEGFISPUANSONUC").ToString
                        If R("SATDEGFISYETERLILIK").ToString.Trim <> "" Then txtYeterlilik.Text = R("SATDEGFISYETERLILIK").ToString
                        cmbRisk.Text = R("SATDEGFISRISK").ToString
                        txtKaliteAciklama.Text = R("SATDEGFISKALITEACIKLAMA").ToString
                        cmbDurum.Text = R("SATDEGFISDURUM").ToString
                    End If
                End Using
            End Using

            ' The criterion description is not stored per row. The LEFT JOIN reads it from the
            ' current criterion, so a row whose criterion no longer exists still loads, with an
            ' empty description.
            Const sorgu = "SELECT H.SATDEGHARID,H.SATDEGHARKRITID,H.SATDEGHARKATEGORI,H.SATDEGHARKRITKOD,H.SATDEGHARKRITADI,K.SATKRITACIKLAMA AS SATDEGHARKRITACIKLAMA,H.SATDEGHARAGIRLIK,H.SATDEGHARMAXPUAN,H.SATDEGHARPUAN,H.SATDEGHARAGIRLIKPUAN,H.SATDEGHARUYGUNSUZ,H.SATDEGHARKRITIK,H.SATDEGHARKANIT,H.SATDEGHARACIKLAMA FROM SATDEGHAR H WITH(NOLOCK) LEFT JOIN SATDEGKRITER K WITH(NOLOCK) ON K.SATKRITID=H.SATDEGHARKRITID WHERE H.SATDEGHARFISID=@ID ORDER BY H.SATDEGHARID"
            Using Da As New SqlClient.SqlDataAdapter(sorgu, Baglan)
                Da.SelectCommand.Parameters.AddWithValue("@ID", FisId)
                Dim Dt As New DataTable
                Da.Fill(Dt)
                GridControlPuan.DataSource = Dt
                ' Recomputes from the loaded rows and overwrites the total, result texts and risk
                ' just read from the header.
                Hesapla()
            End Using

            UserDocument1.Getir(DokumanYolu(FisId))
            ' Cleared last, because the field assignments above set it through the TextChanged
            ' handlers.
            Bekle = False
        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            SablonYukleniyor = False
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        End Try
    End Sub

    ''' <summary>
    ''' CloseEditor and UpdateCurrentRow push any pending cell edit into the DataTable before it is
    ''' read. Each row's weighted score is score divided by maximum, times weight, rounded to 2
    ''' places. For example, weight 20, maximum 10 and score 8 give 16.00. A null or zero maximum
    ''' counts as 100, which prevents division by zero. Deleted rows are skipped, and the total is
    ''' the sum of the rounded row values.
    ''' </summary>
    Private Sub Hesapla()
        Try
            GridViewPuan.CloseEditor()
            GridViewPuan.UpdateCurrentRow()
            Dim Dt As DataTable = GridControlPuan.DataSource
            Dim toplam As Decimal = 0
            Dim kritikYetersiz As Boolean = False
            Dim uygunsuzVar As Boolean = False
            For Each Satir As DataRow In Dt.Rows
                If Satir.RowState = DataRowState.Deleted Then Continue For
                Dim agirlik = If(IsDBNull(Satir("SATDEGHARAGIRLIK")), 0D, CDec(Satir("SATDEGHARAGIRLIK")))
                Dim maks = If(IsDBNull(Satir("SATDEGHARMAXPUAN")) OrElse CDec(Satir("SATDEGHARMAXPUAN")) = 0, 100D, CDec(Satir("SATDEGHARMAXPUAN")))
                Dim puan = If(IsDBNull(Satir("SATDEGHARPUAN")), 0D, CDec(Satir("SATDEGHARPUAN")))
                Dim agirlikPuan As Decimal = Math.Round((puan / maks) * agirlik, 2)
                Satir("SATDEGHARAGIRLIKPUAN") = agirlikPuan
                toplam += agirlikPuan

                ' The 75 limit applies to the score relative to the maximum, on a 0 to 100 scale,
                ' not to the raw entered score. Any critical row in that range marks the whole
                ' rating insufficient, whatever the total.
                If CBool(If(IsDBNull(Satir("SATDEGHARKRITIK")), False, Satir("SATDEGHARKRITIK"))) AndAlso puan >= 0D AndAlso puan / maks * 100D <= 75D Then
                    ' For example, a critical row with maximum 10 is insufficient at a score of
                    ' 7.5 (75 percent) but not at 8 (80 percent).
                    kritikYetersiz = True
                End If
                If CBool(If(IsDBNull(Satir("SATDEGHARUYGUNSUZ")), False, Satir("SATDEGHARUYGUNSUZ"))) Then
                    uygunsuzVar = True
                End If
            Next
            calcToplam.Value = toplam
            ' Either a critical shortfall or a nonconformity forces the "Yetersiz" adequacy,
            ' whatever the total.
            SonucYaz(toplam, kritikYetersiz OrElse uygunsuzVar)
            ' Risk bands: any critical shortfall, any nonconformity or a total under 50 gives
            ' Kritik; under 70 gives Yüksek; under 85 gives Orta; anything else gives Düşük. These
            ' limits differ from SonucYaz's 90 limit, so a total of 87 shows "70-89 Yeterli" with
            ' risk Düşük.
            If kritikYetersiz OrElse uygunsuzVar OrElse toplam < 50 Then
                cmbRisk.Text = "Kritik"
            ElseIf toplam < 70 Then
                cmbRisk.Text = "Yüksek"
            ElseIf toplam < 85 Then
                cmbRisk.Text = "Orta"
            Else
                cmbRisk.Text = "Düşük"
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The bands are lower-inclusive: 49.99 falls in the first band and 50 in the second. Totals
    ''' above 100 land in the top band. The flag changes only the adequacy text and its red
    ''' background; the score band text stays tied to the total. For example, a total of 92 with a
    ''' nonconformity shows "90-100 Çok İyi" next to "Yetersiz". Eski calls this without the flag.
    ''' </summary>
    Private Sub SonucYaz(toplam As Decimal, Optional zorunluYetersiz As Boolean = False)
        Dim puanSonuc As String
        Dim yeterlilik As String
        Dim renk As Color
        If toplam < 50 Then
            puanSonuc = "0-49 Yetersiz"
            yeterlilik = "Yetersiz"
            renk = Color.FromArgb(255, 230, 230)
        ElseIf toplam < 70 Then
            puanSonuc = "50-69 Zorunlu"
            yeterlilik = "Şartlı"
            renk = Color.FromArgb(255, 245, 210)
        ElseIf toplam < 90 Then
            puanSonuc = "70-89 Yeterli"
            yeterlilik = "Yeterli"
            renk = Color.FromArgb(226, 242, 255)
        Else
            puanSonuc = "90-100 Çok İyi"
            yeterlilik = "Yeterli"
            renk = Color.FromArgb(225, 245, 225)
        End If
        If zorunluYetersiz Then yeterlilik = "Yetersiz"
        txtPuanSonuc.Text = puanSonuc
        txtYeterlilik.Text = yeterlilik
        txtPuanSonuc.BackColor = renk
        txtYeterlilik.BackColor = If(zorunluYetersiz, Color.FromArgb(255, 230, 230), renk)
    End Sub

    Private Sub CariGetir(Kod As String)
        Try
            Dim Sorgu As String
            ' The FonNd application reads TBLCASABIT through dbo.TRK. Otherwise CARKART is
            ' filtered by the clause text that CariKisit.Sorgu() appends.
            If Uygulama = ObredexCommon.Obredex.Enums.Uygulama.FonNd Then
                Sorgu = "SELECT dbo.TRK(CARI_KOD) CARKOD,dbo.TRK(CARI_ISIM) CARUNVAN FROM TBLCASABIT WITH(NOLOCK) WHERE CARI_KOD=@KOD"
            Else
                Sorgu = "SELECT CARKOD,CARUNVAN FROM CARKART WITH(NOLOCK) WHERE 1=1 " + CariKisit.Sorgu() + " AND CARKOD=@KOD"
            End If
            Using Cmd As New SqlClient.SqlCommand(Sorgu, Baglan)
                Cmd.Parameters.AddWithValue("@KOD", Kod)
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Using R = Cmd.ExecuteReader
                    If R.Read Then
                        ' The code must be set before the title, because setting secCari.Text
                        ' clears txtUnvan through secCari_TextChanged.
                        secCari.Text = R("CARKOD").ToString.Trim
                        txtUnvan.Text = R("CARUNVAN").ToString.Trim
                    Else
                        ' On no match the notice is shown and both fields stay as they were, so a
                        ' typed code keeps an empty title that blocks saving.
                        Msg.BildirimAlert(Msg.BaslikHata, "Tedarikçi cari kartta bulunamadı ...", Messages.BildirimTipi.Error, "0", 0, 0, 0, 0, 0, "", "", "", "")
                    End If
                End Using
            End Using
        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Only the first selected record of the picker is used, and it is passed to CariGetir so the
    ''' title comes from the same lookup.
    ''' </summary>
    Private Sub secCari_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles secCari.ButtonClick
        Try
            If Uygulama = ObredexCommon.Obredex.Enums.Uygulama.FonNd Then
                Dim frm As New ObredexCariForms.FrmListNCarKart(True)
                If frm.ShowDialog = DialogResult.OK Then
                    CariGetir(frm.Result(0).CARI_KOD)
                End If
            Else
                Dim frm As New ObredexCariForms.FrmListCarKart(True)
                If frm.ShowDialog = DialogResult.OK Then
                    CariGetir(frm.Result(0).CarKod)
                End If
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Any edit to the code empties the title, so an empty title here means the typed code still
    ''' needs a lookup.
    ''' </summary>
    Private Sub secCari_Leave(sender As System.Object, e As System.EventArgs) Handles secCari.Leave
        If secCari.Text.Trim <> "" AndAlso txtUnvan.Text.Trim = "" Then
            CariGetir(secCari.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Saving requires both the code and the title, so an edited code has to be resolved again
    ''' before the record can be saved.
    ''' </summary>
    Private Sub secCari_TextChanged(sender As System.Object, e As System.EventArgs) Handles secCari.TextChanged
        ' A changed code no longer matches the loaded title.
        txtUnvan.Text = ""
    End Sub

    ''' <summary>
    ''' The supplier, template, risk and total fields are not listed, so Hesapla's own changes to
    ''' risk and total do not mark the form dirty.
    ''' </summary>
    Private Sub Baslik_TextChanged(sender As System.Object, e As System.EventArgs) Handles dtTarih.TextChanged, cmbTip.TextChanged, txtSorumlu.TextChanged, txtKaliteSorumlu.TextChanged, txtAciklama.TextChanged, txtKaliteAciklama.TextChanged, cmbDurum.TextChanged
        ' Header edits count as unsaved work.
        Bekle = True
    End Sub

    ''' <summary>
    ''' Only score and nonconformity edits change the weighted result; other cells, such as the row
    ''' note, only mark unsaved work.
    ''' </summary>
    Private Sub GridViewPuan_CellValueChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridViewPuan.CellValueChanged
        Bekle = True
        If e.Column.FieldName = "SATDEGHARPUAN" OrElse e.Column.FieldName = "SATDEGHARUYGUNSUZ" Then
            Hesapla()
        End If
    End Sub

    ''' <summary>
    ''' Blocks the editor on locked fields as well as through the column options set in
    ''' PuanGridAyar.
    ''' </summary>
    Private Sub GridViewPuan_ShowingEditor(sender As System.Object, e As CancelEventArgs) Handles GridViewPuan.ShowingEditor
        If GridViewPuan.FocusedColumn IsNot Nothing AndAlso PuanSaltOkunurMu(GridViewPuan.FocusedColumn.FieldName) Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Applied at paint time for every cell of a locked field, with the same background as
    ''' PuanGridAyar and a grey text colour.
    ''' </summary>
    Private Sub GridViewPuan_RowCellStyle(sender As System.Object, e As RowCellStyleEventArgs) Handles GridViewPuan.RowCellStyle
        If PuanSaltOkunurMu(e.Column.FieldName) Then
            e.Appearance.BackColor = Color.FromArgb(245, 248, 252)
            e.Appearance.ForeColor = Color.FromArgb(80, 88, 96)
        End If
    End Sub

    ''' <summary>
    ''' Ignores values set from code and cleared selections. A user's pick replaces the grid with
    ''' the template criteria and marks unsaved work.
    ''' </summary>
    Private Sub cmbSablon_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cmbSablon.EditValueChanged
        If SablonYukleniyor Then Exit Sub
        If cmbSablon.EditValue Is Nothing OrElse cmbSablon.EditValue.ToString = "" Then Exit Sub
        SablondanAl()
        Bekle = True
    End Sub

    Private Sub GridViewListe_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridViewListe.DoubleClick
        ' Negative row handles, such as group rows, are not data rows and are skipped.
        If GridViewListe.FocusedRowHandle >= 0 Then
            Eski(CInt(GridViewListe.GetFocusedRowCellValue("SATDEGFISID")))
        End If
    End Sub

    ''' <summary>
    ''' Reloads the current template's criteria and discards entered scores; this path does not
    ''' change Bekle.
    ''' </summary>
    Private Sub btnSablondanAl_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSablondanAl.ItemClick
        SablondanAl()
    End Sub

    Private Sub btnYeni_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYeni.ItemClick
        Yeni()
    End Sub

    Private Sub btnGenislik_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGenislik.ItemClick
        GridViewPuan.BestFitColumns()
        GridViewListe.BestFitColumns()
    End Sub

    Private Sub btnKapat_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKapat.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hesapla runs first so that the saved totals and texts match the rows. The header and all
    ''' rows are written in one transaction, so any failure rolls back both. txtId is set only after
    ''' commit, so a failed first save leaves the screen as a new record.
    ''' </summary>
    Private Sub btnKaydet_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKaydet.ItemClick
        Try
            Hesapla()
            If secCari.Text.Trim = "" Or txtUnvan.Text.Trim = "" Then
                Msg.BildirimAlert(Msg.BaslikHata, "Lütfen tedarikçi seçiniz ...", Messages.BildirimTipi.Error, "0", 0, 0, 0, 0, 0, "", "", "", "") : Exit Sub
            End If
            If cmbSablon.EditValue Is Nothing OrElse cmbSablon.EditValue.ToString = "" Then
                Msg.BildirimAlert(Msg.BaslikHata, "Lütfen değerlendirme şablonu seçiniz ...", Messages.BildirimTipi.Error, "0", 0, 0, 0, 0, 0, "", "", "", "") : Exit Sub
            End If
            If GridViewPuan.DataRowCount = 0 Then
                Msg.BildirimAlert(Msg.BaslikHata, "Puanlanacak kriter bulunamadı ...", Messages.BildirimTipi.Error, "0", 0, 0, 0, 0, 0, "", "", "", "") : Exit Sub
            End If
            If Msg.Sor(Msg.AskSave, False) <> DialogResult.OK Then Exit Sub

            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Tr = Baglan.BeginTransaction
            Try
                ' A blank id means insert; otherwise the existing header is updated and its audit
                ' fields are written.
                Dim FisId = If(txtId.Text.Trim = "", 0, CInt(txtId.Text))
                Using Cmd As New SqlClient.SqlCommand("", Baglan, Tr)
                    If FisId = 0 Then
                        ' SCOPE_IDENTITY returns the id generated by this insert within the same
                        ' batch.
                        Cmd.CommandText = "INSERT INTO SATDEGFIS(SATDEGFISTAR,SATDEGFISCARKOD,SATDEGFISCARUNVAN,SATDEGFISSABID,SATDEGFISSABADI,SATDEGFISTIP,SATDEGFISSORUMLU,SATDEGFISKALITESOR,SATDEGFISACIKLAMA,SATDEGFISTOPLAMPUAN,SATDEGFISPUANSONUC,SATDEGFISYETERLILIK,SATDEGFISRISK,SATDEGFISKALITEYONLENDIR,SATDEGFISKALITEACIKLAMA,SATDEGFISDURUM,SATDEGFISILKKULKOD,SATDEGFISILKTAR) VALUES(@TAR,@CARKOD,@CARUNVAN,@SABID,@SABADI,@TIP,@SOR,@KSOR,@ACK,@TOP,@PUANSONUC,@YETERLILIK,@RISK,@KALITE,@KACK,@DURUM,@KUL,GETDATE()); SELECT SCOPE_IDENTITY()"
                    Else
                        Cmd.CommandText = "UPDATE SATDEGFIS SET SATDEGFISTAR=@TAR,SATDEGFISCARKOD=@CARKOD,SATDEGFISCARUNVAN=@CARUNVAN,SATDEGFISSABID=@SABID,SATDEGFISSABADI=@SABADI,SATDEGFISTIP=@TIP,SATDEGFISSORUMLU=@SOR,SATDEGFISKALITESOR=@KSOR,SATDEGFISACIKLAMA=@ACK,SATDEGFISTOPLAMPUAN=@TOP,SATDEGFISPUANSONUC=@PUANSONUC,SATDEGFISYETERLILIK=@YETERLILIK,SATDEGFISRISK=@RISK,SATDEGFISKALITEYONLENDIR=@KALITE,SATDEGFISKALITEACIKLAMA=@KACK,SATDEGFISDURUM=@DURUM,SATDEGFISSONKULKOD=@KUL,SATDEGFISSONTAR=GETDATE() WHERE SATDEGFISID=@ID"
                        Cmd.Parameters.AddWithValue("@ID", FisId)
                    End If
                    Cmd.Parameters.AddWithValue("@TAR", CDate(dtTarih.EditValue))
                    Cmd.Parameters.AddWithValue("@CARKOD", secCari.Text.Trim)
                    Cmd.Parameters.AddWithValue("@CARUNVAN", txtUnvan.Text.Trim)
                    Cmd.Parameters.AddWithValue("@SABID", CInt(cmbSablon.EditValue))
                    Cmd.Parameters.AddWithValue("@SABADI", cmbSablon.Text.Trim)
                    Cmd.Parameters.AddWithValue("@TIP", cmbTip.Text.Trim)
                    Cmd.Parameters.AddWithValue("@SOR", KullaniciEditDeger(txtSorumlu))
                    Cmd.Parameters.AddWithValue("@KSOR", KullaniciEditDeger(txtKaliteSorumlu))
                    Cmd.Parameters.AddWithValue("@ACK", txtAciklama.Text.Trim)
                    Cmd.Parameters.AddWithValue("@TOP", calcToplam.Value)
                    Cmd.Parameters.AddWithValue("@PUANSONUC", txtPuanSonuc.Text.Trim)
                    Cmd.Parameters.AddWithValue("@YETERLILIK", txtYeterlilik.Text.Trim)
                    Cmd.Parameters.AddWithValue("@RISK", cmbRisk.Text.Trim)
                    ' The routing bit is derived: it is true only when the status text is exactly
                    ' "Kaliteye Yönlendirildi".
                    Cmd.Parameters.AddWithValue("@KALITE", cmbDurum.Text.Trim = "Kaliteye Yönlendirildi")
                    Cmd.Parameters.AddWithValue("@KACK", txtKaliteAciklama.Text.Trim)
                    Cmd.Parameters.AddWithValue("@DURUM", cmbDurum.Text.Trim)
                    Cmd.Parameters.AddWithValue("@KUL", KulKod)
                    If FisId = 0 Then
                        ' SCOPE_IDENTITY comes back as a numeric, so it is converted to Integer.
                        FisId = CInt(Cmd.ExecuteScalar())
                    Else
                        Cmd.ExecuteNonQuery()
                    End If
                    ' The same command object is reused for different statements, so the old
                    ' parameters have to be dropped before new ones are added.
                    Cmd.Parameters.Clear()

                    ' Rows are replaced rather than matched: every save deletes them all and
                    ' inserts them again, so SATDEGHARID values change on each save. The criterion
                    ' description is not written, because Eski reads it through its join.
                    Cmd.CommandText = "DELETE FROM SATDEGHAR WHERE SATDEGHARFISID=@ID"
                    Cmd.Parameters.AddWithValue("@ID", FisId)
                    Cmd.ExecuteNonQuery()

                    Dim Dt As DataTable = GridControlPuan.DataSource
                    For Each Satir As DataRow In Dt.Rows
                        If Satir.RowState = DataRowState.Deleted Then Continue For
                        Cmd.Parameters.Clear()
                        Cmd.CommandText = "INSERT INTO SATDEGHAR(SATDEGHARFISID,SATDEGHARKRITID,SATDEGHARKATEGORI,SATDEGHARKRITKOD,SATDEGHARKRITADI,SATDEGHARAGIRLIK,SATDEGHARMAXPUAN,SATDEGHARPUAN,SATDEGHARAGIRLIKPUAN,SATDEGHARUYGUNSUZ,SATDEGHARKRITIK,SATDEGHARKANIT,SATDEGHARACIKLAMA) VALUES(@FISID,@KRITID,@KAT,@KOD,@ADI,@AGIRLIK,@MAX,@PUAN,@APUAN,@UYG,@KRITIK,@KANIT,@ACK)"
                        Cmd.Parameters.AddWithValue("@FISID", FisId)
                        ' Null ids, weights, maximums and scores are stored as 0, and null flags
                        ' as False.
                        Cmd.Parameters.AddWithValue("@KRITID", If(IsDBNull(Satir("SATDEGHARKRITID")), 0, Satir("SATDEGHARKRITID")))
                        Cmd.Parameters.AddWithValue("@KAT", Satir("SATDEGHARKATEGORI").ToString.Trim)
                        Cmd.Parameters.AddWithValue("@KOD", Satir("SATDEGHARKRITKOD").ToString.Trim)
                        Cmd.Parameters.AddWithValue("@ADI", Satir("SATDEGHARKRITADI").ToString.Trim)
                        Cmd.Parameters.AddWithValue("@AGIRLIK", If(IsDBNull(Satir("SATDEGHARAGIRLIK")), 0D, Satir("SATDEGHARAGIRLIK")))
                        Cmd.Parameters.AddWithValue("@MAX", If(IsDBNull(Satir("SATDEGHARMAXPUAN")), 0D, Satir("SATDEGHARMAXPUAN")))
                        Cmd.Parameters.AddWithValue("@PUAN", If(IsDBNull(Satir("SATDEGHARPUAN")), 0D, Satir("SATDEGHARPUAN")))
                        Cmd.Parameters.AddWithValue("@APUAN", If(IsDBNull(Satir("SATDEGHARAGIRLIKPUAN")), 0D, Satir("SATDEGHARAGIRLIKPUAN")))
                        Cmd.Parameters.AddWithValue("@UYG", If(IsDBNull(Satir("SATDEGHARUYGUNSUZ")), False, Satir("SATDEGHARUYGUNSUZ")))
                        Cmd.Parameters.AddWithValue("@KRITIK", If(IsDBNull(Satir("SATDEGHARKRITIK")), False, Satir("SATDEGHARKRITIK")))
                        Cmd.Parameters.AddWithValue("@KANIT", Satir("SATDEGHARKANIT").ToString.Trim)
                        Cmd.Parameters.AddWithValue("@ACK", Satir("SATDEGHARACIKLAMA").ToString.Trim)
                        Cmd.ExecuteNonQuery()
                    Next
                End Using
                Tr.Commit()
                txtId.Text = FisId.ToString
                ' Runs only after commit, when a new record finally has its id for the document
                ' path.
                UserDocument1.Getir(DokumanYolu(FisId), True)
                Bekle = False
                Msg.BildirimAlert(Msg.BaslikBasarili, Msg.KayitBasarili, Messages.BildirimTipi.Success, "0", 0, 0, 0, 0, 0, "", "", "", "")
            Catch ex As Exception
                Tr.Rollback()
                Msg.Hata(ex)
            End Try
        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        End Try
    End Sub

    Private Sub btnSil_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSil.ItemClick
        Try
            If txtId.Text.Trim = "" Then Exit Sub
            If Msg.Sor(Msg.AskDelete, True) <> DialogResult.OK Then Exit Sub
            ' Both deletes run as one batch on one command: the score rows first, then the header.
            Using Cmd As New SqlClient.SqlCommand("DELETE FROM SATDEGHAR WHERE SATDEGHARFISID=@ID; DELETE FROM SATDEGFIS WHERE SATDEGFISID=@ID", Baglan)
                Cmd.Parameters.AddWithValue("@ID", CInt(txtId.Text))
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Cmd.ExecuteNonQuery()
            End Using
            ' Yeni clears the screen and Bekle, so the following close raises no prompt.
            Yeni()
        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Asks only when there is unsaved work; declining the prompt keeps the form open.
    ''' </summary>
    Private Sub FrmSatTedarikciDegerlendirme_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Bekle AndAlso Msg.Sor("Ekrandaki bilgi kayıt edilmemiş." & vbCrLf & "Çıkmak istediğinizden emin misiniz ...", True) <> DialogResult.OK Then
            e.Cancel = True
        End If
    End Sub

End Class
