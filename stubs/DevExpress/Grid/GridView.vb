' Stand-in for DevExpress.XtraGrid views: BaseView, ColumnView (rows, cells, focus, selection, filter, sort, summaries, in-cell editor, layout) and GridView.
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Xml
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>A view of a GridControl: a Component that shows the control's data.</summary>
    <DesignTimeVisible(False), ToolboxItem(False)>
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _grid As GridControl
        Friend InitLevel As Integer

        Public Property Name As String = ""
        Public Property Tag As Object

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                If _grid Is value Then Return
                _grid = value
                If value IsNot Nothing Then value.RegisterView(Me)
            End Set
        End Property

        Public Event DataSourceChanged As EventHandler
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyUp As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseUp As MouseEventHandler
        Public Event GotFocus As EventHandler
        Public Event LostFocus As EventHandler

        Friend Sub RaiseDataSourceChanged()
            RaiseEvent DataSourceChanged(Me, EventArgs.Empty)
        End Sub
        Friend Sub RaiseClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
        Friend Sub RaiseDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub
        Friend Sub RaiseKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub
        Friend Sub RaiseKeyUp(e As KeyEventArgs)
            RaiseEvent KeyUp(Me, e)
        End Sub
        Friend Sub RaiseKeyPress(e As KeyPressEventArgs)
            RaiseEvent KeyPress(Me, e)
        End Sub
        Friend Sub RaiseMouseDown(e As MouseEventArgs)
            RaiseEvent MouseDown(Me, e)
        End Sub
        Friend Sub RaiseMouseUp(e As MouseEventArgs)
            RaiseEvent MouseUp(Me, e)
        End Sub
        Friend Sub RaiseGotFocus()
            RaiseEvent GotFocus(Me, EventArgs.Empty)
        End Sub
        Friend Sub RaiseLostFocus()
            RaiseEvent LostFocus(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The data the view shows: the control's DataSource for its main view.</summary>
        Public ReadOnly Property DataSource As Object
            Get
                If _grid IsNot Nothing AndAlso _grid.MainView Is Me Then Return _grid.DataSource
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property IsFocusedView As Boolean
            Get
                Return _grid IsNot Nothing AndAlso _grid.MainView Is Me AndAlso _grid.ContainsFocus
            End Get
        End Property

        Public Sub Focus()
            If _grid IsNot Nothing Then _grid.FocusGrid()
        End Sub

        Public Overridable Sub RefreshData()
        End Sub

        Public Overridable Sub LayoutChanged()
        End Sub

        Public Sub Invalidate()
            LayoutChanged()
        End Sub

        Public Sub BeginUpdate()
            InitLevel += 1
        End Sub

        Public Sub EndUpdate()
            If InitLevel > 0 Then InitLevel -= 1
            If InitLevel = 0 Then RefreshData() : LayoutChanged()
        End Sub

        Public Sub BeginDataUpdate()
            BeginUpdate()
        End Sub

        Public Sub EndDataUpdate()
            EndUpdate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            InitLevel += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If InitLevel > 0 Then InitLevel -= 1
            If InitLevel = 0 Then LayoutChanged()
        End Sub

        ' Layout and export; ColumnView does the work.
        Public Overridable Sub SaveLayoutToStream(stream As Stream)
        End Sub
        Public Overridable Sub RestoreLayoutFromStream(stream As Stream)
        End Sub

        Public Sub SaveLayoutToXml(xmlFile As String)
            Using fs As New FileStream(xmlFile, FileMode.Create, FileAccess.Write)
                SaveLayoutToStream(fs)
            End Using
        End Sub

        Public Sub RestoreLayoutFromXml(xmlFile As String)
            If Not File.Exists(xmlFile) Then Return
            Using fs As New FileStream(xmlFile, FileMode.Open, FileAccess.Read)
                RestoreLayoutFromStream(fs)
            End Using
        End Sub

        ''' <summary>Headers and display texts of the visible rows, for the export writers.</summary>
        Friend Overridable Sub GetExportTable(headers As List(Of String), rows As List(Of String()))
        End Sub

        Public Sub ExportToXlsx(filePath As String)
            XtraPrinting.ExportWriter.Write(Me, filePath, "xlsx")
        End Sub
        Public Sub ExportToXls(filePath As String)
            XtraPrinting.ExportWriter.Write(Me, filePath, "xls")
        End Sub
        Public Sub ExportToCsv(filePath As String)
            XtraPrinting.ExportWriter.Write(Me, filePath, "csv")
        End Sub
        Public Sub ExportToText(filePath As String)
            XtraPrinting.ExportWriter.Write(Me, filePath, "txt")
        End Sub
        Public Sub ExportToHtml(filePath As String)
            XtraPrinting.ExportWriter.Write(Me, filePath, "html")
        End Sub
        Public Sub ExportToPdf(filePath As String)
            XtraPrinting.ExportWriter.Write(Me, filePath, "pdf")
        End Sub
        ''' <summary>
        ''' These three print members have empty bodies in this stub, so nothing is previewed or
        ''' printed. The real view opens a print preview window, or sends its contents to a printer.
        ''' </summary>
        Public Sub ShowPrintPreview()
        End Sub
        Public Sub ShowRibbonPrintPreview()
        End Sub
        Public Sub Print()
        End Sub
    End Class

    ''' <summary>
    ''' A view with columns. Row handles are positions among the visible rows after this view's sort and filter;
    ''' a DataTable/DataView source is read through an own DataView, so every change of the table shows at once.
    ''' </summary>
    Public Class ColumnView
        Inherits BaseView

        Private _list As IList
        Private _srcView As DataView
        Private _dv As DataView
        Private _bindingList As IBindingList
        Private _items As New List(Of Object)
        Private _appliedSrcFilter As String, _appliedSrcSort As String
        Private ReadOnly _sort As New List(Of KeyValuePair(Of GridColumn, ColumnSortOrder))
        Private _filter As String = ""
        Private _findText As String = ""
        Private _focused As Integer = GridControl.InvalidRowHandle
        Private _focusedKey As Object
        Private _focusedColumn As GridColumn
        Private _lastRowCount As Integer
        Private ReadOnly _selected As New HashSet(Of Object)
        Private _inDataChanged As Boolean, _dataChangedAgain As Boolean
        Friend Presenter As GridPresenter

        ' in-cell editor
        Private _editor As BaseEdit
        Private _editorRow As Integer
        Private _editorColumn As GridColumn
        Private _editorModified As Boolean
        Private _editorQuiet As Boolean

        Public Sub New()
            Columns = New GridColumnCollection(Me)
            OptionsView.Changed = AddressOf LayoutChanged
            OptionsBehavior.Changed = AddressOf LayoutChanged
            OptionsSelection.Changed = AddressOf SelectionModeChanged
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsLayout As New GridOptionsLayout
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsClipboard As New GridOptionsClipboard

        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event FocusedRowObjectChanged As FocusedRowObjectChangedEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event CellValueChanging As CellValueChangedEventHandler
        Public Event SelectionChanged As SelectionChangedEventHandler
        Public Event ShowingEditor As CancelEventHandler
        Public Event ShownEditor As EventHandler
        Public Event HiddenEditor As EventHandler
        Public Event ValidatingEditor As BaseContainerValidateEditorEventHandler
        Public Event CustomColumnDisplayText As CustomColumnDisplayTextEventHandler
        Public Event ColumnFilterChanged As EventHandler
        Public Event RowCountChanged As EventHandler

#Region "Data source"

        ''' <summary>Binds the view to a data source (DataTable, DataView, DataSet + member, BindingSource, IList, IEnumerable).</summary>
        Friend Sub BindTo(source As Object, member As String)
            CloseEditor()
            If _srcView IsNot Nothing Then RemoveHandler _srcView.ListChanged, AddressOf SourceListChanged
            If _bindingList IsNot Nothing Then RemoveHandler _bindingList.ListChanged, AddressOf SourceListChanged
            If _dv IsNot Nothing Then
                RemoveHandler _dv.ListChanged, AddressOf OwnListChanged
                _dv.Dispose()
            End If
            _srcView = Nothing : _dv = Nothing : _bindingList = Nothing
            _list = ResolveList(source, member)
            _srcView = TryCast(_list, DataView)
            If _srcView IsNot Nothing Then
                _dv = New DataView(_srcView.Table)
                ApplyFilterAndSort()
                AddHandler _srcView.ListChanged, AddressOf SourceListChanged
                AddHandler _dv.ListChanged, AddressOf OwnListChanged
            Else
                _bindingList = TryCast(_list, IBindingList)
                If _bindingList IsNot Nothing Then AddHandler _bindingList.ListChanged, AddressOf SourceListChanged
                RebuildItems()
            End If
            If Columns.Count = 0 AndAlso OptionsBehavior.AutoPopulateColumns AndAlso _list IsNot Nothing Then PopulateColumns()
            _selected.Clear()
            Dim prev = _focused
            _focused = GridControl.InvalidRowHandle
            _focusedKey = Nothing
            _lastRowCount = -1
            RaiseDataSourceChanged()
            DataChanged()
            ' A new source with no row leaves no focused row: that is a focus change too.
            If _focused = GridControl.InvalidRowHandle AndAlso prev <> _focused Then RaiseFocusEvents(prev, _focused)
        End Sub

        Private Shared Function ResolveList(source As Object, member As String) As IList
            If source Is Nothing OrElse TypeOf source Is String Then Return Nothing
            Dim ds = TryCast(source, DataSet)
            If ds IsNot Nothing Then
                If Not String.IsNullOrEmpty(member) AndAlso ds.Tables.Contains(member) Then Return ds.Tables(member).DefaultView
                If ds.Tables.Count > 0 Then Return ds.Tables(0).DefaultView
                Return Nothing
            End If
            Dim bs = TryCast(source, BindingSource)
            If bs IsNot Nothing Then Return bs.List
            Dim ls = TryCast(source, IListSource)
            If ls IsNot Nothing Then Return ls.GetList()
            Dim l = TryCast(source, IList)
            If l IsNot Nothing Then Return l
            Dim en = TryCast(source, IEnumerable)
            If en IsNot Nothing Then Return en.Cast(Of Object)().ToList()
            Return Nothing
        End Function

        Private Sub SourceListChanged(sender As Object, e As ListChangedEventArgs)
            If _srcView IsNot Nothing Then
                If _srcView.RowFilter <> _appliedSrcFilter OrElse _srcView.Sort <> _appliedSrcSort Then ApplyFilterAndSort()
            Else
                RebuildItems()
                DataChanged()
            End If
        End Sub

        Private Sub OwnListChanged(sender As Object, e As ListChangedEventArgs)
            DataChanged()
        End Sub

        Private Sub ApplyFilterAndSort()
            If _dv Is Nothing Then Return
            _appliedSrcFilter = _srcView.RowFilter
            _appliedSrcSort = _srcView.Sort
            Dim own = CombineFilters(ToRowFilter(_filter), FindFilterExpression())
            Dim f = CombineFilters(_srcView.RowFilter, own)
            Try
                _dv.RowFilter = f
            Catch ex As Exception
                _dv.RowFilter = _srcView.RowFilter
            End Try
            Dim s = String.Join(", ", _sort.Where(Function(p) HasField(p.Key.FieldName)).
                                Select(Function(p) "[" & p.Key.FieldName & "]" & If(p.Value = ColumnSortOrder.Descending, " DESC", " ASC")))
            If s = "" Then s = _srcView.Sort
            If _dv.Sort <> s Then _dv.Sort = s
            If _dv.RowStateFilter <> _srcView.RowStateFilter Then _dv.RowStateFilter = _srcView.RowStateFilter
        End Sub

        Private Function HasField(field As String) As Boolean
            If _srcView IsNot Nothing Then Return _srcView.Table.Columns.Contains(field)
            Return True
        End Function

        Private Sub RebuildItems()
            _items = New List(Of Object)
            If _list Is Nothing Then Return
            For Each o In _list
                _items.Add(o)
            Next
            If _sort.Count > 0 Then
                Dim keyed = _items.Select(Function(o, i) New With {.Item = o, .Index = i}).ToList()
                keyed.Sort(Function(a, b)
                               For Each p In _sort
                                   Dim r = CompareValues(ReadValue(a.Item, p.Key.FieldName), ReadValue(b.Item, p.Key.FieldName))
                                   If r <> 0 Then Return If(p.Value = ColumnSortOrder.Descending, -r, r)
                               Next
                               Return a.Index.CompareTo(b.Index)
                           End Function)
                _items = keyed.Select(Function(k) k.Item).ToList()
            End If
        End Sub

        Private Shared Function CompareValues(a As Object, b As Object) As Integer
            Dim na = a Is Nothing OrElse a Is DBNull.Value, nb = b Is Nothing OrElse b Is DBNull.Value
            If na OrElse nb Then Return If(na, 0, 1) - If(nb, 0, 1)
            Try
                Return Comparer.Default.Compare(a, b)
            Catch ex As ArgumentException
                Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCulture)
            End Try
        End Function

        ''' <summary>After any change of the rows: keeps the focus on its row object (or a valid handle) and refreshes the display.</summary>
        Private Sub DataChanged()
            If _inDataChanged Then _dataChangedAgain = True : Return
            _inDataChanged = True
            Try
                Dim rounds = 0
                Do
                    _dataChangedAgain = False
                    DataChangedCore()
                    rounds += 1
                Loop While _dataChangedAgain AndAlso rounds < 10
            Finally
                _inDataChanged = False
            End Try
        End Sub

        Private Sub DataChangedCore()
            Dim n = RowCount
            If _editor IsNot Nothing AndAlso (_editorRow >= n) Then HideEditor()
            Dim h = _focused
            If n = 0 Then
                h = GridControl.InvalidRowHandle
            ElseIf _focusedKey IsNot Nothing AndAlso (h < 0 OrElse h >= n OrElse KeyOf(ItemAt(h)) IsNot _focusedKey) Then
                Dim found = IndexOfKey(_focusedKey)
                h = If(found >= 0, found, Math.Max(0, Math.Min(h, n - 1)))
            ElseIf h < 0 Then
                h = 0
            ElseIf h >= n Then
                h = n - 1
            End If
            Presenter?.RefreshRows()
            ChangeFocus(h)
            If n <> _lastRowCount Then
                _lastRowCount = n
                RaiseEvent RowCountChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Private Function IndexOfKey(key As Object) As Integer
            For i = 0 To RowCount - 1
                If KeyOf(ItemAt(i)) Is key Then Return i
            Next
            Return -1
        End Function

        Public Overrides Sub RefreshData()
            If InitLevel > 0 Then Return
            If _srcView IsNot Nothing Then
                ApplyFilterAndSort()
            Else
                RebuildItems()
            End If
            DataChanged()
            Presenter?.Invalidate()
        End Sub

        Public Overrides Sub LayoutChanged()
            If InitLevel > 0 Then Return
            Presenter?.RebuildColumns()
        End Sub

        ''' <summary>Adds a column for every field of the data source.</summary>
        Public Sub PopulateColumns()
            Dim names As New List(Of String)
            If _srcView IsNot Nothing Then
                For Each c As DataColumn In _srcView.Table.Columns
                    names.Add(c.ColumnName)
                Next
            ElseIf _list IsNot Nothing Then
                For Each p As PropertyDescriptor In ListBindingHelper.GetListItemProperties(_list)
                    names.Add(p.Name)
                Next
            End If
            InitLevel += 1
            Try
                Columns.Clear()
                For Each n In names
                    Columns.AddVisible(n, n)
                Next
            Finally
                InitLevel -= 1
            End Try
            LayoutChanged()
        End Sub

