<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmSatTedarikciDegerlendirmeList
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSatTedarikciDegerlendirmeList))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnYeni = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAc = New DevExpress.XtraBars.BarButtonItem()
        Me.btnYenile = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKapat = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.grpListe = New DevExpress.XtraEditors.GroupControl()
        Me.GridControlListe = New DevExpress.XtraGrid.GridControl()
        Me.GridViewListe = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTarih = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCariKod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnvan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSablon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPuan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPuanAralik = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPuanSonuc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colYeterlilik = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRisk = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDurum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKaliteYon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSatSorumlu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKaliteSorumlu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIlkKul = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIlkTar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSonKul = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSonTar = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpListe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpListe.SuspendLayout()
        CType(Me.GridControlListe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewListe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnYeni, Me.btnAc, Me.btnYenile, Me.btnKapat})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 4
        '
        'Bar1
        '
        Me.Bar1.BarName = "İşlemler"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnYeni, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnAc, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnYenile, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKapat, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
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
        'btnAc
        '
        Me.btnAc.Caption = "Düzenle"
        Me.btnAc.Id = 1
        Me.btnAc.ImageOptions.Image = CType(resources.GetObject("btnAc.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAc.Name = "btnAc"
        '
        'btnYenile
        '
        Me.btnYenile.Caption = "Yenile"
        Me.btnYenile.Id = 2
        Me.btnYenile.ImageOptions.Image = CType(resources.GetObject("btnYenile.ImageOptions.Image"), System.Drawing.Image)
        Me.btnYenile.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnYenile.Name = "btnYenile"
        '
        'btnKapat
        '
        Me.btnKapat.Caption = "Kapat"
        Me.btnKapat.Id = 3
        Me.btnKapat.ImageOptions.Image = CType(resources.GetObject("btnKapat.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKapat.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.btnKapat.Name = "btnKapat"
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
        'grpListe
        '
        Me.grpListe.CaptionImageOptions.Image = My.Resources.Resources.pageinfo_16x16
        Me.grpListe.Controls.Add(Me.GridControlListe)
        Me.grpListe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpListe.Location = New System.Drawing.Point(5, 38)
        Me.grpListe.Name = "grpListe"
        Me.grpListe.Size = New System.Drawing.Size(1290, 687)
        Me.grpListe.TabIndex = 4
        Me.grpListe.Text = "Değerlendirme Listesi"
        '
        'GridControlListe
        '
        Me.GridControlListe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlListe.Location = New System.Drawing.Point(2, 22)
        Me.GridControlListe.MainView = Me.GridViewListe
        Me.GridControlListe.MenuManager = Me.BarManager1
        Me.GridControlListe.Name = "GridControlListe"
        Me.GridControlListe.Size = New System.Drawing.Size(1286, 663)
        Me.GridControlListe.TabIndex = 0
        Me.GridControlListe.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewListe})
        '
        'GridViewListe
        '
        Me.GridViewListe.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTarih, Me.colCariKod, Me.colUnvan, Me.colSablon, Me.colTip, Me.colPuan, Me.colPuanAralik, Me.colPuanSonuc, Me.colYeterlilik, Me.colRisk, Me.colDurum, Me.colKaliteYon, Me.colSatSorumlu, Me.colKaliteSorumlu, Me.colIlkKul, Me.colIlkTar, Me.colSonKul, Me.colSonTar})
        Me.GridViewListe.GridControl = Me.GridControlListe
        Me.GridViewListe.IndicatorWidth = 40
        Me.GridViewListe.Name = "GridViewListe"
        Me.GridViewListe.OptionsBehavior.Editable = False
        Me.GridViewListe.OptionsView.ShowAutoFilterRow = True
        Me.GridViewListe.OptionsView.ShowFooter = True
        Me.GridViewListe.OptionsView.ShowGroupPanel = False
        '
        'colTarih
        '
        Me.colTarih.Caption = "Tarih"
        Me.colTarih.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.colTarih.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colTarih.FieldName = "SATDEGFISTAR"
        Me.colTarih.Name = "colTarih"
        Me.colTarih.Visible = True
        Me.colTarih.VisibleIndex = 0
        Me.colTarih.Width = 90
        '
        'colCariKod
        '
        Me.colCariKod.Caption = "Cari Kod"
        Me.colCariKod.FieldName = "SATDEGFISCARKOD"
        Me.colCariKod.Name = "colCariKod"
        Me.colCariKod.Visible = True
        Me.colCariKod.VisibleIndex = 1
        Me.colCariKod.Width = 120
        '
        'colUnvan
        '
        Me.colUnvan.Caption = "Ünvan"
        Me.colUnvan.FieldName = "SATDEGFISCARUNVAN"
        Me.colUnvan.Name = "colUnvan"
        Me.colUnvan.Visible = True
        Me.colUnvan.VisibleIndex = 2
        Me.colUnvan.Width = 260
        '
        'colSablon
        '
        Me.colSablon.Caption = "Şablon"
        Me.colSablon.FieldName = "SATDEGFISSABADI"
        Me.colSablon.Name = "colSablon"
        Me.colSablon.Visible = True
        Me.colSablon.VisibleIndex = 3
        Me.colSablon.Width = 220
        '
        'colTip
        '
        Me.colTip.Caption = "Tip"
        Me.colTip.FieldName = "SATDEGFISTIP"
        Me.colTip.Name = "colTip"
        Me.colTip.Visible = True
        Me.colTip.VisibleIndex = 4
        Me.colTip.Width = 150
        '
        'colPuan
        '
        Me.colPuan.Caption = "Puan"
        Me.colPuan.DisplayFormat.FormatString = "n2"
        Me.colPuan.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPuan.FieldName = "SATDEGFISTOPLAMPUAN"
        Me.colPuan.Name = "colPuan"
        Me.colPuan.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "SATDEGFISTOPLAMPUAN", "{0:n2}")})
        Me.colPuan.Visible = True
        Me.colPuan.VisibleIndex = 5
        Me.colPuan.Width = 90
        '
        'colPuanAralik
        '
        Me.colPuanAralik.Caption = "Puan Aralığı"
        Me.colPuanAralik.FieldName = "PUANARALIK"
        Me.colPuanAralik.Name = "colPuanAralik"
        Me.colPuanAralik.Visible = True
        Me.colPuanAralik.VisibleIndex = 6
        Me.colPuanAralik.Width = 90
        '
        'colPuanSonuc
        '
        Me.colPuanSonuc.Caption = "Puan Sonucu"
        Me.colPuanSonuc.FieldName = "PUANSONUC"
        Me.colPuanSonuc.Name = "colPuanSonuc"
        Me.colPuanSonuc.Visible = True
        Me.colPuanSonuc.VisibleIndex = 7
        Me.colPuanSonuc.Width = 130
        '
        'colYeterlilik
        '
        Me.colYeterlilik.Caption = "Yeterlilik"
        Me.colYeterlilik.FieldName = "YETERLILIK"
        Me.colYeterlilik.Name = "colYeterlilik"
        Me.colYeterlilik.Visible = True
        Me.colYeterlilik.VisibleIndex = 8
        Me.colYeterlilik.Width = 90
        '
        'colRisk
        '
        Me.colRisk.Caption = "Risk"
        Me.colRisk.FieldName = "SATDEGFISRISK"
        Me.colRisk.Name = "colRisk"
        Me.colRisk.Visible = True
        Me.colRisk.VisibleIndex = 9
        Me.colRisk.Width = 90
        '
        'colDurum
        '
        Me.colDurum.Caption = "Durum"
        Me.colDurum.FieldName = "SATDEGFISDURUM"
        Me.colDurum.Name = "colDurum"
        Me.colDurum.Visible = True
        Me.colDurum.VisibleIndex = 10
        Me.colDurum.Width = 130
        '
        'colKaliteYon
        '
        Me.colKaliteYon.Caption = "Kaliteye Yön."
        Me.colKaliteYon.FieldName = "KALITEYON"
        Me.colKaliteYon.Name = "colKaliteYon"
        Me.colKaliteYon.Visible = True
        Me.colKaliteYon.VisibleIndex = 11
        Me.colKaliteYon.Width = 90
        '
        'colSatSorumlu
        '
        Me.colSatSorumlu.Caption = "Satınalma Sor."
        Me.colSatSorumlu.FieldName = "SATDEGFISSORUMLU"
        Me.colSatSorumlu.Name = "colSatSorumlu"
        Me.colSatSorumlu.Visible = True
        Me.colSatSorumlu.VisibleIndex = 12
        Me.colSatSorumlu.Width = 120
        '
        'colKaliteSorumlu
        '
        Me.colKaliteSorumlu.Caption = "Kalite Sor."
        Me.colKaliteSorumlu.FieldName = "SATDEGFISKALITESOR"
        Me.colKaliteSorumlu.Name = "colKaliteSorumlu"
        Me.colKaliteSorumlu.Visible = True
        Me.colKaliteSorumlu.VisibleIndex = 13
        Me.colKaliteSorumlu.Width = 120
        '
        'colIlkKul
        '
        Me.colIlkKul.Caption = "İlk Kayıt Kul."
        Me.colIlkKul.FieldName = "SATDEGFISILKKULKOD"
        Me.colIlkKul.Name = "colIlkKul"
        Me.colIlkKul.Visible = True
        Me.colIlkKul.VisibleIndex = 14
        Me.colIlkKul.Width = 100
        '
        'colIlkTar
        '
        Me.colIlkTar.Caption = "İlk Kayıt Tar."
        Me.colIlkTar.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm"
        Me.colIlkTar.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colIlkTar.FieldName = "SATDEGFISILKTAR"
        Me.colIlkTar.Name = "colIlkTar"
        Me.colIlkTar.Visible = True
        Me.colIlkTar.VisibleIndex = 15
        Me.colIlkTar.Width = 120
        '
        'colSonKul
        '
        Me.colSonKul.Caption = "Son Değ. Kul."
        Me.colSonKul.FieldName = "SATDEGFISSONKULKOD"
        Me.colSonKul.Name = "colSonKul"
        Me.colSonKul.Visible = True
        Me.colSonKul.VisibleIndex = 16
        Me.colSonKul.Width = 100
        '
        'colSonTar
        '
        Me.colSonTar.Caption = "Son Değ. Tar."
        Me.colSonTar.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm"
        Me.colSonTar.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colSonTar.FieldName = "SATDEGFISSONTAR"
        Me.colSonTar.Name = "colSonTar"
        Me.colSonTar.Visible = True
        Me.colSonTar.VisibleIndex = 17
        Me.colSonTar.Width = 120
        '
        'FrmSatTedarikciDegerlendirmeList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1300, 730)
        Me.Controls.Add(Me.grpListe)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Image = CType(resources.GetObject("FrmSatTedarikciDegerlendirmeList.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "FrmSatTedarikciDegerlendirmeList"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Text = "Tedarikçi Değerlendirme Listesi"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpListe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpListe.ResumeLayout(False)
        CType(Me.GridControlListe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewListe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnYeni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAc As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnYenile As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKapat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents grpListe As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControlListe As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewListe As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTarih As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCariKod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnvan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSablon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPuan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPuanAralik As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPuanSonuc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colYeterlilik As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRisk As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDurum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKaliteYon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSatSorumlu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKaliteSorumlu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIlkKul As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIlkTar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSonKul As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSonTar As DevExpress.XtraGrid.Columns.GridColumn
End Class
