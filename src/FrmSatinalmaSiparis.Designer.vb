<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmSatinalmaSiparis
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSatinalmaSiparis))
    Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
    Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
    Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
    Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
    Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
    Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
    Me.txtTedUnvan = New DevExpress.XtraEditors.TextEdit()
    Me.txtTedKod = New DevExpress.XtraEditors.TextEdit()
    Me.txtTedTip = New DevExpress.XtraEditors.TextEdit()
    Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
    Me.Bar1 = New DevExpress.XtraBars.Bar()
    Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
    Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
    Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
    Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
    Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
    Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl1.SuspendLayout()
    CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SplitContainerControl1.Panel1.SuspendLayout()
    CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SplitContainerControl1.Panel2.SuspendLayout()
    Me.SplitContainerControl1.SuspendLayout()
    CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl2.SuspendLayout()
    CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl3.SuspendLayout()
    CType(Me.txtTedUnvan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtTedKod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtTedTip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'GroupControl1
    '
    Me.GroupControl1.Controls.Add(Me.GridControl1)
    Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.GroupControl1.GroupStyle = DevExpress.Utils.GroupStyle.Title
    Me.GroupControl1.Location = New System.Drawing.Point(0, 110)
    Me.GroupControl1.Name = "GroupControl1"
    Me.GroupControl1.Size = New System.Drawing.Size(1205, 445)
    Me.GroupControl1.TabIndex = 0
    Me.GroupControl1.Text = "Sipariş Listesi"
    '
    'GridControl1
    '
    Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.GridControl1.Location = New System.Drawing.Point(2, 23)
    Me.GridControl1.MainView = Me.GridView1
    Me.GridControl1.Name = "GridControl1"
    Me.GridControl1.Size = New System.Drawing.Size(1201, 420)
    Me.GridControl1.TabIndex = 1
    Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
    '
    'GridView1
    '
    Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
    Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn18, Me.GridColumn19})
    Me.GridView1.GridControl = Me.GridControl1
    Me.GridView1.LevelIndent = 0
    Me.GridView1.Name = "GridView1"
    Me.GridView1.OptionsBehavior.Editable = False
    Me.GridView1.OptionsSelection.MultiSelect = True
    Me.GridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
    Me.GridView1.OptionsView.ColumnAutoWidth = False
    Me.GridView1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
    Me.GridView1.OptionsView.ShowFooter = True
    Me.GridView1.OptionsView.ShowGroupPanel = False
    Me.GridView1.OptionsView.ShowIndicator = False
    Me.GridView1.PreviewIndent = 0
    '
    'GridColumn1
    '
    Me.GridColumn1.Caption = "Ürün Kodu"
    Me.GridColumn1.FieldName = "TALSTKKOD"
    Me.GridColumn1.Name = "GridColumn1"
    Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "TALSTKKOD", "{0}")})
    Me.GridColumn1.Visible = True
    Me.GridColumn1.VisibleIndex = 1
    '
    'GridColumn2
    '
    Me.GridColumn2.Caption = "Ürün Cinsi"
    Me.GridColumn2.FieldName = "TALSTKCINS"
    Me.GridColumn2.Name = "GridColumn2"
    Me.GridColumn2.Visible = True
    Me.GridColumn2.VisibleIndex = 2
    Me.GridColumn2.Width = 173
    '
    'GridColumn3
    '
    Me.GridColumn3.Caption = "Talep Miktarı"
    Me.GridColumn3.FieldName = "TALMIKTAR"
    Me.GridColumn3.Name = "GridColumn3"
    Me.GridColumn3.Visible = True
    Me.GridColumn3.VisibleIndex = 4
    '
    'GridColumn4
    '
    Me.GridColumn4.Caption = "Tedarikçi Kodu"
    Me.GridColumn4.FieldName = "SATTEKFISCARKOD"
    Me.GridColumn4.Name = "GridColumn4"
    Me.GridColumn4.Visible = True
    Me.GridColumn4.VisibleIndex = 6
    '
    'GridColumn5
    '
    Me.GridColumn5.Caption = "Tedarikçi Ünvanı"
    Me.GridColumn5.FieldName = "SATTEKFISCARUNVAN"
    Me.GridColumn5.Name = "GridColumn5"
    Me.GridColumn5.Visible = True
    Me.GridColumn5.VisibleIndex = 7
    '
    'GridColumn6
    '
    Me.GridColumn6.Caption = "Tedarikçi Tipi"
    Me.GridColumn6.FieldName = "SATTEKFISKODTIP"
    Me.GridColumn6.Name = "GridColumn6"
    Me.GridColumn6.Visible = True
    Me.GridColumn6.VisibleIndex = 5
    '
    'GridColumn7
    '
    Me.GridColumn7.Caption = "Sipariş Miktarı"
    Me.GridColumn7.DisplayFormat.FormatString = "{0:n3}"
    Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.GridColumn7.FieldName = "SATTEKHARSIPMIKTAR"
    Me.GridColumn7.Name = "GridColumn7"
    Me.GridColumn7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SATTEKHARSIPMIKTAR", "{0:n3}")})
    Me.GridColumn7.Visible = True
    Me.GridColumn7.VisibleIndex = 13
    '
    'GridColumn8
    '
    Me.GridColumn8.Caption = "Vade Gün"
    Me.GridColumn8.FieldName = "SATTEKHARVADEGUN"
    Me.GridColumn8.Name = "GridColumn8"
    Me.GridColumn8.Visible = True
    Me.GridColumn8.VisibleIndex = 8
    '
    'GridColumn9
    '
    Me.GridColumn9.Caption = "Birim"
    Me.GridColumn9.FieldName = "SATTEKHARTEDBIRIM"
    Me.GridColumn9.Name = "GridColumn9"
    Me.GridColumn9.Visible = True
    Me.GridColumn9.VisibleIndex = 3
    '
    'GridColumn10
    '
    Me.GridColumn10.Caption = "Döviz Kodu"
    Me.GridColumn10.FieldName = "SATTEKHARDOVKOD"
    Me.GridColumn10.Name = "GridColumn10"
    Me.GridColumn10.Visible = True
    Me.GridColumn10.VisibleIndex = 9
    '
    'GridColumn11
    '
    Me.GridColumn11.Caption = "Döviz Kuru"
    Me.GridColumn11.FieldName = "SATTEKHARDOVKUR"
    Me.GridColumn11.Name = "GridColumn11"
    Me.GridColumn11.Visible = True
    Me.GridColumn11.VisibleIndex = 10
    '
    'GridColumn12
    '
    Me.GridColumn12.Caption = "Termin Tarihi"
    Me.GridColumn12.FieldName = "SATTEKHARTERMINTAR"
    Me.GridColumn12.Name = "GridColumn12"
    Me.GridColumn12.Visible = True
    Me.GridColumn12.VisibleIndex = 11
    '
    'GridColumn13
    '
    Me.GridColumn13.Caption = "Fiyat Tipi"
    Me.GridColumn13.FieldName = "SATTEKHARFIYTIP"
    Me.GridColumn13.Name = "GridColumn13"
    Me.GridColumn13.Visible = True
    Me.GridColumn13.VisibleIndex = 12
    '
    'GridColumn14
    '
    Me.GridColumn14.Caption = "Fiyat"
    Me.GridColumn14.FieldName = "SATTEKHARFIY"
    Me.GridColumn14.Name = "GridColumn14"
    Me.GridColumn14.Visible = True
    Me.GridColumn14.VisibleIndex = 14
    '
    'GridColumn15
    '
    Me.GridColumn15.Caption = "Tutar"
    Me.GridColumn15.FieldName = "TUTAR"
    Me.GridColumn15.Name = "GridColumn15"
    Me.GridColumn15.Visible = True
    Me.GridColumn15.VisibleIndex = 15
    '
    'GridColumn18
    '
    Me.GridColumn18.Caption = "Teklif No"
    Me.GridColumn18.FieldName = "SATTEKFISEVRAKNO"
    Me.GridColumn18.Name = "GridColumn18"
    Me.GridColumn18.Visible = True
    Me.GridColumn18.VisibleIndex = 16
    '
    'GridColumn19
    '
    Me.GridColumn19.Caption = "Teklif Kayıt No"
    Me.GridColumn19.FieldName = "SATTEKFISID"
    Me.GridColumn19.Name = "GridColumn19"
    Me.GridColumn19.Visible = True
    Me.GridColumn19.VisibleIndex = 17
    '
    'SplitContainerControl1
    '
    Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
    Me.SplitContainerControl1.Name = "SplitContainerControl1"
    '
    'SplitContainerControl1.Panel1
    '
    Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl2)
    Me.SplitContainerControl1.Panel1.Text = "Panel1"
    '
    'SplitContainerControl1.Panel2
    '
    Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl1)
    Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl3)
    Me.SplitContainerControl1.Panel2.Controls.Add(Me.StandaloneBarDockControl1)
    Me.SplitContainerControl1.Panel2.Text = "Panel2"
    Me.SplitContainerControl1.Size = New System.Drawing.Size(1503, 555)
    Me.SplitContainerControl1.SplitterPosition = 288
    Me.SplitContainerControl1.TabIndex = 1
    '
    'GroupControl2
    '
    Me.GroupControl2.Controls.Add(Me.GridControl2)
    Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.GroupControl2.GroupStyle = DevExpress.Utils.GroupStyle.Title
    Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
    Me.GroupControl2.Name = "GroupControl2"
    Me.GroupControl2.Size = New System.Drawing.Size(288, 555)
    Me.GroupControl2.TabIndex = 0
    Me.GroupControl2.Text = "Tedarikçi Listesi"
    '
    'GridControl2
    '
    Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.GridControl2.Location = New System.Drawing.Point(2, 23)
    Me.GridControl2.MainView = Me.GridView2
    Me.GridControl2.Name = "GridControl2"
    Me.GridControl2.Size = New System.Drawing.Size(284, 530)
    Me.GridControl2.TabIndex = 0
    Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
    '
    'GridView2
    '
    Me.GridView2.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(123, Byte), Integer))
    Me.GridView2.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
    Me.GridView2.Appearance.FocusedRow.Options.UseBackColor = True
    Me.GridView2.Appearance.FocusedRow.Options.UseForeColor = True
    Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
    Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.GridView2.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(123, Byte), Integer))
    Me.GridView2.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
    Me.GridView2.Appearance.SelectedRow.Options.UseBackColor = True
    Me.GridView2.Appearance.SelectedRow.Options.UseForeColor = True
    Me.GridView2.ColumnPanelRowHeight = 30
    Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn16, Me.GridColumn17})
    Me.GridView2.GridControl = Me.GridControl2
    Me.GridView2.LevelIndent = 0
    Me.GridView2.Name = "GridView2"
    Me.GridView2.OptionsBehavior.Editable = False
    Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
    Me.GridView2.OptionsView.ShowAutoFilterRow = True
    Me.GridView2.OptionsView.ShowFooter = True
    Me.GridView2.OptionsView.ShowGroupPanel = False
    Me.GridView2.OptionsView.ShowIndicator = False
    Me.GridView2.PreviewIndent = 0
    '
    'GridColumn16
    '
    Me.GridColumn16.Caption = "Tedarikçi Kodu"
    Me.GridColumn16.FieldName = "SATTEKFISCARKOD"
    Me.GridColumn16.Name = "GridColumn16"
    '
    'GridColumn17
    '
    Me.GridColumn17.Caption = "Tedarikçi Ünvanı"
    Me.GridColumn17.FieldName = "SATTEKFISCARUNVAN"
    Me.GridColumn17.Name = "GridColumn17"
    Me.GridColumn17.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "SATTEKFISCARUNVAN", "{0}")})
    Me.GridColumn17.Visible = True
    Me.GridColumn17.VisibleIndex = 0
    '
    'GroupControl3
    '
    Me.GroupControl3.Controls.Add(Me.txtTedUnvan)
    Me.GroupControl3.Controls.Add(Me.txtTedKod)
    Me.GroupControl3.Controls.Add(Me.txtTedTip)
    Me.GroupControl3.Controls.Add(Me.LabelControl3)
    Me.GroupControl3.Controls.Add(Me.LabelControl2)
    Me.GroupControl3.Controls.Add(Me.LabelControl1)
    Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
    Me.GroupControl3.Location = New System.Drawing.Point(0, 31)
    Me.GroupControl3.Name = "GroupControl3"
    Me.GroupControl3.Size = New System.Drawing.Size(1205, 79)
    Me.GroupControl3.TabIndex = 2
    Me.GroupControl3.Text = "Tedarikçi Bilgileri"
    '
    'txtTedUnvan
    '
    Me.txtTedUnvan.Location = New System.Drawing.Point(99, 52)
    Me.txtTedUnvan.Name = "txtTedUnvan"
    Me.txtTedUnvan.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
    Me.txtTedUnvan.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.txtTedUnvan.Properties.ReadOnly = True
    Me.txtTedUnvan.Size = New System.Drawing.Size(382, 20)
    Me.txtTedUnvan.TabIndex = 1
    '
    'txtTedKod
    '
    Me.txtTedKod.Location = New System.Drawing.Point(99, 27)
    Me.txtTedKod.Name = "txtTedKod"
    Me.txtTedKod.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
    Me.txtTedKod.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.txtTedKod.Properties.ReadOnly = True
    Me.txtTedKod.Size = New System.Drawing.Size(197, 20)
    Me.txtTedKod.TabIndex = 1
    '
    'txtTedTip
    '
    Me.txtTedTip.Location = New System.Drawing.Point(394, 27)
    Me.txtTedTip.MenuManager = Me.BarManager1
    Me.txtTedTip.Name = "txtTedTip"
    Me.txtTedTip.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
    Me.txtTedTip.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.txtTedTip.Properties.ReadOnly = True
    Me.txtTedTip.Size = New System.Drawing.Size(87, 20)
    Me.txtTedTip.TabIndex = 1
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
    Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3})
    Me.BarManager1.MaxItemId = 3
    '
    'Bar1
    '
    Me.Bar1.BarName = "Tools"
    Me.Bar1.DockCol = 0
    Me.Bar1.DockRow = 0
    Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
    Me.Bar1.FloatLocation = New System.Drawing.Point(358, 190)
    Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem2, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem3, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
    Me.Bar1.OptionsBar.AllowQuickCustomization = False
    Me.Bar1.OptionsBar.DrawDragBorder = False
    Me.Bar1.OptionsBar.UseWholeRow = True
    Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
    Me.Bar1.Text = "Tools"
    '
    'BarButtonItem1
    '
    Me.BarButtonItem1.Caption = "Tümünü Seç"
    Me.BarButtonItem1.Id = 0
    Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
    Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
    Me.BarButtonItem1.Name = "BarButtonItem1"
    '
    'BarButtonItem2
    '
    Me.BarButtonItem2.Caption = "Tümünü Kaldır"
    Me.BarButtonItem2.Id = 1
    Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
    Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
    Me.BarButtonItem2.Name = "BarButtonItem2"
    '
    'BarButtonItem3
    '
    Me.BarButtonItem3.Caption = "Siparişleştir"
    Me.BarButtonItem3.Id = 2
    Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
    Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
    Me.BarButtonItem3.Name = "BarButtonItem3"
    '
    'StandaloneBarDockControl1
    '
    Me.StandaloneBarDockControl1.CausesValidation = False
    Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
    Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
    Me.StandaloneBarDockControl1.Manager = Me.BarManager1
    Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
    Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(1205, 31)
    Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
    '
    'barDockControlTop
    '
    Me.barDockControlTop.CausesValidation = False
    Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
    Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
    Me.barDockControlTop.Manager = Me.BarManager1
    Me.barDockControlTop.Size = New System.Drawing.Size(1503, 0)
    '
    'barDockControlBottom
    '
    Me.barDockControlBottom.CausesValidation = False
    Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.barDockControlBottom.Location = New System.Drawing.Point(0, 555)
    Me.barDockControlBottom.Manager = Me.BarManager1
    Me.barDockControlBottom.Size = New System.Drawing.Size(1503, 0)
    '
    'barDockControlLeft
    '
    Me.barDockControlLeft.CausesValidation = False
    Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
    Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
    Me.barDockControlLeft.Manager = Me.BarManager1
    Me.barDockControlLeft.Size = New System.Drawing.Size(0, 555)
    '
    'barDockControlRight
    '
    Me.barDockControlRight.CausesValidation = False
    Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
    Me.barDockControlRight.Location = New System.Drawing.Point(1503, 0)
    Me.barDockControlRight.Manager = Me.BarManager1
    Me.barDockControlRight.Size = New System.Drawing.Size(0, 555)
    '
    'LabelControl3
    '
    Me.LabelControl3.Location = New System.Drawing.Point(9, 55)
    Me.LabelControl3.Name = "LabelControl3"
    Me.LabelControl3.Size = New System.Drawing.Size(78, 13)
    Me.LabelControl3.TabIndex = 0
    Me.LabelControl3.Text = "Tedarikçi Ünvanı"
    '
    'LabelControl2
    '
    Me.LabelControl2.Location = New System.Drawing.Point(9, 29)
    Me.LabelControl2.Name = "LabelControl2"
    Me.LabelControl2.Size = New System.Drawing.Size(69, 13)
    Me.LabelControl2.TabIndex = 0
    Me.LabelControl2.Text = "Tedarikçi Kodu"
    '
    'LabelControl1
    '
    Me.LabelControl1.Location = New System.Drawing.Point(315, 30)
    Me.LabelControl1.Name = "LabelControl1"
    Me.LabelControl1.Size = New System.Drawing.Size(61, 13)
    Me.LabelControl1.TabIndex = 0
    Me.LabelControl1.Text = "Tedarikçi Tipi"
    '
    'FrmSatinalmaSiparis
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1503, 555)
    Me.Controls.Add(Me.SplitContainerControl1)
    Me.Controls.Add(Me.barDockControlLeft)
    Me.Controls.Add(Me.barDockControlRight)
    Me.Controls.Add(Me.barDockControlBottom)
    Me.Controls.Add(Me.barDockControlTop)
    Me.Name = "FrmSatinalmaSiparis"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Satınalma Sipariş"
    Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl1.ResumeLayout(False)
    CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SplitContainerControl1.Panel1.ResumeLayout(False)
    CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SplitContainerControl1.Panel2.ResumeLayout(False)
    CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SplitContainerControl1.ResumeLayout(False)
    CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl2.ResumeLayout(False)
    CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl3.ResumeLayout(False)
    Me.GroupControl3.PerformLayout()
    CType(Me.txtTedUnvan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtTedKod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtTedTip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtTedUnvan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTedKod As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTedTip As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
End Class