#End Region

#Region "Rows and cells"

        Public ReadOnly Property RowCount As Integer
            Get
                If _dv IsNot Nothing Then Return _dv.Count
                Return _items.Count
            End Get
        End Property

        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property

        Friend Function ItemAt(rowHandle As Integer) As Object
            If rowHandle < 0 Then Return Nothing
            If _dv IsNot Nothing Then
                If rowHandle >= _dv.Count Then Return Nothing
                Return _dv(rowHandle)
            End If
            If rowHandle >= _items.Count Then Return Nothing
            Return _items(rowHandle)
        End Function

        Private Shared Function RowOf(item As Object) As DataRow
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then Return drv.Row
            Return TryCast(item, DataRow)
        End Function

        Private Shared Function KeyOf(item As Object) As Object
            Dim r = RowOf(item)
            If r IsNot Nothing Then Return r
            Return item
        End Function

        Private Shared Function FindProperty(item As Object, field As String) As PropertyDescriptor
            If item Is Nothing OrElse String.IsNullOrEmpty(field) Then Return Nothing
            Return TypeDescriptor.GetProperties(item).Find(field, True)
        End Function

        Friend Shared Function ReadValue(item As Object, field As String) As Object
            If item Is Nothing OrElse String.IsNullOrEmpty(field) Then Return Nothing
            Dim r = RowOf(item)
            If r IsNot Nothing Then
                Dim i = r.Table.Columns.IndexOf(field)
                If i < 0 OrElse r.RowState = DataRowState.Deleted Then Return Nothing
                Return r(i)
            End If
            Dim p = FindProperty(item, field)
            If p Is Nothing Then Return Nothing
            Return p.GetValue(item)
        End Function

        Private Shared Sub WriteValue(item As Object, field As String, value As Object)
            Dim r = RowOf(item)
            If r IsNot Nothing Then
                Dim i = r.Table.Columns.IndexOf(field)
                If i < 0 Then Return
                Dim v = ConvertTo(value, r.Table.Columns(i).DataType)
                r(i) = If(v, DBNull.Value)
                Return
            End If
            Dim p = FindProperty(item, field)
            If p Is Nothing OrElse p.IsReadOnly Then Return
            Dim pv = ConvertTo(value, p.PropertyType)
            p.SetValue(item, If(pv Is DBNull.Value, Nothing, pv))
        End Sub

        Private Shared Function ConvertTo(value As Object, type As Type) As Object
            If value Is Nothing OrElse value Is DBNull.Value Then Return DBNull.Value
            Dim t = If(Nullable.GetUnderlyingType(type), type)
            If t Is GetType(Object) OrElse t.IsInstanceOfType(value) Then Return value
            Dim s = TryCast(value, String)
            If s IsNot Nothing AndAlso s.Trim() = "" Then Return DBNull.Value
            Try
                If s IsNot Nothing AndAlso (t Is GetType(Decimal) OrElse t Is GetType(Double) OrElse t Is GetType(Single)) Then
                    Return Convert.ChangeType(Decimal.Parse(s.Trim(), NumberStyles.Any, CultureInfo.CurrentCulture), t)
                End If
                If t.IsEnum Then Return [Enum].ToObject(t, value)
                Return Convert.ChangeType(value, t, CultureInfo.CurrentCulture)
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                Throw New ArgumentException("Invalid value '" & value.ToString() & "' for " & t.Name & ".", ex)
            End Try
        End Function

        Public Function IsDataRow(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < RowCount
        End Function

        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            Return IsDataRow(rowHandle)
        End Function

        Public Function IsNewItemRow(rowHandle As Integer) As Boolean
            Return rowHandle = GridControl.NewItemRowHandle
        End Function

        Public Function GetRow(rowHandle As Integer) As Object
            Return ItemAt(rowHandle)
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Return RowOf(ItemAt(rowHandle))
        End Function

        Public Function GetFocusedRow() As Object
            Return GetRow(_focused)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(_focused)
        End Function

        ''' <summary>Index of the row in the data source's list (the table row index for a DataTable).</summary>
        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            Dim item = ItemAt(rowHandle)
            If item Is Nothing Then Return -1
            Dim r = RowOf(item)
            If r IsNot Nothing Then Return r.Table.Rows.IndexOf(r)
            Return If(_list Is Nothing, -1, _list.IndexOf(item))
        End Function

        Private Function FieldOf(column As Object) As String
            Dim c = TryCast(column, GridColumn)
            If c IsNot Nothing Then Return c.FieldName
            Return If(column Is Nothing, "", column.ToString())
        End Function

        Private Function ColumnFor(column As Object) As GridColumn
            Dim c = TryCast(column, GridColumn)
            If c IsNot Nothing Then Return c
            Dim f = FieldOf(column)
            Return If(Columns.ColumnByFieldName(f), New GridColumn With {.FieldName = f, .Name = "col" & f})
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            Return ReadValue(ItemAt(rowHandle), column.FieldName)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Return ReadValue(ItemAt(rowHandle), fieldName)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(_focused, column)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(_focused, fieldName)
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            If column Is Nothing Then Return ""
            Dim v = GetRowCellValue(rowHandle, column)
            Dim e As New CustomColumnDisplayTextEventArgs(rowHandle, column, v, FormatCell(column, v), GetDataSourceRowIndex(rowHandle))
            RaiseEvent CustomColumnDisplayText(Me, e)
            Return If(e.DisplayText, "")
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, fieldName As String) As String
            Return GetRowCellDisplayText(rowHandle, ColumnFor(fieldName))
        End Function

        ''' <summary>Display text of a value: the column's DisplayFormat, else its editor's text, else the plain value (dates short).</summary>
        Friend Shared Function FormatCell(column As GridColumn, value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then
                If column.ColumnEdit IsNot Nothing Then Return If(column.ColumnEdit.GetDisplayText(value), "")
                Return ""
            End If
            If column.DisplayFormat.FormatType <> FormatType.None AndAlso Not String.IsNullOrEmpty(column.DisplayFormat.FormatString) Then
                Return column.DisplayFormat.GetDisplayText(value)
            End If
            If column.ColumnEdit IsNot Nothing Then
                Dim t = column.ColumnEdit.GetDisplayText(value)
                If t IsNot Nothing Then Return t
            End If
            If TypeOf value Is Date Then
                Dim d = CDate(value)
                Return If(d.TimeOfDay = TimeSpan.Zero, d.ToString("d"), d.ToString("g"))
            End If
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>Writes a cell to the data row/object and raises CellValueChanged (as the grid API does).</summary>
        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            If column Is Nothing Then Return
            Dim item = ItemAt(rowHandle)
            If item Is Nothing Then Return
            Dim old = ReadValue(item, column.FieldName)
            WriteValue(item, column.FieldName, value)
            If _editor IsNot Nothing AndAlso _editorRow = rowHandle AndAlso _editorColumn Is column Then
                _editorQuiet = True
                Try
                    _editor.EditValue = value
                Finally
                    _editorQuiet = False
                End Try
            End If
            If _bindingList Is Nothing AndAlso _dv Is Nothing Then Presenter?.Invalidate()
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value, old))
        End Sub

        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            SetRowCellValue(rowHandle, ColumnFor(fieldName), value)
        End Sub

        Public Sub SetFocusedRowCellValue(column As GridColumn, value As Object)
            SetRowCellValue(_focused, column, value)
        End Sub

        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            SetRowCellValue(_focused, fieldName, value)
        End Sub

        ''' <summary>A value the user entered in a cell: ValidatingEditor, CellValueChanging, then SetRowCellValue.</summary>
        Friend Function PostUserValue(rowHandle As Integer, column As GridColumn, value As Object) As Boolean
            Dim ve As New BaseContainerValidateEditorEventArgs(value)
            RaiseEvent ValidatingEditor(Me, ve)
            If Not ve.Valid Then Return False
            RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs(rowHandle, column, ve.Value, GetRowCellValue(rowHandle, column)))
            Try
                SetRowCellValue(rowHandle, column, ve.Value)
            Catch ex As ArgumentException
                Return False
            End Try
            Return True
        End Function

        ''' <summary>Adds a row to the data source (committed at once) and focuses it.</summary>
        Public Sub AddNewRow()
            CloseEditor()
            Dim key As Object = Nothing
            ' This stub adds the row to the source at once and fills each non-null,
            ' non-auto-increment column from DefaultOf. The real AddNewRow opens a new row that is
            ' committed only when it is posted, for example by UpdateCurrentRow or by moving the
            ' focus away.
            If _srcView IsNot Nothing Then
                Dim t = _srcView.Table
                Dim r = t.NewRow()
                For Each c As DataColumn In t.Columns
                    If Not c.AllowDBNull AndAlso r.IsNull(c) AndAlso Not c.AutoIncrement Then r(c) = DefaultOf(c.DataType)
                Next
                t.Rows.Add(r)
                key = r
            ElseIf _list IsNot Nothing AndAlso Not _list.IsFixedSize AndAlso Not _list.IsReadOnly Then
                Dim o As Object = Nothing
                If _bindingList IsNot Nothing AndAlso _bindingList.AllowNew Then
                    o = _bindingList.AddNew()
                    Dim ce = TryCast(_bindingList, ICancelAddNew)
                    If ce IsNot Nothing Then ce.EndNew(_bindingList.IndexOf(o))
                Else
                    Dim itemType = ListBindingHelper.GetListItemType(_list)
                    If itemType Is Nothing OrElse itemType Is GetType(Object) Then Return
                    o = Activator.CreateInstance(itemType)
                    _list.Add(o)
                End If
                RebuildItems()
                key = o
            Else
                Return
            End If
            DataChanged()
            Dim h = IndexOfKey(key)
            If h >= 0 Then FocusedRowHandle = h
        End Sub

        Private Shared Function DefaultOf(t As Type) As Object
            If t Is GetType(String) Then Return ""
            If t Is GetType(Date) Then Return Date.Today
            If t Is GetType(Boolean) Then Return False
            If t.IsValueType Then Return Activator.CreateInstance(t)
            Return DBNull.Value
        End Function

        Public Sub DeleteRow(rowHandle As Integer)
            Dim item = ItemAt(rowHandle)
            If item Is Nothing Then Return
            If _editor IsNot Nothing AndAlso _editorRow = rowHandle Then HideEditor()
            _selected.Remove(KeyOf(item))
            Dim r = RowOf(item)
            If r IsNot Nothing Then
                r.Delete()
            ElseIf _list IsNot Nothing AndAlso Not _list.IsFixedSize Then
                _list.Remove(item)
                If _bindingList Is Nothing Then RebuildItems() : DataChanged()
            End If
        End Sub

        Public Sub DeleteSelectedRows()
            For Each h In GetSelectedRows().OrderByDescending(Function(x) x)
                DeleteRow(h)
            Next
        End Sub

