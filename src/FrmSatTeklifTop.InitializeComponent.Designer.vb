Partial Class FrmSatTeklifTop
   Inherits DevExpress.XtraBars.Ribbon.RibbonForm

   'NOTE: The following procedure is required by the Windows Form Designer
   'It can be modified using the Windows Form Designer.  
   'Do not modify it using the code editor.
   <System.Diagnostics.DebuggerStepThrough()>
   Private Sub InitializeComponent()
       Me.components = New System.ComponentModel.Container()
       Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSatTeklifTop))
       Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
       Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
       Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
       Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
       Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
       Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
       Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
       Dim SerializableAppearanceObject25 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject26 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject27 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject28 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim EditorButtonImageOptions8 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
       Dim SerializableAppearanceObject29 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject30 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject31 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject32 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim EditorButtonImageOptions9 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
       Dim SerializableAppearanceObject33 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject34 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject35 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject36 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim EditorButtonImageOptions10 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
       Dim SerializableAppearanceObject37 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject38 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject39 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject40 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim EditorButtonImageOptions11 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
       Dim SerializableAppearanceObject41 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject42 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject43 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       Dim SerializableAppearanceObject44 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
       LabelControl10 = New DevExpress.XtraEditors.LabelControl()
       txtTedEPosta = New DevExpress.XtraEditors.TextEdit()
       RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
       btnKaydet = New DevExpress.XtraBars.BarButtonItem()
       btnKaydetYeni = New DevExpress.XtraBars.BarButtonItem()
       btnKapat = New DevExpress.XtraBars.BarButtonItem()
       btnDigerIslemler = New DevExpress.XtraBars.BarSubItem()
       BarHeaderItem4 = New DevExpress.XtraBars.BarHeaderItem()
       btnYeniTedarikciAdayi = New DevExpress.XtraBars.BarButtonItem()
       btnRibYeniTedarik = New DevExpress.XtraBars.BarButtonItem()
       btnYeniTedarikciGrubu = New DevExpress.XtraBars.BarButtonItem()
       btnRibSeciliTedarik = New DevExpress.XtraBars.BarButtonItem()
       BarHeaderItem5 = New DevExpress.XtraBars.BarHeaderItem()
       btnSeciliTalepBilgi = New DevExpress.XtraBars.BarButtonItem()
       btnYeni = New DevExpress.XtraBars.BarButtonItem()
       BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
       btnYazdir = New DevExpress.XtraBars.BarButtonItem()
       BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
       BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
       btnYeniAktivite = New DevExpress.XtraBars.BarButtonItem()
       btnAktivite = New DevExpress.XtraBars.BarSubItem()
       BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
       btnEpostaGonder = New DevExpress.XtraBars.BarButtonItem()
       txtSirket = New DevExpress.XtraBars.BarHeaderItem()
       RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
       RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
       RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
       GridControl2 = New DevExpress.XtraGrid.GridControl()
       BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
       GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
       GridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       secKodTip = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
       GridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       colTALACIKLAMA1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       colTALACIKLAMA2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       colTALACIKLAMA3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       colTALOZKOD1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       BandedGridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
       BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       secDovKod = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
       BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       secTeslimat = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
       BandedGridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       secOdemeSekli = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
       BandedGridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       colSATTEKHARACIKLAMA1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       colSATTEKHARACIKLAMA2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       colSATTEKHARACIKLAMA3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       colSATTEKHAROZKOD = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       BandedGridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       BandedGridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       BandedGridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn33 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn36 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn37 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn38 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       GridColumn39 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       BandedGridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       BandedGridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       BandedGridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       BandedGridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       colTALTAKIPNO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
       RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
       GroupControl1 = New DevExpress.XtraEditors.GroupControl()
       StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
       BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
       Bar1 = New DevExpress.XtraBars.Bar()
       btnSatirEkle = New DevExpress.XtraBars.BarButtonItem()
       btnSatirSil = New DevExpress.XtraBars.BarButtonItem()
       BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
       BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
       BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
       BarSubItem5 = New DevExpress.XtraBars.BarSubItem()
       BarHeaderItem2 = New DevExpress.XtraBars.BarHeaderItem()
       btnBarYeniTedarik = New DevExpress.XtraBars.BarButtonItem()
       BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
       btnBarTedarikBilgi = New DevExpress.XtraBars.BarButtonItem()
       StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
       Bar2 = New DevExpress.XtraBars.Bar()
       btnTalep = New DevExpress.XtraBars.BarButtonItem()
       btnKartBilgileri = New DevExpress.XtraBars.BarButtonItem()
       btnUrunHar = New DevExpress.XtraBars.BarButtonItem()
       btnCarKart = New DevExpress.XtraBars.BarButtonItem()
       btnSutunSecimi = New DevExpress.XtraBars.BarButtonItem()
       btnOtomatikGenislik = New DevExpress.XtraBars.BarButtonItem()
       btnDisaVer = New DevExpress.XtraBars.BarButtonItem()
       barDockControlTop = New DevExpress.XtraBars.BarDockControl()
       barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
       barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
       barDockControlRight = New DevExpress.XtraBars.BarDockControl()
       BarSubItem4 = New DevExpress.XtraBars.BarSubItem()
       BarHeaderItem1 = New DevExpress.XtraBars.BarHeaderItem()
       BarHeaderItem3 = New DevExpress.XtraBars.BarHeaderItem()
       LabelControl8 = New DevExpress.XtraEditors.LabelControl()
       txtTedYetkili = New DevExpress.XtraEditors.TextEdit()
       LabelControl9 = New DevExpress.XtraEditors.LabelControl()
       txtTedUnvan = New DevExpress.XtraEditors.TextEdit()
       LabelControl6 = New DevExpress.XtraEditors.LabelControl()
       txtTedKodTip = New DevExpress.XtraEditors.TextEdit()
       txtTedKod = New DevExpress.XtraEditors.ButtonEdit()
       PanelControl1 = New DevExpress.XtraEditors.PanelControl()
       txtRefNo = New DevExpress.XtraEditors.TextEdit()
       txtEvrakNo = New DevExpress.XtraEditors.TextEdit()
       txtTarih = New DevExpress.XtraEditors.DateEdit()
       LabelControl3 = New DevExpress.XtraEditors.LabelControl()
       txtDovKod = New DevExpress.XtraEditors.ComboBoxEdit()
       txtDovKuru = New DevExpress.XtraEditors.TextEdit()
       txtVadeGun = New DevExpress.XtraEditors.TextEdit()
       txtVadeTAr = New DevExpress.XtraEditors.DateEdit()
       LabelControl17 = New DevExpress.XtraEditors.LabelControl()
       LabelControl16 = New DevExpress.XtraEditors.LabelControl()
       LabelControl15 = New DevExpress.XtraEditors.LabelControl()
       LabelControl2 = New DevExpress.XtraEditors.LabelControl()
       txtTeslimatSekli = New DevExpress.XtraEditors.ComboBoxEdit()
       txtOdemeSekli = New DevExpress.XtraEditors.ComboBoxEdit()
       LabelControl5 = New DevExpress.XtraEditors.LabelControl()
       LabelControl4 = New DevExpress.XtraEditors.LabelControl()
       LabelControl1 = New DevExpress.XtraEditors.LabelControl()
       imageSlider1 = New DevExpress.XtraEditors.Controls.ImageSlider()
       GroupControl2 = New DevExpress.XtraEditors.GroupControl()
       TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
       SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
       GroupControl25 = New DevExpress.XtraEditors.GroupControl()
       LabelControl23 = New DevExpress.XtraEditors.LabelControl()
       lblOzkod1 = New DevExpress.XtraEditors.LabelControl()
       lblOzkod2 = New DevExpress.XtraEditors.LabelControl()
       lblOzkod3 = New DevExpress.XtraEditors.LabelControl()
       txtOzkod1 = New DevExpress.XtraEditors.ButtonEdit()
       txtOzkod2 = New DevExpress.XtraEditors.ButtonEdit()
       txtOzkod3 = New DevExpress.XtraEditors.ButtonEdit()
       GroupControl4 = New DevExpress.XtraEditors.GroupControl()
       txtNot = New DevExpress.XtraEditors.MemoEdit()
       GroupControl5 = New DevExpress.XtraEditors.GroupControl()
       PanelControl3 = New DevExpress.XtraEditors.PanelControl()
       LabelControl7 = New DevExpress.XtraEditors.LabelControl()
       SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
       LabelControl20 = New DevExpress.XtraEditors.LabelControl()
       LabelControl21 = New DevExpress.XtraEditors.LabelControl()
       txtTopGenel = New DevExpress.XtraEditors.TextEdit()
       LabelControl11 = New DevExpress.XtraEditors.LabelControl()
       txtDovTopGenel = New DevExpress.XtraEditors.TextEdit()
       LabelControl12 = New DevExpress.XtraEditors.LabelControl()
       txtTopKdv = New DevExpress.XtraEditors.TextEdit()
       LabelControl18 = New DevExpress.XtraEditors.LabelControl()
       txtDovTopKdv = New DevExpress.XtraEditors.TextEdit()
       LabelControl19 = New DevExpress.XtraEditors.LabelControl()
       txtTopMatrah = New DevExpress.XtraEditors.TextEdit()
       txtDovToplam = New DevExpress.XtraEditors.TextEdit()
       txtDovTopMatrah = New DevExpress.XtraEditors.TextEdit()
       txtTopToplam = New DevExpress.XtraEditors.TextEdit()
       txtTopInd = New DevExpress.XtraEditors.TextEdit()
       txtDovTopInd = New DevExpress.XtraEditors.TextEdit()
       XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
       XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
       GroupControl3 = New DevExpress.XtraEditors.GroupControl()
       GridControl1 = New DevExpress.XtraGrid.GridControl()
       GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
       colTEDGRPID = New DevExpress.XtraGrid.Columns.GridColumn()
       colTEDGRPADI = New DevExpress.XtraGrid.Columns.GridColumn()
       colTEDGRPTIP = New DevExpress.XtraGrid.Columns.GridColumn()
       RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
       colTEDGRPKOD = New DevExpress.XtraGrid.Columns.GridColumn()
       secCarKod = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
       colTEDGRPUNVAN = New DevExpress.XtraGrid.Columns.GridColumn()
       colTEDGRPYETKILI = New DevExpress.XtraGrid.Columns.GridColumn()
       colTEDGRPEMAIL = New DevExpress.XtraGrid.Columns.GridColumn()
       colTEDGRPTEL = New DevExpress.XtraGrid.Columns.GridColumn()
       colTEDGRPACIKLAMA = New DevExpress.XtraGrid.Columns.GridColumn()
       colTEDGRPVADEGUN = New DevExpress.XtraGrid.Columns.GridColumn()
       RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
       colTEDGRPODEMESEKLI = New DevExpress.XtraGrid.Columns.GridColumn()
       colTEDGRPTESSEKLI = New DevExpress.XtraGrid.Columns.GridColumn()
       GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
       GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
       secYazdir = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
       RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
       RepositoryItemComboBox3 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
       RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
       PanelControl2 = New DevExpress.XtraEditors.PanelControl()
       btnTedarikciEkle = New DevExpress.XtraEditors.SimpleButton()
       txtTedGrup = New DevExpress.XtraEditors.ComboBoxEdit()
       LabelControl13 = New DevExpress.XtraEditors.LabelControl()
       XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
       SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
       grpAktiviter = New DevExpress.XtraEditors.GroupControl()
       GridControl3 = New DevExpress.XtraGrid.GridControl()
       GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
       GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
       GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
       secAktiviteTipi = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
       GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
       GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
       secKulKod = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
       XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
       comboOdemeSekli = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
       CType(txtTedEPosta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(secKodTip, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(secDovKod, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(secTeslimat, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(secOdemeSekli, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
       GroupControl1.SuspendLayout()
       CType(BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtTedYetkili.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtTedUnvan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtTedKodTip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtTedKod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
       PanelControl1.SuspendLayout()
       CType(txtRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtEvrakNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtTarih.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtTarih.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtDovKod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtDovKuru.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtVadeGun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtVadeTAr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtVadeTAr.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtTeslimatSekli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtOdemeSekli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(imageSlider1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
       GroupControl2.SuspendLayout()
       CType(TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
       TabPane1.SuspendLayout()
       CType(SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(SplitContainerControl2.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
       SplitContainerControl2.Panel1.SuspendLayout()
       CType(SplitContainerControl2.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
       SplitContainerControl2.Panel2.SuspendLayout()
       SplitContainerControl2.SuspendLayout()
       CType(GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
       GroupControl25.SuspendLayout()
       CType(txtOzkod1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtOzkod2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtOzkod3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
       GroupControl4.SuspendLayout()
       CType(txtNot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
       GroupControl5.SuspendLayout()
       CType(PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
       PanelControl3.SuspendLayout()
       CType(SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtTopGenel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtDovTopGenel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtTopKdv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtDovTopKdv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtTopMatrah.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtDovToplam.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtDovTopMatrah.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtTopToplam.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtTopInd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(txtDovTopInd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
       XtraTabControl1.SuspendLayout()
       XtraTabPage2.SuspendLayout()
       CType(GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
       GroupControl3.SuspendLayout()
       CType(GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(secCarKod, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(secYazdir, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(RepositoryItemComboBox3, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
       PanelControl2.SuspendLayout()
       CType(txtTedGrup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
       XtraTabPage1.SuspendLayout()
       CType(SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
       SplitContainerControl1.Panel1.SuspendLayout()
       CType(SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
       SplitContainerControl1.Panel2.SuspendLayout()
       SplitContainerControl1.SuspendLayout()
       CType(grpAktiviter, System.ComponentModel.ISupportInitialize).BeginInit()
       grpAktiviter.SuspendLayout()
       CType(GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(secAktiviteTipi, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(secKulKod, System.ComponentModel.ISupportInitialize).BeginInit()
       XtraTabPage3.SuspendLayout()
       CType(comboOdemeSekli, System.ComponentModel.ISupportInitialize).BeginInit()
       SuspendLayout()
       ' 
       ' LabelControl10
       ' 
       LabelControl10.Location = New Point(350, 137)
       LabelControl10.Name = "LabelControl10"
       LabelControl10.Size = New Size(37, 13)
       LabelControl10.TabIndex = 15
       LabelControl10.Text = "E-Posta"
       ' 
       ' txtTedEPosta
       ' 
       txtTedEPosta.EnterMoveNextControl = True
       txtTedEPosta.Location = New Point(440, 134)
       txtTedEPosta.Name = "txtTedEPosta"
       txtTedEPosta.Properties.MaxLength = 80
       txtTedEPosta.Size = New Size(392, 20)
       txtTedEPosta.TabIndex = 11
       ' 
       ' RibbonControl1
       ' 
       RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Green
       RibbonControl1.ExpandCollapseItem.Id = 0
       RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {RibbonControl1.ExpandCollapseItem, btnKaydet, btnKaydetYeni, btnKapat, btnDigerIslemler, btnYeni, BarButtonItem5, btnYazdir, BarButtonItem7, BarButtonItem8, btnYeniAktivite, btnAktivite, btnYeniTedarikciAdayi, btnRibYeniTedarik, btnRibSeciliTedarik, btnSeciliTalepBilgi, BarButtonItem15, btnEpostaGonder, txtSirket, btnYeniTedarikciGrubu, BarHeaderItem4, BarHeaderItem5})
       RibbonControl1.Location = New Point(0, 0)
       RibbonControl1.MaxItemId = 25
       RibbonControl1.Name = "RibbonControl1"
       RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {RibbonPage1})
       RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2019
       RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.True
       RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.True
       RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
       RibbonControl1.ShowToolbarCustomizeItem = False
       RibbonControl1.Size = New Size(1725, 69)
       RibbonControl1.Toolbar.ShowCustomizeItem = False
       ' 
       ' btnKaydet
       ' 
       btnKaydet.Caption = "Kaydet"
       btnKaydet.Id = 1
       btnKaydet.ImageOptions.Image = CType(resources.GetObject("btnKaydet.ImageOptions.Image"), Image)
       btnKaydet.ImageOptions.LargeImage = CType(resources.GetObject("btnKaydet.ImageOptions.LargeImage"), Image)
       btnKaydet.ItemShortcut = New DevExpress.XtraBars.BarShortcut(Keys.F2)
       btnKaydet.Name = "btnKaydet"
       ' 
       ' btnKaydetYeni
       ' 
       btnKaydetYeni.Caption = "Kaydet && Yeni"
       btnKaydetYeni.Enabled = False
       btnKaydetYeni.Id = 2
       btnKaydetYeni.ImageOptions.Image = CType(resources.GetObject("btnKaydetYeni.ImageOptions.Image"), Image)
       btnKaydetYeni.ImageOptions.LargeImage = CType(resources.GetObject("btnKaydetYeni.ImageOptions.LargeImage"), Image)
       btnKaydetYeni.ItemShortcut = New DevExpress.XtraBars.BarShortcut(Keys.Shift Or Keys.F2)
       btnKaydetYeni.Name = "btnKaydetYeni"
       ' 
       ' btnKapat
       ' 
       btnKapat.Caption = "Kapat"
       btnKapat.Id = 3
       btnKapat.ImageOptions.Image = CType(resources.GetObject("btnKapat.ImageOptions.Image"), Image)
       btnKapat.ImageOptions.LargeImage = CType(resources.GetObject("btnKapat.ImageOptions.LargeImage"), Image)
       btnKapat.ItemShortcut = New DevExpress.XtraBars.BarShortcut(Keys.Escape)
       btnKapat.Name = "btnKapat"
       ' 
       ' btnDigerIslemler
       ' 
       btnDigerIslemler.Caption = "Detay Bilgi"
       btnDigerIslemler.Id = 5
       btnDigerIslemler.ImageOptions.Image = My.Resources.Resources.contact_16x161
       btnDigerIslemler.ImageOptions.LargeImage = My.Resources.Resources.contact_32x321
       btnDigerIslemler.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(BarHeaderItem4), New DevExpress.XtraBars.LinkPersistInfo(btnYeniTedarikciAdayi), New DevExpress.XtraBars.LinkPersistInfo(btnRibYeniTedarik), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, btnYeniTedarikciGrubu, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(btnRibSeciliTedarik, True), New DevExpress.XtraBars.LinkPersistInfo(BarHeaderItem5), New DevExpress.XtraBars.LinkPersistInfo(btnSeciliTalepBilgi)})
       btnDigerIslemler.Name = "btnDigerIslemler"
       btnDigerIslemler.ShowNavigationHeader = DevExpress.Utils.DefaultBoolean.True
       ' 
       ' BarHeaderItem4
       ' 
       BarHeaderItem4.Caption = "Tedarikçi Yönetimi"
       BarHeaderItem4.Id = 23
       BarHeaderItem4.Name = "BarHeaderItem4"
       ' 
       ' btnYeniTedarikciAdayi
       ' 
       btnYeniTedarikciAdayi.Caption = "Yeni Tedarikçi Adayı"
       btnYeniTedarikciAdayi.Id = 14
       btnYeniTedarikciAdayi.ImageOptions.Image = My.Resources.Resources.additem_16x16
       btnYeniTedarikciAdayi.Name = "btnYeniTedarikciAdayi"
       ' 
       ' btnRibYeniTedarik
       ' 
       btnRibYeniTedarik.Caption = "Yeni Tedarikçi"
       btnRibYeniTedarik.Id = 15
       btnRibYeniTedarik.ImageOptions.Image = CType(resources.GetObject("btnRibYeniTedarik.ImageOptions.Image"), Image)
       btnRibYeniTedarik.Name = "btnRibYeniTedarik"
       ' 
       ' btnYeniTedarikciGrubu
       ' 
       btnYeniTedarikciGrubu.Caption = "Yeni Tedarikçi Grubu"
       btnYeniTedarikciGrubu.Id = 22
       btnYeniTedarikciGrubu.ImageOptions.Image = My.Resources.Resources.additem_16x16
       btnYeniTedarikciGrubu.Name = "btnYeniTedarikciGrubu"
       ' 
       ' btnRibSeciliTedarik
       ' 
       btnRibSeciliTedarik.Caption = "Seçili Tedarikçi Bilgileri"
       btnRibSeciliTedarik.Id = 16
       btnRibSeciliTedarik.ImageOptions.Image = My.Resources.Resources.findcustomers_16x162
       btnRibSeciliTedarik.ImageOptions.LargeImage = My.Resources.Resources.findcustomers_32x322
       btnRibSeciliTedarik.Name = "btnRibSeciliTedarik"
       ' 
       ' BarHeaderItem5
       ' 
       BarHeaderItem5.Caption = "Satınalma Yönetimi"
       BarHeaderItem5.Id = 24
       BarHeaderItem5.Name = "BarHeaderItem5"
       ' 
       ' btnSeciliTalepBilgi
       ' 
       btnSeciliTalepBilgi.Caption = "Seçili Talep Bilgileri"
       btnSeciliTalepBilgi.Enabled = False
       btnSeciliTalepBilgi.Id = 17
       btnSeciliTalepBilgi.ImageOptions.Image = My.Resources.Resources.information_16x16
       btnSeciliTalepBilgi.Name = "btnSeciliTalepBilgi"
       ' 
       ' btnYeni
       ' 
       btnYeni.Caption = "Yeni"
       btnYeni.Enabled = False
       btnYeni.Id = 6
       btnYeni.ImageOptions.Image = CType(resources.GetObject("btnYeni.ImageOptions.Image"), Image)
       btnYeni.ImageOptions.LargeImage = CType(resources.GetObject("btnYeni.ImageOptions.LargeImage"), Image)
       btnYeni.Name = "btnYeni"
       ' 
       ' BarButtonItem5
       ' 
       BarButtonItem5.Caption = "Görüntüle"
       BarButtonItem5.Id = 7
       BarButtonItem5.ImageOptions.Image = CType(resources.GetObject("BarButtonItem5.ImageOptions.Image"), Image)
       BarButtonItem5.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.LargeImage"), Image)
       BarButtonItem5.Name = "BarButtonItem5"
       ' 
       ' btnYazdir
       ' 
       btnYazdir.Caption = "Yazdır"
       btnYazdir.Id = 8
       btnYazdir.ImageOptions.Image = CType(resources.GetObject("btnYazdir.ImageOptions.Image"), Image)
       btnYazdir.ImageOptions.LargeImage = CType(resources.GetObject("btnYazdir.ImageOptions.LargeImage"), Image)
       btnYazdir.Name = "btnYazdir"
       ' 
       ' BarButtonItem7
       ' 
       BarButtonItem7.Caption = "Pdf'e Kaydet"
       BarButtonItem7.Id = 9
       BarButtonItem7.ImageOptions.Image = CType(resources.GetObject("BarButtonItem7.ImageOptions.Image"), Image)
       BarButtonItem7.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.LargeImage"), Image)
       BarButtonItem7.Name = "BarButtonItem7"
       ' 
       ' BarButtonItem8
       ' 
       BarButtonItem8.Caption = "Word'e Kaydet"
       BarButtonItem8.Id = 10
       BarButtonItem8.ImageOptions.Image = CType(resources.GetObject("BarButtonItem8.ImageOptions.Image"), Image)
       BarButtonItem8.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.LargeImage"), Image)
       BarButtonItem8.Name = "BarButtonItem8"
       ' 
       ' btnYeniAktivite
       ' 
       btnYeniAktivite.Caption = "Yeni Aktivite"
       btnYeniAktivite.Id = 11
       btnYeniAktivite.ImageOptions.Image = My.Resources.Resources.additem_16x16
       btnYeniAktivite.Name = "btnYeniAktivite"
       ' 
       ' btnAktivite
       ' 
       btnAktivite.Caption = "Aktivite"
       btnAktivite.Id = 12
       btnAktivite.ImageOptions.Image = CType(resources.GetObject("btnAktivite.ImageOptions.Image"), Image)
       btnAktivite.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(btnYeniAktivite)})
       btnAktivite.Name = "btnAktivite"
       btnAktivite.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
       btnAktivite.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
       ' 
       ' BarButtonItem15
       ' 
       BarButtonItem15.Caption = "BarButtonItem15"
       BarButtonItem15.Id = 18
       BarButtonItem15.Name = "BarButtonItem15"
       ' 
       ' btnEpostaGonder
       ' 
       btnEpostaGonder.Caption = "E-Posta Gönder"
       btnEpostaGonder.Id = 19
       btnEpostaGonder.ImageOptions.Image = CType(resources.GetObject("btnEpostaGonder.ImageOptions.Image"), Image)
       btnEpostaGonder.ImageOptions.LargeImage = CType(resources.GetObject("btnEpostaGonder.ImageOptions.LargeImage"), Image)
       btnEpostaGonder.Name = "btnEpostaGonder"
       ' 
       ' txtSirket
       ' 
       txtSirket.Caption = "BarHeaderItem1"
       txtSirket.Id = 20
       txtSirket.ImageOptions.Image = CType(resources.GetObject("txtSirket.ImageOptions.Image"), Image)
       txtSirket.ImageOptions.LargeImage = CType(resources.GetObject("txtSirket.ImageOptions.LargeImage"), Image)
       txtSirket.Name = "txtSirket"
       txtSirket.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
       ' 
       ' RibbonPage1
       ' 
       RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroup1})
       RibbonPage1.Name = "RibbonPage1"
       RibbonPage1.Text = "RibbonPage1"
       ' 
       ' RibbonPageGroup1
       ' 
       RibbonPageGroup1.ItemLinks.Add(btnKaydet)
       RibbonPageGroup1.ItemLinks.Add(btnKaydetYeni)
       RibbonPageGroup1.ItemLinks.Add(btnYeni, True)
       RibbonPageGroup1.ItemLinks.Add(btnEpostaGonder, True)
       RibbonPageGroup1.ItemLinks.Add(btnYazdir)
       RibbonPageGroup1.ItemLinks.Add(btnAktivite)
       RibbonPageGroup1.ItemLinks.Add(btnDigerIslemler, True)
       RibbonPageGroup1.ItemLinks.Add(btnKapat, True)
       RibbonPageGroup1.Name = "RibbonPageGroup1"
       RibbonPageGroup1.Text = "İşlemler"
       ' 
       ' RibbonPage2
       ' 
       RibbonPage2.Name = "RibbonPage2"
       RibbonPage2.Text = "RibbonPage2"
       ' 
       ' GridControl2
       ' 
       GridControl2.Dock = DockStyle.Fill
       GridControl2.Location = New Point(2, 46)
       GridControl2.MainView = BandedGridView1
       GridControl2.Name = "GridControl2"
       GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {RepositoryItemLookUpEdit1, secTeslimat, secOdemeSekli, secDovKod, secKodTip})
       GridControl2.Size = New Size(1294, 464)
       GridControl2.TabIndex = 14
       GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {BandedGridView1})
       ' 
       ' BandedGridView1
       ' 
       BandedGridView1.Appearance.BandPanel.Font = New Font("Tahoma", 8.25F, FontStyle.Bold)
       BandedGridView1.Appearance.BandPanel.Options.UseFont = True
       BandedGridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
       BandedGridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
       BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {GridBand1, gridBand2})
       BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {GridColumn2, GridColumn3, GridColumn4, GridColumn5, GridColumn6, GridColumn7, GridColumn8, GridColumn9, GridColumn10, GridColumn11, GridColumn12, GridColumn13, GridColumn14, GridColumn15, GridColumn16, GridColumn17, GridColumn18, GridColumn19, GridColumn20, GridColumn25, GridColumn26, GridColumn33, GridColumn36, GridColumn37, GridColumn38, GridColumn39, BandedGridColumn1, BandedGridColumn2, BandedGridColumn3, BandedGridColumn4, BandedGridColumn5, BandedGridColumn6, BandedGridColumn7, BandedGridColumn8, BandedGridColumn9, BandedGridColumn10, BandedGridColumn11, BandedGridColumn12, BandedGridColumn13, BandedGridColumn14, BandedGridColumn15, BandedGridColumn16, BandedGridColumn17, BandedGridColumn18, colTALACIKLAMA1, colTALACIKLAMA2, colTALACIKLAMA3, colTALOZKOD1, colSATTEKHARACIKLAMA1, colSATTEKHARACIKLAMA2, colSATTEKHARACIKLAMA3, colSATTEKHAROZKOD, colTALTAKIPNO})
       BandedGridView1.CustomizationFormBounds = New Rectangle(1298, 465, 254, 314)
       BandedGridView1.GridControl = GridControl2
       BandedGridView1.LevelIndent = 0
       BandedGridView1.Name = "BandedGridView1"
       BandedGridView1.OptionsCustomization.AllowBandMoving = False
       BandedGridView1.OptionsNavigation.EnterMoveNextColumn = True
       BandedGridView1.OptionsSelection.CheckBoxSelectorColumnWidth = 40
       BandedGridView1.OptionsSelection.EnableAppearanceFocusedCell = False
       BandedGridView1.OptionsView.ColumnAutoWidth = False
       BandedGridView1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.False
       BandedGridView1.OptionsView.ShowAutoFilterRow = True
       BandedGridView1.OptionsView.ShowFooter = True
       BandedGridView1.OptionsView.ShowGroupPanel = False
       BandedGridView1.OptionsView.ShowIndicator = False
       BandedGridView1.PreviewIndent = 0
       ' 
       ' GridBand1
       ' 
       GridBand1.Caption = "Talep Bilgileri"
       GridBand1.Columns.Add(GridColumn2)
       GridBand1.Columns.Add(GridColumn3)
       GridBand1.Columns.Add(GridColumn4)
       GridBand1.Columns.Add(GridColumn7)
       GridBand1.Columns.Add(GridColumn8)
       GridBand1.Columns.Add(GridColumn9)
       GridBand1.Columns.Add(GridColumn10)
       GridBand1.Columns.Add(GridColumn11)
       GridBand1.Columns.Add(GridColumn5)
       GridBand1.Columns.Add(GridColumn6)
       GridBand1.Columns.Add(GridColumn12)
       GridBand1.Columns.Add(GridColumn13)
       GridBand1.Columns.Add(GridColumn14)
       GridBand1.Columns.Add(GridColumn19)
       GridBand1.Columns.Add(GridColumn17)
       GridBand1.Columns.Add(GridColumn25)
       GridBand1.Columns.Add(GridColumn18)
       GridBand1.Columns.Add(GridColumn16)
       GridBand1.Columns.Add(GridColumn15)
       GridBand1.Columns.Add(colTALACIKLAMA1)
       GridBand1.Columns.Add(colTALACIKLAMA2)
       GridBand1.Columns.Add(colTALACIKLAMA3)
       GridBand1.Columns.Add(colTALOZKOD1)
       GridBand1.Columns.Add(BandedGridColumn11)
       GridBand1.Name = "GridBand1"
       GridBand1.VisibleIndex = 0
       GridBand1.Width = 1706
       ' 
       ' GridColumn2
       ' 
       GridColumn2.Caption = "Talep No"
       GridColumn2.FieldName = "TALNO"
       GridColumn2.Name = "GridColumn2"
       GridColumn2.OptionsColumn.ReadOnly = True
       GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "TALNO", "{0}")})
       GridColumn2.Visible = True
       ' 
       ' GridColumn3
       ' 
       GridColumn3.Caption = "Talep Tarihi"
       GridColumn3.FieldName = "TALTAR"
       GridColumn3.Name = "GridColumn3"
       GridColumn3.OptionsColumn.ReadOnly = True
       GridColumn3.Visible = True
       ' 
       ' GridColumn4
       ' 
       GridColumn4.Caption = "Talep Edilen Tarih"
       GridColumn4.FieldName = "TALTALEPTAR"
       GridColumn4.Name = "GridColumn4"
       GridColumn4.OptionsColumn.ReadOnly = True
       GridColumn4.Visible = True
       GridColumn4.Width = 84
       ' 
       ' GridColumn7
       ' 
       GridColumn7.Caption = "Kod Tipi"
       GridColumn7.ColumnEdit = secKodTip
       GridColumn7.FieldName = "TALKODTIP"
       GridColumn7.Name = "GridColumn7"
       GridColumn7.OptionsColumn.ReadOnly = True
       GridColumn7.Visible = True
       ' 
       ' secKodTip
       ' 
       secKodTip.AutoHeight = False
       secKodTip.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
       secKodTip.Name = "secKodTip"
       secKodTip.NullText = ""
       ' 
       ' GridColumn8
       ' 
       GridColumn8.Caption = "Kart Kodu"
       GridColumn8.FieldName = "TALSTKKOD"
       GridColumn8.Name = "GridColumn8"
       GridColumn8.OptionsColumn.ReadOnly = True
       GridColumn8.Visible = True
       ' 
       ' GridColumn9
       ' 
       GridColumn9.Caption = "Kart Cinsi"
       GridColumn9.FieldName = "TALSTKCINS"
       GridColumn9.Name = "GridColumn9"
       GridColumn9.OptionsColumn.ReadOnly = True
       GridColumn9.Visible = True
       ' 
       ' GridColumn10
       ' 
       GridColumn10.Caption = "Birim"
       GridColumn10.FieldName = "TALSTKBRM"
       GridColumn10.Name = "GridColumn10"
       GridColumn10.OptionsColumn.ReadOnly = True
       GridColumn10.Visible = True
       ' 
       ' GridColumn11
       ' 
       GridColumn11.Caption = "Talep Edilen Miktar"
       GridColumn11.DisplayFormat.FormatString = "### ### ##0.##"
       GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       GridColumn11.FieldName = "TALMIKTAR"
       GridColumn11.Name = "GridColumn11"
       GridColumn11.OptionsColumn.ReadOnly = True
       GridColumn11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TALMIKTAR", "{0:### ### ##0.##}")})
       GridColumn11.Visible = True
       GridColumn11.Width = 78
       ' 
       ' GridColumn5
       ' 
       GridColumn5.Caption = "Talep Eden"
       GridColumn5.FieldName = "TALTALEPEDEN"
       GridColumn5.Name = "GridColumn5"
       GridColumn5.OptionsColumn.ReadOnly = True
       GridColumn5.Visible = True
       ' 
       ' GridColumn6
       ' 
       GridColumn6.Caption = "Birim Amiri"
       GridColumn6.FieldName = "TALBIRIMAMIRI"
       GridColumn6.Name = "GridColumn6"
       GridColumn6.OptionsColumn.ReadOnly = True
       GridColumn6.Visible = True
       ' 
       ' GridColumn12
       ' 
       GridColumn12.Caption = "Depo Kodu"
       GridColumn12.FieldName = "TALDEPO"
       GridColumn12.Name = "GridColumn12"
       GridColumn12.OptionsColumn.ReadOnly = True
       GridColumn12.Visible = True
       ' 
       ' GridColumn13
       ' 
       GridColumn13.Caption = "Müşteri Kodu"
       GridColumn13.FieldName = "TALCARKOD"
       GridColumn13.Name = "GridColumn13"
       GridColumn13.OptionsColumn.ReadOnly = True
       GridColumn13.Visible = True
       ' 
       ' GridColumn14
       ' 
       GridColumn14.Caption = "Müşteri Ünvanı"
       GridColumn14.FieldName = "TALCARUNVAN"
       GridColumn14.Name = "GridColumn14"
       GridColumn14.OptionsColumn.ReadOnly = True
       GridColumn14.Visible = True
       GridColumn14.Width = 165
       ' 
       ' GridColumn19
       ' 
       GridColumn19.Caption = "Materyal"
       GridColumn19.FieldName = "TALMLZMATERYAL"
       GridColumn19.Name = "GridColumn19"
       GridColumn19.OptionsColumn.ReadOnly = True
       ' 
       ' GridColumn17
       ' 
       GridColumn17.Caption = "Kalite"
       GridColumn17.FieldName = "TALMLZKALITE"
       GridColumn17.Name = "GridColumn17"
       GridColumn17.OptionsColumn.ReadOnly = True
       ' 
       ' GridColumn25
       ' 
       GridColumn25.Caption = "Malzeme Şekli"
       GridColumn25.FieldName = "TALMLZSEKLI"
       GridColumn25.Name = "GridColumn25"
       GridColumn25.OptionsColumn.ReadOnly = True
       ' 
       ' GridColumn18
       ' 
       GridColumn18.Caption = "Mekanik Özellik"
       GridColumn18.FieldName = "TALMLZMEKANIK"
       GridColumn18.Name = "GridColumn18"
       GridColumn18.OptionsColumn.ReadOnly = True
       GridColumn18.Width = 80
       ' 
       ' GridColumn16
       ' 
       GridColumn16.Caption = "Marka"
       GridColumn16.FieldName = "TALMLZMARKA"
       GridColumn16.Name = "GridColumn16"
       GridColumn16.OptionsColumn.ReadOnly = True
       ' 
       ' GridColumn15
       ' 
       GridColumn15.Caption = "Açıklama"
       GridColumn15.FieldName = "TALACIKLAMA"
       GridColumn15.Name = "GridColumn15"
       GridColumn15.OptionsColumn.ReadOnly = True
       GridColumn15.Visible = True
       GridColumn15.Width = 289
       ' 
       ' colTALACIKLAMA1
       ' 
       colTALACIKLAMA1.Caption = "Açıklama 1"
       colTALACIKLAMA1.FieldName = "TALACIKLAMA1"
       colTALACIKLAMA1.Name = "colTALACIKLAMA1"
       colTALACIKLAMA1.Visible = True
       ' 
       ' colTALACIKLAMA2
       ' 
       colTALACIKLAMA2.Caption = "Açıklama 2"
       colTALACIKLAMA2.FieldName = "TALACIKLAMA2"
       colTALACIKLAMA2.Name = "colTALACIKLAMA2"
       colTALACIKLAMA2.Visible = True
       ' 
       ' colTALACIKLAMA3
       ' 
       colTALACIKLAMA3.Caption = "Açıklama 3"
       colTALACIKLAMA3.FieldName = "TALACIKLAMA3"
       colTALACIKLAMA3.Name = "colTALACIKLAMA3"
       colTALACIKLAMA3.Visible = True
       ' 
       ' colTALOZKOD1
       ' 
       colTALOZKOD1.Caption = "Özel Kod"
       colTALOZKOD1.FieldName = "TALOZKOD1"
       colTALOZKOD1.Name = "colTALOZKOD1"
       colTALOZKOD1.Visible = True
       ' 
       ' BandedGridColumn11
       ' 
       BandedGridColumn11.Caption = "Kdv (%)"
       BandedGridColumn11.DisplayFormat.FormatString = "n0"
       BandedGridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       BandedGridColumn11.FieldName = "SATTEKHARKDVYUZ"
       BandedGridColumn11.Name = "BandedGridColumn11"
       BandedGridColumn11.Visible = True
       BandedGridColumn11.Width = 40
       ' 
       ' gridBand2
       ' 
       gridBand2.AppearanceHeader.BackColor = Color.FromArgb(CByte(0), CByte(0), CByte(216), CByte(198))
       gridBand2.AppearanceHeader.Options.UseBackColor = True
       gridBand2.Caption = "Fiyat Bilgileri"
       gridBand2.Columns.Add(BandedGridColumn1)
       gridBand2.Columns.Add(BandedGridColumn4)
       gridBand2.Columns.Add(BandedGridColumn5)
       gridBand2.Columns.Add(BandedGridColumn2)
       gridBand2.Columns.Add(BandedGridColumn3)
       gridBand2.Columns.Add(BandedGridColumn6)
       gridBand2.Columns.Add(BandedGridColumn7)
       gridBand2.Columns.Add(BandedGridColumn8)
       gridBand2.Columns.Add(BandedGridColumn9)
       gridBand2.Columns.Add(BandedGridColumn10)
       gridBand2.Columns.Add(colSATTEKHARACIKLAMA1)
       gridBand2.Columns.Add(colSATTEKHARACIKLAMA2)
       gridBand2.Columns.Add(colSATTEKHARACIKLAMA3)
       gridBand2.Columns.Add(colSATTEKHAROZKOD)
       gridBand2.Columns.Add(BandedGridColumn12)
       gridBand2.Columns.Add(BandedGridColumn13)
       gridBand2.Columns.Add(BandedGridColumn14)
       gridBand2.Columns.Add(GridColumn20)
       gridBand2.Columns.Add(GridColumn26)
       gridBand2.Columns.Add(GridColumn33)
       gridBand2.Columns.Add(GridColumn36)
       gridBand2.Columns.Add(GridColumn37)
       gridBand2.Columns.Add(GridColumn38)
       gridBand2.Columns.Add(GridColumn39)
       gridBand2.Name = "gridBand2"
       gridBand2.Visible = False
       gridBand2.VisibleIndex = -1
       gridBand2.Width = 1128
       ' 
       ' BandedGridColumn1
       ' 
       BandedGridColumn1.Caption = "Termin Tarihi"
       BandedGridColumn1.FieldName = "SATTEKHARTERMINTAR"
       BandedGridColumn1.Name = "BandedGridColumn1"
       BandedGridColumn1.Visible = True
       BandedGridColumn1.Width = 79
       ' 
       ' BandedGridColumn4
       ' 
       BandedGridColumn4.Caption = "Fiyat"
       BandedGridColumn4.DisplayFormat.FormatString = "n3"
       BandedGridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       BandedGridColumn4.FieldName = "SATTEKHARFIYAT"
       BandedGridColumn4.Name = "BandedGridColumn4"
       BandedGridColumn4.Visible = True
       BandedGridColumn4.Width = 55
       ' 
       ' BandedGridColumn5
       ' 
       BandedGridColumn5.Caption = "Tutar"
       BandedGridColumn5.DisplayFormat.FormatString = "N2"
       BandedGridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       BandedGridColumn5.FieldName = "SATTEKHARTUTAR"
       BandedGridColumn5.Name = "BandedGridColumn5"
       BandedGridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SATTEKHARTUTAR", "{0:N2}")})
       BandedGridColumn5.Visible = True
       BandedGridColumn5.Width = 56
       ' 
       ' BandedGridColumn2
       ' 
       BandedGridColumn2.Caption = "Döviz Kodu"
       BandedGridColumn2.ColumnEdit = secDovKod
       BandedGridColumn2.FieldName = "SATTEKHARDOVKOD"
       BandedGridColumn2.Name = "BandedGridColumn2"
       BandedGridColumn2.Visible = True
       BandedGridColumn2.Width = 62
       ' 
       ' secDovKod
       ' 
       secDovKod.AutoHeight = False
       secDovKod.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
       secDovKod.Name = "secDovKod"
       ' 
       ' BandedGridColumn3
       ' 
       BandedGridColumn3.Caption = "Döviz Kuru"
       BandedGridColumn3.DisplayFormat.FormatString = "n4"
       BandedGridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       BandedGridColumn3.FieldName = "SATTEKHARDOVKUR"
       BandedGridColumn3.Name = "BandedGridColumn3"
       BandedGridColumn3.Visible = True
       BandedGridColumn3.Width = 60
       ' 
       ' BandedGridColumn6
       ' 
       BandedGridColumn6.Caption = "Vade Gün"
       BandedGridColumn6.FieldName = "SATTEKHARVADEGUN"
       BandedGridColumn6.Name = "BandedGridColumn6"
       BandedGridColumn6.Visible = True
       BandedGridColumn6.Width = 39
       ' 
       ' BandedGridColumn7
       ' 
       BandedGridColumn7.Caption = "Vade Tarihi"
       BandedGridColumn7.FieldName = "SATTEKHARVADETAR"
       BandedGridColumn7.Name = "BandedGridColumn7"
       BandedGridColumn7.Visible = True
       BandedGridColumn7.Width = 62
       ' 
       ' BandedGridColumn8
       ' 
       BandedGridColumn8.Caption = "Teslimat Şekli"
       BandedGridColumn8.ColumnEdit = secTeslimat
       BandedGridColumn8.FieldName = "SATTEKHARTESSEKLI"
       BandedGridColumn8.Name = "BandedGridColumn8"
       BandedGridColumn8.Visible = True
       BandedGridColumn8.Width = 72
       ' 
       ' secTeslimat
       ' 
       secTeslimat.AutoHeight = False
       secTeslimat.Name = "secTeslimat"
       secTeslimat.NullText = ""
       ' 
       ' BandedGridColumn9
       ' 
       BandedGridColumn9.Caption = "Ödeme Şekli"
       BandedGridColumn9.ColumnEdit = secOdemeSekli
       BandedGridColumn9.FieldName = "SATTEKHARODEMESEKLI"
       BandedGridColumn9.Name = "BandedGridColumn9"
       BandedGridColumn9.Visible = True
       BandedGridColumn9.Width = 67
       ' 
       ' secOdemeSekli
       ' 
       secOdemeSekli.AutoHeight = False
       secOdemeSekli.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
       secOdemeSekli.Name = "secOdemeSekli"
       ' 
       ' BandedGridColumn10
       ' 
       BandedGridColumn10.Caption = "Açıklama"
       BandedGridColumn10.FieldName = "SATTEKHARACIKLAMA"
       BandedGridColumn10.Name = "BandedGridColumn10"
       BandedGridColumn10.Visible = True
       BandedGridColumn10.Width = 125
       ' 
       ' colSATTEKHARACIKLAMA1
       ' 
       colSATTEKHARACIKLAMA1.Caption = "Açıklama 1"
       colSATTEKHARACIKLAMA1.FieldName = "SATTEKHARACIKLAMA1"
       colSATTEKHARACIKLAMA1.Name = "colSATTEKHARACIKLAMA1"
       colSATTEKHARACIKLAMA1.Visible = True
       ' 
       ' colSATTEKHARACIKLAMA2
       ' 
       colSATTEKHARACIKLAMA2.Caption = "Açıklama 2"
       colSATTEKHARACIKLAMA2.FieldName = "SATTEKHARACIKLAMA2"
       colSATTEKHARACIKLAMA2.Name = "colSATTEKHARACIKLAMA2"
       colSATTEKHARACIKLAMA2.Visible = True
       ' 
       ' colSATTEKHARACIKLAMA3
       ' 
       colSATTEKHARACIKLAMA3.Caption = "Açıklama 3"
       colSATTEKHARACIKLAMA3.FieldName = "SATTEKHARACIKLAMA3"
       colSATTEKHARACIKLAMA3.Name = "colSATTEKHARACIKLAMA3"
       colSATTEKHARACIKLAMA3.Visible = True
       ' 
       ' colSATTEKHAROZKOD
       ' 
       colSATTEKHAROZKOD.Caption = "Özel Kod"
       colSATTEKHAROZKOD.FieldName = "SATTEKHAROZKOD"
       colSATTEKHAROZKOD.Name = "colSATTEKHAROZKOD"
       colSATTEKHAROZKOD.Visible = True
       ' 
       ' BandedGridColumn12
       ' 
       BandedGridColumn12.Caption = "İsk.1 (%)"
       BandedGridColumn12.DisplayFormat.FormatString = "n3"
       BandedGridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       BandedGridColumn12.FieldName = "SATTEKHARISKYUZ1"
       BandedGridColumn12.Name = "BandedGridColumn12"
       BandedGridColumn12.Visible = True
       BandedGridColumn12.Width = 51
       ' 
       ' BandedGridColumn13
       ' 
       BandedGridColumn13.Caption = "İsk.2 (%)"
       BandedGridColumn13.DisplayFormat.FormatString = "n3"
       BandedGridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       BandedGridColumn13.FieldName = "SATTEKHARISKYUZ2"
       BandedGridColumn13.Name = "BandedGridColumn13"
       BandedGridColumn13.Visible = True
       BandedGridColumn13.Width = 50
       ' 
       ' BandedGridColumn14
       ' 
       BandedGridColumn14.Caption = "İsk.3 (%)"
       BandedGridColumn14.DisplayFormat.FormatString = "n3"
       BandedGridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       BandedGridColumn14.FieldName = "SATTEKHARISKYUZ3"
       BandedGridColumn14.Name = "BandedGridColumn14"
       BandedGridColumn14.Visible = True
       BandedGridColumn14.Width = 50
       ' 
       ' GridColumn20
       ' 
       GridColumn20.Caption = "Öz Kütle"
       GridColumn20.DisplayFormat.FormatString = "n2"
       GridColumn20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       GridColumn20.FieldName = "TALMLZOZKUTLE"
       GridColumn20.Name = "GridColumn20"
       GridColumn20.OptionsColumn.ReadOnly = True
       ' 
       ' GridColumn26
       ' 
       GridColumn26.Caption = "Ebat 1"
       GridColumn26.DisplayFormat.FormatString = "n2"
       GridColumn26.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       GridColumn26.FieldName = "TALEBT0"
       GridColumn26.Name = "GridColumn26"
       GridColumn26.OptionsColumn.ReadOnly = True
       ' 
       ' GridColumn33
       ' 
       GridColumn33.Caption = "Ebat 2"
       GridColumn33.DisplayFormat.FormatString = "n2"
       GridColumn33.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       GridColumn33.FieldName = "TALEBT1"
       GridColumn33.Name = "GridColumn33"
       GridColumn33.OptionsColumn.ReadOnly = True
       ' 
       ' GridColumn36
       ' 
       GridColumn36.Caption = "Ebat 3"
       GridColumn36.DisplayFormat.FormatString = "n2"
       GridColumn36.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       GridColumn36.FieldName = "TALEBT2"
       GridColumn36.Name = "GridColumn36"
       GridColumn36.OptionsColumn.ReadOnly = True
       ' 
       ' GridColumn37
       ' 
       GridColumn37.Caption = "Ebat 4"
       GridColumn37.DisplayFormat.FormatString = "n2"
       GridColumn37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       GridColumn37.FieldName = "TALEBT3"
       GridColumn37.Name = "GridColumn37"
       GridColumn37.OptionsColumn.ReadOnly = True
       ' 
       ' GridColumn38
       ' 
       GridColumn38.Caption = "Birim Ağırlığı"
       GridColumn38.DisplayFormat.FormatString = "n2"
       GridColumn38.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       GridColumn38.FieldName = "TALTOPBRMAGR"
       GridColumn38.Name = "GridColumn38"
       GridColumn38.OptionsColumn.ReadOnly = True
       ' 
       ' GridColumn39
       ' 
       GridColumn39.Caption = "Toplam Ağırlık"
       GridColumn39.DisplayFormat.FormatString = "n2"
       GridColumn39.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       GridColumn39.FieldName = "TALTOPAGR"
       GridColumn39.Name = "GridColumn39"
       GridColumn39.OptionsColumn.ReadOnly = True
       ' 
       ' BandedGridColumn15
       ' 
       BandedGridColumn15.Caption = "Kdv Tutarı"
       BandedGridColumn15.FieldName = "SATTEKHARKDVTUTARI"
       BandedGridColumn15.Name = "BandedGridColumn15"
       BandedGridColumn15.OptionsColumn.AllowEdit = False
       BandedGridColumn15.OptionsColumn.ShowInCustomizationForm = False
       ' 
       ' BandedGridColumn16
       ' 
       BandedGridColumn16.Caption = "Kdv Matrahı"
       BandedGridColumn16.FieldName = "SATTEKHARKDVMATRAHI"
       BandedGridColumn16.Name = "BandedGridColumn16"
       BandedGridColumn16.OptionsColumn.AllowEdit = False
       BandedGridColumn16.OptionsColumn.ShowInCustomizationForm = False
       ' 
       ' BandedGridColumn17
       ' 
       BandedGridColumn17.Caption = "İndirim Toplamı"
       BandedGridColumn17.FieldName = "SATTEKHARINDTOP"
       BandedGridColumn17.Name = "BandedGridColumn17"
       BandedGridColumn17.OptionsColumn.AllowEdit = False
       BandedGridColumn17.OptionsColumn.ShowInCustomizationForm = False
       ' 
       ' BandedGridColumn18
       ' 
       BandedGridColumn18.Caption = "Toplam Tutar"
       BandedGridColumn18.FieldName = "SATTEKHARGENTOP"
       BandedGridColumn18.Name = "BandedGridColumn18"
       BandedGridColumn18.OptionsColumn.AllowEdit = False
       BandedGridColumn18.OptionsColumn.ShowInCustomizationForm = False
       ' 
       ' colTALTAKIPNO
       ' 
       colTALTAKIPNO.Caption = "Takip No"
       colTALTAKIPNO.FieldName = "TALTAKIPNO"
       colTALTAKIPNO.Name = "colTALTAKIPNO"
       colTALTAKIPNO.OptionsColumn.AllowEdit = False
       colTALTAKIPNO.Visible = True
       ' 
       ' RepositoryItemLookUpEdit1
       ' 
       RepositoryItemLookUpEdit1.AutoHeight = False
       RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
       RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "Name3", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Durumlar")})
       RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
       ' 
       ' GroupControl1
       ' 
       GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), Image)
       GroupControl1.Controls.Add(GridControl2)
       GroupControl1.Controls.Add(StandaloneBarDockControl2)
       GroupControl1.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
       GroupControl1.Dock = DockStyle.Fill
       GroupControl1.Location = New Point(0, 0)
       GroupControl1.Name = "GroupControl1"
       GroupControl1.Size = New Size(1298, 512)
       GroupControl1.TabIndex = 1
       GroupControl1.Text = "Teklif Kalemleri"
       ' 
       ' StandaloneBarDockControl2
       ' 
       StandaloneBarDockControl2.CausesValidation = False
       StandaloneBarDockControl2.Dock = DockStyle.Top
       StandaloneBarDockControl2.Location = New Point(2, 21)
       StandaloneBarDockControl2.Manager = BarManager1
       StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
       StandaloneBarDockControl2.Size = New Size(1294, 25)
       StandaloneBarDockControl2.Text = "StandaloneBarDockControl2"
       ' 
       ' BarManager1
       ' 
       BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Bar1, Bar2})
       BarManager1.DockControls.Add(barDockControlTop)
       BarManager1.DockControls.Add(barDockControlBottom)
       BarManager1.DockControls.Add(barDockControlLeft)
       BarManager1.DockControls.Add(barDockControlRight)
       BarManager1.DockControls.Add(StandaloneBarDockControl1)
       BarManager1.DockControls.Add(StandaloneBarDockControl2)
       BarManager1.Form = Me
       BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {btnSatirEkle, btnSatirSil, btnBarTedarikBilgi, BarSubItem4, btnBarYeniTedarik, BarButtonItem21, BarSubItem5, BarHeaderItem1, BarHeaderItem2, BarButtonItem24, BarButtonItem25, BarButtonItem26, BarHeaderItem3, btnTalep, btnKartBilgileri, btnCarKart, btnSutunSecimi, btnOtomatikGenislik, btnUrunHar, btnDisaVer})
       BarManager1.MaxItemId = 22
       ' 
       ' Bar1
       ' 
       Bar1.BarName = "Custom 2"
       Bar1.DockCol = 0
       Bar1.DockRow = 0
       Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
       Bar1.FloatLocation = New Point(373, 451)
       Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(btnSatirEkle), New DevExpress.XtraBars.LinkPersistInfo(btnSatirSil), New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem25, True), New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem24), New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem26, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, BarSubItem5, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu)})
       Bar1.OptionsBar.AllowQuickCustomization = False
       Bar1.OptionsBar.DrawDragBorder = False
       Bar1.OptionsBar.UseWholeRow = True
       Bar1.StandaloneBarDockControl = StandaloneBarDockControl1
       Bar1.Text = "Custom 2"
       ' 
       ' btnSatirEkle
       ' 
       btnSatirEkle.Caption = "Satır Ekle"
       btnSatirEkle.Id = 0
       btnSatirEkle.ImageOptions.Image = My.Resources.Resources.separator_16x16
       btnSatirEkle.ImageOptions.LargeImage = CType(resources.GetObject("btnSatirEkle.ImageOptions.LargeImage"), Image)
       btnSatirEkle.ItemShortcut = New DevExpress.XtraBars.BarShortcut(Keys.Control Or Keys.Insert)
       btnSatirEkle.Name = "btnSatirEkle"
       ' 
       ' btnSatirSil
       ' 
       btnSatirSil.Caption = "Satır Sil"
       btnSatirSil.Id = 1
       btnSatirSil.ImageOptions.Image = My.Resources.Resources.none_16x16
       btnSatirSil.ImageOptions.LargeImage = My.Resources.Resources.none_32x32
       btnSatirSil.ItemShortcut = New DevExpress.XtraBars.BarShortcut(Keys.Control Or Keys.Delete)
       btnSatirSil.Name = "btnSatirSil"
       ' 
       ' BarButtonItem25
       ' 
       BarButtonItem25.Caption = "Otomatik Genişlet"
       BarButtonItem25.Id = 12
       BarButtonItem25.ImageOptions.Image = My.Resources.Resources.bestfit_16x16
       BarButtonItem25.ImageOptions.LargeImage = My.Resources.Resources.bestfit_32x32
       BarButtonItem25.Name = "BarButtonItem25"
       ' 
       ' BarButtonItem24
       ' 
       BarButtonItem24.Caption = "Dışa Ver"
       BarButtonItem24.Id = 11
       BarButtonItem24.ImageOptions.Image = CType(resources.GetObject("BarButtonItem24.ImageOptions.Image"), Image)
       BarButtonItem24.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem24.ImageOptions.LargeImage"), Image)
       BarButtonItem24.Name = "BarButtonItem24"
       ' 
       ' BarButtonItem26
       ' 
       BarButtonItem26.Caption = "Sütun Seçimi"
       BarButtonItem26.Id = 13
       BarButtonItem26.ImageOptions.Image = My.Resources.Resources.customizegrid_16x16
       BarButtonItem26.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem26.ImageOptions.LargeImage"), Image)
       BarButtonItem26.Name = "BarButtonItem26"
       ' 
       ' BarSubItem5
       ' 
       BarSubItem5.Caption = "Aktivite"
       BarSubItem5.Id = 7
       BarSubItem5.ImageOptions.Image = CType(resources.GetObject("BarSubItem5.ImageOptions.Image"), Image)
       BarSubItem5.ImageOptions.LargeImage = CType(resources.GetObject("BarSubItem5.ImageOptions.LargeImage"), Image)
       BarSubItem5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(BarHeaderItem2), New DevExpress.XtraBars.LinkPersistInfo(btnBarYeniTedarik), New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem21), New DevExpress.XtraBars.LinkPersistInfo(btnBarTedarikBilgi, True)})
       BarSubItem5.Name = "BarSubItem5"
       BarSubItem5.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
       BarSubItem5.VisibleInSearchMenu = False
       ' 
       ' BarHeaderItem2
       ' 
       BarHeaderItem2.Caption = "Tedarikçi"
       BarHeaderItem2.Id = 9
       BarHeaderItem2.Name = "BarHeaderItem2"
       ' 
       ' btnBarYeniTedarik
       ' 
       btnBarYeniTedarik.Caption = "Yeni Tedarikçi"
       btnBarYeniTedarik.Id = 4
       btnBarYeniTedarik.Name = "btnBarYeniTedarik"
       ' 
       ' BarButtonItem21
       ' 
       BarButtonItem21.Caption = "Yeni Tedarikçi Adayı"
       BarButtonItem21.Id = 5
       BarButtonItem21.Name = "BarButtonItem21"
       ' 
       ' btnBarTedarikBilgi
       ' 
       btnBarTedarikBilgi.Caption = "Tedarikçi Bilgileri"
       btnBarTedarikBilgi.Id = 2
       btnBarTedarikBilgi.Name = "btnBarTedarikBilgi"
       ' 
       ' StandaloneBarDockControl1
       ' 
       StandaloneBarDockControl1.CausesValidation = False
       StandaloneBarDockControl1.Dock = DockStyle.Top
       StandaloneBarDockControl1.Location = New Point(2, 21)
       StandaloneBarDockControl1.Manager = BarManager1
       StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
       StandaloneBarDockControl1.Size = New Size(1719, 28)
       StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
       ' 
       ' Bar2
       ' 
       Bar2.BarName = "Custom 3"
       Bar2.DockCol = 0
       Bar2.DockRow = 0
       Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
       Bar2.FloatLocation = New Point(348, 345)
       Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, btnTalep, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, btnKartBilgileri, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, btnUrunHar, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, btnCarKart, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, btnSutunSecimi, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard), New DevExpress.XtraBars.LinkPersistInfo(btnOtomatikGenislik), New DevExpress.XtraBars.LinkPersistInfo(btnDisaVer)})
       Bar2.OptionsBar.AllowQuickCustomization = False
       Bar2.OptionsBar.DrawBorder = False
       Bar2.OptionsBar.UseWholeRow = True
       Bar2.StandaloneBarDockControl = StandaloneBarDockControl2
       Bar2.Text = "Custom 3"
       ' 
       ' btnTalep
       ' 
       btnTalep.Caption = "Talep Bilgileri"
       btnTalep.Enabled = False
       btnTalep.Id = 15
       btnTalep.ImageOptions.Image = CType(resources.GetObject("btnTalep.ImageOptions.Image"), Image)
       btnTalep.Name = "btnTalep"
       ' 
       ' btnKartBilgileri
       ' 
       btnKartBilgileri.Caption = "Kart Bilgileri"
       btnKartBilgileri.Enabled = False
       btnKartBilgileri.Id = 16
       btnKartBilgileri.ImageOptions.Image = CType(resources.GetObject("btnKartBilgileri.ImageOptions.Image"), Image)
       btnKartBilgileri.ImageOptions.LargeImage = CType(resources.GetObject("btnKartBilgileri.ImageOptions.LargeImage"), Image)
       btnKartBilgileri.Name = "btnKartBilgileri"
       ' 
       ' btnUrunHar
       ' 
       btnUrunHar.Caption = "Ürün Hareketleri"
       btnUrunHar.Id = 20
       btnUrunHar.ImageOptions.Image = CType(resources.GetObject("btnUrunHar.ImageOptions.Image"), Image)
       btnUrunHar.Name = "btnUrunHar"
       btnUrunHar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
       ' 
       ' btnCarKart
       ' 
       btnCarKart.Caption = "Müşteri Kartı"
       btnCarKart.Enabled = False
       btnCarKart.Id = 17
       btnCarKart.ImageOptions.Image = CType(resources.GetObject("btnCarKart.ImageOptions.Image"), Image)
       btnCarKart.Name = "btnCarKart"
       ' 
       ' btnSutunSecimi
       ' 
       btnSutunSecimi.Caption = "Sütun Seçimi"
       btnSutunSecimi.Id = 18
       btnSutunSecimi.ImageOptions.Image = My.Resources.Resources.customizegrid_16x16
       btnSutunSecimi.ImageOptions.LargeImage = CType(resources.GetObject("btnSutunSecimi.ImageOptions.LargeImage"), Image)
       btnSutunSecimi.Name = "btnSutunSecimi"
       ' 
       ' btnOtomatikGenislik
       ' 
       btnOtomatikGenislik.Caption = "Otomatik Genişlik"
       btnOtomatikGenislik.Id = 19
       btnOtomatikGenislik.ImageOptions.Image = CType(resources.GetObject("btnOtomatikGenislik.ImageOptions.Image"), Image)
       btnOtomatikGenislik.ImageOptions.LargeImage = CType(resources.GetObject("btnOtomatikGenislik.ImageOptions.LargeImage"), Image)
       btnOtomatikGenislik.ItemShortcut = New DevExpress.XtraBars.BarShortcut(Keys.Control Or Keys.Shift Or Keys.D)
       btnOtomatikGenislik.Name = "btnOtomatikGenislik"
       ' 
       ' btnDisaVer
       ' 
       btnDisaVer.Caption = "Dışa Ver"
       btnDisaVer.Id = 21
       btnDisaVer.ImageOptions.Image = My.Resources.Resources.exportfile_16x16
       btnDisaVer.ImageOptions.LargeImage = My.Resources.Resources.exportfile_32x32
       btnDisaVer.Name = "btnDisaVer"
       ' 
       ' barDockControlTop
       ' 
       barDockControlTop.CausesValidation = False
       barDockControlTop.Dock = DockStyle.Top
       barDockControlTop.Location = New Point(0, 0)
       barDockControlTop.Manager = BarManager1
       barDockControlTop.Size = New Size(1725, 0)
       ' 
       ' barDockControlBottom
       ' 
       barDockControlBottom.CausesValidation = False
       barDockControlBottom.Dock = DockStyle.Bottom
       barDockControlBottom.Location = New Point(0, 811)
       barDockControlBottom.Manager = BarManager1
       barDockControlBottom.Size = New Size(1725, 0)
       ' 
       ' barDockControlLeft
       ' 
       barDockControlLeft.CausesValidation = False
       barDockControlLeft.Dock = DockStyle.Left
       barDockControlLeft.Location = New Point(0, 0)
       barDockControlLeft.Manager = BarManager1
       barDockControlLeft.Size = New Size(0, 811)
       ' 
       ' barDockControlRight
       ' 
       barDockControlRight.CausesValidation = False
       barDockControlRight.Dock = DockStyle.Right
       barDockControlRight.Location = New Point(1725, 0)
       barDockControlRight.Manager = BarManager1
       barDockControlRight.Size = New Size(0, 811)
       ' 
       ' BarSubItem4
       ' 
       BarSubItem4.Caption = "Yeni Tedarikçi"
       BarSubItem4.Id = 3
       BarSubItem4.ImageOptions.Image = CType(resources.GetObject("BarSubItem4.ImageOptions.Image"), Image)
       BarSubItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarSubItem4.ImageOptions.LargeImage"), Image)
       BarSubItem4.Name = "BarSubItem4"
       ' 
       ' BarHeaderItem1
       ' 
       BarHeaderItem1.Caption = "Aktivite"
       BarHeaderItem1.Id = 8
       BarHeaderItem1.Name = "BarHeaderItem1"
       ' 
       ' BarHeaderItem3
       ' 
       BarHeaderItem3.Caption = "Grid İşlemleri"
       BarHeaderItem3.Id = 14
       BarHeaderItem3.Name = "BarHeaderItem3"
       ' 
       ' LabelControl8
       ' 
       LabelControl8.Location = New Point(350, 87)
       LabelControl8.Name = "LabelControl8"
       LabelControl8.Size = New Size(78, 13)
       LabelControl8.TabIndex = 17
       LabelControl8.Text = "Tedarikçi Ünvanı"
       ' 
       ' txtTedYetkili
       ' 
       txtTedYetkili.EnterMoveNextControl = True
       txtTedYetkili.Location = New Point(440, 108)
       txtTedYetkili.Name = "txtTedYetkili"
       txtTedYetkili.Properties.MaxLength = 80
       txtTedYetkili.Size = New Size(392, 20)
       txtTedYetkili.TabIndex = 8
       ' 
       ' LabelControl9
       ' 
       LabelControl9.Location = New Point(350, 111)
       LabelControl9.Name = "LabelControl9"
       LabelControl9.Size = New Size(72, 13)
       LabelControl9.TabIndex = 16
       LabelControl9.Text = "Tedarikçi Yetkili"
       ' 
       ' txtTedUnvan
       ' 
       txtTedUnvan.Enabled = False
       txtTedUnvan.EnterMoveNextControl = True
       txtTedUnvan.Location = New Point(440, 84)
       txtTedUnvan.Name = "txtTedUnvan"
       txtTedUnvan.Properties.MaxLength = 80
       txtTedUnvan.Size = New Size(392, 20)
       txtTedUnvan.TabIndex = 7
       ' 
       ' LabelControl6
       ' 
       LabelControl6.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
       LabelControl6.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
       LabelControl6.Location = New Point(11, 14)
       LabelControl6.Name = "LabelControl6"
       LabelControl6.Size = New Size(24, 13)
       LabelControl6.TabIndex = 14
       LabelControl6.Text = "Tarih"
       ' 
       ' txtTedKodTip
       ' 
       txtTedKodTip.EditValue = "Kayıtlı"
       txtTedKodTip.Enabled = False
       txtTedKodTip.Location = New Point(650, 59)
       txtTedKodTip.Name = "txtTedKodTip"
       txtTedKodTip.Size = New Size(45, 20)
       txtTedKodTip.TabIndex = 18
       ' 
       ' txtTedKod
       ' 
       txtTedKod.EnterMoveNextControl = True
       txtTedKod.Location = New Point(440, 59)
       txtTedKod.Name = "txtTedKod"
       txtTedKod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus, "", 25, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(Keys.Alt Or Keys.Enter), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
       txtTedKod.Properties.MaxLength = 40
       txtTedKod.Properties.NullValuePrompt = "Tedarikçi Seçiniz ..."
       txtTedKod.Size = New Size(204, 20)
       txtTedKod.TabIndex = 6
       ' 
       ' PanelControl1
       ' 
       PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
       PanelControl1.Controls.Add(txtRefNo)
       PanelControl1.Controls.Add(txtEvrakNo)
       PanelControl1.Controls.Add(txtTarih)
       PanelControl1.Controls.Add(LabelControl3)
       PanelControl1.Controls.Add(LabelControl6)
       PanelControl1.Dock = DockStyle.Top
       PanelControl1.Location = New Point(0, 0)
       PanelControl1.Name = "PanelControl1"
       PanelControl1.Padding = New Padding(3)
       PanelControl1.Size = New Size(1723, 65)
       PanelControl1.TabIndex = 0
       ' 
       ' txtRefNo
       ' 
       txtRefNo.Location = New Point(822, 7)
       txtRefNo.MenuManager = RibbonControl1
       txtRefNo.Name = "txtRefNo"
       txtRefNo.Size = New Size(100, 20)
       txtRefNo.TabIndex = 27
       txtRefNo.Visible = False
       ' 
       ' txtEvrakNo
       ' 
       txtEvrakNo.EnterMoveNextControl = True
       txtEvrakNo.Location = New Point(69, 37)
       txtEvrakNo.MenuManager = RibbonControl1
       txtEvrakNo.Name = "txtEvrakNo"
       txtEvrakNo.Size = New Size(153, 20)
       txtEvrakNo.TabIndex = 1
       ' 
       ' txtTarih
       ' 
       txtTarih.EditValue = Nothing
       txtTarih.EnterMoveNextControl = True
       txtTarih.Location = New Point(69, 11)
       txtTarih.MenuManager = RibbonControl1
       txtTarih.Name = "txtTarih"
       txtTarih.Properties.AutoHeight = False
       EditorButtonImageOptions2.Image = My.Resources.Resources.adateoccurring_16x16
       txtTarih.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
       txtTarih.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
       txtTarih.Size = New Size(153, 20)
       txtTarih.TabIndex = 0
       ' 
       ' LabelControl3
       ' 
       LabelControl3.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
       LabelControl3.Location = New Point(11, 40)
       LabelControl3.Name = "LabelControl3"
       LabelControl3.Size = New Size(41, 13)
       LabelControl3.TabIndex = 14
       LabelControl3.Text = "Teklif No"
       ' 
       ' txtDovKod
       ' 
       txtDovKod.EnterMoveNextControl = True
       txtDovKod.Location = New Point(669, 160)
       txtDovKod.Name = "txtDovKod"
       txtDovKod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
       txtDovKod.Properties.Items.AddRange(New Object() {"", "USD", "EURO", "TL"})
       txtDovKod.Size = New Size(122, 20)
       txtDovKod.TabIndex = 12
       ' 
       ' txtDovKuru
       ' 
       txtDovKuru.EnterMoveNextControl = True
       txtDovKuru.Location = New Point(669, 184)
       txtDovKuru.Name = "txtDovKuru"
       txtDovKuru.Properties.Appearance.Options.UseTextOptions = True
       txtDovKuru.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
       txtDovKuru.Properties.DisplayFormat.FormatString = "n4"
       txtDovKuru.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtDovKuru.Properties.EditFormat.FormatString = "n4"
       txtDovKuru.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtDovKuru.Properties.Mask.EditMask = "n4"
       txtDovKuru.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
       txtDovKuru.Properties.Mask.UseMaskAsDisplayFormat = True
       txtDovKuru.Properties.NullText = "0,0000"
       txtDovKuru.Size = New Size(122, 20)
       txtDovKuru.TabIndex = 13
       ' 
       ' txtVadeGun
       ' 
       txtVadeGun.EnterMoveNextControl = True
       txtVadeGun.Location = New Point(440, 160)
       txtVadeGun.Name = "txtVadeGun"
       txtVadeGun.Properties.Appearance.Options.UseTextOptions = True
       txtVadeGun.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
       txtVadeGun.Properties.DisplayFormat.FormatString = "n0"
       txtVadeGun.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtVadeGun.Properties.EditFormat.FormatString = "n0"
       txtVadeGun.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtVadeGun.Properties.Mask.EditMask = "n0"
       txtVadeGun.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
       txtVadeGun.Properties.Mask.UseMaskAsDisplayFormat = True
       txtVadeGun.Properties.NullText = "0"
       txtVadeGun.Size = New Size(122, 20)
       txtVadeGun.TabIndex = 2
       ' 
       ' txtVadeTAr
       ' 
       txtVadeTAr.EditValue = Nothing
       txtVadeTAr.EnterMoveNextControl = True
       txtVadeTAr.Location = New Point(440, 184)
       txtVadeTAr.Name = "txtVadeTAr"
       txtVadeTAr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
       txtVadeTAr.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
       txtVadeTAr.Size = New Size(122, 20)
       txtVadeTAr.TabIndex = 3
       ' 
       ' LabelControl17
       ' 
       LabelControl17.Location = New Point(588, 187)
       LabelControl17.Name = "LabelControl17"
       LabelControl17.Size = New Size(51, 13)
       LabelControl17.TabIndex = 14
       LabelControl17.Text = "Döviz Kuru"
       ' 
       ' LabelControl16
       ' 
       LabelControl16.Location = New Point(588, 163)
       LabelControl16.Name = "LabelControl16"
       LabelControl16.Size = New Size(53, 13)
       LabelControl16.TabIndex = 14
       LabelControl16.Text = "Döviz Kodu"
       ' 
       ' LabelControl15
       ' 
       LabelControl15.Location = New Point(350, 186)
       LabelControl15.Name = "LabelControl15"
       LabelControl15.Size = New Size(53, 13)
       LabelControl15.TabIndex = 14
       LabelControl15.Text = "Vade Tarihi"
       ' 
       ' LabelControl2
       ' 
       LabelControl2.Location = New Point(350, 163)
       LabelControl2.Name = "LabelControl2"
       LabelControl2.Size = New Size(46, 13)
       LabelControl2.TabIndex = 14
       LabelControl2.Text = "Vade Gün"
       ' 
       ' txtTeslimatSekli
       ' 
       txtTeslimatSekli.EnterMoveNextControl = True
       txtTeslimatSekli.Location = New Point(440, 33)
       txtTeslimatSekli.Name = "txtTeslimatSekli"
       txtTeslimatSekli.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
       txtTeslimatSekli.Properties.Items.AddRange(New Object() {"", "Fabrika Teslim", "Müşteri Teslim"})
       txtTeslimatSekli.Size = New Size(122, 20)
       txtTeslimatSekli.TabIndex = 5
       ' 
       ' txtOdemeSekli
       ' 
       txtOdemeSekli.EnterMoveNextControl = True
       txtOdemeSekli.Location = New Point(440, 9)
       txtOdemeSekli.MenuManager = RibbonControl1
       txtOdemeSekli.Name = "txtOdemeSekli"
       txtOdemeSekli.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
       txtOdemeSekli.Properties.Items.AddRange(New Object() {"", "Vadeli", "Nakit & Kredi Kartı", "Çek", "Senet", "EFT & Havale"})
       txtOdemeSekli.Size = New Size(122, 20)
       txtOdemeSekli.TabIndex = 4
       ' 
       ' LabelControl5
       ' 
       LabelControl5.Location = New Point(350, 36)
       LabelControl5.Name = "LabelControl5"
       LabelControl5.Size = New Size(63, 13)
       LabelControl5.TabIndex = 14
       LabelControl5.Text = "Teslimat Şekli"
       ' 
       ' LabelControl4
       ' 
       LabelControl4.Location = New Point(350, 12)
       LabelControl4.Name = "LabelControl4"
       LabelControl4.Size = New Size(58, 13)
       LabelControl4.TabIndex = 14
       LabelControl4.Text = "Ödeme Şekli"
       ' 
       ' LabelControl1
       ' 
       LabelControl1.Location = New Point(350, 62)
       LabelControl1.Name = "LabelControl1"
       LabelControl1.Size = New Size(69, 13)
       LabelControl1.TabIndex = 14
       LabelControl1.Text = "Tedarikçi Kodu"
       ' 
       ' imageSlider1
       ' 
       imageSlider1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
       imageSlider1.Dock = DockStyle.Fill
       imageSlider1.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
       imageSlider1.Location = New Point(2, 21)
       imageSlider1.Name = "imageSlider1"
       imageSlider1.Size = New Size(950, 112)
       imageSlider1.TabIndex = 22
       imageSlider1.Text = "ımageSlider1"
       ' 
       ' GroupControl2
       ' 
       GroupControl2.Controls.Add(TabPane1)
       GroupControl2.Dock = DockStyle.Bottom
       GroupControl2.Location = New Point(0, 577)
       GroupControl2.Name = "GroupControl2"
       GroupControl2.ShowCaption = False
       GroupControl2.Size = New Size(1723, 139)
       GroupControl2.TabIndex = 2
       GroupControl2.Text = "GroupControl2"
       ' 
       ' TabPane1
       ' 
       TabPane1.Controls.Add(SplitContainerControl2)
       TabPane1.Dock = DockStyle.Fill
       TabPane1.Location = New Point(2, 2)
       TabPane1.Name = "TabPane1"
       TabPane1.PageProperties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
       TabPane1.RegularSize = New Size(1719, 135)
       TabPane1.SelectedPage = Nothing
       TabPane1.Size = New Size(1719, 135)
       TabPane1.TabIndex = 1
       TabPane1.Text = "TabPane1"
       ' 
       ' SplitContainerControl2
       ' 
       SplitContainerControl2.Dock = DockStyle.Fill
       SplitContainerControl2.Location = New Point(0, 0)
       SplitContainerControl2.Name = "SplitContainerControl2"
       ' 
       ' SplitContainerControl2.Panel1
       ' 
       SplitContainerControl2.Panel1.Controls.Add(GroupControl25)
       SplitContainerControl2.Panel1.Controls.Add(GroupControl4)
       SplitContainerControl2.Panel1.Text = "Panel1"
       ' 
       ' SplitContainerControl2.Panel2
       ' 
       SplitContainerControl2.Panel2.Controls.Add(GroupControl5)
       SplitContainerControl2.Panel2.Text = "Panel2"
       SplitContainerControl2.Size = New Size(1719, 135)
       SplitContainerControl2.SplitterPosition = 755
       SplitContainerControl2.TabIndex = 0
       ' 
       ' GroupControl25
       ' 
       GroupControl25.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl25.CaptionImageOptions.Image"), Image)
       GroupControl25.Controls.Add(LabelControl23)
       GroupControl25.Controls.Add(lblOzkod1)
       GroupControl25.Controls.Add(lblOzkod2)
       GroupControl25.Controls.Add(lblOzkod3)
       GroupControl25.Controls.Add(txtOzkod1)
       GroupControl25.Controls.Add(txtOzkod2)
       GroupControl25.Controls.Add(txtOzkod3)
       GroupControl25.Location = New Point(412, 0)
       GroupControl25.Name = "GroupControl25"
       GroupControl25.Size = New Size(343, 135)
       GroupControl25.TabIndex = 15
       GroupControl25.Text = "Özel Kodlar"
       ' 
       ' LabelControl23
       ' 
       LabelControl23.Location = New Point(8, 181)
       LabelControl23.Name = "LabelControl23"
       LabelControl23.Size = New Size(51, 13)
       LabelControl23.TabIndex = 31
       LabelControl23.Text = "Özel Kod 5"
       ' 
       ' lblOzkod1
       ' 
       lblOzkod1.Location = New Point(7, 36)
       lblOzkod1.Margin = New Padding(4)
       lblOzkod1.Name = "lblOzkod1"
       lblOzkod1.Size = New Size(51, 13)
       lblOzkod1.TabIndex = 2000000043
       lblOzkod1.Text = "Özel Kod 1"
       ' 
       ' lblOzkod2
       ' 
       lblOzkod2.Location = New Point(7, 61)
       lblOzkod2.Margin = New Padding(4)
       lblOzkod2.Name = "lblOzkod2"
       lblOzkod2.Size = New Size(51, 13)
       lblOzkod2.TabIndex = 2000000042
       lblOzkod2.Text = "Özel Kod 2"
       ' 
       ' lblOzkod3
       ' 
       lblOzkod3.Location = New Point(7, 85)
       lblOzkod3.Margin = New Padding(4)
       lblOzkod3.Name = "lblOzkod3"
       lblOzkod3.Size = New Size(51, 13)
       lblOzkod3.TabIndex = 2000000041
       lblOzkod3.Text = "Özel Kod 3"
       ' 
       ' txtOzkod1
       ' 
       txtOzkod1.EnterMoveNextControl = True
       txtOzkod1.Location = New Point(127, 33)
       txtOzkod1.Margin = New Padding(4)
       txtOzkod1.Name = "txtOzkod1"
       txtOzkod1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus, "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(Keys.Alt Or Keys.Enter), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
       txtOzkod1.Properties.MaxLength = 40
       txtOzkod1.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[False]
       txtOzkod1.Size = New Size(209, 20)
       txtOzkod1.TabIndex = 0
       ' 
       ' txtOzkod2
       ' 
       txtOzkod2.EnterMoveNextControl = True
       txtOzkod2.Location = New Point(127, 58)
       txtOzkod2.Margin = New Padding(4)
       txtOzkod2.Name = "txtOzkod2"
       txtOzkod2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus, "", -1, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(Keys.Alt Or Keys.Enter), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
       txtOzkod2.Properties.MaxLength = 40
       txtOzkod2.Size = New Size(209, 20)
       txtOzkod2.TabIndex = 1
       ' 
       ' txtOzkod3
       ' 
       txtOzkod3.EnterMoveNextControl = True
       txtOzkod3.Location = New Point(127, 82)
       txtOzkod3.Margin = New Padding(4)
       txtOzkod3.Name = "txtOzkod3"
       txtOzkod3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus, "", -1, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(Keys.Alt Or Keys.Enter), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
       txtOzkod3.Properties.MaxLength = 40
       txtOzkod3.Size = New Size(209, 20)
       txtOzkod3.TabIndex = 2
       ' 
       ' GroupControl4
       ' 
       GroupControl4.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl4.CaptionImageOptions.Image"), Image)
       GroupControl4.Controls.Add(txtNot)
       GroupControl4.Dock = DockStyle.Left
       GroupControl4.Location = New Point(0, 0)
       GroupControl4.Name = "GroupControl4"
       GroupControl4.Size = New Size(412, 135)
       GroupControl4.TabIndex = 1
       GroupControl4.Text = "Teklif Notu"
       ' 
       ' txtNot
       ' 
       txtNot.Dock = DockStyle.Fill
       txtNot.Location = New Point(2, 21)
       txtNot.MenuManager = RibbonControl1
       txtNot.Name = "txtNot"
       txtNot.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
       txtNot.Properties.MaxLength = 300
       txtNot.Size = New Size(408, 112)
       txtNot.TabIndex = 0
       ' 
       ' GroupControl5
       ' 
       GroupControl5.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl5.CaptionImageOptions.Image"), Image)
       GroupControl5.Controls.Add(imageSlider1)
       GroupControl5.Dock = DockStyle.Fill
       GroupControl5.Location = New Point(0, 0)
       GroupControl5.Name = "GroupControl5"
       GroupControl5.Size = New Size(954, 135)
       GroupControl5.TabIndex = 23
       GroupControl5.Text = "Doküman"
       ' 
       ' PanelControl3
       ' 
       PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
       PanelControl3.Controls.Add(LabelControl7)
       PanelControl3.Controls.Add(SeparatorControl1)
       PanelControl3.Controls.Add(LabelControl20)
       PanelControl3.Controls.Add(LabelControl21)
       PanelControl3.Controls.Add(txtTopGenel)
       PanelControl3.Controls.Add(LabelControl11)
       PanelControl3.Controls.Add(txtDovTopGenel)
       PanelControl3.Controls.Add(LabelControl12)
       PanelControl3.Controls.Add(txtTopKdv)
       PanelControl3.Controls.Add(LabelControl18)
       PanelControl3.Controls.Add(txtDovTopKdv)
       PanelControl3.Controls.Add(LabelControl19)
       PanelControl3.Controls.Add(txtTopMatrah)
       PanelControl3.Controls.Add(txtDovToplam)
       PanelControl3.Controls.Add(txtDovTopMatrah)
       PanelControl3.Controls.Add(txtTopToplam)
       PanelControl3.Controls.Add(txtTopInd)
       PanelControl3.Controls.Add(txtDovTopInd)
       PanelControl3.Location = New Point(11, 3)
       PanelControl3.Name = "PanelControl3"
       PanelControl3.Size = New Size(320, 154)
       PanelControl3.TabIndex = 12
       ' 
       ' LabelControl7
       ' 
       LabelControl7.Anchor = AnchorStyles.Top Or AnchorStyles.Right
       LabelControl7.Appearance.Font = New Font("Calibri", 8.75F, FontStyle.Bold)
       LabelControl7.Appearance.Options.UseFont = True
       LabelControl7.Location = New Point(8, 34)
       LabelControl7.Name = "LabelControl7"
       LabelControl7.Size = New Size(66, 14)
       LabelControl7.TabIndex = 1
       LabelControl7.Text = "Toplam Tutar"
       LabelControl7.Visible = False
       ' 
       ' SeparatorControl1
       ' 
       SeparatorControl1.Anchor = AnchorStyles.Top Or AnchorStyles.Right
       SeparatorControl1.Location = New Point(97, 23)
       SeparatorControl1.Name = "SeparatorControl1"
       SeparatorControl1.Padding = New Padding(0)
       SeparatorControl1.Size = New Size(218, 5)
       SeparatorControl1.TabIndex = 4
       SeparatorControl1.Visible = False
       ' 
       ' LabelControl20
       ' 
       LabelControl20.Anchor = AnchorStyles.Top Or AnchorStyles.Right
       LabelControl20.Appearance.Font = New Font("Tahoma", 8.75F, FontStyle.Bold)
       LabelControl20.Appearance.Options.UseFont = True
       LabelControl20.Location = New Point(106, 8)
       LabelControl20.Name = "LabelControl20"
       LabelControl20.Size = New Size(84, 14)
       LabelControl20.TabIndex = 1
       LabelControl20.Text = "Döviz Toplamı"
       LabelControl20.Visible = False
       ' 
       ' LabelControl21
       ' 
       LabelControl21.Anchor = AnchorStyles.Top Or AnchorStyles.Right
       LabelControl21.Appearance.Font = New Font("Tahoma", 8.75F, FontStyle.Bold)
       LabelControl21.Appearance.Options.UseFont = True
       LabelControl21.Location = New Point(225, 7)
       LabelControl21.Name = "LabelControl21"
       LabelControl21.Size = New Size(65, 14)
       LabelControl21.TabIndex = 1
       LabelControl21.Text = "TL Toplamı"
       LabelControl21.Visible = False
       ' 
       ' txtTopGenel
       ' 
       txtTopGenel.Anchor = AnchorStyles.Top Or AnchorStyles.Right
       txtTopGenel.Location = New Point(208, 126)
       txtTopGenel.Name = "txtTopGenel"
       txtTopGenel.Properties.Appearance.BackColor = SystemColors.Info
       txtTopGenel.Properties.Appearance.Options.UseBackColor = True
       txtTopGenel.Properties.Appearance.Options.UseTextOptions = True
       txtTopGenel.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
       txtTopGenel.Properties.DisplayFormat.FormatString = "n2"
       txtTopGenel.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtTopGenel.Properties.EditFormat.FormatString = "n2"
       txtTopGenel.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtTopGenel.Properties.Mask.EditMask = "n2"
       txtTopGenel.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
       txtTopGenel.Properties.Mask.UseMaskAsDisplayFormat = True
       txtTopGenel.Properties.NullText = "0,00"
       txtTopGenel.Properties.ReadOnly = True
       txtTopGenel.Size = New Size(107, 20)
       txtTopGenel.TabIndex = 11
       txtTopGenel.Visible = False
       ' 
       ' LabelControl11
       ' 
       LabelControl11.Anchor = AnchorStyles.Top Or AnchorStyles.Right
       LabelControl11.Appearance.Font = New Font("Calibri", 8.75F, FontStyle.Bold)
       LabelControl11.Appearance.Options.UseFont = True
       LabelControl11.Location = New Point(8, 58)
       LabelControl11.Name = "LabelControl11"
       LabelControl11.Size = New Size(78, 14)
       LabelControl11.TabIndex = 1
       LabelControl11.Text = "İndirim Toplamı"
       LabelControl11.Visible = False
       ' 
       ' txtDovTopGenel
       ' 
       txtDovTopGenel.Anchor = AnchorStyles.Top Or AnchorStyles.Right
       txtDovTopGenel.Location = New Point(97, 127)
       txtDovTopGenel.Name = "txtDovTopGenel"
       txtDovTopGenel.Properties.Appearance.BackColor = Color.FromArgb(CByte(201), CByte(168), CByte(133))
       txtDovTopGenel.Properties.Appearance.Options.UseBackColor = True
       txtDovTopGenel.Properties.Appearance.Options.UseTextOptions = True
       txtDovTopGenel.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
       txtDovTopGenel.Properties.DisplayFormat.FormatString = "n4"
       txtDovTopGenel.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtDovTopGenel.Properties.EditFormat.FormatString = "n4"
       txtDovTopGenel.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtDovTopGenel.Properties.Mask.EditMask = "n4"
       txtDovTopGenel.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
       txtDovTopGenel.Properties.Mask.UseMaskAsDisplayFormat = True
       txtDovTopGenel.Properties.NullText = "0,0000"
       txtDovTopGenel.Properties.ReadOnly = True
       txtDovTopGenel.Size = New Size(107, 20)
       txtDovTopGenel.TabIndex = 6
       txtDovTopGenel.Visible = False
       ' 
       ' LabelControl12
       ' 
       LabelControl12.Anchor = AnchorStyles.Top Or AnchorStyles.Right
       LabelControl12.Appearance.Font = New Font("Calibri", 8.75F, FontStyle.Bold)
       LabelControl12.Appearance.Options.UseFont = True
       LabelControl12.Location = New Point(8, 82)
       LabelControl12.Name = "LabelControl12"
       LabelControl12.Size = New Size(61, 14)
       LabelControl12.TabIndex = 1
       LabelControl12.Text = "Kdv Matrahı"
       LabelControl12.Visible = False
       ' 
       ' txtTopKdv
       ' 
       txtTopKdv.Anchor = AnchorStyles.Top Or AnchorStyles.Right
       txtTopKdv.Location = New Point(208, 102)
       txtTopKdv.Name = "txtTopKdv"
       txtTopKdv.Properties.Appearance.BackColor = SystemColors.Info
       txtTopKdv.Properties.Appearance.Options.UseBackColor = True
       txtTopKdv.Properties.Appearance.Options.UseTextOptions = True
       txtTopKdv.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
       txtTopKdv.Properties.DisplayFormat.FormatString = "n2"
       txtTopKdv.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtTopKdv.Properties.EditFormat.FormatString = "n2"
       txtTopKdv.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtTopKdv.Properties.Mask.EditMask = "n2"
       txtTopKdv.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
       txtTopKdv.Properties.Mask.UseMaskAsDisplayFormat = True
       txtTopKdv.Properties.NullText = "0,00"
       txtTopKdv.Properties.ReadOnly = True
       txtTopKdv.Size = New Size(107, 20)
       txtTopKdv.TabIndex = 10
       txtTopKdv.Visible = False
       ' 
       ' LabelControl18
       ' 
       LabelControl18.Anchor = AnchorStyles.Top Or AnchorStyles.Right
       LabelControl18.Appearance.Font = New Font("Calibri", 8.75F, FontStyle.Bold)
       LabelControl18.Appearance.Options.UseFont = True
       LabelControl18.Location = New Point(8, 105)
       LabelControl18.Name = "LabelControl18"
       LabelControl18.Size = New Size(51, 14)
       LabelControl18.TabIndex = 1
       LabelControl18.Text = "Kdv Tutarı"
       LabelControl18.Visible = False
       ' 
       ' txtDovTopKdv
       ' 
       txtDovTopKdv.Anchor = AnchorStyles.Top Or AnchorStyles.Right
       txtDovTopKdv.Location = New Point(97, 103)
       txtDovTopKdv.Name = "txtDovTopKdv"
       txtDovTopKdv.Properties.Appearance.BackColor = Color.FromArgb(CByte(201), CByte(168), CByte(133))
       txtDovTopKdv.Properties.Appearance.Options.UseBackColor = True
       txtDovTopKdv.Properties.Appearance.Options.UseTextOptions = True
       txtDovTopKdv.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
       txtDovTopKdv.Properties.DisplayFormat.FormatString = "n4"
       txtDovTopKdv.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtDovTopKdv.Properties.EditFormat.FormatString = "n4"
       txtDovTopKdv.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtDovTopKdv.Properties.Mask.EditMask = "n4"
       txtDovTopKdv.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
       txtDovTopKdv.Properties.Mask.UseMaskAsDisplayFormat = True
       txtDovTopKdv.Properties.NullText = "0,0000"
       txtDovTopKdv.Properties.ReadOnly = True
       txtDovTopKdv.Size = New Size(107, 20)
       txtDovTopKdv.TabIndex = 5
       txtDovTopKdv.Visible = False
       ' 
       ' LabelControl19
       ' 
       LabelControl19.Anchor = AnchorStyles.Top Or AnchorStyles.Right
       LabelControl19.Appearance.Font = New Font("Calibri", 8.75F, FontStyle.Bold)
       LabelControl19.Appearance.Options.UseFont = True
       LabelControl19.Location = New Point(8, 130)
       LabelControl19.Name = "LabelControl19"
       LabelControl19.Size = New Size(69, 14)
       LabelControl19.TabIndex = 1
       LabelControl19.Text = "Genel Toplam"
       LabelControl19.Visible = False
       ' 
       ' txtTopMatrah
       ' 
       txtTopMatrah.Anchor = AnchorStyles.Top Or AnchorStyles.Right
       txtTopMatrah.Location = New Point(208, 78)
       txtTopMatrah.Name = "txtTopMatrah"
       txtTopMatrah.Properties.Appearance.BackColor = SystemColors.Info
       txtTopMatrah.Properties.Appearance.Options.UseBackColor = True
       txtTopMatrah.Properties.Appearance.Options.UseTextOptions = True
       txtTopMatrah.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
       txtTopMatrah.Properties.DisplayFormat.FormatString = "n2"
       txtTopMatrah.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtTopMatrah.Properties.EditFormat.FormatString = "n2"
       txtTopMatrah.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtTopMatrah.Properties.Mask.EditMask = "n2"
       txtTopMatrah.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
       txtTopMatrah.Properties.Mask.UseMaskAsDisplayFormat = True
       txtTopMatrah.Properties.NullText = "0,00"
       txtTopMatrah.Properties.ReadOnly = True
       txtTopMatrah.Size = New Size(107, 20)
       txtTopMatrah.TabIndex = 9
       txtTopMatrah.Visible = False
       ' 
       ' txtDovToplam
       ' 
       txtDovToplam.Anchor = AnchorStyles.Top Or AnchorStyles.Right
       txtDovToplam.Location = New Point(97, 31)
       txtDovToplam.MenuManager = RibbonControl1
       txtDovToplam.Name = "txtDovToplam"
       txtDovToplam.Properties.Appearance.BackColor = Color.FromArgb(CByte(201), CByte(168), CByte(133))
       txtDovToplam.Properties.Appearance.Options.UseBackColor = True
       txtDovToplam.Properties.Appearance.Options.UseTextOptions = True
       txtDovToplam.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
       txtDovToplam.Properties.DisplayFormat.FormatString = "n4"
       txtDovToplam.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtDovToplam.Properties.EditFormat.FormatString = "n4"
       txtDovToplam.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtDovToplam.Properties.Mask.EditMask = "n4"
       txtDovToplam.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
       txtDovToplam.Properties.Mask.UseMaskAsDisplayFormat = True
       txtDovToplam.Properties.NullText = "0,0000"
       txtDovToplam.Properties.ReadOnly = True
       txtDovToplam.Size = New Size(107, 20)
       txtDovToplam.TabIndex = 2
       txtDovToplam.Visible = False
       ' 
       ' txtDovTopMatrah
       ' 
       txtDovTopMatrah.Anchor = AnchorStyles.Top Or AnchorStyles.Right
       txtDovTopMatrah.Location = New Point(97, 79)
       txtDovTopMatrah.Name = "txtDovTopMatrah"
       txtDovTopMatrah.Properties.Appearance.BackColor = Color.FromArgb(CByte(201), CByte(168), CByte(133))
       txtDovTopMatrah.Properties.Appearance.Options.UseBackColor = True
       txtDovTopMatrah.Properties.Appearance.Options.UseTextOptions = True
       txtDovTopMatrah.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
       txtDovTopMatrah.Properties.DisplayFormat.FormatString = "n4"
       txtDovTopMatrah.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtDovTopMatrah.Properties.EditFormat.FormatString = "n4"
       txtDovTopMatrah.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtDovTopMatrah.Properties.Mask.EditMask = "n4"
       txtDovTopMatrah.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
       txtDovTopMatrah.Properties.Mask.UseMaskAsDisplayFormat = True
       txtDovTopMatrah.Properties.NullText = "0,0000"
       txtDovTopMatrah.Properties.ReadOnly = True
       txtDovTopMatrah.Size = New Size(107, 20)
       txtDovTopMatrah.TabIndex = 4
       txtDovTopMatrah.Visible = False
       ' 
       ' txtTopToplam
       ' 
       txtTopToplam.Anchor = AnchorStyles.Top Or AnchorStyles.Right
       txtTopToplam.Location = New Point(208, 30)
       txtTopToplam.Name = "txtTopToplam"
       txtTopToplam.Properties.Appearance.BackColor = SystemColors.Info
       txtTopToplam.Properties.Appearance.Options.UseBackColor = True
       txtTopToplam.Properties.Appearance.Options.UseTextOptions = True
       txtTopToplam.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
       txtTopToplam.Properties.DisplayFormat.FormatString = "n2"
       txtTopToplam.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtTopToplam.Properties.EditFormat.FormatString = "n2"
       txtTopToplam.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtTopToplam.Properties.Mask.EditMask = "n2"
       txtTopToplam.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
       txtTopToplam.Properties.Mask.UseMaskAsDisplayFormat = True
       txtTopToplam.Properties.NullText = "0,00"
       txtTopToplam.Properties.ReadOnly = True
       txtTopToplam.Size = New Size(107, 20)
       txtTopToplam.TabIndex = 7
       txtTopToplam.Visible = False
       ' 
       ' txtTopInd
       ' 
       txtTopInd.Anchor = AnchorStyles.Top Or AnchorStyles.Right
       txtTopInd.Location = New Point(208, 54)
       txtTopInd.Name = "txtTopInd"
       txtTopInd.Properties.Appearance.BackColor = SystemColors.Info
       txtTopInd.Properties.Appearance.Options.UseBackColor = True
       txtTopInd.Properties.Appearance.Options.UseTextOptions = True
       txtTopInd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
       txtTopInd.Properties.DisplayFormat.FormatString = "n2"
       txtTopInd.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtTopInd.Properties.EditFormat.FormatString = "n2"
       txtTopInd.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtTopInd.Properties.Mask.EditMask = "n2"
       txtTopInd.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
       txtTopInd.Properties.Mask.UseMaskAsDisplayFormat = True
       txtTopInd.Properties.NullText = "0,00"
       txtTopInd.Properties.ReadOnly = True
       txtTopInd.Size = New Size(107, 20)
       txtTopInd.TabIndex = 8
       txtTopInd.Visible = False
       ' 
       ' txtDovTopInd
       ' 
       txtDovTopInd.Anchor = AnchorStyles.Top Or AnchorStyles.Right
       txtDovTopInd.Location = New Point(97, 55)
       txtDovTopInd.Name = "txtDovTopInd"
       txtDovTopInd.Properties.Appearance.BackColor = Color.FromArgb(CByte(201), CByte(168), CByte(133))
       txtDovTopInd.Properties.Appearance.Options.UseBackColor = True
       txtDovTopInd.Properties.Appearance.Options.UseTextOptions = True
       txtDovTopInd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
       txtDovTopInd.Properties.DisplayFormat.FormatString = "n4"
       txtDovTopInd.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtDovTopInd.Properties.EditFormat.FormatString = "n4"
       txtDovTopInd.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       txtDovTopInd.Properties.Mask.EditMask = "n4"
       txtDovTopInd.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
       txtDovTopInd.Properties.Mask.UseMaskAsDisplayFormat = True
       txtDovTopInd.Properties.NullText = "0,0000"
       txtDovTopInd.Properties.ReadOnly = True
       txtDovTopInd.Size = New Size(107, 20)
       txtDovTopInd.TabIndex = 3
       txtDovTopInd.Visible = False
       ' 
       ' XtraTabControl1
       ' 
       XtraTabControl1.Dock = DockStyle.Fill
       XtraTabControl1.Location = New Point(0, 69)
       XtraTabControl1.Name = "XtraTabControl1"
       XtraTabControl1.SelectedTabPage = XtraTabPage2
       XtraTabControl1.Size = New Size(1725, 742)
       XtraTabControl1.TabIndex = 4
       XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {XtraTabPage1, XtraTabPage2, XtraTabPage3})
       ' 
       ' XtraTabPage2
       ' 
       XtraTabPage2.Controls.Add(GroupControl3)
       XtraTabPage2.Controls.Add(PanelControl2)
       XtraTabPage2.ImageOptions.Image = CType(resources.GetObject("XtraTabPage2.ImageOptions.Image"), Image)
       XtraTabPage2.Name = "XtraTabPage2"
       XtraTabPage2.Size = New Size(1723, 716)
       XtraTabPage2.Text = "Tedarikçi Bilgileri"
       ' 
       ' GroupControl3
       ' 
       GroupControl3.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl3.CaptionImageOptions.Image"), Image)
       GroupControl3.Controls.Add(GridControl1)
       GroupControl3.Controls.Add(StandaloneBarDockControl1)
       GroupControl3.Dock = DockStyle.Fill
       GroupControl3.Location = New Point(0, 72)
       GroupControl3.Name = "GroupControl3"
       GroupControl3.Size = New Size(1723, 644)
       GroupControl3.TabIndex = 24
       GroupControl3.Text = "Tedarikçi Listesi"
       ' 
       ' GridControl1
       ' 
       GridControl1.Dock = DockStyle.Fill
       GridControl1.Location = New Point(2, 49)
       GridControl1.MainView = GridView1
       GridControl1.Name = "GridControl1"
       GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {RepositoryItemComboBox1, secCarKod, RepositoryItemComboBox2, RepositoryItemComboBox3, RepositoryItemTextEdit1, RepositoryItemButtonEdit1, secYazdir, secTeslimat, comboOdemeSekli})
       GridControl1.Size = New Size(1719, 593)
       GridControl1.TabIndex = 0
       GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {GridView1})
       ' 
       ' GridView1
       ' 
       GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
       GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
       GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colTEDGRPID, colTEDGRPADI, colTEDGRPTIP, colTEDGRPKOD, colTEDGRPUNVAN, colTEDGRPYETKILI, colTEDGRPEMAIL, colTEDGRPTEL, colTEDGRPACIKLAMA, colTEDGRPVADEGUN, colTEDGRPODEMESEKLI, colTEDGRPTESSEKLI, GridColumn21, GridColumn1})
       GridView1.GridControl = GridControl1
       GridView1.IndicatorWidth = 40
       GridView1.LevelIndent = 0
       GridView1.Name = "GridView1"
       GridView1.OptionsNavigation.EnterMoveNextColumn = True
       GridView1.OptionsView.ColumnAutoWidth = False
       GridView1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.False
       GridView1.OptionsView.ShowFooter = True
       GridView1.OptionsView.ShowGroupPanel = False
       GridView1.PreviewIndent = 0
       GridView1.RowHeight = 25
       ' 
       ' colTEDGRPID
       ' 
       colTEDGRPID.FieldName = "TEDGRPID"
       colTEDGRPID.Name = "colTEDGRPID"
       colTEDGRPID.OptionsColumn.ShowInCustomizationForm = False
       ' 
       ' colTEDGRPADI
       ' 
       colTEDGRPADI.FieldName = "TEDGRPADI"
       colTEDGRPADI.Name = "colTEDGRPADI"
       colTEDGRPADI.OptionsColumn.ShowInCustomizationForm = False
       ' 
       ' colTEDGRPTIP
       ' 
       colTEDGRPTIP.Caption = "Tip"
       colTEDGRPTIP.ColumnEdit = RepositoryItemComboBox1
       colTEDGRPTIP.FieldName = "TEDGRPTIP"
       colTEDGRPTIP.Name = "colTEDGRPTIP"
       colTEDGRPTIP.Visible = True
       colTEDGRPTIP.VisibleIndex = 1
       colTEDGRPTIP.Width = 59
       ' 
       ' RepositoryItemComboBox1
       ' 
       RepositoryItemComboBox1.AutoHeight = False
       RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
       RepositoryItemComboBox1.Items.AddRange(New Object() {"Cari", "Aday", " "})
       RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
       RepositoryItemComboBox1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
       ' 
       ' colTEDGRPKOD
       ' 
       colTEDGRPKOD.Caption = "Tedarikçi Kodu"
       colTEDGRPKOD.ColumnEdit = secCarKod
       colTEDGRPKOD.FieldName = "TEDGRPKOD"
       colTEDGRPKOD.Name = "colTEDGRPKOD"
       colTEDGRPKOD.Visible = True
       colTEDGRPKOD.VisibleIndex = 2
       colTEDGRPKOD.Width = 92
       ' 
       ' secCarKod
       ' 
       secCarKod.AutoHeight = False
       secCarKod.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus, "", -1, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(Keys.Alt Or Keys.Enter), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
       secCarKod.Name = "secCarKod"
       ' 
       ' colTEDGRPUNVAN
       ' 
       colTEDGRPUNVAN.Caption = "Tedarikçi Ünvanı"
       colTEDGRPUNVAN.FieldName = "TEDGRPUNVAN"
       colTEDGRPUNVAN.Name = "colTEDGRPUNVAN"
       colTEDGRPUNVAN.OptionsColumn.ReadOnly = True
       colTEDGRPUNVAN.Visible = True
       colTEDGRPUNVAN.VisibleIndex = 3
       colTEDGRPUNVAN.Width = 189
       ' 
       ' colTEDGRPYETKILI
       ' 
       colTEDGRPYETKILI.Caption = "Yetkili"
       colTEDGRPYETKILI.FieldName = "TEDGRPYETKILI"
       colTEDGRPYETKILI.Name = "colTEDGRPYETKILI"
       colTEDGRPYETKILI.Visible = True
       colTEDGRPYETKILI.VisibleIndex = 4
       colTEDGRPYETKILI.Width = 117
       ' 
       ' colTEDGRPEMAIL
       ' 
       colTEDGRPEMAIL.Caption = "E-Mail"
       colTEDGRPEMAIL.FieldName = "TEDGRPEMAIL"
       colTEDGRPEMAIL.Name = "colTEDGRPEMAIL"
       colTEDGRPEMAIL.Visible = True
       colTEDGRPEMAIL.VisibleIndex = 5
       colTEDGRPEMAIL.Width = 122
       ' 
       ' colTEDGRPTEL
       ' 
       colTEDGRPTEL.Caption = "Telefon"
       colTEDGRPTEL.FieldName = "TEDGRPTEL"
       colTEDGRPTEL.Name = "colTEDGRPTEL"
       colTEDGRPTEL.Visible = True
       colTEDGRPTEL.VisibleIndex = 6
       colTEDGRPTEL.Width = 121
       ' 
       ' colTEDGRPACIKLAMA
       ' 
       colTEDGRPACIKLAMA.Caption = "Açıklama"
       colTEDGRPACIKLAMA.FieldName = "TEDGRPACIKLAMA"
       colTEDGRPACIKLAMA.Name = "colTEDGRPACIKLAMA"
       colTEDGRPACIKLAMA.Visible = True
       colTEDGRPACIKLAMA.VisibleIndex = 7
       colTEDGRPACIKLAMA.Width = 155
       ' 
       ' colTEDGRPVADEGUN
       ' 
       colTEDGRPVADEGUN.Caption = "Vade Gün"
       colTEDGRPVADEGUN.ColumnEdit = RepositoryItemTextEdit1
       colTEDGRPVADEGUN.DisplayFormat.FormatString = "n0"
       colTEDGRPVADEGUN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       colTEDGRPVADEGUN.FieldName = "TEDGRPVADEGUN"
       colTEDGRPVADEGUN.Name = "colTEDGRPVADEGUN"
       colTEDGRPVADEGUN.Visible = True
       colTEDGRPVADEGUN.VisibleIndex = 8
       colTEDGRPVADEGUN.Width = 42
       ' 
       ' RepositoryItemTextEdit1
       ' 
       RepositoryItemTextEdit1.AutoHeight = False
       RepositoryItemTextEdit1.DisplayFormat.FormatString = "n0"
       RepositoryItemTextEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       RepositoryItemTextEdit1.EditFormat.FormatString = "n0"
       RepositoryItemTextEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
       RepositoryItemTextEdit1.Mask.EditMask = "n0"
       RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
       RepositoryItemTextEdit1.Mask.UseMaskAsDisplayFormat = True
       RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
       RepositoryItemTextEdit1.NullText = "0"
       ' 
       ' colTEDGRPODEMESEKLI
       ' 
       colTEDGRPODEMESEKLI.Caption = "Ödeme Şekli"
       colTEDGRPODEMESEKLI.ColumnEdit = comboOdemeSekli
       colTEDGRPODEMESEKLI.FieldName = "TEDGRPODEMESEKLI"
       colTEDGRPODEMESEKLI.Name = "colTEDGRPODEMESEKLI"
       colTEDGRPODEMESEKLI.Visible = True
       colTEDGRPODEMESEKLI.VisibleIndex = 9
       colTEDGRPODEMESEKLI.Width = 80
       ' 
       ' colTEDGRPTESSEKLI
       ' 
       colTEDGRPTESSEKLI.Caption = "Teslimat Şekli"
       colTEDGRPTESSEKLI.ColumnEdit = secTeslimat
       colTEDGRPTESSEKLI.FieldName = "TEDGRPTESSEKLI"
       colTEDGRPTESSEKLI.Name = "colTEDGRPTESSEKLI"
       colTEDGRPTESSEKLI.Visible = True
       colTEDGRPTESSEKLI.VisibleIndex = 10
       colTEDGRPTESSEKLI.Width = 96
       ' 
       ' GridColumn21
       ' 
       GridColumn21.Caption = "Grup Açıklaması"
       GridColumn21.FieldName = "TEDGRPADI"
       GridColumn21.Name = "GridColumn21"
       GridColumn21.OptionsColumn.AllowEdit = False
       GridColumn21.OptionsColumn.AllowFocus = False
       GridColumn21.Visible = True
       GridColumn21.VisibleIndex = 0
       ' 
       ' GridColumn1
       ' 
       GridColumn1.Caption = "Kayıt No"
       GridColumn1.ColumnEdit = secYazdir
       GridColumn1.FieldName = "TEDGRPTEKID"
       GridColumn1.Name = "GridColumn1"
       GridColumn1.OptionsColumn.ReadOnly = True
       GridColumn1.Visible = True
       GridColumn1.VisibleIndex = 11
       GridColumn1.Width = 90
       ' 
       ' secYazdir
       ' 
       secYazdir.AutoHeight = False
       EditorButtonImageOptions7.Image = CType(resources.GetObject("EditorButtonImageOptions13.Image"), Image)
       EditorButtonImageOptions8.Image = CType(resources.GetObject("EditorButtonImageOptions14.Image"), Image)
       secYazdir.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(Keys.Control Or Keys.P), SerializableAppearanceObject25, SerializableAppearanceObject26, SerializableAppearanceObject27, SerializableAppearanceObject28, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(Keys.None), SerializableAppearanceObject29, SerializableAppearanceObject30, SerializableAppearanceObject31, SerializableAppearanceObject32, "Teklifi Görüntülemek İçin Tıklayınız ...", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
       secYazdir.Name = "secYazdir"
       ' 
       ' RepositoryItemComboBox2
       ' 
       RepositoryItemComboBox2.AutoHeight = False
       RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
       RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
       RepositoryItemComboBox2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
       ' 
       ' RepositoryItemComboBox3
       ' 
       RepositoryItemComboBox3.AutoHeight = False
       RepositoryItemComboBox3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
       RepositoryItemComboBox3.Name = "RepositoryItemComboBox3"
       RepositoryItemComboBox3.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
       ' 
       ' RepositoryItemButtonEdit1
       ' 
       RepositoryItemButtonEdit1.AutoHeight = False
       RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, True, False, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(Keys.Alt Or Keys.Delete), SerializableAppearanceObject33, SerializableAppearanceObject34, SerializableAppearanceObject35, SerializableAppearanceObject36, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
       RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
       RepositoryItemButtonEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
       ' 
       ' PanelControl2
       ' 
       PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
       PanelControl2.Controls.Add(btnTedarikciEkle)
       PanelControl2.Controls.Add(txtTedGrup)
       PanelControl2.Controls.Add(LabelControl13)
       PanelControl2.Dock = DockStyle.Top
       PanelControl2.Location = New Point(0, 0)
       PanelControl2.Name = "PanelControl2"
       PanelControl2.Size = New Size(1723, 72)
       PanelControl2.TabIndex = 26
       ' 
       ' btnTedarikciEkle
       ' 
       btnTedarikciEkle.Cursor = Cursors.Hand
       btnTedarikciEkle.Enabled = False
       btnTedarikciEkle.ImageOptions.Image = CType(resources.GetObject("btnTedarikciEkle.ImageOptions.Image"), Image)
       btnTedarikciEkle.Location = New Point(117, 34)
       btnTedarikciEkle.Name = "btnTedarikciEkle"
       btnTedarikciEkle.Size = New Size(233, 29)
       btnTedarikciEkle.TabIndex = 25
       btnTedarikciEkle.Text = "&Ekle"
       ' 
       ' txtTedGrup
       ' 
       txtTedGrup.EnterMoveNextControl = True
       txtTedGrup.Location = New Point(117, 8)
       txtTedGrup.MenuManager = RibbonControl1
       txtTedGrup.Name = "txtTedGrup"
       EditorButtonImageOptions10.Image = CType(resources.GetObject("EditorButtonImageOptions16.Image"), Image)
       EditorButtonImageOptions11.Image = CType(resources.GetObject("EditorButtonImageOptions17.Image"), Image)
       txtTedGrup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, True, EditorButtonImageOptions10, New DevExpress.Utils.KeyShortcut(Keys.None), SerializableAppearanceObject37, SerializableAppearanceObject38, SerializableAppearanceObject39, SerializableAppearanceObject40, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Yeni Tedarikçi Grubu", -1, True, True, True, EditorButtonImageOptions11, New DevExpress.Utils.KeyShortcut(Keys.None), SerializableAppearanceObject41, SerializableAppearanceObject42, SerializableAppearanceObject43, SerializableAppearanceObject44, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
       txtTedGrup.Properties.PopupSizeable = True
       txtTedGrup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
       txtTedGrup.Size = New Size(233, 20)
       txtTedGrup.TabIndex = 23
       ' 
       ' LabelControl13
       ' 
       LabelControl13.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftTop
       LabelControl13.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
       LabelControl13.ImageOptions.Image = CType(resources.GetObject("LabelControl13.ImageOptions.Image"), Image)
       LabelControl13.ImeMode = ImeMode.NoControl
       LabelControl13.Location = New Point(11, 10)
       LabelControl13.Name = "LabelControl13"
       LabelControl13.Size = New Size(95, 20)
       LabelControl13.TabIndex = 14
       LabelControl13.Text = "Tedarikçi Grubu"
       ' 
       ' XtraTabPage1
       ' 
       XtraTabPage1.Controls.Add(SplitContainerControl1)
       XtraTabPage1.Controls.Add(GroupControl2)
       XtraTabPage1.Controls.Add(PanelControl1)
       XtraTabPage1.ImageOptions.Image = CType(resources.GetObject("XtraTabPage1.ImageOptions.Image"), Image)
       XtraTabPage1.Name = "XtraTabPage1"
       XtraTabPage1.Size = New Size(1723, 716)
       XtraTabPage1.Text = "Teklif Bilgileri"
       ' 
       ' SplitContainerControl1
       ' 
       SplitContainerControl1.CollapsePanel = DevExpress.XtraEditors.SplitCollapsePanel.Panel2
       SplitContainerControl1.Dock = DockStyle.Fill
       SplitContainerControl1.Location = New Point(0, 65)
       SplitContainerControl1.Name = "SplitContainerControl1"
       ' 
       ' SplitContainerControl1.Panel1
       ' 
       SplitContainerControl1.Panel1.Controls.Add(GroupControl1)
       SplitContainerControl1.Panel1.Text = "Panel1"
       ' 
       ' SplitContainerControl1.Panel2
       ' 
       SplitContainerControl1.Panel2.Controls.Add(grpAktiviter)
       SplitContainerControl1.Panel2.Text = "Panel2"
       SplitContainerControl1.Size = New Size(1723, 512)
       SplitContainerControl1.SplitterPosition = 1298
       SplitContainerControl1.TabIndex = 2
       ' 
       ' grpAktiviter
       ' 
       grpAktiviter.CaptionImageOptions.Image = CType(resources.GetObject("grpAktiviter.CaptionImageOptions.Image"), Image)
       grpAktiviter.Controls.Add(GridControl3)
       grpAktiviter.Dock = DockStyle.Fill
       grpAktiviter.Location = New Point(0, 0)
       grpAktiviter.Name = "grpAktiviter"
       grpAktiviter.Size = New Size(415, 512)
       grpAktiviter.TabIndex = 2
       grpAktiviter.Text = "Aktiviteler"
       ' 
       ' GridControl3
       ' 
       GridControl3.Dock = DockStyle.Fill
       GridControl3.Location = New Point(2, 21)
       GridControl3.MainView = GridView2
       GridControl3.MenuManager = BarManager1
       GridControl3.Name = "GridControl3"
       GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {secAktiviteTipi, secKulKod})
       GridControl3.Size = New Size(411, 489)
       GridControl3.TabIndex = 1
       GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {GridView2})
       ' 
       ' GridView2
       ' 
       GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
       GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
       GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {GridColumn27, GridColumn28, GridColumn29, GridColumn31})
       GridView2.GridControl = GridControl3
       GridView2.LevelIndent = 0
       GridView2.Name = "GridView2"
       GridView2.OptionsBehavior.Editable = False
       GridView2.OptionsView.ShowGroupPanel = False
       GridView2.OptionsView.ShowIndicator = False
       GridView2.OptionsView.ShowPreview = True
       GridView2.PreviewFieldName = "SATAKTACIKLAMA"
       GridView2.PreviewIndent = 0
       ' 
       ' GridColumn27
       ' 
       GridColumn27.Caption = "Aktivite Zamanı"
       GridColumn27.DisplayFormat.FormatString = "g"
       GridColumn27.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
       GridColumn27.FieldName = "SATAKTTAR"
       GridColumn27.Name = "GridColumn27"
       GridColumn27.Visible = True
       GridColumn27.VisibleIndex = 0
       GridColumn27.Width = 145
       ' 
       ' GridColumn28
       ' 
       GridColumn28.Caption = "Aktivite Tipi"
       GridColumn28.ColumnEdit = secAktiviteTipi
       GridColumn28.FieldName = "SATAKTTIPI"
       GridColumn28.Name = "GridColumn28"
       GridColumn28.Visible = True
       GridColumn28.VisibleIndex = 1
       GridColumn28.Width = 163
       ' 
       ' secAktiviteTipi
       ' 
       secAktiviteTipi.AutoHeight = False
       secAktiviteTipi.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
       secAktiviteTipi.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "Name1", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Aktivite Tipleri")})
       secAktiviteTipi.Name = "secAktiviteTipi"
       ' 
       ' GridColumn29
       ' 
       GridColumn29.Caption = "Açıklama"
       GridColumn29.FieldName = "SATAKTACIKLAMA"
       GridColumn29.Name = "GridColumn29"
       ' 
       ' GridColumn31
       ' 
       GridColumn31.Caption = "Ekleyen"
       GridColumn31.ColumnEdit = secKulKod
       GridColumn31.FieldName = "SATAKTKULKOD"
       GridColumn31.Name = "GridColumn31"
       GridColumn31.Visible = True
       GridColumn31.VisibleIndex = 2
       GridColumn31.Width = 163
       ' 
       ' secKulKod
       ' 
       secKulKod.AutoHeight = False
       secKulKod.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
       secKulKod.Name = "secKulKod"
       ' 
       ' XtraTabPage3
       ' 
       XtraTabPage3.Controls.Add(PanelControl3)
       XtraTabPage3.Controls.Add(txtDovKod)
       XtraTabPage3.Controls.Add(txtTeslimatSekli)
       XtraTabPage3.Controls.Add(txtDovKuru)
       XtraTabPage3.Controls.Add(txtVadeGun)
       XtraTabPage3.Controls.Add(txtOdemeSekli)
       XtraTabPage3.Controls.Add(txtVadeTAr)
       XtraTabPage3.Controls.Add(LabelControl10)
       XtraTabPage3.Controls.Add(LabelControl2)
       XtraTabPage3.Controls.Add(LabelControl4)
       XtraTabPage3.Controls.Add(LabelControl15)
       XtraTabPage3.Controls.Add(txtTedEPosta)
       XtraTabPage3.Controls.Add(LabelControl17)
       XtraTabPage3.Controls.Add(LabelControl5)
       XtraTabPage3.Controls.Add(LabelControl16)
       XtraTabPage3.Controls.Add(txtTedKod)
       XtraTabPage3.Controls.Add(LabelControl1)
       XtraTabPage3.Controls.Add(LabelControl8)
       XtraTabPage3.Controls.Add(LabelControl9)
       XtraTabPage3.Controls.Add(txtTedUnvan)
       XtraTabPage3.Controls.Add(txtTedYetkili)
       XtraTabPage3.Controls.Add(txtTedKodTip)
       XtraTabPage3.Name = "XtraTabPage3"
       XtraTabPage3.PageVisible = False
       XtraTabPage3.Size = New Size(1723, 716)
       XtraTabPage3.Text = "XtraTabPage3"
       ' 
       ' comboOdemeSekli
       ' 
       comboOdemeSekli.AutoHeight = False
       comboOdemeSekli.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
       comboOdemeSekli.Name = "comboOdemeSekli"
       ' 
       ' FrmSatTeklifTop
       ' 
       AutoScaleDimensions = New SizeF(6F, 13F)
       AutoScaleMode = AutoScaleMode.Font
       ClientSize = New Size(1725, 811)
       Controls.Add(XtraTabControl1)
       Controls.Add(RibbonControl1)
       Controls.Add(barDockControlLeft)
       Controls.Add(barDockControlRight)
       Controls.Add(barDockControlBottom)
       Controls.Add(barDockControlTop)
       IconOptions.Image = CType(resources.GetObject("FrmSatTeklifTop.IconOptions.Image"), Image)
       Name = "FrmSatTeklifTop"
       Ribbon = RibbonControl1
       StartPosition = FormStartPosition.CenterScreen
       Text = "Toplu Satınalma Teklifi Oluşturma"
       WindowState = FormWindowState.Maximized
       CType(txtTedEPosta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
       CType(BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(secKodTip, System.ComponentModel.ISupportInitialize).EndInit()
       CType(secDovKod, System.ComponentModel.ISupportInitialize).EndInit()
       CType(secTeslimat, System.ComponentModel.ISupportInitialize).EndInit()
       CType(secOdemeSekli, System.ComponentModel.ISupportInitialize).EndInit()
       CType(RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
       GroupControl1.ResumeLayout(False)
       CType(BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtTedYetkili.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtTedUnvan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtTedKodTip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtTedKod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
       PanelControl1.ResumeLayout(False)
       PanelControl1.PerformLayout()
       CType(txtRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtEvrakNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtTarih.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtTarih.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtDovKod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtDovKuru.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtVadeGun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtVadeTAr.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtVadeTAr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtTeslimatSekli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtOdemeSekli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(imageSlider1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
       GroupControl2.ResumeLayout(False)
       CType(TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
       TabPane1.ResumeLayout(False)
       CType(SplitContainerControl2.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
       SplitContainerControl2.Panel1.ResumeLayout(False)
       CType(SplitContainerControl2.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
       SplitContainerControl2.Panel2.ResumeLayout(False)
       CType(SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
       SplitContainerControl2.ResumeLayout(False)
       CType(GroupControl25, System.ComponentModel.ISupportInitialize).EndInit()
       GroupControl25.ResumeLayout(False)
       GroupControl25.PerformLayout()
       CType(txtOzkod1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtOzkod2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtOzkod3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
       GroupControl4.ResumeLayout(False)
       CType(txtNot.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
       GroupControl5.ResumeLayout(False)
       CType(PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
       PanelControl3.ResumeLayout(False)
       PanelControl3.PerformLayout()
       CType(SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtTopGenel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtDovTopGenel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtTopKdv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtDovTopKdv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtTopMatrah.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtDovToplam.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtDovTopMatrah.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtTopToplam.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtTopInd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(txtDovTopInd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       CType(XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
       XtraTabControl1.ResumeLayout(False)
       XtraTabPage2.ResumeLayout(False)
       CType(GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
       GroupControl3.ResumeLayout(False)
       CType(GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(GridView1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(secCarKod, System.ComponentModel.ISupportInitialize).EndInit()
       CType(RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(secYazdir, System.ComponentModel.ISupportInitialize).EndInit()
       CType(RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
       CType(RepositoryItemComboBox3, System.ComponentModel.ISupportInitialize).EndInit()
       CType(RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
       PanelControl2.ResumeLayout(False)
       PanelControl2.PerformLayout()
       CType(txtTedGrup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
       XtraTabPage1.ResumeLayout(False)
       CType(SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
       SplitContainerControl1.Panel1.ResumeLayout(False)
       CType(SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
       SplitContainerControl1.Panel2.ResumeLayout(False)
       CType(SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
       SplitContainerControl1.ResumeLayout(False)
       CType(grpAktiviter, System.ComponentModel.ISupportInitialize).EndInit()
       grpAktiviter.ResumeLayout(False)
       CType(GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
       CType(GridView2, System.ComponentModel.ISupportInitialize).EndInit()
       CType(secAktiviteTipi, System.ComponentModel.ISupportInitialize).EndInit()
       CType(secKulKod, System.ComponentModel.ISupportInitialize).EndInit()
       XtraTabPage3.ResumeLayout(False)
       XtraTabPage3.PerformLayout()
       CType(comboOdemeSekli, System.ComponentModel.ISupportInitialize).EndInit()
       ResumeLayout(False)
       PerformLayout()
   End Sub

End Class
