<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSatTalepGirisTop
    Inherits DevExpress.XtraEditors.XtraForm

    'Form, bileşenlerin temizlik durumunu denetleyen üstü örtülen Dispose yüntemini geçersiz kılar.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form Tasarımcısı için gerekli
    Private components As System.ComponentModel.IContainer

    'NOT: Aşağıdaki yordam Windows Form Tasarımcısı için gereklidir
    'Windows Form Tasarımcısı'nı kullanarak değiştirilebilir.  
    'Kod düzenleyiciyi kullanarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSatTalepGirisTop))
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem3 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnKaydet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKaydetYeni = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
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
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.UserTopluTalep1 = New SelvaVo.userTopluTalep()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(1610, 29)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar2})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnKaydet, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.btnSatirEkle, Me.btnSatirSil, Me.btnOtomatikGenislik, Me.btnUrunDetay, Me.btnUrunKarti, Me.btnDisaVer, Me.btnKaydetYeni, Me.btnYeniUrunKarti, Me.btnYeniHizmetKarti, Me.btnYeniTedarikci, Me.btnDisardanAl, Me.btnYukari, Me.btnAsagi, Me.btnCopy, Me.btnYapistir, Me.btnSutunSecimi, Me.btnDetayBilgi, Me.btnSeciliTedarikci, Me.BarHeaderItem1, Me.BarHeaderItem2, Me.BarHeaderItem3, Me.btnEskiHizmet})
        Me.BarManager1.MaxItemId = 29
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
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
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
        Me.btnKaydetYeni.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F2))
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
        Me.Bar2.Text = "Custom 3"
        '
        'btnSatirEkle
        '
        Me.btnSatirEkle.Caption = "Satır Ekle"
        Me.btnSatirEkle.Id = 4
        Me.btnSatirEkle.ImageOptions.Image = CType(resources.GetObject("btnSatirEkle.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSatirEkle.ImageOptions.LargeImage = CType(resources.GetObject("btnSatirEkle.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSatirEkle.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Insert))
        Me.btnSatirEkle.Name = "btnSatirEkle"
        '
        'btnSatirSil
        '
        Me.btnSatirSil.Caption = "Satır Sil"
        Me.btnSatirSil.Id = 5
        Me.btnSatirSil.ImageOptions.Image = CType(resources.GetObject("btnSatirSil.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSatirSil.ImageOptions.LargeImage = CType(resources.GetObject("btnSatirSil.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSatirSil.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Delete))
        Me.btnSatirSil.Name = "btnSatirSil"
        '
        'btnOtomatikGenislik
        '
        Me.btnOtomatikGenislik.Caption = "Otomatik Genişlik"
        Me.btnOtomatikGenislik.Id = 6
        Me.btnOtomatikGenislik.ImageOptions.Image = CType(resources.GetObject("btnOtomatikGenislik.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOtomatikGenislik.ImageOptions.LargeImage = CType(resources.GetObject("btnOtomatikGenislik.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnOtomatikGenislik.ItemShortcut = New DevExpress.XtraBars.BarShortcut(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) Or System.Windows.Forms.Keys.D))
        Me.btnOtomatikGenislik.Name = "btnOtomatikGenislik"
        '
        'btnYukari
        '
        Me.btnYukari.Caption = "Satırı Yukarı Taşı"
        Me.btnYukari.Id = 17
        Me.btnYukari.ImageOptions.Image = My.Resources.Resources.moveup_16x16
        Me.btnYukari.ImageOptions.LargeImage = My.Resources.Resources.moveup_32x32
        Me.btnYukari.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.W))
        Me.btnYukari.Name = "btnYukari"
        '
        'btnAsagi
        '
        Me.btnAsagi.Caption = "Satırı Aşağı Taşı"
        Me.btnAsagi.Id = 18
        Me.btnAsagi.ImageOptions.Image = My.Resources.Resources.movedown_16x161
        Me.btnAsagi.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S))
        Me.btnAsagi.Name = "btnAsagi"
        '
        'btnCopy
        '
        Me.btnCopy.Caption = "Satır Kopyala"
        Me.btnCopy.Id = 19
        Me.btnCopy.ImageOptions.Image = My.Resources.Resources.copy_16x16
        Me.btnCopy.ImageOptions.LargeImage = My.Resources.Resources.copy_32x32
        Me.btnCopy.Name = "btnCopy"
        ToolTipItem9.ImageOptions.Image = My.Resources.Resources.copy_16x161
        ToolTipItem9.Text = "Satır Kopyalamak İçin Tıklayınız ..."
        ToolTipTitleItem4.Text = "CTRL + SHIFT + * "
        SuperToolTip6.Items.Add(ToolTipItem9)
        SuperToolTip6.Items.Add(ToolTipSeparatorItem3)
        SuperToolTip6.Items.Add(ToolTipTitleItem4)
        Me.btnCopy.SuperTip = SuperToolTip6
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
        Me.btnSeciliTedarikci.ItemShortcut = New DevExpress.XtraBars.BarShortcut(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) Or System.Windows.Forms.Keys.F7))
        Me.btnSeciliTedarikci.Name = "btnSeciliTedarikci"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1610, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 976)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1610, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 976)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1610, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 976)
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Dışa Ver"
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'UserTopluTalep1
        '
        Me.UserTopluTalep1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserTopluTalep1.Location = New System.Drawing.Point(0, 29)
        Me.UserTopluTalep1.Name = "UserTopluTalep1"
        Me.UserTopluTalep1.Size = New System.Drawing.Size(1610, 947)
        Me.UserTopluTalep1.TabIndex = 8
        Me.UserTopluTalep1.VeriGiris = True
        '
        'FrmSatTalepGirisTop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1610, 976)
        Me.Controls.Add(Me.UserTopluTalep1)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Image = CType(resources.GetObject("FrmSatTalepGirisTop.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "FrmSatTalepGirisTop"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Toplu Satınalma Talep Girişi"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnKaydet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents btnSatirEkle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSatirSil As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOtomatikGenislik As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUrunDetay As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUrunKarti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDisaVer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKaydetYeni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnYeniUrunKarti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnYeniHizmetKarti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnYeniTedarikci As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDisardanAl As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnYukari As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAsagi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDetayBilgi As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnCopy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnYapistir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSutunSecimi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSeciliTedarikci As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarHeaderItem1 As DevExpress.XtraBars.BarHeaderItem
    Friend WithEvents BarHeaderItem2 As DevExpress.XtraBars.BarHeaderItem
    Friend WithEvents BarHeaderItem3 As DevExpress.XtraBars.BarHeaderItem
    Friend WithEvents btnEskiHizmet As DevExpress.XtraBars.BarButtonItem
    Public WithEvents UserTopluTalep1 As SelvaVo.userTopluTalep

End Class
