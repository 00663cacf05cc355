<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSatTedarikciDegerlendirme
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSatTedarikciDegerlendirme))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnYeni = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKaydet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSil = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKapat = New DevExpress.XtraBars.BarButtonItem()
        Me.BarGrid = New DevExpress.XtraBars.Bar()
        Me.btnSablondanAl = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGenislik = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControlGrid = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.SplitAna = New DevExpress.XtraEditors.SplitContainerControl()
        Me.grpDegerlendirmeListesi = New DevExpress.XtraEditors.GroupControl()
        Me.GridControlListe = New DevExpress.XtraGrid.GridControl()
        Me.GridViewListe = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colListeTarih = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colListeCariKod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colListeUnvan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colListeSablon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colListeToplam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colListeRisk = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colListeDurum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabDetay = New DevExpress.XtraTab.XtraTabControl()
        Me.tabPuanlama = New DevExpress.XtraTab.XtraTabPage()
        Me.grpPuanlama = New DevExpress.XtraEditors.GroupControl()
        Me.GridControlPuan = New DevExpress.XtraGrid.GridControl()
        Me.GridViewPuan = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKategori = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKriter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKriterAciklama = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAgirlik = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPuan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repPuan = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.colAgirlikli = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUygunsuz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repCheck = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colKritik = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKanit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAciklama = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabAciklamalar = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlAlt = New DevExpress.XtraEditors.PanelControl()
        Me.grpAciklama = New DevExpress.XtraEditors.GroupControl()
        Me.txtAciklama = New DevExpress.XtraEditors.MemoEdit()
        Me.grpKaliteAciklama = New DevExpress.XtraEditors.GroupControl()
        Me.txtKaliteAciklama = New DevExpress.XtraEditors.MemoEdit()
        Me.tabDokuman = New DevExpress.XtraTab.XtraTabPage()
        Me.UserDocument1 = New ObredexComponents.userDocument()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.grpFis = New DevExpress.XtraEditors.GroupControl()
        Me.txtId = New DevExpress.XtraEditors.TextEdit()
        Me.dtTarih = New DevExpress.XtraEditors.DateEdit()
        Me.secCari = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUnvan = New DevExpress.XtraEditors.TextEdit()
        Me.cmbSablon = New DevExpress.XtraEditors.LookUpEdit()
        Me.cmbTip = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbDurum = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbRisk = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtSorumlu = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtKaliteSorumlu = New DevExpress.XtraEditors.LookUpEdit()
        Me.calcToplam = New DevExpress.XtraEditors.CalcEdit()
        Me.txtPuanSonuc = New DevExpress.XtraEditors.TextEdit()
        Me.txtYeterlilik = New DevExpress.XtraEditors.TextEdit()
        Me.lblTarih = New DevExpress.XtraEditors.LabelControl()
        Me.lblCari = New DevExpress.XtraEditors.LabelControl()
        Me.lblUnvan = New DevExpress.XtraEditors.LabelControl()
        Me.lblSablon = New DevExpress.XtraEditors.LabelControl()
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.lblDurum = New DevExpress.XtraEditors.LabelControl()
        Me.lblRisk = New DevExpress.XtraEditors.LabelControl()
        Me.lblSorumlu = New DevExpress.XtraEditors.LabelControl()
        Me.lblKaliteSorumlu = New DevExpress.XtraEditors.LabelControl()
        Me.lblToplam = New DevExpress.XtraEditors.LabelControl()
        Me.lblPuanSonuc = New DevExpress.XtraEditors.LabelControl()
        Me.lblYeterlilik = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitAna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitAna.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitAna.Panel1.SuspendLayout()
        CType(Me.SplitAna.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitAna.SuspendLayout()
        CType(Me.grpDegerlendirmeListesi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDegerlendirmeListesi.SuspendLayout()
        CType(Me.GridControlListe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewListe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabDetay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDetay.SuspendLayout()
        Me.tabPuanlama.SuspendLayout()
        CType(Me.grpPuanlama, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPuanlama.SuspendLayout()
        CType(Me.GridControlPuan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewPuan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repPuan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAciklamalar.SuspendLayout()
        CType(Me.pnlAlt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAlt.SuspendLayout()
        CType(Me.grpAciklama, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAciklama.SuspendLayout()
        CType(Me.txtAciklama.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpKaliteAciklama, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKaliteAciklama.SuspendLayout()
        CType(Me.txtKaliteAciklama.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDokuman.SuspendLayout()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.grpFis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFis.SuspendLayout()
        CType(Me.txtId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTarih.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTarih.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secCari.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnvan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSablon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDurum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRisk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSorumlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaliteSorumlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcToplam.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPuanSonuc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYeterlilik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.BarGrid})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControlGrid)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnYeni, Me.btnKaydet, Me.btnSil, Me.btnKapat, Me.btnSablondanAl, Me.btnGenislik})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 7
        '
        'Bar1
        '
        Me.Bar1.BarName = "İşlemler"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnYeni, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKaydet, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnSil, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKapat, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.Text = "İşlemler"
        '
        'btnYeni
        '
        Me.btnYeni.Caption = "Yeni"
        Me.btnYeni.Id = 0
        Me.btnYeni.ImageOptions.Image = Global.SelvaVo.My.Resources.Resources.additem_16x16
        Me.btnYeni.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.btnYeni.Name = "btnYeni"
        '
        'btnKaydet
        '
        Me.btnKaydet.Caption = "Kaydet"
        Me.btnKaydet.Id = 1
        Me.btnKaydet.ImageOptions.Image = CType(resources.GetObject("btnKaydet.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKaydet.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnKaydet.Name = "btnKaydet"
        '
        'btnSil
        '
        Me.btnSil.Caption = "Sil"
        Me.btnSil.Id = 2
        Me.btnSil.ImageOptions.Image = CType(resources.GetObject("btnSil.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSil.Name = "btnSil"
        '
        'btnKapat
        '
        Me.btnKapat.Caption = "Kapat"
        Me.btnKapat.Id = 4
        Me.btnKapat.ImageOptions.Image = CType(resources.GetObject("btnKapat.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKapat.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.btnKapat.Name = "btnKapat"
        '
        'BarGrid
        '
        Me.BarGrid.BarName = "Puanlama İşlemleri"
        Me.BarGrid.DockCol = 0
        Me.BarGrid.DockRow = 0
        Me.BarGrid.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.BarGrid.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnSablondanAl, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnGenislik, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.BarGrid.OptionsBar.AllowQuickCustomization = False
        Me.BarGrid.OptionsBar.DrawDragBorder = False
        Me.BarGrid.StandaloneBarDockControl = Me.StandaloneBarDockControlGrid
        Me.BarGrid.Text = "Puanlama İşlemleri"
        '
        'btnSablondanAl
        '
        Me.btnSablondanAl.Caption = "Şablondan Kriter Al"
        Me.btnSablondanAl.Id = 5
        Me.btnSablondanAl.ImageOptions.Image = Global.SelvaVo.My.Resources.Resources.copy_16x16
        Me.btnSablondanAl.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L))
        Me.btnSablondanAl.Name = "btnSablondanAl"
        '
        'btnGenislik
        '
        Me.btnGenislik.Caption = "Otomatik Genişlik"
        Me.btnGenislik.Id = 6
        Me.btnGenislik.ImageOptions.Image = Global.SelvaVo.My.Resources.Resources.bestfit_16x16
        Me.btnGenislik.Name = "btnGenislik"
        '
        'StandaloneBarDockControlGrid
        '
        Me.StandaloneBarDockControlGrid.CausesValidation = False
        Me.StandaloneBarDockControlGrid.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControlGrid.Location = New System.Drawing.Point(2, 22)
        Me.StandaloneBarDockControlGrid.Manager = Me.BarManager1
        Me.StandaloneBarDockControlGrid.Name = "StandaloneBarDockControlGrid"
        Me.StandaloneBarDockControlGrid.Size = New System.Drawing.Size(1284, 28)
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(5, 5)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1290, 33)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(5, 725)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1290, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(5, 38)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 687)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1295, 38)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 687)
        '
        'SplitAna
        '
        Me.SplitAna.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitAna.Horizontal = False
        Me.SplitAna.Location = New System.Drawing.Point(5, 38)
        Me.SplitAna.Name = "SplitAna"
        '
        'SplitAna.Panel1
        '
        Me.SplitAna.Panel1.Controls.Add(Me.grpDegerlendirmeListesi)
        Me.SplitAna.Panel1.Text = "Panel1"
        '
        'SplitAna.Panel2
        '
        Me.SplitAna.Panel2.Text = "Panel2"
        Me.SplitAna.Size = New System.Drawing.Size(1290, 687)
        Me.SplitAna.SplitterPosition = 310
        Me.SplitAna.TabIndex = 7
        '
        'grpDegerlendirmeListesi
        '
        Me.grpDegerlendirmeListesi.CaptionImageOptions.Image = Global.SelvaVo.My.Resources.Resources.pageinfo_16x16
        Me.grpDegerlendirmeListesi.Controls.Add(Me.GridControlListe)
        Me.grpDegerlendirmeListesi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpDegerlendirmeListesi.Location = New System.Drawing.Point(0, 0)
        Me.grpDegerlendirmeListesi.Name = "grpDegerlendirmeListesi"
        Me.grpDegerlendirmeListesi.Size = New System.Drawing.Size(1290, 310)
        Me.grpDegerlendirmeListesi.TabIndex = 0
        Me.grpDegerlendirmeListesi.Text = "Değerlendirme Listesi"
        '
        'GridControlListe
        '
        Me.GridControlListe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlListe.Location = New System.Drawing.Point(2, 22)
        Me.GridControlListe.MainView = Me.GridViewListe
        Me.GridControlListe.Name = "GridControlListe"
        Me.GridControlListe.Size = New System.Drawing.Size(1286, 286)
        Me.GridControlListe.TabIndex = 0
        Me.GridControlListe.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewListe})
        '
        'GridViewListe
        '
        Me.GridViewListe.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colListeTarih, Me.colListeCariKod, Me.colListeUnvan, Me.colListeSablon, Me.colListeToplam, Me.colListeRisk, Me.colListeDurum})
        Me.GridViewListe.GridControl = Me.GridControlListe
        Me.GridViewListe.IndicatorWidth = 35
        Me.GridViewListe.Name = "GridViewListe"
        Me.GridViewListe.OptionsBehavior.Editable = False
        Me.GridViewListe.OptionsView.ShowAutoFilterRow = True
        Me.GridViewListe.OptionsView.ShowGroupPanel = False
        '
        'colListeTarih
        '
        Me.colListeTarih.Caption = "Tarih"
        Me.colListeTarih.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.colListeTarih.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colListeTarih.FieldName = "SATDEGFISTAR"
        Me.colListeTarih.Name = "colListeTarih"
        Me.colListeTarih.Visible = True
        Me.colListeTarih.VisibleIndex = 0
        Me.colListeTarih.Width = 80
        '
        'colListeCariKod
        '
        Me.colListeCariKod.Caption = "Cari Kod"
        Me.colListeCariKod.FieldName = "SATDEGFISCARKOD"
        Me.colListeCariKod.Name = "colListeCariKod"
        Me.colListeCariKod.Visible = True
        Me.colListeCariKod.VisibleIndex = 1
        Me.colListeCariKod.Width = 90
        '
        'colListeUnvan
        '
        Me.colListeUnvan.Caption = "Ünvan"
        Me.colListeUnvan.FieldName = "SATDEGFISCARUNVAN"
        Me.colListeUnvan.Name = "colListeUnvan"
        Me.colListeUnvan.Visible = True
        Me.colListeUnvan.VisibleIndex = 2
        Me.colListeUnvan.Width = 160
        '
        'colListeSablon
        '
        Me.colListeSablon.Caption = "Şablon"
        Me.colListeSablon.FieldName = "SATDEGFISSABADI"
        Me.colListeSablon.Name = "colListeSablon"
        Me.colListeSablon.Width = 150
        '
        'colListeToplam
        '
        Me.colListeToplam.Caption = "Puan"
        Me.colListeToplam.DisplayFormat.FormatString = "n2"
        Me.colListeToplam.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colListeToplam.FieldName = "SATDEGFISTOPLAMPUAN"
        Me.colListeToplam.Name = "colListeToplam"
        Me.colListeToplam.Visible = True
        Me.colListeToplam.VisibleIndex = 3
        Me.colListeToplam.Width = 70
        '
        'colListeRisk
        '
        Me.colListeRisk.Caption = "Risk"
        Me.colListeRisk.FieldName = "SATDEGFISRISK"
        Me.colListeRisk.Name = "colListeRisk"
        Me.colListeRisk.Visible = True
        Me.colListeRisk.VisibleIndex = 4
        Me.colListeRisk.Width = 80
        '
        'colListeDurum
        '
        Me.colListeDurum.Caption = "Durum"
        Me.colListeDurum.FieldName = "SATDEGFISDURUM"
        Me.colListeDurum.Name = "colListeDurum"
        Me.colListeDurum.Visible = True
        Me.colListeDurum.VisibleIndex = 5
        Me.colListeDurum.Width = 110
        '
        'tabDetay
        '
        Me.tabDetay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabDetay.Location = New System.Drawing.Point(5, 188)
        Me.tabDetay.Name = "tabDetay"
        Me.tabDetay.SelectedTabPage = Me.tabPuanlama
        Me.tabDetay.Size = New System.Drawing.Size(1290, 537)
        Me.tabDetay.TabIndex = 8
        Me.tabDetay.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabPuanlama, Me.tabAciklamalar, Me.tabDokuman})
        '
        'tabPuanlama
        '
        Me.tabPuanlama.Controls.Add(Me.grpPuanlama)
        Me.tabPuanlama.ImageOptions.Image = Global.SelvaVo.My.Resources.Resources.customizegrid_16x16
        Me.tabPuanlama.Name = "tabPuanlama"
        Me.tabPuanlama.Size = New System.Drawing.Size(1288, 511)
        Me.tabPuanlama.Text = "Puanlama"
        '
        'grpPuanlama
        '
        Me.grpPuanlama.CaptionImageOptions.Image = Global.SelvaVo.My.Resources.Resources.customizegrid_16x16
        Me.grpPuanlama.Controls.Add(Me.GridControlPuan)
        Me.grpPuanlama.Controls.Add(Me.StandaloneBarDockControlGrid)
        Me.grpPuanlama.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPuanlama.Location = New System.Drawing.Point(0, 0)
        Me.grpPuanlama.Name = "grpPuanlama"
        Me.grpPuanlama.Size = New System.Drawing.Size(1288, 511)
        Me.grpPuanlama.TabIndex = 5
        Me.grpPuanlama.Text = "Puanlama"
        '
        'GridControlPuan
        '
        Me.GridControlPuan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlPuan.Location = New System.Drawing.Point(2, 50)
        Me.GridControlPuan.MainView = Me.GridViewPuan
        Me.GridControlPuan.Name = "GridControlPuan"
        Me.GridControlPuan.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repPuan, Me.repCheck})
        Me.GridControlPuan.Size = New System.Drawing.Size(1284, 459)
        Me.GridControlPuan.TabIndex = 0
        Me.GridControlPuan.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewPuan})
        '
        'GridViewPuan
        '
        Me.GridViewPuan.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKategori, Me.colKod, Me.colKriter, Me.colKriterAciklama, Me.colAgirlik, Me.colMax, Me.colPuan, Me.colAgirlikli, Me.colUygunsuz, Me.colKritik, Me.colKanit, Me.colAciklama})
        Me.GridViewPuan.GridControl = Me.GridControlPuan
        Me.GridViewPuan.IndicatorWidth = 40
        Me.GridViewPuan.Name = "GridViewPuan"
        Me.GridViewPuan.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridViewPuan.OptionsView.ColumnAutoWidth = False
        Me.GridViewPuan.OptionsView.ShowFooter = True
        Me.GridViewPuan.OptionsView.ShowGroupPanel = False
        '
        'colKategori
        '
        Me.colKategori.Caption = "Kategori"
        Me.colKategori.FieldName = "SATDEGHARKATEGORI"
        Me.colKategori.Name = "colKategori"
        Me.colKategori.Visible = True
        Me.colKategori.VisibleIndex = 0
        Me.colKategori.Width = 130
        '
        'colKod
        '
        Me.colKod.Caption = "Kod"
        Me.colKod.FieldName = "SATDEGHARKRITKOD"
        Me.colKod.Name = "colKod"
        Me.colKod.Visible = True
        Me.colKod.VisibleIndex = 1
        Me.colKod.Width = 80
        '
        'colKriter
        '
        Me.colKriter.Caption = "Kriter"
        Me.colKriter.FieldName = "SATDEGHARKRITADI"
        Me.colKriter.Name = "colKriter"
        Me.colKriter.Visible = True
        Me.colKriter.VisibleIndex = 2
        Me.colKriter.Width = 220
        '
        'colKriterAciklama
        '
        Me.colKriterAciklama.Caption = "Kriter Açıklaması"
        Me.colKriterAciklama.FieldName = "SATDEGHARKRITACIKLAMA"
        Me.colKriterAciklama.Name = "colKriterAciklama"
        Me.colKriterAciklama.OptionsColumn.AllowEdit = False
        Me.colKriterAciklama.OptionsColumn.ReadOnly = True
        Me.colKriterAciklama.Visible = True
        Me.colKriterAciklama.VisibleIndex = 3
        Me.colKriterAciklama.Width = 260
        '
        'colAgirlik
        '
        Me.colAgirlik.Caption = "Ağırlık %"
        Me.colAgirlik.FieldName = "SATDEGHARAGIRLIK"
        Me.colAgirlik.Name = "colAgirlik"
        Me.colAgirlik.Visible = True
        Me.colAgirlik.VisibleIndex = 4
        '
        'colMax
        '
        Me.colMax.Caption = "Maks. Puan"
        Me.colMax.FieldName = "SATDEGHARMAXPUAN"
        Me.colMax.Name = "colMax"
        Me.colMax.Visible = True
        Me.colMax.VisibleIndex = 5
        '
        'colPuan
        '
        Me.colPuan.Caption = "Verilen Puan"
        Me.colPuan.ColumnEdit = Me.repPuan
        Me.colPuan.FieldName = "SATDEGHARPUAN"
        Me.colPuan.Name = "colPuan"
        Me.colPuan.Visible = True
        Me.colPuan.VisibleIndex = 6
        '
        'repPuan
        '
        Me.repPuan.AutoHeight = False
        Me.repPuan.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repPuan.DisplayFormat.FormatString = "n2"
        Me.repPuan.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.repPuan.Name = "repPuan"
        '
        'colAgirlikli
        '
        Me.colAgirlikli.Caption = "Ağırlıklı Puan"
        Me.colAgirlikli.FieldName = "SATDEGHARAGIRLIKPUAN"
        Me.colAgirlikli.Name = "colAgirlikli"
        Me.colAgirlikli.OptionsColumn.ReadOnly = True
        Me.colAgirlikli.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SATDEGHARAGIRLIKPUAN", "{0:n2}")})
        Me.colAgirlikli.Visible = True
        Me.colAgirlikli.VisibleIndex = 7
        '
        'colUygunsuz
        '
        Me.colUygunsuz.Caption = "Uygunsuzluk"
        Me.colUygunsuz.ColumnEdit = Me.repCheck
        Me.colUygunsuz.FieldName = "SATDEGHARUYGUNSUZ"
        Me.colUygunsuz.Name = "colUygunsuz"
        Me.colUygunsuz.Visible = True
        Me.colUygunsuz.VisibleIndex = 8
        '
        'repCheck
        '
        Me.repCheck.AutoHeight = False
        Me.repCheck.Name = "repCheck"
        '
        'colKritik
        '
        Me.colKritik.Caption = "Kritik Kriter"
        Me.colKritik.ColumnEdit = Me.repCheck
        Me.colKritik.FieldName = "SATDEGHARKRITIK"
        Me.colKritik.Name = "colKritik"
        Me.colKritik.Visible = True
        Me.colKritik.VisibleIndex = 9
        '
        'colKanit
        '
        Me.colKanit.Caption = "Kanıt"
        Me.colKanit.FieldName = "SATDEGHARKANIT"
        Me.colKanit.Name = "colKanit"
        Me.colKanit.Width = 150
        '
        'colAciklama
        '
        Me.colAciklama.Caption = "Değerlendirme Açıklaması"
        Me.colAciklama.FieldName = "SATDEGHARACIKLAMA"
        Me.colAciklama.Name = "colAciklama"
        Me.colAciklama.Visible = True
        Me.colAciklama.VisibleIndex = 10
        Me.colAciklama.Width = 220
        '
        'tabAciklamalar
        '
        Me.tabAciklamalar.Controls.Add(Me.pnlAlt)
        Me.tabAciklamalar.ImageOptions.Image = Global.SelvaVo.My.Resources.Resources.pageinfo_16x16
        Me.tabAciklamalar.Name = "tabAciklamalar"
        Me.tabAciklamalar.Size = New System.Drawing.Size(1288, 511)
        Me.tabAciklamalar.Text = "Açıklamalar"
        '
        'pnlAlt
        '
        Me.pnlAlt.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlAlt.Controls.Add(Me.grpAciklama)
        Me.pnlAlt.Controls.Add(Me.grpKaliteAciklama)
        Me.pnlAlt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAlt.Location = New System.Drawing.Point(0, 0)
        Me.pnlAlt.Name = "pnlAlt"
        Me.pnlAlt.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.pnlAlt.Size = New System.Drawing.Size(1288, 511)
        Me.pnlAlt.TabIndex = 6
        '
        'grpAciklama
        '
        Me.grpAciklama.CaptionImageOptions.Image = Global.SelvaVo.My.Resources.Resources.pageinfo_16x16
        Me.grpAciklama.Controls.Add(Me.txtAciklama)
        Me.grpAciklama.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpAciklama.Location = New System.Drawing.Point(0, 5)
        Me.grpAciklama.Name = "grpAciklama"
        Me.grpAciklama.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.grpAciklama.Size = New System.Drawing.Size(848, 506)
        Me.grpAciklama.TabIndex = 0
        Me.grpAciklama.Text = "Açıklama"
        '
        'txtAciklama
        '
        Me.txtAciklama.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAciklama.Location = New System.Drawing.Point(2, 22)
        Me.txtAciklama.Name = "txtAciklama"
        Me.txtAciklama.Properties.MaxLength = 200
        Me.txtAciklama.Size = New System.Drawing.Size(839, 482)
        Me.txtAciklama.TabIndex = 0
        '
        'grpKaliteAciklama
        '
        Me.grpKaliteAciklama.CaptionImageOptions.Image = Global.SelvaVo.My.Resources.Resources.version_16x16
        Me.grpKaliteAciklama.Controls.Add(Me.txtKaliteAciklama)
        Me.grpKaliteAciklama.Dock = System.Windows.Forms.DockStyle.Right
        Me.grpKaliteAciklama.Location = New System.Drawing.Point(848, 5)
        Me.grpKaliteAciklama.Name = "grpKaliteAciklama"
        Me.grpKaliteAciklama.Size = New System.Drawing.Size(440, 506)
        Me.grpKaliteAciklama.TabIndex = 1
        Me.grpKaliteAciklama.Text = "Kalite Açıklama"
        '
        'txtKaliteAciklama
        '
        Me.txtKaliteAciklama.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtKaliteAciklama.Location = New System.Drawing.Point(2, 22)
        Me.txtKaliteAciklama.Name = "txtKaliteAciklama"
        Me.txtKaliteAciklama.Properties.MaxLength = 200
        Me.txtKaliteAciklama.Size = New System.Drawing.Size(436, 482)
        Me.txtKaliteAciklama.TabIndex = 0
        '
        'tabDokuman
        '
        Me.tabDokuman.Controls.Add(Me.UserDocument1)
        Me.tabDokuman.ImageOptions.Image = CType(resources.GetObject("tabDokuman.ImageOptions.Image"), System.Drawing.Image)
        Me.tabDokuman.Name = "tabDokuman"
        Me.tabDokuman.Size = New System.Drawing.Size(1288, 511)
        Me.tabDokuman.Text = "Doküman"
        '
        'UserDocument1
        '
        Me.UserDocument1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserDocument1.Location = New System.Drawing.Point(0, 0)
        Me.UserDocument1.Name = "UserDocument1"
        Me.UserDocument1.Size = New System.Drawing.Size(1288, 511)
        Me.UserDocument1.TabIndex = 0
        '
        'pnlTop
        '
        Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTop.Controls.Add(Me.grpFis)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(5, 38)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.pnlTop.Size = New System.Drawing.Size(1290, 150)
        Me.pnlTop.TabIndex = 4
        '
        'grpFis
        '
        Me.grpFis.CaptionImageOptions.Image = Global.SelvaVo.My.Resources.Resources.information_16x16
        Me.grpFis.Controls.Add(Me.txtId)
        Me.grpFis.Controls.Add(Me.dtTarih)
        Me.grpFis.Controls.Add(Me.secCari)
        Me.grpFis.Controls.Add(Me.txtUnvan)
        Me.grpFis.Controls.Add(Me.cmbSablon)
        Me.grpFis.Controls.Add(Me.cmbTip)
        Me.grpFis.Controls.Add(Me.cmbDurum)
        Me.grpFis.Controls.Add(Me.cmbRisk)
        Me.grpFis.Controls.Add(Me.txtSorumlu)
        Me.grpFis.Controls.Add(Me.txtKaliteSorumlu)
        Me.grpFis.Controls.Add(Me.calcToplam)
        Me.grpFis.Controls.Add(Me.txtPuanSonuc)
        Me.grpFis.Controls.Add(Me.txtYeterlilik)
        Me.grpFis.Controls.Add(Me.lblTarih)
        Me.grpFis.Controls.Add(Me.lblCari)
        Me.grpFis.Controls.Add(Me.lblUnvan)
        Me.grpFis.Controls.Add(Me.lblSablon)
        Me.grpFis.Controls.Add(Me.lblTip)
        Me.grpFis.Controls.Add(Me.lblDurum)
        Me.grpFis.Controls.Add(Me.lblRisk)
        Me.grpFis.Controls.Add(Me.lblSorumlu)
        Me.grpFis.Controls.Add(Me.lblKaliteSorumlu)
        Me.grpFis.Controls.Add(Me.lblToplam)
        Me.grpFis.Controls.Add(Me.lblPuanSonuc)
        Me.grpFis.Controls.Add(Me.lblYeterlilik)
        Me.grpFis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpFis.Location = New System.Drawing.Point(0, 5)
        Me.grpFis.Name = "grpFis"
        Me.grpFis.Size = New System.Drawing.Size(1290, 140)
        Me.grpFis.TabIndex = 0
        Me.grpFis.Text = "Değerlendirme Bilgileri"
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(1165, 25)
        Me.txtId.Name = "txtId"
        Me.txtId.Size = New System.Drawing.Size(100, 22)
        Me.txtId.TabIndex = 0
        Me.txtId.Visible = False
        '
        'dtTarih
        '
        Me.dtTarih.EditValue = New Date(2026, 5, 6, 0, 0, 0, 0)
        Me.dtTarih.Location = New System.Drawing.Point(110, 29)
        Me.dtTarih.Name = "dtTarih"
        Me.dtTarih.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtTarih.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtTarih.Size = New System.Drawing.Size(130, 22)
        Me.dtTarih.TabIndex = 1
        '
        'secCari
        '
        Me.secCari.Location = New System.Drawing.Point(370, 29)
        Me.secCari.Name = "secCari"
        Me.secCari.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.secCari.Properties.MaxLength = 40
        Me.secCari.Size = New System.Drawing.Size(150, 22)
        Me.secCari.TabIndex = 2
        '
        'txtUnvan
        '
        Me.txtUnvan.Location = New System.Drawing.Point(620, 29)
        Me.txtUnvan.Name = "txtUnvan"
        Me.txtUnvan.Properties.ReadOnly = True
        Me.txtUnvan.Size = New System.Drawing.Size(430, 22)
        Me.txtUnvan.TabIndex = 3
        '
        'cmbSablon
        '
        Me.cmbSablon.Location = New System.Drawing.Point(110, 55)
        Me.cmbSablon.Name = "cmbSablon"
        Me.cmbSablon.Properties.DisplayMember = "SATSABADI"
        Me.cmbSablon.Properties.NullText = ""
        Me.cmbSablon.Properties.ValueMember = "SATSABID"
        Me.cmbSablon.Size = New System.Drawing.Size(410, 22)
        Me.cmbSablon.TabIndex = 4
        '
        'cmbTip
        '
        Me.cmbTip.Location = New System.Drawing.Point(620, 55)
        Me.cmbTip.Name = "cmbTip"
        Me.cmbTip.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTip.Properties.Items.AddRange(New Object() {"İlk Değerlendirme", "Periyodik Değerlendirme", "Performans Değerlendirme", "Şikayet Sonrası", "Kalite Değerlendirmesi"})
        Me.cmbTip.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTip.Size = New System.Drawing.Size(180, 22)
        Me.cmbTip.TabIndex = 5
        '
        'cmbDurum
        '
        Me.cmbDurum.Location = New System.Drawing.Point(110, 81)
        Me.cmbDurum.Name = "cmbDurum"
        Me.cmbDurum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDurum.Properties.Items.AddRange(New Object() {"Taslak", "Değerlendirildi", "Kaliteye Yönlendirildi", "Kapandı"})
        Me.cmbDurum.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDurum.Size = New System.Drawing.Size(160, 22)
        Me.cmbDurum.TabIndex = 7
        '
        'cmbRisk
        '
        Me.cmbRisk.Location = New System.Drawing.Point(370, 81)
        Me.cmbRisk.Name = "cmbRisk"
        Me.cmbRisk.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRisk.Properties.Items.AddRange(New Object() {"Düşük", "Orta", "Yüksek", "Kritik"})
        Me.cmbRisk.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRisk.Size = New System.Drawing.Size(150, 22)
        Me.cmbRisk.TabIndex = 8
        '
        'txtSorumlu
        '
        Me.txtSorumlu.Location = New System.Drawing.Point(620, 81)
        Me.txtSorumlu.Name = "txtSorumlu"
        Me.txtSorumlu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSorumlu.Properties.DisplayMember = "KULADI"
        Me.txtSorumlu.Properties.NullText = ""
        Me.txtSorumlu.Properties.ValueMember = "KULKOD"
        Me.txtSorumlu.Size = New System.Drawing.Size(180, 22)
        Me.txtSorumlu.TabIndex = 9
        '
        'txtKaliteSorumlu
        '
        Me.txtKaliteSorumlu.Location = New System.Drawing.Point(920, 81)
        Me.txtKaliteSorumlu.Name = "txtKaliteSorumlu"
        Me.txtKaliteSorumlu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtKaliteSorumlu.Properties.DisplayMember = "KULADI"
        Me.txtKaliteSorumlu.Properties.NullText = ""
        Me.txtKaliteSorumlu.Properties.ValueMember = "KULKOD"
        Me.txtKaliteSorumlu.Size = New System.Drawing.Size(130, 22)
        Me.txtKaliteSorumlu.TabIndex = 10
        '
        'calcToplam
        '
        Me.calcToplam.Location = New System.Drawing.Point(110, 107)
        Me.calcToplam.Name = "calcToplam"
        Me.calcToplam.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcToplam.Properties.DisplayFormat.FormatString = "n2"
        Me.calcToplam.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcToplam.Properties.ReadOnly = True
        Me.calcToplam.Size = New System.Drawing.Size(160, 22)
        Me.calcToplam.TabIndex = 11
        '
        'txtPuanSonuc
        '
        Me.txtPuanSonuc.Location = New System.Drawing.Point(1125, 55)
        Me.txtPuanSonuc.Name = "txtPuanSonuc"
        Me.txtPuanSonuc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtPuanSonuc.Properties.Appearance.Options.UseFont = True
        Me.txtPuanSonuc.Properties.ReadOnly = True
        Me.txtPuanSonuc.Size = New System.Drawing.Size(150, 22)
        Me.txtPuanSonuc.TabIndex = 24
        '
        'txtYeterlilik
        '
        Me.txtYeterlilik.Location = New System.Drawing.Point(1125, 81)
        Me.txtYeterlilik.Name = "txtYeterlilik"
        Me.txtYeterlilik.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtYeterlilik.Properties.Appearance.Options.UseFont = True
        Me.txtYeterlilik.Properties.ReadOnly = True
        Me.txtYeterlilik.Size = New System.Drawing.Size(150, 22)
        Me.txtYeterlilik.TabIndex = 25
        '
        'lblTarih
        '
        Me.lblTarih.Location = New System.Drawing.Point(12, 32)
        Me.lblTarih.Name = "lblTarih"
        Me.lblTarih.Size = New System.Drawing.Size(24, 13)
        Me.lblTarih.TabIndex = 13
        Me.lblTarih.Text = "Tarih"
        '
        'lblCari
        '
        Me.lblCari.Location = New System.Drawing.Point(270, 32)
        Me.lblCari.Name = "lblCari"
        Me.lblCari.Size = New System.Drawing.Size(40, 13)
        Me.lblCari.TabIndex = 14
        Me.lblCari.Text = "Cari Kod"
        '
        'lblUnvan
        '
        Me.lblUnvan.Location = New System.Drawing.Point(540, 32)
        Me.lblUnvan.Name = "lblUnvan"
        Me.lblUnvan.Size = New System.Drawing.Size(31, 13)
        Me.lblUnvan.TabIndex = 15
        Me.lblUnvan.Text = "Ünvan"
        '
        'lblSablon
        '
        Me.lblSablon.Location = New System.Drawing.Point(12, 58)
        Me.lblSablon.Name = "lblSablon"
        Me.lblSablon.Size = New System.Drawing.Size(32, 13)
        Me.lblSablon.TabIndex = 16
        Me.lblSablon.Text = "Şablon"
        '
        'lblTip
        '
        Me.lblTip.Location = New System.Drawing.Point(540, 58)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(14, 13)
        Me.lblTip.TabIndex = 17
        Me.lblTip.Text = "Tip"
        '
        'lblDurum
        '
        Me.lblDurum.Location = New System.Drawing.Point(12, 84)
        Me.lblDurum.Name = "lblDurum"
        Me.lblDurum.Size = New System.Drawing.Size(31, 13)
        Me.lblDurum.TabIndex = 19
        Me.lblDurum.Text = "Durum"
        '
        'lblRisk
        '
        Me.lblRisk.Location = New System.Drawing.Point(300, 84)
        Me.lblRisk.Name = "lblRisk"
        Me.lblRisk.Size = New System.Drawing.Size(19, 13)
        Me.lblRisk.TabIndex = 20
        Me.lblRisk.Text = "Risk"
        '
        'lblSorumlu
        '
        Me.lblSorumlu.Location = New System.Drawing.Point(540, 84)
        Me.lblSorumlu.Name = "lblSorumlu"
        Me.lblSorumlu.Size = New System.Drawing.Size(69, 13)
        Me.lblSorumlu.TabIndex = 21
        Me.lblSorumlu.Text = "Satınalma Sor."
        '
        'lblKaliteSorumlu
        '
        Me.lblKaliteSorumlu.Location = New System.Drawing.Point(830, 84)
        Me.lblKaliteSorumlu.Name = "lblKaliteSorumlu"
        Me.lblKaliteSorumlu.Size = New System.Drawing.Size(49, 13)
        Me.lblKaliteSorumlu.TabIndex = 22
        Me.lblKaliteSorumlu.Text = "Kalite Sor."
        '
        'lblToplam
        '
        Me.lblToplam.Location = New System.Drawing.Point(12, 110)
        Me.lblToplam.Name = "lblToplam"
        Me.lblToplam.Size = New System.Drawing.Size(61, 13)
        Me.lblToplam.TabIndex = 23
        Me.lblToplam.Text = "Toplam Puan"
        '
        'lblPuanSonuc
        '
        Me.lblPuanSonuc.Location = New System.Drawing.Point(1065, 58)
        Me.lblPuanSonuc.Name = "lblPuanSonuc"
        Me.lblPuanSonuc.Size = New System.Drawing.Size(49, 13)
        Me.lblPuanSonuc.TabIndex = 26
        Me.lblPuanSonuc.Text = "Puan Son."
        '
        'lblYeterlilik
        '
        Me.lblYeterlilik.Location = New System.Drawing.Point(1065, 84)
        Me.lblYeterlilik.Name = "lblYeterlilik"
        Me.lblYeterlilik.Size = New System.Drawing.Size(39, 13)
        Me.lblYeterlilik.TabIndex = 27
        Me.lblYeterlilik.Text = "Yeterlilik"
        '
        'FrmSatTedarikciDegerlendirme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1300, 730)
        Me.Controls.Add(Me.tabDetay)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Image = Global.SelvaVo.My.Resources.Resources.version_32x32
        Me.Name = "FrmSatTedarikciDegerlendirme"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Text = "Tedarikçi Değerlendirme"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitAna.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitAna.Panel1.ResumeLayout(False)
        CType(Me.SplitAna.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitAna, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitAna.ResumeLayout(False)
        CType(Me.grpDegerlendirmeListesi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDegerlendirmeListesi.ResumeLayout(False)
        CType(Me.GridControlListe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewListe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabDetay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDetay.ResumeLayout(False)
        Me.tabPuanlama.ResumeLayout(False)
        CType(Me.grpPuanlama, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPuanlama.ResumeLayout(False)
        CType(Me.GridControlPuan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewPuan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repPuan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAciklamalar.ResumeLayout(False)
        CType(Me.pnlAlt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAlt.ResumeLayout(False)
        CType(Me.grpAciklama, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAciklama.ResumeLayout(False)
        CType(Me.txtAciklama.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKaliteAciklama, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKaliteAciklama.ResumeLayout(False)
        CType(Me.txtKaliteAciklama.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDokuman.ResumeLayout(False)
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        CType(Me.grpFis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFis.ResumeLayout(False)
        Me.grpFis.PerformLayout()
        CType(Me.txtId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTarih.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTarih.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secCari.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnvan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSablon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDurum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRisk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSorumlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaliteSorumlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcToplam.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPuanSonuc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYeterlilik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarGrid As DevExpress.XtraBars.Bar
    Friend WithEvents btnYeni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKaydet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSil As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKapat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSablondanAl As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGenislik As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents StandaloneBarDockControlGrid As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents SplitAna As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents grpDegerlendirmeListesi As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControlListe As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewListe As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colListeTarih As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colListeCariKod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colListeUnvan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colListeSablon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colListeToplam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colListeRisk As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colListeDurum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tabDetay As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabPuanlama As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabAciklamalar As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabDokuman As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents UserDocument1 As ObredexComponents.userDocument
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents grpFis As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtId As DevExpress.XtraEditors.TextEdit
    Friend WithEvents dtTarih As DevExpress.XtraEditors.DateEdit
    Friend WithEvents secCari As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtUnvan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbSablon As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmbTip As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbDurum As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbRisk As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtSorumlu As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtKaliteSorumlu As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents calcToplam As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents txtPuanSonuc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtYeterlilik As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTarih As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCari As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUnvan As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSablon As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDurum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRisk As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSorumlu As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKaliteSorumlu As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblToplam As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPuanSonuc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblYeterlilik As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grpPuanlama As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControlPuan As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewPuan As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents repPuan As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents repCheck As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colKategori As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKriter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKriterAciklama As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAgirlik As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPuan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAgirlikli As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUygunsuz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKritik As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKanit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAciklama As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pnlAlt As DevExpress.XtraEditors.PanelControl
    Friend WithEvents grpAciklama As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtAciklama As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents grpKaliteAciklama As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtKaliteAciklama As DevExpress.XtraEditors.MemoEdit
End Class
