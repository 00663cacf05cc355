<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmSatTalepGiris
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these controls with Handles clauses. Reassigning one of
    ''' these fields moves those handlers to the new instance. Renaming one means every Handles
    ''' clause that names it must change too.
    ''' </summary>
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The LabelControl fields differ only by their numeric suffix, so a label's role shows only in
    ''' its placement and text, not in its name. Suffixes are not continuous, and a new label needs
    ''' a suffix that is not already used in the class.
    ''' </summary>
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' SimpleButton4 is declared before SimpleButton1. The order of field declarations does not set
    ''' tab order or layout, which come from control properties.
    ''' </summary>
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' The ribbon, its pages and its page group are fields, so code can reach a single page or
    ''' group directly, for example to hide it.
    ''' </summary>
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' BarButtonItem fields are bar items rather than controls. They raise ItemClick rather than
    ''' Click, so a Handles clause for one must name ItemClick.
    ''' </summary>
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' PopupMenu1 is a component, not a visible control, and appears only when something opens it,
    ''' for example through ShowPopup.
    ''' </summary>
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' chkTalep is a ToggleSwitch despite its chk prefix. Its state is read from IsOn, and a change
    ''' of state raises Toggled.
    ''' </summary>
    Friend WithEvents chkTalep As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Because each tab page is a field, code can switch pages by assigning one of them to
    ''' SelectedTabPage.
    ''' </summary>
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' Friend makes these controls reachable from anywhere in the same assembly, not only from this
    ''' form.
    ''' </summary>
    Friend WithEvents ObredexSatinalmaAktiviteList1 As ObredexComponents.obredexSatinalmaAktiviteList
    ''' <summary>
    ''' txtImages is declared as a preview slider, not a text editor, so TextEdit members cannot be
    ''' used on it.
    ''' </summary>
    Friend WithEvents txtImages As ObredexComponents.obredexPreviewSlider
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SeparatorControl2 As DevExpress.XtraEditors.SeparatorControl
    ''' <summary>
    ''' grpMlz and grpEbat are named GroupControls, so code can enable, disable or hide a whole
    ''' group through one field.
    ''' </summary>
    Friend WithEvents grpMlz As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpEbat As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The txtebat editors are declared out of suffix order (3, 1, 2, 0), so code must name each
    ''' one explicitly. TextEdit values are text, so numeric use needs parsing that handles empty or
    ''' non-numeric input.
    ''' </summary>
    Friend WithEvents txtebat3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtebat1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ebat31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ebat12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtebat2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ebat21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtebat0 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' tabDokuman is an XtraTabPage like XtraTabPage1 and XtraTabPage2, so selecting it works the
    ''' same way despite its different naming.
    ''' </summary>
    Friend WithEvents tabDokuman As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents UserDocument1 As ObredexComponents.userDocument

End Class
