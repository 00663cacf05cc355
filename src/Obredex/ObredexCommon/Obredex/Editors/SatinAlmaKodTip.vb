' Stands in for the ERP library's item-kind editor (ObredexCommon.Obredex.Editors.SatinAlmaKodTip): a LookUpEdit already bound to the item kinds.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Namespace ObredexCommon.Obredex.Editors

    Public Class SatinAlmaKodTip
        Inherits LookUpEdit

        ''' <summary>Bound to ISatinAlma.GetSatinalmaKodTipi: value ID, text NAME, columns ID and NAME.</summary>
        Public Sub New()
            Properties.DataSource = New Satinalma.ISatinAlma().GetSatinalmaKodTipi()
            Properties.ValueMember = "ID"
            Properties.DisplayMember = "NAME"
            Properties.NullText = ""
            Properties.Columns.Add(New LookUpColumnInfo("ID", "Kod", 20) With {.Visible = False})
            Properties.Columns.Add(New LookUpColumnInfo("NAME", "Kod Tipi", 100))
        End Sub

    End Class

End Namespace
