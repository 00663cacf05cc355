Imports DevExpress.Utils
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraLayout.Utils
Imports ObredexCari
Imports ObredexComponents
Imports ObredexComponents.FormUtil

Partial Class FrmSatTeklifOny
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSatTeklifOny))
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secIslem = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.txtKayitNo = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonGroup1 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonGroup2 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnTalepInfo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStkDetay = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMusteriInfo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKartInfo = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnTeklifFisi = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTeklifFisiToplu = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTedarikciBilgi = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.txtOran = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.txtKiyasTipi = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.txtTalepNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtCins = New DevExpress.XtraEditors.TextEdit()
        Me.txtKod = New DevExpress.XtraEditors.TextEdit()
        Me.txtTalepMiktar = New DevExpress.XtraEditors.TextEdit()
        Me.txtSipMiktar = New DevExpress.XtraEditors.TextEdit()
        Me.txtKalMiktar = New DevExpress.XtraEditors.TextEdit()
        Me.txtTeslimTar = New DevExpress.XtraEditors.DateEdit()
        Me.txtIptalNeden = New DevExpress.XtraEditors.MemoEdit()
        Me.txtKodTipi = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtTalepKalDurum = New DevExpress.XtraEditors.LookUpEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DockPanel4 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secDepo = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.panelContainer2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secIptal = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colTALNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALTALEPTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALTALEPEDEN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALBIRIMAMIRI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALKODTIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secKodTip = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colTALSTKKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALSTKCINS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALSTKBRM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALMIKTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALDEPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALCARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALCARUNVAN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALACIKLAMA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALKALDURUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secTalepKalan = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secDurum = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.secMarka = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.secKalite = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.DockPanel6 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel6_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.panelContainer3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISTESLIMAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.sec3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISOZKOD1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISOZKOD2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISOZKOD3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secFiyTip = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.DockPanel5 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel5_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BunifuElipse1 = New ns1.BunifuElipse(Me.components)
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secIslem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelContainer1.SuspendLayout()
        Me.DockPanel3.SuspendLayout()
        Me.DockPanel3_Container.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtTalepNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCins.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTalepMiktar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSipMiktar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKalMiktar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTeslimTar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTeslimTar.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIptalNeden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKodTipi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTalepKalDurum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel4.SuspendLayout()
        Me.DockPanel4_Container.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secDepo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelContainer2.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secIptal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secKodTip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secTalepKalan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secDurum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secMarka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secKalite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel6.SuspendLayout()
        Me.DockPanel6_Container.SuspendLayout()
        Me.panelContainer3.SuspendLayout()
        Me.DockPanel2.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sec3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secFiyTip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel5.SuspendLayout()
        Me.DockPanel5_Container.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridView6
        '
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn46, Me.GridColumn48, Me.GridColumn49, Me.GridColumn50, Me.GridColumn51})
        Me.GridView6.GridControl = Me.GridControl5
        Me.GridView6.LevelIndent = 0
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsBehavior.Editable = False
        Me.GridView6.OptionsView.ShowDetailButtons = False
        Me.GridView6.OptionsView.ShowGroupPanel = False
        Me.GridView6.PreviewIndent = 0
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Talep No"
        Me.GridColumn1.FieldName = "TALNO"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 80
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "Kod Tipi"
        Me.GridColumn46.FieldName = "TALKODTIP"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 1
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "Kart Kodu"
        Me.GridColumn48.FieldName = "TALSTKKOD"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 2
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "Kart Cinsi"
        Me.GridColumn49.FieldName = "TALSTKCINS"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 3
        '
        'GridColumn50
        '
        Me.GridColumn50.Caption = "Talep Edilen Miktar"
        Me.GridColumn50.FieldName = "TALMIKTAR"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.Visible = True
        Me.GridColumn50.VisibleIndex = 4
        '
        'GridColumn51
        '
        Me.GridColumn51.Caption = "Birim"
        Me.GridColumn51.FieldName = "TALSTKBRM"
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.Visible = True
        Me.GridColumn51.VisibleIndex = 5
        '
        'GridControl5
        '
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.GridView6
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl5.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl5.Location = New System.Drawing.Point(0, 0)
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.MenuManager = Me.RibbonControl1
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.secIslem})
        Me.GridControl5.Size = New System.Drawing.Size(1646, 359)
        Me.GridControl5.TabIndex = 0
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5, Me.GridView6})
        '
        'GridView5
        '
        Me.GridView5.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView5.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView5.ColumnPanelRowHeight = 35
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn26, Me.GridColumn44, Me.GridColumn45, Me.GridColumn47})
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridView5.IndicatorWidth = 45
        Me.GridView5.LevelIndent = 0
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsView.ColumnAutoWidth = False
        Me.GridView5.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView5.OptionsView.ShowDetailButtons = False
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.PreviewIndent = 0
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Tedarikçi Kodu"
        Me.GridColumn26.FieldName = "SATTEKFISCARKOD"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 0
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "Tedarikçi Ünvanı"
        Me.GridColumn44.FieldName = "SATTEKFISCARUNVAN"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 1
        Me.GridColumn44.Width = 354
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "Fiyat Tipi Seçimi"
        Me.GridColumn45.FieldName = "SATTEKHARFIYTIP"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 2
        Me.GridColumn45.Width = 110
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "İşlem"
        Me.GridColumn47.ColumnEdit = Me.secIslem
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 3
        Me.GridColumn47.Width = 70
        '
        'secIslem
        '
        Me.secIslem.AutoHeight = False
        EditorButtonImageOptions1.Image = CType(resources.GetObject("EditorButtonImageOptions3.Image"), System.Drawing.Image)
        Me.secIslem.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter)), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.secIslem.Name = "secIslem"
        Me.secIslem.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationCaption = "Satınalma Teklif Onay / Red"
        Me.RibbonControl1.CaptionBarItemLinks.Add(Me.txtKayitNo)
        Me.RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Blue
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.txtKayitNo, Me.RibbonControl1.ExpandCollapseItem, Me.BarButtonItem1, Me.BarButtonItem4, Me.BarButtonGroup1, Me.BarButtonGroup2, Me.BarCheckItem1})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 14
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2019
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1938, 99)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        '
        'txtKayitNo
        '
        Me.txtKayitNo.Caption = "Kayıt No"
        Me.txtKayitNo.Id = 13
        Me.txtKayitNo.Name = "txtKayitNo"
        Me.txtKayitNo.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Kaydet"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Kapat"
        Me.BarButtonItem4.Id = 4
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem4.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonGroup1
        '
        Me.BarButtonGroup1.Caption = "BarButtonGroup1"
        Me.BarButtonGroup1.Id = 6
        Me.BarButtonGroup1.Name = "BarButtonGroup1"
        '
        'BarButtonGroup2
        '
        Me.BarButtonGroup2.Caption = "BarButtonGroup2"
        Me.BarButtonGroup2.Id = 7
        Me.BarButtonGroup2.Name = "BarButtonGroup2"
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "BarCheckItem1"
        Me.BarCheckItem1.Id = 11
        Me.BarCheckItem1.Name = "BarCheckItem1"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Satınalma Teklif Onay / Red"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.AllowTextClipping = False
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4, True)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup2)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "İşlemler"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "RibbonPage3"
        '
        'DockManager1
        '
        Me.DockManager1.DockingOptions.ShowCloseButton = False
        Me.DockManager1.DockingOptions.ShowMaximizeButton = False
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager1
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.panelContainer1, Me.panelContainer2, Me.panelContainer3})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl", "DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl", "DevExpress.XtraBars.ToolbarForm.ToolbarFormControl"})
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar2})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl2)
        Me.BarManager1.DockManager = Me.DockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnTalepInfo, Me.btnMusteriInfo, Me.btnStkDetay, Me.btnTeklifFisi, Me.btnTeklifFisiToplu, Me.btnTedarikciBilgi, Me.txtKiyasTipi, Me.txtOran, Me.BarButtonItem6, Me.BarButtonItem7, Me.btnKartInfo})
        Me.BarManager1.MaxItemId = 12
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1, Me.RepositoryItemTextEdit2})
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 2"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.FloatLocation = New System.Drawing.Point(573, 303)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem7, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnTalepInfo, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnStkDetay, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnMusteriInfo, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKartInfo, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Custom 2"
        '
        'btnTalepInfo
        '
        Me.btnTalepInfo.Caption = "Talep Bilgileri"
        Me.btnTalepInfo.Id = 0
        Me.btnTalepInfo.ImageOptions.Image = CType(resources.GetObject("btnTalepInfo.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTalepInfo.Name = "btnTalepInfo"
        '
        'btnStkDetay
        '
        Me.btnStkDetay.Caption = "Ürün Detay Bilgileri"
        Me.btnStkDetay.Id = 2
        Me.btnStkDetay.ImageOptions.Image = CType(resources.GetObject("btnStkDetay.ImageOptions.Image"), System.Drawing.Image)
        Me.btnStkDetay.Name = "btnStkDetay"
        '
        'btnMusteriInfo
        '
        Me.btnMusteriInfo.Caption = "Tedarikçi Bilgileri"
        Me.btnMusteriInfo.Id = 1
        Me.btnMusteriInfo.ImageOptions.Image = CType(resources.GetObject("btnMusteriInfo.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMusteriInfo.Name = "btnMusteriInfo"
        '
        'btnKartInfo
        '
        Me.btnKartInfo.Caption = "Kart Bilgileri"
        Me.btnKartInfo.Id = 11
        Me.btnKartInfo.ImageOptions.Image = CType(resources.GetObject("btnKartInfo.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKartInfo.Name = "btnKartInfo"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Talebi Kaldır"
        Me.BarButtonItem7.Id = 10
        Me.BarButtonItem7.ImageOptions.Image = CType(resources.GetObject("BarButtonItem7.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem7.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(1646, 30)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'Bar2
        '
        Me.Bar2.BarName = "Custom 3"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar2.FloatLocation = New System.Drawing.Point(506, 606)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnTeklifFisi, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnTeklifFisiToplu, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnTedarikciBilgi, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem6, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.txtOran, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.StandaloneBarDockControl = Me.StandaloneBarDockControl2
        Me.Bar2.Text = "Custom 3"
        '
        'btnTeklifFisi
        '
        Me.btnTeklifFisi.Caption = "Teklif Fişi"
        Me.btnTeklifFisi.Id = 4
        Me.btnTeklifFisi.ImageOptions.Image = CType(resources.GetObject("btnTeklifFisi.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTeklifFisi.Name = "btnTeklifFisi"
        '
        'btnTeklifFisiToplu
        '
        Me.btnTeklifFisiToplu.Caption = "Teklif Fişi (Toplu)"
        Me.btnTeklifFisiToplu.Id = 5
        Me.btnTeklifFisiToplu.ImageOptions.Image = CType(resources.GetObject("btnTeklifFisiToplu.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTeklifFisiToplu.Name = "btnTeklifFisiToplu"
        '
        'btnTedarikciBilgi
        '
        Me.btnTedarikciBilgi.Caption = "Tedarikçi Bilgileri"
        Me.btnTedarikciBilgi.Id = 6
        Me.btnTedarikciBilgi.ImageOptions.Image = CType(resources.GetObject("btnTedarikciBilgi.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTedarikciBilgi.Name = "btnTedarikciBilgi"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarButtonItem6.Caption = "&Hesapla"
        Me.BarButtonItem6.Id = 9
        Me.BarButtonItem6.ImageOptions.Image = CType(resources.GetObject("BarButtonItem6.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem6.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'txtOran
        '
        Me.txtOran.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.txtOran.Caption = "Vade (%)"
        Me.txtOran.Edit = Me.RepositoryItemTextEdit2
        Me.txtOran.Id = 8
        Me.txtOran.Name = "txtOran"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'StandaloneBarDockControl2
        '
        Me.StandaloneBarDockControl2.CausesValidation = False
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl2.Manager = Me.BarManager1
        Me.StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
        Me.StandaloneBarDockControl2.Size = New System.Drawing.Size(1646, 29)
        Me.StandaloneBarDockControl2.Text = "StandaloneBarDockControl2"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1938, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 1099)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1938, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 1099)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1938, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 1099)
        '
        'txtKiyasTipi
        '
        Me.txtKiyasTipi.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.txtKiyasTipi.Caption = "Vade Kabulü"
        Me.txtKiyasTipi.Edit = Me.RepositoryItemComboBox1
        Me.txtKiyasTipi.Id = 7
        Me.txtKiyasTipi.Name = "txtKiyasTipi"
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'panelContainer1
        '
        Me.panelContainer1.Controls.Add(Me.DockPanel3)
        Me.panelContainer1.Controls.Add(Me.DockPanel4)
        Me.panelContainer1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.panelContainer1.FloatSize = New System.Drawing.Size(461, 429)
        Me.panelContainer1.ID = New System.Guid("fac4e5f8-8ca0-49a1-8e3a-4b062bde72d3")
        Me.panelContainer1.Location = New System.Drawing.Point(0, 99)
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.OriginalSize = New System.Drawing.Size(286, 147)
        Me.panelContainer1.Size = New System.Drawing.Size(286, 1000)
        Me.panelContainer1.Text = "panelContainer1"
        '
        'DockPanel3
        '
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel3.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.DockPanel3.FloatSize = New System.Drawing.Size(461, 429)
        Me.DockPanel3.ID = New System.Guid("fd25af71-af4b-4a91-b46e-f6d5a4cc0c7d")
        Me.DockPanel3.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel3.Name = "DockPanel3"
        Me.DockPanel3.OriginalSize = New System.Drawing.Size(286, 803)
        Me.DockPanel3.Size = New System.Drawing.Size(286, 765)
        Me.DockPanel3.Text = "Seçim Bilgileri"
        '
        'DockPanel3_Container
        '
        Me.DockPanel3_Container.Controls.Add(Me.LayoutControl1)
        Me.DockPanel3_Container.Location = New System.Drawing.Point(3, 31)
        Me.DockPanel3_Container.Name = "DockPanel3_Container"
        Me.DockPanel3_Container.Size = New System.Drawing.Size(279, 730)
        Me.DockPanel3_Container.TabIndex = 0
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PanelControl1)
        Me.LayoutControl1.Controls.Add(Me.txtCins)
        Me.LayoutControl1.Controls.Add(Me.txtKod)
        Me.LayoutControl1.Controls.Add(Me.txtTalepMiktar)
        Me.LayoutControl1.Controls.Add(Me.txtSipMiktar)
        Me.LayoutControl1.Controls.Add(Me.txtKalMiktar)
        Me.LayoutControl1.Controls.Add(Me.txtTeslimTar)
        Me.LayoutControl1.Controls.Add(Me.txtIptalNeden)
        Me.LayoutControl1.Controls.Add(Me.txtKodTipi)
        Me.LayoutControl1.Controls.Add(Me.txtTalepKalDurum)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(279, 730)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.txtTalepNo)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(255, 152)
        Me.PanelControl1.TabIndex = 9
        '
        'txtTalepNo
        '
        Me.txtTalepNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTalepNo.EditValue = "23"
        Me.txtTalepNo.Enabled = False
        Me.txtTalepNo.EnterMoveNextControl = True
        Me.txtTalepNo.Location = New System.Drawing.Point(0, 0)
        Me.txtTalepNo.MenuManager = Me.RibbonControl1
        Me.txtTalepNo.Name = "txtTalepNo"
        Me.txtTalepNo.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtTalepNo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.txtTalepNo.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 45.0!, System.Drawing.FontStyle.Bold)
        Me.txtTalepNo.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.txtTalepNo.Properties.Appearance.Options.UseBackColor = True
        Me.txtTalepNo.Properties.Appearance.Options.UseFont = True
        Me.txtTalepNo.Properties.Appearance.Options.UseForeColor = True
        Me.txtTalepNo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTalepNo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtTalepNo.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.txtTalepNo.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtTalepNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.txtTalepNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTalepNo.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.txtTalepNo.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTalepNo.Properties.AutoHeight = False
        Me.txtTalepNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTalepNo.Size = New System.Drawing.Size(255, 152)
        Me.txtTalepNo.TabIndex = 0
        '
        'txtCins
        '
        Me.txtCins.Location = New System.Drawing.Point(12, 271)
        Me.txtCins.MenuManager = Me.RibbonControl1
        Me.txtCins.Name = "txtCins"
        Me.txtCins.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtCins.Properties.Appearance.Options.UseBackColor = True
        Me.txtCins.Properties.ReadOnly = True
        Me.txtCins.Size = New System.Drawing.Size(255, 22)
        Me.txtCins.StyleController = Me.LayoutControl1
        Me.txtCins.TabIndex = 6
        '
        'txtKod
        '
        Me.txtKod.Location = New System.Drawing.Point(12, 228)
        Me.txtKod.MenuManager = Me.RibbonControl1
        Me.txtKod.Name = "txtKod"
        Me.txtKod.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtKod.Properties.Appearance.Options.UseBackColor = True
        Me.txtKod.Properties.ReadOnly = True
        Me.txtKod.Size = New System.Drawing.Size(255, 22)
        Me.txtKod.StyleController = Me.LayoutControl1
        Me.txtKod.TabIndex = 5
        '
        'txtTalepMiktar
        '
        Me.txtTalepMiktar.EnterMoveNextControl = True
        Me.txtTalepMiktar.Location = New System.Drawing.Point(131, 297)
        Me.txtTalepMiktar.MenuManager = Me.RibbonControl1
        Me.txtTalepMiktar.Name = "txtTalepMiktar"
        Me.txtTalepMiktar.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTalepMiktar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTalepMiktar.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtTalepMiktar.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTalepMiktar.Properties.DisplayFormat.FormatString = "n3"
        Me.txtTalepMiktar.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTalepMiktar.Properties.EditFormat.FormatString = "n3"
        Me.txtTalepMiktar.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTalepMiktar.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTalepMiktar.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtTalepMiktar.Properties.MaskSettings.Set("mask", "n2")
        Me.txtTalepMiktar.Properties.NullText = "0,000"
        Me.txtTalepMiktar.Properties.ReadOnly = True
        Me.txtTalepMiktar.Size = New System.Drawing.Size(136, 22)
        Me.txtTalepMiktar.StyleController = Me.LayoutControl1
        Me.txtTalepMiktar.TabIndex = 8
        '
        'txtSipMiktar
        '
        Me.txtSipMiktar.EditValue = "0,000"
        Me.txtSipMiktar.EnterMoveNextControl = True
        Me.txtSipMiktar.Location = New System.Drawing.Point(131, 323)
        Me.txtSipMiktar.MenuManager = Me.RibbonControl1
        Me.txtSipMiktar.Name = "txtSipMiktar"
        Me.txtSipMiktar.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSipMiktar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtSipMiktar.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtSipMiktar.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSipMiktar.Properties.DisplayFormat.FormatString = "n3"
        Me.txtSipMiktar.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtSipMiktar.Properties.EditFormat.FormatString = "n3"
        Me.txtSipMiktar.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtSipMiktar.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtSipMiktar.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtSipMiktar.Properties.MaskSettings.Set("mask", "n3")
        Me.txtSipMiktar.Properties.NullText = "0,000"
        Me.txtSipMiktar.Properties.ReadOnly = True
        Me.txtSipMiktar.Size = New System.Drawing.Size(136, 22)
        Me.txtSipMiktar.StyleController = Me.LayoutControl1
        Me.txtSipMiktar.TabIndex = 10
        '
        'txtKalMiktar
        '
        Me.txtKalMiktar.EnterMoveNextControl = True
        Me.txtKalMiktar.Location = New System.Drawing.Point(131, 349)
        Me.txtKalMiktar.MenuManager = Me.RibbonControl1
        Me.txtKalMiktar.Name = "txtKalMiktar"
        Me.txtKalMiktar.Properties.Appearance.Options.UseTextOptions = True
        Me.txtKalMiktar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtKalMiktar.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtKalMiktar.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtKalMiktar.Properties.DisplayFormat.FormatString = "n3"
        Me.txtKalMiktar.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKalMiktar.Properties.EditFormat.FormatString = "n3"
        Me.txtKalMiktar.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKalMiktar.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtKalMiktar.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtKalMiktar.Properties.NullText = "0,000"
        Me.txtKalMiktar.Properties.ReadOnly = True
        Me.txtKalMiktar.Size = New System.Drawing.Size(136, 22)
        Me.txtKalMiktar.StyleController = Me.LayoutControl1
        Me.txtKalMiktar.TabIndex = 11
        '
        'txtTeslimTar
        '
        Me.txtTeslimTar.EditValue = Nothing
        Me.txtTeslimTar.Location = New System.Drawing.Point(131, 375)
        Me.txtTeslimTar.MenuManager = Me.RibbonControl1
        Me.txtTeslimTar.Name = "txtTeslimTar"
        Me.txtTeslimTar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTeslimTar.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTeslimTar.Size = New System.Drawing.Size(136, 22)
        Me.txtTeslimTar.StyleController = Me.LayoutControl1
        Me.txtTeslimTar.TabIndex = 12
        '
        'txtIptalNeden
        '
        Me.txtIptalNeden.EditValue = ""
        Me.txtIptalNeden.Location = New System.Drawing.Point(12, 427)
        Me.txtIptalNeden.MenuManager = Me.RibbonControl1
        Me.txtIptalNeden.Name = "txtIptalNeden"
        Me.txtIptalNeden.Properties.Appearance.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Critical
        Me.txtIptalNeden.Properties.Appearance.Options.UseForeColor = True
        Me.txtIptalNeden.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtIptalNeden.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtIptalNeden.Properties.ReadOnly = True
        Me.txtIptalNeden.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtIptalNeden.Size = New System.Drawing.Size(255, 138)
        Me.txtIptalNeden.StyleController = Me.LayoutControl1
        Me.txtIptalNeden.TabIndex = 13
        '
        'txtKodTipi
        '
        Me.txtKodTipi.Location = New System.Drawing.Point(12, 185)
        Me.txtKodTipi.MenuManager = Me.RibbonControl1
        Me.txtKodTipi.Name = "txtKodTipi"
        Me.txtKodTipi.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtKodTipi.Properties.Appearance.Options.UseBackColor = True
        Me.txtKodTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtKodTipi.Properties.NullText = ""
        Me.txtKodTipi.Properties.PopupSizeable = False
        Me.txtKodTipi.Properties.ReadOnly = True
        Me.txtKodTipi.Size = New System.Drawing.Size(255, 22)
        Me.txtKodTipi.StyleController = Me.LayoutControl1
        Me.txtKodTipi.TabIndex = 7
        '
        'txtTalepKalDurum
        '
        Me.txtTalepKalDurum.EnterMoveNextControl = True
        Me.txtTalepKalDurum.Location = New System.Drawing.Point(131, 401)
        Me.txtTalepKalDurum.MenuManager = Me.RibbonControl1
        Me.txtTalepKalDurum.Name = "txtTalepKalDurum"
        Me.txtTalepKalDurum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTalepKalDurum.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ID", "Name1", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("NAME", "Lütfen Seçim Yapınız ...")})
        Me.txtTalepKalDurum.Properties.NullText = ""
        Me.txtTalepKalDurum.Properties.PopupSizeable = False
        Me.txtTalepKalDurum.Size = New System.Drawing.Size(136, 22)
        Me.txtTalepKalDurum.StyleController = Me.LayoutControl1
        Me.txtTalepKalDurum.TabIndex = 14
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem5, Me.LayoutControlItem1, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem6, Me.EmptySpaceItem2, Me.LayoutControlItem9, Me.EmptySpaceItem1, Me.LayoutControlItem10})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(279, 730)
        Me.Root.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem4.Control = Me.txtKodTipi
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 156)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(259, 43)
        Me.LayoutControlItem4.Text = "Kod Tipi"
        Me.LayoutControlItem4.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(107, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem2.Control = Me.txtKod
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 199)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(259, 43)
        Me.LayoutControlItem2.Text = "Kart Kodu"
        Me.LayoutControlItem2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(107, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.Control = Me.txtCins
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 242)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(259, 43)
        Me.LayoutControlItem3.Text = "Kart Cinsi"
        Me.LayoutControlItem3.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(107, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem5.Control = Me.txtTalepMiktar
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 285)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(259, 26)
        Me.LayoutControlItem5.Text = "Talep Edilen Miktar"
        Me.LayoutControlItem5.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(107, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem1.Control = Me.txtSipMiktar
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 311)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(259, 26)
        Me.LayoutControlItem1.Text = "Sipariş Miktarı"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(107, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem7.Control = Me.txtKalMiktar
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 337)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(259, 26)
        Me.LayoutControlItem7.Text = "Kalan Miktar"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(107, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlItem8.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem8.Control = Me.txtTeslimTar
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 363)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(259, 26)
        Me.LayoutControlItem8.Text = "İlk Teslim Tarihi"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(107, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.PanelControl1
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(259, 156)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 630)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(259, 80)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.txtIptalNeden
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 415)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(259, 142)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 557)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(259, 73)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlItem10.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem10.Control = Me.txtTalepKalDurum
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 389)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(259, 26)
        Me.LayoutControlItem10.Text = "Kalan Durumu"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(107, 13)
        '
        'DockPanel4
        '
        Me.DockPanel4.Controls.Add(Me.DockPanel4_Container)
        Me.DockPanel4.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.DockPanel4.ID = New System.Guid("3492ed16-1b5f-49ea-983e-133bc3e6c3ca")
        Me.DockPanel4.Location = New System.Drawing.Point(0, 765)
        Me.DockPanel4.Name = "DockPanel4"
        Me.DockPanel4.OriginalSize = New System.Drawing.Size(286, 247)
        Me.DockPanel4.Size = New System.Drawing.Size(286, 235)
        Me.DockPanel4.Text = "Depo Bakiye"
        '
        'DockPanel4_Container
        '
        Me.DockPanel4_Container.Controls.Add(Me.GridControl3)
        Me.DockPanel4_Container.Location = New System.Drawing.Point(3, 31)
        Me.DockPanel4_Container.Name = "DockPanel4_Container"
        Me.DockPanel4_Container.Size = New System.Drawing.Size(279, 201)
        Me.DockPanel4_Container.TabIndex = 0
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(0, 0)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.MenuManager = Me.RibbonControl1
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.secDepo})
        Me.GridControl3.Size = New System.Drawing.Size(279, 201)
        Me.GridControl3.TabIndex = 7
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView3.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn29, Me.GridColumn30, Me.GridColumn31})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.LevelIndent = 0
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsView.ColumnAutoWidth = False
        Me.GridView3.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView3.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.OptionsView.ShowIndicator = False
        Me.GridView3.PreviewIndent = 0
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Depo"
        Me.GridColumn29.ColumnEdit = Me.secDepo
        Me.GridColumn29.FieldName = "DEPSTKDEPOKOD"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 0
        Me.GridColumn29.Width = 100
        '
        'secDepo
        '
        Me.secDepo.AutoHeight = False
        Me.secDepo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secDepo.Name = "secDepo"
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Bakiye"
        Me.GridColumn30.DisplayFormat.FormatString = "n2"
        Me.GridColumn30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn30.FieldName = "DEPSTKBAKIYE"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 1
        Me.GridColumn30.Width = 93
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Bakiye 2"
        Me.GridColumn31.DisplayFormat.FormatString = "n2"
        Me.GridColumn31.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn31.FieldName = "DEPSTKBAKIYE2"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 2
        Me.GridColumn31.Width = 93
        '
        'panelContainer2
        '
        Me.panelContainer2.ActiveChild = Me.DockPanel1
        Me.panelContainer2.Controls.Add(Me.DockPanel1)
        Me.panelContainer2.Controls.Add(Me.DockPanel6)
        Me.panelContainer2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.panelContainer2.FloatVertical = True
        Me.panelContainer2.ID = New System.Guid("f798dd53-58e1-49af-9f5b-b7402657b287")
        Me.panelContainer2.Location = New System.Drawing.Point(286, 99)
        Me.panelContainer2.Name = "panelContainer2"
        Me.panelContainer2.OriginalSize = New System.Drawing.Size(1162, 425)
        Me.panelContainer2.Size = New System.Drawing.Size(1652, 425)
        Me.panelContainer2.Tabbed = True
        Me.panelContainer2.Text = "panelContainer2"
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.DockPanel1.FloatVertical = True
        Me.DockPanel1.ID = New System.Guid("add0f63d-a7c6-4c91-a23f-2351f25a89b5")
        Me.DockPanel1.ImageOptions.Image = CType(resources.GetObject("DockPanel1.ImageOptions.Image"), System.Drawing.Image)
        Me.DockPanel1.Location = New System.Drawing.Point(3, 31)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(2126, 359)
        Me.DockPanel1.Size = New System.Drawing.Size(1646, 359)
        Me.DockPanel1.Text = "Talep Bilgileri"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.GridControl1)
        Me.DockPanel1_Container.Controls.Add(Me.StandaloneBarDockControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(1646, 359)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 30)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.secDurum, Me.secMarka, Me.secKalite, Me.secIptal, Me.secKodTip, Me.secTalepKalan})
        Me.GridControl1.Size = New System.Drawing.Size(1646, 329)
        Me.GridControl1.TabIndex = 6
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.Preview.ForeColor = System.Drawing.Color.Red
        Me.GridView1.Appearance.Preview.Options.UseForeColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn25, Me.colTALNO, Me.colTALTAR, Me.colTALTALEPTAR, Me.colTALTALEPEDEN, Me.colTALBIRIMAMIRI, Me.colTALKODTIP, Me.colTALSTKKOD, Me.colTALSTKCINS, Me.colTALSTKBRM, Me.colTALMIKTAR, Me.GridColumn53, Me.colTALDEPO, Me.colTALCARKOD, Me.colTALCARUNVAN, Me.colTALACIKLAMA, Me.colTALKALDURUM, Me.GridColumn52, Me.GridColumn54})
        Me.GridView1.CustomizationFormBounds = New System.Drawing.Rectangle(1390, 205, 252, 386)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.LevelIndent = 0
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsClipboard.AllowHtmlFormat = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsSelection.CheckBoxSelectorColumnWidth = 40
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridView1.OptionsView.AllowHtmlDrawHeaders = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.OptionsView.ShowPreview = True
        Me.GridView1.PreviewFieldName = "SATAKTNEDEN"
        Me.GridView1.PreviewIndent = 0
        Me.GridView1.RowSeparatorHeight = 2
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Red"
        Me.GridColumn25.ColumnEdit = Me.secIptal
        Me.GridColumn25.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.FixedWidth = True
        Me.GridColumn25.Width = 61
        '
        'secIptal
        '
        Me.secIptal.AutoHeight = False
        EditorButtonImageOptions2.Image = CType(resources.GetObject("EditorButtonImageOptions4.Image"), System.Drawing.Image)
        ToolTipItem1.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipItem1.Text = "Talebi <u><b><color=red>Red</color></b></u>  Etmek İçin Tıklayınız ..."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.secIptal.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, SuperToolTip1, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.secIptal.Name = "secIptal"
        Me.secIptal.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'colTALNO
        '
        Me.colTALNO.Caption = "Talep No"
        Me.colTALNO.FieldName = "TALNO"
        Me.colTALNO.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colTALNO.Name = "colTALNO"
        Me.colTALNO.OptionsColumn.ReadOnly = True
        Me.colTALNO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "TALNO", "{0}")})
        Me.colTALNO.Visible = True
        Me.colTALNO.VisibleIndex = 0
        '
        'colTALTAR
        '
        Me.colTALTAR.Caption = "Talep Tarihi"
        Me.colTALTAR.FieldName = "TALTAR"
        Me.colTALTAR.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colTALTAR.Name = "colTALTAR"
        Me.colTALTAR.OptionsColumn.ReadOnly = True
        Me.colTALTAR.Visible = True
        Me.colTALTAR.VisibleIndex = 1
        '
        'colTALTALEPTAR
        '
        Me.colTALTALEPTAR.Caption = "Talep Edilen Tarih"
        Me.colTALTALEPTAR.FieldName = "TALTALEPTAR"
        Me.colTALTALEPTAR.Name = "colTALTALEPTAR"
        Me.colTALTALEPTAR.OptionsColumn.ReadOnly = True
        Me.colTALTALEPTAR.Visible = True
        Me.colTALTALEPTAR.VisibleIndex = 2
        '
        'colTALTALEPEDEN
        '
        Me.colTALTALEPEDEN.Caption = "Talep Eden"
        Me.colTALTALEPEDEN.FieldName = "TALTALEPEDEN"
        Me.colTALTALEPEDEN.Name = "colTALTALEPEDEN"
        Me.colTALTALEPEDEN.OptionsColumn.ReadOnly = True
        Me.colTALTALEPEDEN.Visible = True
        Me.colTALTALEPEDEN.VisibleIndex = 3
        '
        'colTALBIRIMAMIRI
        '
        Me.colTALBIRIMAMIRI.Caption = "Birim Amiri"
        Me.colTALBIRIMAMIRI.FieldName = "TALBIRIMAMIRI"
        Me.colTALBIRIMAMIRI.Name = "colTALBIRIMAMIRI"
        Me.colTALBIRIMAMIRI.OptionsColumn.ReadOnly = True
        Me.colTALBIRIMAMIRI.Visible = True
        Me.colTALBIRIMAMIRI.VisibleIndex = 4
        '
        'colTALKODTIP
        '
        Me.colTALKODTIP.Caption = "Kod Tipi"
        Me.colTALKODTIP.ColumnEdit = Me.secKodTip
        Me.colTALKODTIP.FieldName = "TALKODTIP"
        Me.colTALKODTIP.Name = "colTALKODTIP"
        Me.colTALKODTIP.OptionsColumn.ReadOnly = True
        Me.colTALKODTIP.Visible = True
        Me.colTALKODTIP.VisibleIndex = 5
        '
        'secKodTip
        '
        Me.secKodTip.AutoHeight = False
        Me.secKodTip.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secKodTip.Name = "secKodTip"
        Me.secKodTip.NullText = ""
        '
        'colTALSTKKOD
        '
        Me.colTALSTKKOD.Caption = "Kart Kodu"
        Me.colTALSTKKOD.FieldName = "TALSTKKOD"
        Me.colTALSTKKOD.Name = "colTALSTKKOD"
        Me.colTALSTKKOD.OptionsColumn.ReadOnly = True
        Me.colTALSTKKOD.Visible = True
        Me.colTALSTKKOD.VisibleIndex = 6
        '
        'colTALSTKCINS
        '
        Me.colTALSTKCINS.Caption = "Kart Cinsi"
        Me.colTALSTKCINS.FieldName = "TALSTKCINS"
        Me.colTALSTKCINS.Name = "colTALSTKCINS"
        Me.colTALSTKCINS.OptionsColumn.ReadOnly = True
        Me.colTALSTKCINS.Visible = True
        Me.colTALSTKCINS.VisibleIndex = 7
        '
        'colTALSTKBRM
        '
        Me.colTALSTKBRM.Caption = "Birim"
        Me.colTALSTKBRM.FieldName = "TALSTKBRM"
        Me.colTALSTKBRM.Name = "colTALSTKBRM"
        Me.colTALSTKBRM.OptionsColumn.ReadOnly = True
        Me.colTALSTKBRM.Visible = True
        Me.colTALSTKBRM.VisibleIndex = 8
        '
        'colTALMIKTAR
        '
        Me.colTALMIKTAR.Caption = "Miktar"
        Me.colTALMIKTAR.DisplayFormat.FormatString = "n3"
        Me.colTALMIKTAR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTALMIKTAR.FieldName = "TALMIKTAR"
        Me.colTALMIKTAR.Name = "colTALMIKTAR"
        Me.colTALMIKTAR.OptionsColumn.ReadOnly = True
        Me.colTALMIKTAR.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TALMIKTAR", "{0:n3}")})
        Me.colTALMIKTAR.Visible = True
        Me.colTALMIKTAR.VisibleIndex = 9
        '
        'colTALDEPO
        '
        Me.colTALDEPO.Caption = "Depo Kodu"
        Me.colTALDEPO.FieldName = "TALDEPO"
        Me.colTALDEPO.Name = "colTALDEPO"
        Me.colTALDEPO.OptionsColumn.ReadOnly = True
        Me.colTALDEPO.Visible = True
        Me.colTALDEPO.VisibleIndex = 12
        '
        'colTALCARKOD
        '
        Me.colTALCARKOD.Caption = "Müşteri Kodu"
        Me.colTALCARKOD.FieldName = "TALCARKOD"
        Me.colTALCARKOD.Name = "colTALCARKOD"
        Me.colTALCARKOD.OptionsColumn.ReadOnly = True
        Me.colTALCARKOD.Visible = True
        Me.colTALCARKOD.VisibleIndex = 13
        '
        'colTALCARUNVAN
        '
        Me.colTALCARUNVAN.Caption = "Müşteri Ünvanı"
        Me.colTALCARUNVAN.FieldName = "TALCARUNVAN"
        Me.colTALCARUNVAN.Name = "colTALCARUNVAN"
        Me.colTALCARUNVAN.OptionsColumn.ReadOnly = True
        Me.colTALCARUNVAN.Visible = True
        Me.colTALCARUNVAN.VisibleIndex = 14
        '
        'colTALACIKLAMA
        '
        Me.colTALACIKLAMA.Caption = "Açıklama"
        Me.colTALACIKLAMA.FieldName = "TALACIKLAMA"
        Me.colTALACIKLAMA.Name = "colTALACIKLAMA"
        Me.colTALACIKLAMA.OptionsColumn.ReadOnly = True
        Me.colTALACIKLAMA.Visible = True
        Me.colTALACIKLAMA.VisibleIndex = 15
        '
        'colTALKALDURUM
        '
        Me.colTALKALDURUM.Caption = "Kalan Durum"
        Me.colTALKALDURUM.ColumnEdit = Me.secTalepKalan
        Me.colTALKALDURUM.FieldName = "TALKALDURUM"
        Me.colTALKALDURUM.Name = "colTALKALDURUM"
        Me.colTALKALDURUM.Visible = True
        Me.colTALKALDURUM.VisibleIndex = 16
        '
        'secTalepKalan
        '
        Me.secTalepKalan.AutoHeight = False
        Me.secTalepKalan.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secTalepKalan.Name = "secTalepKalan"
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "İptal Nedeni"
        Me.GridColumn52.FieldName = "SATAKTNEDEN"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.Visible = True
        Me.GridColumn52.VisibleIndex = 17
        '
        'secDurum
        '
        Me.secDurum.AutoHeight = False
        Me.secDurum.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secDurum.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "Name3", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Durumlar")})
        Me.secDurum.Name = "secDurum"
        '
        'secMarka
        '
        Me.secMarka.AutoHeight = False
        Me.secMarka.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secMarka.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ID", "Name3", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("NAME", "MARKA")})
        Me.secMarka.Name = "secMarka"
        '
        'secKalite
        '
        Me.secKalite.AutoHeight = False
        Me.secKalite.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secKalite.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ID", "Name5", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("NAME", "KALİTE")})
        Me.secKalite.Name = "secKalite"
        '
        'DockPanel6
        '
        Me.DockPanel6.Controls.Add(Me.DockPanel6_Container)
        Me.DockPanel6.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.DockPanel6.FloatVertical = True
        Me.DockPanel6.ID = New System.Guid("bec627c7-b284-47c5-a663-4e6a9facf68d")
        Me.DockPanel6.ImageOptions.Image = CType(resources.GetObject("DockPanel6.ImageOptions.Image"), System.Drawing.Image)
        Me.DockPanel6.Location = New System.Drawing.Point(3, 31)
        Me.DockPanel6.Name = "DockPanel6"
        Me.DockPanel6.OriginalSize = New System.Drawing.Size(2126, 359)
        Me.DockPanel6.Size = New System.Drawing.Size(1646, 359)
        Me.DockPanel6.Text = "Teklifler"
        '
        'DockPanel6_Container
        '
        Me.DockPanel6_Container.Controls.Add(Me.GridControl5)
        Me.DockPanel6_Container.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel6_Container.Name = "DockPanel6_Container"
        Me.DockPanel6_Container.Size = New System.Drawing.Size(1646, 359)
        Me.DockPanel6_Container.TabIndex = 0
        '
        'panelContainer3
        '
        Me.panelContainer3.ActiveChild = Me.DockPanel2
        Me.panelContainer3.Controls.Add(Me.DockPanel2)
        Me.panelContainer3.Controls.Add(Me.DockPanel5)
        Me.panelContainer3.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.panelContainer3.ID = New System.Guid("1e97ef45-939b-4008-9274-7b60e6bbd682")
        Me.panelContainer3.Location = New System.Drawing.Point(286, 524)
        Me.panelContainer3.Name = "panelContainer3"
        Me.panelContainer3.OriginalSize = New System.Drawing.Size(1298, 374)
        Me.panelContainer3.Size = New System.Drawing.Size(1652, 575)
        Me.panelContainer3.Tabbed = True
        Me.panelContainer3.Text = "panelContainer3"
        '
        'DockPanel2
        '
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.DockPanel2.FloatVertical = True
        Me.DockPanel2.ID = New System.Guid("d5c25667-dbb0-4f6c-a8b8-2f0e13c02a9b")
        Me.DockPanel2.ImageOptions.Image = CType(resources.GetObject("DockPanel2.ImageOptions.Image"), System.Drawing.Image)
        Me.DockPanel2.Location = New System.Drawing.Point(3, 31)
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Options.ShowCloseButton = False
        Me.DockPanel2.OriginalSize = New System.Drawing.Size(2126, 560)
        Me.DockPanel2.SavedIndex = 1
        Me.DockPanel2.Size = New System.Drawing.Size(1646, 510)
        Me.DockPanel2.Text = "Fiyat Bilgileri"
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.GridControl2)
        Me.DockPanel2_Container.Controls.Add(Me.StandaloneBarDockControl2)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(1646, 510)
        Me.DockPanel2_Container.TabIndex = 0
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 29)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.MenuManager = Me.RibbonControl1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.secFiyTip, Me.sec3})
        Me.GridControl2.Size = New System.Drawing.Size(1646, 481)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.ForeColor = DevExpress.LookAndFeel.DXSkinColors.FillColors.Danger
        Me.GridView2.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.colSATTEKFISTESLIMAT, Me.GridColumn6, Me.GridColumn7, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn8, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn9, Me.GridColumn23, Me.GridColumn24, Me.GridColumn27, Me.GridColumn28, Me.colSATTEKFISOZKOD1, Me.colSATTEKFISOZKOD2, Me.colSATTEKFISOZKOD3, Me.GridColumn5})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.LevelIndent = 0
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.SummariesIgnoreNullValues = True
        Me.GridView2.OptionsCustomization.UseAdvancedCustomizationForm = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView2.OptionsLayout.StoreAppearance = True
        Me.GridView2.OptionsLayout.StoreFormatRules = True
        Me.GridView2.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView2.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView2.OptionsView.RowAutoHeight = True
        Me.GridView2.OptionsView.ShowAutoFilterRow = True
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        Me.GridView2.PreviewIndent = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Tedarikçi Kodu"
        Me.GridColumn2.FieldName = "SATTEKFISCARKOD"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Tedarikçi Ünvanı"
        Me.GridColumn3.FieldName = "SATTEKFISCARUNVAN"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 117
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Ödeme Şekli"
        Me.GridColumn4.FieldName = "SATTEKFISODEMESEKLI"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'colSATTEKFISTESLIMAT
        '
        Me.colSATTEKFISTESLIMAT.Caption = "Teslimat Şekli"
        Me.colSATTEKFISTESLIMAT.FieldName = "SATTEKFISTESLIMAT"
        Me.colSATTEKFISTESLIMAT.Name = "colSATTEKFISTESLIMAT"
        Me.colSATTEKFISTESLIMAT.OptionsColumn.ReadOnly = True
        Me.colSATTEKFISTESLIMAT.Visible = True
        Me.colSATTEKFISTESLIMAT.VisibleIndex = 6
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Vade Tarihi"
        Me.GridColumn6.DisplayFormat.FormatString = "d"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn6.FieldName = "SATTEKFISVADETAR"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.ReadOnly = True
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn6.Width = 77
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Vade"
        Me.GridColumn7.DisplayFormat.FormatString = "n0"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "SATTEKFISVADEGUN"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.ReadOnly = True
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 4
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Döviz Kodu"
        Me.GridColumn10.FieldName = "SATTEKHARDOVKOD"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.ReadOnly = True
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        Me.GridColumn10.Width = 78
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Döviz Kuru"
        Me.GridColumn11.DisplayFormat.FormatString = "n5"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.FieldName = "SATTEKHARDOVKUR"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.ReadOnly = True
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 8
        Me.GridColumn11.Width = 60
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Teslim Tarihi"
        Me.GridColumn12.DisplayFormat.FormatString = "d"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn12.FieldName = "SATTEKHARTERMINTAR"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.ReadOnly = True
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 7
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Tedarikçi Miktar"
        Me.GridColumn13.ColumnEdit = Me.sec3
        Me.GridColumn13.DisplayFormat.FormatString = "n2"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.FieldName = "SATTEKHARTEDMIKTAR"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.ReadOnly = True
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 10
        Me.GridColumn13.Width = 114
        '
        'sec3
        '
        Me.sec3.BeepOnError = True
        Me.sec3.DisplayFormat.FormatString = "n3"
        Me.sec3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sec3.EditFormat.FormatString = "n3"
        Me.sec3.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sec3.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.sec3.MaskSettings.Set("mask", "n3")
        Me.sec3.Name = "sec3"
        Me.sec3.NullText = "0,000"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Fiyat"
        Me.GridColumn8.ColumnEdit = Me.sec3
        Me.GridColumn8.DisplayFormat.FormatString = "N3"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "SATTEKHARFIYAT"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.ReadOnly = True
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Fiyat 2"
        Me.GridColumn14.ColumnEdit = Me.sec3
        Me.GridColumn14.FieldName = "SATTEKHARFIYAT2"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.ReadOnly = True
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Fiyat 3"
        Me.GridColumn15.ColumnEdit = Me.sec3
        Me.GridColumn15.FieldName = "SATTEKHARFIYAT3"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.ReadOnly = True
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Fiyat 4"
        Me.GridColumn16.ColumnEdit = Me.sec3
        Me.GridColumn16.FieldName = "SATTEKHARFIYAT4"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.ReadOnly = True
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Fiyat 5"
        Me.GridColumn17.ColumnEdit = Me.sec3
        Me.GridColumn17.FieldName = "SATTEKHARFIYAT5"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.ReadOnly = True
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Fiyat 6"
        Me.GridColumn18.ColumnEdit = Me.sec3
        Me.GridColumn18.FieldName = "SATTEKHARFIYAT6"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.ReadOnly = True
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Fiyat 7"
        Me.GridColumn19.ColumnEdit = Me.sec3
        Me.GridColumn19.FieldName = "SATTEKHARFIYAT7"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.ReadOnly = True
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Fiyat 8"
        Me.GridColumn20.ColumnEdit = Me.sec3
        Me.GridColumn20.FieldName = "SATTEKHARFIYAT8"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.ReadOnly = True
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Fiyat 9"
        Me.GridColumn21.ColumnEdit = Me.sec3
        Me.GridColumn21.FieldName = "SATTEKHARFIYAT9"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.ReadOnly = True
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Fiyat 10"
        Me.GridColumn22.ColumnEdit = Me.sec3
        Me.GridColumn22.FieldName = "SATTEKHARFIYAT10"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.ReadOnly = True
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Tutar"
        Me.GridColumn9.DisplayFormat.FormatString = "n2"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.FieldName = "SATTEKHARTUTAR"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.ReadOnly = True
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 13
        Me.GridColumn9.Width = 92
        '
        'GridColumn23
        '
        Me.GridColumn23.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.GridColumn23.AppearanceCell.ForeColor = System.Drawing.Color.White
        Me.GridColumn23.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn23.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn23.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.GridColumn23.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn23.Caption = "Fiyat Tipi"
        Me.GridColumn23.FieldName = "SATTEKHARFIYTIP"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 11
        Me.GridColumn23.Width = 117
        '
        'GridColumn24
        '
        Me.GridColumn24.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.GridColumn24.AppearanceCell.ForeColor = System.Drawing.Color.White
        Me.GridColumn24.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn24.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn24.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.GridColumn24.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn24.Caption = "Sipariş Miktarı"
        Me.GridColumn24.ColumnEdit = Me.sec3
        Me.GridColumn24.DisplayFormat.FormatString = "n3"
        Me.GridColumn24.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn24.FieldName = "SATTEKHARSIPMIKTAR"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 12
        Me.GridColumn24.Width = 124
        '
        'GridColumn27
        '
        Me.GridColumn27.FieldName = "KIYAS"
        Me.GridColumn27.Name = "GridColumn27"
        '
        'GridColumn28
        '
        Me.GridColumn28.FieldName = "SATAKTNEDEN"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.ShowInCustomizationForm = False
        '
        'colSATTEKFISOZKOD1
        '
        Me.colSATTEKFISOZKOD1.Caption = "Özel Kod 1"
        Me.colSATTEKFISOZKOD1.FieldName = "SATTEKFISOZKOD1"
        Me.colSATTEKFISOZKOD1.Name = "colSATTEKFISOZKOD1"
        Me.colSATTEKFISOZKOD1.OptionsColumn.ReadOnly = True
        '
        'colSATTEKFISOZKOD2
        '
        Me.colSATTEKFISOZKOD2.Caption = "Özel Kod 2"
        Me.colSATTEKFISOZKOD2.FieldName = "SATTEKFISOZKOD2"
        Me.colSATTEKFISOZKOD2.Name = "colSATTEKFISOZKOD2"
        Me.colSATTEKFISOZKOD2.OptionsColumn.ReadOnly = True
        '
        'colSATTEKFISOZKOD3
        '
        Me.colSATTEKFISOZKOD3.Caption = "Özel Kod 3"
        Me.colSATTEKFISOZKOD3.FieldName = "SATTEKFISOZKOD3"
        Me.colSATTEKFISOZKOD3.Name = "colSATTEKFISOZKOD3"
        Me.colSATTEKFISOZKOD3.OptionsColumn.ReadOnly = True
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Tedarikçi Tipi"
        Me.GridColumn5.FieldName = "SATTEKFISKODTIP"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        '
        'secFiyTip
        '
        Me.secFiyTip.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.secFiyTip.AutoHeight = False
        Me.secFiyTip.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secFiyTip.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "Name1", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Fiyat Tipi")})
        Me.secFiyTip.Name = "secFiyTip"
        Me.secFiyTip.NullText = "Fiyat Tipi Seçiniz ..."
        '
        'DockPanel5
        '
        Me.DockPanel5.Controls.Add(Me.DockPanel5_Container)
        Me.DockPanel5.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.DockPanel5.ID = New System.Guid("9e9778b3-6229-4e79-aab5-e22610038212")
        Me.DockPanel5.ImageOptions.Image = CType(resources.GetObject("DockPanel5.ImageOptions.Image"), System.Drawing.Image)
        Me.DockPanel5.Location = New System.Drawing.Point(3, 31)
        Me.DockPanel5.Name = "DockPanel5"
        Me.DockPanel5.OriginalSize = New System.Drawing.Size(2126, 560)
        Me.DockPanel5.Size = New System.Drawing.Size(1646, 510)
        Me.DockPanel5.Text = "Karşılaştırma Tablosu"
        '
        'DockPanel5_Container
        '
        Me.DockPanel5_Container.Controls.Add(Me.GridControl4)
        Me.DockPanel5_Container.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel5_Container.Name = "DockPanel5_Container"
        Me.DockPanel5_Container.Size = New System.Drawing.Size(1646, 510)
        Me.DockPanel5_Container.TabIndex = 0
        '
        'GridControl4
        '
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Location = New System.Drawing.Point(0, 0)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.MenuManager = Me.RibbonControl1
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(1646, 510)
        Me.GridControl4.TabIndex = 0
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView4.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43})
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.LevelIndent = 0
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.AllowPartialGroups = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView4.OptionsBehavior.Editable = False
        Me.GridView4.OptionsView.ColumnAutoWidth = False
        Me.GridView4.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView4.OptionsView.ShowAutoFilterRow = True
        Me.GridView4.OptionsView.ShowGroupedColumns = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.OptionsView.ShowIndicator = False
        Me.GridView4.PreviewIndent = 0
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Ünvan"
        Me.GridColumn32.FieldName = "CARUNVAN"
        Me.GridColumn32.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 0
        Me.GridColumn32.Width = 193
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Fiyat Tipi"
        Me.GridColumn33.FieldName = "FIYTIP"
        Me.GridColumn33.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 1
        Me.GridColumn33.Width = 91
        '
        'GridColumn34
        '
        Me.GridColumn34.DisplayFormat.FormatString = "n3"
        Me.GridColumn34.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn34.FieldName = "SATTEKHARFIYAT"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 2
        Me.GridColumn34.Width = 110
        '
        'GridColumn35
        '
        Me.GridColumn35.DisplayFormat.FormatString = "n3"
        Me.GridColumn35.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn35.FieldName = "SATTEKHARFIYAT2"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 3
        Me.GridColumn35.Width = 122
        '
        'GridColumn36
        '
        Me.GridColumn36.DisplayFormat.FormatString = "n3"
        Me.GridColumn36.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn36.FieldName = "SATTEKHARFIYAT3"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 4
        Me.GridColumn36.Width = 132
        '
        'GridColumn37
        '
        Me.GridColumn37.DisplayFormat.FormatString = "n3"
        Me.GridColumn37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn37.FieldName = "SATTEKHARFIYAT4"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 5
        Me.GridColumn37.Width = 137
        '
        'GridColumn38
        '
        Me.GridColumn38.DisplayFormat.FormatString = "n3"
        Me.GridColumn38.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn38.FieldName = "SATTEKHARFIYAT5"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 6
        Me.GridColumn38.Width = 165
        '
        'GridColumn39
        '
        Me.GridColumn39.DisplayFormat.FormatString = "n3"
        Me.GridColumn39.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn39.FieldName = "SATTEKHARFIYAT6"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 7
        Me.GridColumn39.Width = 168
        '
        'GridColumn40
        '
        Me.GridColumn40.DisplayFormat.FormatString = "n3"
        Me.GridColumn40.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn40.FieldName = "SATTEKHARFIYAT7"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 8
        Me.GridColumn40.Width = 119
        '
        'GridColumn41
        '
        Me.GridColumn41.DisplayFormat.FormatString = "n3"
        Me.GridColumn41.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn41.FieldName = "SATTEKHARFIYAT8"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 9
        Me.GridColumn41.Width = 134
        '
        'GridColumn42
        '
        Me.GridColumn42.DisplayFormat.FormatString = "n3"
        Me.GridColumn42.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn42.FieldName = "SATTEKHARFIYAT9"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 10
        Me.GridColumn42.Width = 116
        '
        'GridColumn43
        '
        Me.GridColumn43.DisplayFormat.FormatString = "n3"
        Me.GridColumn43.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn43.FieldName = "SATTEKHARFIYAT10"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 11
        Me.GridColumn43.Width = 116
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me.PanelControl1
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "Miktar 2"
        Me.GridColumn53.DisplayFormat.FormatString = "n3"
        Me.GridColumn53.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn53.FieldName = "TALMIKTAR2"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.Visible = True
        Me.GridColumn53.VisibleIndex = 11
        '
        'GridColumn54
        '
        Me.GridColumn54.Caption = "Birim 2"
        Me.GridColumn54.FieldName = "TALSTKBRM2"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.Visible = True
        Me.GridColumn54.VisibleIndex = 10
        '
        'FrmSatTeklifOny
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1938, 1099)
        Me.Controls.Add(Me.panelContainer3)
        Me.Controls.Add(Me.panelContainer2)
        Me.Controls.Add(Me.panelContainer1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Image = CType(resources.GetObject("FrmSatTeklifOny.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "FrmSatTeklifOny"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Satınalma Teklif Onay/Red"
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secIslem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelContainer1.ResumeLayout(False)
        Me.DockPanel3.ResumeLayout(False)
        Me.DockPanel3_Container.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.txtTalepNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCins.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTalepMiktar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSipMiktar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKalMiktar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTeslimTar.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTeslimTar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIptalNeden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKodTipi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTalepKalDurum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel4.ResumeLayout(False)
        Me.DockPanel4_Container.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secDepo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelContainer2.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secIptal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secKodTip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secTalepKalan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secDurum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secMarka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secKalite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel6.ResumeLayout(False)
        Me.DockPanel6_Container.ResumeLayout(False)
        Me.panelContainer3.ResumeLayout(False)
        Me.DockPanel2.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sec3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secFiyTip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel5.ResumeLayout(False)
        Me.DockPanel5_Container.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
