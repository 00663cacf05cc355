' Stands in for the ERP library's grid presets and row tools (ObredexCommon.Obredex.Views.Grid) on a DevExpress GridView.
Imports DevExpress.XtraGrid.Views.Grid

Namespace ObredexCommon.Obredex.Views

    Public Class Grid

        Private ReadOnly _View As GridView

        Public Sub New(view As GridView)
            _View = view
        End Sub

        ''' <summary>A read-only list: row numbers in an indicator of the given width, the auto-filter row, single or multiple selection.</summary>
        Public Sub ListeAyar(Optional indicatorGenislik As Integer = 50, Optional cokluSecim As Boolean = False)
            _View.OptionsBehavior.Editable = False
            _View.OptionsView.ShowAutoFilterRow = True
            _View.OptionsSelection.MultiSelect = cokluSecim
            Indicator(indicatorGenislik)
        End Sub

        ''' <summary>A data-entry grid: editable, with row numbers.</summary>
        Public Sub VeriListeAyar(Optional indicatorGenislik As Integer = 50)
            _View.OptionsBehavior.Editable = True
            _View.OptionsBehavior.ReadOnly = False
            Indicator(indicatorGenislik)
        End Sub

        ''' <summary>Editing behaviour: editable cells, Enter moves to the next column.</summary>
        Public Sub EditSettings()
            _View.OptionsBehavior.Editable = True
            _View.OptionsBehavior.ReadOnly = False
            _View.OptionsNavigation.EnterMoveNextColumn = True
        End Sub

        ''' <summary>Shows the row indicator with the row numbers (1, 2, ...).</summary>
        Public Sub Indicator(Optional genislik As Integer = 50)
            _View.OptionsView.ShowIndicator = True
            _View.IndicatorWidth = genislik
            RemoveHandler _View.CustomDrawRowIndicator, AddressOf SatirNumarasi
            AddHandler _View.CustomDrawRowIndicator, AddressOf SatirNumarasi
        End Sub

        Private Shared Sub SatirNumarasi(sender As Object, e As RowIndicatorCustomDrawEventArgs)
            If e.RowHandle >= 0 Then e.Info.DisplayText = (e.RowHandle + 1).ToString
        End Sub

        ''' <summary>Moves the focused row one place up (swapping it with the row above) and keeps it focused.</summary>
        Public Sub UpRow()
            Degistir(_View, _View.FocusedRowHandle, _View.FocusedRowHandle - 1)
        End Sub

        ''' <summary>Moves the focused row one place down and keeps it focused.</summary>
        Public Sub DownRow()
            Degistir(_View, _View.FocusedRowHandle, _View.FocusedRowHandle + 1)
        End Sub

        Private Shared Sub Degistir(view As GridView, kaynak As Integer, hedef As Integer)
            If kaynak < 0 OrElse hedef < 0 OrElse hedef >= view.DataRowCount Then Return
            view.CloseEditor()
            view.UpdateCurrentRow()
            Dim a = view.GetDataRow(kaynak)
            Dim b = view.GetDataRow(hedef)
            If a Is Nothing OrElse b Is Nothing Then Return
            Dim degerler = a.ItemArray
            a.ItemArray = b.ItemArray
            b.ItemArray = degerler
            view.FocusedRowHandle = hedef
        End Sub

        ''' <summary>Inserts an empty row above the focused row (at the end when no row is focused).</summary>
        Public Shared Sub ArayaSatir(view As GridView)
            Dim dt = Tablo(view)
            view.CloseEditor()
            view.UpdateCurrentRow()
            Dim yer = view.FocusedRowHandle
            Dim odak = view.GetDataRow(yer)
            Dim index = If(odak Is Nothing, dt.Rows.Count, dt.Rows.IndexOf(odak))
            dt.Rows.InsertAt(dt.NewRow(), index)
            view.FocusedRowHandle = If(yer < 0, view.DataRowCount - 1, yer)
        End Sub

        ''' <summary>Inserts a copy of the focused row below it and focuses the copy.</summary>
        Public Shared Sub CopyRow(view As GridView)
            Dim dt = Tablo(view)
            view.CloseEditor()
            view.UpdateCurrentRow()
            Dim yer = view.FocusedRowHandle
            Dim odak = view.GetDataRow(yer)
            If odak Is Nothing Then Return
            Dim kopya = dt.NewRow()
            kopya.ItemArray = odak.ItemArray
            dt.Rows.InsertAt(kopya, dt.Rows.IndexOf(odak) + 1)
            view.FocusedRowHandle = yer + 1
        End Sub

        Private Shared Function Tablo(view As GridView) As DataTable
            Dim ds = view.GridControl.DataSource
            If TypeOf ds Is DataView Then Return CType(ds, DataView).Table
            Dim dt = TryCast(ds, DataTable)
            If dt Is Nothing Then Throw New InvalidOperationException("Satır işlemleri yalnız bir tabloya bağlı listede yapılabilir.")
            Return dt
        End Function

    End Class

End Namespace
