' This part of the purchase quote form fills its lookups, clears the header for a new quote and
' loads a saved quote's header and lines from SQL Server. The constructor fills the combo boxes
' and lookups, then Load binds the grid to Dt and prepares the grid. Yeni resets the header
' editors after a permission check. Eski reads one SATTEKFIS row into the editors, refills Dt with
' its SATTEKHAR lines joined to SATTALEP, and sums them with AltToplam. Load, Yeni and Eski all
' end by setting Bekle to False.
Imports ObredexCommon
Imports ObredexCommon.Obredex.Satinalma
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraTab
Imports ObredexCommon.Obredex.Data
Imports ObredexCommon.Obredex.Data.Eta
Imports ObredexComponents
Imports ObredexCommon.Obredex.Display
Imports System.ComponentModel
Imports ObredexCommon.Obredex.Enums
Imports DevExpress.XtraEditors.Repository
Imports ObredexCommon.Obredex.Class
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Utils
Imports ObredexCommon.Obredex.Editors
Imports ObredexOrderForms
Imports ObredexCommon.Obredex.Controls
Imports DevExpress.Utils.Extensions
Imports System.Data.SqlClient
Imports ObredexStokForms

Partial Public Class FrmSatTeklif
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Typed line table that the constructor binds to the grid; Load then replaces that binding
    ''' with Dt.
    ''' </summary>
    Public Property DtKalem As New DataSet1.SATTALEPTEKLIFDataTable
    ''' <summary>
    ''' Untyped table that is the grid's data source from Load onward; Eski clears it and refills it
    ''' with a quote's lines.
    ''' </summary>
    Dim Dt As New DataTable
    Public Bekle As Boolean = False
    Dim TarihBekle As Boolean = False
    Dim YanBekle As Boolean = False
    ''' <summary>
    ''' Both connections use the same connection string; the constructor and Eski use Baglanti, and
    ''' OdemeGetir uses Baglan. Each method closes the connection if it is open, then opens it
    ''' again.
    ''' </summary>
    Dim Baglanti As New SqlConnection(ObredexCommon.Islemler.Command.Connection.ConnectionString)
    Dim Baglan As New SqlConnection(Islemler.Command.Connection.ConnectionString)
    Dim Msg As New Messages(ObredexCommon.Islemler.ApplicationName)
    ''' <summary>
    ''' Permission checks for the current user's rights code; Yeni uses it before it clears
    ''' anything.
    ''' </summary>
    Dim Yetki As New ObredexCommon.Obredex.Yetki.Controls(ObredexCommon.Islemler.KulInfo.KULYETKIKOD, ObredexCommon.Islemler.Command)
    Dim DtToplam As New DataTable
    Dim Splash As New ObredexComponents.ObredexWaitSplash(Me)
    Sub New()
        InitializeComponent()
        NetsisGoster()
        GridControl2.DataSource = DtKalem

        secTeslimatSekli.Items.Clear()
        secOdemeSekli.Items.Clear()
        secDovKod.Items.Clear()
        ' secOdemeSekli gets the items txtOdemeSekli holds at this point; OdemeGetir, called
        ' further down, refills only txtOdemeSekli.
        For Each Key As String In txtOdemeSekli.Properties.Items
            secOdemeSekli.Items.Add(Key)
        Next
        For Each Key As String In txtDovKod.Properties.Items
            secDovKod.Items.Add(Key)
        Next
        Dim SaveRestore As New SaveRestore(Islemler.LayoutPath, Islemler.KulKod)
        SaveRestore.EventObject(SatTeklifBanded1, Me.Name)

        SatTeklifBanded1.OptionsCustomization.AllowBandMoving = True


        If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
        Baglanti.Open()
        Dim Cmmd As New SqlCommand
        Cmmd.Connection = Baglanti
        ' Only header definitions with BASTANKONU=1 and an empty BASTANKULKOD, ordered by item
        ' number, become the price type choices.
        Cmmd.CommandText = "SELECT * from BASLIKTANIM" & vbNewLine &
                            "WHERE BASTANMODUL='" & ObredexCommon.Obredex.Enums.Moduller.SatinAlmaTeklif & "'" & vbNewLine &
                            "AND BASTANKONU=1 AND BASTANKULKOD=''" & vbNewLine &
                            "order by BASTANITEMNO"
        Dim DtaStk As New SqlDataAdapter(Cmmd)
        Dim DtStk As New DataTable
        DtaStk.Fill(DtStk)
        If Baglanti.State = ConnectionState.Open Then Baglanti.Close()



        ' The price type lookup stores BASTANITEMNO and shows BASTANSTR, so Eski's SATTEKFISFIYTIP
        ' string must match an item number.
        txtFiyatTipi.Properties.DataSource = DtStk
        txtFiyatTipi.Properties.ValueMember = "BASTANITEMNO"
        txtFiyatTipi.Properties.DisplayMember = "BASTANSTR"

        secKodTip.DataSource = (New ObredexCommon.Obredex.Satinalma.ISatinAlma).GetSatinalmaKodTipi

        secKodTip.ValueMember = "ID"
        secKodTip.DisplayMember = "NAME"

        OdemeGetir()
        Dim TlTip As New ObredexCommon.Obredex.Data.TTech.Repository.TeslimatTip(Islemler.Command, txtTeslimatSekli)


        ' Payment and delivery are chosen once in the header, so these per-line columns stay
        ' hidden.
        colSATTEKHARODEMESEKLI.Visible = False
        colSATTEKHARTESSEKLI.Visible = False
        UserDocument1.GizleIslemler()

    End Sub
    ''' <summary>
    ''' Replaces the payment options with the ODEMEACIKLAMA values read from the company database.
    ''' Any error is shown through Msg and leaves the list as it got.
    ''' </summary>
    Sub OdemeGetir()
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Cmmd As New SqlCommand
            Cmmd.Connection = Baglan
            ' The table is read from the database named by Islemler.SirketName, not from the
            ' connection's default database.
            Cmmd.CommandText = "SELECT * FROM " & Islemler.SirketName & "..TTANODEME WITH(NOLOCK)"
            Dim Dta As New DataTable
            Dim Adpt As New SqlDataAdapter(Cmmd)
            Adpt.Fill(Dta)
            txtOdemeSekli.Properties.Items.Clear()
            ' The empty first item lets index 0 stand for no payment method; because of it the
            ' count check below is always true, so the blank entry is selected.
            txtOdemeSekli.Properties.Items.Add("")
            For Each Satir As DataRow In Dta.Rows
                ' Rows with a NULL description are skipped; the others are trimmed so they match
                ' the trimmed values stored in quotes.
                If Not IsDBNull(Satir("ODEMEACIKLAMA")) Then
                    txtOdemeSekli.Properties.Items.Add(Satir("ODEMEACIKLAMA").ToString.Trim)
                End If
            Next
            If txtOdemeSekli.Properties.Items.Count > 0 Then txtOdemeSekli.SelectedIndex = 0
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Sub NetsisGoster()
        Try

            ' The new supplier button is hidden only when Islemler.Uygulama is the Netsis member
            ' of the enum, and shown for every other value.
            If Islemler.Uygulama = ObredexCommon.Obredex.Enums.Uygulama.Netsis Then
                btnYeniTedarikci.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Else
                btnYeniTedarikci.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub FrmSatTeklif_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Rebinds the grid from DtKalem to Dt, which Eski fills.
            GridControl2.DataSource = Dt
            BaslikGetir()
            GizleGoster()
            Temizle()
            ' A quote opened by Eski before Load was summed on the empty first binding.
            AltToplam()
            Call SatinalmaIslemler.GetFiyatCaption(SatTeklifBanded1)

            Dim DtAlan As New DataTable
            DtAlan.Columns.Add("FIELD", GetType(String))
            DtAlan.Columns.Add("NAME", GetType(String))

            LookUpEdit1.Properties.DataSource = DtAlan
            LookUpEdit1.Properties.ValueMember = "FIELD"
            LookUpEdit1.Properties.DisplayMember = "NAME"

            ' The field lookup lists the FieldName and Caption of every column that is not
            ' read-only. It is built after GetFiyatCaption, so it shows the captions the columns
            ' have at that point.
            For Each IColumn As BandedGridColumn In SatTeklifBanded1.Columns
                If Not IColumn.OptionsColumn.ReadOnly Then
                    DtAlan.Rows.Add(IColumn.FieldName, IColumn.Caption)
                End If
            Next
            ' AcceptChanges marks the added rows as unchanged.
            DtAlan.AcceptChanges()
            Bekle = False
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Sub GizleGoster()
        Try
            ' Only the first config entry decides; with the CRM module on, the activity button is
            ' shown and kept out of the search menu, and with it off the button is hidden but
            ' still listed there.
            If Islemler.Config(0).MdlCrm = True Then
                btnAktivite.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnAktivite.VisibleInSearchMenu = False
            Else
                btnAktivite.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnAktivite.VisibleInSearchMenu = True

            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Blanks grid cells that hold placeholder values. An exception on any row ends the loop,
    ''' leaves later rows unchanged and is not reported.
    ''' </summary>
    Sub Temizle()
        Try
            For I As Integer = 0 To SatTeklifBanded1.DataRowCount - 1
                ' An empty cell is read as the date 01.01.1900 or the number 0, so the checks
                ' below blank both empty cells and stored placeholders.
                Dim TeslimatTarihi As Date = If(SatTeklifBanded1.GetRowCellValue(I, "SATTEKHARVADETAR").ToString = "", "01.01.1900", CDate(SatTeklifBanded1.GetRowCellValue(I, "SATTEKHARVADETAR").ToString))
                Dim TerminTarihi As Date = If(SatTeklifBanded1.GetRowCellValue(I, "SATTEKHARTERMINTAR").ToString = "", "01.01.1900", CDate(SatTeklifBanded1.GetRowCellValue(I, "SATTEKHARTERMINTAR").ToString))
                Dim DvzKur As Decimal = If(SatTeklifBanded1.GetRowCellValue(I, "SATTEKHARDOVKUR").ToString = "", 0, CDec(SatTeklifBanded1.GetRowCellValue(I, "SATTEKHARDOVKUR").ToString))
                Dim VadeGun As Integer = If(SatTeklifBanded1.GetRowCellValue(I, "SATTEKHARVADEGUN").ToString = "", 0, CInt(SatTeklifBanded1.GetRowCellValue(I, "SATTEKHARVADEGUN").ToString))
                Dim Fiyat As Decimal = If(SatTeklifBanded1.GetRowCellValue(I, "SATTEKHARFIYAT").ToString = "", 0, CDec(SatTeklifBanded1.GetRowCellValue(I, "SATTEKHARFIYAT").ToString))
                Dim Tutar As Decimal = If(SatTeklifBanded1.GetRowCellValue(I, "SATTEKHARTUTAR").ToString = "", 0, CDec(SatTeklifBanded1.GetRowCellValue(I, "SATTEKHARTUTAR").ToString))

                ' A date in year 1 or 1900 becomes Nothing. An empty SATTEKHARVADETAR is read as
                ' 01.01.1900 and ends up Nothing as well.
                If TeslimatTarihi.Year = 1 Or TeslimatTarihi.Year = 1900 Then SatTeklifBanded1.SetRowCellValue(I, "SATTEKHARVADETAR", Nothing)
                If TerminTarihi.Year = 1 Or TerminTarihi.Year = 1900 Then SatTeklifBanded1.SetRowCellValue(I, "SATTEKHARTERMINTAR", Nothing)
                ' Zero or negative numbers are cleared too. A price of "0" or "-5" gives Fiyat ≤
                ' 0, so the cell is set to Nothing.
                If DvzKur <= 0 Then SatTeklifBanded1.SetRowCellValue(I, "SATTEKHARDOVKUR", Nothing)
                If VadeGun <= 0 Then SatTeklifBanded1.SetRowCellValue(I, "SATTEKHARVADEGUN", Nothing)
                If Fiyat <= 0 Then SatTeklifBanded1.SetRowCellValue(I, "SATTEKHARFIYAT", Nothing)
                If Tutar <= 0 Then SatTeklifBanded1.SetRowCellValue(I, "SATTEKHARTUTAR", Nothing)
            Next
        Catch ex As Exception
        End Try
    End Sub
    Sub Yeni()
        Try
            ' Without the purchasing quote right nothing is reset; the True argument is passed on
            ' to the permission check.
            If Yetki.Satinalma(ObredexCommon.Obredex.Yetki.Satinalma.SatisTeklifleri, True) = False Then Exit Sub

            txtTarih.EditValue = Now
            txtDovKuru.EditValue = 0D
            txtDovKod.Text = ""
            txtEvrakNo.Text = ""
            txtOdemeSekli.SelectedIndex = -1
            txtTedEPosta.Text = ""
            txtTedKod.Text = ""
            ' A new quote starts with the "Cari" code type, not an empty one.
            txtTedKodTip.Text = "Cari"
            txtTedUnvan.Text = ""
            txtTedYetkili.Text = ""
            txtOzkod1.Text = ""
            txtOzkod2.Text = ""
            txtOzkod3.Text = ""
            txtTeslimatSekli.EditValue = 0
            txtVadeTAr.EditValue = Nothing
            txtVadeGun.EditValue = 0
            txtVerdaire.Text = ""
            txtVerHesNo.Text = ""
            txtNot.Text = ""
            txtRefNo.Text = ""
            Bekle = False

            txtTarih.Focus()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads the quote whose SATTEKFISID is RefNo. If there is no such row, only the reader is
    ''' closed and the form keeps its current contents.
    ''' </summary>
    Sub Eski(ByVal RefNo As Integer)
        Try

            If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
            Baglanti.Open()

            Dim Cmmd As New SqlCommand
            Cmmd.Connection = Baglanti
            Cmmd.CommandText = "select * from SATTEKFIS WITH(NOLOCK) " &
                           "WHERE SATTEKFISID='" & RefNo & "'"
            Dim DR As SqlDataReader = Cmmd.ExecuteReader
            If DR.Read Then
                txtTarih.EditValue = CDate(DR("SATTEKFISTAR"))
                ' The currency goes first: its handler puts today's rate, the saved rate replaces it.
                txtDovKod.SelectedItem = DR("SATTEKFISDOVKOD")
                txtDovKuru.EditValue = CDec(DR("SATTEKFISDOVKUR"))
                txtEvrakNo.Text = DR("SATTEKFISEVRAKNO")
                txtOdemeSekli.SelectedItem = DR("SATTEKFISODEMESEKLI")
                txtTedEPosta.Text = DR("SATTEKFISEPOSTA")
                txtTedKodTip.Text = DR("SATTEKFISKODTIP")
                txtTedKod.Text = DR("SATTEKFISCARKOD")
                txtTedUnvan.Text = DR("SATTEKFISCARUNVAN")
                txtTedYetkili.Text = DR("SATTEKFISCARYETKILI")
                txtTeslimatSekli.EditValue = DR("SATTEKFISTESLIMAT").ToString.Trim
                ' The days go first: their handler sets the date to today + days, and the saved date
                ' set after them counts the days again from today. A 1900 due date is shown as
                ' empty (Nothing, not a Date's zero value), the same as in Temizle.
                txtVadeGun.EditValue = CInt(DR("SATTEKFISVADEGUN"))
                txtVadeTAr.EditValue = If(CDate(DR("SATTEKFISVADETAR")).Year = 1900, Nothing, DR("SATTEKFISVADETAR"))
                txtVerdaire.Text = DR("SATTEKFISVERDAIRE")
                txtVerHesNo.Text = DR("SATTEKFISVERHESNO")
                txtNot.Text = DR("SATTEKFISNOT")
                txtOzkod1.Text = DR("SATTEKFISOZKOD1").ToString.Trim
                txtOzkod2.Text = DR("SATTEKFISOZKOD2").ToString.Trim
                txtOzkod3.Text = DR("SATTEKFISOZKOD3").ToString.Trim
                txtFiyatTipi.EditValue = DR("SATTEKFISFIYTIP").ToString
                ' An empty SATTEKFISSIPREFNO is shown as 0.
                txtSipRefNo.Text = CInt(If(DR("SATTEKFISSIPREFNO").ToString = "", 0, DR("SATTEKFISSIPREFNO").ToString))

                ' The reader must be closed before the same command and connection run the line
                ' query, because a connection with an open reader cannot run another command.
                DR.Close()
                ' Fill appends rows, so without this clear the lines of the previously opened
                ' quote would stay in the grid.
                Dt.Rows.Clear()
                ' Each line is joined to its request row through SATTEKHARTALID=TALID. The two
                ' computed columns fall back to the request's values: a line with
                ' SATTEKHARTEDMIKTAR NULL or 0 and TALMIKTAR 10 gets SATTEKHARTEDMIKTAR2 = 10,
                ' while one with 4 keeps 4. The unit falls back to TALSTKBRM the same way.
                Dim Sql = "select *," & vbNewLine &
                    "CASE WHEN ISNULL(SATTEKHARTEDMIKTAR,0)=0 THEN TALMIKTAR ELSE ISNULL(SATTEKHARTEDMIKTAR,0) END SATTEKHARTEDMIKTAR2," & vbNewLine &
                    "CASE WHEN ISNULL(SATTEKHARTEDBIRIM,'')='' THEN TALSTKBRM ELSE ISNULL(SATTEKHARTEDBIRIM,'') END SATTEKHARTEDBIRIM2" & vbNewLine & vbNewLine &
                    "from SATTEKHAR,SATTALEP " & vbNewLine &
                    "WHERE SATTEKHARTALID=TALID AND SATTEKHARFISID={0} ORDER BY SATTEKHARID"

                ' The format string has only {0}, so the second argument is ignored.
                Cmmd.CommandText = String.Format(Sql, RefNo, "")
                Dim DtrStk As New SqlDataAdapter(Cmmd)
                DtrStk.Fill(Dt)
                If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
                ' Totals are recalculated only after the new lines are in Dt.
                AltToplam()
                Bekle = False
                txtRefNo.Text = RefNo
                ' A handle of -1 leaves no grid row focused after loading.
                SatTeklifBanded1.FocusedRowHandle = -1
                txtTarih.Focus()
            Else
                DR.Close()
            End If
            If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Sets the three special-code labels to the Saha1 to Saha3 titles defined for the purchasing
    ''' quote module, so their captions follow the module's title setup.
    ''' </summary>
    Public Sub BaslikGetir()
        Try

            With New Titles(Islemler.Command, ObredexCommon.Obredex.Enums.Moduller.SatinAlmaTeklif)
                With .Islem(Titles.Type.Getir)
                    lblOzkod1.Text = .Saha1

                    lblOzkod2.Text = .Saha2

                    lblOzkod3.Text = .Saha3

                End With
            End With

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

End Class
