' Fills the control's bulk-request grid from a list of TALEP records, optionally merging matching
' lines into one row, and passes the grid view's events on to the control's own events. Yeni
' writes each record, or each merged group, into the DataTable already bound to GridControl1, so
' that table's columns must exist before it runs. A cell edit sets Bekle and feeds YanTopla unless
' YanBekle is set. Changing the requester fills the department lookup from that user's record.
Imports DevExpress.Data.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports ObredexCommon.Obredex.Classes
Imports ObredexCommon.Obredex.Constants
Imports ObredexCommon.Obredex.Data.Eta.Models
Imports ObredexCommon.Obredex.Data.TTech
Imports ObredexCommon.Obredex.Data.TTech.Models
Imports ObredexCommon.Obredex.Enums
Imports ObredexCommon.Obredex.Satinalma
Imports ObredexCommon.Obredex.Svnf


Partial Public Class userTopluTalep
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Reloads the grid. It runs the parameterless Yeni, empties the bound table, then adds one row
    ''' per record, or one per group when Group is True. An empty list leaves the table empty. Any
    ''' exception, including one caused by a null list, is reported through Msg.Hata and not passed
    ''' to the caller.
    ''' </summary>
    Sub Yeni(_list As List(Of ModelSatinalmaGrup.TALEP), Group As Boolean)
        Try

            Yeni()

            ' TryCast yields Nothing when the data source is not a DataTable; the Clear call then
            ' throws and the Catch reports it.
            Dim dt As DataTable = TryCast(GridControl1.DataSource, DataTable)
            dt.Rows.Clear()
            ' Declared as plain IEnumerable so it can hold either the raw TALEP list or the
            ' anonymous group objects. The loop reads members by late binding, which works because
            ' both shapes expose the same TAL names.
            Dim list As IEnumerable
            If Group = True Then
                ' Rows merge only when all 21 key fields match, so lines that differ even in date
                ' or price stay apart. Each group keeps its source rows in GrouAA, totals both
                ' quantities (two matching lines of 5 and 3 give TALMIKTAR = 8) and takes the other
                ' fields the loop below reads from its first line.
                list = _list.GroupBy(Function(item) New With {
                                     Key .TALACIKLAMA = item.TALACIKLAMA,
                                     Key .TALACIKLAMA1 = item.TALACIKLAMA1,
                                     Key .TALACIKLAMA2 = item.TALACIKLAMA2,
                                     Key .TALACIKLAMA3 = item.TALACIKLAMA3,
                                     Key .TALONCARUNVAN = item.TALONCARUNVAN,
                                     Key .TALONCARKOD = item.TALONCARKOD,
                                     Key .TALONCARTIP = item.TALONCARTIP,
                                     Key .TALDEPO = item.TALDEPO,
                                     Key .TALFIYAT = item.TALFIYAT,
                                     Key .TALDOVTUR = item.TALDOVTUR,
                                     Key .TALSTKBRM = item.TALSTKBRM,
                                     Key .TALKODTIP = item.TALKODTIP,
                                     Key .TALSTKKOD = item.TALSTKKOD,
                                     Key .TALSTKCINS = item.TALSTKCINS,
                                     Key .TALBIRIMAMIRI = item.TALBIRIMAMIRI,
                                     Key .TALTAR = item.TALTAR,
                                     Key .TALNO = item.TALNO,
                                     Key .TALKAYNAK = item.TALKAYNAK,
                                     Key .TALTALEPTAR = item.TALTALEPTAR,
                                     Key .TALSATONTAR = item.TALSATONTAR,
                                     Key .TALTALEPEDEN = item.TALTALEPEDEN
                                         }, Function(key, grp) New With {
                                     .TALACIKLAMA = key.TALACIKLAMA,
                                     .TALACIKLAMA1 = key.TALACIKLAMA1,
                                     .TALACIKLAMA2 = key.TALACIKLAMA2,
                                     .TALACIKLAMA3 = key.TALACIKLAMA3,
                                     .TALONCARUNVAN = key.TALONCARUNVAN,
                                     .TALONCARKOD = key.TALONCARKOD,
                                     .TALONCARTIP = key.TALONCARTIP,
                                     .TALDEPO = key.TALDEPO,
                                     .TALFIYAT = key.TALFIYAT,
                                     .TALDOVTUR = key.TALDOVTUR,
                                     .TALSTKBRM = key.TALSTKBRM,
                                     .TALKODTIP = key.TALKODTIP,
                                     .TALSTKKOD = key.TALSTKKOD,
                                     .TALSTKCINS = key.TALSTKCINS,
                                     .TALBIRIMAMIRI = key.TALBIRIMAMIRI,
                                     .TALTAR = key.TALTAR,
                                     .TALNO = key.TALNO,
                                     .TALKAYNAK = key.TALKAYNAK,
                                     .TALTALEPTAR = key.TALTALEPTAR,
                                     .TALSATONTAR = key.TALSATONTAR,
                                     .TALTALEPEDEN = key.TALTALEPEDEN,
                                     .GrouAA = grp,
                                     .TALMIKTAR = grp.Sum(Function(item) item.TALMIKTAR),
                                     .TALMIKTAR2 = grp.Sum(Function(item) item.TALMIKTAR2),
                                     .TALDURUM = grp.First.TALDURUM, .TALID = grp.First.TALID, .TALSTKBRM2 = grp.First.TALSTKBRM2,
                                     .TALMLZMARKA = grp.First.TALMLZMARKA, .TALMLZKALITE = grp.First.TALMLZKALITE,
                                     .TALMLZMEKANIK = grp.First.TALMLZMEKANIK, .TALMLZMATERYAL = grp.First.TALMLZMATERYAL,
                                     .TALMLZOZKUTLE = grp.First.TALMLZOZKUTLE, .TALMLZSEKLI = grp.First.TALMLZSEKLI,
                                     .TALEBT0 = grp.First.TALEBT0, .TALEBT1 = grp.First.TALEBT1, .TALEBT2 = grp.First.TALEBT2,
                                     .TALEBT3 = grp.First.TALEBT3, .TALTOPBRMAGR = grp.First.TALTOPBRMAGR, .TALTOPAGR = grp.First.TALTOPAGR,
                                     .TALSIRKET = grp.First.TALSIRKET, .TALKAYNAKID = grp.First.TALKAYNAKID,
                                     .TALOZKOD1 = grp.First.TALOZKOD1, .TALTAKIPNO = grp.First.TALTAKIPNO})
            Else
                ' Without grouping, each TALEP becomes its own grid row and keeps its own
                ' quantities.
                list = _list
            End If


            ' Each row is an Object here, so every member lookup below is resolved at run time. If
            ' an item lacks a name, the loop throws at that row, and the rows added before it stay
            ' in the table without AcceptChanges.
            For Each row In list
                Dim r = dt.NewRow
                ' Every loaded row starts unchecked, whatever was checked before the reload.
                r("CHECKED") = 0
                r("TALACIKLAMA") = row.TALACIKLAMA
                r("TALACIKLAMA1") = row.TALACIKLAMA1
                r("TALACIKLAMA2") = row.TALACIKLAMA2
                r("TALACIKLAMA3") = row.TALACIKLAMA3
                r("TALONCARUNVAN") = row.TALONCARUNVAN
                r("TALONCARKOD") = row.TALONCARKOD
                r("TALONCARTIP") = row.TALONCARTIP
                r("TALDEPO") = row.TALDEPO
                r("TALMIKTAR") = row.TALMIKTAR
                r("TALFIYAT") = row.TALFIYAT
                r("TALDOVTUR") = row.TALDOVTUR
                r("TALSTKBRM") = row.TALSTKBRM
                r("TALKODTIP") = row.TALKODTIP
                r("TALSTKKOD") = row.TALSTKKOD
                r("TALSTKCINS") = row.TALSTKCINS
                r("TALBIRIMAMIRI") = row.TALBIRIMAMIRI
                r("TALTAR") = row.TALTAR
                r("TALNO") = row.TALNO
                r("TALKAYNAK") = row.TALKAYNAK
                r("TALTALEPTAR") = row.TALTALEPTAR
                r("TALSATONTAR") = row.TALSATONTAR
                r("TALTALEPEDEN") = row.TALTALEPEDEN
                r("TALDURUM") = row.TALDURUM
                r("TALID") = row.TALID
                r("TALSTKBRM2") = row.TALSTKBRM2
                r("TALMIKTAR2") = row.TALMIKTAR2
                r("TALMLZMARKA") = row.TALMLZMARKA
                r("TALMLZKALITE") = row.TALMLZKALITE
                r("TALMLZMEKANIK") = row.TALMLZMEKANIK
                r("TALMLZMATERYAL") = row.TALMLZMATERYAL
                r("TALMLZOZKUTLE") = row.TALMLZOZKUTLE
                r("TALMLZSEKLI") = row.TALMLZSEKLI
                r("TALEBT0") = row.TALEBT0
                r("TALEBT1") = row.TALEBT1
                r("TALEBT2") = row.TALEBT2
                r("TALEBT3") = row.TALEBT3
                r("TALTOPBRMAGR") = row.TALTOPBRMAGR
                r("TALTOPAGR") = row.TALTOPAGR
                r("TALSIRKET") = row.TALSIRKET
                r("TALKAYNAKID") = row.TALKAYNAKID
                r("TALOZKOD1") = row.TALOZKOD1
                r("TALTAKIPNO") = row.TALTAKIPNO
                ' The group's GrouAA member is never written to the table, so a merged row keeps
                ' no link to the TALEP lines behind it, and its TALID is only the first line's.
                dt.Rows.Add(r)
            Next
            ' Marks all added rows as Unchanged, so the DataTable's change tracking (RowState,
            ' GetChanges) reports only edits made after the load, not the load itself.
            dt.AcceptChanges()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Raises the control's own DataSourceChanged; sender is still the grid view, not this control.
    ''' </summary>
    Private Sub GridViewSatTalepTop_DataSourceChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GridViewSatTalepTop.DataSourceChanged
        RaiseEvent DataSourceChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Forwards selection changes with the grid's own SelectionChangedEventArgs, unchanged, so
    ''' subscribers see the same action and row data the view reported.
    ''' </summary>
    Private Sub GridViewSatTalepTop_SelectionChanged(ByVal sender As Object, ByVal e As DevExpress.Data.SelectionChangedEventArgs) Handles GridViewSatTalepTop.SelectionChanged
        RaiseEvent SelectionChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Lets a subscriber of the control's RowCellStyle set e.Appearance per cell; the grid raises
    ''' this for each cell as it is drawn.
    ''' </summary>
    Private Sub GridViewSatTalepTop_RowCellStyle(ByVal sender As Object, ByVal e As RowCellStyleEventArgs) Handles GridViewSatTalepTop.RowCellStyle
        RaiseEvent RowCellStyle(sender, e)
    End Sub

    ''' <summary>
    ''' Bekle is set on every cell edit, including edits where YanTopla is skipped. YanTopla
    ''' receives the edited cell's event args only while YanBekle is False.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridViewSatTalepTop.CellValueChanged
        Try
            Bekle = True

            If YanBekle = False Then
                YanTopla(e)
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try


    End Sub

    Private Sub txtTalepEden_EditValueChanged(sender As Object, e As EventArgs) Handles txtTalepEden.EditValueChanged
        ' Any exception from the lookup is caught with no message, and lookDepartman keeps its
        ' previous value.
        Try

            ' Looks the requester up by the edited value, converted with CStr, using the shared
            ' ObredexCommon.Islemler.Command.
            Dim kul = ObredexCommon.Obredex.Data.TTech.Repository.KullaniciBilgileriniDoldur(CStr(txtTalepEden.EditValue), ObredexCommon.Islemler.Command)

            ' Only the first returned user is used. When the result is Nothing or empty, the
            ' department lookup keeps its current value.
            If kul IsNot Nothing AndAlso kul.Count > 0 Then
                Dim [model] = kul(0)

                lookDepartman.EditValue = [model].KULDEPARTMAN

            Else

            End If

        Catch ex As Exception

        End Try
    End Sub


    Partial Public Class TalepModel
        Public Property TalNo As String
        Public Property KodTipi As SatinalmaKodTipi
        Public Property StkKod As String
        Public Property StkCinsi As String
    End Class
End Class
