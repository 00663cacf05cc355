' Stands in for the ERP library's decimal-places helper (ObredexCommon.Obredex.Editors.HaneBoy).
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns

Namespace ObredexCommon.Obredex.Editors

    Public Class HaneBoy

        ''' <summary>Shows the column's numbers with the given number of decimals (n2, n3 ...).</summary>
        Public Shared Sub Column(kolon As GridColumn, hane As Integer)
            kolon.DisplayFormat.FormatType = FormatType.Numeric
            kolon.DisplayFormat.FormatString = "n" & hane
        End Sub

    End Class

End Namespace
