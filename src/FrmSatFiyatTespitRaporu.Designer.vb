<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSatFiyatTespitRaporu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSatFiyatTespitRaporu))
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.fieldTalepNo = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldTalepMiktar2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldTalepAciklama1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldTalepFiyat = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldMalzemeKodu = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldMalzemeAdi = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldMiktar = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldBirim = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldOdemeTipi = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldFirma = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldFiyat = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldDoviz = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldFiyatTL = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnDisaVer = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnKapat = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl1.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldTalepNo, Me.fieldMalzemeKodu, Me.fieldMalzemeAdi, Me.fieldMiktar, Me.fieldBirim, Me.fieldOdemeTipi, Me.fieldFirma, Me.fieldFiyat, Me.fieldDoviz, Me.fieldFiyatTL, Me.fieldTalepMiktar2, Me.fieldTalepAciklama1, Me.fieldTalepFiyat})
        Me.PivotGridControl1.Location = New System.Drawing.Point(0, 33)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.Size = New System.Drawing.Size(1267, 554)
        Me.PivotGridControl1.TabIndex = 0
        '
        'fieldTalepNo
        '
        Me.fieldTalepNo.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldTalepNo.AreaIndex = 0
        Me.fieldTalepNo.Caption = "Talep No"
        Me.fieldTalepNo.FieldName = "TALNO"
        Me.fieldTalepNo.Name = "fieldTalepNo"
        '
        'fieldTalepMiktar2
        '
        Me.fieldTalepMiktar2.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldTalepMiktar2.AreaIndex = 7
        Me.fieldTalepMiktar2.Caption = "Miktar 2"
        Me.fieldTalepMiktar2.FieldName = "TALMIKTAR2"
        Me.fieldTalepMiktar2.Name = "fieldTalepMiktar2"
        '
        'fieldTalepAciklama1
        '
        Me.fieldTalepAciklama1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldTalepAciklama1.AreaIndex = 8
        Me.fieldTalepAciklama1.Caption = "Açıklama"
        Me.fieldTalepAciklama1.FieldName = "TALACIKLAMA1"
        Me.fieldTalepAciklama1.Name = "fieldTalepAciklama1"
        '
        'fieldTalepFiyat
        '
        Me.fieldTalepFiyat.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldTalepFiyat.AreaIndex = 9
        Me.fieldTalepFiyat.Caption = "Öngörülen Fiyat"
        Me.fieldTalepFiyat.FieldName = "TALFIYAT"
        Me.fieldTalepFiyat.Name = "fieldTalepFiyat"
        '
        'fieldMalzemeKodu
        '
        Me.fieldMalzemeKodu.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldMalzemeKodu.AreaIndex = 1
        Me.fieldMalzemeKodu.Caption = "Malzeme Kodu"
        Me.fieldMalzemeKodu.FieldName = "TALSTKKOD"
        Me.fieldMalzemeKodu.Name = "fieldMalzemeKodu"
        '
        'fieldMalzemeAdi
        '
        Me.fieldMalzemeAdi.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldMalzemeAdi.AreaIndex = 2
        Me.fieldMalzemeAdi.Caption = "Malzeme Adı"
        Me.fieldMalzemeAdi.FieldName = "TALSTKCINS"
        Me.fieldMalzemeAdi.Name = "fieldMalzemeAdi"
        '
        'fieldMiktar
        '
        Me.fieldMiktar.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldMiktar.AreaIndex = 3
        Me.fieldMiktar.Caption = "Miktar"
        Me.fieldMiktar.FieldName = "TALMIKTAR"
        Me.fieldMiktar.Name = "fieldMiktar"
        '
        'fieldBirim
        '
        Me.fieldBirim.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldBirim.AreaIndex = 4
        Me.fieldBirim.Caption = "Birim"
        Me.fieldBirim.FieldName = "TALSTKBRM"
        Me.fieldBirim.Name = "fieldBirim"
        '
        'fieldOdemeTipi
        '
        Me.fieldOdemeTipi.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldOdemeTipi.AreaIndex = 5
        Me.fieldOdemeTipi.Caption = "Ödeme Tipi"
        Me.fieldOdemeTipi.FieldName = "ODEMETIPI"
        Me.fieldOdemeTipi.Name = "fieldOdemeTipi"
        '
        'fieldFirma
        '
        Me.fieldFirma.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldFirma.AreaIndex = 0
        Me.fieldFirma.Caption = "Firma"
        Me.fieldFirma.FieldName = "SATTEKFISCARUNVAN"
        Me.fieldFirma.Name = "fieldFirma"
        '
        'fieldFiyat
        '
        Me.fieldFiyat.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldFiyat.AreaIndex = 0
        Me.fieldFiyat.Caption = "Fiyat"
        Me.fieldFiyat.CellFormat.FormatString = "N2"
        Me.fieldFiyat.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldFiyat.FieldName = "SATTEKHARFIYAT"
        Me.fieldFiyat.Name = "fieldFiyat"
        '
        'fieldDoviz
        '
        Me.fieldDoviz.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldDoviz.AreaIndex = 1
        Me.fieldDoviz.Caption = "Döviz"
        Me.fieldDoviz.FieldName = "SATTEKFISDOVKOD"
        Me.fieldDoviz.Name = "fieldDoviz"
        '
        'fieldFiyatTL
        '
        Me.fieldFiyatTL.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldFiyatTL.AreaIndex = 2
        Me.fieldFiyatTL.Caption = "Fiyat (TL)"
        Me.fieldFiyatTL.CellFormat.FormatString = "N2"
        Me.fieldFiyatTL.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldFiyatTL.FieldName = "FIYATTL"
        Me.fieldFiyatTL.Name = "fieldFiyatTL"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnDisaVer, Me.btnKapat})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 2
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnDisaVer, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKapat, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar2.OptionsBar.DrawBorder = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'btnDisaVer
        '
        Me.btnDisaVer.Caption = "Dışa Ver"
        Me.btnDisaVer.Id = 0
        Me.btnDisaVer.ImageOptions.Image = CType(resources.GetObject("btnDisaVer.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDisaVer.Name = "btnDisaVer"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1267, 33)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 587)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1267, 25)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 33)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 554)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1267, 33)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 554)
        '
        'btnKapat
        '
        Me.btnKapat.Caption = "Kapat"
        Me.btnKapat.Id = 1
        Me.btnKapat.ImageOptions.Image = CType(resources.GetObject("btnKapat.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKapat.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.btnKapat.Name = "btnKapat"
        '
        'FrmSatFiyatTespitRaporu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1267, 612)
        Me.Controls.Add(Me.PivotGridControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Image = CType(resources.GetObject("FrmSatFiyatTespitRaporu.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "FrmSatFiyatTespitRaporu"
        Me.Text = "Fiyat Tespit Raporu"
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PivotGridControl1 As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents fieldTalepMiktar2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTalepAciklama1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTalepFiyat As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldMalzemeKodu As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldMalzemeAdi As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldMiktar As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldBirim As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFirma As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldOdemeTipi As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFiyat As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDoviz As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFiyatTL As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTalepNo As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents btnDisaVer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnKapat As DevExpress.XtraBars.BarButtonItem
End Class
