' Stands in for the ERP library's in-cell item-kind editor (ObredexCommon.Obredex.Satinalma.SatinAlmaKodTipGrid): shows the kind's name for a TALKODTIP value.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace ObredexCommon.Obredex.Satinalma

    Public Class SatinAlmaKodTipGrid
        Inherits RepositoryItemLookUpEdit

        Public Sub New()
            DataSource = New ISatinAlma().GetSatinalmaKodTipi()
            ValueMember = "ID"
            DisplayMember = "NAME"
            NullText = ""
            Columns.Add(New LookUpColumnInfo("NAME", "Kod Tipi", 100))
        End Sub

    End Class

End Namespace
