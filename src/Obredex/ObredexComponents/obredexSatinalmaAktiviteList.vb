' Stands in for the ERP library's request activity list (ObredexComponents.obredexSatinalmaAktiviteList): a request's SATAKT rows with the users' names.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Namespace ObredexComponents

    Public Class obredexSatinalmaAktiviteList
        Inherits UserControl

        Public ReadOnly GridControl1 As New GridControl With {.Dock = DockStyle.Fill}
        Public ReadOnly GridView2 As New GridView(GridControl1) With {.Name = "GridView2", .PreviewFieldName = "SATAKTACIKLAMA"}

        Public Sub New()
            GridControl1.MainView = GridView2
            GridView2.OptionsBehavior.Editable = False
            GridView2.Columns.AddVisible("SATAKTTAR", "Tarih").DisplayFormat.FormatString = "g"
            GridView2.Columns.AddVisible("SATAKTTIPADI", "İşlem")
            GridView2.Columns.AddVisible("KULADI", "Kullanıcı")
            GridView2.Columns.AddVisible("SATAKTACIKLAMA", "Açıklama")
            GridView2.Columns.AddVisible("SATAKTNEDEN", "Neden")
            Controls.Add(GridControl1)
        End Sub

        ''' <summary>Lists the activities of request talId, oldest first.</summary>
        Public Sub Getir(talId As Integer)
            ' The LEFT JOIN with ISNULL shows the user code when KULLANICI has no matching user.
            ' Ordering by SATAKTID after the date keeps activities with the same time in insertion
            ' order.
            Dim dt = ObredexForms.Veri.Tablo(
                "SELECT A.*, ISNULL(K.KULADI, A.SATAKTKULKOD) AS KULADI FROM SATAKT A WITH(NOLOCK) " &
                "LEFT JOIN " & ObredexForms.Veri.Master("KULLANICI") & " K ON K.KULKOD=A.SATAKTKULKOD " &
                "WHERE A.SATAKTREFNO=@TalId ORDER BY A.SATAKTTAR, A.SATAKTID", "@TalId", talId)
            ' This column is filled from ISatinAlma.SatinAlmaTalepleri. For example, SATAKTTIPI 4
            ' becomes "Fiyat Alındı", while a type missing from that list shows its raw number.
            dt.Columns.Add("SATAKTTIPADI", GetType(String))
            Dim tipler = ObredexCommon.Obredex.Satinalma.ISatinAlma.SatinAlmaTalepleri()
            For Each r As DataRow In dt.Rows
                Dim tip = tipler.Select("id=" & Val(r("SATAKTTIPI").ToString))
                r("SATAKTTIPADI") = If(tip.Length > 0, tip(0)("name").ToString, r("SATAKTTIPI").ToString)
            Next
            ' AcceptChanges clears the changes made by filling the added column, so the rows are
            ' not left marked as modified.
            dt.AcceptChanges()
            GridControl1.DataSource = dt
        End Sub

    End Class

End Namespace
