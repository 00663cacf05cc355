<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSatTeklifList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSatTeklifList))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.SatTeklifGridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSATTEKFISID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISEVRAKNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISKODTIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISCARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISCARUNVAN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISCARYETKILI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISEPOSTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISVERDAIRE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISVERHESNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISVADEGUN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISVADETAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISODEMESEKLI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISTESLIMAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISDOVKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISDOVKUR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISNOT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISDOVTUTTOP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISDOVINDTOP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISDOVKDVTUT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISDOVKDVMAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISDOVGENTOP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISTUTTOP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISINDTOP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISKDVTUT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISKDVMAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISGENTOP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISILKTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISILKKULKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISSONTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATTEKFISSONKULKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.SatTeklifBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.secDovKod = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.secTeslimatSekli = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.secOdemeSekli = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSiparis = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnTalepInfo = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKartInfo = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatTeklifGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatTeklifBandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secDovKod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secTeslimatSekli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secOdemeSekli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.GridControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1452, 375)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Liste"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 19)
        Me.GridControl1.MainView = Me.SatTeklifGridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1448, 354)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.SatTeklifGridView1})
        '
        'SatTeklifGridView1
        '
        Me.SatTeklifGridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.SatTeklifGridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SatTeklifGridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSATTEKFISID, Me.colSATTEKFISTAR, Me.colSATTEKFISEVRAKNO, Me.colSATTEKFISKODTIP, Me.colSATTEKFISCARKOD, Me.colSATTEKFISCARUNVAN, Me.colSATTEKFISCARYETKILI, Me.colSATTEKFISEPOSTA, Me.colSATTEKFISVERDAIRE, Me.colSATTEKFISVERHESNO, Me.colSATTEKFISVADEGUN, Me.colSATTEKFISVADETAR, Me.colSATTEKFISODEMESEKLI, Me.colSATTEKFISTESLIMAT, Me.colSATTEKFISDOVKOD, Me.colSATTEKFISDOVKUR, Me.colSATTEKFISNOT, Me.colSATTEKFISDOVTUTTOP, Me.colSATTEKFISDOVINDTOP, Me.colSATTEKFISDOVKDVTUT, Me.colSATTEKFISDOVKDVMAT, Me.colSATTEKFISDOVGENTOP, Me.colSATTEKFISTUTTOP, Me.colSATTEKFISINDTOP, Me.colSATTEKFISKDVTUT, Me.colSATTEKFISKDVMAT, Me.colSATTEKFISGENTOP, Me.colSATTEKFISILKTAR, Me.colSATTEKFISILKKULKOD, Me.colSATTEKFISSONTAR, Me.colSATTEKFISSONKULKOD, Me.GridColumn1, Me.GridColumn21, Me.GridColumn22})
        Me.SatTeklifGridView1.GridControl = Me.GridControl1
        Me.SatTeklifGridView1.Name = "SatTeklifGridView1"
        Me.SatTeklifGridView1.OptionsBehavior.Editable = False
        Me.SatTeklifGridView1.OptionsView.ColumnAutoWidth = False
        Me.SatTeklifGridView1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.SatTeklifGridView1.OptionsView.ShowAutoFilterRow = True
        Me.SatTeklifGridView1.OptionsView.ShowFooter = True
        Me.SatTeklifGridView1.OptionsView.ShowGroupPanel = False
        Me.SatTeklifGridView1.OptionsView.ShowIndicator = False
        '
        'colSATTEKFISID
        '
        Me.colSATTEKFISID.Caption = "Kayıt No"
        Me.colSATTEKFISID.FieldName = "SATTEKFISID"
        Me.colSATTEKFISID.Name = "colSATTEKFISID"
        Me.colSATTEKFISID.Visible = True
        Me.colSATTEKFISID.VisibleIndex = 0
        '
        'colSATTEKFISTAR
        '
        Me.colSATTEKFISTAR.Caption = "Teklif Tarihi"
        Me.colSATTEKFISTAR.FieldName = "SATTEKFISTAR"
        Me.colSATTEKFISTAR.Name = "colSATTEKFISTAR"
        Me.colSATTEKFISTAR.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "SATTEKFISTAR", "{0}")})
        Me.colSATTEKFISTAR.Visible = True
        Me.colSATTEKFISTAR.VisibleIndex = 2
        '
        'colSATTEKFISEVRAKNO
        '
        Me.colSATTEKFISEVRAKNO.Caption = "Teklif No"
        Me.colSATTEKFISEVRAKNO.FieldName = "SATTEKFISEVRAKNO"
        Me.colSATTEKFISEVRAKNO.Name = "colSATTEKFISEVRAKNO"
        Me.colSATTEKFISEVRAKNO.Visible = True
        Me.colSATTEKFISEVRAKNO.VisibleIndex = 3
        '
        'colSATTEKFISKODTIP
        '
        Me.colSATTEKFISKODTIP.Caption = "Kod Tipi"
        Me.colSATTEKFISKODTIP.FieldName = "SATTEKFISKODTIP"
        Me.colSATTEKFISKODTIP.Name = "colSATTEKFISKODTIP"
        Me.colSATTEKFISKODTIP.Visible = True
        Me.colSATTEKFISKODTIP.VisibleIndex = 4
        '
        'colSATTEKFISCARKOD
        '
        Me.colSATTEKFISCARKOD.Caption = "Tedarikçi Kodu"
        Me.colSATTEKFISCARKOD.FieldName = "SATTEKFISCARKOD"
        Me.colSATTEKFISCARKOD.Name = "colSATTEKFISCARKOD"
        Me.colSATTEKFISCARKOD.Visible = True
        Me.colSATTEKFISCARKOD.VisibleIndex = 5
        '
        'colSATTEKFISCARUNVAN
        '
        Me.colSATTEKFISCARUNVAN.Caption = "Tedarikçi Ünvanı"
        Me.colSATTEKFISCARUNVAN.FieldName = "SATTEKFISCARUNVAN"
        Me.colSATTEKFISCARUNVAN.Name = "colSATTEKFISCARUNVAN"
        Me.colSATTEKFISCARUNVAN.Visible = True
        Me.colSATTEKFISCARUNVAN.VisibleIndex = 6
        '
        'colSATTEKFISCARYETKILI
        '
        Me.colSATTEKFISCARYETKILI.Caption = "Tedarikçi Yetkili"
        Me.colSATTEKFISCARYETKILI.FieldName = "SATTEKFISCARYETKILI"
        Me.colSATTEKFISCARYETKILI.Name = "colSATTEKFISCARYETKILI"
        Me.colSATTEKFISCARYETKILI.Visible = True
        Me.colSATTEKFISCARYETKILI.VisibleIndex = 7
        '
        'colSATTEKFISEPOSTA
        '
        Me.colSATTEKFISEPOSTA.Caption = "E-Posta"
        Me.colSATTEKFISEPOSTA.FieldName = "SATTEKFISEPOSTA"
        Me.colSATTEKFISEPOSTA.Name = "colSATTEKFISEPOSTA"
        Me.colSATTEKFISEPOSTA.Visible = True
        Me.colSATTEKFISEPOSTA.VisibleIndex = 8
        '
        'colSATTEKFISVERDAIRE
        '
        Me.colSATTEKFISVERDAIRE.Caption = "Vergi Dairesi"
        Me.colSATTEKFISVERDAIRE.FieldName = "SATTEKFISVERDAIRE"
        Me.colSATTEKFISVERDAIRE.Name = "colSATTEKFISVERDAIRE"
        Me.colSATTEKFISVERDAIRE.Visible = True
        Me.colSATTEKFISVERDAIRE.VisibleIndex = 9
        '
        'colSATTEKFISVERHESNO
        '
        Me.colSATTEKFISVERHESNO.Caption = "Vergi Hes. No"
        Me.colSATTEKFISVERHESNO.FieldName = "SATTEKFISVERHESNO"
        Me.colSATTEKFISVERHESNO.Name = "colSATTEKFISVERHESNO"
        Me.colSATTEKFISVERHESNO.Visible = True
        Me.colSATTEKFISVERHESNO.VisibleIndex = 10
        '
        'colSATTEKFISVADEGUN
        '
        Me.colSATTEKFISVADEGUN.Caption = "Vade Gün"
        Me.colSATTEKFISVADEGUN.FieldName = "SATTEKFISVADEGUN"
        Me.colSATTEKFISVADEGUN.Name = "colSATTEKFISVADEGUN"
        Me.colSATTEKFISVADEGUN.Visible = True
        Me.colSATTEKFISVADEGUN.VisibleIndex = 11
        '
        'colSATTEKFISVADETAR
        '
        Me.colSATTEKFISVADETAR.Caption = "Vade Tarihi"
        Me.colSATTEKFISVADETAR.FieldName = "SATTEKFISVADETAR"
        Me.colSATTEKFISVADETAR.Name = "colSATTEKFISVADETAR"
        Me.colSATTEKFISVADETAR.Visible = True
        Me.colSATTEKFISVADETAR.VisibleIndex = 12
        '
        'colSATTEKFISODEMESEKLI
        '
        Me.colSATTEKFISODEMESEKLI.Caption = "Ödeme Şekli"
        Me.colSATTEKFISODEMESEKLI.FieldName = "SATTEKFISODEMESEKLI"
        Me.colSATTEKFISODEMESEKLI.Name = "colSATTEKFISODEMESEKLI"
        Me.colSATTEKFISODEMESEKLI.Visible = True
        Me.colSATTEKFISODEMESEKLI.VisibleIndex = 13
        '
        'colSATTEKFISTESLIMAT
        '
        Me.colSATTEKFISTESLIMAT.Caption = "Teslimat Şekli"
        Me.colSATTEKFISTESLIMAT.FieldName = "SATTEKFISTESLIMAT"
        Me.colSATTEKFISTESLIMAT.Name = "colSATTEKFISTESLIMAT"
        Me.colSATTEKFISTESLIMAT.Visible = True
        Me.colSATTEKFISTESLIMAT.VisibleIndex = 14
        '
        'colSATTEKFISDOVKOD
        '
        Me.colSATTEKFISDOVKOD.Caption = "Döviz Kodu"
        Me.colSATTEKFISDOVKOD.FieldName = "SATTEKFISDOVKOD"
        Me.colSATTEKFISDOVKOD.Name = "colSATTEKFISDOVKOD"
        Me.colSATTEKFISDOVKOD.Visible = True
        Me.colSATTEKFISDOVKOD.VisibleIndex = 15
        '
        'colSATTEKFISDOVKUR
        '
        Me.colSATTEKFISDOVKUR.Caption = "Döviz Kuru"
        Me.colSATTEKFISDOVKUR.DisplayFormat.FormatString = "n4"
        Me.colSATTEKFISDOVKUR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATTEKFISDOVKUR.FieldName = "SATTEKFISDOVKUR"
        Me.colSATTEKFISDOVKUR.Name = "colSATTEKFISDOVKUR"
        Me.colSATTEKFISDOVKUR.Visible = True
        Me.colSATTEKFISDOVKUR.VisibleIndex = 16
        '
        'colSATTEKFISNOT
        '
        Me.colSATTEKFISNOT.Caption = "Teklif Notu"
        Me.colSATTEKFISNOT.FieldName = "SATTEKFISNOT"
        Me.colSATTEKFISNOT.Name = "colSATTEKFISNOT"
        Me.colSATTEKFISNOT.Visible = True
        Me.colSATTEKFISNOT.VisibleIndex = 17
        '
        'colSATTEKFISDOVTUTTOP
        '
        Me.colSATTEKFISDOVTUTTOP.Caption = "Döviz Tutarı"
        Me.colSATTEKFISDOVTUTTOP.DisplayFormat.FormatString = "N4"
        Me.colSATTEKFISDOVTUTTOP.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATTEKFISDOVTUTTOP.FieldName = "SATTEKFISDOVTUTTOP"
        Me.colSATTEKFISDOVTUTTOP.Name = "colSATTEKFISDOVTUTTOP"
        Me.colSATTEKFISDOVTUTTOP.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SATTEKFISDOVTUTTOP", "{0:N4}")})
        Me.colSATTEKFISDOVTUTTOP.Visible = True
        Me.colSATTEKFISDOVTUTTOP.VisibleIndex = 18
        '
        'colSATTEKFISDOVINDTOP
        '
        Me.colSATTEKFISDOVINDTOP.DisplayFormat.FormatString = "N4"
        Me.colSATTEKFISDOVINDTOP.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATTEKFISDOVINDTOP.FieldName = "SATTEKFISDOVINDTOP"
        Me.colSATTEKFISDOVINDTOP.Name = "colSATTEKFISDOVINDTOP"
        Me.colSATTEKFISDOVINDTOP.OptionsColumn.ShowInCustomizationForm = False
        '
        'colSATTEKFISDOVKDVTUT
        '
        Me.colSATTEKFISDOVKDVTUT.DisplayFormat.FormatString = "N4"
        Me.colSATTEKFISDOVKDVTUT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATTEKFISDOVKDVTUT.FieldName = "SATTEKFISDOVKDVTUT"
        Me.colSATTEKFISDOVKDVTUT.Name = "colSATTEKFISDOVKDVTUT"
        Me.colSATTEKFISDOVKDVTUT.OptionsColumn.ShowInCustomizationForm = False
        '
        'colSATTEKFISDOVKDVMAT
        '
        Me.colSATTEKFISDOVKDVMAT.DisplayFormat.FormatString = "N4"
        Me.colSATTEKFISDOVKDVMAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATTEKFISDOVKDVMAT.FieldName = "SATTEKFISDOVKDVMAT"
        Me.colSATTEKFISDOVKDVMAT.Name = "colSATTEKFISDOVKDVMAT"
        Me.colSATTEKFISDOVKDVMAT.OptionsColumn.ShowInCustomizationForm = False
        '
        'colSATTEKFISDOVGENTOP
        '
        Me.colSATTEKFISDOVGENTOP.Caption = "Döviz Genel Toplam"
        Me.colSATTEKFISDOVGENTOP.DisplayFormat.FormatString = "N4"
        Me.colSATTEKFISDOVGENTOP.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATTEKFISDOVGENTOP.FieldName = "SATTEKFISDOVGENTOP"
        Me.colSATTEKFISDOVGENTOP.Name = "colSATTEKFISDOVGENTOP"
        Me.colSATTEKFISDOVGENTOP.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SATTEKFISDOVGENTOP", "{0:N4}")})
        Me.colSATTEKFISDOVGENTOP.Visible = True
        Me.colSATTEKFISDOVGENTOP.VisibleIndex = 19
        '
        'colSATTEKFISTUTTOP
        '
        Me.colSATTEKFISTUTTOP.Caption = "Toplam Tutar"
        Me.colSATTEKFISTUTTOP.DisplayFormat.FormatString = "N2"
        Me.colSATTEKFISTUTTOP.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATTEKFISTUTTOP.FieldName = "SATTEKFISTUTTOP"
        Me.colSATTEKFISTUTTOP.Name = "colSATTEKFISTUTTOP"
        Me.colSATTEKFISTUTTOP.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SATTEKFISTUTTOP", "{0:N2}")})
        Me.colSATTEKFISTUTTOP.Visible = True
        Me.colSATTEKFISTUTTOP.VisibleIndex = 20
        '
        'colSATTEKFISINDTOP
        '
        Me.colSATTEKFISINDTOP.Caption = "İndirim Toplamı"
        Me.colSATTEKFISINDTOP.DisplayFormat.FormatString = "N2"
        Me.colSATTEKFISINDTOP.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATTEKFISINDTOP.FieldName = "SATTEKFISINDTOP"
        Me.colSATTEKFISINDTOP.Name = "colSATTEKFISINDTOP"
        Me.colSATTEKFISINDTOP.Visible = True
        Me.colSATTEKFISINDTOP.VisibleIndex = 21
        '
        'colSATTEKFISKDVTUT
        '
        Me.colSATTEKFISKDVTUT.Caption = "Kdv Tutarı"
        Me.colSATTEKFISKDVTUT.DisplayFormat.FormatString = "N2"
        Me.colSATTEKFISKDVTUT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATTEKFISKDVTUT.FieldName = "SATTEKFISKDVTUT"
        Me.colSATTEKFISKDVTUT.Name = "colSATTEKFISKDVTUT"
        Me.colSATTEKFISKDVTUT.Visible = True
        Me.colSATTEKFISKDVTUT.VisibleIndex = 22
        '
        'colSATTEKFISKDVMAT
        '
        Me.colSATTEKFISKDVMAT.Caption = "Kdv Matrahı"
        Me.colSATTEKFISKDVMAT.DisplayFormat.FormatString = "N2"
        Me.colSATTEKFISKDVMAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATTEKFISKDVMAT.FieldName = "SATTEKFISKDVMAT"
        Me.colSATTEKFISKDVMAT.Name = "colSATTEKFISKDVMAT"
        Me.colSATTEKFISKDVMAT.Visible = True
        Me.colSATTEKFISKDVMAT.VisibleIndex = 23
        '
        'colSATTEKFISGENTOP
        '
        Me.colSATTEKFISGENTOP.Caption = "Genel Toplam"
        Me.colSATTEKFISGENTOP.DisplayFormat.FormatString = "N2"
        Me.colSATTEKFISGENTOP.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSATTEKFISGENTOP.FieldName = "SATTEKFISGENTOP"
        Me.colSATTEKFISGENTOP.Name = "colSATTEKFISGENTOP"
        Me.colSATTEKFISGENTOP.Visible = True
        Me.colSATTEKFISGENTOP.VisibleIndex = 24
        '
        'colSATTEKFISILKTAR
        '
        Me.colSATTEKFISILKTAR.Caption = "Ekleme Tarihi"
        Me.colSATTEKFISILKTAR.DisplayFormat.FormatString = "g"
        Me.colSATTEKFISILKTAR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colSATTEKFISILKTAR.FieldName = "SATTEKFISILKTAR"
        Me.colSATTEKFISILKTAR.Name = "colSATTEKFISILKTAR"
        Me.colSATTEKFISILKTAR.Visible = True
        Me.colSATTEKFISILKTAR.VisibleIndex = 25
        '
        'colSATTEKFISILKKULKOD
        '
        Me.colSATTEKFISILKKULKOD.Caption = "Ekleyen"
        Me.colSATTEKFISILKKULKOD.FieldName = "SATTEKFISILKKULKOD"
        Me.colSATTEKFISILKKULKOD.Name = "colSATTEKFISILKKULKOD"
        Me.colSATTEKFISILKKULKOD.Visible = True
        Me.colSATTEKFISILKKULKOD.VisibleIndex = 26
        '
        'colSATTEKFISSONTAR
        '
        Me.colSATTEKFISSONTAR.Caption = "Güncelleme Tarihi"
        Me.colSATTEKFISSONTAR.DisplayFormat.FormatString = "g"
        Me.colSATTEKFISSONTAR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colSATTEKFISSONTAR.FieldName = "SATTEKFISSONTAR"
        Me.colSATTEKFISSONTAR.Name = "colSATTEKFISSONTAR"
        Me.colSATTEKFISSONTAR.Visible = True
        Me.colSATTEKFISSONTAR.VisibleIndex = 27
        '
        'colSATTEKFISSONKULKOD
        '
        Me.colSATTEKFISSONKULKOD.Caption = "Güncelleyen"
        Me.colSATTEKFISSONKULKOD.FieldName = "SATTEKFISSONKULKOD"
        Me.colSATTEKFISSONKULKOD.Name = "colSATTEKFISSONKULKOD"
        Me.colSATTEKFISSONKULKOD.Visible = True
        Me.colSATTEKFISSONKULKOD.VisibleIndex = 28
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Teklif Üst Kayıt No"
        Me.GridColumn1.FieldName = "SATTEKFISGRPID"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 29
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Son Aktivite Durumu"
        Me.GridColumn21.FieldName = "TEKAKTDURUM"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 1
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Sipariş Kayıt No"
        Me.GridColumn22.FieldName = "SATTEKFISSIPREFNO"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 30
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 24)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl2)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1452, 712)
        Me.SplitContainerControl1.SplitterPosition = 375
        Me.SplitContainerControl1.TabIndex = 1
        '
        'GroupControl2
        '
        Me.GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.GridControl2)
        Me.GroupControl2.Controls.Add(Me.StandaloneBarDockControl1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1452, 327)
        Me.GroupControl2.TabIndex = 16
        Me.GroupControl2.Text = "Teklif Kalemleri"
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 47)
        Me.GridControl2.MainView = Me.SatTeklifBandedGridView1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.secTeslimatSekli, Me.secOdemeSekli, Me.secDovKod})
        Me.GridControl2.Size = New System.Drawing.Size(1448, 278)
        Me.GridControl2.TabIndex = 15
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.SatTeklifBandedGridView1})
        '
        'SatTeklifBandedGridView1
        '
        Me.SatTeklifBandedGridView1.Appearance.BandPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SatTeklifBandedGridView1.Appearance.BandPanel.Options.UseFont = True
        Me.SatTeklifBandedGridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.SatTeklifBandedGridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SatTeklifBandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand2, Me.GridBand1})
        Me.SatTeklifBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn25, Me.GridColumn26, Me.GridColumn33, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39, Me.BandedGridColumn1, Me.BandedGridColumn2, Me.BandedGridColumn3, Me.BandedGridColumn4, Me.BandedGridColumn6, Me.BandedGridColumn7, Me.BandedGridColumn8, Me.BandedGridColumn9, Me.BandedGridColumn10, Me.BandedGridColumn15, Me.BandedGridColumn16, Me.BandedGridColumn17, Me.BandedGridColumn18, Me.BandedGridColumn12, Me.BandedGridColumn5})
        Me.SatTeklifBandedGridView1.GridControl = Me.GridControl2
        Me.SatTeklifBandedGridView1.Name = "SatTeklifBandedGridView1"
        Me.SatTeklifBandedGridView1.OptionsBehavior.Editable = False
        Me.SatTeklifBandedGridView1.OptionsCustomization.AllowBandMoving = False
        Me.SatTeklifBandedGridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.SatTeklifBandedGridView1.OptionsSelection.CheckBoxSelectorColumnWidth = 40
        Me.SatTeklifBandedGridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SatTeklifBandedGridView1.OptionsView.ColumnAutoWidth = False
        Me.SatTeklifBandedGridView1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.SatTeklifBandedGridView1.OptionsView.ShowAutoFilterRow = True
        Me.SatTeklifBandedGridView1.OptionsView.ShowFooter = True
        Me.SatTeklifBandedGridView1.OptionsView.ShowGroupPanel = False
        Me.SatTeklifBandedGridView1.OptionsView.ShowIndicator = False
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.Caption = "Termin Tarihi"
        Me.BandedGridColumn1.FieldName = "SATTEKHARTERMINTAR"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn1.Width = 79
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.Caption = "Fiyat"
        Me.BandedGridColumn4.DisplayFormat.FormatString = "n3"
        Me.BandedGridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn4.FieldName = "SATTEKHARFIYAT"
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.Visible = True
        Me.BandedGridColumn4.Width = 69
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.Caption = "Döviz Kodu"
        Me.BandedGridColumn2.ColumnEdit = Me.secDovKod
        Me.BandedGridColumn2.FieldName = "SATTEKHARDOVKOD"
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn2.Width = 62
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
        Me.BandedGridColumn7.Width = 62
        '
        'BandedGridColumn8
        '
        Me.BandedGridColumn8.Caption = "Teslimat Şekli"
        Me.BandedGridColumn8.ColumnEdit = Me.secTeslimatSekli
        Me.BandedGridColumn8.FieldName = "SATTEKHARTESSEKLI"
        Me.BandedGridColumn8.Name = "BandedGridColumn8"
        Me.BandedGridColumn8.Visible = True
        Me.BandedGridColumn8.Width = 72
        '
        'secTeslimatSekli
        '
        Me.secTeslimatSekli.AutoHeight = False
        Me.secTeslimatSekli.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secTeslimatSekli.Name = "secTeslimatSekli"
        '
        'BandedGridColumn9
        '
        Me.BandedGridColumn9.Caption = "Ödeme Şekli"
        Me.BandedGridColumn9.ColumnEdit = Me.secOdemeSekli
        Me.BandedGridColumn9.FieldName = "SATTEKHARODEMESEKLI"
        Me.BandedGridColumn9.Name = "BandedGridColumn9"
        Me.BandedGridColumn9.Visible = True
        Me.BandedGridColumn9.Width = 67
        '
        'secOdemeSekli
        '
        Me.secOdemeSekli.AutoHeight = False
        Me.secOdemeSekli.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.secOdemeSekli.Name = "secOdemeSekli"
        '
        'BandedGridColumn10
        '
        Me.BandedGridColumn10.Caption = "Açıklama"
        Me.BandedGridColumn10.FieldName = "SATTEKHARACIKLAMA"
        Me.BandedGridColumn10.Name = "BandedGridColumn10"
        Me.BandedGridColumn10.Visible = True
        Me.BandedGridColumn10.Width = 125
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Talep No"
        Me.GridColumn2.FieldName = "TALNO"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "TALNO", "{0}")})
        Me.GridColumn2.Visible = True
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Talep Tarihi"
        Me.GridColumn3.FieldName = "TALTAR"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Visible = True
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Talep Edilen Tarih"
        Me.GridColumn4.FieldName = "TALTALEPTAR"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.Visible = True
        Me.GridColumn4.Width = 84
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Talep Eden"
        Me.GridColumn5.FieldName = "TALTALEPEDEN"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.ReadOnly = True
        Me.GridColumn5.Visible = True
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Birim Amiri"
        Me.GridColumn6.FieldName = "TALBIRIMAMIRI"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.ReadOnly = True
        Me.GridColumn6.Visible = True
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Kod Tipi"
        Me.GridColumn7.FieldName = "TALKODTIP"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.ReadOnly = True
        Me.GridColumn7.Visible = True
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Kart Kodu"
        Me.GridColumn8.FieldName = "TALSTKKOD"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.ReadOnly = True
        Me.GridColumn8.Visible = True
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Kart Cinsi"
        Me.GridColumn9.FieldName = "TALSTKCINS"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.ReadOnly = True
        Me.GridColumn9.Visible = True
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Birim"
        Me.GridColumn10.FieldName = "TALSTKBRM"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.ReadOnly = True
        Me.GridColumn10.Visible = True
        '
        'GridColumn11
        '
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
        Me.GridColumn12.Caption = "Depo Kodu"
        Me.GridColumn12.FieldName = "TALDEPO"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.ReadOnly = True
        Me.GridColumn12.Visible = True
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Müşteri Kodu"
        Me.GridColumn13.FieldName = "TALCARKOD"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.ReadOnly = True
        Me.GridColumn13.Visible = True
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Müşteri Ünvanı"
        Me.GridColumn14.FieldName = "TALCARUNVAN"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.ReadOnly = True
        Me.GridColumn14.Visible = True
        Me.GridColumn14.Width = 80
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Açıklama"
        Me.GridColumn15.FieldName = "TALACIKLAMA"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.ReadOnly = True
        Me.GridColumn15.Visible = True
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Marka"
        Me.GridColumn16.FieldName = "TALMLZMARKA"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.ReadOnly = True
        Me.GridColumn16.Visible = True
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Kalite"
        Me.GridColumn17.FieldName = "TALMLZKALITE"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.ReadOnly = True
        Me.GridColumn17.Visible = True
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Mekanik Özellik"
        Me.GridColumn18.FieldName = "TALMLZMEKANIK"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.ReadOnly = True
        Me.GridColumn18.Width = 80
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Materyal"
        Me.GridColumn19.FieldName = "TALMLZMATERYAL"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.ReadOnly = True
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Öz Kütle"
        Me.GridColumn20.DisplayFormat.FormatString = "n2"
        Me.GridColumn20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn20.FieldName = "TALMLZOZKUTLE"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.ReadOnly = True
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Malzeme Şekli"
        Me.GridColumn25.FieldName = "TALMLZSEKLI"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.ReadOnly = True
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Ebat 1"
        Me.GridColumn26.DisplayFormat.FormatString = "n2"
        Me.GridColumn26.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn26.FieldName = "TALEBT0"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.ReadOnly = True
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Ebat 2"
        Me.GridColumn33.DisplayFormat.FormatString = "n2"
        Me.GridColumn33.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn33.FieldName = "TALEBT1"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.ReadOnly = True
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Ebat 3"
        Me.GridColumn36.DisplayFormat.FormatString = "n2"
        Me.GridColumn36.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn36.FieldName = "TALEBT2"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.OptionsColumn.ReadOnly = True
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "Ebat 4"
        Me.GridColumn37.DisplayFormat.FormatString = "n2"
        Me.GridColumn37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn37.FieldName = "TALEBT3"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.OptionsColumn.ReadOnly = True
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "Birim Ağırlığı"
        Me.GridColumn38.DisplayFormat.FormatString = "n2"
        Me.GridColumn38.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn38.FieldName = "TALTOPBRMAGR"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.OptionsColumn.ReadOnly = True
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "Toplam Ağırlık"
        Me.GridColumn39.DisplayFormat.FormatString = "n2"
        Me.GridColumn39.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn39.FieldName = "TALTOPAGR"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.OptionsColumn.ReadOnly = True
        '
        'BandedGridColumn15
        '
        Me.BandedGridColumn15.Caption = "Kdv Tutarı"
        Me.BandedGridColumn15.FieldName = "SATTEKHARKDVTUTARI"
        Me.BandedGridColumn15.Name = "BandedGridColumn15"
        Me.BandedGridColumn15.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn15.OptionsColumn.ShowInCustomizationForm = False
        '
        'BandedGridColumn16
        '
        Me.BandedGridColumn16.Caption = "Kdv Matrahı"
        Me.BandedGridColumn16.FieldName = "SATTEKHARKDVMATRAHI"
        Me.BandedGridColumn16.Name = "BandedGridColumn16"
        Me.BandedGridColumn16.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn16.OptionsColumn.ShowInCustomizationForm = False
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
        'BandedGridColumn12
        '
        Me.BandedGridColumn12.Name = "BandedGridColumn12"
        Me.BandedGridColumn12.Visible = True
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "Name3", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Durumlar")})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 19)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(1448, 28)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.btnSiparis, Me.BarButtonItem7, Me.btnTalepInfo, Me.btnKartInfo, Me.BarButtonItem8, Me.BarButtonItem9})
        Me.BarManager1.MaxItemId = 12
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem2, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem5, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnSiparis, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem6, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem4, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem3, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Düzenle (Üst Teklif)"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Düzenle"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Yenile"
        Me.BarButtonItem5.Id = 4
        Me.BarButtonItem5.ImageOptions.Image = CType(resources.GetObject("BarButtonItem5.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem5.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem5.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'btnSiparis
        '
        Me.btnSiparis.Caption = "Sipariş Fişi"
        Me.btnSiparis.Id = 6
        Me.btnSiparis.ImageOptions.Image = CType(resources.GetObject("btnSiparis.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSiparis.ImageOptions.LargeImage = CType(resources.GetObject("btnSiparis.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSiparis.Name = "btnSiparis"
        Me.btnSiparis.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Yazdır"
        Me.BarButtonItem6.Id = 5
        Me.BarButtonItem6.ImageOptions.Image = CType(resources.GetObject("BarButtonItem6.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem6.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Dışa Ver"
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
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
        'Bar3
        '
        Me.Bar3.BarName = "Custom 4"
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar3.FloatLocation = New System.Drawing.Point(135, 592)
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnTalepInfo, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem8, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKartInfo, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem7, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem9, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DisableCustomization = True
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar3.Text = "Custom 4"
        '
        'btnTalepInfo
        '
        Me.btnTalepInfo.Caption = "Talep Bilgileri"
        Me.btnTalepInfo.Enabled = False
        Me.btnTalepInfo.Id = 8
        Me.btnTalepInfo.ImageOptions.Image = CType(resources.GetObject("btnTalepInfo.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTalepInfo.Name = "btnTalepInfo"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Talep Aktiviteleri"
        Me.BarButtonItem8.Enabled = False
        Me.BarButtonItem8.Id = 10
        Me.BarButtonItem8.ImageOptions.Image = CType(resources.GetObject("BarButtonItem8.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'btnKartInfo
        '
        Me.btnKartInfo.Caption = "Kart Bilgileri"
        Me.btnKartInfo.Enabled = False
        Me.btnKartInfo.Id = 9
        Me.btnKartInfo.ImageOptions.Image = CType(resources.GetObject("btnKartInfo.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKartInfo.ImageOptions.LargeImage = CType(resources.GetObject("btnKartInfo.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnKartInfo.Name = "btnKartInfo"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Dışa Ver"
        Me.BarButtonItem7.Enabled = False
        Me.BarButtonItem7.Id = 7
        Me.BarButtonItem7.ImageOptions.Image = CType(resources.GetObject("BarButtonItem7.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem7.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Sütun Seçimi"
        Me.BarButtonItem9.Id = 11
        Me.BarButtonItem9.ImageOptions.Image = CType(resources.GetObject("BarButtonItem9.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem9.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1452, 24)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 736)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1452, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 24)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 712)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1452, 24)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 712)
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.Caption = "Departman"
        Me.BandedGridColumn5.FieldName = "TALDEPARTMAN"
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.Visible = True
        '
        'gridBand2
        '
        Me.gridBand2.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.gridBand2.AppearanceHeader.Options.UseBackColor = True
        Me.gridBand2.Caption = "Fiyat Bilgileri"
        Me.gridBand2.Columns.Add(Me.BandedGridColumn1)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn4)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn2)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn3)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn6)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn7)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn8)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn9)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn10)
        Me.gridBand2.ImageOptions.Image = CType(resources.GetObject("gridBand2.ImageOptions.Image"), System.Drawing.Image)
        Me.gridBand2.Name = "gridBand2"
        Me.gridBand2.VisibleIndex = 0
        Me.gridBand2.Width = 635
        '
        'GridBand1
        '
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
        Me.GridBand1.Columns.Add(Me.GridColumn16)
        Me.GridBand1.Columns.Add(Me.BandedGridColumn5)
        Me.GridBand1.Columns.Add(Me.GridColumn17)
        Me.GridBand1.Columns.Add(Me.GridColumn18)
        Me.GridBand1.Columns.Add(Me.GridColumn19)
        Me.GridBand1.Columns.Add(Me.GridColumn20)
        Me.GridBand1.Columns.Add(Me.GridColumn25)
        Me.GridBand1.Columns.Add(Me.GridColumn26)
        Me.GridBand1.Columns.Add(Me.GridColumn33)
        Me.GridBand1.Columns.Add(Me.GridColumn36)
        Me.GridBand1.Columns.Add(Me.GridColumn37)
        Me.GridBand1.Columns.Add(Me.GridColumn38)
        Me.GridBand1.Columns.Add(Me.GridColumn39)
        Me.GridBand1.ImageOptions.Image = CType(resources.GetObject("GridBand1.ImageOptions.Image"), System.Drawing.Image)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 1
        Me.GridBand1.Width = 1312
        '
        'FrmSatTeklifList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1452, 736)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Image = CType(resources.GetObject("FrmSatTeklifList.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "FrmSatTeklifList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Satınalma Teklif Listesi"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatTeklifGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatTeklifBandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secDovKod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secTeslimatSekli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secOdemeSekli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents SatTeklifGridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSATTEKFISID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISTAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISEVRAKNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISKODTIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISCARKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISCARUNVAN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISCARYETKILI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISEPOSTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISVERDAIRE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISVERHESNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISVADEGUN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISVADETAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISODEMESEKLI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISTESLIMAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISDOVKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISDOVKUR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISNOT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISDOVTUTTOP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISDOVINDTOP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISDOVKDVTUT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISDOVKDVMAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISDOVGENTOP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISTUTTOP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISINDTOP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISKDVTUT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISKDVMAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISGENTOP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISILKTAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISILKKULKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISSONTAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISSONKULKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents SatTeklifBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents secDovKod As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents secTeslimatSekli As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BandedGridColumn9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents secOdemeSekli As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BandedGridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BandedGridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSiparis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnTalepInfo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKartInfo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
End Class
