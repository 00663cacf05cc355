<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSatTedarikciDegKriter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSatTedarikciDegKriter))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnYeni = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKaydet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSil = New DevExpress.XtraBars.BarButtonItem()
        Me.btnYenile = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKapat = New DevExpress.XtraBars.BarButtonItem()
        Me.BarGrid = New DevExpress.XtraBars.Bar()
        Me.btnSatirEkle = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSatirSil = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGenislik = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControlGrid = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.grpSablonBilgi = New DevExpress.XtraEditors.GroupControl()
        Me.txtId = New DevExpress.XtraEditors.TextEdit()
        Me.txtSabKod = New DevExpress.XtraEditors.TextEdit()
        Me.txtSabAdi = New DevExpress.XtraEditors.TextEdit()
        Me.chkAktif = New DevExpress.XtraEditors.CheckEdit()
        Me.lblKod = New DevExpress.XtraEditors.LabelControl()
        Me.lblSablonAdi = New DevExpress.XtraEditors.LabelControl()
        Me.txtAciklama = New DevExpress.XtraEditors.MemoEdit()
        Me.SplitSablonKriter = New DevExpress.XtraEditors.SplitContainerControl()
        Me.pnlLeft = New DevExpress.XtraEditors.PanelControl()
        Me.grpSablonListesi = New DevExpress.XtraEditors.GroupControl()
        Me.GridControlSablon = New DevExpress.XtraGrid.GridControl()
        Me.GridViewSablon = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSATSABKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATSABADI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATSABAKTIF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grpKriter = New DevExpress.XtraEditors.GroupControl()
        Me.GridControlKriter = New DevExpress.XtraGrid.GridControl()
        Me.GridViewKriter = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSATKRITSIRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATKRITKATEGORI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATKRITKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATKRITADI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATKRITACIKLAMA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATKRITAGIRLIK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATKRITPUANTIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repPuanTip = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colSATKRITMAXPUAN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATKRITMINPUAN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATKRITKRITIK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repAktif = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colSATKRITKANITZOR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATKRITACIKLAMAZOR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATKRITAKTIF = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.grpSablonBilgi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSablonBilgi.SuspendLayout()
        CType(Me.txtId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSabKod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSabAdi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAktif.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAciklama.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitSablonKriter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitSablonKriter.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitSablonKriter.Panel1.SuspendLayout()
        CType(Me.SplitSablonKriter.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitSablonKriter.Panel2.SuspendLayout()
        Me.SplitSablonKriter.SuspendLayout()
        CType(Me.pnlLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLeft.SuspendLayout()
        CType(Me.grpSablonListesi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSablonListesi.SuspendLayout()
        CType(Me.GridControlSablon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewSablon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpKriter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKriter.SuspendLayout()
        CType(Me.GridControlKriter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewKriter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repPuanTip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repAktif, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnYeni, Me.btnKaydet, Me.btnSil, Me.btnYenile, Me.btnKapat, Me.btnSatirEkle, Me.btnSatirSil, Me.btnGenislik})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 8
        '
        'Bar1
        '
        Me.Bar1.BarName = "İşlemler"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnYeni, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKaydet, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnSil, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnYenile, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKapat, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.Text = "İşlemler"
        '
        'btnYeni
        '
        Me.btnYeni.Caption = "Yeni"
        Me.btnYeni.Id = 0
        Me.btnYeni.ImageOptions.Image = My.Resources.Resources.additem_16x16
        Me.btnYeni.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.btnYeni.Name = "btnYeni"
        '
        'btnKaydet
        '
        Me.btnKaydet.Caption = "Kaydet"
        Me.btnKaydet.Id = 1
        Me.btnKaydet.ImageOptions.Image = My.Resources.Resources.saveandnew_16x16
        Me.btnKaydet.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnKaydet.Name = "btnKaydet"
        '
        'btnSil
        '
        Me.btnSil.Caption = "Sil"
        Me.btnSil.Id = 2
        Me.btnSil.ImageOptions.Image = CType(resources.GetObject("btnSil.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSil.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Delete)
        Me.btnSil.Name = "btnSil"
        '
        'btnYenile
        '
        Me.btnYenile.Caption = "Yenile"
        Me.btnYenile.Id = 3
        Me.btnYenile.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.btnYenile.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnYenile.Name = "btnYenile"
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
        Me.BarGrid.BarName = "Kriter İşlemleri"
        Me.BarGrid.DockCol = 0
        Me.BarGrid.DockRow = 0
        Me.BarGrid.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.BarGrid.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnSatirEkle, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnSatirSil, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnGenislik, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.BarGrid.OptionsBar.AllowQuickCustomization = False
        Me.BarGrid.OptionsBar.DrawDragBorder = False
        Me.BarGrid.StandaloneBarDockControl = Me.StandaloneBarDockControlGrid
        Me.BarGrid.Text = "Kriter İşlemleri"
        '
        'btnSatirEkle
        '
        Me.btnSatirEkle.Caption = "Satır Ekle"
        Me.btnSatirEkle.Id = 5
        Me.btnSatirEkle.ImageOptions.Image = My.Resources.Resources.additem_16x16
        Me.btnSatirEkle.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Insert), System.Windows.Forms.Keys))
        Me.btnSatirEkle.Name = "btnSatirEkle"
        '
        'btnSatirSil
        '
        Me.btnSatirSil.Caption = "Satır Sil"
        Me.btnSatirSil.Id = 6
        Me.btnSatirSil.ImageOptions.Image = CType(resources.GetObject("btnSatirSil.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSatirSil.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys))
        Me.btnSatirSil.Name = "btnSatirSil"
        '
        'btnGenislik
        '
        Me.btnGenislik.Caption = "Otomatik Genişlik"
        Me.btnGenislik.Id = 7
        Me.btnGenislik.ImageOptions.Image = My.Resources.Resources.bestfit_16x16
        Me.btnGenislik.Name = "btnGenislik"
        '
        'StandaloneBarDockControlGrid
        '
        Me.StandaloneBarDockControlGrid.CausesValidation = False
        Me.StandaloneBarDockControlGrid.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControlGrid.Location = New System.Drawing.Point(2, 22)
        Me.StandaloneBarDockControlGrid.Manager = Me.BarManager1
        Me.StandaloneBarDockControlGrid.Name = "StandaloneBarDockControlGrid"
        Me.StandaloneBarDockControlGrid.Size = New System.Drawing.Size(937, 28)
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
        'pnlTop
        '
        Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTop.Controls.Add(Me.grpSablonBilgi)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(5, 38)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.pnlTop.Size = New System.Drawing.Size(1290, 150)
        Me.pnlTop.TabIndex = 2
        '
        'grpSablonBilgi
        '
        Me.grpSablonBilgi.CaptionImageOptions.Image = My.Resources.Resources.information_16x16
        Me.grpSablonBilgi.Controls.Add(Me.txtId)
        Me.grpSablonBilgi.Controls.Add(Me.txtSabKod)
        Me.grpSablonBilgi.Controls.Add(Me.txtSabAdi)
        Me.grpSablonBilgi.Controls.Add(Me.chkAktif)
        Me.grpSablonBilgi.Controls.Add(Me.lblKod)
        Me.grpSablonBilgi.Controls.Add(Me.lblSablonAdi)
        Me.grpSablonBilgi.Controls.Add(Me.txtAciklama)
        Me.grpSablonBilgi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSablonBilgi.Location = New System.Drawing.Point(0, 5)
        Me.grpSablonBilgi.Name = "grpSablonBilgi"
        Me.grpSablonBilgi.Size = New System.Drawing.Size(1290, 140)
        Me.grpSablonBilgi.TabIndex = 0
        Me.grpSablonBilgi.Text = "Şablon Bilgileri"
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(1165, 25)
        Me.txtId.Name = "txtId"
        Me.txtId.Size = New System.Drawing.Size(100, 22)
        Me.txtId.TabIndex = 0
        Me.txtId.Visible = False
        '
        'txtSabKod
        '
        Me.txtSabKod.Location = New System.Drawing.Point(95, 30)
        Me.txtSabKod.Name = "txtSabKod"
        Me.txtSabKod.Properties.MaxLength = 40
        Me.txtSabKod.Size = New System.Drawing.Size(150, 22)
        Me.txtSabKod.TabIndex = 1
        '
        'txtSabAdi
        '
        Me.txtSabAdi.Location = New System.Drawing.Point(360, 30)
        Me.txtSabAdi.Name = "txtSabAdi"
        Me.txtSabAdi.Properties.MaxLength = 200
        Me.txtSabAdi.Size = New System.Drawing.Size(500, 22)
        Me.txtSabAdi.TabIndex = 2
        '
        'chkAktif
        '
        Me.chkAktif.Location = New System.Drawing.Point(890, 29)
        Me.chkAktif.Name = "chkAktif"
        Me.chkAktif.Properties.Caption = "Aktif"
        Me.chkAktif.Size = New System.Drawing.Size(75, 20)
        Me.chkAktif.TabIndex = 3
        '
        'lblKod
        '
        Me.lblKod.Location = New System.Drawing.Point(12, 33)
        Me.lblKod.Name = "lblKod"
        Me.lblKod.Size = New System.Drawing.Size(18, 13)
        Me.lblKod.TabIndex = 4
        Me.lblKod.Text = "Kod"
        '
        'lblSablonAdi
        '
        Me.lblSablonAdi.Location = New System.Drawing.Point(275, 33)
        Me.lblSablonAdi.Name = "lblSablonAdi"
        Me.lblSablonAdi.Size = New System.Drawing.Size(50, 13)
        Me.lblSablonAdi.TabIndex = 5
        Me.lblSablonAdi.Text = "Şablon Adı"
        '
        'txtAciklama
        '
        Me.txtAciklama.Location = New System.Drawing.Point(95, 58)
        Me.txtAciklama.Name = "txtAciklama"
        Me.txtAciklama.Properties.MaxLength = 200
        Me.txtAciklama.Size = New System.Drawing.Size(765, 68)
        Me.txtAciklama.TabIndex = 6
        '
        'SplitSablonKriter
        '
        Me.SplitSablonKriter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitSablonKriter.Location = New System.Drawing.Point(5, 188)
        Me.SplitSablonKriter.Name = "SplitSablonKriter"
        '
        'SplitSablonKriter.Panel1
        '
        Me.SplitSablonKriter.Panel1.Controls.Add(Me.pnlLeft)
        Me.SplitSablonKriter.Panel1.Text = "Panel1"
        '
        'SplitSablonKriter.Panel2
        '
        Me.SplitSablonKriter.Panel2.Controls.Add(Me.grpKriter)
        Me.SplitSablonKriter.Panel2.Text = "Panel2"
        Me.SplitSablonKriter.Size = New System.Drawing.Size(1290, 537)
        Me.SplitSablonKriter.SplitterPosition = 337
        Me.SplitSablonKriter.TabIndex = 3
        '
        'pnlLeft
        '
        Me.pnlLeft.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlLeft.Controls.Add(Me.grpSablonListesi)
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLeft.Location = New System.Drawing.Point(0, 0)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.pnlLeft.Size = New System.Drawing.Size(337, 537)
        Me.pnlLeft.TabIndex = 1
        '
        'grpSablonListesi
        '
        Me.grpSablonListesi.CaptionImageOptions.Image = My.Resources.Resources.pageinfo_16x16
        Me.grpSablonListesi.Controls.Add(Me.GridControlSablon)
        Me.grpSablonListesi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSablonListesi.Location = New System.Drawing.Point(0, 0)
        Me.grpSablonListesi.Name = "grpSablonListesi"
        Me.grpSablonListesi.Size = New System.Drawing.Size(332, 537)
        Me.grpSablonListesi.TabIndex = 0
        Me.grpSablonListesi.Text = "Şablon Listesi"
        '
        'GridControlSablon
        '
        Me.GridControlSablon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlSablon.Location = New System.Drawing.Point(2, 22)
        Me.GridControlSablon.MainView = Me.GridViewSablon
        Me.GridControlSablon.Name = "GridControlSablon"
        Me.GridControlSablon.Size = New System.Drawing.Size(328, 513)
        Me.GridControlSablon.TabIndex = 0
        Me.GridControlSablon.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewSablon})
        '
        'GridViewSablon
        '
        Me.GridViewSablon.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSATSABKOD, Me.colSATSABADI, Me.colSATSABAKTIF})
        Me.GridViewSablon.GridControl = Me.GridControlSablon
        Me.GridViewSablon.IndicatorWidth = 40
        Me.GridViewSablon.Name = "GridViewSablon"
        Me.GridViewSablon.OptionsBehavior.Editable = False
        Me.GridViewSablon.OptionsView.ShowAutoFilterRow = True
        Me.GridViewSablon.OptionsView.ShowGroupPanel = False
        '
        'colSATSABKOD
        '
        Me.colSATSABKOD.Caption = "Kod"
        Me.colSATSABKOD.FieldName = "SATSABKOD"
        Me.colSATSABKOD.Name = "colSATSABKOD"
        Me.colSATSABKOD.Visible = True
        Me.colSATSABKOD.VisibleIndex = 0
        '
        'colSATSABADI
        '
        Me.colSATSABADI.Caption = "Şablon Adı"
        Me.colSATSABADI.FieldName = "SATSABADI"
        Me.colSATSABADI.Name = "colSATSABADI"
        Me.colSATSABADI.Visible = True
        Me.colSATSABADI.VisibleIndex = 1
        Me.colSATSABADI.Width = 160
        '
        'colSATSABAKTIF
        '
        Me.colSATSABAKTIF.Caption = "Aktif"
        Me.colSATSABAKTIF.FieldName = "SATSABAKTIF"
        Me.colSATSABAKTIF.Name = "colSATSABAKTIF"
        Me.colSATSABAKTIF.Visible = True
        Me.colSATSABAKTIF.VisibleIndex = 2
        '
        'grpKriter
        '
        Me.grpKriter.CaptionImageOptions.Image = My.Resources.Resources.customizegrid_16x16
        Me.grpKriter.Controls.Add(Me.GridControlKriter)
        Me.grpKriter.Controls.Add(Me.StandaloneBarDockControlGrid)
        Me.grpKriter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpKriter.Location = New System.Drawing.Point(0, 0)
        Me.grpKriter.Name = "grpKriter"
        Me.grpKriter.Size = New System.Drawing.Size(941, 537)
        Me.grpKriter.TabIndex = 0
        Me.grpKriter.Text = "Kriterler"
        '
        'GridControlKriter
        '
        Me.GridControlKriter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlKriter.Location = New System.Drawing.Point(2, 50)
        Me.GridControlKriter.MainView = Me.GridViewKriter
        Me.GridControlKriter.Name = "GridControlKriter"
        Me.GridControlKriter.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repPuanTip, Me.repAktif})
        Me.GridControlKriter.Size = New System.Drawing.Size(937, 485)
        Me.GridControlKriter.TabIndex = 0
        Me.GridControlKriter.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewKriter})
        '
        'GridViewKriter
        '
        Me.GridViewKriter.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSATKRITSIRA, Me.colSATKRITKATEGORI, Me.colSATKRITKOD, Me.colSATKRITADI, Me.colSATKRITACIKLAMA, Me.colSATKRITAGIRLIK, Me.colSATKRITPUANTIP, Me.colSATKRITMAXPUAN, Me.colSATKRITMINPUAN, Me.colSATKRITKRITIK, Me.colSATKRITKANITZOR, Me.colSATKRITACIKLAMAZOR, Me.colSATKRITAKTIF})
        Me.GridViewKriter.GridControl = Me.GridControlKriter
        Me.GridViewKriter.IndicatorWidth = 40
        Me.GridViewKriter.Name = "GridViewKriter"
        Me.GridViewKriter.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridViewKriter.OptionsView.ColumnAutoWidth = False
        Me.GridViewKriter.OptionsView.ShowFooter = True
        Me.GridViewKriter.OptionsView.ShowGroupPanel = False
        '
        'colSATKRITSIRA
        '
        Me.colSATKRITSIRA.Caption = "Sıra"
        Me.colSATKRITSIRA.FieldName = "SATKRITSIRA"
        Me.colSATKRITSIRA.Name = "colSATKRITSIRA"
        Me.colSATKRITSIRA.Visible = True
        Me.colSATKRITSIRA.VisibleIndex = 0
        Me.colSATKRITSIRA.Width = 45
        '
        'colSATKRITKATEGORI
        '
        Me.colSATKRITKATEGORI.Caption = "Kategori"
        Me.colSATKRITKATEGORI.FieldName = "SATKRITKATEGORI"
        Me.colSATKRITKATEGORI.Name = "colSATKRITKATEGORI"
        Me.colSATKRITKATEGORI.Visible = True
        Me.colSATKRITKATEGORI.VisibleIndex = 1
        Me.colSATKRITKATEGORI.Width = 130
        '
        'colSATKRITKOD
        '
        Me.colSATKRITKOD.Caption = "Kriter Kodu"
        Me.colSATKRITKOD.FieldName = "SATKRITKOD"
        Me.colSATKRITKOD.Name = "colSATKRITKOD"
        Me.colSATKRITKOD.Visible = True
        Me.colSATKRITKOD.VisibleIndex = 2
        '
        'colSATKRITADI
        '
        Me.colSATKRITADI.Caption = "Kriter"
        Me.colSATKRITADI.FieldName = "SATKRITADI"
        Me.colSATKRITADI.Name = "colSATKRITADI"
        Me.colSATKRITADI.Visible = True
        Me.colSATKRITADI.VisibleIndex = 3
        Me.colSATKRITADI.Width = 220
        '
        'colSATKRITACIKLAMA
        '
        Me.colSATKRITACIKLAMA.Caption = "Açıklama"
        Me.colSATKRITACIKLAMA.FieldName = "SATKRITACIKLAMA"
        Me.colSATKRITACIKLAMA.Name = "colSATKRITACIKLAMA"
        Me.colSATKRITACIKLAMA.Visible = True
        Me.colSATKRITACIKLAMA.VisibleIndex = 4
        Me.colSATKRITACIKLAMA.Width = 180
        '
        'colSATKRITAGIRLIK
        '
        Me.colSATKRITAGIRLIK.Caption = "Ağırlık %"
        Me.colSATKRITAGIRLIK.FieldName = "SATKRITAGIRLIK"
        Me.colSATKRITAGIRLIK.Name = "colSATKRITAGIRLIK"
        Me.colSATKRITAGIRLIK.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SATKRITAGIRLIK", "{0:n2}")})
        Me.colSATKRITAGIRLIK.Visible = True
        Me.colSATKRITAGIRLIK.VisibleIndex = 5
        '
        'colSATKRITPUANTIP
        '
        Me.colSATKRITPUANTIP.Caption = "Puan Tipi"
        Me.colSATKRITPUANTIP.ColumnEdit = Me.repPuanTip
        Me.colSATKRITPUANTIP.FieldName = "SATKRITPUANTIP"
        Me.colSATKRITPUANTIP.Name = "colSATKRITPUANTIP"
        Me.colSATKRITPUANTIP.Visible = True
        Me.colSATKRITPUANTIP.VisibleIndex = 6
        '
        'repPuanTip
        '
        Me.repPuanTip.AutoHeight = False
        Me.repPuanTip.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repPuanTip.Items.AddRange(New Object() {"0-4", "0-5", "0-10", "0-100", "Evet/Hayır", "Uygun/Kısmen/Uygun Değil"})
        Me.repPuanTip.Name = "repPuanTip"
        Me.repPuanTip.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'colSATKRITMAXPUAN
        '
        Me.colSATKRITMAXPUAN.Caption = "Max"
        Me.colSATKRITMAXPUAN.FieldName = "SATKRITMAXPUAN"
        Me.colSATKRITMAXPUAN.Name = "colSATKRITMAXPUAN"
        Me.colSATKRITMAXPUAN.Visible = True
        Me.colSATKRITMAXPUAN.VisibleIndex = 7
        '
        'colSATKRITMINPUAN
        '
        Me.colSATKRITMINPUAN.Caption = "Min"
        Me.colSATKRITMINPUAN.FieldName = "SATKRITMINPUAN"
        Me.colSATKRITMINPUAN.Name = "colSATKRITMINPUAN"
        Me.colSATKRITMINPUAN.Visible = True
        Me.colSATKRITMINPUAN.VisibleIndex = 8
        '
        'colSATKRITKRITIK
        '
        Me.colSATKRITKRITIK.Caption = "Kritik"
        Me.colSATKRITKRITIK.ColumnEdit = Me.repAktif
        Me.colSATKRITKRITIK.FieldName = "SATKRITKRITIK"
        Me.colSATKRITKRITIK.Name = "colSATKRITKRITIK"
        Me.colSATKRITKRITIK.Visible = True
        Me.colSATKRITKRITIK.VisibleIndex = 9
        '
        'repAktif
        '
        Me.repAktif.AutoHeight = False
        Me.repAktif.Name = "repAktif"
        '
        'colSATKRITKANITZOR
        '
        Me.colSATKRITKANITZOR.Caption = "Kanıt Zor."
        Me.colSATKRITKANITZOR.ColumnEdit = Me.repAktif
        Me.colSATKRITKANITZOR.FieldName = "SATKRITKANITZOR"
        Me.colSATKRITKANITZOR.Name = "colSATKRITKANITZOR"
        Me.colSATKRITKANITZOR.Visible = True
        Me.colSATKRITKANITZOR.VisibleIndex = 10
        '
        'colSATKRITACIKLAMAZOR
        '
        Me.colSATKRITACIKLAMAZOR.Caption = "Açıklama Zor."
        Me.colSATKRITACIKLAMAZOR.ColumnEdit = Me.repAktif
        Me.colSATKRITACIKLAMAZOR.FieldName = "SATKRITACIKLAMAZOR"
        Me.colSATKRITACIKLAMAZOR.Name = "colSATKRITACIKLAMAZOR"
        Me.colSATKRITACIKLAMAZOR.Visible = True
        Me.colSATKRITACIKLAMAZOR.VisibleIndex = 11
        '
        'colSATKRITAKTIF
        '
        Me.colSATKRITAKTIF.Caption = "Aktif"
        Me.colSATKRITAKTIF.ColumnEdit = Me.repAktif
        Me.colSATKRITAKTIF.FieldName = "SATKRITAKTIF"
        Me.colSATKRITAKTIF.Name = "colSATKRITAKTIF"
        Me.colSATKRITAKTIF.Visible = True
        Me.colSATKRITAKTIF.VisibleIndex = 12
        '
        'FrmSatTedarikciDegKriter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1300, 730)
        Me.Controls.Add(Me.SplitSablonKriter)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Image = CType(resources.GetObject("FrmSatTedarikciDegKriter.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "FrmSatTedarikciDegKriter"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Text = "Tedarikçi Değerlendirme Kriter Tanımları"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        CType(Me.grpSablonBilgi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSablonBilgi.ResumeLayout(False)
        Me.grpSablonBilgi.PerformLayout()
        CType(Me.txtId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSabKod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSabAdi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAktif.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAciklama.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitSablonKriter.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitSablonKriter.Panel1.ResumeLayout(False)
        CType(Me.SplitSablonKriter.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitSablonKriter.Panel2.ResumeLayout(False)
        CType(Me.SplitSablonKriter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitSablonKriter.ResumeLayout(False)
        CType(Me.pnlLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLeft.ResumeLayout(False)
        CType(Me.grpSablonListesi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSablonListesi.ResumeLayout(False)
        CType(Me.GridControlSablon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewSablon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKriter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKriter.ResumeLayout(False)
        CType(Me.GridControlKriter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewKriter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repPuanTip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repAktif, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarGrid As DevExpress.XtraBars.Bar
    Friend WithEvents btnYeni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKaydet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSil As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnYenile As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKapat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSatirEkle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSatirSil As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGenislik As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents StandaloneBarDockControlGrid As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents grpSablonBilgi As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtId As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSabKod As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSabAdi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkAktif As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblKod As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSablonAdi As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAciklama As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents SplitSablonKriter As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents pnlLeft As DevExpress.XtraEditors.PanelControl
    Friend WithEvents grpSablonListesi As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControlSablon As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewSablon As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSATSABKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATSABADI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATSABAKTIF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grpKriter As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControlKriter As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewKriter As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents repPuanTip As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents repAktif As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colSATKRITSIRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATKRITKATEGORI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATKRITKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATKRITADI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATKRITACIKLAMA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATKRITAGIRLIK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATKRITPUANTIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATKRITMAXPUAN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATKRITMINPUAN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATKRITKRITIK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATKRITKANITZOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATKRITACIKLAMAZOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATKRITAKTIF As DevExpress.XtraGrid.Columns.GridColumn

End Class
