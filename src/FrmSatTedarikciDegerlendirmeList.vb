' Lists up to 500 supplier evaluation records, newest first, and opens them in
' FrmSatTedarikciDegerlendirme. Load restores the user's grid layout, sets list options, attaches
' user lookup editors and then calls Liste to fill the grid. Liste binds a fresh DataTable on each
' call, so Load and the refresh button share it. RowCellStyle colours cells from each row's
' values, and PuanRenk maps a score to a colour. Ac reads the focused row's id, shows the detail
' form and then loads that record into it.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports ObredexCommon
Imports ObredexCommon.Obredex.Data.Eta.Repository
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Views

Public Class FrmSatTedarikciDegerlendirmeList
    ''' <summary>
    ''' SqlDataAdapter.Fill opens this connection when it is closed and closes it again afterwards,
    ''' so the form never opens it directly.
    ''' </summary>
    Private ReadOnly Baglan As New SqlClient.SqlConnection(Islemler.Command.Connection.ConnectionString) 'baglanti bilgileri için 
    ''' <summary>
    ''' The Try blocks in Load, Liste and Ac hand exceptions to Msg.Hata, so an error is reported
    ''' instead of escaping the event handler.
    ''' </summary>
    Private ReadOnly Msg As New Messages(Islemler.ApplicationName, Me) 

    Private Sub FrmSatTedarikciDegerlendirmeList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'Değişiklikleri okuyoruz
            Dim s As New SaveRestore(Islemler.LayoutPath, Islemler.KulKod) 'form üzerindeki grid ayarlarını kullanıcıya göre okuyor
            s.EventObject(GridViewListe, Name) 'form üzerindeki grid ayarlarını kullanıcıya göre okuyor

            'Liste yapımızı ayarlıyoruz
            Dim vg As New ObredexCommon.Obredex.Views.Grid(GridViewListe)
            vg.ListeAyar(50, False) 'grid 50 satırdan fazla ise sola sıralama alanı kutucuğunu ekliyoruz
            ' This runs before Liste, so the user columns already have their lookup editors when
            ' the first rows are bound.
            KullaniciLookupAyarla()
            Liste() 'ilk görüntülenen listemiz
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' One Kullanicilar editor is built from Islemler.DtKullanicilar and shared by all four user
    ''' columns. The last assignment copies colIlkKul's editor, which is the same instance.
    ''' </summary>
    Private Sub KullaniciLookupAyarla()
        colSatSorumlu.ColumnEdit = New Kullanicilar(Islemler.DtKullanicilar)
        colKaliteSorumlu.ColumnEdit = colSatSorumlu.ColumnEdit
        colIlkKul.ColumnEdit = colSatSorumlu.ColumnEdit
        colSonKul.ColumnEdit = colIlkKul.ColumnEdit
    End Sub

    Private Sub Liste()
        Try
            ' The CASE edges 50, 70 and 90 must stay equal to those in PuanRenk, or the band text
            ' and the cell colour disagree. For example, 69.99 gives '50-69' and 70 gives '70-89'.
            ' A NULL score gets no band text.
            Dim sql As String = "SELECT TOP 500 " &
                                "SATDEGFISID," &
                                "SATDEGFISTAR," &
                                "SATDEGFISCARKOD," &
                                "SATDEGFISCARUNVAN," &
                                "SATDEGFISSABADI," &
                                "SATDEGFISTIP," &
                                "SATDEGFISTOPLAMPUAN," &
                                "CASE " &
                                "WHEN SATDEGFISTOPLAMPUAN IS NULL THEN NULL " &
                                "WHEN SATDEGFISTOPLAMPUAN < 50 THEN '0-49' " &
                                "WHEN SATDEGFISTOPLAMPUAN < 70 THEN '50-69' " &
                                "WHEN SATDEGFISTOPLAMPUAN < 90 THEN '70-89' " &
                                "ELSE '90-100' " &
                                "END PUANARALIK," &
                                "SATDEGFISPUANSONUC AS PUANSONUC," &
                                "SATDEGFISYETERLILIK AS YETERLILIK," &
                                "SATDEGFISRISK," &
                                "SATDEGFISDURUM," &
                                "CASE WHEN SATDEGFISKALITEYONLENDIR=1 THEN 'Evet' ELSE 'Hayır' END KALITEYON," &
                                "SATDEGFISSORUMLU," &
                                "SATDEGFISKALITESOR," &
                                "SATDEGFISILKKULKOD," &
                                "SATDEGFISILKTAR," &
                                "SATDEGFISSONKULKOD," &
                                "SATDEGFISSONTAR " &
                                "FROM SATDEGFIS WITH(NOLOCK) " &
                                "ORDER BY SATDEGFISTAR DESC,SATDEGFISID DESC"
            ' Each call binds a new DataTable, so a refresh replaces every earlier row. If the
            ' query throws, the previous table stays bound.
            Using Adtr As New SqlClient.SqlDataAdapter(sql, Baglan)
                Dim DtListe As New DataTable
                Adtr.Fill(DtListe)
                GridControlListe.DataSource = DtListe
            End Using
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub Ac()
        Try
            ' A negative handle means no data row is focused, for example on an empty grid, so
            ' nothing opens.
            If GridViewListe.FocusedRowHandle < 0 Then Exit Sub
            ' CInt fails on a DBNull id, and the Catch below then reports it through Msg.Hata.
            Dim Id As Integer = CInt(GridViewListe.GetFocusedRowCellValue("SATDEGFISID"))
            Dim frm As New FrmSatTedarikciDegerlendirme
            If MdiParent IsNot Nothing Then frm.MdiParent = MdiParent
            frm.Show()
            ' The record id is passed only after Show, so the form is already visible when Yukle
            ' runs.
            frm.Yukle(Id)
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnYeni_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYeni.ItemClick
        ' This follows the same steps as Ac but never calls Yukle, so the detail form opens with
        ' no record loaded.
        Dim frm As New FrmSatTedarikciDegerlendirme
        If MdiParent IsNot Nothing Then frm.MdiParent = MdiParent
        frm.Show()
    End Sub

    Private Sub btnAc_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAc.ItemClick
        Ac()
    End Sub

    Private Sub btnYenile_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYenile.ItemClick
        Liste()
    End Sub

    Private Sub btnKapat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKapat.ItemClick
        Close()
    End Sub

    Private Sub GridViewListe_DoubleClick(sender As Object, e As EventArgs) Handles GridViewListe.DoubleClick
        Ac()
    End Sub

    Private Sub GridViewListe_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles GridViewListe.RowCellStyle
        ' Negative handles are not data rows, so they keep the default style.
        If e.RowHandle < 0 Then Exit Sub

        ' A NULL score leaves the score, band and result cells uncoloured, and its band text
        ' is empty.
        Dim puan As Decimal = 0
        ' puan stays 0 when the value is NULL, but it is only used under the same non-NULL test
        ' below. For example, 69.99 becomes 69.99D and falls into PuanRenk's below-70 branch.
        Dim valPuan As Object = GridViewListe.GetRowCellValue(e.RowHandle, "SATDEGFISTOPLAMPUAN")
        If valPuan IsNot Nothing AndAlso Not IsDBNull(valPuan) Then
            puan = CDec(valPuan)
        End If

        ' Only the score, band and result columns take the score colour. All three use the row's
        ' total score, so they always share one colour.
        If valPuan IsNot Nothing AndAlso Not IsDBNull(valPuan) AndAlso
           (e.Column.FieldName = "SATDEGFISTOPLAMPUAN" OrElse
           e.Column.FieldName = "PUANARALIK" OrElse
           e.Column.FieldName = "PUANSONUC") Then
            e.Appearance.BackColor = PuanRenk(puan)
            e.Appearance.ForeColor = Color.FromArgb(45, 45, 45)
            e.Appearance.Options.UseBackColor = True
            e.Appearance.Options.UseForeColor = True
        End If

        ' Empty or unexpected text falls to Case Else and gets the light green used for an
        ' adequate result. For example, a blank cell shows (225, 245, 225).
        If e.Column.FieldName = "YETERLILIK" Then
            Select Case GridViewListe.GetRowCellDisplayText(e.RowHandle, e.Column).Trim()
                Case "Yetersiz"
                    e.Appearance.BackColor = Color.FromArgb(255, 230, 230)
                Case "Şartlı"
                    e.Appearance.BackColor = Color.FromArgb(255, 245, 210)
                Case Else
                    e.Appearance.BackColor = Color.FromArgb(225, 245, 225)
            End Select
            e.Appearance.ForeColor = Color.FromArgb(45, 45, 45)
            e.Appearance.Options.UseBackColor = True
            e.Appearance.Options.UseForeColor = True
        End If

        ' Text outside the four risk levels leaves BackColor unchanged, even though UseBackColor
        ' is still set to True.
        If e.Column.FieldName = "SATDEGFISRISK" Then
            Select Case GridViewListe.GetRowCellDisplayText(e.RowHandle, e.Column).Trim()
                Case "Kritik"
                    e.Appearance.BackColor = Color.FromArgb(255, 220, 220)
                Case "Yüksek"
                    e.Appearance.BackColor = Color.FromArgb(255, 235, 210)
                Case "Orta"
                    e.Appearance.BackColor = Color.FromArgb(255, 245, 210)
                Case "Düşük"
                    e.Appearance.BackColor = Color.FromArgb(225, 245, 225)
            End Select
            e.Appearance.Options.UseBackColor = True
        End If

        If e.Column.FieldName = "SATDEGFISDURUM" Then
            ' String.Contains is an ordinal, case-sensitive match, so any status text holding
            ' "Kalite" anywhere gets the blue background.
            If GridViewListe.GetRowCellDisplayText(e.RowHandle, e.Column).Contains("Kalite") Then
                e.Appearance.BackColor = Color.FromArgb(226, 242, 255)
                e.Appearance.Options.UseBackColor = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each edge is a strict "less than", so the edge value moves up a band. For example, 50 gives
    ''' (255, 245, 210), 90 gives (225, 245, 225), and a negative score gives (255, 230, 230).
    ''' </summary>
    Private Function PuanRenk(puan As Decimal) As Color
        If puan < 50 Then
            Return Color.FromArgb(255, 230, 230)
        ElseIf puan < 70 Then
            Return Color.FromArgb(255, 245, 210)
        ElseIf puan < 90 Then
            Return Color.FromArgb(226, 242, 255)
        Else
            Return Color.FromArgb(225, 245, 225)
        End If
    End Function
End Class
