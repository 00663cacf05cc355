' Stands in for the ERP library's record-information box (ObredexForms.FrmKayitBilgi): who made a purchasing record and who last worked on it, from its activity rows (SATAKT).
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Namespace ObredexForms

    Public Class FrmKayitBilgi
        Inherits XtraForm

        Public ReadOnly GridControl1 As New GridControl With {.Dock = DockStyle.Fill}
        Public ReadOnly GridView1 As New GridView(GridControl1)

        Public Sub New(modul As ObredexCommon.Obredex.Enums.Moduller, refNo As Integer, ek As String)
            Text = "Kayıt Bilgisi"
            Size = New Size(460, 260)
            StartPosition = FormStartPosition.CenterParent
            GridControl1.MainView = GridView1
            GridView1.OptionsBehavior.Editable = False
            Controls.Add(GridControl1)
            Dim dt As New DataTable
            dt.Columns.Add("BILGI", GetType(String))
            dt.Columns.Add("DEGER", GetType(String))
            ' Rows are picked by refNo alone. Sorting by date and then by id makes the first row
            ' the earliest entry and the last row the latest, even when two entries share a
            ' timestamp.
            Dim akt = Veri.Tablo("SELECT A.SATAKTTAR, ISNULL(K.KULADI, A.SATAKTKULKOD) AS KULADI FROM SATAKT A WITH(NOLOCK) " &
                "LEFT JOIN " & Veri.Master("KULLANICI") & " K ON K.KULKOD=A.SATAKTKULKOD WHERE A.SATAKTREFNO=@Ref ORDER BY A.SATAKTTAR, A.SATAKTID", "@Ref", refNo)
            dt.Rows.Add("Kayıt No", refNo.ToString)
            ' When there are no activity rows, only the record number and a count of 0 are shown.
            If akt.Rows.Count > 0 Then
                Dim ilk = akt.Rows(0), son = akt.Rows(akt.Rows.Count - 1)
                dt.Rows.Add("Kaydeden", ilk("KULADI").ToString)
                ' Dates are shown through ToString, so they appear in the current culture's
                ' format.
                dt.Rows.Add("Kayıt Tarihi", ilk("SATAKTTAR").ToString)
                dt.Rows.Add("Son İşlem Yapan", son("KULADI").ToString)
                dt.Rows.Add("Son İşlem Tarihi", son("SATAKTTAR").ToString)
            End If
            ' The count is the number of SATAKT rows found for refNo.
            dt.Rows.Add("İşlem Sayısı", akt.Rows.Count.ToString)
            GridControl1.DataSource = dt
            GridView1.Columns("BILGI").Caption = "Bilgi"
            GridView1.Columns("DEGER").Caption = "Değer"
        End Sub

    End Class

End Namespace
