Partial Class FrmSatTeklif
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSatTeklif))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject25 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject26 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject27 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject28 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject29 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject30 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject31 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject32 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject33 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject34 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject35 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions8 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject36 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject37 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject38 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject39 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions9 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject40 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject41 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject42 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject43 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions10 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject44 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject45 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject46 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject47 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTedEPosta = New DevExpress.XtraEditors.TextEdit()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDigerIslemler = New DevExpress.XtraBars.BarSubItem()
        Me.BarHeaderItem2 = New DevExpress.XtraBars.BarHeaderItem()
        Me.btnYeniTedarikciAdayi = New DevExpress.XtraBars.BarButtonItem()
        Me.btnYeniTedarikci = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSeciliTedarikci = New DevExpress.XtraBars.BarButtonItem()
        Me.BarHeaderItem3 = New DevExpress.XtraBars.BarHeaderItem()
        Me.btnSeciliTalepBilgi = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnPdf = New DevExpress.XtraBars.BarButtonItem()
        Me.btnWord = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.btnAktivite = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.txtSirket = New DevExpress.XtraBars.BarHeaderItem()
        Me.btnExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSiparis = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSiparisFisi = New DevExpress.XtraBars.BarButtonItem()
        Me.BarHeaderItem1 = New DevExpress.XtraBars.BarHeaderItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.SatTeklifBanded1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFiy = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFiy2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFiy3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFiy4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFiy5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFiy6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFiy7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFiy8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFiy9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFiy10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.secDovKod = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSATTEKHARTESSEKLI = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.secTeslimatSekli = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colSATTEKHARODEMESEKLI = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.secOdemeSekli = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSATTEKHARACIKLAMA1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSATTEKHARACIKLAMA2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSATTEKHARACIKLAMA3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSATTEKHAROZKOD = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.secOzkod = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BandedGridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.secKulKod = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.secKodTip = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTALTAKIPNO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnSatirEkle = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSatirKaldir = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOtomatikGenislik = New DevExpress.XtraBars.BarButtonItem()
        Me.btnYukari = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAsagi = New DevExpress.XtraBars.BarButtonItem()
        Me.btnYapistir = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDisaVer = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSutunSecimi = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUrunDetay = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTedYetkili = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTedUnvan = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTedKodTip = New DevExpress.XtraEditors.TextEdit()
        Me.txtTedKod = New DevExpress.XtraEditors.ButtonEdit()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.txtFiyatTipi = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDovKod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtOdemeSekli = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtDovKuru = New DevExpress.XtraEditors.TextEdit()
        Me.txtVadeGun = New DevExpress.XtraEditors.TextEdit()
        Me.txtRefNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtEvrakNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtVadeTAr = New DevExpress.XtraEditors.DateEdit()
        Me.txtTarih = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVerHesNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtVerdaire = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.txtNot = New DevExpress.XtraEditors.MemoEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTopGenel = New DevExpress.XtraEditors.TextEdit()
        Me.txtDovTopGenel = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTopKdv = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDovTopKdv = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTopMatrah = New DevExpress.XtraEditors.TextEdit()
        Me.txtDovToplam = New DevExpress.XtraEditors.TextEdit()
        Me.txtDovTopMatrah = New DevExpress.XtraEditors.TextEdit()
        Me.txtTopToplam = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtTeslimatSekli = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtSipRefNo = New DevExpress.XtraEditors.ButtonEdit()
        Me.GroupControl25 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.lblOzkod1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblOzkod2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblOzkod3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOzkod1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzkod2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzkod3 = New DevExpress.XtraEditors.ButtonEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.UserDocument1 = New ObredexComponents.userDocument()
        CType(Me.txtTedEPosta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatTeklifBanded1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secDovKod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secTeslimatSekli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secOdemeSekli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secOzkod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secKulKod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secKodTip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTedYetkili.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTedUnvan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTedKodTip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTedKod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtFiyatTipi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDovKod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOdemeSekli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDovKuru.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVadeGun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEvrakNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVadeTAr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVadeTAr.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTarih.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTarih.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVerHesNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVerdaire.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.txtNot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTopGenel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDovTopGenel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTopKdv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDovTopKdv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTopMatrah.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDovToplam.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDovTopMatrah.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTopToplam.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.txtTeslimatSekli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSipRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl25.SuspendLayout()
        CType(Me.txtOzkod1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzkod2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzkod3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(233, 115)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl10.TabIndex = 15
        Me.LabelControl10.Text = "E-Posta"
        '
        'txtTedEPosta
        '
        Me.txtTedEPosta.EnterMoveNextControl = True
        Me.txtTedEPosta.Location = New System.Drawing.Point(320, 112)
        Me.txtTedEPosta.Name = "txtTedEPosta"
        Me.txtTedEPosta.Properties.MaxLength = 80
        Me.txtTedEPosta.Size = New System.Drawing.Size(392, 22)
        Me.txtTedEPosta.TabIndex = 11
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Green
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.btnDigerIslemler, Me.BarButtonItem4, Me.btnPreview, Me.btnPrint, Me.BtnPdf, Me.btnWord, Me.BarButtonItem9, Me.BarSubItem3, Me.btnAktivite, Me.btnYeniTedarikciAdayi, Me.btnYeniTedarikci, Me.btnSeciliTedarikci, Me.btnSeciliTalepBilgi, Me.BarButtonItem15, Me.BarButtonItem16, Me.txtSirket, Me.btnExcel, Me.btnSiparis, Me.btnSiparisFisi, Me.BarHeaderItem1, Me.BarHeaderItem2, Me.BarHeaderItem3})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 28
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2019
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1571, 99)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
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
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Kaydet && Yeni"
        Me.BarButtonItem2.Enabled = False
        Me.BarButtonItem2.Id = 2
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys))
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Kapat"
        Me.BarButtonItem3.Id = 3
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'btnDigerIslemler
        '
        Me.btnDigerIslemler.Caption = "Detay Bilgi"
        Me.btnDigerIslemler.Id = 5
        Me.btnDigerIslemler.ImageOptions.Image = My.Resources.Resources.contact_16x16
        Me.btnDigerIslemler.ImageOptions.LargeImage = CType(resources.GetObject("btnDigerIslemler.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDigerIslemler.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarHeaderItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.btnYeniTedarikciAdayi), New DevExpress.XtraBars.LinkPersistInfo(Me.btnYeniTedarikci), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSeciliTedarikci), New DevExpress.XtraBars.LinkPersistInfo(Me.BarHeaderItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSeciliTalepBilgi)})
        Me.btnDigerIslemler.Name = "btnDigerIslemler"
        CType(Me.btnDigerIslemler, DevExpress.XtraBars.BarCustomContainerItem).ShowNavigationHeader = DevExpress.Utils.DefaultBoolean.[False]
        '
        'BarHeaderItem2
        '
        Me.BarHeaderItem2.Caption = "Tedarikçi Yönetimi"
        Me.BarHeaderItem2.Id = 26
        Me.BarHeaderItem2.Name = "BarHeaderItem2"
        '
        'btnYeniTedarikciAdayi
        '
        Me.btnYeniTedarikciAdayi.Caption = "Yeni Tedarikçi Adayı"
        Me.btnYeniTedarikciAdayi.Id = 14
        Me.btnYeniTedarikciAdayi.ImageOptions.Image = My.Resources.Resources.additem_16x16
        Me.btnYeniTedarikciAdayi.ImageOptions.LargeImage = My.Resources.Resources.additem_32x32
        Me.btnYeniTedarikciAdayi.Name = "btnYeniTedarikciAdayi"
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
        Me.btnSeciliTedarikci.Caption = "Seçili Tedarikçi Bilgileri"
        Me.btnSeciliTedarikci.Id = 16
        Me.btnSeciliTedarikci.ImageOptions.Image = My.Resources.Resources.findcustomers_16x161
        Me.btnSeciliTedarikci.ImageOptions.LargeImage = My.Resources.Resources.findcustomers_32x321
        Me.btnSeciliTedarikci.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType(((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control) _
            Or System.Windows.Forms.Keys.F7), System.Windows.Forms.Keys))
        Me.btnSeciliTedarikci.Name = "btnSeciliTedarikci"
        '
        'BarHeaderItem3
        '
        Me.BarHeaderItem3.Caption = "Satınalma Yönetimi"
        Me.BarHeaderItem3.Id = 27
        Me.BarHeaderItem3.Name = "BarHeaderItem3"
        '
        'btnSeciliTalepBilgi
        '
        Me.btnSeciliTalepBilgi.Caption = "Seçili Talep Bilgileri"
        Me.btnSeciliTalepBilgi.Id = 17
        Me.btnSeciliTalepBilgi.ImageOptions.Image = My.Resources.Resources.information_16x162
        Me.btnSeciliTalepBilgi.ImageOptions.LargeImage = My.Resources.Resources.information_32x321
        Me.btnSeciliTalepBilgi.Name = "btnSeciliTalepBilgi"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Yeni"
        Me.BarButtonItem4.Enabled = False
        Me.BarButtonItem4.Id = 6
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'btnPreview
        '
        Me.btnPreview.Caption = "Görüntüle"
        Me.btnPreview.Id = 7
        Me.btnPreview.ImageOptions.Image = CType(resources.GetObject("btnPreview.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPreview.ImageOptions.LargeImage = CType(resources.GetObject("btnPreview.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPreview.Name = "btnPreview"
        '
        'btnPrint
        '
        Me.btnPrint.Caption = "Yazdır"
        Me.btnPrint.Id = 8
        Me.btnPrint.ImageOptions.Image = CType(resources.GetObject("btnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint.ImageOptions.LargeImage = CType(resources.GetObject("btnPrint.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPrint.Name = "btnPrint"
        '
        'BtnPdf
        '
        Me.BtnPdf.Caption = "Pdf'e Kaydet"
        Me.BtnPdf.Id = 9
        Me.BtnPdf.ImageOptions.Image = CType(resources.GetObject("BtnPdf.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnPdf.ImageOptions.LargeImage = CType(resources.GetObject("BtnPdf.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnPdf.Name = "BtnPdf"
        '
        'btnWord
        '
        Me.btnWord.Caption = "Word'e Kaydet"
        Me.btnWord.Id = 10
        Me.btnWord.ImageOptions.Image = CType(resources.GetObject("btnWord.ImageOptions.Image"), System.Drawing.Image)
        Me.btnWord.ImageOptions.LargeImage = CType(resources.GetObject("btnWord.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnWord.Name = "btnWord"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Yeni Aktivite"
        Me.BarButtonItem9.Id = 11
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "Aktivite"
        Me.BarSubItem3.Id = 12
        Me.BarSubItem3.ImageOptions.Image = CType(resources.GetObject("BarSubItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9)})
        Me.BarSubItem3.Name = "BarSubItem3"
        Me.BarSubItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'btnAktivite
        '
        Me.btnAktivite.Caption = "Yeni Aktivite"
        Me.btnAktivite.Id = 13
        Me.btnAktivite.ImageOptions.Image = CType(resources.GetObject("btnAktivite.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAktivite.Name = "btnAktivite"
        Me.btnAktivite.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        Me.BarButtonItem15.Id = 18
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "E-Posta Gönder"
        Me.BarButtonItem16.Id = 19
        Me.BarButtonItem16.ImageOptions.Image = CType(resources.GetObject("BarButtonItem16.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem16.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem16.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'txtSirket
        '
        Me.txtSirket.Caption = "BarHeaderItem1"
        Me.txtSirket.Id = 20
        Me.txtSirket.ImageOptions.Image = CType(resources.GetObject("txtSirket.ImageOptions.Image"), System.Drawing.Image)
        Me.txtSirket.ImageOptions.LargeImage = CType(resources.GetObject("txtSirket.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.txtSirket.Name = "txtSirket"
        '
        'btnExcel
        '
        Me.btnExcel.Caption = "Excel'e Ver"
        Me.btnExcel.Id = 21
        Me.btnExcel.ImageOptions.Image = CType(resources.GetObject("btnExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExcel.ImageOptions.LargeImage = CType(resources.GetObject("btnExcel.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnExcel.Name = "btnExcel"
        '
        'btnSiparis
        '
        Me.btnSiparis.Caption = "Siparişleştir"
        Me.btnSiparis.Enabled = False
        Me.btnSiparis.Id = 22
        Me.btnSiparis.ImageOptions.Image = CType(resources.GetObject("btnSiparis.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSiparis.ImageOptions.LargeImage = CType(resources.GetObject("btnSiparis.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSiparis.Name = "btnSiparis"
        Me.btnSiparis.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'btnSiparisFisi
        '
        Me.btnSiparisFisi.Caption = "Sipariş Fişi"
        Me.btnSiparisFisi.Enabled = False
        Me.btnSiparisFisi.Id = 23
        Me.btnSiparisFisi.ImageOptions.Image = CType(resources.GetObject("btnSiparisFisi.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSiparisFisi.ImageOptions.LargeImage = CType(resources.GetObject("btnSiparisFisi.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSiparisFisi.Name = "btnSiparisFisi"
        '
        'BarHeaderItem1
        '
        Me.BarHeaderItem1.Caption = "BarHeaderItem1"
        Me.BarHeaderItem1.Id = 25
        Me.BarHeaderItem1.Name = "BarHeaderItem1"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPrint, True)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnAktivite)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnDigerIslemler)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3, True)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "İşlemler"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.Alignment = DevExpress.XtraBars.Ribbon.RibbonPageGroupAlignment.Far
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnSiparisFisi)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnSiparis)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Sipariş İşlemleri"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 50)
        Me.GridControl2.MainView = Me.SatTeklifBanded1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.secTeslimatSekli, Me.secOdemeSekli, Me.secDovKod, Me.secKulKod, Me.secKodTip, Me.secOzkod})
        Me.GridControl2.Size = New System.Drawing.Size(1567, 238)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.SatTeklifBanded1})
        '
        'SatTeklifBanded1
        '
        Me.SatTeklifBanded1.Appearance.BandPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SatTeklifBanded1.Appearance.BandPanel.Options.UseFont = True
        Me.SatTeklifBanded1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.SatTeklifBanded1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SatTeklifBanded1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand2, Me.GridBand1})
        Me.SatTeklifBanded1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colTALTAKIPNO, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.BandedGridColumn20, Me.BandedGridColumn1, Me.BandedGridColumn2, Me.BandedGridColumn3, Me.colFiy, Me.BandedGridColumn5, Me.BandedGridColumn6, Me.BandedGridColumn7, Me.colSATTEKHARTESSEKLI, Me.colSATTEKHARODEMESEKLI, Me.BandedGridColumn10, Me.BandedGridColumn11, Me.BandedGridColumn12, Me.BandedGridColumn13, Me.BandedGridColumn14, Me.BandedGridColumn15, Me.BandedGridColumn16, Me.BandedGridColumn17, Me.BandedGridColumn18, Me.colFiy2, Me.colFiy3, Me.colFiy4, Me.colFiy5, Me.colFiy6, Me.colFiy7, Me.colFiy8, Me.colFiy9, Me.colFiy10, Me.BandedGridColumn4, Me.BandedGridColumn19, Me.colSATTEKHARACIKLAMA1, Me.colSATTEKHARACIKLAMA2, Me.colSATTEKHARACIKLAMA3, Me.colSATTEKHAROZKOD, Me.BandedGridColumn8})
        Me.SatTeklifBanded1.CustomizationFormBounds = New System.Drawing.Rectangle(1453, 456, 254, 314)
        Me.SatTeklifBanded1.GridControl = Me.GridControl2
        Me.SatTeklifBanded1.Name = "SatTeklifBanded1"
        Me.SatTeklifBanded1.OptionsNavigation.EnterMoveNextColumn = True
        Me.SatTeklifBanded1.OptionsSelection.CheckBoxSelectorColumnWidth = 40
        Me.SatTeklifBanded1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SatTeklifBanded1.OptionsView.ColumnAutoWidth = False
        Me.SatTeklifBanded1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.SatTeklifBanded1.OptionsView.ShowAutoFilterRow = True
        Me.SatTeklifBanded1.OptionsView.ShowFooter = True
        Me.SatTeklifBanded1.OptionsView.ShowGroupPanel = False
        Me.SatTeklifBanded1.OptionsView.ShowIndicator = False
        '
        'gridBand2
        '
        Me.gridBand2.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.gridBand2.AppearanceHeader.Options.UseBackColor = True
        Me.gridBand2.Caption = "Fiyat Bilgileri"
        Me.gridBand2.Columns.Add(Me.BandedGridColumn8)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn1)
        Me.gridBand2.Columns.Add(Me.colFiy)
        Me.gridBand2.Columns.Add(Me.colFiy2)
        Me.gridBand2.Columns.Add(Me.colFiy3)
        Me.gridBand2.Columns.Add(Me.colFiy4)
        Me.gridBand2.Columns.Add(Me.colFiy5)
        Me.gridBand2.Columns.Add(Me.colFiy6)
        Me.gridBand2.Columns.Add(Me.colFiy7)
        Me.gridBand2.Columns.Add(Me.colFiy8)
        Me.gridBand2.Columns.Add(Me.colFiy9)
        Me.gridBand2.Columns.Add(Me.colFiy10)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn5)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn2)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn3)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn6)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn7)
        Me.gridBand2.Columns.Add(Me.colSATTEKHARTESSEKLI)
        Me.gridBand2.Columns.Add(Me.colSATTEKHARODEMESEKLI)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn4)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn19)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn10)
        Me.gridBand2.Columns.Add(Me.colSATTEKHARACIKLAMA1)
        Me.gridBand2.Columns.Add(Me.colSATTEKHARACIKLAMA2)
        Me.gridBand2.Columns.Add(Me.colSATTEKHARACIKLAMA3)
        Me.gridBand2.Columns.Add(Me.colSATTEKHAROZKOD)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn11)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn16)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn12)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn13)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn14)
        Me.gridBand2.ImageOptions.Image = CType(resources.GetObject("gridBand2.ImageOptions.Image"), System.Drawing.Image)
        Me.gridBand2.Name = "gridBand2"
        Me.gridBand2.VisibleIndex = 0
        Me.gridBand2.Width = 1780
        '
        'BandedGridColumn8
        '
        Me.BandedGridColumn8.Caption = "Takip No"
        Me.BandedGridColumn8.FieldName = "SATTEKHARTAKIPNO"
        Me.BandedGridColumn8.Name = "BandedGridColumn8"
        Me.BandedGridColumn8.Visible = True
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.Caption = "Termin Tarihi"
        Me.BandedGridColumn1.FieldName = "SATTEKHARTERMINTAR"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn1.Width = 79
        '
        'colFiy
        '
        Me.colFiy.Caption = "Fiyat"
        Me.colFiy.DisplayFormat.FormatString = "n3"
        Me.colFiy.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFiy.FieldName = "SATTEKHARFIYAT"
        Me.colFiy.Name = "colFiy"
        Me.colFiy.Visible = True
        Me.colFiy.Width = 55
        '
        'colFiy2
        '
        Me.colFiy2.Caption = "Fiyat 2"
        Me.colFiy2.DisplayFormat.FormatString = "N3"
        Me.colFiy2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFiy2.FieldName = "SATTEKHARFIYAT2"
        Me.colFiy2.Name = "colFiy2"
        Me.colFiy2.Visible = True
        '
        'colFiy3
        '
        Me.colFiy3.Caption = "Fiyat 3"
        Me.colFiy3.DisplayFormat.FormatString = "N3"
        Me.colFiy3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFiy3.FieldName = "SATTEKHARFIYAT3"
        Me.colFiy3.Name = "colFiy3"
        Me.colFiy3.Visible = True
        '
        'colFiy4
        '
        Me.colFiy4.Caption = "Fiyat 4"
        Me.colFiy4.DisplayFormat.FormatString = "N3"
        Me.colFiy4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFiy4.FieldName = "SATTEKHARFIYAT4"
        Me.colFiy4.Name = "colFiy4"
        Me.colFiy4.Visible = True
        '
        'colFiy5
        '
        Me.colFiy5.Caption = "Fiyat 5"
        Me.colFiy5.DisplayFormat.FormatString = "N3"
        Me.colFiy5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFiy5.FieldName = "SATTEKHARFIYAT5"
        Me.colFiy5.Name = "colFiy5"
        Me.colFiy5.Visible = True
        '
        'colFiy6
        '
        Me.colFiy6.Caption = "Fiyat 6"
        Me.colFiy6.DisplayFormat.FormatString = "N3"
        Me.colFiy6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFiy6.FieldName = "SATTEKHARFIYAT6"
        Me.colFiy6.Name = "colFiy6"
        Me.colFiy6.Visible = True
        '
        'colFiy7
        '
        Me.colFiy7.Caption = "Fiyat 7"
        Me.colFiy7.DisplayFormat.FormatString = "N3"
        Me.colFiy7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFiy7.FieldName = "SATTEKHARFIYAT7"
        Me.colFiy7.Name = "colFiy7"
        Me.colFiy7.Visible = True
        '
        'colFiy8
        '
        Me.colFiy8.Caption = "Fiyat 8"
        Me.colFiy8.DisplayFormat.FormatString = "N3"
        Me.colFiy8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFiy8.FieldName = "SATTEKHARFIYAT8"
        Me.colFiy8.Name = "colFiy8"
        Me.colFiy8.Visible = True
        '
        'colFiy9
        '
        Me.colFiy9.Caption = "Fiyat 9"
        Me.colFiy9.DisplayFormat.FormatString = "N3"
        Me.colFiy9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFiy9.FieldName = "SATTEKHARFIYAT9"
        Me.colFiy9.Name = "colFiy9"
        Me.colFiy9.Visible = True
        '
        'colFiy10
        '
        Me.colFiy10.Caption = "Fiyat 10"
        Me.colFiy10.DisplayFormat.FormatString = "N3"
        Me.colFiy10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFiy10.FieldName = "SATTEKHARFIYAT10"
        Me.colFiy10.Name = "colFiy10"
        Me.colFiy10.Visible = True
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.Caption = "Tutar"
        Me.BandedGridColumn5.DisplayFormat.FormatString = "N2"
        Me.BandedGridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn5.FieldName = "SATTEKHARTUTAR"
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SATTEKHARTUTAR", "{0:N2}")})
        Me.BandedGridColumn5.Visible = True
        Me.BandedGridColumn5.Width = 56
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.Caption = "Döviz Kodu"
        Me.BandedGridColumn2.ColumnEdit = Me.secDovKod
        Me.BandedGridColumn2.FieldName = "SATTEKHARDOVKOD"
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn2.Width = 56
        '
        'secDovKod
        '
        Me.secDovKod.AutoHeight = False
        Me.secDovKod.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secDovKod.Name = "secDovKod"
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.Caption = "Döviz Kuru"
        Me.BandedGridColumn3.DisplayFormat.FormatString = "n4"
        Me.BandedGridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn3.FieldName = "SATTEKHARDOVKUR"
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.BandedGridColumn3.Visible = True
        Me.BandedGridColumn3.Width = 60
        '
        'BandedGridColumn6
        '
        Me.BandedGridColumn6.Caption = "Vade Gün"
        Me.BandedGridColumn6.FieldName = "SATTEKHARVADEGUN"
        Me.BandedGridColumn6.Name = "BandedGridColumn6"
        Me.BandedGridColumn6.Visible = True
        Me.BandedGridColumn6.Width = 39
        '
        'BandedGridColumn7
        '
        Me.BandedGridColumn7.Caption = "Vade Tarihi"
        Me.BandedGridColumn7.FieldName = "SATTEKHARVADETAR"
        Me.BandedGridColumn7.Name = "BandedGridColumn7"
        Me.BandedGridColumn7.Visible = True
        Me.BandedGridColumn7.Width = 60
        '
        'colSATTEKHARTESSEKLI
        '
        Me.colSATTEKHARTESSEKLI.Caption = "Teslimat Şekli"
        Me.colSATTEKHARTESSEKLI.ColumnEdit = Me.secTeslimatSekli
        Me.colSATTEKHARTESSEKLI.FieldName = "SATTEKHARTESSEKLI"
        Me.colSATTEKHARTESSEKLI.Name = "colSATTEKHARTESSEKLI"
        Me.colSATTEKHARTESSEKLI.Width = 65
        '
        'secTeslimatSekli
        '
        Me.secTeslimatSekli.AutoHeight = False
        Me.secTeslimatSekli.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secTeslimatSekli.Name = "secTeslimatSekli"
        '
        'colSATTEKHARODEMESEKLI
        '
        Me.colSATTEKHARODEMESEKLI.Caption = "Ödeme Şekli"
        Me.colSATTEKHARODEMESEKLI.ColumnEdit = Me.secOdemeSekli
        Me.colSATTEKHARODEMESEKLI.FieldName = "SATTEKHARODEMESEKLI"
        Me.colSATTEKHARODEMESEKLI.Name = "colSATTEKHARODEMESEKLI"
        Me.colSATTEKHARODEMESEKLI.Width = 64
        '
        'secOdemeSekli
        '
        Me.secOdemeSekli.AutoHeight = False
        Me.secOdemeSekli.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secOdemeSekli.Name = "secOdemeSekli"
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.Caption = "Tedarikçi Miktar"
        Me.BandedGridColumn4.DisplayFormat.FormatString = "n3"
        Me.BandedGridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn4.FieldName = "SATTEKHARTEDMIKTAR2"
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.Visible = True
        '
        'BandedGridColumn19
        '
        Me.BandedGridColumn19.Caption = "Tedarikçi Birimi"
        Me.BandedGridColumn19.FieldName = "SATTEKHARTEDBIRIM2"
        Me.BandedGridColumn19.Name = "BandedGridColumn19"
        Me.BandedGridColumn19.Visible = True
        '
        'BandedGridColumn10
        '
        Me.BandedGridColumn10.Caption = "Açıklama"
        Me.BandedGridColumn10.FieldName = "SATTEKHARACIKLAMA"
        Me.BandedGridColumn10.Name = "BandedGridColumn10"
        Me.BandedGridColumn10.Visible = True
        Me.BandedGridColumn10.Width = 125
        '
        'colSATTEKHARACIKLAMA1
        '
        Me.colSATTEKHARACIKLAMA1.Caption = "Açıklama 1"
        Me.colSATTEKHARACIKLAMA1.FieldName = "SATTEKHARACIKLAMA1"
        Me.colSATTEKHARACIKLAMA1.Name = "colSATTEKHARACIKLAMA1"
        Me.colSATTEKHARACIKLAMA1.Visible = True
        '
        'colSATTEKHARACIKLAMA2
        '
        Me.colSATTEKHARACIKLAMA2.Caption = "Açıklama 2"
        Me.colSATTEKHARACIKLAMA2.FieldName = "SATTEKHARACIKLAMA2"
        Me.colSATTEKHARACIKLAMA2.Name = "colSATTEKHARACIKLAMA2"
        Me.colSATTEKHARACIKLAMA2.Visible = True
        '
        'colSATTEKHARACIKLAMA3
        '
        Me.colSATTEKHARACIKLAMA3.Caption = "Açıklama 3"
        Me.colSATTEKHARACIKLAMA3.FieldName = "SATTEKHARACIKLAMA3"
        Me.colSATTEKHARACIKLAMA3.Name = "colSATTEKHARACIKLAMA3"
        Me.colSATTEKHARACIKLAMA3.Visible = True
        '
        'colSATTEKHAROZKOD
        '
        Me.colSATTEKHAROZKOD.Caption = "Özel Kod"
        Me.colSATTEKHAROZKOD.ColumnEdit = Me.secOzkod
        Me.colSATTEKHAROZKOD.FieldName = "SATTEKHAROZKOD"
        Me.colSATTEKHAROZKOD.Name = "colSATTEKHAROZKOD"
        Me.colSATTEKHAROZKOD.Visible = True
        '
        'secOzkod
        '
        Me.secOzkod.AutoHeight = False
        Me.secOzkod.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject8, SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.secOzkod.Name = "secOzkod"
        '
        'BandedGridColumn11
        '
        Me.BandedGridColumn11.Caption = "Kdv (%)"
        Me.BandedGridColumn11.DisplayFormat.FormatString = "n0"
        Me.BandedGridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn11.FieldName = "SATTEKHARKDVYUZ"
        Me.BandedGridColumn11.Name = "BandedGridColumn11"
        Me.BandedGridColumn11.Visible = True
        Me.BandedGridColumn11.Width = 50
        '
        'BandedGridColumn16
        '
        Me.BandedGridColumn16.Caption = "Kdv Matrahı"
        Me.BandedGridColumn16.FieldName = "SATTEKHARKDVMATRAHI"
        Me.BandedGridColumn16.Name = "BandedGridColumn16"
        Me.BandedGridColumn16.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn16.OptionsColumn.ShowInCustomizationForm = False
        '
        'BandedGridColumn12
        '
        Me.BandedGridColumn12.Caption = "İsk.1 (%)"
        Me.BandedGridColumn12.DisplayFormat.FormatString = "n3"
        Me.BandedGridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn12.FieldName = "SATTEKHARISKYUZ1"
        Me.BandedGridColumn12.Name = "BandedGridColumn12"
        Me.BandedGridColumn12.Width = 51
        '
        'BandedGridColumn13
        '
        Me.BandedGridColumn13.Caption = "İsk.2 (%)"
        Me.BandedGridColumn13.DisplayFormat.FormatString = "n3"
        Me.BandedGridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn13.FieldName = "SATTEKHARISKYUZ2"
        Me.BandedGridColumn13.Name = "BandedGridColumn13"
        Me.BandedGridColumn13.Width = 50
        '
        'BandedGridColumn14
        '
        Me.BandedGridColumn14.Caption = "İsk.3 (%)"
        Me.BandedGridColumn14.DisplayFormat.FormatString = "n3"
        Me.BandedGridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn14.FieldName = "SATTEKHARISKYUZ3"
        Me.BandedGridColumn14.Name = "BandedGridColumn14"
        Me.BandedGridColumn14.Width = 50
        '
        'GridBand1
        '
        Me.GridBand1.AppearanceHeader.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.GridBand1.AppearanceHeader.Options.UseBackColor = True
        Me.GridBand1.Caption = "Talep Bilgileri"
        Me.GridBand1.Columns.Add(Me.GridColumn2)
        Me.GridBand1.Columns.Add(Me.GridColumn3)
        Me.GridBand1.Columns.Add(Me.GridColumn4)
        Me.GridBand1.Columns.Add(Me.GridColumn5)
        Me.GridBand1.Columns.Add(Me.GridColumn6)
        Me.GridBand1.Columns.Add(Me.GridColumn7)
        Me.GridBand1.Columns.Add(Me.GridColumn8)
        Me.GridBand1.Columns.Add(Me.GridColumn9)
        Me.GridBand1.Columns.Add(Me.GridColumn10)
        Me.GridBand1.Columns.Add(Me.GridColumn11)
        Me.GridBand1.Columns.Add(Me.GridColumn12)
        Me.GridBand1.Columns.Add(Me.GridColumn13)
        Me.GridBand1.Columns.Add(Me.GridColumn14)
        Me.GridBand1.Columns.Add(Me.GridColumn15)
        Me.GridBand1.Columns.Add(Me.BandedGridColumn20)
        Me.GridBand1.Columns.Add(Me.colTALTAKIPNO)
        Me.GridBand1.ImageOptions.Image = CType(resources.GetObject("GridBand1.ImageOptions.Image"), System.Drawing.Image)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 1
        Me.GridBand1.Width = 1237
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceHeader.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.GridColumn2.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn2.Caption = "Talep No"
        Me.GridColumn2.FieldName = "TALNO"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "TALNO", "{0}")})
        Me.GridColumn2.Visible = True
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceHeader.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.GridColumn3.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn3.Caption = "Talep Tarihi"
        Me.GridColumn3.FieldName = "TALTAR"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Visible = True
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceHeader.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.GridColumn4.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn4.Caption = "Talep Edilen Tarih"
        Me.GridColumn4.FieldName = "TALTALEPTAR"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.Visible = True
        Me.GridColumn4.Width = 84
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceHeader.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.GridColumn5.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn5.Caption = "Talep Eden"
        Me.GridColumn5.ColumnEdit = Me.secKulKod
        Me.GridColumn5.FieldName = "TALTALEPEDEN"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.ReadOnly = True
        Me.GridColumn5.Visible = True
        '
        'secKulKod
        '
        Me.secKulKod.AutoHeight = False
        Me.secKulKod.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secKulKod.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("KULKOD", "Name3", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("KULADI", "...")})
        Me.secKulKod.Name = "secKulKod"
        Me.secKulKod.NullText = ""
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceHeader.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.GridColumn6.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn6.Caption = "Birim Amiri"
        Me.GridColumn6.ColumnEdit = Me.secKulKod
        Me.GridColumn6.FieldName = "TALBIRIMAMIRI"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.ReadOnly = True
        Me.GridColumn6.Visible = True
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceHeader.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.GridColumn7.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn7.Caption = "Kod Tipi"
        Me.GridColumn7.ColumnEdit = Me.secKodTip
        Me.GridColumn7.FieldName = "TALKODTIP"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.ReadOnly = True
        Me.GridColumn7.Visible = True
        '
        'secKodTip
        '
        Me.secKodTip.AutoHeight = False
        Me.secKodTip.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secKodTip.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ID", "Name4", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("NAME", "Kod Tipi")})
        Me.secKodTip.Name = "secKodTip"
        Me.secKodTip.NullText = ""
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceHeader.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.GridColumn8.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn8.Caption = "Kart Kodu"
        Me.GridColumn8.FieldName = "TALSTKKOD"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.ReadOnly = True
        Me.GridColumn8.Visible = True
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceHeader.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.GridColumn9.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn9.Caption = "Kart Cinsi"
        Me.GridColumn9.FieldName = "TALSTKCINS"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.ReadOnly = True
        Me.GridColumn9.Visible = True
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceHeader.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.GridColumn10.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn10.Caption = "Birim"
        Me.GridColumn10.FieldName = "TALSTKBRM"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.ReadOnly = True
        Me.GridColumn10.Visible = True
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceHeader.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.GridColumn11.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn11.Caption = "Talep Edilen Miktar"
        Me.GridColumn11.DisplayFormat.FormatString = "### ### ##0.##"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.FieldName = "TALMIKTAR"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.ReadOnly = True
        Me.GridColumn11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TALMIKTAR", "{0:### ### ##0.##}")})
        Me.GridColumn11.Visible = True
        Me.GridColumn11.Width = 98
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceHeader.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.GridColumn12.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn12.Caption = "Depo Kodu"
        Me.GridColumn12.FieldName = "TALDEPO"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.ReadOnly = True
        Me.GridColumn12.Visible = True
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceHeader.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.GridColumn13.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn13.Caption = "Müşteri Kodu"
        Me.GridColumn13.FieldName = "TALCARKOD"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.ReadOnly = True
        Me.GridColumn13.Visible = True
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceHeader.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.GridColumn14.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn14.Caption = "Müşteri Ünvanı"
        Me.GridColumn14.FieldName = "TALCARUNVAN"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.ReadOnly = True
        Me.GridColumn14.Visible = True
        Me.GridColumn14.Width = 80
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceHeader.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.GridColumn15.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn15.Caption = "Açıklama"
        Me.GridColumn15.FieldName = "TALACIKLAMA"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.ReadOnly = True
        Me.GridColumn15.Visible = True
        '
        'BandedGridColumn20
        '
        Me.BandedGridColumn20.AppearanceHeader.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.BandedGridColumn20.AppearanceHeader.Options.UseBackColor = True
        Me.BandedGridColumn20.Caption = "Departman"
        Me.BandedGridColumn20.FieldName = "TALDEPARTMAN"
        Me.BandedGridColumn20.Name = "BandedGridColumn20"
        Me.BandedGridColumn20.Visible = True
        '
        'colTALTAKIPNO
        '
        Me.colTALTAKIPNO.AppearanceHeader.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.colTALTAKIPNO.AppearanceHeader.Options.UseBackColor = True
        Me.colTALTAKIPNO.Caption = "Takip No"
        Me.colTALTAKIPNO.FieldName = "TALTAKIPNO"
        Me.colTALTAKIPNO.Name = "colTALTAKIPNO"
        Me.colTALTAKIPNO.Visible = True
        '
        'BandedGridColumn15
        '
        Me.BandedGridColumn15.Caption = "Kdv Tutarı"
        Me.BandedGridColumn15.FieldName = "SATTEKHARKDVTUTARI"
        Me.BandedGridColumn15.Name = "BandedGridColumn15"
        Me.BandedGridColumn15.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn15.OptionsColumn.ShowInCustomizationForm = False
        '
        'BandedGridColumn17
        '
        Me.BandedGridColumn17.Caption = "İndirim Toplamı"
        Me.BandedGridColumn17.FieldName = "SATTEKHARINDTOP"
        Me.BandedGridColumn17.Name = "BandedGridColumn17"
        Me.BandedGridColumn17.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn17.OptionsColumn.ShowInCustomizationForm = False
        '
        'BandedGridColumn18
        '
        Me.BandedGridColumn18.Caption = "Toplam Tutar"
        Me.BandedGridColumn18.FieldName = "SATTEKHARGENTOP"
        Me.BandedGridColumn18.Name = "BandedGridColumn18"
        Me.BandedGridColumn18.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn18.OptionsColumn.ShowInCustomizationForm = False
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "Name3", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Durumlar")})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        '
        'GroupControl1
        '
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.GridControl2)
        Me.GroupControl1.Controls.Add(Me.StandaloneBarDockControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 301)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1571, 290)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Kalem Bilgileri"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 22)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(1567, 28)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSatirKaldir, Me.btnSatirEkle, Me.btnOtomatikGenislik, Me.btnSutunSecimi, Me.btnDisaVer, Me.btnYapistir, Me.btnYukari, Me.btnAsagi, Me.btnUrunDetay})
        Me.BarManager1.MaxItemId = 9
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.FloatLocation = New System.Drawing.Point(341, 442)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnSatirEkle, DevExpress.XtraBars.BarItemPaintStyle.Standard), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnSatirKaldir, DevExpress.XtraBars.BarItemPaintStyle.Standard), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnOtomatikGenislik, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard), New DevExpress.XtraBars.LinkPersistInfo(Me.btnYukari, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAsagi), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnYapistir, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnDisaVer, DevExpress.XtraBars.BarItemPaintStyle.Standard), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnSutunSecimi, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUrunDetay)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Tools"
        '
        'btnSatirEkle
        '
        Me.btnSatirEkle.Caption = "Talep Ekle"
        Me.btnSatirEkle.Id = 1
        Me.btnSatirEkle.ImageOptions.Image = My.Resources.Resources.separator_16x16
        Me.btnSatirEkle.ImageOptions.LargeImage = My.Resources.Resources.separator_32x32
        Me.btnSatirEkle.Name = "btnSatirEkle"
        '
        'btnSatirKaldir
        '
        Me.btnSatirKaldir.Caption = "Talebi Kaldır"
        Me.btnSatirKaldir.Id = 0
        Me.btnSatirKaldir.ImageOptions.Image = CType(resources.GetObject("btnSatirKaldir.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSatirKaldir.ImageOptions.LargeImage = CType(resources.GetObject("btnSatirKaldir.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSatirKaldir.Name = "btnSatirKaldir"
        '
        'btnOtomatikGenislik
        '
        Me.btnOtomatikGenislik.Caption = "Otomatik Genişlik"
        Me.btnOtomatikGenislik.Id = 2
        Me.btnOtomatikGenislik.ImageOptions.Image = CType(resources.GetObject("btnOtomatikGenislik.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOtomatikGenislik.ImageOptions.LargeImage = CType(resources.GetObject("btnOtomatikGenislik.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnOtomatikGenislik.Name = "btnOtomatikGenislik"
        '
        'btnYukari
        '
        Me.btnYukari.Caption = "Satır Yukarı"
        Me.btnYukari.Id = 6
        Me.btnYukari.ImageOptions.Image = My.Resources.Resources.moveup_16x161
        Me.btnYukari.ImageOptions.LargeImage = My.Resources.Resources.moveup_32x321
        Me.btnYukari.Name = "btnYukari"
        Me.btnYukari.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnYukari.VisibleInSearchMenu = False
        '
        'btnAsagi
        '
        Me.btnAsagi.Caption = "Satır Aşağı"
        Me.btnAsagi.Id = 7
        Me.btnAsagi.ImageOptions.Image = My.Resources.Resources.movedown_16x162
        Me.btnAsagi.ImageOptions.LargeImage = My.Resources.Resources.movedown_32x321
        Me.btnAsagi.Name = "btnAsagi"
        Me.btnAsagi.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnAsagi.VisibleInSearchMenu = False
        '
        'btnYapistir
        '
        Me.btnYapistir.Caption = "Fiyat Yapıştır"
        Me.btnYapistir.Id = 5
        Me.btnYapistir.ImageOptions.Image = My.Resources.Resources.paste_16x162
        Me.btnYapistir.ImageOptions.LargeImage = My.Resources.Resources.paste_32x322
        Me.btnYapistir.Name = "btnYapistir"
        '
        'btnDisaVer
        '
        Me.btnDisaVer.Caption = "Dışa Ver"
        Me.btnDisaVer.Id = 4
        Me.btnDisaVer.ImageOptions.Image = CType(resources.GetObject("btnDisaVer.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDisaVer.ImageOptions.LargeImage = CType(resources.GetObject("btnDisaVer.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDisaVer.Name = "btnDisaVer"
        '
        'btnSutunSecimi
        '
        Me.btnSutunSecimi.Caption = "Sütun Seçimi"
        Me.btnSutunSecimi.Id = 3
        Me.btnSutunSecimi.ImageOptions.Image = My.Resources.Resources.customizegrid_16x161
        Me.btnSutunSecimi.ImageOptions.LargeImage = My.Resources.Resources.customizegrid_32x321
        Me.btnSutunSecimi.Name = "btnSutunSecimi"
        '
        'btnUrunDetay
        '
        Me.btnUrunDetay.Caption = "Ürün Detay"
        Me.btnUrunDetay.Id = 8
        Me.btnUrunDetay.ImageOptions.Image = CType(resources.GetObject("btnUrunDetay.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUrunDetay.Name = "btnUrunDetay"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1571, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 759)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1571, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 759)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1571, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 759)
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(233, 43)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl8.TabIndex = 17
        Me.LabelControl8.Text = "Tedarikçi Ünvanı"
        '
        'txtTedYetkili
        '
        Me.txtTedYetkili.EnterMoveNextControl = True
        Me.txtTedYetkili.Location = New System.Drawing.Point(320, 64)
        Me.txtTedYetkili.Name = "txtTedYetkili"
        Me.txtTedYetkili.Properties.MaxLength = 80
        Me.txtTedYetkili.Size = New System.Drawing.Size(392, 22)
        Me.txtTedYetkili.TabIndex = 8
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(233, 67)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl9.TabIndex = 16
        Me.LabelControl9.Text = "Tedarikçi Yetkili"
        '
        'txtTedUnvan
        '
        Me.txtTedUnvan.Enabled = False
        Me.txtTedUnvan.EnterMoveNextControl = True
        Me.txtTedUnvan.Location = New System.Drawing.Point(320, 40)
        Me.txtTedUnvan.Name = "txtTedUnvan"
        Me.txtTedUnvan.Properties.MaxLength = 80
        Me.txtTedUnvan.Size = New System.Drawing.Size(392, 22)
        Me.txtTedUnvan.TabIndex = 7
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(6, 18)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl6.TabIndex = 14
        Me.LabelControl6.Text = "Tarih"
        '
        'txtTedKodTip
        '
        Me.txtTedKodTip.EditValue = "Kayıtlı"
        Me.txtTedKodTip.Enabled = False
        Me.txtTedKodTip.Location = New System.Drawing.Point(530, 15)
        Me.txtTedKodTip.Name = "txtTedKodTip"
        Me.txtTedKodTip.Size = New System.Drawing.Size(45, 22)
        Me.txtTedKodTip.TabIndex = 18
        '
        'txtTedKod
        '
        Me.txtTedKod.EnterMoveNextControl = True
        Me.txtTedKod.Location = New System.Drawing.Point(320, 15)
        Me.txtTedKod.Name = "txtTedKod"
        Me.txtTedKod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search, "", 25, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject12, SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtTedKod.Properties.MaxLength = 40
        Me.txtTedKod.Properties.NullValuePrompt = "Tedarikçi Seçiniz ..."
        Me.txtTedKod.Size = New System.Drawing.Size(204, 22)
        Me.txtTedKod.TabIndex = 6
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Warning
        Me.GroupControl8.AppearanceCaption.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.WindowText
        Me.GroupControl8.AppearanceCaption.Options.UseBackColor = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl8.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl8.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl8.Controls.Add(Me.SeparatorControl2)
        Me.GroupControl8.Controls.Add(Me.LookUpEdit1)
        Me.GroupControl8.Location = New System.Drawing.Point(1463, 67)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(210, 89)
        Me.GroupControl8.TabIndex = 22
        Me.GroupControl8.Text = "Toplu İşlem"
        Me.GroupControl8.Visible = False
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SeparatorControl2.Location = New System.Drawing.Point(2, 44)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl2.Size = New System.Drawing.Size(206, 10)
        Me.SeparatorControl2.TabIndex = 22
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LookUpEdit1.EnterMoveNextControl = True
        Me.LookUpEdit1.Location = New System.Drawing.Point(2, 22)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Appearance.BorderColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Warning
        Me.LookUpEdit1.Properties.Appearance.Options.UseBorderColor = True
        Me.LookUpEdit1.Properties.AutoHeight = False
        Me.LookUpEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.NullText = ""
        Me.LookUpEdit1.Size = New System.Drawing.Size(206, 22)
        Me.LookUpEdit1.TabIndex = 21
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Warning
        Me.GroupControl3.AppearanceCaption.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.WindowText
        Me.GroupControl3.AppearanceCaption.Options.UseBackColor = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl3.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl3.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl3.Controls.Add(Me.txtFiyatTipi)
        Me.GroupControl3.Location = New System.Drawing.Point(1047, 82)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(206, 46)
        Me.GroupControl3.TabIndex = 15
        Me.GroupControl3.Text = "Fiyat Tipi"
        '
        'txtFiyatTipi
        '
        Me.txtFiyatTipi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFiyatTipi.EnterMoveNextControl = True
        Me.txtFiyatTipi.Location = New System.Drawing.Point(2, 22)
        Me.txtFiyatTipi.MenuManager = Me.RibbonControl1
        Me.txtFiyatTipi.Name = "txtFiyatTipi"
        Me.txtFiyatTipi.Properties.Appearance.BorderColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Warning
        Me.txtFiyatTipi.Properties.Appearance.Options.UseBorderColor = True
        Me.txtFiyatTipi.Properties.AutoHeight = False
        Me.txtFiyatTipi.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtFiyatTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFiyatTipi.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("BASTANITEMNO", "Name1", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("BASTANSTR", "Fiyat Tipi Seçimi")})
        Me.txtFiyatTipi.Properties.NullText = ""
        Me.txtFiyatTipi.Size = New System.Drawing.Size(202, 22)
        Me.txtFiyatTipi.TabIndex = 0
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(1047, 43)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(69, 13)
        Me.LabelControl22.TabIndex = 15
        Me.LabelControl22.Text = "Sipariş Kay.No"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(1047, 18)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl11.TabIndex = 15
        Me.LabelControl11.Text = "Kayıt No"
        '
        'txtDovKod
        '
        Me.txtDovKod.EnterMoveNextControl = True
        Me.txtDovKod.Location = New System.Drawing.Point(320, 136)
        Me.txtDovKod.Name = "txtDovKod"
        Me.txtDovKod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDovKod.Properties.Items.AddRange(New Object() {"", "USD", "EURO", "TL"})
        Me.txtDovKod.Size = New System.Drawing.Size(152, 22)
        Me.txtDovKod.TabIndex = 12
        '
        'txtOdemeSekli
        '
        Me.txtOdemeSekli.EnterMoveNextControl = True
        Me.txtOdemeSekli.Location = New System.Drawing.Point(82, 112)
        Me.txtOdemeSekli.MenuManager = Me.RibbonControl1
        Me.txtOdemeSekli.Name = "txtOdemeSekli"
        Me.txtOdemeSekli.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtOdemeSekli.Size = New System.Drawing.Size(122, 22)
        Me.txtOdemeSekli.TabIndex = 4
        '
        'txtDovKuru
        '
        Me.txtDovKuru.EnterMoveNextControl = True
        Me.txtDovKuru.Location = New System.Drawing.Point(568, 136)
        Me.txtDovKuru.Name = "txtDovKuru"
        Me.txtDovKuru.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDovKuru.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDovKuru.Properties.DisplayFormat.FormatString = "n4"
        Me.txtDovKuru.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDovKuru.Properties.EditFormat.FormatString = "n4"
        Me.txtDovKuru.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDovKuru.Properties.Mask.EditMask = "n4"
        Me.txtDovKuru.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDovKuru.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDovKuru.Properties.NullText = "0,0000"
        Me.txtDovKuru.Size = New System.Drawing.Size(144, 22)
        Me.txtDovKuru.TabIndex = 13
        '
        'txtVadeGun
        '
        Me.txtVadeGun.EnterMoveNextControl = True
        Me.txtVadeGun.Location = New System.Drawing.Point(82, 64)
        Me.txtVadeGun.Name = "txtVadeGun"
        Me.txtVadeGun.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVadeGun.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVadeGun.Properties.DisplayFormat.FormatString = "n0"
        Me.txtVadeGun.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVadeGun.Properties.EditFormat.FormatString = "n0"
        Me.txtVadeGun.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVadeGun.Properties.Mask.EditMask = "n0"
        Me.txtVadeGun.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtVadeGun.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtVadeGun.Properties.NullText = "0"
        Me.txtVadeGun.Size = New System.Drawing.Size(122, 22)
        Me.txtVadeGun.TabIndex = 2
        '
        'txtRefNo
        '
        Me.txtRefNo.Enabled = False
        Me.txtRefNo.EnterMoveNextControl = True
        Me.txtRefNo.Location = New System.Drawing.Point(1134, 15)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtRefNo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Properties.AppearanceReadOnly.BackColor = System.Drawing.SystemColors.Info
        Me.txtRefNo.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtRefNo.Properties.ReadOnly = True
        Me.txtRefNo.Size = New System.Drawing.Size(117, 22)
        Me.txtRefNo.TabIndex = 20
        '
        'txtEvrakNo
        '
        Me.txtEvrakNo.EnterMoveNextControl = True
        Me.txtEvrakNo.Location = New System.Drawing.Point(82, 40)
        Me.txtEvrakNo.MenuManager = Me.RibbonControl1
        Me.txtEvrakNo.Name = "txtEvrakNo"
        Me.txtEvrakNo.Size = New System.Drawing.Size(122, 22)
        Me.txtEvrakNo.TabIndex = 1
        '
        'txtVadeTAr
        '
        Me.txtVadeTAr.EditValue = Nothing
        Me.txtVadeTAr.EnterMoveNextControl = True
        Me.txtVadeTAr.Location = New System.Drawing.Point(82, 88)
        Me.txtVadeTAr.Name = "txtVadeTAr"
        Me.txtVadeTAr.Properties.AutoHeight = False
        EditorButtonImageOptions3.Image = My.Resources.Resources.adateoccurring_16x16
        Me.txtVadeTAr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject16, SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.txtVadeTAr.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVadeTAr.Size = New System.Drawing.Size(122, 20)
        Me.txtVadeTAr.TabIndex = 3
        '
        'txtTarih
        '
        Me.txtTarih.EditValue = Nothing
        Me.txtTarih.EnterMoveNextControl = True
        Me.txtTarih.Location = New System.Drawing.Point(82, 15)
        Me.txtTarih.MenuManager = Me.RibbonControl1
        Me.txtTarih.Name = "txtTarih"
        Me.txtTarih.Properties.AutoHeight = False
        EditorButtonImageOptions4.Image = My.Resources.Resources.adateoccurring_16x16
        Me.txtTarih.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject20, SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtTarih.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTarih.Size = New System.Drawing.Size(122, 20)
        Me.txtTarih.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(233, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(69, 13)
        Me.LabelControl1.TabIndex = 14
        Me.LabelControl1.Text = "Tedarikçi Kodu"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(6, 43)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl3.TabIndex = 14
        Me.LabelControl3.Text = "Teklif No"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(492, 139)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl17.TabIndex = 14
        Me.LabelControl17.Text = "Döviz Kuru"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(233, 139)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl16.TabIndex = 14
        Me.LabelControl16.Text = "Döviz Kodu"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(6, 139)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl5.TabIndex = 14
        Me.LabelControl5.Text = "Teslimat Şekli"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(6, 115)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl4.TabIndex = 14
        Me.LabelControl4.Text = "Ödeme Şekli"
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(6, 90)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl15.TabIndex = 14
        Me.LabelControl15.Text = "Vade Tarihi"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(6, 67)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "Vade Gün"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(492, 91)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl14.TabIndex = 16
        Me.LabelControl14.Text = "Vergi Hes. No"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(233, 91)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl13.TabIndex = 16
        Me.LabelControl13.Text = "Vergi Dairesi"
        '
        'txtVerHesNo
        '
        Me.txtVerHesNo.EnterMoveNextControl = True
        Me.txtVerHesNo.Location = New System.Drawing.Point(568, 88)
        Me.txtVerHesNo.Name = "txtVerHesNo"
        Me.txtVerHesNo.Properties.MaxLength = 80
        Me.txtVerHesNo.Size = New System.Drawing.Size(144, 22)
        Me.txtVerHesNo.TabIndex = 10
        '
        'txtVerdaire
        '
        Me.txtVerdaire.EnterMoveNextControl = True
        Me.txtVerdaire.Location = New System.Drawing.Point(320, 88)
        Me.txtVerdaire.Name = "txtVerdaire"
        Me.txtVerdaire.Properties.MaxLength = 80
        Me.txtVerdaire.Size = New System.Drawing.Size(152, 22)
        Me.txtVerdaire.TabIndex = 9
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.SplitContainerControl1)
        Me.GroupControl2.Controls.Add(Me.GroupControl5)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl2.Location = New System.Drawing.Point(0, 591)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(1571, 168)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "GroupControl2"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(2, 2)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl6)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.XtraTabControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1245, 164)
        Me.SplitContainerControl1.SplitterPosition = 656
        Me.SplitContainerControl1.TabIndex = 13
        '
        'GroupControl6
        '
        Me.GroupControl6.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl6.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl6.Controls.Add(Me.txtNot)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(656, 164)
        Me.GroupControl6.TabIndex = 0
        Me.GroupControl6.Text = "Teklif Notu"
        '
        'txtNot
        '
        Me.txtNot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNot.Location = New System.Drawing.Point(2, 22)
        Me.txtNot.MenuManager = Me.RibbonControl1
        Me.txtNot.Name = "txtNot"
        Me.txtNot.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNot.Properties.MaxLength = 300
        Me.txtNot.Size = New System.Drawing.Size(652, 140)
        Me.txtNot.TabIndex = 0
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(577, 164)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.ImageOptions.Image = CType(resources.GetObject("XtraTabPage1.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(575, 138)
        Me.XtraTabPage1.Text = "Döviz Toplamları"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(575, 138)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Döviz Kodu"
        Me.GridColumn1.FieldName = "SIPFISDOVKOD"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Toplam Tutar"
        Me.GridColumn16.FieldName = "SIPFISTOPLAMTUT"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 1
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Matrah"
        Me.GridColumn17.FieldName = "SIPFISKDVMATRAH"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 2
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Kdv Tutarı"
        Me.GridColumn18.FieldName = "SIPFISKDVTUT"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 3
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Genel Toplam"
        Me.GridColumn19.FieldName = "SIPFISGENTOPLAM"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 4
        '
        'GroupControl5
        '
        Me.GroupControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl5.Controls.Add(Me.LabelControl21)
        Me.GroupControl5.Controls.Add(Me.SeparatorControl1)
        Me.GroupControl5.Controls.Add(Me.LabelControl7)
        Me.GroupControl5.Controls.Add(Me.LabelControl20)
        Me.GroupControl5.Controls.Add(Me.txtTopGenel)
        Me.GroupControl5.Controls.Add(Me.txtDovTopGenel)
        Me.GroupControl5.Controls.Add(Me.LabelControl12)
        Me.GroupControl5.Controls.Add(Me.txtTopKdv)
        Me.GroupControl5.Controls.Add(Me.LabelControl18)
        Me.GroupControl5.Controls.Add(Me.txtDovTopKdv)
        Me.GroupControl5.Controls.Add(Me.LabelControl19)
        Me.GroupControl5.Controls.Add(Me.txtTopMatrah)
        Me.GroupControl5.Controls.Add(Me.txtDovToplam)
        Me.GroupControl5.Controls.Add(Me.txtDovTopMatrah)
        Me.GroupControl5.Controls.Add(Me.txtTopToplam)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl5.Location = New System.Drawing.Point(1247, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.ShowCaption = False
        Me.GroupControl5.Size = New System.Drawing.Size(322, 164)
        Me.GroupControl5.TabIndex = 12
        Me.GroupControl5.Text = "GroupControl5"
        '
        'LabelControl21
        '
        Me.LabelControl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Calibri", 8.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(233, 13)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(54, 14)
        Me.LabelControl21.TabIndex = 1
        Me.LabelControl21.Text = "TL Toplamı"
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl1.Location = New System.Drawing.Point(98, 32)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl1.Size = New System.Drawing.Size(218, 4)
        Me.SeparatorControl1.TabIndex = 4
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Calibri", 8.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(14, 50)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(66, 14)
        Me.LabelControl7.TabIndex = 1
        Me.LabelControl7.Text = "Toplam Tutar"
        '
        'LabelControl20
        '
        Me.LabelControl20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Calibri", 8.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(117, 14)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(71, 14)
        Me.LabelControl20.TabIndex = 1
        Me.LabelControl20.Text = "Döviz Toplamı"
        '
        'txtTopGenel
        '
        Me.txtTopGenel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTopGenel.Location = New System.Drawing.Point(205, 124)
        Me.txtTopGenel.Name = "txtTopGenel"
        Me.txtTopGenel.Properties.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.txtTopGenel.Properties.Appearance.Options.UseBackColor = True
        Me.txtTopGenel.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTopGenel.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTopGenel.Properties.DisplayFormat.FormatString = "n2"
        Me.txtTopGenel.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTopGenel.Properties.EditFormat.FormatString = "n2"
        Me.txtTopGenel.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTopGenel.Properties.Mask.EditMask = "n2"
        Me.txtTopGenel.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTopGenel.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTopGenel.Properties.NullText = "0,00"
        Me.txtTopGenel.Properties.ReadOnly = True
        Me.txtTopGenel.Size = New System.Drawing.Size(107, 22)
        Me.txtTopGenel.TabIndex = 11
        '
        'txtDovTopGenel
        '
        Me.txtDovTopGenel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDovTopGenel.Location = New System.Drawing.Point(94, 124)
        Me.txtDovTopGenel.Name = "txtDovTopGenel"
        Me.txtDovTopGenel.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.txtDovTopGenel.Properties.Appearance.Options.UseBackColor = True
        Me.txtDovTopGenel.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDovTopGenel.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDovTopGenel.Properties.DisplayFormat.FormatString = "n4"
        Me.txtDovTopGenel.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDovTopGenel.Properties.EditFormat.FormatString = "n4"
        Me.txtDovTopGenel.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDovTopGenel.Properties.Mask.EditMask = "n4"
        Me.txtDovTopGenel.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDovTopGenel.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDovTopGenel.Properties.NullText = "0,0000"
        Me.txtDovTopGenel.Properties.ReadOnly = True
        Me.txtDovTopGenel.Size = New System.Drawing.Size(107, 22)
        Me.txtDovTopGenel.TabIndex = 6
        '
        'LabelControl12
        '
        Me.LabelControl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Calibri", 8.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(14, 76)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(61, 14)
        Me.LabelControl12.TabIndex = 1
        Me.LabelControl12.Text = "Kdv Matrahı"
        '
        'txtTopKdv
        '
        Me.txtTopKdv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTopKdv.Location = New System.Drawing.Point(205, 98)
        Me.txtTopKdv.Name = "txtTopKdv"
        Me.txtTopKdv.Properties.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.txtTopKdv.Properties.Appearance.Options.UseBackColor = True
        Me.txtTopKdv.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTopKdv.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTopKdv.Properties.DisplayFormat.FormatString = "n2"
        Me.txtTopKdv.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTopKdv.Properties.EditFormat.FormatString = "n2"
        Me.txtTopKdv.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTopKdv.Properties.Mask.EditMask = "n2"
        Me.txtTopKdv.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTopKdv.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTopKdv.Properties.NullText = "0,00"
        Me.txtTopKdv.Properties.ReadOnly = True
        Me.txtTopKdv.Size = New System.Drawing.Size(107, 22)
        Me.txtTopKdv.TabIndex = 10
        '
        'LabelControl18
        '
        Me.LabelControl18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Calibri", 8.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(14, 101)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(51, 14)
        Me.LabelControl18.TabIndex = 1
        Me.LabelControl18.Text = "Kdv Tutarı"
        '
        'txtDovTopKdv
        '
        Me.txtDovTopKdv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDovTopKdv.Location = New System.Drawing.Point(94, 99)
        Me.txtDovTopKdv.Name = "txtDovTopKdv"
        Me.txtDovTopKdv.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.txtDovTopKdv.Properties.Appearance.Options.UseBackColor = True
        Me.txtDovTopKdv.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDovTopKdv.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDovTopKdv.Properties.DisplayFormat.FormatString = "n4"
        Me.txtDovTopKdv.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDovTopKdv.Properties.EditFormat.FormatString = "n4"
        Me.txtDovTopKdv.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDovTopKdv.Properties.Mask.EditMask = "n4"
        Me.txtDovTopKdv.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDovTopKdv.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDovTopKdv.Properties.NullText = "0,0000"
        Me.txtDovTopKdv.Properties.ReadOnly = True
        Me.txtDovTopKdv.Size = New System.Drawing.Size(107, 22)
        Me.txtDovTopKdv.TabIndex = 5
        '
        'LabelControl19
        '
        Me.LabelControl19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Calibri", 8.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(14, 125)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(69, 14)
        Me.LabelControl19.TabIndex = 1
        Me.LabelControl19.Text = "Genel Toplam"
        '
        'txtTopMatrah
        '
        Me.txtTopMatrah.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTopMatrah.Location = New System.Drawing.Point(205, 72)
        Me.txtTopMatrah.Name = "txtTopMatrah"
        Me.txtTopMatrah.Properties.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.txtTopMatrah.Properties.Appearance.Options.UseBackColor = True
        Me.txtTopMatrah.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTopMatrah.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTopMatrah.Properties.DisplayFormat.FormatString = "n2"
        Me.txtTopMatrah.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTopMatrah.Properties.EditFormat.FormatString = "n2"
        Me.txtTopMatrah.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTopMatrah.Properties.Mask.EditMask = "n2"
        Me.txtTopMatrah.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTopMatrah.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTopMatrah.Properties.NullText = "0,00"
        Me.txtTopMatrah.Properties.ReadOnly = True
        Me.txtTopMatrah.Size = New System.Drawing.Size(107, 22)
        Me.txtTopMatrah.TabIndex = 9
        '
        'txtDovToplam
        '
        Me.txtDovToplam.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDovToplam.Location = New System.Drawing.Point(94, 47)
        Me.txtDovToplam.MenuManager = Me.RibbonControl1
        Me.txtDovToplam.Name = "txtDovToplam"
        Me.txtDovToplam.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.txtDovToplam.Properties.Appearance.Options.UseBackColor = True
        Me.txtDovToplam.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDovToplam.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDovToplam.Properties.DisplayFormat.FormatString = "n4"
        Me.txtDovToplam.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDovToplam.Properties.EditFormat.FormatString = "n4"
        Me.txtDovToplam.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDovToplam.Properties.Mask.EditMask = "n4"
        Me.txtDovToplam.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDovToplam.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDovToplam.Properties.NullText = "0,0000"
        Me.txtDovToplam.Properties.ReadOnly = True
        Me.txtDovToplam.Size = New System.Drawing.Size(107, 22)
        Me.txtDovToplam.TabIndex = 2
        '
        'txtDovTopMatrah
        '
        Me.txtDovTopMatrah.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDovTopMatrah.Location = New System.Drawing.Point(94, 73)
        Me.txtDovTopMatrah.Name = "txtDovTopMatrah"
        Me.txtDovTopMatrah.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.txtDovTopMatrah.Properties.Appearance.Options.UseBackColor = True
        Me.txtDovTopMatrah.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDovTopMatrah.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDovTopMatrah.Properties.DisplayFormat.FormatString = "n4"
        Me.txtDovTopMatrah.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDovTopMatrah.Properties.EditFormat.FormatString = "n4"
        Me.txtDovTopMatrah.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDovTopMatrah.Properties.Mask.EditMask = "n4"
        Me.txtDovTopMatrah.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDovTopMatrah.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDovTopMatrah.Properties.NullText = "0,0000"
        Me.txtDovTopMatrah.Properties.ReadOnly = True
        Me.txtDovTopMatrah.Size = New System.Drawing.Size(107, 22)
        Me.txtDovTopMatrah.TabIndex = 4
        '
        'txtTopToplam
        '
        Me.txtTopToplam.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTopToplam.Location = New System.Drawing.Point(205, 46)
        Me.txtTopToplam.Name = "txtTopToplam"
        Me.txtTopToplam.Properties.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.txtTopToplam.Properties.Appearance.Options.UseBackColor = True
        Me.txtTopToplam.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTopToplam.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTopToplam.Properties.DisplayFormat.FormatString = "n2"
        Me.txtTopToplam.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTopToplam.Properties.EditFormat.FormatString = "n2"
        Me.txtTopToplam.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTopToplam.Properties.Mask.EditMask = "n2"
        Me.txtTopToplam.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTopToplam.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTopToplam.Properties.NullText = "0,00"
        Me.txtTopToplam.Properties.ReadOnly = True
        Me.txtTopToplam.Size = New System.Drawing.Size(107, 22)
        Me.txtTopToplam.TabIndex = 7
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabControl2.Location = New System.Drawing.Point(0, 99)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage3
        Me.XtraTabControl2.Size = New System.Drawing.Size(1571, 202)
        Me.XtraTabControl2.TabIndex = 0
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage3, Me.XtraTabPage2})
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.txtTeslimatSekli)
        Me.XtraTabPage3.Controls.Add(Me.txtSipRefNo)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl25)
        Me.XtraTabPage3.Controls.Add(Me.txtTedKod)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl8)
        Me.XtraTabPage3.Controls.Add(Me.txtTedYetkili)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage3.Controls.Add(Me.txtVerdaire)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl22)
        Me.XtraTabPage3.Controls.Add(Me.txtVerHesNo)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl14)
        Me.XtraTabPage3.Controls.Add(Me.txtDovKod)
        Me.XtraTabPage3.Controls.Add(Me.txtTedUnvan)
        Me.XtraTabPage3.Controls.Add(Me.txtTedEPosta)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage3.Controls.Add(Me.txtOdemeSekli)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage3.Controls.Add(Me.txtDovKuru)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl15)
        Me.XtraTabPage3.Controls.Add(Me.txtVadeGun)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage3.Controls.Add(Me.txtRefNo)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage3.Controls.Add(Me.txtEvrakNo)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl16)
        Me.XtraTabPage3.Controls.Add(Me.txtVadeTAr)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl17)
        Me.XtraTabPage3.Controls.Add(Me.txtTarih)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage3.Controls.Add(Me.txtTedKodTip)
        Me.XtraTabPage3.ImageOptions.Image = My.Resources.Resources.information_16x16
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1569, 176)
        Me.XtraTabPage3.Text = "Fiş Bilgileri"
        '
        'txtTeslimatSekli
        '
        Me.txtTeslimatSekli.EditValue = ""
        Me.txtTeslimatSekli.EnterMoveNextControl = True
        Me.txtTeslimatSekli.Location = New System.Drawing.Point(82, 138)
        Me.txtTeslimatSekli.Name = "txtTeslimatSekli"
        Me.txtTeslimatSekli.Properties.AutoHeight = False
        EditorButtonImageOptions5.Image = CType(resources.GetObject("EditorButtonImageOptions2.Image"), System.Drawing.Image)
        Me.txtTeslimatSekli.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Yenile", -1, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject24, SerializableAppearanceObject25, SerializableAppearanceObject26, SerializableAppearanceObject27, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtTeslimatSekli.Properties.MaxLength = 50
        Me.txtTeslimatSekli.Properties.NullText = ""
        Me.txtTeslimatSekli.Size = New System.Drawing.Size(122, 20)
        Me.txtTeslimatSekli.TabIndex = 2000000071
        '
        'txtSipRefNo
        '
        Me.txtSipRefNo.EnterMoveNextControl = True
        Me.txtSipRefNo.Location = New System.Drawing.Point(1134, 40)
        Me.txtSipRefNo.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSipRefNo.Name = "txtSipRefNo"
        Me.txtSipRefNo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSipRefNo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtSipRefNo.Properties.AppearanceReadOnly.BackColor = System.Drawing.SystemColors.Info
        Me.txtSipRefNo.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSipRefNo.Properties.AutoHeight = False
        EditorButtonImageOptions6.Image = CType(resources.GetObject("EditorButtonImageOptions3.Image"), System.Drawing.Image)
        EditorButtonImageOptions7.Image = CType(resources.GetObject("EditorButtonImageOptions4.Image"), System.Drawing.Image)
        Me.txtSipRefNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject28, SerializableAppearanceObject29, SerializableAppearanceObject30, SerializableAppearanceObject31, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject32, SerializableAppearanceObject33, SerializableAppearanceObject34, SerializableAppearanceObject35, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtSipRefNo.Properties.ReadOnly = True
        Me.txtSipRefNo.Size = New System.Drawing.Size(119, 21)
        Me.txtSipRefNo.TabIndex = 2000000070
        '
        'GroupControl25
        '
        Me.GroupControl25.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl25.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl25.Controls.Add(Me.LabelControl23)
        Me.GroupControl25.Controls.Add(Me.lblOzkod1)
        Me.GroupControl25.Controls.Add(Me.lblOzkod2)
        Me.GroupControl25.Controls.Add(Me.lblOzkod3)
        Me.GroupControl25.Controls.Add(Me.txtOzkod1)
        Me.GroupControl25.Controls.Add(Me.txtOzkod2)
        Me.GroupControl25.Controls.Add(Me.txtOzkod3)
        Me.GroupControl25.Location = New System.Drawing.Point(718, 14)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(321, 114)
        Me.GroupControl25.TabIndex = 14
        Me.GroupControl25.Text = "Özel Kodlar"
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(8, 181)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl23.TabIndex = 31
        Me.LabelControl23.Text = "Özel Kod 5"
        '
        'lblOzkod1
        '
        Me.lblOzkod1.Location = New System.Drawing.Point(7, 36)
        Me.lblOzkod1.Margin = New System.Windows.Forms.Padding(4)
        Me.lblOzkod1.Name = "lblOzkod1"
        Me.lblOzkod1.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod1.TabIndex = 2000000043
        Me.lblOzkod1.Text = "Özel Kod 1"
        '
        'lblOzkod2
        '
        Me.lblOzkod2.Location = New System.Drawing.Point(7, 61)
        Me.lblOzkod2.Margin = New System.Windows.Forms.Padding(4)
        Me.lblOzkod2.Name = "lblOzkod2"
        Me.lblOzkod2.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod2.TabIndex = 2000000042
        Me.lblOzkod2.Text = "Özel Kod 2"
        '
        'lblOzkod3
        '
        Me.lblOzkod3.Location = New System.Drawing.Point(7, 85)
        Me.lblOzkod3.Margin = New System.Windows.Forms.Padding(4)
        Me.lblOzkod3.Name = "lblOzkod3"
        Me.lblOzkod3.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod3.TabIndex = 2000000041
        Me.lblOzkod3.Text = "Özel Kod 3"
        '
        'txtOzkod1
        '
        Me.txtOzkod1.EnterMoveNextControl = True
        Me.txtOzkod1.Location = New System.Drawing.Point(107, 33)
        Me.txtOzkod1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOzkod1.Name = "txtOzkod1"
        Me.txtOzkod1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search, "", -1, True, True, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject36, SerializableAppearanceObject37, SerializableAppearanceObject38, SerializableAppearanceObject39, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzkod1.Properties.MaxLength = 40
        Me.txtOzkod1.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtOzkod1.Size = New System.Drawing.Size(209, 22)
        Me.txtOzkod1.TabIndex = 0
        '
        'txtOzkod2
        '
        Me.txtOzkod2.EnterMoveNextControl = True
        Me.txtOzkod2.Location = New System.Drawing.Point(107, 58)
        Me.txtOzkod2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOzkod2.Name = "txtOzkod2"
        Me.txtOzkod2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search, "", -1, True, True, False, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject40, SerializableAppearanceObject41, SerializableAppearanceObject42, SerializableAppearanceObject43, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzkod2.Properties.MaxLength = 40
        Me.txtOzkod2.Size = New System.Drawing.Size(209, 22)
        Me.txtOzkod2.TabIndex = 1
        '
        'txtOzkod3
        '
        Me.txtOzkod3.EnterMoveNextControl = True
        Me.txtOzkod3.Location = New System.Drawing.Point(107, 82)
        Me.txtOzkod3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOzkod3.Name = "txtOzkod3"
        Me.txtOzkod3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search, "", -1, True, True, False, EditorButtonImageOptions10, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject44, SerializableAppearanceObject45, SerializableAppearanceObject46, SerializableAppearanceObject47, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzkod3.Properties.MaxLength = 40
        Me.txtOzkod3.Size = New System.Drawing.Size(209, 22)
        Me.txtOzkod3.TabIndex = 2
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.UserDocument1)
        Me.XtraTabPage2.ImageOptions.Image = CType(resources.GetObject("XtraTabPage2.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1569, 176)
        Me.XtraTabPage2.Text = "Doküman"
        '
        'UserDocument1
        '
        Me.UserDocument1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserDocument1.Location = New System.Drawing.Point(0, 0)
        Me.UserDocument1.Name = "UserDocument1"
        Me.UserDocument1.Size = New System.Drawing.Size(1569, 176)
        Me.UserDocument1.TabIndex = 0
        '
        'FrmSatTeklif
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1571, 759)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.XtraTabControl2)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Image = CType(resources.GetObject("FrmSatTeklif.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "FrmSatTeklif"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Satınalma Teklifi"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.txtTedEPosta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatTeklifBanded1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secDovKod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secTeslimatSekli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secOdemeSekli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secOzkod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secKulKod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secKodTip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTedYetkili.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTedUnvan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTedKodTip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTedKod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.txtFiyatTipi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDovKod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOdemeSekli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDovKuru.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVadeGun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEvrakNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVadeTAr.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVadeTAr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTarih.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTarih.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVerHesNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVerdaire.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.txtNot.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTopGenel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDovTopGenel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTopKdv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDovTopKdv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTopMatrah.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDovToplam.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDovTopMatrah.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTopToplam.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.txtTeslimatSekli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSipRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl25.ResumeLayout(False)
        Me.GroupControl25.PerformLayout()
        CType(Me.txtOzkod1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzkod2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzkod3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