#End Region

#Region "Focus"

        Public Property FocusedRowHandle As Integer
            Get
                Return _focused
            End Get
            Set(value As Integer)
                ' Moving the focus, even off every row, posts the open cell edit first.
                CloseEditor()
                Dim n = RowCount
                If n = 0 OrElse value < 0 Then Return
                ChangeFocus(Math.Min(value, n - 1))
            End Set
        End Property

        Private Sub ChangeFocus(h As Integer)
            Dim prev = _focused
            Dim prevKey = _focusedKey
            Dim key = KeyOf(ItemAt(h))
            If prev = h AndAlso prevKey Is key Then
                Presenter?.SyncCurrentCell()
                Return
            End If
            If _editor IsNot Nothing Then CloseEditor()
            _focused = h
            _focusedKey = key
            If OptionsSelection.MultiSelect AndAlso OptionsSelection.MultiSelectMode <> GridMultiSelectMode.CheckBoxRowSelect Then
                _selected.Clear()
                If key IsNot Nothing Then _selected.Add(key)
                RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs(CollectionChangeAction.Refresh, h))
            End If
            Presenter?.SyncCurrentCell()
            Presenter?.Invalidate()
            RaiseFocusEvents(prev, h)
        End Sub

        ''' <summary>FocusedRowChanged when the handle moved, and FocusedRowObjectChanged for the row now focused.</summary>
        Private Sub RaiseFocusEvents(prev As Integer, h As Integer)
            If prev <> h Then RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, h))
            RaiseEvent FocusedRowObjectChanged(Me, New FocusedRowObjectChangedEventArgs(h, ItemAt(h)))
        End Sub

        Public Property FocusedColumn As GridColumn
            Get
                If _focusedColumn Is Nothing OrElse _focusedColumn.View IsNot Me Then Return VisibleColumns.FirstOrDefault()
                Return _focusedColumn
            End Get
            Set(value As GridColumn)
                If value Is _focusedColumn Then Return
                CloseEditor()
                _focusedColumn = value
                Presenter?.SyncCurrentCell()
            End Set
        End Property

        Friend Sub SetFocusedColumnQuiet(c As GridColumn)
            If c Is _focusedColumn Then Return
            ' The column the user moved to is focused before the open editor posts, so that what the post does
            ' (handlers that sync the grid's current cell) keeps the grid on that column.
            _focusedColumn = c
            CloseEditor()
        End Sub

        Public Sub MoveFirst()
            FocusedRowHandle = 0
        End Sub
        Public Sub MoveNext()
            If _focused < RowCount - 1 Then FocusedRowHandle = _focused + 1
        End Sub
#End Region

#Region "Selection"

        Private ReadOnly Property SelectorField As String
            Get
                Dim f = OptionsSelection.CheckBoxSelectorField
                If String.IsNullOrEmpty(f) OrElse Not HasFieldInData(f) Then Return Nothing
                Return f
            End Get
        End Property

        Private Function HasFieldInData(f As String) As Boolean
            If _srcView IsNot Nothing Then Return _srcView.Table.Columns.Contains(f)
            Return RowCount > 0 AndAlso FindProperty(ItemAt(0), f) IsNot Nothing
        End Function

        Friend ReadOnly Property ShowsCheckSelector As Boolean
            Get
                Return OptionsSelection.MultiSelect AndAlso OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
            End Get
        End Property

        Public Function IsRowSelected(rowHandle As Integer) As Boolean
            If Not IsDataRow(rowHandle) Then Return False
            If Not OptionsSelection.MultiSelect Then Return rowHandle = _focused
            Dim f = SelectorField
            If f IsNot Nothing Then
                Dim v = GetRowCellValue(rowHandle, f)
                Return v IsNot Nothing AndAlso v IsNot DBNull.Value AndAlso Convert.ToBoolean(v)
            End If
            Return _selected.Contains(KeyOf(ItemAt(rowHandle)))
        End Function

        Public Function GetSelectedRows() As Integer()
            Dim res As New List(Of Integer)
            For h = 0 To RowCount - 1
                If IsRowSelected(h) Then res.Add(h)
            Next
            Return res.ToArray()
        End Function

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property

        Private Sub SetSelected(rowHandle As Integer, value As Boolean)
            Dim f = SelectorField
            If f IsNot Nothing Then
                WriteValue(ItemAt(rowHandle), f, value)
            ElseIf value Then
                _selected.Add(KeyOf(ItemAt(rowHandle)))
            Else
                _selected.Remove(KeyOf(ItemAt(rowHandle)))
            End If
        End Sub

        Public Sub SelectRow(rowHandle As Integer)
            If Not OptionsSelection.MultiSelect OrElse Not IsDataRow(rowHandle) OrElse IsRowSelected(rowHandle) Then Return
            SetSelected(rowHandle, True)
            Presenter?.Invalidate()
            RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs(CollectionChangeAction.Add, rowHandle))
        End Sub

        Public Sub UnselectRow(rowHandle As Integer)
            If Not OptionsSelection.MultiSelect OrElse Not IsRowSelected(rowHandle) Then Return
            SetSelected(rowHandle, False)
            Presenter?.Invalidate()
            RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs(CollectionChangeAction.Remove, rowHandle))
        End Sub

        Public Sub SelectAll()
            If Not OptionsSelection.MultiSelect Then Return
            For h = 0 To RowCount - 1
                If Not IsRowSelected(h) Then SetSelected(h, True)
            Next
            Presenter?.Invalidate()
            RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs(CollectionChangeAction.Refresh, GridControl.InvalidRowHandle))
        End Sub

        Public Sub ClearSelection()
            If Not OptionsSelection.MultiSelect Then Return
            For h = 0 To RowCount - 1
                If IsRowSelected(h) Then SetSelected(h, False)
            Next
            _selected.Clear()
            Presenter?.Invalidate()
            RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs(CollectionChangeAction.Refresh, GridControl.InvalidRowHandle))
        End Sub

        Private Sub SelectionModeChanged()
            _selected.Clear()
            LayoutChanged()
        End Sub

#End Region

#Region "Filter, find and sort"

        ''' <summary>Filter in the grid's criteria language ([F] = 'x', &lt;&gt;, In, Like, Contains/StartsWith/EndsWith, IsNull, And/Or/Not).</summary>
        Public Property ActiveFilterString As String
            Get
                Return _filter
            End Get
            Set(value As String)
                value = If(value, "")
                If value = _filter Then Return
                _filter = value
                FilterChanged()
            End Set
        End Property

        Public Property FindFilterText As String
            Get
                Return _findText
            End Get
            Set(value As String)
                value = If(value, "")
                If value = _findText Then Return
                _findText = value
                FilterChanged()
            End Set
        End Property

        Public Sub ClearColumnsFilter()
            If _filter = "" AndAlso _findText = "" Then Return
            _filter = "" : _findText = ""
            FilterChanged()
        End Sub

        Private Sub FilterChanged()
            CloseEditor()
            ' Only a DataTable or DataView source gets ActiveFilterString and FindFilterText
            ' applied here. For a list or any other enumerable, RebuildItems ignores both and
            ' every row stays visible, unlike the real view, which filters any bound source.
            If _dv IsNot Nothing Then ApplyFilterAndSort()
            RaiseEvent ColumnFilterChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Turns the criteria language into DataView RowFilter syntax for the forms used.</summary>
        Friend Shared Function ToRowFilter(criteria As String) As String
            ' Only Contains, StartsWith, EndsWith, IsNullOrEmpty, IsNull, != and == are rewritten.
            ' Any other criteria operator or function is handed unchanged to DataView.RowFilter.
            ' If that syntax is rejected, ApplyFilterAndSort drops the view's own filter and keeps
            ' only the source's, whereas the real view parses the whole criteria language.
            If String.IsNullOrWhiteSpace(criteria) Then Return ""
            Dim s = criteria
            Dim arg = "(\[[^\]]+\])\s*,\s*('(?:[^']|'')*')"
            s = Regex.Replace(s, "Contains\(\s*" & arg & "\s*\)", Function(m) m.Groups(1).Value & " LIKE '%" & Inner(m.Groups(2).Value) & "%'", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "StartsWith\(\s*" & arg & "\s*\)", Function(m) m.Groups(1).Value & " LIKE '" & Inner(m.Groups(2).Value) & "%'", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "EndsWith\(\s*" & arg & "\s*\)", Function(m) m.Groups(1).Value & " LIKE '%" & Inner(m.Groups(2).Value) & "'", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "IsNullOrEmpty\(\s*(\[[^\]]+\])\s*\)", "($1 IS NULL OR $1 = '')", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "IsNull\(\s*(\[[^\]]+\])\s*\)", "$1 IS NULL", RegexOptions.IgnoreCase)
            s = s.Replace("!=", "<>").Replace("==", "=")
            Return s
        End Function

        Private Shared Function Inner(quoted As String) As String
            Return quoted.Substring(1, quoted.Length - 2).Replace("[", "[[]").Replace("%", "[%]").Replace("*", "[*]")
        End Function

        Private Shared Function CombineFilters(a As String, b As String) As String
            If String.IsNullOrWhiteSpace(a) Then Return If(b, "")
            If String.IsNullOrWhiteSpace(b) Then Return a
            Return "(" & a & ") AND (" & b & ")"
        End Function

        Private Function FindFilterExpression() As String
            ' The find panel text searches only DataTable or DataView sources, matching a LIKE on
            ' each visible column; other sources are never searched here. The real view searches
            ' its rows whatever the source.
            If String.IsNullOrWhiteSpace(_findText) OrElse _srcView Is Nothing Then Return ""
            Dim txt = _findText.Trim().Replace("'", "''").Replace("[", "[[]").Replace("%", "[%]").Replace("*", "[*]")
            Dim parts = VisibleColumns.Where(Function(c) HasField(c.FieldName)).
                Select(Function(c) "CONVERT([" & c.FieldName & "], 'System.String') LIKE '%" & txt & "%'").ToList()
            If parts.Count = 0 Then Return ""
            Return String.Join(" OR ", parts)
        End Function

        Friend Function SortOrderOf(c As GridColumn) As ColumnSortOrder
            For Each p In _sort
                If p.Key Is c Then Return p.Value
            Next
            Return ColumnSortOrder.None
        End Function

        Friend Function SortIndexOf(c As GridColumn) As Integer
            Return _sort.FindIndex(Function(p) p.Key Is c)
        End Function

        Friend Sub SetSortOrder(c As GridColumn, order As ColumnSortOrder)
            Dim i = SortIndexOf(c)
            If order = ColumnSortOrder.None Then
                If i < 0 Then Return
                _sort.RemoveAt(i)
            ElseIf i >= 0 Then
                If _sort(i).Value = order Then Return
                _sort(i) = New KeyValuePair(Of GridColumn, ColumnSortOrder)(c, order)
            Else
                _sort.Add(New KeyValuePair(Of GridColumn, ColumnSortOrder)(c, order))
            End If
            RefreshData()
            Presenter?.RefreshSortGlyphs()
        End Sub

        Public Sub ClearSorting()
            If _sort.Count = 0 Then Return
            _sort.Clear()
            RefreshData()
            Presenter?.RefreshSortGlyphs()
        End Sub

        Public ReadOnly Property SortedColumns As GridColumn()
            Get
                Return _sort.Select(Function(p) p.Key).ToArray()
            End Get
        End Property

