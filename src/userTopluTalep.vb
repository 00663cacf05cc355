Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository
Imports System.Windows.Forms.DataFormats
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports System.Runtime.ConstrainedExecution
Imports DevExpress.Utils
Imports System.Security.Cryptography
Imports DevExpress.XtraTab
Imports ObredexComponents
Imports DevExpress.Data
Imports DevExpress.Export.Xl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class userTopluTalep
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn

    'Seçilen Stok Kartı Çarpan - Bölen - Minimum ve Maksimum Miktar Değişkenleri
    Dim Carpan As Decimal
    ''' <summary>
    ''' Bolen starts at 0, so dividing a Decimal by it before it has been assigned throws
    ''' DivideByZeroException.
    ''' </summary>
    Dim Bolen As Decimal
    ''' <summary>
    ''' MinMiktar and MaxMiktar both start at 0. A check of the form MinMiktar &lt;= value &lt;=
    ''' MaxMiktar made before they are assigned accepts only a quantity of 0.
    ''' </summary>
    Dim MinMiktar As Decimal
    Dim MaxMiktar As Decimal
    'Tedarik Süresi Gün Sayısı
    Dim TedarikGun As Decimal
    'Talep Grid Liste Değişkeni
    ''' <summary>
    ''' These events belong to this control itself and are separate from any same-named events on
    ''' the grid view, so subscribers must attach here to receive them. They fire only where this
    ''' class calls RaiseEvent. RaiseEvent does nothing when no handler is attached, so raising them
    ''' needs no Nothing check.
    ''' </summary>
    Public Event DataSourceChanged As DataSourceChangedEventHandler
    Public Event SelectionChanged As SelectionChangedEventHandler
    Public Event RowCellStyle As RowCellStyleEventHandler
End Class
