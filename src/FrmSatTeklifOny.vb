Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.RichEdit.Model
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports DevExpress.XtraEditors.Repository
Imports ObredexCommon._22_BildirimForms
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Yetki
Imports ObredexCrmForms._02_KayitForms
Imports ObredexOrderForms
Imports ObredexStokForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmSatTeklifOny
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Designer için gerekli
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the other half of this partial class attach to these
    ''' controls. Removing it from a field breaks every handler that names that field.
    ''' </summary>
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    ''' <summary>
    ''' RibbonControl1 is the form's ribbon, and the RibbonPage fields are the tabs it can show.
    ''' RibbonPageGroup1 collects commands inside a page. A BarButtonItem appears on the ribbon only
    ''' after it is linked into a group, so declaring one here does not make it visible.
    ''' </summary>
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' DockManager1 owns the dock panels below, and it handles their docking, floating and
    ''' auto-hide behaviour. A new dock panel should be added through this manager rather than
    ''' placed on the form as a plain control.
    ''' </summary>
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    ''' <summary>
    ''' Each DockPanel holds its content in the ControlContainer field that has the same name plus
    ''' "_Container". Grids and layouts belong inside that container, not directly on the panel.
    ''' </summary>
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    ''' <summary>
    ''' GridControl1 shows its rows through GridView1, and the col fields are GridView1's columns.
    ''' The data a column displays comes from its FieldName property, not from the variable name.
    ''' Renaming a field here does not change what the column binds to.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTALNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALTAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALTALEPTAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALTALEPEDEN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALBIRIMAMIRI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALKODTIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALSTKKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALSTKCINS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALSTKBRM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALMIKTAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALDEPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALCARKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALCARUNVAN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALACIKLAMA As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an editor template that several grid columns can share. Changing its
    ''' data source or display settings affects every column that uses it.
    ''' </summary>
    Friend WithEvents secMarka As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents secKalite As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents secDurum As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    ''' <summary>
    ''' LayoutControl1 places its editors through layout items rather than fixed coordinates. Root
    ''' is the top group, and each LayoutControlItem wraps one control and its caption. To move or
    ''' resize an editor, change its item, because the layout overrides the control's own bounds.
    ''' </summary>
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents txtCins As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtKod As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTalepMiktar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' GridControl2 is a second grid with its own view, GridView2. Its columns are numbered
    ''' GridColumn fields, apart from colSATTEKFISTESLIMAT. Because the numbers say nothing about
    ''' content, find a column by the field it shows rather than by its number.
    ''' </summary>
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISTESLIMAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BunifuElipse1 As ns1.BunifuElipse
    ''' <summary>
    ''' txtTalepNo, txtKod, txtCins and txtTalepMiktar are separate editors, and they read and write
    ''' nothing on their own. Any link between them and the grid rows comes from code that copies
    ''' values between them.
    ''' </summary>
    Friend WithEvents txtTalepNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' TalepNo is private to this class, and code in both halves of the partial class can reach it.
    ''' It starts as Nothing, so code that reads it before any assignment must handle that case.
    ''' </summary>
    Dim TalepNo As String
    ''' <summary>
    ''' List is private form state that starts as Nothing. It must be given a new List(Of TalepList)
    ''' before any code adds items or loops over it, or that code will throw a
    ''' NullReferenceException.
    ''' </summary>
    Dim List As List(Of TalepList)
End Class
