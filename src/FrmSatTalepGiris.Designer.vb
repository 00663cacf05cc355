Partial Class FrmSatTalepGiris
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSatTalepGiris))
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
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtStkKod = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtStkCinsi = New DevExpress.XtraEditors.TextEdit()
        Me.txtBirim = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.txtmiktar = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDepo = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtCarUnvan = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCarKod = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtTalepEdilenTarih = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAciklama = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTalepEden = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtBirimAmiri = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBirimFiyat = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.txtImages = New ObredexComponents.obredexPreviewSlider()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.txtTalepNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTalepTar = New DevExpress.XtraEditors.DateEdit()
        Me.btnCarInfo = New DevExpress.XtraEditors.SimpleButton()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.txtDovizKodu = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtId = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.btnInfo = New DevExpress.XtraEditors.SimpleButton()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.chkTalep = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKodTip = New DevExpress.XtraEditors.LookUpEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.tabDokuman = New DevExpress.XtraTab.XtraTabPage()
        Me.UserDocument1 = New ObredexComponents.userDocument()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ObredexSatinalmaAktiviteList1 = New ObredexComponents.obredexSatinalmaAktiviteList()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKaynak = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtKaynakId = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBirim2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtMiktar2 = New DevExpress.XtraEditors.TextEdit()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.grpMlz = New DevExpress.XtraEditors.GroupControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.txtmateryal = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSekil = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtOzKutle = New DevExpress.XtraEditors.TextEdit()
        Me.grpEbat = New DevExpress.XtraEditors.GroupControl()
        Me.txtebat3 = New DevExpress.XtraEditors.TextEdit()
        Me.agirlik = New DevExpress.XtraEditors.TextEdit()
        Me.agirlik2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtebat1 = New DevExpress.XtraEditors.TextEdit()
        Me.ebat31 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.mm3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.mm1 = New DevExpress.XtraEditors.LabelControl()
        Me.ebat12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtebat2 = New DevExpress.XtraEditors.TextEdit()
        Me.ebat21 = New DevExpress.XtraEditors.LabelControl()
        Me.SeparatorControl4 = New DevExpress.XtraEditors.SeparatorControl()
        Me.txtebat0 = New DevExpress.XtraEditors.TextEdit()
        Me.mm2 = New DevExpress.XtraEditors.LabelControl()
        Me.mm0 = New DevExpress.XtraEditors.LabelControl()
        Me.ebat02 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOnCarUnvan = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOnCarKod = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtCarTip = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtSatOnTar = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblozkod1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOzelKod1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.lblacik1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAciklama2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtAciklama3 = New DevExpress.XtraEditors.TextEdit()
        Me.lblacik2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblacik3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAciklama1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtTakipNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.lookBirim = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtStkKod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStkCinsi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirim.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtmiktar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDepo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarUnvan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarKod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTalepEdilenTarih.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTalepEdilenTarih.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAciklama.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTalepEden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirimAmiri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirimFiyat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtImages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTalepNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTalepTar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTalepTar.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDovizKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTalep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKodTip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.tabDokuman.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.txtKaynak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaynakId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirim2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMiktar2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpMlz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMlz.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtmateryal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSekil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKutle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpEbat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEbat.SuspendLayout()
        CType(Me.txtebat3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agirlik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agirlik2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtebat1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtebat2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtebat0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOnCarUnvan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOnCarKod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarTip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtSatOnTar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSatOnTar.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtOzelKod1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAciklama2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAciklama3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAciklama1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTakipNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookBirim.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.WindowText
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(13, 223)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "Kod Tipi"
        '
        'txtStkKod
        '
        Me.txtStkKod.EnterMoveNextControl = True
        Me.txtStkKod.Location = New System.Drawing.Point(140, 246)
        Me.txtStkKod.Name = "txtStkKod"
        Me.txtStkKod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search)})
        Me.txtStkKod.Size = New System.Drawing.Size(234, 22)
        Me.txtStkKod.TabIndex = 7
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(13, 249)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Ürün Kodu"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(13, 275)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Ürün Cinsi"
        '
        'txtStkCinsi
        '
        Me.txtStkCinsi.EnterMoveNextControl = True
        Me.txtStkCinsi.Location = New System.Drawing.Point(140, 272)
        Me.txtStkCinsi.Name = "txtStkCinsi"
        Me.txtStkCinsi.Size = New System.Drawing.Size(351, 22)
        Me.txtStkCinsi.TabIndex = 8
        '
        'txtBirim
        '
        Me.txtBirim.EnterMoveNextControl = True
        Me.txtBirim.Location = New System.Drawing.Point(310, 298)
        Me.txtBirim.Name = "txtBirim"
        Me.txtBirim.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtBirim.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtBirim.Size = New System.Drawing.Size(64, 22)
        Me.txtBirim.TabIndex = 10
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Blue
        Me.RibbonControl1.CommandLayout = DevExpress.XtraBars.Ribbon.CommandLayout.Simplified
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 15
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2019
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[True]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[True]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1341, 73)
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
        Me.BarButtonItem2.Id = 2
        Me.BarButtonItem2.ImageOptions.Image = My.Resources.Resources.saveandnew_16x16
        Me.BarButtonItem2.ImageOptions.LargeImage = My.Resources.Resources.saveandnew_32x32
        Me.BarButtonItem2.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys))
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Sil"
        Me.BarButtonItem3.Enabled = False
        Me.BarButtonItem3.Id = 3
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Yeni"
        Me.BarButtonItem4.Id = 4
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Liste"
        Me.BarButtonItem5.Id = 5
        Me.BarButtonItem5.ImageOptions.Image = My.Resources.Resources.chartsshowlegend_16x16
        Me.BarButtonItem5.ImageOptions.LargeImage = My.Resources.Resources.chartsshowlegend_32x32
        Me.BarButtonItem5.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F7)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Kapat"
        Me.BarButtonItem6.Id = 6
        Me.BarButtonItem6.ImageOptions.Image = CType(resources.GetObject("BarButtonItem6.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem6.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem6.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Kart Bilgileri"
        Me.BarButtonItem7.Id = 7
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Hareket Bilgileri"
        Me.BarButtonItem8.Id = 8
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Müşteri Bilgileri"
        Me.BarButtonItem9.Id = 9
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Yazdır"
        Me.BarButtonItem10.Enabled = False
        Me.BarButtonItem10.Id = 11
        Me.BarButtonItem10.ImageOptions.Image = CType(resources.GetObject("BarButtonItem10.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem10.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem10.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "İşlemler"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4, True)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3, True)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem5, True)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem10, True)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem6, True)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'txtmiktar
        '
        Me.txtmiktar.EnterMoveNextControl = True
        Me.txtmiktar.Location = New System.Drawing.Point(140, 298)
        Me.txtmiktar.Name = "txtmiktar"
        Me.txtmiktar.Properties.Appearance.Options.UseTextOptions = True
        Me.txtmiktar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtmiktar.Properties.DisplayFormat.FormatString = "n3"
        Me.txtmiktar.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtmiktar.Properties.EditFormat.FormatString = "n3"
        Me.txtmiktar.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtmiktar.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtmiktar.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtmiktar.Properties.MaskSettings.Set("mask", "n3")
        Me.txtmiktar.Properties.NullText = "1,000"
        Me.txtmiktar.Size = New System.Drawing.Size(161, 22)
        Me.txtmiktar.TabIndex = 9
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(20, 62)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(25, 13)
        Me.LabelControl5.TabIndex = 0
        Me.LabelControl5.Text = "Depo"
        '
        'txtDepo
        '
        Me.txtDepo.EnterMoveNextControl = True
        Me.txtDepo.Location = New System.Drawing.Point(130, 59)
        Me.txtDepo.Name = "txtDepo"
        Me.txtDepo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDepo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPKOD", "Name1", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPADI", "Depo Seçiniz ...")})
        Me.txtDepo.Properties.NullText = ""
        Me.txtDepo.Size = New System.Drawing.Size(161, 22)
        Me.txtDepo.TabIndex = 0
        '
        'txtCarUnvan
        '
        Me.txtCarUnvan.Enabled = False
        Me.txtCarUnvan.EnterMoveNextControl = True
        Me.txtCarUnvan.Location = New System.Drawing.Point(130, 111)
        Me.txtCarUnvan.Name = "txtCarUnvan"
        Me.txtCarUnvan.Size = New System.Drawing.Size(350, 22)
        Me.txtCarUnvan.TabIndex = 3
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(20, 88)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl7.TabIndex = 0
        Me.LabelControl7.Text = "Müşteri Kodu"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(20, 114)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl8.TabIndex = 0
        Me.LabelControl8.Text = "Müşteri Ünvanı"
        '
        'txtCarKod
        '
        Me.txtCarKod.EnterMoveNextControl = True
        Me.txtCarKod.Location = New System.Drawing.Point(130, 85)
        Me.txtCarKod.Name = "txtCarKod"
        Me.txtCarKod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search)})
        Me.txtCarKod.Size = New System.Drawing.Size(234, 22)
        Me.txtCarKod.TabIndex = 1
        '
        'txtTalepEdilenTarih
        '
        Me.txtTalepEdilenTarih.EditValue = Nothing
        Me.txtTalepEdilenTarih.EnterMoveNextControl = True
        Me.txtTalepEdilenTarih.Location = New System.Drawing.Point(140, 128)
        Me.txtTalepEdilenTarih.Name = "txtTalepEdilenTarih"
        Me.txtTalepEdilenTarih.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTalepEdilenTarih.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTalepEdilenTarih.Size = New System.Drawing.Size(161, 22)
        Me.txtTalepEdilenTarih.TabIndex = 2
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(13, 131)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(84, 13)
        Me.LabelControl9.TabIndex = 0
        Me.LabelControl9.Text = "Talep Edilen Tarih"
        '
        'txtAciklama
        '
        Me.txtAciklama.EnterMoveNextControl = True
        Me.txtAciklama.Location = New System.Drawing.Point(130, 137)
        Me.txtAciklama.Name = "txtAciklama"
        Me.txtAciklama.Size = New System.Drawing.Size(350, 60)
        Me.txtAciklama.TabIndex = 4
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(20, 139)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(64, 39)
        Me.LabelControl10.TabIndex = 0
        Me.LabelControl10.Text = "Açıklama" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kullanım Alanı" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proje"
        '
        'txtTalepEden
        '
        Me.txtTalepEden.EnterMoveNextControl = True
        Me.txtTalepEden.Location = New System.Drawing.Point(141, 154)
        Me.txtTalepEden.Name = "txtTalepEden"
        Me.txtTalepEden.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTalepEden.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("KULKOD", "Name7", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("KULADI", "Kullanıcı Adı")})
        Me.txtTalepEden.Properties.DisplayMember = "KULADI"
        Me.txtTalepEden.Properties.NullText = ""
        Me.txtTalepEden.Properties.ValueMember = "KULKOD"
        Me.txtTalepEden.Size = New System.Drawing.Size(161, 22)
        Me.txtTalepEden.TabIndex = 3
        '
        'txtBirimAmiri
        '
        Me.txtBirimAmiri.EnterMoveNextControl = True
        Me.txtBirimAmiri.Location = New System.Drawing.Point(365, 154)
        Me.txtBirimAmiri.Name = "txtBirimAmiri"
        Me.txtBirimAmiri.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtBirimAmiri.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("KULKOD", "Kullanıcı Kodu", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("KULADI", "Kullanıcı Adı")})
        Me.txtBirimAmiri.Properties.DisplayMember = "KULADI"
        Me.txtBirimAmiri.Properties.NullText = ""
        Me.txtBirimAmiri.Properties.ValueMember = "KULKOD"
        Me.txtBirimAmiri.Size = New System.Drawing.Size(127, 22)
        Me.txtBirimAmiri.TabIndex = 4
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(14, 157)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl11.TabIndex = 0
        Me.LabelControl11.Text = "Talep Eden"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(309, 157)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl12.TabIndex = 0
        Me.LabelControl12.Text = "Birim Amiri"
        '
        'txtBirimFiyat
        '
        Me.txtBirimFiyat.EnterMoveNextControl = True
        Me.txtBirimFiyat.Location = New System.Drawing.Point(140, 350)
        Me.txtBirimFiyat.Name = "txtBirimFiyat"
        Me.txtBirimFiyat.Properties.Appearance.Options.UseTextOptions = True
        Me.txtBirimFiyat.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtBirimFiyat.Properties.DisplayFormat.FormatString = "n2"
        Me.txtBirimFiyat.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtBirimFiyat.Properties.EditFormat.FormatString = "n2"
        Me.txtBirimFiyat.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtBirimFiyat.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtBirimFiyat.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtBirimFiyat.Properties.MaskSettings.Set("mask", "n2")
        Me.txtBirimFiyat.Properties.NullText = "0,00"
        Me.txtBirimFiyat.Size = New System.Drawing.Size(161, 22)
        Me.txtBirimFiyat.TabIndex = 13
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(13, 353)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(104, 13)
        Me.LabelControl13.TabIndex = 0
        Me.LabelControl13.Text = "Öngörülen Birim Fiyatı"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(13, 301)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl14.TabIndex = 0
        Me.LabelControl14.Text = "Miktar"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.Location = New System.Drawing.Point(614, 502)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(91, 39)
        Me.SimpleButton4.TabIndex = 0
        Me.SimpleButton4.Text = "Resim Ekle"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(711, 502)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(91, 39)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "Resim Kaldır"
        '
        'GroupControl4
        '
        Me.GroupControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl4.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl4.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl4.Controls.Add(Me.txtImages)
        Me.GroupControl4.Controls.Add(Me.SimpleButton1)
        Me.GroupControl4.Controls.Add(Me.SimpleButton4)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.ShowCaption = False
        Me.GroupControl4.Size = New System.Drawing.Size(806, 546)
        Me.GroupControl4.TabIndex = 15
        Me.GroupControl4.Text = "Ürün Resmi"
        '
        'txtImages
        '
        Me.txtImages.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Stretch
        Me.txtImages.Location = New System.Drawing.Point(-1, 0)
        Me.txtImages.Margin = New System.Windows.Forms.Padding(2)
        Me.txtImages.Name = "txtImages"
        Me.txtImages.Size = New System.Drawing.Size(808, 434)
        Me.txtImages.TabIndex = 2
        Me.txtImages.Text = "ObredexPreviewSlider1"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'txtTalepNo
        '
        Me.txtTalepNo.Enabled = False
        Me.txtTalepNo.EnterMoveNextControl = True
        Me.txtTalepNo.Location = New System.Drawing.Point(364, 102)
        Me.txtTalepNo.Name = "txtTalepNo"
        Me.txtTalepNo.Size = New System.Drawing.Size(127, 22)
        Me.txtTalepNo.TabIndex = 15
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(13, 105)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl15.TabIndex = 0
        Me.LabelControl15.Text = "Talep Tarihi"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(308, 105)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl16.TabIndex = 0
        Me.LabelControl16.Text = "Talep No"
        '
        'txtTalepTar
        '
        Me.txtTalepTar.EditValue = Nothing
        Me.txtTalepTar.Enabled = False
        Me.txtTalepTar.EnterMoveNextControl = True
        Me.txtTalepTar.Location = New System.Drawing.Point(140, 102)
        Me.txtTalepTar.MenuManager = Me.RibbonControl1
        Me.txtTalepTar.Name = "txtTalepTar"
        Me.txtTalepTar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTalepTar.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTalepTar.Properties.DisplayFormat.FormatString = "g"
        Me.txtTalepTar.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.txtTalepTar.Properties.EditFormat.FormatString = "g"
        Me.txtTalepTar.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.txtTalepTar.Properties.MaskSettings.Set("mask", "g")
        Me.txtTalepTar.Size = New System.Drawing.Size(161, 22)
        Me.txtTalepTar.TabIndex = 1
        '
        'btnCarInfo
        '
        Me.btnCarInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCarInfo.ImageOptions.Image = CType(resources.GetObject("btnCarInfo.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCarInfo.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.btnCarInfo.Location = New System.Drawing.Point(370, 80)
        Me.btnCarInfo.Name = "btnCarInfo"
        Me.btnCarInfo.Size = New System.Drawing.Size(39, 26)
        Me.btnCarInfo.TabIndex = 2
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(11, 206)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl1.Size = New System.Drawing.Size(494, 6)
        Me.SeparatorControl1.TabIndex = 26
        '
        'txtDovizKodu
        '
        Me.txtDovizKodu.EditValue = "TL"
        Me.txtDovizKodu.EnterMoveNextControl = True
        Me.txtDovizKodu.Location = New System.Drawing.Point(310, 350)
        Me.txtDovizKodu.MenuManager = Me.RibbonControl1
        Me.txtDovizKodu.Name = "txtDovizKodu"
        Me.txtDovizKodu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDovizKodu.Properties.Items.AddRange(New Object() {"TL", "USD", "EURO"})
        Me.txtDovizKodu.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtDovizKodu.Size = New System.Drawing.Size(64, 22)
        Me.txtDovizKodu.TabIndex = 14
        '
        'txtId
        '
        Me.txtId.Enabled = False
        Me.txtId.EnterMoveNextControl = True
        Me.txtId.Location = New System.Drawing.Point(364, 128)
        Me.txtId.MenuManager = Me.RibbonControl1
        Me.txtId.Name = "txtId"
        Me.txtId.Properties.Appearance.Options.UseTextOptions = True
        Me.txtId.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtId.Size = New System.Drawing.Size(127, 22)
        Me.txtId.TabIndex = 16
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(308, 131)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl19.TabIndex = 0
        Me.LabelControl19.Text = "Kayıt No"
        '
        'btnInfo
        '
        Me.btnInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfo.ImageOptions.Image = CType(resources.GetObject("btnInfo.ImageOptions.Image"), System.Drawing.Image)
        Me.btnInfo.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.btnInfo.Location = New System.Drawing.Point(310, 218)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(39, 26)
        Me.btnInfo.TabIndex = 6
        '
        'PopupMenu1
        '
        Me.PopupMenu1.ItemLinks.Add(Me.BarButtonItem7)
        Me.PopupMenu1.ItemLinks.Add(Me.BarButtonItem8)
        Me.PopupMenu1.Name = "PopupMenu1"
        Me.PopupMenu1.Ribbon = Me.RibbonControl1
        '
        'chkTalep
        '
        Me.chkTalep.EditValue = True
        Me.chkTalep.Location = New System.Drawing.Point(140, 78)
        Me.chkTalep.MenuManager = Me.RibbonControl1
        Me.chkTalep.Name = "chkTalep"
        Me.chkTalep.Properties.OffText = "Araştırma"
        Me.chkTalep.Properties.OnText = "Talep"
        Me.chkTalep.Size = New System.Drawing.Size(95, 24)
        Me.chkTalep.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(13, 80)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "Talep Tipi"
        '
        'txtKodTip
        '
        Me.txtKodTip.EditValue = "Hammadde"
        Me.txtKodTip.EnterMoveNextControl = True
        Me.txtKodTip.Location = New System.Drawing.Point(140, 220)
        Me.txtKodTip.Name = "txtKodTip"
        Me.txtKodTip.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtKodTip.Properties.NullText = ""
        Me.txtKodTip.Properties.PopupSizeable = False
        Me.txtKodTip.Size = New System.Drawing.Size(161, 22)
        Me.txtKodTip.TabIndex = 5
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.XtraTabControl1.Appearance.Options.UseBackColor = True
        Me.XtraTabControl1.Location = New System.Drawing.Point(531, 79)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(808, 572)
        Me.XtraTabControl1.TabIndex = 19
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabDokuman, Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage1.ImageOptions.Image = CType(resources.GetObject("XtraTabPage1.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.PageVisible = False
        Me.XtraTabPage1.Size = New System.Drawing.Size(806, 546)
        Me.XtraTabPage1.Text = "Ürün Resmi"
        '
        'tabDokuman
        '
        Me.tabDokuman.Controls.Add(Me.UserDocument1)
        Me.tabDokuman.ImageOptions.Image = CType(resources.GetObject("tabDokuman.ImageOptions.Image"), System.Drawing.Image)
        Me.tabDokuman.Name = "tabDokuman"
        Me.tabDokuman.Size = New System.Drawing.Size(806, 546)
        Me.tabDokuman.Text = "Doküman"
        '
        'UserDocument1
        '
        Me.UserDocument1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserDocument1.Location = New System.Drawing.Point(0, 0)
        Me.UserDocument1.Name = "UserDocument1"
        Me.UserDocument1.Size = New System.Drawing.Size(806, 546)
        Me.UserDocument1.TabIndex = 0
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.BackColor = DevExpress.LookAndFeel.DXSkinColors.FillColors.Primary
        Me.XtraTabPage2.Appearance.Header.Options.UseBackColor = True
        Me.XtraTabPage2.Controls.Add(Me.ObredexSatinalmaAktiviteList1)
        Me.XtraTabPage2.ImageOptions.Image = CType(resources.GetObject("XtraTabPage2.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(806, 546)
        Me.XtraTabPage2.Text = "Aktiviteler"
        '
        'ObredexSatinalmaAktiviteList1
        '
        Me.ObredexSatinalmaAktiviteList1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ObredexSatinalmaAktiviteList1.Location = New System.Drawing.Point(0, 0)
        Me.ObredexSatinalmaAktiviteList1.Margin = New System.Windows.Forms.Padding(1)
        Me.ObredexSatinalmaAktiviteList1.Name = "ObredexSatinalmaAktiviteList1"
        Me.ObredexSatinalmaAktiviteList1.Size = New System.Drawing.Size(806, 546)
        Me.ObredexSatinalmaAktiviteList1.TabIndex = 4
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(308, 79)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "Kaynak"
        '
        'txtKaynak
        '
        Me.txtKaynak.Enabled = False
        Me.txtKaynak.Location = New System.Drawing.Point(364, 76)
        Me.txtKaynak.MenuManager = Me.RibbonControl1
        Me.txtKaynak.Name = "txtKaynak"
        Me.txtKaynak.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtKaynak.Properties.NullText = ""
        Me.txtKaynak.Size = New System.Drawing.Size(127, 22)
        Me.txtKaynak.TabIndex = 14
        '
        'txtKaynakId
        '
        Me.txtKaynakId.Enabled = False
        Me.txtKaynakId.EnterMoveNextControl = True
        Me.txtKaynakId.Location = New System.Drawing.Point(446, 216)
        Me.txtKaynakId.Name = "txtKaynakId"
        Me.txtKaynakId.Size = New System.Drawing.Size(29, 22)
        Me.txtKaynakId.TabIndex = 16
        Me.txtKaynakId.Visible = False
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(13, 327)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl17.TabIndex = 0
        Me.LabelControl17.Text = "Miktar 2"
        '
        'txtBirim2
        '
        Me.txtBirim2.EnterMoveNextControl = True
        Me.txtBirim2.Location = New System.Drawing.Point(310, 324)
        Me.txtBirim2.Name = "txtBirim2"
        Me.txtBirim2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtBirim2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtBirim2.Size = New System.Drawing.Size(64, 22)
        Me.txtBirim2.TabIndex = 12
        '
        'txtMiktar2
        '
        Me.txtMiktar2.EditValue = "0,00,"
        Me.txtMiktar2.EnterMoveNextControl = True
        Me.txtMiktar2.Location = New System.Drawing.Point(140, 324)
        Me.txtMiktar2.Name = "txtMiktar2"
        Me.txtMiktar2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMiktar2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMiktar2.Properties.DisplayFormat.FormatString = "n3"
        Me.txtMiktar2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMiktar2.Properties.EditFormat.FormatString = "n3"
        Me.txtMiktar2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMiktar2.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtMiktar2.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtMiktar2.Properties.MaskSettings.Set("mask", "n3")
        Me.txtMiktar2.Properties.NullText = "1,000"
        Me.txtMiktar2.Size = New System.Drawing.Size(161, 22)
        Me.txtMiktar2.TabIndex = 11
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Location = New System.Drawing.Point(11, 428)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl2.Size = New System.Drawing.Size(494, 6)
        Me.SeparatorControl2.TabIndex = 26
        '
        'grpMlz
        '
        Me.grpMlz.CaptionImageOptions.Image = CType(resources.GetObject("grpMlz.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.grpMlz.Controls.Add(Me.PictureEdit1)
        Me.grpMlz.Controls.Add(Me.txtmateryal)
        Me.grpMlz.Controls.Add(Me.LabelControl20)
        Me.grpMlz.Controls.Add(Me.LabelControl21)
        Me.grpMlz.Controls.Add(Me.LabelControl18)
        Me.grpMlz.Controls.Add(Me.txtSekil)
        Me.grpMlz.Controls.Add(Me.txtOzKutle)
        Me.grpMlz.Location = New System.Drawing.Point(524, 657)
        Me.grpMlz.Name = "grpMlz"
        Me.grpMlz.Size = New System.Drawing.Size(323, 135)
        Me.grpMlz.TabIndex = 20
        Me.grpMlz.Text = "Malzeme Bilgileri"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.Stocks_icon
        Me.PictureEdit1.Location = New System.Drawing.Point(242, 26)
        Me.PictureEdit1.MenuManager = Me.RibbonControl1
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(79, 81)
        Me.PictureEdit1.TabIndex = 8
        '
        'txtmateryal
        '
        Me.txtmateryal.Location = New System.Drawing.Point(75, 29)
        Me.txtmateryal.MenuManager = Me.RibbonControl1
        Me.txtmateryal.Name = "txtmateryal"
        Me.txtmateryal.Properties.Appearance.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Warning
        Me.txtmateryal.Properties.Appearance.Options.UseBackColor = True
        Me.txtmateryal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.txtmateryal.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "Name1", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("alloy", "Materyal", 30, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.Ascending, DevExpress.Utils.DefaultBoolean.[True]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("density", "Öz Kütle", 20, DevExpress.Utils.FormatType.Numeric, "n2", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.txtmateryal.Properties.NullText = "Lütfen Materyal Seçiniz ..."
        Me.txtmateryal.Size = New System.Drawing.Size(161, 22)
        Me.txtmateryal.TabIndex = 0
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(7, 32)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl20.TabIndex = 1
        Me.LabelControl20.Text = "Materyal"
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(7, 84)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl21.TabIndex = 1
        Me.LabelControl21.Text = "Öz Kütle"
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(7, 58)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(21, 13)
        Me.LabelControl18.TabIndex = 1
        Me.LabelControl18.Text = "Şekli"
        '
        'txtSekil
        '
        Me.txtSekil.Location = New System.Drawing.Point(75, 55)
        Me.txtSekil.MenuManager = Me.RibbonControl1
        Me.txtSekil.Name = "txtSekil"
        Me.txtSekil.Properties.Appearance.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Warning
        Me.txtSekil.Properties.Appearance.Options.UseBackColor = True
        Me.txtSekil.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSekil.Properties.Items.AddRange(New Object() {"Yuvarlak", "Kare/Dikdörtgen Demirler", "Altı Köşe", "Boru", "Levha - Sac", "Kare/Dikdörtgen Profiller"})
        Me.txtSekil.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtSekil.Size = New System.Drawing.Size(161, 22)
        Me.txtSekil.TabIndex = 1
        '
        'txtOzKutle
        '
        Me.txtOzKutle.EnterMoveNextControl = True
        Me.txtOzKutle.Location = New System.Drawing.Point(75, 81)
        Me.txtOzKutle.Name = "txtOzKutle"
        Me.txtOzKutle.Properties.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.txtOzKutle.Properties.Appearance.Options.UseBackColor = True
        Me.txtOzKutle.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOzKutle.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOzKutle.Properties.DisplayFormat.FormatString = "n2"
        Me.txtOzKutle.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOzKutle.Properties.EditFormat.FormatString = "n2"
        Me.txtOzKutle.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOzKutle.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtOzKutle.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtOzKutle.Properties.MaskSettings.Set("mask", "n2")
        Me.txtOzKutle.Properties.NullText = "0,00"
        Me.txtOzKutle.Size = New System.Drawing.Size(161, 22)
        Me.txtOzKutle.TabIndex = 2
        '
        'grpEbat
        '
        Me.grpEbat.CaptionImageOptions.Image = CType(resources.GetObject("grpEbat.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.grpEbat.Controls.Add(Me.txtebat3)
        Me.grpEbat.Controls.Add(Me.agirlik)
        Me.grpEbat.Controls.Add(Me.agirlik2)
        Me.grpEbat.Controls.Add(Me.txtebat1)
        Me.grpEbat.Controls.Add(Me.ebat31)
        Me.grpEbat.Controls.Add(Me.LabelControl23)
        Me.grpEbat.Controls.Add(Me.mm3)
        Me.grpEbat.Controls.Add(Me.LabelControl22)
        Me.grpEbat.Controls.Add(Me.mm1)
        Me.grpEbat.Controls.Add(Me.ebat12)
        Me.grpEbat.Controls.Add(Me.txtebat2)
        Me.grpEbat.Controls.Add(Me.ebat21)
        Me.grpEbat.Controls.Add(Me.SeparatorControl4)
        Me.grpEbat.Controls.Add(Me.txtebat0)
        Me.grpEbat.Controls.Add(Me.mm2)
        Me.grpEbat.Controls.Add(Me.mm0)
        Me.grpEbat.Controls.Add(Me.ebat02)
        Me.grpEbat.Location = New System.Drawing.Point(853, 657)
        Me.grpEbat.Name = "grpEbat"
        Me.grpEbat.Size = New System.Drawing.Size(479, 135)
        Me.grpEbat.TabIndex = 21
        Me.grpEbat.Text = "Ebat Bilgileri"
        '
        'txtebat3
        '
        Me.txtebat3.EnterMoveNextControl = True
        Me.txtebat3.Location = New System.Drawing.Point(324, 55)
        Me.txtebat3.Name = "txtebat3"
        Me.txtebat3.Properties.Appearance.Options.UseTextOptions = True
        Me.txtebat3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtebat3.Properties.DisplayFormat.FormatString = "n2"
        Me.txtebat3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtebat3.Properties.EditFormat.FormatString = "n2"
        Me.txtebat3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtebat3.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtebat3.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtebat3.Properties.MaskSettings.Set("mask", "n2")
        Me.txtebat3.Properties.NullText = "0,00"
        Me.txtebat3.Size = New System.Drawing.Size(126, 22)
        Me.txtebat3.TabIndex = 4
        '
        'agirlik
        '
        Me.agirlik.EnterMoveNextControl = True
        Me.agirlik.Location = New System.Drawing.Point(324, 83)
        Me.agirlik.Name = "agirlik"
        Me.agirlik.Properties.Appearance.BackColor = DevExpress.LookAndFeel.DXSkinColors.FillColors.Primary
        Me.agirlik.Properties.Appearance.Options.UseBackColor = True
        Me.agirlik.Properties.Appearance.Options.UseTextOptions = True
        Me.agirlik.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.agirlik.Properties.AppearanceDisabled.BackColor = DevExpress.LookAndFeel.DXSkinColors.FillColors.Primary
        Me.agirlik.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.agirlik.Properties.AppearanceFocused.BackColor = DevExpress.LookAndFeel.DXSkinColors.FillColors.Primary
        Me.agirlik.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.agirlik.Properties.AppearanceReadOnly.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Information
        Me.agirlik.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.agirlik.Properties.DisplayFormat.FormatString = "n2"
        Me.agirlik.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.agirlik.Properties.EditFormat.FormatString = "n2"
        Me.agirlik.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.agirlik.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.agirlik.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.agirlik.Properties.MaskSettings.Set("mask", "n2")
        Me.agirlik.Properties.NullText = "0,00"
        Me.agirlik.Properties.ReadOnly = True
        Me.agirlik.Size = New System.Drawing.Size(126, 22)
        Me.agirlik.TabIndex = 5
        '
        'agirlik2
        '
        Me.agirlik2.EnterMoveNextControl = True
        Me.agirlik2.Location = New System.Drawing.Point(85, 83)
        Me.agirlik2.Name = "agirlik2"
        Me.agirlik2.Properties.Appearance.BackColor = DevExpress.LookAndFeel.DXSkinColors.FillColors.Primary
        Me.agirlik2.Properties.Appearance.Options.UseBackColor = True
        Me.agirlik2.Properties.Appearance.Options.UseTextOptions = True
        Me.agirlik2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.agirlik2.Properties.AppearanceDisabled.BackColor = DevExpress.LookAndFeel.DXSkinColors.FillColors.Primary
        Me.agirlik2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.agirlik2.Properties.AppearanceFocused.BackColor = DevExpress.LookAndFeel.DXSkinColors.FillColors.Primary
        Me.agirlik2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.agirlik2.Properties.AppearanceReadOnly.BackColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Information
        Me.agirlik2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.agirlik2.Properties.DisplayFormat.FormatString = "n2"
        Me.agirlik2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.agirlik2.Properties.EditFormat.FormatString = "n2"
        Me.agirlik2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.agirlik2.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.agirlik2.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.agirlik2.Properties.MaskSettings.Set("mask", "n2")
        Me.agirlik2.Properties.NullText = "0,00"
        Me.agirlik2.Properties.ReadOnly = True
        Me.agirlik2.Size = New System.Drawing.Size(126, 22)
        Me.agirlik2.TabIndex = 2
        '
        'txtebat1
        '
        Me.txtebat1.EnterMoveNextControl = True
        Me.txtebat1.Location = New System.Drawing.Point(85, 55)
        Me.txtebat1.Name = "txtebat1"
        Me.txtebat1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtebat1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtebat1.Properties.DisplayFormat.FormatString = "n2"
        Me.txtebat1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtebat1.Properties.EditFormat.FormatString = "n2"
        Me.txtebat1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtebat1.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtebat1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtebat1.Properties.MaskSettings.Set("mask", "n2")
        Me.txtebat1.Properties.NullText = "0,00"
        Me.txtebat1.Size = New System.Drawing.Size(126, 22)
        Me.txtebat1.TabIndex = 1
        '
        'ebat31
        '
        Me.ebat31.Location = New System.Drawing.Point(251, 58)
        Me.ebat31.Name = "ebat31"
        Me.ebat31.Size = New System.Drawing.Size(40, 13)
        Me.ebat31.TabIndex = 1
        Me.ebat31.Text = "Öz Kütle"
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(250, 86)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl23.TabIndex = 1
        Me.LabelControl23.Text = "Toplam Ağırlık"
        '
        'mm3
        '
        Me.mm3.Location = New System.Drawing.Point(456, 58)
        Me.mm3.Name = "mm3"
        Me.mm3.Size = New System.Drawing.Size(16, 13)
        Me.mm3.TabIndex = 1
        Me.mm3.Text = "mm"
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(11, 86)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl22.TabIndex = 1
        Me.LabelControl22.Text = "Birim Ağırlık"
        '
        'mm1
        '
        Me.mm1.Location = New System.Drawing.Point(217, 58)
        Me.mm1.Name = "mm1"
        Me.mm1.Size = New System.Drawing.Size(16, 13)
        Me.mm1.TabIndex = 1
        Me.mm1.Text = "mm"
        '
        'ebat12
        '
        Me.ebat12.Location = New System.Drawing.Point(11, 58)
        Me.ebat12.Name = "ebat12"
        Me.ebat12.Size = New System.Drawing.Size(40, 13)
        Me.ebat12.TabIndex = 1
        Me.ebat12.Text = "Öz Kütle"
        '
        'txtebat2
        '
        Me.txtebat2.EnterMoveNextControl = True
        Me.txtebat2.Location = New System.Drawing.Point(324, 29)
        Me.txtebat2.Name = "txtebat2"
        Me.txtebat2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtebat2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtebat2.Properties.DisplayFormat.FormatString = "n2"
        Me.txtebat2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtebat2.Properties.EditFormat.FormatString = "n2"
        Me.txtebat2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtebat2.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtebat2.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtebat2.Properties.MaskSettings.Set("mask", "n2")
        Me.txtebat2.Properties.NullText = "0,00"
        Me.txtebat2.Size = New System.Drawing.Size(126, 22)
        Me.txtebat2.TabIndex = 3
        '
        'ebat21
        '
        Me.ebat21.Location = New System.Drawing.Point(251, 32)
        Me.ebat21.Name = "ebat21"
        Me.ebat21.Size = New System.Drawing.Size(40, 13)
        Me.ebat21.TabIndex = 1
        Me.ebat21.Text = "Öz Kütle"
        '
        'SeparatorControl4
        '
        Me.SeparatorControl4.Location = New System.Drawing.Point(4, 77)
        Me.SeparatorControl4.Name = "SeparatorControl4"
        Me.SeparatorControl4.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl4.Size = New System.Drawing.Size(470, 2)
        Me.SeparatorControl4.TabIndex = 26
        '
        'txtebat0
        '
        Me.txtebat0.EnterMoveNextControl = True
        Me.txtebat0.Location = New System.Drawing.Point(85, 29)
        Me.txtebat0.Name = "txtebat0"
        Me.txtebat0.Properties.Appearance.Options.UseTextOptions = True
        Me.txtebat0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtebat0.Properties.DisplayFormat.FormatString = "n2"
        Me.txtebat0.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtebat0.Properties.EditFormat.FormatString = "n2"
        Me.txtebat0.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtebat0.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtebat0.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtebat0.Properties.MaskSettings.Set("mask", "n2")
        Me.txtebat0.Properties.NullText = "0,00"
        Me.txtebat0.Size = New System.Drawing.Size(126, 22)
        Me.txtebat0.TabIndex = 0
        '
        'mm2
        '
        Me.mm2.Location = New System.Drawing.Point(456, 32)
        Me.mm2.Name = "mm2"
        Me.mm2.Size = New System.Drawing.Size(16, 13)
        Me.mm2.TabIndex = 1
        Me.mm2.Text = "mm"
        '
        'mm0
        '
        Me.mm0.Location = New System.Drawing.Point(217, 32)
        Me.mm0.Name = "mm0"
        Me.mm0.Size = New System.Drawing.Size(16, 13)
        Me.mm0.TabIndex = 1
        Me.mm0.Text = "mm"
        '
        'ebat02
        '
        Me.ebat02.Location = New System.Drawing.Point(11, 32)
        Me.ebat02.Name = "ebat02"
        Me.ebat02.Size = New System.Drawing.Size(40, 13)
        Me.ebat02.TabIndex = 1
        Me.ebat02.Text = "Öz Kütle"
        '
        'txtOnCarUnvan
        '
        Me.txtOnCarUnvan.Enabled = False
        Me.txtOnCarUnvan.EnterMoveNextControl = True
        Me.txtOnCarUnvan.Location = New System.Drawing.Point(140, 402)
        Me.txtOnCarUnvan.Name = "txtOnCarUnvan"
        Me.txtOnCarUnvan.Size = New System.Drawing.Size(351, 22)
        Me.txtOnCarUnvan.TabIndex = 17
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(13, 379)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(122, 13)
        Me.LabelControl24.TabIndex = 0
        Me.LabelControl24.Text = "Öngörülen Tedarikçi Kodu"
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(13, 405)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl25.TabIndex = 0
        Me.LabelControl25.Text = "Tedarikçi Ünvanı"
        '
        'txtOnCarKod
        '
        Me.txtOnCarKod.EnterMoveNextControl = True
        Me.txtOnCarKod.Location = New System.Drawing.Point(140, 376)
        Me.txtOnCarKod.Name = "txtOnCarKod"
        Me.txtOnCarKod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtOnCarKod.Size = New System.Drawing.Size(234, 22)
        Me.txtOnCarKod.TabIndex = 15
        '
        'txtCarTip
        '
        Me.txtCarTip.Location = New System.Drawing.Point(398, 376)
        Me.txtCarTip.MenuManager = Me.RibbonControl1
        Me.txtCarTip.Name = "txtCarTip"
        Me.txtCarTip.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCarTip.Properties.Items.AddRange(New Object() {"", "Cari", "Aday"})
        Me.txtCarTip.Size = New System.Drawing.Size(93, 22)
        Me.txtCarTip.TabIndex = 16
        '
        'GroupControl1
        '
        Me.GroupControl1.CaptionImageOptions.Image = My.Resources.Resources.information_16x16
        Me.GroupControl1.Controls.Add(Me.txtSatOnTar)
        Me.GroupControl1.Controls.Add(Me.LabelControl26)
        Me.GroupControl1.Controls.Add(Me.txtDepo)
        Me.GroupControl1.Controls.Add(Me.btnCarInfo)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.txtAciklama)
        Me.GroupControl1.Controls.Add(Me.txtCarUnvan)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.txtCarKod)
        Me.GroupControl1.Location = New System.Drawing.Point(11, 440)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(494, 211)
        Me.GroupControl1.TabIndex = 18
        Me.GroupControl1.Text = "Kullanım Bilgisi"
        '
        'txtSatOnTar
        '
        Me.txtSatOnTar.EditValue = Nothing
        Me.txtSatOnTar.Enabled = False
        Me.txtSatOnTar.EnterMoveNextControl = True
        Me.txtSatOnTar.Location = New System.Drawing.Point(130, 27)
        Me.txtSatOnTar.Name = "txtSatOnTar"
        Me.txtSatOnTar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSatOnTar.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSatOnTar.Size = New System.Drawing.Size(161, 22)
        Me.txtSatOnTar.TabIndex = 6
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(20, 30)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(99, 26)
        Me.LabelControl26.TabIndex = 5
        Me.LabelControl26.Text = "Öngörülen Satınalma" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tarih"
        '
        'GroupControl2
        '
        Me.GroupControl2.CaptionImageOptions.Image = My.Resources.Resources.pageinfo_16x161
        Me.GroupControl2.Controls.Add(Me.lblozkod1)
        Me.GroupControl2.Controls.Add(Me.txtOzelKod1)
        Me.GroupControl2.Controls.Add(Me.lblacik1)
        Me.GroupControl2.Controls.Add(Me.txtAciklama2)
        Me.GroupControl2.Controls.Add(Me.txtAciklama3)
        Me.GroupControl2.Controls.Add(Me.lblacik2)
        Me.GroupControl2.Controls.Add(Me.lblacik3)
        Me.GroupControl2.Controls.Add(Me.txtAciklama1)
        Me.GroupControl2.Location = New System.Drawing.Point(11, 657)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(494, 135)
        Me.GroupControl2.TabIndex = 19
        Me.GroupControl2.Text = "Ek Bilgiler"
        '
        'lblozkod1
        '
        Me.lblozkod1.Location = New System.Drawing.Point(11, 110)
        Me.lblozkod1.Name = "lblozkod1"
        Me.lblozkod1.Size = New System.Drawing.Size(42, 13)
        Me.lblozkod1.TabIndex = 31
        Me.lblozkod1.Text = "Özel Kod"
        '
        'txtOzelKod1
        '
        Me.txtOzelKod1.EditValue = ""
        Me.txtOzelKod1.EnterMoveNextControl = True
        Me.txtOzelKod1.Location = New System.Drawing.Point(130, 107)
        Me.txtOzelKod1.Name = "txtOzelKod1"
        Me.txtOzelKod1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtOzelKod1.Properties.Appearance.Options.UseBackColor = True
        Me.txtOzelKod1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtOzelKod1.Properties.MaxLength = 40
        Me.txtOzelKod1.Size = New System.Drawing.Size(161, 22)
        Me.txtOzelKod1.TabIndex = 3
        Me.txtOzelKod1.Tag = "1"
        '
        'lblacik1
        '
        Me.lblacik1.Location = New System.Drawing.Point(11, 32)
        Me.lblacik1.Name = "lblacik1"
        Me.lblacik1.Size = New System.Drawing.Size(50, 13)
        Me.lblacik1.TabIndex = 27
        Me.lblacik1.Text = "Açıklama 1"
        '
        'txtAciklama2
        '
        Me.txtAciklama2.EnterMoveNextControl = True
        Me.txtAciklama2.Location = New System.Drawing.Point(130, 55)
        Me.txtAciklama2.Name = "txtAciklama2"
        Me.txtAciklama2.Properties.MaxLength = 80
        Me.txtAciklama2.Size = New System.Drawing.Size(350, 22)
        Me.txtAciklama2.TabIndex = 1
        '
        'txtAciklama3
        '
        Me.txtAciklama3.EnterMoveNextControl = True
        Me.txtAciklama3.Location = New System.Drawing.Point(130, 81)
        Me.txtAciklama3.Name = "txtAciklama3"
        Me.txtAciklama3.Properties.MaxLength = 80
        Me.txtAciklama3.Size = New System.Drawing.Size(350, 22)
        Me.txtAciklama3.TabIndex = 2
        '
        'lblacik2
        '
        Me.lblacik2.Location = New System.Drawing.Point(11, 58)
        Me.lblacik2.Name = "lblacik2"
        Me.lblacik2.Size = New System.Drawing.Size(50, 13)
        Me.lblacik2.TabIndex = 28
        Me.lblacik2.Text = "Açıklama 2"
        '
        'lblacik3
        '
        Me.lblacik3.Location = New System.Drawing.Point(11, 84)
        Me.lblacik3.Name = "lblacik3"
        Me.lblacik3.Size = New System.Drawing.Size(50, 13)
        Me.lblacik3.TabIndex = 29
        Me.lblacik3.Text = "Açıklama 3"
        '
        'txtAciklama1
        '
        Me.txtAciklama1.EnterMoveNextControl = True
        Me.txtAciklama1.Location = New System.Drawing.Point(130, 29)
        Me.txtAciklama1.Name = "txtAciklama1"
        Me.txtAciklama1.Properties.MaxLength = 80
        Me.txtAciklama1.Size = New System.Drawing.Size(350, 22)
        Me.txtAciklama1.TabIndex = 0
        '
        'txtTakipNo
        '
        Me.txtTakipNo.Enabled = False
        Me.txtTakipNo.EnterMoveNextControl = True
        Me.txtTakipNo.Location = New System.Drawing.Point(365, 180)
        Me.txtTakipNo.Name = "txtTakipNo"
        Me.txtTakipNo.Size = New System.Drawing.Size(127, 22)
        Me.txtTakipNo.TabIndex = 29
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(309, 183)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl27.TabIndex = 28
        Me.LabelControl27.Text = "Takip No"
        '
        'lookBirim
        '
        Me.lookBirim.EnterMoveNextControl = True
        Me.lookBirim.Location = New System.Drawing.Point(141, 180)
        Me.lookBirim.Name = "lookBirim"
        Me.lookBirim.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookBirim.Properties.DisplayMember = "KULADI"
        Me.lookBirim.Properties.NullText = ""
        Me.lookBirim.Properties.ValueMember = "KULKOD"
        Me.lookBirim.Size = New System.Drawing.Size(161, 22)
        Me.lookBirim.TabIndex = 32
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl28.Appearance.Options.UseForeColor = True
        Me.LabelControl28.Location = New System.Drawing.Point(14, 183)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl28.TabIndex = 33
        Me.LabelControl28.Text = "Departman"
        '
        'FrmSatTalepGiris
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1341, 804)
        Me.Controls.Add(Me.LabelControl28)
        Me.Controls.Add(Me.lookBirim)
        Me.Controls.Add(Me.txtTakipNo)
        Me.Controls.Add(Me.LabelControl27)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.txtCarTip)
        Me.Controls.Add(Me.grpEbat)
        Me.Controls.Add(Me.grpMlz)
        Me.Controls.Add(Me.txtKaynak)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.chkTalep)
        Me.Controls.Add(Me.btnInfo)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.txtDovizKodu)
        Me.Controls.Add(Me.SeparatorControl2)
        Me.Controls.Add(Me.SeparatorControl1)
        Me.Controls.Add(Me.txtKaynakId)
        Me.Controls.Add(Me.txtTalepNo)
        Me.Controls.Add(Me.txtBirimAmiri)
        Me.Controls.Add(Me.txtTalepEden)
        Me.Controls.Add(Me.txtTalepEdilenTarih)
        Me.Controls.Add(Me.txtBirimFiyat)
        Me.Controls.Add(Me.txtMiktar2)
        Me.Controls.Add(Me.txtBirim2)
        Me.Controls.Add(Me.txtmiktar)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.txtBirim)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.txtOnCarKod)
        Me.Controls.Add(Me.LabelControl25)
        Me.Controls.Add(Me.txtStkKod)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.LabelControl24)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtOnCarUnvan)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtStkCinsi)
        Me.Controls.Add(Me.txtTalepTar)
        Me.Controls.Add(Me.txtKodTip)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Image = CType(resources.GetObject("FrmSatTalepGiris.IconOptions.Image"), System.Drawing.Image)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSatTalepGiris"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Satınalma Talep Fişi"
        CType(Me.txtStkKod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStkCinsi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirim.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtmiktar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDepo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarUnvan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarKod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTalepEdilenTarih.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTalepEdilenTarih.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAciklama.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTalepEden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirimAmiri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirimFiyat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.txtImages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTalepNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTalepTar.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTalepTar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDovizKodu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTalep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKodTip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.tabDokuman.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.txtKaynak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaynakId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirim2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMiktar2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpMlz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMlz.ResumeLayout(False)
        Me.grpMlz.PerformLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtmateryal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSekil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKutle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpEbat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEbat.ResumeLayout(False)
        Me.grpEbat.PerformLayout()
        CType(Me.txtebat3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agirlik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agirlik2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtebat1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtebat2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtebat0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOnCarUnvan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOnCarKod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarTip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtSatOnTar.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSatOnTar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtOzelKod1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAciklama2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAciklama3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAciklama1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTakipNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookBirim.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
