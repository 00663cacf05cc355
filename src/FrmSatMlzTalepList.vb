' Declares the fields of a designer-generated partial form that derives from XtraForm: grids with
' their views and columns, bar buttons, a docking panel with its container, a status label, a
' document component and lookup editors, plus three private fields for a purchasing state, a
' layout path and a dialog flag. No logic runs here, and every field stays at its type's default
' until something assigns it.
Imports System.Data.SqlClient
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Convert
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmSatMlzTalepList
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Typed as the IContainer interface, so any container implementation can be assigned, and it
    ''' starts as Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets Handles clauses bind to their events, and assigning a new
    ''' instance to the field moves those handlers from the old object to the new one automatically.
    ''' </summary>
    Friend WithEvents DockPanel5_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewSiparisList As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ObredexSatinalmaAktiviteList1 As ObredexComponents.obredexSatinalmaAktiviteList
    ''' <summary>
    ''' A repository item is an editor template that grid columns share for in-place cell editing,
    ''' so a setting changed on it affects every column it is assigned to.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colTALONCARKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALONCARUNVAN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtDurum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALACIKLAMA1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALACIKLAMA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALACIKLAMA3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALOZKOD1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALSATONTAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTALTAKIPNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSiparisGoruntule As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTalDurumGuncelle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents UserDocument1 As ObredexComponents.userDocument
    Friend WithEvents colOLUSTURAN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISOZKOD1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISOZKOD2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATTEKFISOZKOD3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Same editor type as RepositoryItemLookUpEdit1, so the same sharing rule applies to whichever
    ''' columns use it.
    ''' </summary>
    Friend WithEvents secFisTip As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    ''' <summary>
    ''' The identifier contains a dotless ı, so any Handles clause or other reference must use
    ''' exactly that character.
    ''' </summary>
    Friend WithEvents btnTeslimAlındıGuncelle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnKalTalepOlustur As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Dim at class level is Private, and until assigned this holds the enum's zero value.
    ''' </summary>
    Dim State As ObredexCommon.Obredex.Enums.SatinAlmaDurum

    ''' <summary>
    ''' Starts as Nothing rather than an empty string, so code that reads it before assignment must
    ''' handle Nothing.
    ''' </summary>
    Dim PivotLayoutPath As String

    ''' <summary>
    ''' Starts as False until assigned.
    ''' </summary>
    Private formdialog As Boolean

End Class
