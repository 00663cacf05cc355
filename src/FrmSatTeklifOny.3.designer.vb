Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Class FrmSatTeklifOny
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents GridColumn39 As GridColumn
    Friend WithEvents GridColumn40 As GridColumn
    Friend WithEvents GridColumn41 As GridColumn
    Friend WithEvents GridColumn42 As GridColumn
    Friend WithEvents GridColumn43 As GridColumn
    Friend WithEvents DockPanel6 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel6_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl5 As GridControl
    Friend WithEvents GridView5 As GridView
    Friend WithEvents GridColumn26 As GridColumn
    Friend WithEvents GridColumn44 As GridColumn
    Friend WithEvents GridColumn45 As GridColumn
    Friend WithEvents GridColumn47 As GridColumn
    Friend WithEvents GridView6 As GridView
    Friend WithEvents GridColumn1 As GridColumn
    Friend WithEvents GridColumn46 As GridColumn
    Friend WithEvents GridColumn48 As GridColumn
    Friend WithEvents GridColumn49 As GridColumn
    Friend WithEvents GridColumn50 As GridColumn
    Friend WithEvents GridColumn51 As GridColumn
    Friend WithEvents panelContainer3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents panelContainer2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents secIslem As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents txtKodTipi As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents secKodTip As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colTALKALDURUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtTalepKalDurum As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents secTalepKalan As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKartInfo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn52 As GridColumn
    Friend WithEvents secDepo As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colSATTEKFISOZKOD1 As GridColumn
    Friend WithEvents colSATTEKFISOZKOD2 As GridColumn
    Friend WithEvents colSATTEKFISOZKOD3 As GridColumn
    Friend WithEvents GridColumn5 As GridColumn
    Friend WithEvents GridColumn53 As GridColumn
    Friend WithEvents GridColumn54 As GridColumn
End Class
