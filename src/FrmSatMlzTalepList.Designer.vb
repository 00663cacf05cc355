Partial Class FrmSatMlzTalepList
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSatMlzTalepList))
        Dim CustomHeaderButtonImageOptions1 As DevExpress.XtraBars.Docking.CustomHeaderButtonImageOptions = New DevExpress.XtraBars.Docking.CustomHeaderButtonImageOptions()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.colFark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALTALEPTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.SatTalepGridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTALNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.colTALSATONTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALTALEPEDEN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALBIRIMAMIRI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALKODTIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALSTKKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALSTKCINS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALSTKBRM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALMIKTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALDEPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALCARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALCARUNVAN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALACIKLAMA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALMLZMARKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secMarka = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colTALMLZKALITE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secKalite = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colTALMLZMEKANIK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALMLZMATERYAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALMLZOZKUTLE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALMLZSEKLI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALEBT0 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALEBT1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALEBT2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALEBT3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALTOPBRMAGR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALTOPAGR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSONDURUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secDurum = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secsayi2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secKaynak = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOZKOD1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOZKOD2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOZKOD3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOZKOD4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOZKOD5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALONCARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALONCARUNVAN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALACIKLAMA1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALACIKLAMA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALACIKLAMA3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALOZKOD1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALTAKIPNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOLUSTURAN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secKodTip = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDuzenle = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.SatTalepDockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.panelContainer2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel5 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel5_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridViewSiparisList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secFisTip = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.ObredexSatinalmaAktiviteList1 = New ObredexComponents.obredexSatinalmaAktiviteList()
        Me.DockPanel4 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridViewTeklifList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISOZKOD1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISOZKOD2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISOZKOD3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.UserDocument1 = New ObredexComponents.userDocument()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.txtDurum = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.SatTalepSplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarHeaderItem1 = New DevExpress.XtraBars.BarHeaderItem()
        Me.BarHeaderItem2 = New DevExpress.XtraBars.BarHeaderItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarHeaderItem3 = New DevExpress.XtraBars.BarHeaderItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarHeaderItem4 = New DevExpress.XtraBars.BarHeaderItem()
        Me.btnMusteriInfo = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTalepOnay = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTeklifOlustur = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTeklifOnay = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTeklifGonder = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSiparis = New DevExpress.XtraBars.BarButtonItem()
        Me.BarDockingMenuItem1 = New DevExpress.XtraBars.BarDockingMenuItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSiparisGoruntule = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTalDurumGuncelle = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTeslimAlındıGuncelle = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKalTalepOlustur = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatTalepGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secMarka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secKalite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secDurum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secsayi2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secKaynak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secKodTip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatTalepDockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelContainer1.SuspendLayout()
        Me.panelContainer2.SuspendLayout()
        Me.DockPanel5.SuspendLayout()
        Me.DockPanel5_Container.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewSiparisList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secFisTip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        Me.DockPanel4.SuspendLayout()
        Me.DockPanel4_Container.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewTeklifList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel2.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        Me.DockPanel3.SuspendLayout()
        Me.DockPanel3_Container.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.SatTalepSplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatTalepSplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SatTalepSplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SatTalepSplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SatTalepSplitContainerControl1.Panel2.SuspendLayout()
        Me.SatTalepSplitContainerControl1.SuspendLayout()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colFark
        '
        Me.colFark.Caption = "Kalan Talep Günü"
        Me.colFark.FieldName = "FARK"
        Me.colFark.Name = "colFark"
        Me.colFark.Visible = True
        Me.colFark.VisibleIndex = 21
        '
        'colTALTALEPTAR
        '
        Me.colTALTALEPTAR.Caption = "Talep Edilen Tarih"
        Me.colTALTALEPTAR.FieldName = "TALTALEPTAR"
        Me.colTALTALEPTAR.Name = "colTALTALEPTAR"
        Me.colTALTALEPTAR.Visible = True
        Me.colTALTALEPTAR.VisibleIndex = 5
        '
        'GridControl1
        '
        Me.GridControl1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.SatTalepGridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.secDurum, Me.secMarka, Me.secKalite, Me.secKodTip, Me.RepositoryItemDateEdit1, Me.secsayi2, Me.secKaynak, Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(1107, 713)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.SatTalepGridView1})
        '
        'SatTalepGridView1
        '
        Me.SatTalepGridView1.Appearance.HeaderPanel.ForeColor = DevExpress.LookAndFeel.DXSkinColors.FillColors.Danger
        Me.SatTalepGridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.SatTalepGridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.SatTalepGridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.SatTalepGridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SatTalepGridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTALNO, Me.colTALTAR, Me.colTALTALEPTAR, Me.colTALSATONTAR, Me.colTALTALEPEDEN, Me.colTALBIRIMAMIRI, Me.colTALKODTIP, Me.colTALSTKKOD, Me.colTALSTKCINS, Me.colTALSTKBRM, Me.GridColumn24, Me.colTALMIKTAR, Me.colTALDEPO, Me.colTALCARKOD, Me.colTALCARUNVAN, Me.colTALACIKLAMA, Me.colTALMLZMARKA, Me.colTALMLZKALITE, Me.colTALMLZMEKANIK, Me.colTALMLZMATERYAL, Me.colTALMLZOZKUTLE, Me.colTALMLZSEKLI, Me.colTALEBT0, Me.colTALEBT1, Me.colTALEBT2, Me.colTALEBT3, Me.colTALTOPBRMAGR, Me.colTALTOPAGR, Me.colSONDURUM, Me.GridColumn5, Me.GridColumn6, Me.colFark, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.colOZKOD1, Me.colOZKOD2, Me.colOZKOD3, Me.colOZKOD4, Me.colOZKOD5, Me.GridColumn25, Me.GridColumn26, Me.colTALONCARKOD, Me.colTALONCARUNVAN, Me.colTALACIKLAMA1, Me.colTALACIKLAMA2, Me.colTALACIKLAMA3, Me.colTALOZKOD1, Me.colTALTAKIPNO, Me.GridColumn13, Me.colOLUSTURAN, Me.GridColumn14})
        Me.SatTalepGridView1.CustomizationFormBounds = New System.Drawing.Rectangle(1282, 381, 252, 516)
        Me.SatTalepGridView1.GridControl = Me.GridControl1
        Me.SatTalepGridView1.LevelIndent = 0
        Me.SatTalepGridView1.Name = "SatTalepGridView1"
        Me.SatTalepGridView1.OptionsBehavior.ReadOnly = True
        Me.SatTalepGridView1.OptionsBehavior.SummariesIgnoreNullValues = True
        Me.SatTalepGridView1.OptionsCustomization.UseAdvancedCustomizationForm = DevExpress.Utils.DefaultBoolean.[True]
        Me.SatTalepGridView1.OptionsLayout.StoreAppearance = True
        Me.SatTalepGridView1.OptionsLayout.StoreFormatRules = True
        Me.SatTalepGridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.SatTalepGridView1.OptionsSelection.CheckBoxSelectorColumnWidth = 40
        Me.SatTalepGridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SatTalepGridView1.OptionsSelection.MultiSelect = True
        Me.SatTalepGridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.SatTalepGridView1.OptionsView.ColumnAutoWidth = False
        Me.SatTalepGridView1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.SatTalepGridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.SatTalepGridView1.OptionsView.RowAutoHeight = True
        Me.SatTalepGridView1.OptionsView.ShowAutoFilterRow = True
        Me.SatTalepGridView1.OptionsView.ShowFooter = True
        Me.SatTalepGridView1.OptionsView.ShowGroupPanel = False
        Me.SatTalepGridView1.OptionsView.ShowIndicator = False
        Me.SatTalepGridView1.PreviewIndent = 0
        '
        'colTALNO
        '
        Me.colTALNO.Caption = "Talep No"
        Me.colTALNO.FieldName = "TALNO"
        Me.colTALNO.Name = "colTALNO"
        Me.colTALNO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "TALNO", "{0}")})
        Me.colTALNO.Visible = True
        Me.colTALNO.VisibleIndex = 2
        '
        'colTALTAR
        '
        Me.colTALTAR.Caption = "Talep Tarihi"
        Me.colTALTAR.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.colTALTAR.DisplayFormat.FormatString = "g"
        Me.colTALTAR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colTALTAR.FieldName = "TALTAR"
        Me.colTALTAR.Name = "colTALTAR"
        Me.colTALTAR.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Min, "TALTAR", "{0:g}")})
        Me.colTALTAR.Visible = True
        Me.colTALTAR.VisibleIndex = 4
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.DisplayFormat.FormatString = "g"
        Me.RepositoryItemDateEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemDateEdit1.EditFormat.FormatString = "g"
        Me.RepositoryItemDateEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemDateEdit1.MaskSettings.Set("mask", "g")
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        '
        'colTALSATONTAR
        '
        Me.colTALSATONTAR.Caption = "Öngörülen Sipariş Tarihi"
        Me.colTALSATONTAR.DisplayFormat.FormatString = "d"
        Me.colTALSATONTAR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colTALSATONTAR.FieldName = "TALSATONTAR"
        Me.colTALSATONTAR.GroupFormat.FormatString = "d"
        Me.colTALSATONTAR.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colTALSATONTAR.Name = "colTALSATONTAR"
        Me.colTALSATONTAR.Visible = True
        Me.colTALSATONTAR.VisibleIndex = 3
        '
        'colTALTALEPEDEN
        '
        Me.colTALTALEPEDEN.Caption = "Talep Eden"
        Me.colTALTALEPEDEN.FieldName = "TALTALEPEDEN"
        Me.colTALTALEPEDEN.Name = "colTALTALEPEDEN"
        Me.colTALTALEPEDEN.Visible = True
        Me.colTALTALEPEDEN.VisibleIndex = 6
        '
        'colTALBIRIMAMIRI
        '
        Me.colTALBIRIMAMIRI.Caption = "Birim Amiri"
        Me.colTALBIRIMAMIRI.FieldName = "TALBIRIMAMIRI"
        Me.colTALBIRIMAMIRI.Name = "colTALBIRIMAMIRI"
        Me.colTALBIRIMAMIRI.Visible = True
        Me.colTALBIRIMAMIRI.VisibleIndex = 7
        '
        'colTALKODTIP
        '
        Me.colTALKODTIP.Caption = "Kod Tipi"
        Me.colTALKODTIP.FieldName = "TALKODTIP"
        Me.colTALKODTIP.Name = "colTALKODTIP"
        Me.colTALKODTIP.Visible = True
        Me.colTALKODTIP.VisibleIndex = 8
        '
        'colTALSTKKOD
        '
        Me.colTALSTKKOD.Caption = "Ürün Kodu"
        Me.colTALSTKKOD.FieldName = "TALSTKKOD"
        Me.colTALSTKKOD.Name = "colTALSTKKOD"
        Me.colTALSTKKOD.Visible = True
        Me.colTALSTKKOD.VisibleIndex = 9
        '
        'colTALSTKCINS
        '
        Me.colTALSTKCINS.Caption = "Ürün Cinsi"
        Me.colTALSTKCINS.FieldName = "TALSTKCINS"
        Me.colTALSTKCINS.Name = "colTALSTKCINS"
        Me.colTALSTKCINS.Visible = True
        Me.colTALSTKCINS.VisibleIndex = 10
        '
        'colTALSTKBRM
        '
        Me.colTALSTKBRM.Caption = "Birim"
        Me.colTALSTKBRM.FieldName = "TALSTKBRM"
        Me.colTALSTKBRM.Name = "colTALSTKBRM"
        Me.colTALSTKBRM.Visible = True
        Me.colTALSTKBRM.VisibleIndex = 13
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Ön Görülen Fiyat"
        Me.GridColumn24.DisplayFormat.FormatString = "n2"
        Me.GridColumn24.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn24.FieldName = "TALFIYAT"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TALFIYAT", "{0:0.##}")})
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 36
        '
        'colTALMIKTAR
        '
        Me.colTALMIKTAR.Caption = "Talep Edilen Miktar"
        Me.colTALMIKTAR.DisplayFormat.FormatString = "n3"
        Me.colTALMIKTAR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTALMIKTAR.FieldName = "TALMIKTAR"
        Me.colTALMIKTAR.Name = "colTALMIKTAR"
        Me.colTALMIKTAR.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TALMIKTAR", "{0:n3}")})
        Me.colTALMIKTAR.Visible = True
        Me.colTALMIKTAR.VisibleIndex = 11
        '
        'colTALDEPO
        '
        Me.colTALDEPO.Caption = "Depo Kodu"
        Me.colTALDEPO.FieldName = "TALDEPO"
        Me.colTALDEPO.Name = "colTALDEPO"
        Me.colTALDEPO.Visible = True
        Me.colTALDEPO.VisibleIndex = 15
        '
        'colTALCARKOD
        '
        Me.colTALCARKOD.Caption = "Müşteri Kodu"
        Me.colTALCARKOD.FieldName = "TALCARKOD"
        Me.colTALCARKOD.Name = "colTALCARKOD"
        Me.colTALCARKOD.Visible = True
        Me.colTALCARKOD.VisibleIndex = 16
        '
        'colTALCARUNVAN
        '
        Me.colTALCARUNVAN.Caption = "Müşteri Ünvanı"
        Me.colTALCARUNVAN.FieldName = "TALCARUNVAN"
        Me.colTALCARUNVAN.Name = "colTALCARUNVAN"
        Me.colTALCARUNVAN.Visible = True
        Me.colTALCARUNVAN.VisibleIndex = 17
        Me.colTALCARUNVAN.Width = 245
        '
        'colTALACIKLAMA
        '
        Me.colTALACIKLAMA.Caption = "Açıklama / Kullanım Alanı"
        Me.colTALACIKLAMA.FieldName = "TALACIKLAMA"
        Me.colTALACIKLAMA.Name = "colTALACIKLAMA"
        Me.colTALACIKLAMA.Visible = True
        Me.colTALACIKLAMA.VisibleIndex = 18
        '
        'colTALMLZMARKA
        '
        Me.colTALMLZMARKA.Caption = "Marka"
        Me.colTALMLZMARKA.ColumnEdit = Me.secMarka
        Me.colTALMLZMARKA.FieldName = "TALMLZMARKA"
        Me.colTALMLZMARKA.Name = "colTALMLZMARKA"
        Me.colTALMLZMARKA.OptionsColumn.ShowInCustomizationForm = False
        '
        'secMarka
        '
        Me.secMarka.AutoHeight = False
        Me.secMarka.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secMarka.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ID", "Name3", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("NAME", "MARKA")})
        Me.secMarka.Name = "secMarka"
        '
        'colTALMLZKALITE
        '
        Me.colTALMLZKALITE.Caption = "Kalite"
        Me.colTALMLZKALITE.ColumnEdit = Me.secKalite
        Me.colTALMLZKALITE.FieldName = "TALMLZKALITE"
        Me.colTALMLZKALITE.Name = "colTALMLZKALITE"
        Me.colTALMLZKALITE.OptionsColumn.ShowInCustomizationForm = False
        '
        'secKalite
        '
        Me.secKalite.AutoHeight = False
        Me.secKalite.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secKalite.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ID", "Name5", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("NAME", "KALİTE")})
        Me.secKalite.Name = "secKalite"
        '
        'colTALMLZMEKANIK
        '
        Me.colTALMLZMEKANIK.Caption = "Mekanik Özellik"
        Me.colTALMLZMEKANIK.FieldName = "TALMLZMEKANIK"
        Me.colTALMLZMEKANIK.Name = "colTALMLZMEKANIK"
        Me.colTALMLZMEKANIK.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTALMLZMATERYAL
        '
        Me.colTALMLZMATERYAL.Caption = "Materyal"
        Me.colTALMLZMATERYAL.FieldName = "TALMLZMATERYAL"
        Me.colTALMLZMATERYAL.Name = "colTALMLZMATERYAL"
        Me.colTALMLZMATERYAL.OptionsColumn.ShowInCustomizationForm = False
        Me.colTALMLZMATERYAL.Visible = True
        Me.colTALMLZMATERYAL.VisibleIndex = 37
        '
        'colTALMLZOZKUTLE
        '
        Me.colTALMLZOZKUTLE.Caption = "Öz Kütle"
        Me.colTALMLZOZKUTLE.DisplayFormat.FormatString = "n2"
        Me.colTALMLZOZKUTLE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTALMLZOZKUTLE.FieldName = "TALMLZOZKUTLE"
        Me.colTALMLZOZKUTLE.Name = "colTALMLZOZKUTLE"
        Me.colTALMLZOZKUTLE.OptionsColumn.ShowInCustomizationForm = False
        Me.colTALMLZOZKUTLE.Visible = True
        Me.colTALMLZOZKUTLE.VisibleIndex = 38
        '
        'colTALMLZSEKLI
        '
        Me.colTALMLZSEKLI.Caption = "Malzeme Şekli"
        Me.colTALMLZSEKLI.FieldName = "TALMLZSEKLI"
        Me.colTALMLZSEKLI.Name = "colTALMLZSEKLI"
        Me.colTALMLZSEKLI.OptionsColumn.ShowInCustomizationForm = False
        Me.colTALMLZSEKLI.Visible = True
        Me.colTALMLZSEKLI.VisibleIndex = 39
        '
        'colTALEBT0
        '
        Me.colTALEBT0.Caption = "Ebat 1"
        Me.colTALEBT0.DisplayFormat.FormatString = "n2"
        Me.colTALEBT0.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTALEBT0.FieldName = "TALEBT0"
        Me.colTALEBT0.Name = "colTALEBT0"
        Me.colTALEBT0.OptionsColumn.ShowInCustomizationForm = False
        Me.colTALEBT0.Visible = True
        Me.colTALEBT0.VisibleIndex = 40
        '
        'colTALEBT1
        '
        Me.colTALEBT1.Caption = "Ebat 2"
        Me.colTALEBT1.DisplayFormat.FormatString = "n2"
        Me.colTALEBT1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTALEBT1.FieldName = "TALEBT1"
        Me.colTALEBT1.Name = "colTALEBT1"
        Me.colTALEBT1.OptionsColumn.ShowInCustomizationForm = False
        Me.colTALEBT1.Visible = True
        Me.colTALEBT1.VisibleIndex = 41
        '
        'colTALEBT2
        '
        Me.colTALEBT2.Caption = "Ebat 3"
        Me.colTALEBT2.DisplayFormat.FormatString = "n2"
        Me.colTALEBT2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTALEBT2.FieldName = "TALEBT2"
        Me.colTALEBT2.Name = "colTALEBT2"
        Me.colTALEBT2.OptionsColumn.ShowInCustomizationForm = False
        Me.colTALEBT2.Visible = True
        Me.colTALEBT2.VisibleIndex = 42
        '
        'colTALEBT3
        '
        Me.colTALEBT3.Caption = "Ebat 4"
        Me.colTALEBT3.DisplayFormat.FormatString = "n2"
        Me.colTALEBT3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTALEBT3.FieldName = "TALEBT3"
        Me.colTALEBT3.Name = "colTALEBT3"
        Me.colTALEBT3.OptionsColumn.ShowInCustomizationForm = False
        Me.colTALEBT3.Visible = True
        Me.colTALEBT3.VisibleIndex = 43
        '
        'colTALTOPBRMAGR
        '
        Me.colTALTOPBRMAGR.Caption = "Birim Ağırlığı"
        Me.colTALTOPBRMAGR.DisplayFormat.FormatString = "n2"
        Me.colTALTOPBRMAGR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTALTOPBRMAGR.FieldName = "TALTOPBRMAGR"
        Me.colTALTOPBRMAGR.Name = "colTALTOPBRMAGR"
        Me.colTALTOPBRMAGR.OptionsColumn.ShowInCustomizationForm = False
        Me.colTALTOPBRMAGR.Visible = True
        Me.colTALTOPBRMAGR.VisibleIndex = 44
        '
        'colTALTOPAGR
        '
        Me.colTALTOPAGR.Caption = "Toplam Ağırlık"
        Me.colTALTOPAGR.DisplayFormat.FormatString = "n2"
        Me.colTALTOPAGR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTALTOPAGR.FieldName = "TALTOPAGR"
        Me.colTALTOPAGR.Name = "colTALTOPAGR"
        Me.colTALTOPAGR.OptionsColumn.ShowInCustomizationForm = False
        Me.colTALTOPAGR.Visible = True
        Me.colTALTOPAGR.VisibleIndex = 45
        '
        'colSONDURUM
        '
        Me.colSONDURUM.Caption = "Durum"
        Me.colSONDURUM.ColumnEdit = Me.secDurum
        Me.colSONDURUM.FieldName = "SONDURUM"
        Me.colSONDURUM.Name = "colSONDURUM"
        Me.colSONDURUM.OptionsColumn.AllowEdit = False
        Me.colSONDURUM.Visible = True
        Me.colSONDURUM.VisibleIndex = 1
        '
        'secDurum
        '
        Me.secDurum.AutoHeight = False
        Me.secDurum.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secDurum.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ID", "Name3", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("NAME", "Durumlar")})
        Me.secDurum.Name = "secDurum"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Toplam Sipariş Miktarı"
        Me.GridColumn5.DisplayFormat.FormatString = "n2"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "SIPMIKTAR"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 19
        Me.GridColumn5.Width = 63
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Teslim Alınan Miktar"
        Me.GridColumn6.ColumnEdit = Me.secsayi2
        Me.GridColumn6.DisplayFormat.FormatString = "n2"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "SIPTESMIKTAR"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 20
        Me.GridColumn6.Width = 56
        '
        'secsayi2
        '
        Me.secsayi2.AutoHeight = False
        Me.secsayi2.DisplayFormat.FormatString = "n2"
        Me.secsayi2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.secsayi2.EditFormat.FormatString = "n2"
        Me.secsayi2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.secsayi2.Name = "secsayi2"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Talep Edilen Hafta"
        Me.GridColumn7.FieldName = "TALEPHAFTA"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 22
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Talep Edilen Ay"
        Me.GridColumn8.FieldName = "TALEPAY"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 23
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Talep Edilen Yıl"
        Me.GridColumn9.FieldName = "TALEPYIL"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 24
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Kaynak"
        Me.GridColumn10.ColumnEdit = Me.secKaynak
        Me.GridColumn10.FieldName = "TALKAYNAK"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 25
        '
        'secKaynak
        '
        Me.secKaynak.AutoHeight = False
        Me.secKaynak.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secKaynak.Name = "secKaynak"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Kaynak Kayıt No"
        Me.GridColumn11.FieldName = "TALKAYNAKID"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 26
        '
        'colOZKOD1
        '
        Me.colOZKOD1.Caption = "Ürün Özel Kod 1"
        Me.colOZKOD1.FieldName = "OZKOD1"
        Me.colOZKOD1.Name = "colOZKOD1"
        Me.colOZKOD1.Visible = True
        Me.colOZKOD1.VisibleIndex = 27
        '
        'colOZKOD2
        '
        Me.colOZKOD2.Caption = "Ürün Özel Kod 2"
        Me.colOZKOD2.FieldName = "OZKOD2"
        Me.colOZKOD2.Name = "colOZKOD2"
        Me.colOZKOD2.Visible = True
        Me.colOZKOD2.VisibleIndex = 28
        '
        'colOZKOD3
        '
        Me.colOZKOD3.Caption = "Ürün Özel Kod 3"
        Me.colOZKOD3.FieldName = "OZKOD3"
        Me.colOZKOD3.Name = "colOZKOD3"
        Me.colOZKOD3.Visible = True
        Me.colOZKOD3.VisibleIndex = 29
        '
        'colOZKOD4
        '
        Me.colOZKOD4.Caption = "Ürün Özel Kod 4"
        Me.colOZKOD4.FieldName = "OZKOD4"
        Me.colOZKOD4.Name = "colOZKOD4"
        Me.colOZKOD4.Visible = True
        Me.colOZKOD4.VisibleIndex = 30
        '
        'colOZKOD5
        '
        Me.colOZKOD5.Caption = "Ürün Özel Kod 5"
        Me.colOZKOD5.FieldName = "OZKOD5"
        Me.colOZKOD5.Name = "colOZKOD5"
        Me.colOZKOD5.Visible = True
        Me.colOZKOD5.VisibleIndex = 31
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Birim 2"
        Me.GridColumn25.FieldName = "TALSTKBRM"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 14
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Talep Edilen Miktar 2"
        Me.GridColumn26.DisplayFormat.FormatString = "n3"
        Me.GridColumn26.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn26.FieldName = "TALMIKTAR2"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 12
        '
        'colTALONCARKOD
        '
        Me.colTALONCARKOD.Caption = "Ön Görülen Tedarikçi Kodu"
        Me.colTALONCARKOD.FieldName = "TALONCARKOD"
        Me.colTALONCARKOD.Name = "colTALONCARKOD"
        Me.colTALONCARKOD.Visible = True
        Me.colTALONCARKOD.VisibleIndex = 46
        '
        'colTALONCARUNVAN
        '
        Me.colTALONCARUNVAN.Caption = "Ön Görülen Tedarikçi Ünvan"
        Me.colTALONCARUNVAN.FieldName = "TALONCARUNVAN"
        Me.colTALONCARUNVAN.Name = "colTALONCARUNVAN"
        Me.colTALONCARUNVAN.Visible = True
        Me.colTALONCARUNVAN.VisibleIndex = 47
        '
        'colTALACIKLAMA1
        '
        Me.colTALACIKLAMA1.Caption = "Açıklama 1"
        Me.colTALACIKLAMA1.FieldName = "TALACIKLAMA1"
        Me.colTALACIKLAMA1.Name = "colTALACIKLAMA1"
        Me.colTALACIKLAMA1.Visible = True
        Me.colTALACIKLAMA1.VisibleIndex = 32
        '
        'colTALACIKLAMA2
        '
        Me.colTALACIKLAMA2.Caption = "Açıklama 2"
        Me.colTALACIKLAMA2.FieldName = "TALACIKLAMA2"
        Me.colTALACIKLAMA2.Name = "colTALACIKLAMA2"
        Me.colTALACIKLAMA2.Visible = True
        Me.colTALACIKLAMA2.VisibleIndex = 33
        '
        'colTALACIKLAMA3
        '
        Me.colTALACIKLAMA3.Caption = "Açıklama 3"
        Me.colTALACIKLAMA3.FieldName = "TALACIKLAMA3"
        Me.colTALACIKLAMA3.Name = "colTALACIKLAMA3"
        Me.colTALACIKLAMA3.Visible = True
        Me.colTALACIKLAMA3.VisibleIndex = 34
        '
        'colTALOZKOD1
        '
        Me.colTALOZKOD1.Caption = "Özel Kod "
        Me.colTALOZKOD1.FieldName = "TALOZKOD1"
        Me.colTALOZKOD1.Name = "colTALOZKOD1"
        Me.colTALOZKOD1.Visible = True
        Me.colTALOZKOD1.VisibleIndex = 35
        '
        'colTALTAKIPNO
        '
        Me.colTALTAKIPNO.Caption = "Takip No"
        Me.colTALTAKIPNO.FieldName = "TALTAKIPNO"
        Me.colTALTAKIPNO.Name = "colTALTAKIPNO"
        Me.colTALTAKIPNO.Visible = True
        Me.colTALTAKIPNO.VisibleIndex = 48
        Me.colTALTAKIPNO.Width = 50
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Departman"
        Me.GridColumn13.FieldName = "TALDEPARTMAN"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 49
        '
        'colOLUSTURAN
        '
        Me.colOLUSTURAN.Caption = "Ekleyen"
        Me.colOLUSTURAN.FieldName = "OLUSTURAN"
        Me.colOLUSTURAN.Name = "colOLUSTURAN"
        Me.colOLUSTURAN.Visible = True
        Me.colOLUSTURAN.VisibleIndex = 50
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Talep ID"
        Me.GridColumn14.FieldName = "TALID"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 51
        '
        'secKodTip
        '
        Me.secKodTip.AutoHeight = False
        Me.secKodTip.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secKodTip.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ID", "Name9", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("NAME", "Kod Tipi", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[False])})
        Me.secKodTip.Name = "secKodTip"
        Me.secKodTip.NullText = ""
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockManager = Me.SatTalepDockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.btnDuzenle, Me.BarButtonItem5, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarHeaderItem1, Me.BarHeaderItem2, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarHeaderItem3, Me.BarButtonItem12, Me.BarHeaderItem4, Me.btnMusteriInfo, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.btnTalepOnay, Me.btnTeklifOlustur, Me.btnTeklifOnay, Me.btnTeklifGonder, Me.btnSiparis, Me.BarDockingMenuItem1, Me.BarButtonItem13, Me.BarButtonItem20, Me.btnSiparisGoruntule, Me.BarButtonItem21, Me.btnTalDurumGuncelle, Me.btnTeslimAlındıGuncelle, Me.btnKalTalepOlustur})
        Me.BarManager1.MaxItemId = 39
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnDuzenle, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem2, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem5, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem3, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Yeni Malz. Talep"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btnDuzenle
        '
        Me.btnDuzenle.Caption = "&Düzenle"
        Me.btnDuzenle.Id = 3
        Me.btnDuzenle.ImageOptions.Image = CType(resources.GetObject("btnDuzenle.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDuzenle.ImageOptions.LargeImage = CType(resources.GetObject("btnDuzenle.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDuzenle.Name = "btnDuzenle"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "&Yenile"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.ImageOptions.Image = My.Resources.Resources.refreshallpivottable_16x16
        Me.BarButtonItem2.ImageOptions.LargeImage = My.Resources.Resources.refreshallpivottable_32x32
        Me.BarButtonItem2.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Dışa Ver"
        Me.BarButtonItem5.Id = 4
        Me.BarButtonItem5.ImageOptions.Image = CType(resources.GetObject("BarButtonItem5.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem5.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "&Kapat"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1556, 33)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 816)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1556, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 33)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 783)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1556, 33)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 783)
        '
        'SatTalepDockManager1
        '
        Me.SatTalepDockManager1.DockingOptions.ShowCaptionImage = True
        Me.SatTalepDockManager1.DockingOptions.ShowCloseButton = False
        Me.SatTalepDockManager1.DockingOptions.ShowMaximizeButton = False
        Me.SatTalepDockManager1.Form = Me
        Me.SatTalepDockManager1.MenuManager = Me.BarManager1
        Me.SatTalepDockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.panelContainer1, Me.DockPanel3})
        Me.SatTalepDockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl", "DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl", "DevExpress.XtraBars.ToolbarForm.ToolbarFormControl"})
        '
        'panelContainer1
        '
        Me.panelContainer1.Controls.Add(Me.panelContainer2)
        Me.panelContainer1.Controls.Add(Me.DockPanel2)
        Me.panelContainer1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.panelContainer1.ID = New System.Guid("d898b6d1-121f-4137-bfe5-e1019cdbfa43")
        Me.panelContainer1.Location = New System.Drawing.Point(1115, 33)
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.OriginalSize = New System.Drawing.Size(441, 200)
        Me.panelContainer1.Size = New System.Drawing.Size(441, 783)
        Me.panelContainer1.Text = "panelContainer1"
        '
        'panelContainer2
        '
        Me.panelContainer2.ActiveChild = Me.DockPanel5
        Me.panelContainer2.Controls.Add(Me.DockPanel1)
        Me.panelContainer2.Controls.Add(Me.DockPanel4)
        Me.panelContainer2.Controls.Add(Me.DockPanel5)
        ToolTipItem4.Text = "Talep Aktiviteleri Dışa Vermek İçin Tıklayınız ..."
        SuperToolTip1.Items.Add(ToolTipItem4)
        Me.panelContainer2.CustomHeaderButtons.AddRange(New DevExpress.XtraBars.Docking2010.IButton() {New DevExpress.XtraBars.Docking.CustomHeaderButton("", True, CustomHeaderButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, SuperToolTip1, True, False, True, SerializableAppearanceObject2, Nothing, 1)})
        Me.panelContainer2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.panelContainer2.ID = New System.Guid("3b3aa076-2e7d-498c-9d9c-50651da8bc53")
        Me.panelContainer2.Location = New System.Drawing.Point(0, 0)
        Me.panelContainer2.Name = "panelContainer2"
        Me.panelContainer2.OriginalSize = New System.Drawing.Size(441, 397)
        Me.panelContainer2.Size = New System.Drawing.Size(441, 392)
        Me.panelContainer2.Tabbed = True
        Me.panelContainer2.Text = "panelContainer2"
        '
        'DockPanel5
        '
        Me.DockPanel5.Controls.Add(Me.DockPanel5_Container)
        Me.DockPanel5.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.DockPanel5.ID = New System.Guid("8369c726-88d5-4c9c-84c8-549dbb3c6702")
        Me.DockPanel5.ImageOptions.Image = CType(resources.GetObject("DockPanel5.ImageOptions.Image"), System.Drawing.Image)
        Me.DockPanel5.Location = New System.Drawing.Point(4, 31)
        Me.DockPanel5.Name = "DockPanel5"
        Me.DockPanel5.OriginalSize = New System.Drawing.Size(434, 348)
        Me.DockPanel5.Size = New System.Drawing.Size(434, 326)
        Me.DockPanel5.Text = "Siparişler"
        '
        'DockPanel5_Container
        '
        Me.DockPanel5_Container.Controls.Add(Me.GridControl2)
        Me.DockPanel5_Container.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel5_Container.Name = "DockPanel5_Container"
        Me.DockPanel5_Container.Size = New System.Drawing.Size(434, 326)
        Me.DockPanel5_Container.TabIndex = 0
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.GridViewSiparisList
        Me.GridControl2.MenuManager = Me.BarManager1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.secFisTip})
        Me.GridControl2.Size = New System.Drawing.Size(434, 326)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewSiparisList})
        '
        'GridViewSiparisList
        '
        Me.GridViewSiparisList.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewSiparisList.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewSiparisList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn12})
        Me.GridViewSiparisList.GridControl = Me.GridControl2
        Me.GridViewSiparisList.Name = "GridViewSiparisList"
        Me.GridViewSiparisList.OptionsBehavior.Editable = False
        Me.GridViewSiparisList.OptionsView.ColumnAutoWidth = False
        Me.GridViewSiparisList.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridViewSiparisList.OptionsView.ShowGroupPanel = False
        Me.GridViewSiparisList.OptionsView.ShowIndicator = False
        Me.GridViewSiparisList.OptionsView.ShowPreview = True
        Me.GridViewSiparisList.PreviewFieldName = "SIPFISCARUNVAN"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Tarih"
        Me.GridColumn17.FieldName = "SIPHARTAR"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 0
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Miktar"
        Me.GridColumn18.DisplayFormat.FormatString = "N2"
        Me.GridColumn18.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn18.FieldName = "SIPHARMIKTAR"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 2
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Kal. Miktar"
        Me.GridColumn19.DisplayFormat.FormatString = "N2"
        Me.GridColumn19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn19.FieldName = "SIPHARKALMIKTAR"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 3
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Açıklama"
        Me.GridColumn20.FieldName = "SIPHARACIKLAMA"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 5
        Me.GridColumn20.Width = 89
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Teslim Alınan"
        Me.GridColumn21.DisplayFormat.FormatString = "n2"
        Me.GridColumn21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn21.FieldName = "SIPHARTESMIKTAR"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 4
        Me.GridColumn21.Width = 66
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Ted. Kodu"
        Me.GridColumn22.FieldName = "SIPHARCARKOD"
        Me.GridColumn22.Name = "GridColumn22"
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Tedarikçi Ünvanı"
        Me.GridColumn23.FieldName = "SIPFISCARUNVAN"
        Me.GridColumn23.Name = "GridColumn23"
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Son Teslim Tarihi"
        Me.GridColumn29.FieldName = "SIPHARTESSONTAR"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 6
        Me.GridColumn29.Width = 95
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Termin Tarihi"
        Me.GridColumn30.FieldName = "SIPHARTERMINTAR"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 7
        Me.GridColumn30.Width = 80
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Ref. No"
        Me.GridColumn31.FieldName = "SIPFISREFNO"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 8
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Fiş Tipi"
        Me.GridColumn12.ColumnEdit = Me.secFisTip
        Me.GridColumn12.FieldName = "SIPHARTIPI"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 1
        '
        'secFisTip
        '
        Me.secFisTip.AutoHeight = False
        Me.secFisTip.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secFisTip.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SIPFTACIKLAMA", "Açıklama")})
        Me.secFisTip.Name = "secFisTip"
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.DockPanel1.ID = New System.Guid("3dbcefca-e0eb-4de9-97fa-9e78c1fb3b39")
        Me.DockPanel1.ImageOptions.Image = CType(resources.GetObject("DockPanel1.ImageOptions.Image"), System.Drawing.Image)
        Me.DockPanel1.Location = New System.Drawing.Point(4, 31)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(434, 348)
        Me.DockPanel1.Size = New System.Drawing.Size(434, 326)
        Me.DockPanel1.Text = "Aktiviteler"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.ObredexSatinalmaAktiviteList1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(434, 326)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'ObredexSatinalmaAktiviteList1
        '
        Me.ObredexSatinalmaAktiviteList1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ObredexSatinalmaAktiviteList1.Location = New System.Drawing.Point(0, 0)
        Me.ObredexSatinalmaAktiviteList1.Margin = New System.Windows.Forms.Padding(1)
        Me.ObredexSatinalmaAktiviteList1.Name = "ObredexSatinalmaAktiviteList1"
        Me.ObredexSatinalmaAktiviteList1.Size = New System.Drawing.Size(434, 326)
        Me.ObredexSatinalmaAktiviteList1.TabIndex = 0
        '
        'DockPanel4
        '
        Me.DockPanel4.Controls.Add(Me.DockPanel4_Container)
        Me.DockPanel4.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.DockPanel4.ID = New System.Guid("68508e4d-669d-4156-ab09-ab4a07eac91a")
        Me.DockPanel4.ImageOptions.Image = CType(resources.GetObject("DockPanel4.ImageOptions.Image"), System.Drawing.Image)
        Me.DockPanel4.Location = New System.Drawing.Point(4, 31)
        Me.DockPanel4.Name = "DockPanel4"
        Me.DockPanel4.OriginalSize = New System.Drawing.Size(434, 348)
        Me.DockPanel4.Size = New System.Drawing.Size(434, 326)
        Me.DockPanel4.Text = "Teklifler"
        '
        'DockPanel4_Container
        '
        Me.DockPanel4_Container.Controls.Add(Me.GridControl3)
        Me.DockPanel4_Container.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel4_Container.Name = "DockPanel4_Container"
        Me.DockPanel4_Container.Size = New System.Drawing.Size(434, 326)
        Me.DockPanel4_Container.TabIndex = 0
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(0, 0)
        Me.GridControl3.MainView = Me.GridViewTeklifList
        Me.GridControl3.MenuManager = Me.BarManager1
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(434, 326)
        Me.GridControl3.TabIndex = 0
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewTeklifList})
        '
        'GridViewTeklifList
        '
        Me.GridViewTeklifList.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewTeklifList.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewTeklifList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn27, Me.colSATTEKFISOZKOD1, Me.colSATTEKFISOZKOD2, Me.colSATTEKFISOZKOD3})
        Me.GridViewTeklifList.GridControl = Me.GridControl3
        Me.GridViewTeklifList.LevelIndent = 0
        Me.GridViewTeklifList.Name = "GridViewTeklifList"
        Me.GridViewTeklifList.OptionsBehavior.Editable = False
        Me.GridViewTeklifList.OptionsView.ColumnAutoWidth = False
        Me.GridViewTeklifList.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridViewTeklifList.OptionsView.ShowAutoFilterRow = True
        Me.GridViewTeklifList.OptionsView.ShowGroupPanel = False
        Me.GridViewTeklifList.OptionsView.ShowIndicator = False
        Me.GridViewTeklifList.PreviewIndent = 0
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Tarih"
        Me.GridColumn1.FieldName = "SATTEKFISTAR"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Tedarikçi Unvanı"
        Me.GridColumn2.FieldName = "SATTEKFISCARUNVAN"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 166
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Teklif No"
        Me.GridColumn3.FieldName = "SATTEKFISEVRAKNO"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Tedarik Miktarı"
        Me.GridColumn4.DisplayFormat.FormatString = "n2"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "SATTEKHARTEDMIKTAR"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Termin Tarihi"
        Me.GridColumn27.DisplayFormat.FormatString = "d"
        Me.GridColumn27.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn27.FieldName = "SATTEKHARTERMINTAR"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 4
        '
        'colSATTEKFISOZKOD1
        '
        Me.colSATTEKFISOZKOD1.Caption = "Özel Kod 1"
        Me.colSATTEKFISOZKOD1.FieldName = "SATTEKFISOZKOD1"
        Me.colSATTEKFISOZKOD1.Name = "colSATTEKFISOZKOD1"
        Me.colSATTEKFISOZKOD1.Visible = True
        Me.colSATTEKFISOZKOD1.VisibleIndex = 5
        '
        'colSATTEKFISOZKOD2
        '
        Me.colSATTEKFISOZKOD2.Caption = "Özel Kod 2"
        Me.colSATTEKFISOZKOD2.FieldName = "SATTEKFISOZKOD2"
        Me.colSATTEKFISOZKOD2.Name = "colSATTEKFISOZKOD2"
        Me.colSATTEKFISOZKOD2.Visible = True
        Me.colSATTEKFISOZKOD2.VisibleIndex = 6
        '
        'colSATTEKFISOZKOD3
        '
        Me.colSATTEKFISOZKOD3.Caption = "Özel Kod 3"
        Me.colSATTEKFISOZKOD3.FieldName = "SATTEKFISOZKOD3"
        Me.colSATTEKFISOZKOD3.Name = "colSATTEKFISOZKOD3"
        Me.colSATTEKFISOZKOD3.Visible = True
        Me.colSATTEKFISOZKOD3.VisibleIndex = 7
        '
        'DockPanel2
        '
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.DockPanel2.ID = New System.Guid("1a8a4a62-cf62-4aac-a998-2dc651d3b1dd")
        Me.DockPanel2.ImageOptions.Image = CType(resources.GetObject("DockPanel2.ImageOptions.Image"), System.Drawing.Image)
        Me.DockPanel2.Location = New System.Drawing.Point(0, 392)
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.OriginalSize = New System.Drawing.Size(441, 395)
        Me.DockPanel2.Size = New System.Drawing.Size(441, 391)
        Me.DockPanel2.Text = "Doküman"
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.UserDocument1)
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2_Container.Location = New System.Drawing.Point(4, 31)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(434, 357)
        Me.DockPanel2_Container.TabIndex = 0
        '
        'UserDocument1
        '
        Me.UserDocument1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserDocument1.Location = New System.Drawing.Point(0, 0)
        Me.UserDocument1.Name = "UserDocument1"
        Me.UserDocument1.Size = New System.Drawing.Size(434, 357)
        Me.UserDocument1.TabIndex = 0
        '
        'DockPanel3
        '
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel3.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.DockPanel3.ID = New System.Guid("6faecdee-4eb2-4d2e-a1a5-01d3fb9dd80d")
        Me.DockPanel3.ImageOptions.Image = CType(resources.GetObject("DockPanel3.ImageOptions.Image"), System.Drawing.Image)
        Me.DockPanel3.Location = New System.Drawing.Point(0, 33)
        Me.DockPanel3.Name = "DockPanel3"
        Me.DockPanel3.OriginalSize = New System.Drawing.Size(1115, 200)
        Me.DockPanel3.Size = New System.Drawing.Size(1115, 783)
        Me.DockPanel3.Text = "Talepler"
        '
        'DockPanel3_Container
        '
        Me.DockPanel3_Container.Controls.Add(Me.XtraTabControl1)
        Me.DockPanel3_Container.Location = New System.Drawing.Point(3, 31)
        Me.DockPanel3_Container.Name = "DockPanel3_Container"
        Me.DockPanel3_Container.Size = New System.Drawing.Size(1109, 749)
        Me.DockPanel3_Container.TabIndex = 0
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1109, 749)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage1.Controls.Add(Me.GridControl4)
        Me.XtraTabPage1.ImageOptions.Image = CType(resources.GetObject("XtraTabPage1.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1107, 723)
        Me.XtraTabPage1.Text = "Liste"
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.txtDurum)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 713)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1107, 10)
        Me.PanelControl2.TabIndex = 2
        '
        'txtDurum
        '
        Me.txtDurum.AutoEllipsis = True
        Me.txtDurum.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.txtDurum.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDurum.Location = New System.Drawing.Point(0, 0)
        Me.txtDurum.Name = "txtDurum"
        Me.txtDurum.Size = New System.Drawing.Size(902, 74)
        Me.txtDurum.TabIndex = 0
        Me.txtDurum.Visible = False
        '
        'GridControl4
        '
        Me.GridControl4.Location = New System.Drawing.Point(0, 592)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.MenuManager = Me.BarManager1
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(902, 76)
        Me.GridControl4.TabIndex = 1
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        Me.GridControl4.Visible = False
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.SatTalepSplitContainerControl1)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage2.ImageOptions.Image = CType(resources.GetObject("XtraTabPage2.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1107, 723)
        Me.XtraTabPage2.Text = "Özet"
        '
        'SatTalepSplitContainerControl1
        '
        Me.SatTalepSplitContainerControl1.CollapsePanel = DevExpress.XtraEditors.SplitCollapsePanel.Panel2
        Me.SatTalepSplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SatTalepSplitContainerControl1.Location = New System.Drawing.Point(0, 36)
        Me.SatTalepSplitContainerControl1.Name = "SatTalepSplitContainerControl1"
        '
        'SatTalepSplitContainerControl1.Panel1
        '
        Me.SatTalepSplitContainerControl1.Panel1.Controls.Add(Me.PivotGridControl1)
        Me.SatTalepSplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SatTalepSplitContainerControl1.Panel2
        '
        Me.SatTalepSplitContainerControl1.Panel2.Controls.Add(Me.PropertyGrid1)
        Me.SatTalepSplitContainerControl1.Panel2.Text = "Panel2"
        Me.SatTalepSplitContainerControl1.Size = New System.Drawing.Size(1107, 687)
        Me.SatTalepSplitContainerControl1.SplitterPosition = 794
        Me.SatTalepSplitContainerControl1.TabIndex = 3
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControl1.MenuManager = Me.BarManager1
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.OptionsData.DataProcessingEngine = DevExpress.XtraPivotGrid.PivotDataProcessingEngine.Optimized
        Me.PivotGridControl1.Size = New System.Drawing.Size(794, 687)
        Me.PivotGridControl1.TabIndex = 0
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyGrid1.Location = New System.Drawing.Point(0, 0)
        Me.PropertyGrid1.Margin = New System.Windows.Forms.Padding(2)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.PropertySort = System.Windows.Forms.PropertySort.Alphabetical
        Me.PropertyGrid1.SelectedObject = Me.PivotGridControl1
        Me.PropertyGrid1.Size = New System.Drawing.Size(301, 687)
        Me.PropertyGrid1.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton5)
        Me.PanelControl1.Controls.Add(Me.SimpleButton3)
        Me.PanelControl1.Controls.Add(Me.SimpleButton4)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1107, 36)
        Me.PanelControl1.TabIndex = 1
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.BorderColor = System.Drawing.Color.Black
        Me.SimpleButton2.Appearance.Options.UseBorderColor = True
        Me.SimpleButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(117, 4)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(105, 27)
        Me.SimpleButton2.TabIndex = 1
        Me.SimpleButton2.Text = "Ayarları Temizle"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton5.ImageOptions.Image = CType(resources.GetObject("SimpleButton5.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton5.Location = New System.Drawing.Point(1456, 6)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(86, 27)
        Me.SimpleButton5.TabIndex = 0
        Me.SimpleButton5.Text = "Dışa Ver"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.BorderColor = System.Drawing.Color.Black
        Me.SimpleButton3.Appearance.Options.UseBorderColor = True
        Me.SimpleButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton3.ImageOptions.Image = CType(resources.GetObject("SimpleButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton3.Location = New System.Drawing.Point(228, 4)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(105, 27)
        Me.SimpleButton3.TabIndex = 0
        Me.SimpleButton3.Text = "Kolon Seçimi"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.Location = New System.Drawing.Point(1594, 6)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(86, 27)
        Me.SimpleButton4.TabIndex = 0
        Me.SimpleButton4.Text = "Özellikler"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.SimpleButton1.Appearance.Options.UseBorderColor = True
        Me.SimpleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(6, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(105, 27)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Ayarları Kaydet"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Pdf'e Ver"
        Me.BarButtonItem7.Id = 6
        Me.BarButtonItem7.ImageOptions.Image = CType(resources.GetObject("BarButtonItem7.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem7.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Word'e Ver"
        Me.BarButtonItem8.Id = 7
        Me.BarButtonItem8.ImageOptions.Image = CType(resources.GetObject("BarButtonItem8.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem8.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarHeaderItem1
        '
        Me.BarHeaderItem1.Caption = "Dışa Ver"
        Me.BarHeaderItem1.Id = 8
        Me.BarHeaderItem1.Name = "BarHeaderItem1"
        '
        'BarHeaderItem2
        '
        Me.BarHeaderItem2.Caption = "Seçim"
        Me.BarHeaderItem2.Id = 9
        Me.BarHeaderItem2.Name = "BarHeaderItem2"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Tümünü Seç"
        Me.BarButtonItem9.Id = 10
        Me.BarButtonItem9.ImageOptions.Image = CType(resources.GetObject("BarButtonItem9.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem9.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Tümünü Kaldır"
        Me.BarButtonItem10.Id = 11
        Me.BarButtonItem10.ImageOptions.Image = CType(resources.GetObject("BarButtonItem10.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem10.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem10.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Filtreyi Temizle"
        Me.BarButtonItem11.Id = 12
        Me.BarButtonItem11.ImageOptions.Image = CType(resources.GetObject("BarButtonItem11.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem11.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem11.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'BarHeaderItem3
        '
        Me.BarHeaderItem3.Caption = "Grid"
        Me.BarHeaderItem3.Id = 13
        Me.BarHeaderItem3.Name = "BarHeaderItem3"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Sütun Seçimi"
        Me.BarButtonItem12.Id = 14
        Me.BarButtonItem12.ImageOptions.Image = CType(resources.GetObject("BarButtonItem12.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem12.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem12.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarHeaderItem4
        '
        Me.BarHeaderItem4.Caption = "Detay Bilgi"
        Me.BarHeaderItem4.Id = 15
        Me.BarHeaderItem4.Name = "BarHeaderItem4"
        '
        'btnMusteriInfo
        '
        Me.btnMusteriInfo.Caption = "Müşteri Bilgileri"
        Me.btnMusteriInfo.Id = 16
        Me.btnMusteriInfo.Name = "btnMusteriInfo"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "Dokümanları Aç"
        Me.BarButtonItem14.Id = 17
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "Ürün Kartı"
        Me.BarButtonItem15.Id = 18
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "Ürün Durum"
        Me.BarButtonItem16.Id = 19
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "Düzenle"
        Me.BarButtonItem17.Id = 20
        Me.BarButtonItem17.ImageOptions.Image = CType(resources.GetObject("BarButtonItem17.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem17.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem17.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem17.Name = "BarButtonItem17"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "Yenile"
        Me.BarButtonItem18.Id = 21
        Me.BarButtonItem18.ImageOptions.Image = CType(resources.GetObject("BarButtonItem18.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem18.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem18.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem18.Name = "BarButtonItem18"
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "Yeni Satınalma Talebi"
        Me.BarButtonItem19.Id = 22
        Me.BarButtonItem19.ImageOptions.Image = CType(resources.GetObject("BarButtonItem19.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem19.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem19.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem19.Name = "BarButtonItem19"
        '
        'btnTalepOnay
        '
        Me.btnTalepOnay.Caption = "1-Talep Onay / Red"
        Me.btnTalepOnay.Id = 23
        Me.btnTalepOnay.ImageOptions.Image = CType(resources.GetObject("btnTalepOnay.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTalepOnay.ImageOptions.LargeImage = CType(resources.GetObject("btnTalepOnay.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTalepOnay.Name = "btnTalepOnay"
        '
        'btnTeklifOlustur
        '
        Me.btnTeklifOlustur.Caption = "2-Teklif Oluştur"
        Me.btnTeklifOlustur.Id = 24
        Me.btnTeklifOlustur.ImageOptions.Image = CType(resources.GetObject("btnTeklifOlustur.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTeklifOlustur.ImageOptions.LargeImage = CType(resources.GetObject("btnTeklifOlustur.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTeklifOlustur.Name = "btnTeklifOlustur"
        '
        'btnTeklifOnay
        '
        Me.btnTeklifOnay.Caption = "4-Teklif Onay / Red"
        Me.btnTeklifOnay.Id = 25
        Me.btnTeklifOnay.ImageOptions.Image = CType(resources.GetObject("btnTeklifOnay.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTeklifOnay.ImageOptions.LargeImage = CType(resources.GetObject("btnTeklifOnay.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTeklifOnay.Name = "btnTeklifOnay"
        '
        'btnTeklifGonder
        '
        Me.btnTeklifGonder.Caption = "3-Teklif Onaya Gönder"
        Me.btnTeklifGonder.Id = 26
        Me.btnTeklifGonder.ImageOptions.Image = CType(resources.GetObject("btnTeklifGonder.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTeklifGonder.ImageOptions.LargeImage = CType(resources.GetObject("btnTeklifGonder.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTeklifGonder.Name = "btnTeklifGonder"
        '
        'btnSiparis
        '
        Me.btnSiparis.Caption = "5-Sipariş Emri Ver"
        Me.btnSiparis.Id = 27
        Me.btnSiparis.ImageOptions.Image = CType(resources.GetObject("btnSiparis.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSiparis.ImageOptions.LargeImage = CType(resources.GetObject("btnSiparis.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSiparis.Name = "btnSiparis"
        Me.btnSiparis.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarDockingMenuItem1
        '
        Me.BarDockingMenuItem1.Caption = "BarDockingMenuItem1"
        Me.BarDockingMenuItem1.Id = 28
        Me.BarDockingMenuItem1.Name = "BarDockingMenuItem1"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Id = 30
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "Talep İptal"
        Me.BarButtonItem20.Id = 31
        Me.BarButtonItem20.ImageOptions.Image = CType(resources.GetObject("BarButtonItem20.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem20.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem20.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem20.Name = "BarButtonItem20"
        '
        'btnSiparisGoruntule
        '
        Me.btnSiparisGoruntule.Caption = "Siparişi Görüntüle"
        Me.btnSiparisGoruntule.Id = 33
        Me.btnSiparisGoruntule.ImageOptions.Image = CType(resources.GetObject("btnSiparisGoruntule.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSiparisGoruntule.Name = "btnSiparisGoruntule"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        Me.BarButtonItem21.Id = 35
        Me.BarButtonItem21.Name = "BarButtonItem21"
        '
        'btnTalDurumGuncelle
        '
        Me.btnTalDurumGuncelle.Caption = "Teklif Hazırlanacak Durumuna Getir"
        Me.btnTalDurumGuncelle.Id = 36
        Me.btnTalDurumGuncelle.ImageOptions.Image = CType(resources.GetObject("btnTalDurumGuncelle.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTalDurumGuncelle.Name = "btnTalDurumGuncelle"
        '
        'btnTeslimAlındıGuncelle
        '
        Me.btnTeslimAlındıGuncelle.Caption = "Teslim Alındı Durumuna Güncelle"
        Me.btnTeslimAlındıGuncelle.Id = 37
        Me.btnTeslimAlındıGuncelle.ImageOptions.Image = CType(resources.GetObject("btnTeslimAlındıGuncelle.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTeslimAlındıGuncelle.Name = "btnTeslimAlındıGuncelle"
        '
        'btnKalTalepOlustur
        '
        Me.btnKalTalepOlustur.Caption = "Kalan Talep Oluştur"
        Me.btnKalTalepOlustur.Id = 38
        Me.btnKalTalepOlustur.ImageOptions.Image = CType(resources.GetObject("btnKalTalepOlustur.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKalTalepOlustur.Name = "btnKalTalepOlustur"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem19), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem17), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem18), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem20, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTalepOnay, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTeklifOlustur, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTeklifGonder), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTeklifOnay), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTalDurumGuncelle, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTeslimAlındıGuncelle), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKalTalepOlustur), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSiparisGoruntule), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSiparis), New DevExpress.XtraBars.LinkPersistInfo(Me.BarHeaderItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem10), New DevExpress.XtraBars.LinkPersistInfo(Me.BarHeaderItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem11), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem12), New DevExpress.XtraBars.LinkPersistInfo(Me.BarHeaderItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem14), New DevExpress.XtraBars.LinkPersistInfo(Me.btnMusteriInfo, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem15, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem16), New DevExpress.XtraBars.LinkPersistInfo(Me.BarHeaderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'FrmSatMlzTalepList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1556, 816)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.panelContainer1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Image = CType(resources.GetObject("FrmSatMlzTalepList.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "FrmSatMlzTalepList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Satınalma Malzeme Talep Listesi"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatTalepGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secMarka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secKalite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secDurum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secsayi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secKaynak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secKodTip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatTalepDockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelContainer1.ResumeLayout(False)
        Me.panelContainer2.ResumeLayout(False)
        Me.DockPanel5.ResumeLayout(False)
        Me.DockPanel5_Container.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewSiparisList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secFisTip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.DockPanel4.ResumeLayout(False)
        Me.DockPanel4_Container.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewTeklifList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel2.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        Me.DockPanel3.ResumeLayout(False)
        Me.DockPanel3_Container.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.SatTalepSplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SatTalepSplitContainerControl1.Panel1.ResumeLayout(False)
        CType(Me.SatTalepSplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SatTalepSplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SatTalepSplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SatTalepSplitContainerControl1.ResumeLayout(False)
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
