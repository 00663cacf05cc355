' Stands in for the ERP library's stock balance control (ObredexComponents.userStokBakiye): a stock code's balance in each depot (DEPSTKKART).
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Namespace ObredexComponents

    Public Class userStokBakiye
        Inherits UserControl

        Public ReadOnly GridControl1 As New GridControl With {.Dock = DockStyle.Fill}
        ''' <summary>
        ''' The grid columns use the same field names as the aliases selected in Getir.
        ''' </summary>
        Public ReadOnly GridView1 As New GridView(GridControl1)

        Public Sub New()
            GridControl1.MainView = GridView1
            GridView1.OptionsBehavior.Editable = False
            GridView1.Columns.AddVisible("DEPSTKDEPOKOD", "Depo Kodu")
            GridView1.Columns.AddVisible("DEPADI", "Depo Adı")
            GridView1.Columns.AddVisible("DEPSTKBAKIYE", "Bakiye")
            GridView1.Columns.AddVisible("DEPSTKBAKIYE2", "Bakiye 2")
            Controls.Add(GridControl1)
        End Sub

        Public Sub Getir(stkKod As String)
            ' Returns one row per DEPSTKKART row of the stock code, ordered by depot code. The
            ' LEFT JOIN keeps a depot code that has no DEPO row, with an empty name. The code is
            ' trimmed (Nothing becomes "") and sent as the @Kod parameter.
            GridControl1.DataSource = ObredexForms.Veri.Tablo(
                "SELECT D.DEPSTKDEPOKOD, DP.DEPADI, D.DEPSTKBAKIYE, D.DEPSTKBAKIYE2 FROM DEPSTKKART D WITH(NOLOCK) " &
                "LEFT JOIN DEPO DP WITH(NOLOCK) ON DP.DEPKOD=D.DEPSTKDEPOKOD WHERE D.DEPSTKSTKKOD=@Kod ORDER BY D.DEPSTKDEPOKOD",
                "@Kod", If(stkKod, "").Trim)
        End Sub

    End Class

End Namespace