#End Region

#Region "Columns"

        ''' <summary>The visible columns in their VisibleIndex order.</summary>
        Public Overridable ReadOnly Property VisibleColumns As List(Of GridColumn)
            Get
                Return Columns.Where(Function(c) c._vi >= 0).
                    Select(Function(c, i) New With {.C = c, .I = i}).
                    OrderBy(Function(x) x.C._vi).ThenBy(Function(x) x.I).
                    Select(Function(x) x.C).ToList()
            End Get
        End Property

        Friend Sub RenumberVisible()
            Dim i = 0
            For Each c In VisibleColumns
                c._vi = i
                i += 1
            Next
        End Sub

        Friend Sub MoveColumn(c As GridColumn, index As Integer)
            Dim vis = VisibleColumns
            vis.Remove(c)
            If index < 0 Then
                c._vi = -1
            Else
                vis.Insert(Math.Min(index, vis.Count), c)
            End If
            For i = 0 To vis.Count - 1
                vis(i)._vi = i
            Next
            LayoutChanged()
        End Sub

        Friend Sub ForgetColumn(c As GridColumn)
            If _focusedColumn Is c Then _focusedColumn = Nothing
            _sort.RemoveAll(Function(p) p.Key Is c)
        End Sub

        ''' <summary>A read-only view or column still opens its cell editors, read-only (their buttons still click).</summary>
        Friend Function CanShowEditor(c As GridColumn) As Boolean
            Return c IsNot Nothing AndAlso OptionsBehavior.Editable AndAlso c.OptionsColumn.AllowEdit
        End Function

        Friend Function CanEdit(c As GridColumn) As Boolean
            Return c IsNot Nothing AndAlso OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly AndAlso
                c.OptionsColumn.AllowEdit AndAlso Not c.OptionsColumn.ReadOnly
        End Function

        Friend Function IsCheckColumn(c As GridColumn) As Boolean
            If c.ColumnEdit IsNot Nothing Then Return TypeOf c.ColumnEdit Is DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
            Return _srcView IsNot Nothing AndAlso _srcView.Table.Columns.Contains(c.FieldName) AndAlso
                _srcView.Table.Columns(c.FieldName).DataType Is GetType(Boolean)
        End Function

        Friend Function IsNumericColumn(c As GridColumn) As Boolean
            If _srcView Is Nothing OrElse Not _srcView.Table.Columns.Contains(c.FieldName) Then Return False
            Dim t = _srcView.Table.Columns(c.FieldName).DataType
            Return t Is GetType(Decimal) OrElse t Is GetType(Double) OrElse t Is GetType(Single) OrElse
                t Is GetType(Integer) OrElse t Is GetType(Long) OrElse t Is GetType(Short)
        End Function

        ''' <summary>Sets each visible column's width to fit its caption and cell texts.</summary>
        Public Sub BestFitColumns()
            For Each c In VisibleColumns
                BestFitColumn(c, False)
            Next
            LayoutChanged()
        End Sub

        Friend Sub BestFitColumn(c As GridColumn, Optional relayout As Boolean = True)
            Dim f = If(Presenter IsNot Nothing, Presenter.Dgv.Font, Control.DefaultFont)
            Dim w = TextRenderer.MeasureText(c.GetCaption(), f).Width + 24
            ' This stub measures at most the first 500 rows and caps the width at 600 pixels. The
            ' real view takes its row limit from OptionsView.BestFitMaxRowCount.
            For h = 0 To Math.Min(RowCount, 500) - 1
                w = Math.Max(w, TextRenderer.MeasureText(GetRowCellDisplayText(h, c), f).Width + 12)
            Next
            c._width = Math.Min(w, 600)
            If relayout Then LayoutChanged()
        End Sub

#End Region

#Region "Summaries"

        ''' <summary>Sum/Count/Average/Min/Max of a field over the visible rows.</summary>
        Friend Function CalcSummary(item As GridSummaryItem, columnField As String) As Object
            Dim field = If(String.IsNullOrEmpty(item.FieldName), columnField, item.FieldName)
            Dim values As New List(Of Object)
            Dim total = RowCount
            For h = 0 To total - 1
                Dim v = GetRowCellValue(h, field)
                If v IsNot Nothing AndAlso v IsNot DBNull.Value Then values.Add(v)
            Next
            Select Case item.SummaryType
                Case SummaryItemType.Count
                    Return If(OptionsBehavior.SummariesIgnoreNullValues, values.Count, total)
                Case SummaryItemType.Sum, SummaryItemType.Average
                    Dim sum As Decimal = 0, n = 0
                    For Each v In values
                        Dim d As Decimal
                        If TypeOf v Is IConvertible AndAlso Decimal.TryParse(Convert.ToString(v, CultureInfo.CurrentCulture), NumberStyles.Any, CultureInfo.CurrentCulture, d) Then
                            sum += d : n += 1
                        End If
                    Next
                    If item.SummaryType = SummaryItemType.Sum Then Return sum
                    Return If(n = 0, CObj(Nothing), sum / n)
                Case SummaryItemType.Min, SummaryItemType.Max
                    If values.Count = 0 Then Return Nothing
                    Dim best = values(0)
                    For Each v In values
                        Dim r = CompareValues(v, best)
                        If (item.SummaryType = SummaryItemType.Min AndAlso r < 0) OrElse (item.SummaryType = SummaryItemType.Max AndAlso r > 0) Then best = v
                    Next
                    Return best
            End Select
            Return Nothing
        End Function

        ''' <summary>The footer text: each summary of the visible columns, formatted.</summary>
        Friend Function FooterText() As String
            Dim parts As New List(Of String)
            For Each c In VisibleColumns
                For Each s In c.Summary
                    If s.SummaryType = SummaryItemType.None Then Continue For
                    parts.Add(c.GetCaption() & ": " & s.GetDisplayText(s.SummaryValue))
                Next
            Next
            Return String.Join("    ", parts)
        End Function

#End Region

#Region "In-cell editor"

        Public ReadOnly Property ActiveEditor As BaseEdit
            Get
                Return _editor
            End Get
        End Property

        ''' <summary>Opens the focused cell's editor: the column's ColumnEdit.CreateEditor() placed over the cell (or the text box).</summary>
        Public Sub ShowEditor()
            Dim c = FocusedColumn
            If Presenter Is Nothing OrElse c Is Nothing OrElse Not IsDataRow(_focused) OrElse Not CanShowEditor(c) Then Return
            If _editor IsNot Nothing Then Return
            Dim ce As New CancelEventArgs
            RaiseEvent ShowingEditor(Me, ce)
            If ce.Cancel Then Return
            ' Columns without a ColumnEdit, and check columns, use the grid's own text cell
            ' editing. ActiveEditor stays Nothing during that edit, unlike the real view, whose
            ' ActiveEditor then returns its in-place text editor.
            If c.ColumnEdit Is Nothing OrElse IsCheckColumn(c) Then
                If CanEdit(c) Then Presenter.BeginTextEdit()
                Return
            End If
            Dim ed = c.ColumnEdit.CreateEditor()
            If Not CanEdit(c) Then ed.Properties.ReadOnly = True
            ed.EditValue = GetRowCellValue(_focused, c)
            _editor = ed : _editorRow = _focused : _editorColumn = c : _editorModified = False
            AddHandler ed.EditValueChanged, AddressOf EditorValueChanged
            AddHandler ed.KeyDown, AddressOf EditorKeyDown
            AddHandler ed.Leave, AddressOf EditorLeave
            Presenter.PlaceEditor(ed, _focused, c)
            RaiseEvent ShownEditor(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Raised before the grid's own text editor opens; False cancels it.</summary>
        Friend Function AllowTextEdit(c As GridColumn) As Boolean
            Dim ce As New CancelEventArgs
            RaiseEvent ShowingEditor(Me, ce)
            Return Not ce.Cancel
        End Function

        Private Sub EditorValueChanged(sender As Object, e As EventArgs)
            If _editorQuiet OrElse sender IsNot _editor Then Return
            _editorModified = True
            RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs(_editorRow, _editorColumn, _editor.EditValue))
        End Sub

        Private Sub EditorKeyDown(sender As Object, e As KeyEventArgs)
            If sender IsNot _editor Then Return
            If e.KeyCode = Keys.Enter Then
                CloseEditor()
                Presenter?.FocusGrid()
            ElseIf e.KeyCode = Keys.Escape Then
                HideEditor()
                Presenter?.FocusGrid()
            End If
        End Sub

        Private Sub EditorLeave(sender As Object, e As EventArgs)
            Dim ed = TryCast(sender, BaseEdit)
            If ed Is Nothing OrElse Presenter Is Nothing Then Return
            Presenter.Dgv.BeginInvoke(New Action(Sub()
                                                     If _editor Is ed AndAlso Not ed.ContainsFocus Then CloseEditor()
                                                 End Sub))
        End Sub

        ''' <summary>Writes the active editor's changed value to its cell.</summary>
        Public Function PostEditor() As Boolean
            If Presenter IsNot Nothing AndAlso Presenter.Dgv.IsCurrentCellInEditMode Then Presenter.Dgv.EndEdit()
            If _editor Is Nothing OrElse Not _editorModified Then Return True
            _editorModified = False
            Return PostUserValue(_editorRow, _editorColumn, _editor.EditValue)
        End Function

        Public Sub CloseEditor()
            PostEditor()
            HideEditor()
        End Sub

        Public Sub HideEditor()
            Presenter?.DiscardTextEdit()
            Dim ed = _editor
            If ed Is Nothing Then Return
            _editor = Nothing : _editorColumn = Nothing : _editorModified = False
            RemoveHandler ed.EditValueChanged, AddressOf EditorValueChanged
            RemoveHandler ed.KeyDown, AddressOf EditorKeyDown
            RemoveHandler ed.Leave, AddressOf EditorLeave
            ' The keyboard stays in the grid when the editor that had it goes (as after Enter or Tab).
            Dim hadFocus = ed.ContainsFocus
            If ed.Parent IsNot Nothing Then ed.Parent.Controls.Remove(ed)
            ed.Dispose()
            If hadFocus Then Presenter?.FocusGrid()
            Presenter?.Invalidate()
            RaiseEvent HiddenEditor(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Ends the edit of the focused row (posts the editor).</summary>
        Public Function UpdateCurrentRow() As Boolean
            CloseEditor()
            Dim drv = TryCast(ItemAt(_focused), DataRowView)
            If drv IsNot Nothing AndAlso drv.IsEdit Then drv.EndEdit()
            ' This stub always returns True, even when the editor's value failed validation or
            ' conversion and was not written. The real UpdateCurrentRow returns False when the row
            ' could not be posted.
            Return True
        End Function

#End Region

#Region "Layout"

        ''' <summary>Saves column order, width, visibility and sort as a small XML document.</summary>
        Public Overrides Sub SaveLayoutToStream(stream As Stream)
            ' Only each column's name, field, visible index, width and sort order are written,
            ' under a GridLayout root. The real view writes its own, much fuller layout XML,
            ' including filter, options, appearance and more.
            Dim doc As New XmlDocument
            Dim root = doc.CreateElement("GridLayout")
            root.SetAttribute("View", Name)
            doc.AppendChild(root)
            For Each c In Columns
                Dim el = doc.CreateElement("Column")
                el.SetAttribute("Name", c.Name)
                el.SetAttribute("FieldName", c.FieldName)
                el.SetAttribute("VisibleIndex", c.VisibleIndex.ToString(CultureInfo.InvariantCulture))
                el.SetAttribute("Width", c.Width.ToString(CultureInfo.InvariantCulture))
                el.SetAttribute("SortOrder", c.SortOrder.ToString())
                root.AppendChild(el)
            Next
            doc.Save(stream)
        End Sub

        Public Overrides Sub RestoreLayoutFromStream(stream As Stream)
            Dim doc As New XmlDocument
            doc.Load(stream)
            If doc.DocumentElement Is Nothing Then Return
            Dim order As New List(Of KeyValuePair(Of Integer, GridColumn))
            InitLevel += 1
            Try
                For Each el As XmlElement In doc.DocumentElement.SelectNodes("Column")
                    Dim c = Columns.FirstOrDefault(Function(x) x.Name <> "" AndAlso x.Name = el.GetAttribute("Name"))
                    If c Is Nothing Then c = Columns.ColumnByFieldName(el.GetAttribute("FieldName"))
                    If c Is Nothing Then Continue For
                    Dim w As Integer
                    If Integer.TryParse(el.GetAttribute("Width"), w) Then c._width = w
                    Dim vi As Integer
                    If Integer.TryParse(el.GetAttribute("VisibleIndex"), vi) Then
                        c._vi = -1
                        If vi >= 0 Then order.Add(New KeyValuePair(Of Integer, GridColumn)(vi, c))
                    End If
                    Dim so As ColumnSortOrder
                    If [Enum].TryParse(el.GetAttribute("SortOrder"), so) Then
                        If so = ColumnSortOrder.None Then _sort.RemoveAll(Function(p) p.Key Is c) Else SetSortOrderQuiet(c, so)
                    End If
                Next
                For Each p In order.OrderBy(Function(x) x.Key)
                    p.Value._vi = p.Key
                Next
                RenumberVisible()
            Finally
                InitLevel -= 1
            End Try
            RefreshData()
            LayoutChanged()
        End Sub

        Private Sub SetSortOrderQuiet(c As GridColumn, so As ColumnSortOrder)
            Dim i = SortIndexOf(c)
            Dim p = New KeyValuePair(Of GridColumn, ColumnSortOrder)(c, so)
            If i >= 0 Then _sort(i) = p Else _sort.Add(p)
        End Sub

