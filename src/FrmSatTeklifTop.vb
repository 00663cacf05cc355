' Shows the purchase-offer rows of DtKalem in a plain grid and a banded grid, with lookup editors
' and combo lists for their columns. The constructor binds GridControl2 to DtKalem, copies the
' payment and currency items into the grid combo editors, attaches the user and code-type lookups,
' and registers both views for per-user layout saving. Load then blanks unset values in each
' banded row and loads suppliers, delivery types and payment data. It then sets visibility and
' runs the reference-number handler once. Any exception in Load goes to Msg.Hata instead of
' propagating.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports ObredexCommon
Imports ObredexCommon.Obredex.Data.Eta.Repository
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Proje
Imports ObredexCommon.Obredex.Satinalma
Imports ObredexCommon.Obredex.Stok
Imports ObredexCommon.Obredex.Array
Imports ObredexCommon.Obredex.Views
Imports ObredexCommon.Obredex.Yetki
Imports ObredexCommon.Obredex.Data.TTech
Imports ObredexCommon.Obredex.Planlama
Imports System.Data.SqlClient


Partial Public Class FrmSatTeklifTop
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Tanimlamalar"

    Dim Baglan As New SqlClient.SqlConnection(Islemler.Command.Connection.ConnectionString)
    ''' <summary>
    ''' Load sets Bekle back to False only after all its setup steps have run.
    ''' </summary>
    Dim Bekle As Boolean = False
    Dim TarihBekle As Boolean = False
    Dim YanBekle As Boolean = False

    Dim Msg As New ObredexCommon.Obredex.Editors.Messages
    Dim Yetki As New ObredexCommon.Obredex.Yetki.Controls(Islemler.KulInfo.KULYETKIKOD, Islemler.Command)

    ''' <summary>
    ''' The table is created with the form, so it exists when New binds it to GridControl2. The
    ''' property setter only replaces the field and does not rebind the grid.
    ''' </summary>
    Private _DtKalem As New DataSet1.SATTALEPTEKLIFDataTable
    Property DtKalem() As DataSet1.SATTALEPTEKLIFDataTable
        Get
            Return _DtKalem
        End Get
        Set(ByVal value As DataSet1.SATTALEPTEKLIFDataTable)
            _DtKalem = value
        End Set
    End Property

#End Region

#Region "IslemCubugu"

    Sub New()
        InitializeComponent()
        GridControl2.DataSource = DtKalem

            ' Clearing first keeps the currency list from holding duplicates before the editor's
            ' items are copied in.
            secDovKod.Items.Clear()


            For Each Dil As String In txtOdemeSekli.Properties.Items
                secOdemeSekli.Items.Add(Dil) 'Olsun diye
            Next

            For Each Dil As String In txtDovKod.Properties.Items
                secDovKod.Items.Add(Dil) 'Olsun diye
            Next

            ' This user lookup reads from the shared user table in Islemler.
            GridColumn31.ColumnEdit = New ObredexCommon.Obredex.Data.Eta.Repository.Kullanicilar(Islemler.DtKullanicilar)
            secAktiviteTipi.DataSource = ObredexCommon.Obredex.Satinalma.ISatinAlma.SatinAlmaTalepleri()
            secAktiviteTipi.ValueMember = "id"
            secAktiviteTipi.DisplayMember = "name"

            ' The source, value and display members are copied from one SatinAlmaKodTip instance,
            ' so secKodTip shows the same list as that editor.
            Dim SATINALAMAKODTIPLISTESI As New SatinAlmaKodTip
            secKodTip.DataSource = SATINALAMAKODTIPLISTESI.Properties.DataSource
            secKodTip.ValueMember = SATINALAMAKODTIPLISTESI.Properties.ValueMember
            secKodTip.DisplayMember = SATINALAMAKODTIPLISTESI.Properties.DisplayMember

            Dim VG As New ObredexCommon.Obredex.Views.Grid(GridView1)
            VG.VeriListeAyar(50)

            ' Layouts are stored under LayoutPath for the current user, and both views are keyed
            ' by this form's name.
            Dim Layout As New ObredexCommon.Obredex.Editors.SaveRestore(Islemler.LayoutPath, Islemler.KulKod)
            Layout.EventObject(BandedGridView1, Me.Name)
            Layout.EventObject(GridView1, Me.Name)
    End Sub

    Private Sub FrmSatTeklif_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' An empty view gives -1 here, so the loop body never runs.
            Dim BList As Integer = BandedGridView1.DataRowCount - 1

            For I As Integer = 0 To BList

                ' Each test reads the row's own value, so only unset cells (year-1 dates, zero numbers) are blanked.
                Dim vadeTarih As Date = If(IsDate(BandedGridView1.GetRowCellValue(I, "SATTEKHARVADETAR")), CDate(BandedGridView1.GetRowCellValue(I, "SATTEKHARVADETAR")), Date.MinValue)
                Dim termTarih As Date = If(IsDate(BandedGridView1.GetRowCellValue(I, "SATTEKHARTERMINTAR")), CDate(BandedGridView1.GetRowCellValue(I, "SATTEKHARTERMINTAR")), Date.MinValue)
                Dim doviz_vadeGun As Integer = If(IsNumeric(BandedGridView1.GetRowCellValue(I, "SATTEKHARVADEGUN")), CInt(BandedGridView1.GetRowCellValue(I, "SATTEKHARVADEGUN")), 0)
                Dim doviz_kur As Decimal = If(IsNumeric(BandedGridView1.GetRowCellValue(I, "SATTEKHARDOVKUR")), CDec(BandedGridView1.GetRowCellValue(I, "SATTEKHARDOVKUR")), 0D)
                Dim fiyat As Decimal = If(IsNumeric(BandedGridView1.GetRowCellValue(I, "SATTEKHARFIYAT")), CDec(BandedGridView1.GetRowCellValue(I, "SATTEKHARFIYAT")), 0D)
                Dim tutar As Decimal = If(IsNumeric(BandedGridView1.GetRowCellValue(I, "SATTEKHARTUTAR")), CDec(BandedGridView1.GetRowCellValue(I, "SATTEKHARTUTAR")), 0D)

                ' Date.MinValue is in year 1. For example, an unset due date becomes an empty cell
                ' instead of showing 01.01.0001.
                If vadeTarih.Year = 1 Then
                    BandedGridView1.SetRowCellValue(I, "SATTEKHARVADETAR", Nothing)
                End If

                If termTarih.Year = 1 Then
                    BandedGridView1.SetRowCellValue(I, "SATTEKHARTERMINTAR", Nothing)
                End If

                ' This test blanks negative values as well as zero. For example, a rate of 0 or -1
                ' is cleared, while 1.25 stays.
                If doviz_kur <= 0 Then
                    BandedGridView1.SetRowCellValue(I, "SATTEKHARDOVKUR", Nothing)
                End If

                If doviz_vadeGun <= 0 Then
                    BandedGridView1.SetRowCellValue(I, "SATTEKHARVADEGUN", Nothing)
                End If

                If fiyat <= 0 Then
                    BandedGridView1.SetRowCellValue(I, "SATTEKHARFIYAT", Nothing)
                End If

                If tutar <= 0 Then
                    BandedGridView1.SetRowCellValue(I, "SATTEKHARTUTAR", Nothing)
                End If

            Next

            TedarikciGrupList() 'Tedarikci Oku
            secOdemeSekli.Items.Clear()

            ' Only the constructor is called here; the instance is not stored.
            Dim TeslimatTip As New ObredexCommon.Obredex.Data.TTech.Repository.TeslimatTip(Islemler.Command, secTeslimat)


            GridColumn6.ColumnEdit = New ObredexCommon.Obredex.Data.Eta.Repository.Kullanicilar(Islemler.DtKullanicilar)

            ' Both columns share one Kullanicilar repository item, so they use the same editor
            ' settings.
            GridColumn5.ColumnEdit = GridColumn6.ColumnEdit


            GridColumn7.ColumnEdit = New ObredexCommon.Obredex.Satinalma.SatinAlmaKodTipGrid()

            OdemeGetir()
            GizleGoster()
            ' The buttons follow the reference number from the start, also when Yeni left it empty (no TextChanged).
            txtRefNo_TextChanged(txtRefNo, EventArgs.Empty)

            Bekle = False


        Catch Ex As Exception
            ' The error is reported and the form stays open, even if only part of the setup
            ' finished.
            Msg.Hata(Ex)
        End Try
    End Sub


#End Region

End Class

    
