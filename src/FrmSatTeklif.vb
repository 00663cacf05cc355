Imports ObredexCommon.Data.Query
Imports ObredexCommon.Obredex
Imports DevExpress.XtraEditors
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Yetki
Imports ObredexCommon.Obredex.Printing
Imports ObredexComponents.Fiy
Imports DevExpress.XtraCharts
Imports ObredexStokForms
Imports ObredexCommon.Obredex.Extensions
Imports DevExpress.XtraPivotGrid.PivotGridSerializer
Imports ObredexCommon.Obredex.Converter
Imports ObredexCommon.Obredex.ConfigVariables
Imports DevExpress.ClipboardSource.SpreadsheetML
Imports ObredexComponents

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmSatTeklif
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method in this class with a Handles clause on this button be wired
    ''' automatically, and assigning a new instance to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents btnUrunDetay As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarHeaderItem2 As DevExpress.XtraBars.BarHeaderItem
    Friend WithEvents BarHeaderItem3 As DevExpress.XtraBars.BarHeaderItem
    Friend WithEvents BarHeaderItem1 As DevExpress.XtraBars.BarHeaderItem
    ''' <summary>
    ''' A banded column is shown only once it is added to a band's Columns collection, so it is
    ''' placed by its band, not by the grid alone.
    ''' </summary>
    Friend WithEvents colTALTAKIPNO As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' Bands group columns under one shared header, and nested bands stack those headers.
    ''' </summary>
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' Same LookUpEdit rule: the delivery-terms editor returns the key column value, and Nothing
    ''' when no row is chosen.
    ''' </summary>
    Friend WithEvents txtTeslimatSekli As DevExpress.XtraEditors.LookUpEdit
    ''' <summary>
    ''' Friend access lets other code in the same assembly reach this page and the controls it
    ''' hosts.
    ''' </summary>
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents UserDocument1 As ObredexComponents.userDocument
    Friend WithEvents BandedGridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn

End Class