#End Region

        Friend Overrides Sub GetExportTable(headers As List(Of String), rows As List(Of String()))
            Dim cols = VisibleColumns
            headers.AddRange(cols.Select(Function(c) c.GetCaption()))
            For h = 0 To RowCount - 1
                Dim hh = h
                rows.Add(cols.Select(Function(c) GetRowCellDisplayText(hh, c)).ToArray())
            Next
        End Sub

        ' Hooks for the display; GridView raises its own events from them.
        Friend Overridable Sub OnRowStyle(rowHandle As Integer, appearance As AppearanceObject)
        End Sub
        Friend Overridable Sub OnRowCellStyle(rowHandle As Integer, column As GridColumn, value As Object, appearance As AppearanceObject)
        End Sub
        Friend Overridable Sub OnCustomDrawRowIndicator(e As RowIndicatorCustomDrawEventArgs)
        End Sub
        Friend Overridable Sub OnPopupMenuShowing(e As PopupMenuShowingEventArgs)
        End Sub
        Friend Overridable Sub OnRowClick(e As RowClickEventArgs)
        End Sub

        ''' <summary>What lies under a point given in GridControl client coordinates.</summary>
        Public Function CalcHitInfo(pt As Point) As GridHitInfo
            Dim hi As New GridHitInfo With {.View = Me, .HitPoint = pt}
            If Presenter Is Nothing Then Return hi
            Return Presenter.HitInfo(pt, hi)
        End Function

    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    ''' <summary>The table view: the ColumnView's rows shown in rows and columns, with its row/cell style and indicator events.</summary>
    Public Class GridView
        Inherits ColumnView

        Private _customForm As Form

        Public Sub New()
        End Sub

        Public Sub New(grid As GridControl)
            GridControl = grid
        End Sub

        Public ReadOnly Property Appearance As New GridViewAppearances
        Public Property IndicatorWidth As Integer = -1
        Public Property LevelIndent As Integer = -1
        Public Property PreviewIndent As Integer = -1
        Public Property PreviewFieldName As String = ""
        Public Property RowHeight As Integer = -1
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property RowSeparatorHeight As Integer
        Public Property FocusRectStyle As DrawFocusRectStyle = DrawFocusRectStyle.CellFocus
        Public Property CustomizationFormBounds As Rectangle

        Public Event RowCellStyle As RowCellStyleEventHandler
        Public Event RowStyle As RowStyleEventHandler
        Public Event CustomDrawRowIndicator As RowIndicatorCustomDrawEventHandler
        Public Event PopupMenuShowing As PopupMenuShowingEventHandler
        Public Event RowClick As RowClickEventHandler

        Friend Overrides Sub OnRowStyle(rowHandle As Integer, appearance As AppearanceObject)
            RaiseEvent RowStyle(Me, New RowStyleEventArgs(rowHandle, appearance))
        End Sub
        Friend Overrides Sub OnRowCellStyle(rowHandle As Integer, column As GridColumn, value As Object, appearance As AppearanceObject)
            RaiseEvent RowCellStyle(Me, New RowCellStyleEventArgs(rowHandle, column, value, appearance))
        End Sub
        Friend Overrides Sub OnCustomDrawRowIndicator(e As RowIndicatorCustomDrawEventArgs)
            RaiseEvent CustomDrawRowIndicator(Me, e)
        End Sub
        Friend Overrides Sub OnPopupMenuShowing(e As PopupMenuShowingEventArgs)
            RaiseEvent PopupMenuShowing(Me, e)
            ' The column header menu: its Column Chooser shows hidden columns.
            If e.Allow AndAlso e.MenuType = GridMenuType.Column AndAlso GridControl IsNot Nothing Then
                ' This stub's header menu has a single Column Chooser item. The real column header
                ' menu also offers sorting, grouping, best fit and filter commands.
                Dim m As New ContextMenuStrip
                m.Items.Add("Column Chooser", Nothing, Sub() ShowCustomization())
                m.Show(GridControl, e.Point)
            End If
        End Sub
        Friend Overrides Sub OnRowClick(e As RowClickEventArgs)
            RaiseEvent RowClick(Me, e)
        End Sub

        Public ReadOnly Property GroupCount As Integer
            Get
                ' Grouping is not implemented in this stub: the count is fixed at 0, and
                ' ExpandAllGroups and CollapseAllGroups do nothing. The real GridView groups rows
                ' by its grouped columns.
                Return 0
            End Get
        End Property

        Public Sub ExpandAllGroups()
        End Sub

        Public Sub CollapseAllGroups()
        End Sub

        ''' <summary>Shows a small window listing the columns; checking one shows it.</summary>
        Public Sub ShowCustomization()
            If _customForm IsNot Nothing AndAlso Not _customForm.IsDisposed Then _customForm.Activate() : Return
            ' This stub lists every column allowed in the form, visible or not, as check boxes
            ' that toggle visibility. The real Customization Form lists only hidden columns, and a
            ' column is shown by dragging it onto the header.
            Dim f As New Form With {.Text = "Customization", .FormBorderStyle = FormBorderStyle.SizableToolWindow,
                .ShowInTaskbar = False, .StartPosition = FormStartPosition.Manual, .Size = New Size(250, 350)}
            If Not CustomizationFormBounds.IsEmpty Then f.Bounds = CustomizationFormBounds
            Dim list As New CheckedListBox With {.Dock = DockStyle.Fill, .CheckOnClick = True}
            Dim cols = Columns.Where(Function(c) c.OptionsColumn.ShowInCustomizationForm).ToList()
            For Each c In cols
                list.Items.Add(c.GetCaption(), c.Visible)
            Next
            AddHandler list.ItemCheck, Sub(s, e) cols(e.Index).Visible = (e.NewValue = CheckState.Checked)
            f.Controls.Add(list)
            AddHandler f.FormClosed, Sub() _customForm = Nothing
            _customForm = f
            f.Show(If(GridControl IsNot Nothing, GridControl.FindForm(), Nothing))
        End Sub

        Public Sub ColumnsCustomization()
            ShowCustomization()
        End Sub

    End Class

End Namespace
