Partial Class userTopluTalep
    Inherits System.Windows.Forms.UserControl

    'NOT: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(userTopluTalep))
        Dim EditorButtonImageOptions15 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions16 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions17 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions18 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim superToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim toolTipSeparatorItem4 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim toolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim EditorButtonImageOptions20 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions21 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions22 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject25 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject26 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject27 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject28 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions23 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject29 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject30 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject31 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject32 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions24 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject33 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject34 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject35 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject36 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions25 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject37 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject38 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject39 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject40 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridViewSatTalepTop = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTALID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.colTALTALEPTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALTALEPEDEN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secKulKod = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colTALBIRIMAMIRI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALKODTIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.kodtip = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colTALSTKKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secStkKod = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colTALSTKCINS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALSTKBRM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secBirim = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colTALMIKTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALFIYAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALDOVTUR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secDovizKodu = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colTALDEPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colTALCARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secCarKod = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colTALCARUNVAN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALACIKLAMA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALMLZMARKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALMLZKALITE = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.colTALSIRKET = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secKaynak = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALONCARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secOnCarKod = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colTALONCARUNVAN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALONCARTIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secCarTip = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colTALACIKLAMA1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALACIKLAMA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALACIKLAMA3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTALOZKOD1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secOzkod = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colTALSATONTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secKotTip = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.secDepo = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.secHane = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.StandaloneBarDockControl3 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnSatirEkle = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSatirSil = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOtomatikGenislik = New DevExpress.XtraBars.BarButtonItem()
        Me.btnYukari = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAsagi = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCopy = New DevExpress.XtraBars.BarButtonItem()
        Me.btnYapistir = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDisardanAl = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDisaVer = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSutunSecimi = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDetayBilgi = New DevExpress.XtraBars.BarSubItem()
        Me.BarHeaderItem1 = New DevExpress.XtraBars.BarHeaderItem()
        Me.btnYeniUrunKarti = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUrunKarti = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUrunDetay = New DevExpress.XtraBars.BarButtonItem()
        Me.BarHeaderItem2 = New DevExpress.XtraBars.BarHeaderItem()
        Me.btnYeniHizmetKarti = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEskiHizmet = New DevExpress.XtraBars.BarButtonItem()
        Me.BarHeaderItem3 = New DevExpress.XtraBars.BarHeaderItem()
        Me.btnYeniTedarikci = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSeciliTedarikci = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lookDepartman = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDepo = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTalepTar = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTalepEden = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtBirimAmiri = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtAciklama = New DevExpress.XtraEditors.ButtonEdit()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.UserStokBakiye1 = New ObredexComponents.userStokBakiye()
        Me.UserDocument1 = New ObredexComponents.userDocument()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnKaydet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKaydetYeni = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewSatTalepTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secKulKod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kodtip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secStkKod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secBirim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secDovizKodu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secCarKod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secKaynak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secOnCarKod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secCarTip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secOzkod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secKotTip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secDepo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secHane, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.lookDepartman.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDepo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTalepTar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTalepTar.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTalepEden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirimAmiri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAciklama.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl2.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl2.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.Panel2.SuspendLayout()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(2025, 0)
        Me.barDockControlRight.Manager = Nothing
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 898)
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.CollapsePanel = DevExpress.XtraEditors.SplitCollapsePanel.Panel2
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl2)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl3)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SplitContainerControl2)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(2025, 898)
        Me.SplitContainerControl1.SplitterPosition = 634
        Me.SplitContainerControl1.TabIndex = 3
        '
        'GroupControl2
        '
        Me.GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.GridControl1)
        Me.GroupControl2.Controls.Add(Me.StandaloneBarDockControl3)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 61)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(2025, 573)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Kalem Listesi"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 50)
        Me.GridControl1.MainView = Me.GridViewSatTalepTop
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.secKotTip, Me.secKulKod, Me.secDovizKodu, Me.secBirim, Me.secStkKod, Me.secCarKod, Me.secDepo, Me.RepositoryItemButtonEdit1, Me.secHane, Me.kodtip, Me.secKaynak, Me.secOnCarKod, Me.secCarTip, Me.RepositoryItemDateEdit1, Me.secOzkod})
        Me.GridControl1.Size = New System.Drawing.Size(2021, 521)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewSatTalepTop})
        '
        'GridViewSatTalepTop
        '
        Me.GridViewSatTalepTop.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewSatTalepTop.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewSatTalepTop.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTALID, Me.colTALNO, Me.colTALTAR, Me.colTALTALEPTAR, Me.colTALTALEPEDEN, Me.colTALBIRIMAMIRI, Me.colTALKODTIP, Me.colTALSTKKOD, Me.colTALSTKCINS, Me.colTALSTKBRM, Me.colTALMIKTAR, Me.GridColumn6, Me.colTALFIYAT, Me.colTALDOVTUR, Me.colTALDEPO, Me.colTALCARKOD, Me.colTALCARUNVAN, Me.colTALACIKLAMA, Me.colTALMLZMARKA, Me.colTALMLZKALITE, Me.colTALMLZMEKANIK, Me.colTALMLZMATERYAL, Me.colTALMLZOZKUTLE, Me.colTALMLZSEKLI, Me.colTALEBT0, Me.colTALEBT1, Me.colTALEBT2, Me.colTALEBT3, Me.colTALTOPBRMAGR, Me.colTALTOPAGR, Me.colTALSIRKET, Me.GridColumn1, Me.GridColumn2, Me.colTALONCARKOD, Me.colTALONCARUNVAN, Me.colTALONCARTIP, Me.colTALACIKLAMA1, Me.colTALACIKLAMA2, Me.colTALACIKLAMA3, Me.colTALOZKOD1, Me.colTALSATONTAR, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn7})
        Me.GridViewSatTalepTop.GridControl = Me.GridControl1
        Me.GridViewSatTalepTop.IndicatorWidth = 40
        Me.GridViewSatTalepTop.LevelIndent = 0
        Me.GridViewSatTalepTop.Name = "GridViewSatTalepTop"
        Me.GridViewSatTalepTop.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridViewSatTalepTop.OptionsSelection.CheckBoxSelectorField = "CHECKED"
        Me.GridViewSatTalepTop.OptionsView.ColumnAutoWidth = False
        Me.GridViewSatTalepTop.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridViewSatTalepTop.OptionsView.ShowFooter = True
        Me.GridViewSatTalepTop.OptionsView.ShowGroupPanel = False
        Me.GridViewSatTalepTop.PreviewIndent = 0
        '
        'colTALID
        '
        Me.colTALID.FieldName = "TALID"
        Me.colTALID.Name = "colTALID"
        Me.colTALID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTALNO
        '
        Me.colTALNO.Caption = "Talep No"
        Me.colTALNO.FieldName = "TALNO"
        Me.colTALNO.Name = "colTALNO"
        Me.colTALNO.OptionsColumn.ReadOnly = True
        '
        'colTALTAR
        '
        Me.colTALTAR.Caption = "Talep Tarihi"
        Me.colTALTAR.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.colTALTAR.DisplayFormat.FormatString = "g"
        Me.colTALTAR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colTALTAR.FieldName = "TALTAR"
        Me.colTALTAR.Name = "colTALTAR"
        Me.colTALTAR.OptionsColumn.ShowInCustomizationForm = False
        Me.colTALTAR.Width = 97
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
        Me.RepositoryItemDateEdit1.MaskSettings.Set("mask", "G")
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        '
        'colTALTALEPTAR
        '
        Me.colTALTALEPTAR.Caption = "Talep Edilen Tarih"
        Me.colTALTALEPTAR.DisplayFormat.FormatString = "d"
        Me.colTALTALEPTAR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colTALTALEPTAR.FieldName = "TALTALEPTAR"
        Me.colTALTALEPTAR.Name = "colTALTALEPTAR"
        Me.colTALTALEPTAR.Tag = "Veri"
        Me.colTALTALEPTAR.Visible = True
        Me.colTALTALEPTAR.VisibleIndex = 1
        '
        'colTALTALEPEDEN
        '
        Me.colTALTALEPEDEN.Caption = "Talep Eden"
        Me.colTALTALEPEDEN.ColumnEdit = Me.secKulKod
        Me.colTALTALEPEDEN.FieldName = "TALTALEPEDEN"
        Me.colTALTALEPEDEN.Name = "colTALTALEPEDEN"
        Me.colTALTALEPEDEN.Visible = True
        Me.colTALTALEPEDEN.VisibleIndex = 2
        '
        'secKulKod
        '
        Me.secKulKod.AutoHeight = False
        Me.secKulKod.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secKulKod.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("KULKOD", "Name3", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("KULADI", "Kullanıcı Seçimi")})
        Me.secKulKod.Name = "secKulKod"
        Me.secKulKod.NullText = ""
        '
        'colTALBIRIMAMIRI
        '
        Me.colTALBIRIMAMIRI.Caption = "Birim Amiri"
        Me.colTALBIRIMAMIRI.ColumnEdit = Me.secKulKod
        Me.colTALBIRIMAMIRI.FieldName = "TALBIRIMAMIRI"
        Me.colTALBIRIMAMIRI.Name = "colTALBIRIMAMIRI"
        Me.colTALBIRIMAMIRI.Visible = True
        Me.colTALBIRIMAMIRI.VisibleIndex = 4
        '
        'colTALKODTIP
        '
        Me.colTALKODTIP.Caption = "Kod Tipi"
        Me.colTALKODTIP.ColumnEdit = Me.kodtip
        Me.colTALKODTIP.FieldName = "TALKODTIP"
        Me.colTALKODTIP.Name = "colTALKODTIP"
        Me.colTALKODTIP.Visible = True
        Me.colTALKODTIP.VisibleIndex = 5
        Me.colTALKODTIP.Width = 81
        '
        'kodtip
        '
        Me.kodtip.AutoHeight = False
        Me.kodtip.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.kodtip.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ID", "Name5", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("NAME", "Kod Tipi")})
        Me.kodtip.Name = "kodtip"
        Me.kodtip.NullText = ""
        '
        'colTALSTKKOD
        '
        Me.colTALSTKKOD.Caption = "Ürün/Hizmet Kodu"
        Me.colTALSTKKOD.ColumnEdit = Me.secStkKod
        Me.colTALSTKKOD.FieldName = "TALSTKKOD"
        Me.colTALSTKKOD.Name = "colTALSTKKOD"
        Me.colTALSTKKOD.Visible = True
        Me.colTALSTKKOD.VisibleIndex = 6
        Me.colTALSTKKOD.Width = 274
        '
        'secStkKod
        '
        Me.secStkKod.AutoHeight = False
        Me.secStkKod.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.secStkKod.Name = "secStkKod"
        '
        'colTALSTKCINS
        '
        Me.colTALSTKCINS.Caption = "Ürün / Hizmet Cinsi"
        Me.colTALSTKCINS.FieldName = "TALSTKCINS"
        Me.colTALSTKCINS.Name = "colTALSTKCINS"
        Me.colTALSTKCINS.Visible = True
        Me.colTALSTKCINS.VisibleIndex = 7
        Me.colTALSTKCINS.Width = 254
        '
        'colTALSTKBRM
        '
        Me.colTALSTKBRM.Caption = "Birim"
        Me.colTALSTKBRM.ColumnEdit = Me.secBirim
        Me.colTALSTKBRM.FieldName = "TALSTKBRM"
        Me.colTALSTKBRM.Name = "colTALSTKBRM"
        Me.colTALSTKBRM.Visible = True
        Me.colTALSTKBRM.VisibleIndex = 8
        '
        'secBirim
        '
        Me.secBirim.AutoHeight = False
        Me.secBirim.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secBirim.Name = "secBirim"
        '
        'colTALMIKTAR
        '
        Me.colTALMIKTAR.Caption = "Miktar"
        Me.colTALMIKTAR.DisplayFormat.FormatString = "n3"
        Me.colTALMIKTAR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTALMIKTAR.FieldName = "TALMIKTAR"
        Me.colTALMIKTAR.Name = "colTALMIKTAR"
        Me.colTALMIKTAR.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TALMIKTAR", "{0:n3}")})
        Me.colTALMIKTAR.Visible = True
        Me.colTALMIKTAR.VisibleIndex = 9
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Miktar 2"
        Me.GridColumn6.DisplayFormat.FormatString = "n3"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "TALMIKTAR2"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 11
        '
        'colTALFIYAT
        '
        Me.colTALFIYAT.Caption = "Öngörülen Fiyat"
        Me.colTALFIYAT.FieldName = "TALFIYAT"
        Me.colTALFIYAT.Name = "colTALFIYAT"
        Me.colTALFIYAT.Visible = True
        Me.colTALFIYAT.VisibleIndex = 12
        '
        'colTALDOVTUR
        '
        Me.colTALDOVTUR.Caption = "Döviz Kodu"
        Me.colTALDOVTUR.ColumnEdit = Me.secDovizKodu
        Me.colTALDOVTUR.FieldName = "TALDOVTUR"
        Me.colTALDOVTUR.Name = "colTALDOVTUR"
        Me.colTALDOVTUR.Visible = True
        Me.colTALDOVTUR.VisibleIndex = 13
        '
        'secDovizKodu
        '
        Me.secDovizKodu.AutoHeight = False
        Me.secDovizKodu.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secDovizKodu.Items.AddRange(New Object() {"TL", "USD", "EURO"})
        Me.secDovizKodu.Name = "secDovizKodu"
        '
        'colTALDEPO
        '
        Me.colTALDEPO.Caption = "Depo"
        Me.colTALDEPO.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.colTALDEPO.FieldName = "TALDEPO"
        Me.colTALDEPO.Name = "colTALDEPO"
        Me.colTALDEPO.Visible = True
        Me.colTALDEPO.VisibleIndex = 14
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close, "", -1, True, True, False, EditorButtonImageOptions15, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'colTALCARKOD
        '
        Me.colTALCARKOD.Caption = "Müşteri Kodu"
        Me.colTALCARKOD.ColumnEdit = Me.secCarKod
        Me.colTALCARKOD.FieldName = "TALCARKOD"
        Me.colTALCARKOD.Name = "colTALCARKOD"
        Me.colTALCARKOD.Visible = True
        Me.colTALCARKOD.VisibleIndex = 15
        Me.colTALCARKOD.Width = 140
        '
        'secCarKod
        '
        Me.secCarKod.AutoHeight = False
        Me.secCarKod.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close, "", -1, True, True, False, EditorButtonImageOptions16, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.secCarKod.Name = "secCarKod"
        '
        'colTALCARUNVAN
        '
        Me.colTALCARUNVAN.Caption = "Müşteri Ünvanı"
        Me.colTALCARUNVAN.FieldName = "TALCARUNVAN"
        Me.colTALCARUNVAN.Name = "colTALCARUNVAN"
        Me.colTALCARUNVAN.Visible = True
        Me.colTALCARUNVAN.VisibleIndex = 16
        Me.colTALCARUNVAN.Width = 208
        '
        'colTALACIKLAMA
        '
        Me.colTALACIKLAMA.Caption = "Açıklama / Kullanım Amacı"
        Me.colTALACIKLAMA.FieldName = "TALACIKLAMA"
        Me.colTALACIKLAMA.Name = "colTALACIKLAMA"
        Me.colTALACIKLAMA.Tag = "Veri"
        Me.colTALACIKLAMA.Visible = True
        Me.colTALACIKLAMA.VisibleIndex = 17
        Me.colTALACIKLAMA.Width = 165
        '
        'colTALMLZMARKA
        '
        Me.colTALMLZMARKA.FieldName = "TALMLZMARKA"
        Me.colTALMLZMARKA.Name = "colTALMLZMARKA"
        Me.colTALMLZMARKA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTALMLZKALITE
        '
        Me.colTALMLZKALITE.FieldName = "TALMLZKALITE"
        Me.colTALMLZKALITE.Name = "colTALMLZKALITE"
        Me.colTALMLZKALITE.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTALMLZMEKANIK
        '
        Me.colTALMLZMEKANIK.FieldName = "TALMLZMEKANIK"
        Me.colTALMLZMEKANIK.Name = "colTALMLZMEKANIK"
        Me.colTALMLZMEKANIK.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTALMLZMATERYAL
        '
        Me.colTALMLZMATERYAL.FieldName = "TALMLZMATERYAL"
        Me.colTALMLZMATERYAL.Name = "colTALMLZMATERYAL"
        Me.colTALMLZMATERYAL.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTALMLZOZKUTLE
        '
        Me.colTALMLZOZKUTLE.FieldName = "TALMLZOZKUTLE"
        Me.colTALMLZOZKUTLE.Name = "colTALMLZOZKUTLE"
        Me.colTALMLZOZKUTLE.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTALMLZSEKLI
        '
        Me.colTALMLZSEKLI.FieldName = "TALMLZSEKLI"
        Me.colTALMLZSEKLI.Name = "colTALMLZSEKLI"
        Me.colTALMLZSEKLI.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTALEBT0
        '
        Me.colTALEBT0.FieldName = "TALEBT0"
        Me.colTALEBT0.Name = "colTALEBT0"
        Me.colTALEBT0.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTALEBT1
        '
        Me.colTALEBT1.FieldName = "TALEBT1"
        Me.colTALEBT1.Name = "colTALEBT1"
        Me.colTALEBT1.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTALEBT2
        '
        Me.colTALEBT2.FieldName = "TALEBT2"
        Me.colTALEBT2.Name = "colTALEBT2"
        Me.colTALEBT2.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTALEBT3
        '
        Me.colTALEBT3.FieldName = "TALEBT3"
        Me.colTALEBT3.Name = "colTALEBT3"
        Me.colTALEBT3.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTALTOPBRMAGR
        '
        Me.colTALTOPBRMAGR.FieldName = "TALTOPBRMAGR"
        Me.colTALTOPBRMAGR.Name = "colTALTOPBRMAGR"
        Me.colTALTOPBRMAGR.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTALTOPAGR
        '
        Me.colTALTOPAGR.FieldName = "TALTOPAGR"
        Me.colTALTOPAGR.Name = "colTALTOPAGR"
        Me.colTALTOPAGR.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTALSIRKET
        '
        Me.colTALSIRKET.FieldName = "TALSIRKET"
        Me.colTALSIRKET.Name = "colTALSIRKET"
        Me.colTALSIRKET.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Kaynak"
        Me.GridColumn1.ColumnEdit = Me.secKaynak
        Me.GridColumn1.FieldName = "TALKAYNAK"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 25
        '
        'secKaynak
        '
        Me.secKaynak.AutoHeight = False
        Me.secKaynak.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secKaynak.Name = "secKaynak"
        Me.secKaynak.NullText = ""
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Kaynak Kayıt No"
        Me.GridColumn2.DisplayFormat.FormatString = "n0"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "TALKAYNAKID"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 26
        '
        'colTALONCARKOD
        '
        Me.colTALONCARKOD.Caption = "Öngörülen Tedarikçi Kodu"
        Me.colTALONCARKOD.ColumnEdit = Me.secOnCarKod
        Me.colTALONCARKOD.FieldName = "TALONCARKOD"
        Me.colTALONCARKOD.Name = "colTALONCARKOD"
        Me.colTALONCARKOD.Visible = True
        Me.colTALONCARKOD.VisibleIndex = 23
        '
        'secOnCarKod
        '
        Me.secOnCarKod.AutoHeight = False
        Me.secOnCarKod.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.secOnCarKod.Name = "secOnCarKod"
        '
        'colTALONCARUNVAN
        '
        Me.colTALONCARUNVAN.Caption = "Öngörülen Tedarikçi Ünvanı"
        Me.colTALONCARUNVAN.FieldName = "TALONCARUNVAN"
        Me.colTALONCARUNVAN.Name = "colTALONCARUNVAN"
        Me.colTALONCARUNVAN.Visible = True
        Me.colTALONCARUNVAN.VisibleIndex = 24
        '
        'colTALONCARTIP
        '
        Me.colTALONCARTIP.Caption = "Tedarikçi Tipi"
        Me.colTALONCARTIP.ColumnEdit = Me.secCarTip
        Me.colTALONCARTIP.FieldName = "TALONCARTIP"
        Me.colTALONCARTIP.Name = "colTALONCARTIP"
        Me.colTALONCARTIP.Visible = True
        Me.colTALONCARTIP.VisibleIndex = 22
        '
        'secCarTip
        '
        Me.secCarTip.AutoHeight = False
        Me.secCarTip.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secCarTip.Items.AddRange(New Object() {"", "Cari", "Aday"})
        Me.secCarTip.Name = "secCarTip"
        '
        'colTALACIKLAMA1
        '
        Me.colTALACIKLAMA1.Caption = "Açıklama 1"
        Me.colTALACIKLAMA1.FieldName = "TALACIKLAMA1"
        Me.colTALACIKLAMA1.Name = "colTALACIKLAMA1"
        Me.colTALACIKLAMA1.Tag = "Veri"
        Me.colTALACIKLAMA1.Visible = True
        Me.colTALACIKLAMA1.VisibleIndex = 18
        '
        'colTALACIKLAMA2
        '
        Me.colTALACIKLAMA2.Caption = "Açıklama 2"
        Me.colTALACIKLAMA2.FieldName = "TALACIKLAMA2"
        Me.colTALACIKLAMA2.Name = "colTALACIKLAMA2"
        Me.colTALACIKLAMA2.Tag = "Veri"
        Me.colTALACIKLAMA2.Visible = True
        Me.colTALACIKLAMA2.VisibleIndex = 19
        '
        'colTALACIKLAMA3
        '
        Me.colTALACIKLAMA3.Caption = "Açıklama 3"
        Me.colTALACIKLAMA3.FieldName = "TALACIKLAMA3"
        Me.colTALACIKLAMA3.Name = "colTALACIKLAMA3"
        Me.colTALACIKLAMA3.Tag = "Veri"
        Me.colTALACIKLAMA3.Visible = True
        Me.colTALACIKLAMA3.VisibleIndex = 20
        '
        'colTALOZKOD1
        '
        Me.colTALOZKOD1.Caption = "Özel Kod 1"
        Me.colTALOZKOD1.ColumnEdit = Me.secOzkod
        Me.colTALOZKOD1.FieldName = "TALOZKOD1"
        Me.colTALOZKOD1.Name = "colTALOZKOD1"
        Me.colTALOZKOD1.Visible = True
        Me.colTALOZKOD1.VisibleIndex = 21
        '
        'secOzkod
        '
        Me.secOzkod.AutoHeight = False
        Me.secOzkod.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Undo, "", -1, True, True, False, EditorButtonImageOptions17, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.secOzkod.Name = "secOzkod"
        '
        'colTALSATONTAR
        '
        Me.colTALSATONTAR.Caption = "Öngörülen Sipariş Tarihi"
        Me.colTALSATONTAR.DisplayFormat.FormatString = "d"
        Me.colTALSATONTAR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colTALSATONTAR.FieldName = "TALSATONTAR"
        Me.colTALSATONTAR.Name = "colTALSATONTAR"
        Me.colTALSATONTAR.OptionsColumn.AllowEdit = False
        Me.colTALSATONTAR.Tag = ""
        Me.colTALSATONTAR.Visible = True
        Me.colTALSATONTAR.VisibleIndex = 3
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Takip No"
        Me.GridColumn3.FieldName = "TALTAKIPNO"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Talep Durumu"
        Me.GridColumn4.FieldName = "TALDURUM"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 27
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Departman"
        Me.GridColumn5.FieldName = "TALDEPARTMAN"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 28
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Birim 2"
        Me.GridColumn7.ColumnEdit = Me.secBirim
        Me.GridColumn7.FieldName = "TALSTKBRM2"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 10
        '
        'secKotTip
        '
        Me.secKotTip.AutoHeight = False
        Me.secKotTip.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secKotTip.Items.AddRange(New Object() {"Hammadde", "Hizmet", "Sarf Malzeme"})
        Me.secKotTip.Name = "secKotTip"
        Me.secKotTip.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'secDepo
        '
        Me.secDepo.AutoHeight = False
        Me.secDepo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Undo, "", -1, True, True, False, EditorButtonImageOptions18, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.secDepo.Name = "secDepo"
        Me.secDepo.NullText = ""
        '
        'secHane
        '
        Me.secHane.AutoHeight = False
        Me.secHane.DisplayFormat.FormatString = "n3"
        Me.secHane.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.secHane.EditFormat.FormatString = "n3"
        Me.secHane.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.secHane.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.secHane.MaskSettings.Set("mask", "n3")
        Me.secHane.Name = "secHane"
        Me.secHane.UseMaskAsDisplayFormat = True
        '
        'StandaloneBarDockControl3
        '
        Me.StandaloneBarDockControl3.CausesValidation = False
        Me.StandaloneBarDockControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl3.Location = New System.Drawing.Point(2, 22)
        Me.StandaloneBarDockControl3.Manager = Me.BarManager1
        Me.StandaloneBarDockControl3.Name = "StandaloneBarDockControl3"
        Me.StandaloneBarDockControl3.Size = New System.Drawing.Size(2021, 28)
        Me.StandaloneBarDockControl3.Text = "StandaloneBarDockControl3"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.BarDockControl1)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl3)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSatirEkle, Me.btnSatirSil, Me.btnOtomatikGenislik, Me.btnYukari, Me.btnAsagi, Me.btnCopy, Me.btnYapistir, Me.btnDisardanAl, Me.btnDisaVer, Me.btnSutunSecimi, Me.btnDetayBilgi, Me.BarHeaderItem1, Me.btnYeniUrunKarti, Me.btnUrunKarti, Me.btnUrunDetay, Me.BarHeaderItem2, Me.btnYeniHizmetKarti, Me.btnEskiHizmet, Me.BarHeaderItem3, Me.btnYeniTedarikci, Me.btnSeciliTedarikci})
        Me.BarManager1.MaxItemId = 29
        '
        'Bar2
        '
        Me.Bar2.BarName = "Custom 3"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar2.FloatLocation = New System.Drawing.Point(64, 317)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSatirEkle), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnSatirSil, DevExpress.XtraBars.BarItemPaintStyle.Standard), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnOtomatikGenislik, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard), New DevExpress.XtraBars.LinkPersistInfo(Me.btnYukari, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAsagi), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCopy, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnYapistir), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnDisardanAl, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnDisaVer, DevExpress.XtraBars.BarItemPaintStyle.Standard), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSutunSecimi, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnDetayBilgi, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.StandaloneBarDockControl = Me.StandaloneBarDockControl3
        Me.Bar2.Text = "Custom 3"
        '
        'btnSatirEkle
        '
        Me.btnSatirEkle.Caption = "Satır Ekle"
        Me.btnSatirEkle.Id = 4
        Me.btnSatirEkle.ImageOptions.Image = CType(resources.GetObject("btnSatirEkle.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSatirEkle.ImageOptions.LargeImage = CType(resources.GetObject("btnSatirEkle.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSatirEkle.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Insert)
        Me.btnSatirEkle.Name = "btnSatirEkle"
        '
        'btnSatirSil
        '
        Me.btnSatirSil.Caption = "Satır Sil"
        Me.btnSatirSil.Id = 5
        Me.btnSatirSil.ImageOptions.Image = CType(resources.GetObject("btnSatirSil.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSatirSil.ImageOptions.LargeImage = CType(resources.GetObject("btnSatirSil.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSatirSil.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Delete)
        Me.btnSatirSil.Name = "btnSatirSil"
        '
        'btnOtomatikGenislik
        '
        Me.btnOtomatikGenislik.Caption = "Otomatik Genişlik"
        Me.btnOtomatikGenislik.Id = 6
        Me.btnOtomatikGenislik.ImageOptions.Image = CType(resources.GetObject("btnOtomatikGenislik.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOtomatikGenislik.ImageOptions.LargeImage = CType(resources.GetObject("btnOtomatikGenislik.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnOtomatikGenislik.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys))
        Me.btnOtomatikGenislik.Name = "btnOtomatikGenislik"
        '
        'btnYukari
        '
        Me.btnYukari.Caption = "Satırı Yukarı Taşı"
        Me.btnYukari.Id = 17
        Me.btnYukari.ImageOptions.Image = My.Resources.Resources.moveup_16x16
        Me.btnYukari.ImageOptions.LargeImage = My.Resources.Resources.moveup_32x32
        Me.btnYukari.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.W)
        Me.btnYukari.Name = "btnYukari"
        '
        'btnAsagi
        '
        Me.btnAsagi.Caption = "Satırı Aşağı Taşı"
        Me.btnAsagi.Id = 18
        Me.btnAsagi.ImageOptions.Image = My.Resources.Resources.movedown_16x161
        Me.btnAsagi.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S)
        Me.btnAsagi.Name = "btnAsagi"
        '
        'btnCopy
        '
        Me.btnCopy.Caption = "Satır Kopyala"
        Me.btnCopy.Id = 19
        Me.btnCopy.ImageOptions.Image = My.Resources.Resources.copy_16x16
        Me.btnCopy.ImageOptions.LargeImage = My.Resources.Resources.copy_32x32
        Me.btnCopy.Name = "btnCopy"
        toolTipItem4.ImageOptions.Image = My.Resources.Resources.copy_16x161
        toolTipItem4.Text = "Satır Kopyalamak İçin Tıklayınız ..."
        toolTipTitleItem4.Text = "CTRL + SHIFT + * "
        superToolTip4.Items.Add(toolTipItem4)
        superToolTip4.Items.Add(toolTipSeparatorItem4)
        superToolTip4.Items.Add(toolTipTitleItem4)
        Me.btnCopy.SuperTip = superToolTip4
        '
        'btnYapistir
        '
        Me.btnYapistir.Caption = "Yapıştır"
        Me.btnYapistir.Id = 20
        Me.btnYapistir.ImageOptions.Image = My.Resources.Resources.paste_16x16
        Me.btnYapistir.ImageOptions.LargeImage = My.Resources.Resources.paste_32x32
        Me.btnYapistir.Name = "btnYapistir"
        '
        'btnDisardanAl
        '
        Me.btnDisardanAl.Caption = "Dışardan Al"
        Me.btnDisardanAl.Id = 16
        Me.btnDisardanAl.ImageOptions.Image = CType(resources.GetObject("btnDisardanAl.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDisardanAl.ImageOptions.LargeImage = CType(resources.GetObject("btnDisardanAl.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDisardanAl.Name = "btnDisardanAl"
        '
        'btnDisaVer
        '
        Me.btnDisaVer.Caption = "Dışa Ver"
        Me.btnDisaVer.Id = 9
        Me.btnDisaVer.ImageOptions.Image = CType(resources.GetObject("btnDisaVer.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDisaVer.ImageOptions.LargeImage = CType(resources.GetObject("btnDisaVer.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDisaVer.Name = "btnDisaVer"
        '
        'btnSutunSecimi
        '
        Me.btnSutunSecimi.Caption = "Sütun Seçimi"
        Me.btnSutunSecimi.Id = 22
        Me.btnSutunSecimi.ImageOptions.Image = My.Resources.Resources.customizegrid_16x16
        Me.btnSutunSecimi.ImageOptions.LargeImage = My.Resources.Resources.customizegrid_32x32
        Me.btnSutunSecimi.Name = "btnSutunSecimi"
        '
        'btnDetayBilgi
        '
        Me.btnDetayBilgi.Caption = "Detay Bilgi"
        Me.btnDetayBilgi.Id = 23
        Me.btnDetayBilgi.ImageOptions.Image = My.Resources.Resources.contact_16x16
        Me.btnDetayBilgi.ImageOptions.LargeImage = My.Resources.Resources.contact_32x32
        Me.btnDetayBilgi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarHeaderItem1), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnYeniUrunKarti, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnUrunKarti, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnUrunDetay, DevExpress.XtraBars.BarItemPaintStyle.Standard), New DevExpress.XtraBars.LinkPersistInfo(Me.BarHeaderItem2), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnYeniHizmetKarti, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEskiHizmet), New DevExpress.XtraBars.LinkPersistInfo(Me.BarHeaderItem3), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnYeniTedarikci, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSeciliTedarikci)})
        Me.btnDetayBilgi.Name = "btnDetayBilgi"
        '
        'BarHeaderItem1
        '
        Me.BarHeaderItem1.Caption = "Ürün Yönetimi"
        Me.BarHeaderItem1.Id = 25
        Me.BarHeaderItem1.Name = "BarHeaderItem1"
        '
        'btnYeniUrunKarti
        '
        Me.btnYeniUrunKarti.Caption = "Yeni Ürün Kartı"
        Me.btnYeniUrunKarti.Id = 13
        Me.btnYeniUrunKarti.ImageOptions.Image = My.Resources.Resources.version_16x16
        Me.btnYeniUrunKarti.ImageOptions.LargeImage = My.Resources.Resources.version_32x32
        Me.btnYeniUrunKarti.Name = "btnYeniUrunKarti"
        '
        'btnUrunKarti
        '
        Me.btnUrunKarti.Caption = "Ürün Bilgileri"
        Me.btnUrunKarti.Id = 8
        Me.btnUrunKarti.ImageOptions.Image = CType(resources.GetObject("btnUrunKarti.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUrunKarti.Name = "btnUrunKarti"
        '
        'btnUrunDetay
        '
        Me.btnUrunDetay.Caption = "Ürün Detay Bilgi"
        Me.btnUrunDetay.Id = 7
        Me.btnUrunDetay.ImageOptions.Image = CType(resources.GetObject("btnUrunDetay.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUrunDetay.Name = "btnUrunDetay"
        '
        'BarHeaderItem2
        '
        Me.BarHeaderItem2.Caption = "Hizmet Yönetimi"
        Me.BarHeaderItem2.Id = 26
        Me.BarHeaderItem2.Name = "BarHeaderItem2"
        '
        'btnYeniHizmetKarti
        '
        Me.btnYeniHizmetKarti.Caption = "Yeni Hizmet Kartı"
        Me.btnYeniHizmetKarti.Id = 14
        Me.btnYeniHizmetKarti.ImageOptions.Image = My.Resources.Resources.build_16x16
        Me.btnYeniHizmetKarti.ImageOptions.LargeImage = My.Resources.Resources.build_32x32
        Me.btnYeniHizmetKarti.Name = "btnYeniHizmetKarti"
        '
        'btnEskiHizmet
        '
        Me.btnEskiHizmet.Caption = "Hizmet Bilgileri"
        Me.btnEskiHizmet.Id = 28
        Me.btnEskiHizmet.ImageOptions.Image = My.Resources.Resources.information_16x161
        Me.btnEskiHizmet.ImageOptions.LargeImage = My.Resources.Resources.information_32x32
        Me.btnEskiHizmet.Name = "btnEskiHizmet"
        '
        'BarHeaderItem3
        '
        Me.BarHeaderItem3.Caption = "Müşteri Yönetimi"
        Me.BarHeaderItem3.Id = 27
        Me.BarHeaderItem3.Name = "BarHeaderItem3"
        '
        'btnYeniTedarikci
        '
        Me.btnYeniTedarikci.Caption = "Yeni Tedarikçi"
        Me.btnYeniTedarikci.Id = 15
        Me.btnYeniTedarikci.ImageOptions.Image = CType(resources.GetObject("btnYeniTedarikci.ImageOptions.Image"), System.Drawing.Image)
        Me.btnYeniTedarikci.Name = "btnYeniTedarikci"
        '
        'btnSeciliTedarikci
        '
        Me.btnSeciliTedarikci.Caption = "Tedarikçi Bilgileri"
        Me.btnSeciliTedarikci.Id = 24
        Me.btnSeciliTedarikci.ImageOptions.Image = My.Resources.Resources.findcustomers_16x16
        Me.btnSeciliTedarikci.ImageOptions.LargeImage = My.Resources.Resources.findcustomers_32x32
        Me.btnSeciliTedarikci.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F7), System.Windows.Forms.Keys))
        Me.btnSeciliTedarikci.Name = "btnSeciliTedarikci"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(2025, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 898)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(2025, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 898)
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl1.Location = New System.Drawing.Point(2025, 0)
        Me.BarDockControl1.Manager = Me.BarManager1
        Me.BarDockControl1.Size = New System.Drawing.Size(0, 898)
        '
        'GroupControl3
        '
        Me.GroupControl3.AllowTouchScroll = True
        Me.GroupControl3.CaptionImageOptions.Image = My.Resources.Resources.information_16x16
        Me.GroupControl3.Controls.Add(Me.LabelControl6)
        Me.GroupControl3.Controls.Add(Me.lookDepartman)
        Me.GroupControl3.Controls.Add(Me.LabelControl4)
        Me.GroupControl3.Controls.Add(Me.LabelControl3)
        Me.GroupControl3.Controls.Add(Me.txtDepo)
        Me.GroupControl3.Controls.Add(Me.LabelControl5)
        Me.GroupControl3.Controls.Add(Me.LabelControl2)
        Me.GroupControl3.Controls.Add(Me.txtTalepTar)
        Me.GroupControl3.Controls.Add(Me.LabelControl1)
        Me.GroupControl3.Controls.Add(Me.txtTalepEden)
        Me.GroupControl3.Controls.Add(Me.txtBirimAmiri)
        Me.GroupControl3.Controls.Add(Me.txtAciklama)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.InvertTouchScroll = True
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(2025, 61)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Talep Bilgileri"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(674, 35)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl6.TabIndex = 5
        Me.LabelControl6.Text = "Departman"
        '
        'lookDepartman
        '
        Me.lookDepartman.EnterMoveNextControl = True
        Me.lookDepartman.Location = New System.Drawing.Point(737, 30)
        Me.lookDepartman.Margin = New System.Windows.Forms.Padding(2)
        Me.lookDepartman.Name = "lookDepartman"
        Me.lookDepartman.Properties.AutoHeight = False
        EditorButtonImageOptions20.Image = My.Resources.Resources.refresh_16x16
        Me.lookDepartman.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions20, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.lookDepartman.Properties.NullText = ""
        Me.lookDepartman.Size = New System.Drawing.Size(140, 22)
        Me.lookDepartman.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(254, 35)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "Talep Eden"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(463, 34)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "Birim Amiri"
        '
        'txtDepo
        '
        Me.txtDepo.EnterMoveNextControl = True
        Me.txtDepo.Location = New System.Drawing.Point(950, 29)
        Me.txtDepo.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDepo.Name = "txtDepo"
        EditorButtonImageOptions21.Image = CType(resources.GetObject("EditorButtonImageOptions6.Image"), System.Drawing.Image)
        Me.txtDepo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions21, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtDepo.Size = New System.Drawing.Size(120, 22)
        Me.txtDepo.TabIndex = 3
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(1079, 34)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(120, 13)
        Me.LabelControl5.TabIndex = 0
        Me.LabelControl5.Text = "Açıklama / Kullanım Amacı"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(894, 34)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Depo Kodu"
        '
        'txtTalepTar
        '
        Me.txtTalepTar.EditValue = Nothing
        Me.txtTalepTar.EnterMoveNextControl = True
        Me.txtTalepTar.Location = New System.Drawing.Point(98, 29)
        Me.txtTalepTar.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTalepTar.Name = "txtTalepTar"
        EditorButtonImageOptions22.Image = CType(resources.GetObject("EditorButtonImageOptions7.Image"), System.Drawing.Image)
        Me.txtTalepTar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions22, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject25, SerializableAppearanceObject26, SerializableAppearanceObject27, SerializableAppearanceObject28, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtTalepTar.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTalepTar.Properties.MaskSettings.Set("mask", "d")
        Me.txtTalepTar.Size = New System.Drawing.Size(143, 22)
        Me.txtTalepTar.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(9, 34)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(84, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Talep Edilen Tarih"
        '
        'txtTalepEden
        '
        Me.txtTalepEden.EnterMoveNextControl = True
        Me.txtTalepEden.Location = New System.Drawing.Point(310, 30)
        Me.txtTalepEden.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTalepEden.Name = "txtTalepEden"
        EditorButtonImageOptions23.Image = CType(resources.GetObject("EditorButtonImageOptions8.Image"), System.Drawing.Image)
        Me.txtTalepEden.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions23, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject29, SerializableAppearanceObject30, SerializableAppearanceObject31, SerializableAppearanceObject32, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtTalepEden.Properties.NullText = ""
        Me.txtTalepEden.Size = New System.Drawing.Size(140, 22)
        Me.txtTalepEden.TabIndex = 1
        '
        'txtBirimAmiri
        '
        Me.txtBirimAmiri.EnterMoveNextControl = True
        Me.txtBirimAmiri.Location = New System.Drawing.Point(515, 30)
        Me.txtBirimAmiri.Margin = New System.Windows.Forms.Padding(2)
        Me.txtBirimAmiri.Name = "txtBirimAmiri"
        Me.txtBirimAmiri.Properties.AutoHeight = False
        EditorButtonImageOptions24.Image = My.Resources.Resources.refresh_16x16
        Me.txtBirimAmiri.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions24, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject33, SerializableAppearanceObject34, SerializableAppearanceObject35, SerializableAppearanceObject36, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtBirimAmiri.Properties.NullText = ""
        Me.txtBirimAmiri.Size = New System.Drawing.Size(140, 22)
        Me.txtBirimAmiri.TabIndex = 2
        '
        'txtAciklama
        '
        Me.txtAciklama.Location = New System.Drawing.Point(1204, 29)
        Me.txtAciklama.Name = "txtAciklama"
        Me.txtAciklama.Properties.AutoHeight = False
        EditorButtonImageOptions25.Image = CType(resources.GetObject("EditorButtonImageOptions10.Image"), System.Drawing.Image)
        Me.txtAciklama.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions25, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject37, SerializableAppearanceObject38, SerializableAppearanceObject39, SerializableAppearanceObject40, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtAciklama.Size = New System.Drawing.Size(292, 24)
        Me.txtAciklama.TabIndex = 4
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.UserDocument1)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(2025, 252)
        Me.SplitContainerControl2.SplitterPosition = 849
        Me.SplitContainerControl2.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.CaptionImageOptions.Image = My.Resources.Resources.functionsstatistical_16x16
        Me.GroupControl1.Controls.Add(Me.UserStokBakiye1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(849, 252)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Depo Bakiye Listesi"
        '
        'UserStokBakiye1
        '
        Me.UserStokBakiye1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserStokBakiye1.Location = New System.Drawing.Point(2, 22)
        Me.UserStokBakiye1.Margin = New System.Windows.Forms.Padding(6)
        Me.UserStokBakiye1.Name = "UserStokBakiye1"
        Me.UserStokBakiye1.Size = New System.Drawing.Size(845, 228)
        Me.UserStokBakiye1.TabIndex = 0
        '
        'UserDocument1
        '
        Me.UserDocument1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserDocument1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.UserDocument1.Location = New System.Drawing.Point(0, 0)
        Me.UserDocument1.Name = "UserDocument1"
        Me.UserDocument1.Size = New System.Drawing.Size(1164, 252)
        Me.UserDocument1.TabIndex = 0
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.FloatLocation = New System.Drawing.Point(53, 195)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKaydet, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKaydetYeni, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem2, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem3, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'btnKaydet
        '
        Me.btnKaydet.Caption = "Kaydet"
        Me.btnKaydet.Id = 0
        Me.btnKaydet.ImageOptions.Image = CType(resources.GetObject("btnKaydet.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKaydet.ImageOptions.LargeImage = CType(resources.GetObject("btnKaydet.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnKaydet.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnKaydet.Name = "btnKaydet"
        '
        'btnKaydetYeni
        '
        Me.btnKaydetYeni.Caption = "Kaydet && Yeni"
        Me.btnKaydetYeni.Id = 10
        Me.btnKaydetYeni.ImageOptions.Image = My.Resources.Resources.saveandnew_16x161
        Me.btnKaydetYeni.ImageOptions.LargeImage = My.Resources.Resources.saveandnew_32x321
        Me.btnKaydetYeni.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType(System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys))
        Me.btnKaydetYeni.Name = "btnKaydetYeni"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Yeni"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Kapat"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Dışa Ver"
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'userTopluTalep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "userTopluTalep"
        Me.Size = New System.Drawing.Size(2025, 898)
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewSatTalepTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secKulKod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kodtip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secStkKod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secBirim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secDovizKodu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secCarKod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secKaynak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secOnCarKod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secCarTip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secOzkod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secKotTip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secDepo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secHane, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.lookDepartman.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDepo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTalepTar.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTalepTar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTalepEden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirimAmiri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAciklama.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl2.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl2.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
