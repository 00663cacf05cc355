' Stand-in for DevExpress.XtraGrid.GridControl: a UserControl hosting a virtual-mode DataGridView that shows the main view.
Imports System.Collections.ObjectModel
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid

    ''' <summary>The grid: DataSource, MainView and the views; the main view's rows are shown in a DataGridView.</summary>
    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Public Const NewItemRowHandle As Integer = Integer.MinValue + 1
        Public Const AutoFilterRowHandle As Integer = Integer.MinValue + 2

        Private ReadOnly _presenter As GridPresenter
        Private _ds As Object
        Private _member As String = ""
        Private _main As BaseView
        Private _init As Integer

        Public Sub New()
            ViewCollection = New ViewRepositoryCollection(Me)
            Dim dgv As New GridDataGridView With {.Dock = DockStyle.Fill}
            ' The footer is one label under the whole grid that shows the view's FooterText as a
            ' single line, whereas DevExpress draws summaries in footer cells under their columns.
            ' UpdateFooter shows the label only when ShowFooter is on and some column has a
            ' summary whose type is not None.
            Dim footer As New Label With {.Dock = DockStyle.Bottom, .Visible = False, .AutoSize = False, .Height = 22,
                .TextAlign = ContentAlignment.MiddleLeft, .BorderStyle = BorderStyle.FixedSingle, .AutoEllipsis = True}
            Controls.Add(dgv)
            Controls.Add(footer)
            _presenter = New GridPresenter(Me, dgv, footer)
            Size = New Size(400, 200)
        End Sub

        Public ReadOnly Property ViewCollection As ViewRepositoryCollection
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public ReadOnly Property LevelTree As New GridLevelTree
        Public Property MenuManager As Object

        Public Event DataSourceChanged As EventHandler

        Public Property DataSource As Object
            Get
                Return _ds
            End Get
            Set(value As Object)
                If value Is _ds Then Return
                _ds = value
                BindMain()
                RaiseEvent DataSourceChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _member
            End Get
            Set(value As String)
                value = If(value, "")
                If value = _member Then Return
                _member = value
                BindMain()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return _main
            End Get
            Set(value As BaseView)
                If value Is _main Then Return
                _main = value
                If value IsNot Nothing Then
                    value.GridControl = Me
                    RegisterView(value)
                End If
                _presenter.View = TryCast(value, ColumnView)
                BindMain()
            End Set
        End Property

        ''' <summary>
        ''' FocusedView and DefaultView both always return the main view in this stub, because no
        ''' detail view is ever shown. In DevExpress they can return an opened detail view.
        ''' </summary>
        Public ReadOnly Property FocusedView As BaseView
            Get
                Return _main
            End Get
        End Property

        Public ReadOnly Property DefaultView As BaseView
            Get
                Return _main
            End Get
        End Property

        Public ReadOnly Property Views As ViewRepositoryCollection
            Get
                Return ViewCollection
            End Get
        End Property

        Friend Sub RegisterView(v As BaseView)
            If Not ViewCollection.Contains(v) Then ViewCollection.Add(v)
        End Sub

        Private Sub BindMain()
            If _init > 0 Then Return
            Dim cv = TryCast(_main, ColumnView)
            If cv IsNot Nothing Then cv.BindTo(_ds, _member)
        End Sub

        Public Sub RefreshDataSource()
            If _main IsNot Nothing Then _main.RefreshData()
        End Sub

        ''' <summary>
        ''' ForceInitialize has an empty body in this stub, while DevExpress finishes the grid's
        ''' initialization at once. Here binding happens only in the DataSource, DataMember and
        ''' MainView setters, and in EndInit once every BeginInit has been matched.
        ''' </summary>
        Public Sub ForceInitialize()
        End Sub

        Public Sub BeginUpdate()
            _main?.BeginUpdate()
        End Sub

        Public Sub EndUpdate()
            _main?.EndUpdate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _init > 0 Then _init -= 1
            If _init = 0 Then
                If _ds IsNot Nothing Then BindMain()
                _presenter.RebuildColumns()
            End If
        End Sub

        Friend Sub FocusGrid()
            _presenter.FocusGrid()
        End Sub

        Friend Sub RaiseControlClick(e As EventArgs)
            OnClick(e)
        End Sub

        Friend Sub RaiseControlDoubleClick(e As EventArgs)
            OnDoubleClick(e)
        End Sub

        Friend Sub RaiseControlKeyDown(e As KeyEventArgs)
            OnKeyDown(e)
        End Sub

        Friend Sub RaiseControlMouseUp(e As MouseEventArgs)
            OnMouseUp(e)
        End Sub

        Public Sub ExportToXlsx(filePath As String)
            _main?.ExportToXlsx(filePath)
        End Sub
        Public Sub ExportToXls(filePath As String)
            _main?.ExportToXls(filePath)
        End Sub
        Public Sub ExportToCsv(filePath As String)
            _main?.ExportToCsv(filePath)
        End Sub
        Public Sub ExportToText(filePath As String)
            _main?.ExportToText(filePath)
        End Sub
        Public Sub ExportToHtml(filePath As String)
            _main?.ExportToHtml(filePath)
        End Sub
        Public Sub ExportToPdf(filePath As String)
            _main?.ExportToPdf(filePath)
        End Sub
        ''' <summary>
        ''' The print members have empty bodies: no preview opens and nothing is printed, whereas
        ''' DevExpress shows a print preview or prints the grid.
        ''' </summary>
        Public Sub ShowPrintPreview()
        End Sub
        Public Sub ShowRibbonPrintPreview()
        End Sub
        Public Sub Print()
        End Sub
    End Class

    Public Class ViewRepositoryCollection
        Inherits Collection(Of BaseView)
        Private ReadOnly _owner As GridControl
        Friend Sub New(owner As GridControl)
            _owner = owner
        End Sub
        Public Sub AddRange(views As BaseView())
            For Each v In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseView)
            MyBase.InsertItem(index, item)
            item.GridControl = _owner
        End Sub
    End Class

    ''' <summary>A detail level (kept; details are not shown by the stand-in).</summary>
    Public Class GridLevelNode
        Public Property LevelTemplate As BaseView
        Public Property RelationName As String = ""
        Public ReadOnly Property Nodes As New GridLevelNodeCollection
    End Class

    Public Class GridLevelNodeCollection
        Inherits Collection(Of GridLevelNode)
        Public Sub AddRange(nodes As GridLevelNode())
            For Each n In nodes
                Add(n)
            Next
        End Sub
    End Class

    Public Class GridLevelTree
        Public ReadOnly Property Nodes As New GridLevelNodeCollection
    End Class

    Friend Class GridDataGridView
        Inherits DataGridView
        Friend EnterMovesNextColumn As Func(Of Boolean)

        ''' <summary>Enter moves to the next column (then the next row) when the view's OptionsNavigation asks for it.</summary>
        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If keyData = Keys.Enter AndAlso EnterMovesNextColumn IsNot Nothing AndAlso EnterMovesNextColumn() AndAlso CurrentCell IsNot Nothing Then
                EndEdit()
                Dim c = CurrentCell.ColumnIndex + 1, r = CurrentCell.RowIndex
                If c >= ColumnCount Then c = 0 : r += 1
                If r < RowCount Then CurrentCell = Me(c, r)
                Return True
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        Protected Overrides Function ProcessDataGridViewKey(e As KeyEventArgs) As Boolean
            If e.KeyData = Keys.Enter AndAlso EnterMovesNextColumn IsNot Nothing AndAlso EnterMovesNextColumn() Then Return ProcessDialogKey(Keys.Enter)
            Return MyBase.ProcessDataGridViewKey(e)
        End Function

        Private Shared ReadOnly KeyPreviewOf As Reflection.MethodInfo =
            GetType(Control).GetMethod("ProcessKeyPreview", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)

        ''' <summary>
        ''' Mono's grid keeps the keys typed in a cell being edited from the form's KeyPreview (the .NET grid hands them
        ''' on), so the form's shortcuts (a bar manager's F2, ...) would not work while a cell is edited: hand them on.
        ''' </summary>
        Protected Overrides Function ProcessKeyPreview(ByRef m As Message) As Boolean
            If MyBase.ProcessKeyPreview(m) Then Return True
            Dim ec = TryCast(EditingControl, IDataGridViewEditingControl)
            If Parent Is Nothing OrElse ec Is Nothing OrElse (m.Msg <> &H100 AndAlso m.Msg <> &H104) Then Return False
            If Not ec.EditingControlWantsInputKey(CType(m.WParam.ToInt32(), Keys) Or ModifierKeys, False) Then Return False
            Return CBool(KeyPreviewOf.Invoke(Parent, New Object() {m}))
        End Function

        ''' <summary>
        ''' Mono's grid paints from a first row and a scroll offset that go stale when rows change before it is shown;
        ''' once shown, they are set from the top again, the current row is brought into view and the scroll bar placed.
        ''' </summary>
        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Not IsHandleCreated OrElse Not Visible Then Return
            VerticalScrollBar.Value = 0
            OnResize(EventArgs.Empty)
            If CurrentCell IsNot Nothing Then CurrentCell = CurrentCell
            PerformLayout()
            Invalidate()
        End Sub

        Public Sub New()
            DoubleBuffered = True
            VirtualMode = True
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            AllowUserToOrderColumns = False
            MultiSelect = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            BackgroundColor = SystemColors.Window
            BorderStyle = BorderStyle.None
            RowHeadersWidth = 30
            ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
            RowTemplate.Height = 20
        End Sub
    End Class

    ''' <summary>Links a ColumnView with the DataGridView that shows it (virtual mode: every cell is read from the view).</summary>
    Friend Class GridPresenter
        Friend ReadOnly Owner As GridControl
        Friend WithEvents Dgv As DataGridView
        Private ReadOnly _footer As Label
        Private _view As ColumnView
        Private ReadOnly _cols As New List(Of GridColumn)
        Private _busy As Integer
        Private _footerDirty As Boolean
        Private _clickWasCurrent As Boolean
        Private _editFromView As Boolean
        Private _discarding As Boolean

        Friend Sub New(owner As GridControl, dgv As DataGridView, footer As Label)
            Me.Owner = owner
            Me.Dgv = dgv
            _footer = footer
            Dim g = TryCast(dgv, GridDataGridView)
            If g IsNot Nothing Then g.EnterMovesNextColumn = Function() _view IsNot Nothing AndAlso _view.OptionsNavigation.EnterMoveNextColumn
        End Sub

        Friend Property View As ColumnView
            Get
                Return _view
            End Get
            Set(value As ColumnView)
                If _view IsNot Nothing AndAlso _view.Presenter Is Me Then
                    _view.HideEditor()
                    _view.Presenter = Nothing
                End If
                _view = value
                If value IsNot Nothing Then value.Presenter = Me
                RebuildColumns()
            End Set
        End Property

        Private Function ColAt(i As Integer) As GridColumn
            If i < 0 OrElse i >= _cols.Count Then Return Nothing
            Return _cols(i)
        End Function

        Private Function IsSelectorColumn(i As Integer) As Boolean
            Return i >= 0 AndAlso i < _cols.Count AndAlso _cols(i) Is Nothing
        End Function

        Friend Sub RebuildColumns()
            If _view IsNot Nothing AndAlso _view.InitLevel > 0 Then Return
            _busy += 1
            Try
                If _view IsNot Nothing Then _view.HideEditor()
                Dgv.Rows.Clear()
                Dgv.Columns.Clear()
                _cols.Clear()
                If _view Is Nothing Then Return
                Dim gv = TryCast(_view, GridView)
                Dim fill = _view.OptionsView.ColumnAutoWidth
                If _view.ShowsCheckSelector Then
                    Dim w = _view.OptionsSelection.CheckBoxSelectorColumnWidth
                    Dim sc As New DataGridViewCheckBoxColumn With {.HeaderText = "", .Width = If(w > 0, w, 30), .ReadOnly = True,
                        .SortMode = DataGridViewColumnSortMode.NotSortable, .Resizable = DataGridViewTriState.False}
                    If fill Then sc.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                    Dgv.Columns.Add(sc)
                    _cols.Add(Nothing)
                End If
                For Each c In _view.VisibleColumns
                    Dim dc As DataGridViewColumn
                    If _view.IsCheckColumn(c) Then
                        dc = New DataGridViewCheckBoxColumn With {.ReadOnly = True}
                    Else
                        dc = New DataGridViewTextBoxColumn With {.ValueType = GetType(String), .ReadOnly = Not _view.CanEdit(c)}
                    End If
                    dc.HeaderText = c.GetCaption()
                    dc.Name = If(c.Name, "")
                    dc.Width = Math.Max(c.Width, 10)
                    If fill Then dc.FillWeight = Math.Max(c.Width, 10)
                    dc.SortMode = DataGridViewColumnSortMode.Programmatic
                    If _view.IsNumericColumn(c) Then dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Dgv.Columns.Add(dc)
                    _cols.Add(c)
                Next
                For i = _cols.Count - 1 To 0 Step -1
                    If _cols(i) IsNot Nothing AndAlso _cols(i).Fixed = FixedStyle.Left Then
                        Dgv.Columns(i).Frozen = True
                        ' a frozen column can't fill (the DataGridView refuses Fill then): it keeps its width
                        If fill Then
                            For j = 0 To i
                                Dgv.Columns(j).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                            Next
                        End If
                        Exit For
                    End If
                Next
                Dgv.AutoSizeColumnsMode = If(fill, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
                Dgv.RowHeadersVisible = _view.OptionsView.ShowIndicator
                If gv IsNot Nothing Then
                    If gv.IndicatorWidth > 4 Then Dgv.RowHeadersWidth = gv.IndicatorWidth
                    Dim ha = gv.Appearance.HeaderPanel.TextOptions.HAlignment
                    If gv.Appearance.HeaderPanel.Options.UseTextOptions AndAlso ha = HorzAlignment.Center Then
                        Dgv.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End If
                End If
                RefreshSortGlyphs()
            Finally
                _busy -= 1
            End Try
            RefreshRows()
        End Sub

        Friend Sub RefreshRows()
            If _view Is Nothing Then Return
            _busy += 1
            Try
                Dim n = If(_cols.Count = 0, 0, _view.RowCount)
                If Dgv.RowCount <> n Then
                    DiscardTextEdit()
                    Dgv.RowCount = n
                End If
                SyncCurrentCellCore()
            Catch ex As InvalidOperationException
            Finally
                _busy -= 1
            End Try
            Invalidate()
        End Sub

        Friend Sub Invalidate()
            _footerDirty = True
            Dgv.Invalidate()
        End Sub

        Private Sub UpdateFooter()
            _footerDirty = False
            If _view Is Nothing Then Return
            Dim show = _view.OptionsView.ShowFooter AndAlso _view.Columns.Any(Function(c) c.Summary.Any(Function(s) s.SummaryType <> DevExpress.Data.SummaryItemType.None))
            _footer.Visible = show
            If show Then _footer.Text = _view.FooterText()
        End Sub

        Friend Sub SyncCurrentCell()
            _busy += 1
            Try
                SyncCurrentCellCore()
            Catch ex As InvalidOperationException
            Finally
                _busy -= 1
            End Try
        End Sub

        Private Sub SyncCurrentCellCore()
            If _view Is Nothing OrElse Dgv.RowCount = 0 OrElse Dgv.ColumnCount = 0 Then Return
            Dim h = _view.FocusedRowHandle
            If h < 0 OrElse h >= Dgv.RowCount Then Return
            Dim ci = _cols.IndexOf(_view.FocusedColumn)
            If ci < 0 Then ci = If(_cols.Count > 1 AndAlso _cols(0) Is Nothing, 1, 0)
            Dim cur = Dgv.CurrentCell
            If cur Is Nothing OrElse cur.RowIndex <> h OrElse cur.ColumnIndex <> ci Then
                Try
                    Dgv.CurrentCell = Dgv(ci, h)
                Catch ex As Exception
                End Try
            End If
        End Sub

        Friend Sub RefreshSortGlyphs()
            For i = 0 To _cols.Count - 1
                Dim c = _cols(i)
                If c Is Nothing Then Continue For
                Dim g = SortOrder.None
                If c.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending Then g = SortOrder.Ascending
                If c.SortOrder = DevExpress.Data.ColumnSortOrder.Descending Then g = SortOrder.Descending
                Dgv.Columns(i).HeaderCell.SortGlyphDirection = g
            Next
        End Sub

        Friend Sub DiscardTextEdit()
            If Not Dgv.IsCurrentCellInEditMode Then Return
            _discarding = True
            Try
                Dgv.CancelEdit()
                Dgv.EndEdit()
            Finally
                _discarding = False
            End Try
        End Sub

        Friend Sub FocusGrid()
            If Dgv.CanFocus Then Dgv.Focus()
        End Sub

        Friend Sub BeginTextEdit()
            If Dgv.CurrentCell Is Nothing Then Return
            _editFromView = True
            Try
                Dgv.BeginEdit(True)
            Finally
                _editFromView = False
            End Try
        End Sub

        ''' <summary>Puts an in-cell editor over the cell and focuses it.</summary>
        Friend Sub PlaceEditor(ed As BaseEdit, rowHandle As Integer, c As GridColumn)
            Dim ci = _cols.IndexOf(c)
            If ci < 0 OrElse rowHandle >= Dgv.RowCount Then Return
            Dim r = Dgv.GetCellDisplayRectangle(ci, rowHandle, False)
            If r.Width = 0 OrElse r.Height = 0 Then
                Try
                    Dgv.FirstDisplayedScrollingRowIndex = rowHandle
                Catch ex As Exception
                End Try
                r = Dgv.GetCellDisplayRectangle(ci, rowHandle, False)
            End If
            ed.Bounds = r
            Dgv.Controls.Add(ed)
            ed.BringToFront()
            ed.Focus()
        End Sub

        Friend Function HitInfo(pt As Point, hi As GridHitInfo) As GridHitInfo
            Dim p As New Point(pt.X - Dgv.Left, pt.Y - Dgv.Top)
            Dim t = Dgv.HitTest(p.X, p.Y)
            Select Case t.Type
                Case DataGridViewHitTestType.Cell
                    hi.HitTest = GridHitTest.RowCell
                    hi.RowHandle = t.RowIndex
                    hi.Column = ColAt(t.ColumnIndex)
                Case DataGridViewHitTestType.RowHeader
                    hi.HitTest = GridHitTest.RowIndicator
                    hi.RowHandle = t.RowIndex
                Case DataGridViewHitTestType.ColumnHeader
                    hi.Column = ColAt(t.ColumnIndex)
                    hi.HitTest = If(hi.Column Is Nothing, GridHitTest.ColumnPanel, GridHitTest.Column)
                Case DataGridViewHitTestType.TopLeftHeader
                    hi.HitTest = GridHitTest.ColumnPanel
                Case Else
                    If Not Dgv.ClientRectangle.Contains(p) Then Return hi
                    hi.HitTest = GridHitTest.EmptyRow
                    For i = 0 To Dgv.RowCount - 1
                        If Not Dgv.Rows(i).Displayed Then Continue For
                        Dim rr = Dgv.GetRowDisplayRectangle(i, False)
                        If p.Y >= rr.Top AndAlso p.Y < rr.Bottom Then
                            hi.HitTest = GridHitTest.Row
                            hi.RowHandle = i
                            Exit For
                        End If
                    Next
            End Select
            Return hi
        End Function

        Private Shared Function ToBool(v As Object) As Boolean
            If v Is Nothing OrElse v Is DBNull.Value Then Return False
            If TypeOf v Is Boolean Then Return CBool(v)
            Dim d As Decimal
            If Decimal.TryParse(Convert.ToString(v, CultureInfo.InvariantCulture), NumberStyles.Any, CultureInfo.InvariantCulture, d) Then Return d <> 0
            Dim b As Boolean
            Return Boolean.TryParse(v.ToString(), b) AndAlso b
        End Function

        Private Shared Sub Merge(target As AppearanceObject, src As AppearanceObject)
            If src.Options.UseBackColor AndAlso Not src.BackColor.IsEmpty Then target.BackColor = src.BackColor
            If src.Options.UseForeColor AndAlso Not src.ForeColor.IsEmpty Then target.ForeColor = src.ForeColor
            If src.Options.UseFont Then target.Font = src.Font
        End Sub

        ' ---- DataGridView events ----

        Private Sub Dgv_CellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs) Handles Dgv.CellValueNeeded
            If _view Is Nothing OrElse e.RowIndex < 0 OrElse e.RowIndex >= _view.RowCount Then Return
            If IsSelectorColumn(e.ColumnIndex) Then
                e.Value = _view.IsRowSelected(e.RowIndex)
                Return
            End If
            Dim c = ColAt(e.ColumnIndex)
            If c Is Nothing Then Return
            ' a buttons-only editor shown always: the cell shows its first button's caption
            Dim be = TryCast(c.ColumnEdit, RepositoryItemButtonEdit)
            If be IsNot Nothing AndAlso be.TextEditStyle = Controls.TextEditStyles.HideTextEditor AndAlso be.Buttons.Count > 0 AndAlso
               _view.OptionsView.ShowButtonMode = ShowButtonModeEnum.ShowAlways Then
                e.Value = be.Buttons(0).Caption
                Return
            End If
            If TypeOf Dgv.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                e.Value = ToBool(_view.GetRowCellValue(e.RowIndex, c))
            Else
                e.Value = _view.GetRowCellDisplayText(e.RowIndex, c)
            End If
        End Sub

        Private Sub Dgv_CellValuePushed(sender As Object, e As DataGridViewCellValueEventArgs) Handles Dgv.CellValuePushed
            If _view Is Nothing OrElse _discarding Then Return
            Dim c = ColAt(e.ColumnIndex)
            If c Is Nothing OrElse e.RowIndex < 0 Then Return
            If Not _view.PostUserValue(e.RowIndex, c, e.Value) Then System.Media.SystemSounds.Beep.Play()
        End Sub

        Private Sub Dgv_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles Dgv.CellBeginEdit
            If _view Is Nothing Then e.Cancel = True : Return
            Dim c = ColAt(e.ColumnIndex)
            If c Is Nothing OrElse Not _view.CanEdit(c) Then e.Cancel = True : Return
            If _editFromView Then Return
            If c.ColumnEdit IsNot Nothing AndAlso Not _view.IsCheckColumn(c) Then
                e.Cancel = True
                Dgv.BeginInvoke(New Action(AddressOf _view.ShowEditor))
                Return
            End If
            If Not _view.AllowTextEdit(c) Then e.Cancel = True
        End Sub

        Private Sub Dgv_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles Dgv.EditingControlShowing
            Dim tb = TryCast(e.Control, TextBox)
            If tb Is Nothing OrElse Dgv.CurrentCell Is Nothing OrElse _view Is Nothing Then Return
            Dim c = ColAt(Dgv.CurrentCell.ColumnIndex)
            If c Is Nothing Then Return
            Dim v = _view.GetRowCellValue(Dgv.CurrentCell.RowIndex, c)
            If v Is Nothing OrElse v Is DBNull.Value Then
                tb.Text = ""
            ElseIf TypeOf v Is Date Then
                tb.Text = ColumnView.FormatCell(c, v)
            Else
                tb.Text = Convert.ToString(v, CultureInfo.CurrentCulture)
            End If
            tb.SelectAll()
        End Sub

        Private Sub Dgv_CurrentCellChanged(sender As Object, e As EventArgs) Handles Dgv.CurrentCellChanged
            If _busy > 0 OrElse _view Is Nothing Then Return
            Dim cell = Dgv.CurrentCell
            If cell Is Nothing Then Return
            _busy += 1
            Try
                Dim c = ColAt(cell.ColumnIndex)
                If c IsNot Nothing Then _view.SetFocusedColumnQuiet(c)
                If cell.RowIndex <> _view.FocusedRowHandle Then _view.FocusedRowHandle = cell.RowIndex
            Finally
                _busy -= 1
            End Try
        End Sub

        Private Sub Dgv_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles Dgv.CellMouseDown
            Dim cur = Dgv.CurrentCell
            _clickWasCurrent = cur IsNot Nothing AndAlso cur.RowIndex = e.RowIndex AndAlso cur.ColumnIndex = e.ColumnIndex
            If e.Button = MouseButtons.Right AndAlso e.RowIndex >= 0 AndAlso _view IsNot Nothing Then _view.FocusedRowHandle = e.RowIndex
        End Sub

        Private Sub Dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dgv.CellClick
            If _view Is Nothing OrElse e.RowIndex < 0 OrElse e.RowIndex >= _view.RowCount Then Return
            If IsSelectorColumn(e.ColumnIndex) Then
                If _view.IsRowSelected(e.RowIndex) Then _view.UnselectRow(e.RowIndex) Else _view.SelectRow(e.RowIndex)
                Return
            End If
            Dim c = ColAt(e.ColumnIndex)
            If c IsNot Nothing AndAlso c.ColumnEdit IsNot Nothing AndAlso Not _view.IsCheckColumn(c) AndAlso _view.CanShowEditor(c) Then
                _view.ShowEditor()
                Return
            End If
            If c Is Nothing OrElse Not _view.CanEdit(c) Then Return
            If _view.IsCheckColumn(c) Then
                If _view.AllowTextEdit(c) Then _view.PostUserValue(e.RowIndex, c, Not ToBool(_view.GetRowCellValue(e.RowIndex, c)))
            ElseIf c.ColumnEdit IsNot Nothing Then
                _view.ShowEditor()
            ElseIf _clickWasCurrent Then
                Dgv.BeginEdit(True)
            End If
        End Sub

        Private Sub Dgv_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles Dgv.CellMouseClick
            If _view Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim loc = Dgv.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False).Location
            Dim me2 As New MouseEventArgs(e.Button, e.Clicks, loc.X + e.X + Dgv.Left, loc.Y + e.Y + Dgv.Top, e.Delta)
            _view.OnRowClick(New RowClickEventArgs(me2, e.RowIndex))
        End Sub

        Private Sub Dgv_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles Dgv.CellFormatting
            If _view Is Nothing OrElse e.RowIndex < 0 OrElse e.RowIndex >= _view.RowCount Then Return
            Dim c = ColAt(e.ColumnIndex)
            Dim gv = TryCast(_view, GridView)
            Dim app As New AppearanceObject
            If c IsNot Nothing Then Merge(app, c.AppearanceCell)
            If gv IsNot Nothing Then
                Merge(app, gv.Appearance.Row)
                If _view.OptionsView.EnableAppearanceEvenRow AndAlso e.RowIndex Mod 2 = 1 Then Merge(app, gv.Appearance.EvenRow)
                If _view.OptionsSelection.MultiSelect AndAlso _view.IsRowSelected(e.RowIndex) Then
                    ' When the SelectedRow appearance sets no back colour, selected rows get a
                    ' fixed light colour, whereas DevExpress takes this colour from the skin.
                    If gv.Appearance.SelectedRow.Options.UseBackColor Then Merge(app, gv.Appearance.SelectedRow) Else app.BackColor = Color.FromArgb(214, 228, 250)
                End If
                If gv.Appearance.FocusedRow.Options.UseBackColor Then e.CellStyle.SelectionBackColor = gv.Appearance.FocusedRow.BackColor
                If gv.Appearance.FocusedRow.Options.UseForeColor Then e.CellStyle.SelectionForeColor = gv.Appearance.FocusedRow.ForeColor
            End If
            _view.OnRowStyle(e.RowIndex, app)
            If c IsNot Nothing Then _view.OnRowCellStyle(e.RowIndex, c, _view.GetRowCellValue(e.RowIndex, c), app)
            If app.Options.UseBackColor AndAlso Not app.BackColor.IsEmpty Then e.CellStyle.BackColor = app.BackColor
            If app.Options.UseForeColor AndAlso Not app.ForeColor.IsEmpty Then e.CellStyle.ForeColor = app.ForeColor
            If app.Options.UseFont Then e.CellStyle.Font = app.Font
            Select Case app.TextOptions.HAlignment
                Case HorzAlignment.Near : e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                Case HorzAlignment.Center : e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Case HorzAlignment.Far : e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            End Select
        End Sub

        Private Sub Dgv_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles Dgv.RowPostPaint
            If _view Is Nothing OrElse Not Dgv.RowHeadersVisible OrElse e.RowIndex >= _view.RowCount Then Return
            Dim r As New Rectangle(e.RowBounds.Left, e.RowBounds.Top, Dgv.RowHeadersWidth, e.RowBounds.Height)
            Dim info As New IndicatorObjectInfoArgs
            Dim app As New AppearanceObject
            Dim args As New RowIndicatorCustomDrawEventArgs(e.RowIndex, e.Graphics, r, info, app)
            _view.OnCustomDrawRowIndicator(args)
            If String.IsNullOrEmpty(info.DisplayText) Then Return
            Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine
            Select Case app.TextOptions.HAlignment
                Case HorzAlignment.Near : flags = flags Or TextFormatFlags.Left
                Case HorzAlignment.Center : flags = flags Or TextFormatFlags.HorizontalCenter
                Case Else : flags = flags Or TextFormatFlags.Right
            End Select
            Dim fore = If(app.Options.UseForeColor, app.ForeColor, Dgv.RowHeadersDefaultCellStyle.ForeColor)
            If fore.IsEmpty Then fore = SystemColors.ControlText
            TextRenderer.DrawText(e.Graphics, info.DisplayText, If(app.Options.UseFont, app.Font, Dgv.Font), Rectangle.Inflate(r, -3, 0), fore, flags)
        End Sub

        Private Sub Dgv_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles Dgv.ColumnHeaderMouseClick
            If _view Is Nothing OrElse e.Button <> MouseButtons.Left Then Return
            If IsSelectorColumn(e.ColumnIndex) Then
                If _view.RowCount > 0 AndAlso _view.SelectedRowsCount = _view.RowCount Then _view.ClearSelection() Else _view.SelectAll()
                Return
            End If
            Dim c = ColAt(e.ColumnIndex)
            If c Is Nothing OrElse Not _view.OptionsCustomization.AllowSort Then Return
            Dim nxt = If(c.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending, DevExpress.Data.ColumnSortOrder.Descending, DevExpress.Data.ColumnSortOrder.Ascending)
            ' A click only toggles between ascending and descending, so an unsorted column becomes
            ' ascending. Without Ctrl the click also clears every other sorted column; with Ctrl
            ' they keep their order. DevExpress differs here: Shift+click adds a column to the
            ' sort and Ctrl+click clears that column's sorting.
            If (Control.ModifierKeys And Keys.Control) = 0 Then
                For Each other In _view.SortedColumns
                    If other IsNot c Then other.SortOrder = DevExpress.Data.ColumnSortOrder.None
                Next
            End If
            c.SortOrder = nxt
        End Sub

        Private Sub Dgv_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles Dgv.ColumnWidthChanged
            If _busy > 0 OrElse _view Is Nothing Then Return
            Dim c = ColAt(e.Column.Index)
            If c IsNot Nothing Then c._width = e.Column.Width
        End Sub

        Private Sub Dgv_Scroll(sender As Object, e As ScrollEventArgs) Handles Dgv.Scroll
            If _view IsNot Nothing AndAlso _view.ActiveEditor IsNot Nothing Then _view.CloseEditor()
        End Sub

        Private Sub Dgv_Paint(sender As Object, e As PaintEventArgs) Handles Dgv.Paint
            If _footerDirty Then Dgv.BeginInvoke(New Action(AddressOf UpdateFooter))
            _footerDirty = False
        End Sub

        Private Sub Dgv_HandleCreated(sender As Object, e As EventArgs) Handles Dgv.HandleCreated
            UpdateFooter()
        End Sub

        Private Sub Dgv_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Dgv.DataError
            e.ThrowException = False
        End Sub

        Private Sub Dgv_Click(sender As Object, e As EventArgs) Handles Dgv.Click
            _view?.RaiseClick(e)
            Owner.RaiseControlClick(e)
        End Sub

        Private Sub Dgv_DoubleClick(sender As Object, e As EventArgs) Handles Dgv.DoubleClick
            _view?.RaiseDoubleClick(e)
            Owner.RaiseControlDoubleClick(e)
        End Sub

        Private Sub Dgv_KeyDown(sender As Object, e As KeyEventArgs) Handles Dgv.KeyDown
            _view?.RaiseKeyDown(e)
            If Not e.Handled Then Owner.RaiseControlKeyDown(e)
        End Sub

        Private Sub Dgv_KeyUp(sender As Object, e As KeyEventArgs) Handles Dgv.KeyUp
            _view?.RaiseKeyUp(e)
        End Sub

        Private Sub Dgv_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Dgv.KeyPress
            _view?.RaiseKeyPress(e)
        End Sub

        Private Sub Dgv_MouseDown(sender As Object, e As MouseEventArgs) Handles Dgv.MouseDown
            _view?.RaiseMouseDown(e)
        End Sub

        Private Sub Dgv_MouseUp(sender As Object, e As MouseEventArgs) Handles Dgv.MouseUp
            If _view Is Nothing Then Return
            _view.RaiseMouseUp(e)
            Dim pt As New Point(e.X + Dgv.Left, e.Y + Dgv.Top)
            Owner.RaiseControlMouseUp(New MouseEventArgs(e.Button, e.Clicks, pt.X, pt.Y, e.Delta))
            If e.Button <> MouseButtons.Right Then Return
            Dim hi = _view.CalcHitInfo(pt)
            ' A right click only ever raises the Row, Column or User menu kinds in this stub. It
            ' never raises Summary or Group, which DevExpress uses for the footer and the group
            ' panel.
            Dim kind = If(hi.InRow, GridMenuType.Row, If(hi.InColumnPanel, GridMenuType.Column, GridMenuType.User))
            _view.OnPopupMenuShowing(New PopupMenuShowingEventArgs(kind, hi, pt))
        End Sub

        Private Sub Dgv_Enter(sender As Object, e As EventArgs) Handles Dgv.Enter
            _view?.RaiseGotFocus()
        End Sub

        Private Sub Dgv_Leave(sender As Object, e As EventArgs) Handles Dgv.Leave
            _view?.RaiseLostFocus()
        End Sub
    End Class

End Namespace
