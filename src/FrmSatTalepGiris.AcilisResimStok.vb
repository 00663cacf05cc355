' Builds the purchase request entry form's lookup lists (code types, sources, materials, depots,
' units, users), keeps a set of attached images, and opens item pickers. It also reads an item's
' reservation limits to work out a suggested order date. The constructor sets up the image table
' and fills the lookups, and the Load handler runs BaslikGetir and Listeler again. MateryelList
' and Listeler share the Baglan connection and leave it open. The two image buttons keep txtImages
' and DtResim in step and set Bekle, and the stock button hands the picked code to StokGetir.
Imports System.Xml.Serialization
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.IO
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraLayout
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPivotGrid
Imports ObredexCommon
Imports ObredexCommon.Obredex.API
Imports ObredexCommon.Obredex.Crypt
Imports ObredexCommon.Obredex.Convert
Imports ObredexCommon.Islemler
Imports ObredexCommon.Obredex.Helper
Imports ObredexCommon.Obredex.Data
Imports ObredexCommon.Obredex.Data.TTech
Imports ObredexCommon.Obredex.Data.TTech.Repository
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Enums
Imports ObredexCommon.Obredex.Forms
Imports ObredexCommon.Obredex.Params
Imports ObredexCommon.Obredex.Yetki
Imports ObredexCommon.Obredex.Satinalma

Partial Public Class FrmSatTalepGiris
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public WithEvents txtOzKutle As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtOnCarUnvan As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtOnCarKod As DevExpress.XtraEditors.ButtonEdit
    Public WithEvents txtCarTip As DevExpress.XtraEditors.ComboBoxEdit
    Public WithEvents txtAciklama2 As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtAciklama3 As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtAciklama1 As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtOzelKod1 As DevExpress.XtraEditors.ButtonEdit
    Public WithEvents txtSatOnTar As DevExpress.XtraEditors.DateEdit
    Public WithEvents txtTakipNo As DevExpress.XtraEditors.TextEdit
    Public WithEvents lookBirim As DevExpress.XtraEditors.LookUpEdit

#Region ""
    ''' <summary>
    ''' Form-wide connection built from Command's connection string. StokAlisGetir only copies its
    ''' connection string and opens its own connection.
    ''' </summary>
    Dim Baglan As New SqlClient.SqlConnection(Command.Connection.ConnectionString)
    Dim Msg As New Messages(ApplicationName)
    ''' <summary>
    ''' Public flag that both image buttons set to True. Nothing in this file sets it back to False.
    ''' </summary>
    Public Bekle As Boolean = False
    ''' <summary>
    ''' Holds one row (file name, extension) for each image the user picked. The ResimYok
    ''' placeholder never gets a row, so the row count can be lower than the image count.
    ''' </summary>
    Dim DtResim As New DataTable
    Dim Yetki As New Controls(KulInfo.KULYETKIKOD, Command)
    ''' <summary>
    ''' When OnSipTarBekle is True, StokAlisGetir returns before touching anything.
    ''' </summary>
    Dim TalepBekle As Boolean = False, DepartmanBekle As Boolean = False, OnSipTarBekle As Boolean = False
    Public EskiMiktar As Decimal = 0
    Public EskiId As Integer = 0
    Dim IsCalculating As Boolean = False
    Dim Carpan As Decimal = 0
    Dim Bolen As Decimal = 0

#End Region

    Public Sub New()
        'Control ilklendirme
        InitializeComponent()

        If Islemler.Uygulama = Islemler.Uygulama.Mex Then
            btnInfo.Visible = False
            btnCarInfo.Visible = False
        Else
            btnInfo.Visible = True
            btnCarInfo.Visible = True
        End If
        ' These two columns must exist before SimpleButton4 adds its two-value rows.
        DtResim.Columns.Add("adi", GetType(String))
        DtResim.Columns.Add("uzanti", GetType(String))

        Dim SatinAlmaKodTip As New SatinAlmaKodTip
        ' The code-type lookup takes its data source, members and first two columns from a
        ' temporary SatinAlmaKodTip editor.
        Me.txtKodTip.Properties.DataSource = SatinAlmaKodTip.Properties.DataSource
        Me.txtKodTip.Properties.ValueMember = SatinAlmaKodTip.Properties.ValueMember
        Me.txtKodTip.Properties.DisplayMember = SatinAlmaKodTip.Properties.DisplayMember
        Me.txtKodTip.Properties.Columns.Add(SatinAlmaKodTip.Properties.Columns.Item(0))
        Me.txtKodTip.Properties.Columns.Add(SatinAlmaKodTip.Properties.Columns.Item(1))
        SatinAlmaKodTip.Properties.Columns.Item(1).Caption = "Lütfen Seçim Yapınız ..."

        'Secilen Kaynak
        Me.txtKaynak.Properties.DataSource = New Obredex.Convert().EnumToDatatable(GetType(Moduller))
        ' The source dropdown is filled from the Moduller enum, turned into a table with ID and
        ' NAME columns.
        Me.txtKaynak.Properties.ValueMember = "ID"
        Me.txtKaynak.Properties.DisplayMember = "NAME"

        MateryelList()

        Dim kullaniciLook As New DepartmanLook(Command, lookBirim)

        ' The Load handler calls BaslikGetir and Listeler again, so both run twice before the form
        ' is first shown.
        BaslikGetir()
        Listeler()

    End Sub

    Private Sub FrmSatTalepGiris_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Any error during load is swallowed, leaving the lookups in whatever state they reached.
        Try
            BaslikGetir()
            Listeler()
        Catch ex As Exception

        End Try

    End Sub
    Public Sub MateryelList()

        Try
            ' Opens the shared connection only when it is closed and does not close it afterwards.
            If Baglan.State = ConnectionState.Closed Then
                Baglan.Open()
            End If
            Dim cmd As New System.Data.SqlClient.SqlCommand()
            cmd.Connection = Baglan
            ' MasterName is joined into the SQL text. The id column becomes the stored value and
            ' alloy the shown text.
            cmd.CommandText = "SELECT * FROM " & MasterName & "..alloys order by alloy"
            Dim da As New System.Data.SqlClient.SqlDataAdapter(cmd)
            Dim dt As New DataTable
            da.Fill(dt)
            Me.txtmateryal.Properties.DataSource = dt
            Me.txtmateryal.Properties.ValueMember = "id"
            Me.txtmateryal.Properties.DisplayMember = "alloy"
        Catch ex As Exception

        End Try
    End Sub
    Public Sub Listeler()
        Dim i As Integer

        Try

            ' Always closes and reopens the shared connection, whatever state MateryelList left it
            ' in.
            If Baglan.State = ConnectionState.Open Then
                Baglan.Close()
            End If
            Baglan.Open()

            Dim cmd As New System.Data.SqlClient.SqlCommand()
            cmd.Connection = Baglan
            ' In the Mex branch the depot code is cast to text, so DEPKOD is a string in both
            ' branches.
            If Islemler.Uygulama = Obredex.Enums.Uygulama.Mex Then
                cmd.CommandText = "SELECT CAST(ISNULL(DEPO_KODU,'') AS VARCHAR) AS DEPKOD,DEPO_ISMI ,
CAST(DEPO_KODU AS VARCHAR)  + ' - ' + DEPO_ISMI AS DEPADI FROM TBLSTOKDP ORDER BY DEPO_KODU ASC"
            Else
                cmd.CommandText = "SELECT DEPKOD,DEPKOD + ' - ' + DEPADI as DEPADI 
FROM DEPO WITH(NOLOCK) ORDER BY DEPADI ASC"
            End If
            Dim da As New System.Data.SqlClient.SqlDataAdapter(cmd)
            Dim dt As New DataTable
            da.Fill(dt)
            Me.txtDepo.Properties.DataSource = dt
            Me.txtDepo.Properties.ValueMember = "DEPKOD"
            Me.txtDepo.Properties.DisplayMember = "DEPADI"

            ' The same command object is reused, so changing CommandText makes the adapter's next
            ' Fill run the unit query.
            If Islemler.Uygulama = Obredex.Enums.Uygulama.Mex Then
                cmd.CommandText = "SELECT DISTINCT OLCU_BR1 FROM TBLSTSABIT WHERE OLCU_BR1 IS NOT NULL"
            Else
                cmd.CommandText = "SELECT STKBIRIMKOD from STKBIRIM WITH(NOLOCK) ORDER BY STKBIRIMKOD"
            End If
            Dim dt1 As New DataTable
            da.Fill(dt1)
            txtBirim.Properties.Items.Clear()
            txtBirim2.Properties.Items.Clear()
            ' Both unit combos get the same first-column values in result order. The Mex query has
            ' no ORDER BY, so its order is not fixed.
            For i = 0 To dt1.Rows.Count - 1
                txtBirim.Properties.Items.Add(dt1(i)(0).ToString())
                txtBirim2.Properties.Items.Add(dt1(i)(0).ToString())
            Next

            ' Both user lookups are bound to DtKullanicilarAktif, showing KULADI and storing
            ' KULKOD.
            Me.txtTalepEden.Properties.DataSource = DtKullanicilarAktif
            Me.txtBirimAmiri.Properties.DataSource = DtKullanicilarAktif

            Me.txtTalepEden.Properties.DisplayMember = "KULADI"
            Me.txtBirimAmiri.Properties.DisplayMember = "KULADI"

            Me.txtTalepEden.Properties.ValueMember = "KULKOD"
            Me.txtBirimAmiri.Properties.ValueMember = "KULKOD"

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
#Region "Resim Ekleme Kısmı"

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click

        Try
            Dim acFile As OpenFileDialog = New OpenFileDialog()
            acFile.Filter = "Resim Dosyaları (*.jpg, *.jpeg, *.jpe, *.jfif, *.png) | *.jpg; *.jpeg; *.jpe; *.jfif; *.png"
            acFile.FilterIndex = 2
            If (acFile.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                Dim fileSize As System.IO.FileInfo
                fileSize = New System.IO.FileInfo(acFile.FileName)
                ' The first real image replaces the placeholder. For example, after SimpleButton1
                ' the list holds only ResimYok and DtResim has 0 rows. Picking a.png then clears
                ' the list and adds a.png, and DtResim gets 1 row.
                If DtResim.Rows.Count = 0 Then
                    txtImages.Images.Clear()
                End If
                ' Image.FromFile keeps the file open for as long as the image object lives.
                txtImages.Images.Add(Image.FromFile(acFile.FileName))
                DtResim.Rows.Add(fileSize.Name, fileSize.Extension.ToString)
                Bekle = True
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Clears both the images and the rows, then puts the placeholder back. The result is
            ' one image and zero rows, which SimpleButton4 relies on.
            txtImages.Images.Clear()
            DtResim.Rows.Clear()
            txtImages.Images.Add(My.Resources.Resources.ResimYok)
            Bekle = True
        Catch ex As Exception

        End Try

    End Sub

#End Region
#Region "Stok Bilgi Getir"
    Private Sub txtStkKod_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtStkKod.ButtonClick
        Try

            ' An empty code type defaults to product before the list is chosen.
            If txtKodTip.EditValue Is Nothing Then
                txtKodTip.EditValue = SatinalmaKodTipi.Urun
            End If

            ' Under Mex no case does anything, so the button has no effect.
            If Islemler.Uygulama = Obredex.Enums.Uygulama.Mex Then
                Select Case Me.txtKodTip.EditValue
                    Case SatinalmaKodTipi.Urun

                    Case SatinalmaKodTipi.Hizmet

                    Case SatinalmaKodTipi.Demirbas

                End Select
            Else
                Select Case Me.txtKodTip.EditValue
                    Case SatinalmaKodTipi.Urun
                        Dim frm As New ObredexStokForms.FrmListStk(1)
                        frm.txtAra.Text = txtStkKod.Text.Trim
                        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            ' Only the first selected row's code is passed on.
                            StokGetir(frm.Result(0).StkKod.ToString, SatinalmaKodTipi.Urun)
                        End If

                    Case SatinalmaKodTipi.Hizmet
                        Dim FrmH As New ObredexForms.FrmListHizmet(1)
                        FrmH.txtara.Text = txtStkKod.Text.Trim
                        If FrmH.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            StokGetir(FrmH.Result(0).HizKod.ToString, SatinalmaKodTipi.Hizmet)
                        End If

                    ' Fixed assets use the stock list and are loaded with the product type.
                    Case SatinalmaKodTipi.Demirbas
                        Dim Frmd As New ObredexStokForms.FrmListStk(1)
                        Frmd.txtAra.Text = txtStkKod.Text.Trim
                        If Frmd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            StokGetir(Frmd.Result(0).StkKod.ToString, SatinalmaKodTipi.Urun)
                        End If

                End Select
            End If


        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Filled by StokAlisGetir, and set to zero for services or when no reservation row exists.
    ''' </summary>
    Dim MinMiktar As Decimal = 0, MaxMiktar As Decimal = 0, TedarikGun As Decimal = 0
    Public Sub StokAlisGetir(stkkod As String)
        Try
            If OnSipTarBekle = True Then
                Exit Sub
            End If
            ' The limit lookup and date calculation run only when this parameter equals 1.
            If Obredex.Params.ParamList.Satinalma.GTalepStokKontrolKullan = 1 Then
                'Eğer Hizmet ise stok limit ve tedarik gün hesaplamasını yapmıyoruz

                If CInt(txtKodTip.EditValue) = SatinalmaKodTipi.Hizmet Then
                    ' Service items skip the lookup and leave txtSatOnTar unchanged.
                    MinMiktar = 0
                    MaxMiktar = 0
                    TedarikGun = 0
                    Exit Sub
                End If
                ' A separate connection is used so the shared Baglan stays as it is. Using
                ' disposes it even when an exception occurs.
                Using Corrxx As New SqlClient.SqlConnection(Baglan.ConnectionString)
                If Corrxx.State = ConnectionState.Open Then
                    Corrxx.Close()
                End If
                Corrxx.Open()
                Dim CmdxTMP As New SqlClient.SqlCommand
                CmdxTMP.Connection = Corrxx
                ' SirketName is joined into the text, while the stock code goes in as a parameter.
                ' A Nothing code is sent as an empty string.
                CmdxTMP.CommandText = "SELECT * FROM " & Islemler.SirketName & "..STKREZERV WITH(NOLOCK) WHERE STKREZSTKKOD=@stkkod"
                CmdxTMP.Parameters.AddWithValue("@stkkod", If(stkkod, String.Empty))
                Dim okutmp As System.Data.SqlClient.SqlDataReader = CmdxTMP.ExecuteReader
                If okutmp.Read Then

                    ' Each value goes Decimal, then string, then Decimal. A DBNull column makes
                    ' CDec throw, and the error ends up in Msg.Hata.
                    MinMiktar = CDec(CDec(okutmp("STKREZGIRSIPMINMIK")).ToString)
                    MaxMiktar = CDec(CDec(okutmp("STKREZGIRSIPMAXMIK")).ToString)
                    TedarikGun = CDec(CDec(okutmp("STKREZGIRSIPTEMGUN")).ToString)
                    okutmp.Close()
                Else
                    MinMiktar = 0
                    MaxMiktar = 0
                    TedarikGun = 0
                    okutmp.Close()
                End If
                If Corrxx.State = ConnectionState.Open Then
                    Corrxx.Close()
                End If
                End Using

                ' The order date is the requested date minus the lead days. With TedarikGun 0 the
                ' date is copied as it is. With TedarikGun 5 it becomes five days before the
                ' requested date.
                If TedarikGun = 0 Then
                    Me.txtSatOnTar.EditValue = Me.txtTalepEdilenTarih.EditValue
                Else
                    ' With no requested date the method returns and the order date keeps its
                    ' previous value.
                    If txtTalepEdilenTarih.EditValue Is Nothing Then
                        Exit Sub
                    Else
                        Dim Gun As Date = CDate(Me.txtTalepEdilenTarih.EditValue)
                        Me.txtSatOnTar.EditValue = Gun.AddDays(-TedarikGun)
                    End If
                End If
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

#End Region

End Class
