' Stand-in for DevExpress.XtraPivotGrid: PivotGridControl and its fields; computes the cross table (row fields x column fields, data-field sums) and shows it in a DataGridView.
Imports System.Collections.ObjectModel
Imports System.Globalization
Imports System.IO
Imports System.Xml
Imports DevExpress.Data.PivotGrid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.Data.PivotGrid
    Public Enum PivotSummaryType
        Count
        Sum
        Min
        Max
        Average
    End Enum
End Namespace

Namespace DevExpress.XtraPivotGrid

    Public Enum PivotArea
        RowArea
        ColumnArea
        FilterArea
        DataArea
    End Enum

    Public Enum PivotDataProcessingEngine
        [Default]
        Legacy
        Optimized
        LegacyOptimized
    End Enum

    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class PivotGridField
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(fieldName As String, area As PivotArea)
            Me.FieldName = fieldName
            Me.Area = area
        End Sub

        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Area As PivotArea = PivotArea.FilterArea
        Public Property AreaIndex As Integer = -1
        Public Property Visible As Boolean = True
        ''' <summary>
        ''' Width is saved in layouts but never applied to a grid column in this stub; DevExpress
        ''' uses it as the field's column width.
        ''' </summary>
        Public Property Width As Integer = 100
        Public Property Tag As Object
        Public Property SummaryType As PivotSummaryType = PivotSummaryType.Sum
        Public Property FieldEdit As RepositoryItem
        Public ReadOnly Property CellFormat As New FormatInfo
        Public ReadOnly Property ValueFormat As New FormatInfo

        Public ReadOnly Property HeaderDisplayText As String
            Get
                Return If(String.IsNullOrEmpty(Caption), FieldName, Caption)
            End Get
        End Property
    End Class

    Public Class PivotGridFieldCollection
        Inherits Collection(Of PivotGridField)
        Private ReadOnly _owner As PivotGridControl
        Friend Sub New(owner As PivotGridControl)
            _owner = owner
        End Sub
        Public Sub AddRange(fields As PivotGridField())
            For Each f In fields
                Add(f)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(fieldName As String) As PivotGridField
            Get
                Return Me.FirstOrDefault(Function(f) String.Equals(f.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, item As PivotGridField)
            MyBase.InsertItem(index, item)
            _owner.RefreshData()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _owner.RefreshData()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _owner.RefreshData()
        End Sub
    End Class

    ''' <summary>
    ''' DataProcessingEngine is only stored; whatever it is set to, RefreshData computes the table
    ''' the same way.
    ''' </summary>
    Public Class PivotGridOptionsData
        Public Property DataProcessingEngine As PivotDataProcessingEngine = PivotDataProcessingEngine.Default
    End Class

    Public Class PivotGridOptionsView
        Friend Changed As Action
        Private _colGrand As Boolean = True, _rowGrand As Boolean = True
        ''' <summary>The grand-total row and column; a change rebuilds the table.</summary>
        Public Property ShowColumnGrandTotals As Boolean
            Get
                Return _colGrand
            End Get
            Set(value As Boolean)
                _colGrand = value
                Changed?.Invoke()
            End Set
        End Property
        Public Property ShowRowGrandTotals As Boolean
            Get
                Return _rowGrand
            End Get
            Set(value As Boolean)
                _rowGrand = value
                Changed?.Invoke()
            End Set
        End Property
        ''' <summary>
        ''' ShowColumnTotals and the line options are only stored and raise no Changed; only the two
        ''' grand-total options above rebuild the table.
        ''' </summary>
        Public Property ShowColumnTotals As Boolean = True
        Public Property ShowVertLines As Boolean = True
        Public Property ShowHorzLines As Boolean = True
    End Class

    Public Class PivotGridOptionsPrint
        Public Property PrintHorzLines As Boolean = True
        Public Property PrintVertLines As Boolean = True
    End Class

    ''' <summary>
    ''' The pivot: rows grouped by the visible row-area fields, columns by the column-area fields, each cell the
    ''' summary (Sum by default) of every data-area field. The table is rebuilt whenever data or fields change.
    ''' </summary>
    Public Class PivotGridControl
        Inherits UserControl
        Implements ISupportInitialize

        Private ReadOnly _dgv As DataGridView
        Private _ds As Object
        Private _member As String = ""
        Private _init As Integer
        Private _cellFields As New List(Of PivotGridField)
        Private _table As New DataTable

        Public Sub New()
            Fields = New PivotGridFieldCollection(Me)
            OptionsView.Changed = AddressOf RefreshData
            _dgv = New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                .AllowUserToDeleteRows = False, .RowHeadersVisible = False, .BackgroundColor = SystemColors.Window,
                .SelectionMode = DataGridViewSelectionMode.CellSelect, .AutoGenerateColumns = True}
            AddHandler _dgv.CellFormatting, AddressOf CellFormatting
            AddHandler _dgv.DataError, Sub(s, e) e.ThrowException = False
            Controls.Add(_dgv)
            Size = New Size(400, 200)
        End Sub

        Public ReadOnly Property Fields As PivotGridFieldCollection
        Public ReadOnly Property OptionsData As New PivotGridOptionsData
        Public ReadOnly Property OptionsView As New PivotGridOptionsView
        Public ReadOnly Property OptionsPrint As New PivotGridOptionsPrint
        Public Property MenuManager As Object

        Public Property DataSource As Object
            Get
                Return _ds
            End Get
            Set(value As Object)
                _ds = value
                RefreshData()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _member
            End Get
            Set(value As String)
                _member = If(value, "")
                RefreshData()
            End Set
        End Property

        ''' <summary>The computed cross table (raw values; cells are formatted by their data field's CellFormat).</summary>
        Public ReadOnly Property ResultTable As DataTable
            Get
                Return _table
            End Get
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                Return _table.Rows.Count
            End Get
        End Property

        Public ReadOnly Property ColumnCount As Integer
            Get
                Return _cellFields.Count
            End Get
        End Property

        ''' <summary>A data cell: columnIndex counts the value columns (after the row-field columns).</summary>
        Public Function GetCellValue(columnIndex As Integer, rowIndex As Integer) As Object
            Dim first = _table.Columns.Count - _cellFields.Count
            If rowIndex < 0 OrElse rowIndex >= _table.Rows.Count OrElse columnIndex < 0 OrElse columnIndex >= _cellFields.Count Then Return Nothing
            Dim v = _table.Rows(rowIndex)(first + columnIndex)
            Return If(v Is DBNull.Value, Nothing, v)
        End Function

        Private Function AreaFields(area As PivotArea) As List(Of PivotGridField)
            Return Fields.Where(Function(f) f.Visible AndAlso f.Area = area).
                Select(Function(f, i) New With {.F = f, .I = i}).
                OrderBy(Function(x) If(x.F.AreaIndex < 0, Integer.MaxValue, x.F.AreaIndex)).ThenBy(Function(x) x.I).
                Select(Function(x) x.F).ToList()
        End Function

        Private Function SourceItems() As List(Of Object)
            Dim res As New List(Of Object)
            Dim src = _ds
            Dim ds = TryCast(src, DataSet)
            If ds IsNot Nothing Then src = If(_member <> "" AndAlso ds.Tables.Contains(_member), ds.Tables(_member), If(ds.Tables.Count > 0, ds.Tables(0), Nothing))
            Dim ls = TryCast(src, IListSource)
            If ls IsNot Nothing Then src = ls.GetList()
            Dim en = TryCast(src, IEnumerable)
            If en Is Nothing OrElse TypeOf src Is String Then Return res
            For Each o In en
                res.Add(o)
            Next
            Return res
        End Function

        Private Shared Function KeyText(field As PivotGridField, v As Object) As String
            If v Is Nothing OrElse v Is DBNull.Value Then Return ""
            If Not field.ValueFormat.IsEmpty Then Return field.ValueFormat.GetDisplayText(v)
            If field.FieldEdit IsNot Nothing Then Return field.FieldEdit.GetDisplayText(v)
            If TypeOf v Is Date Then Return CDate(v).ToString("d")
            Return Convert.ToString(v, CultureInfo.CurrentCulture)
        End Function

        Private Shared Function Summarize(field As PivotGridField, values As List(Of Object)) As Object
            Dim nonNull = values.Where(Function(v) v IsNot Nothing AndAlso v IsNot DBNull.Value).ToList()
            If field.SummaryType = PivotSummaryType.Count Then Return nonNull.Count
            If nonNull.Count = 0 Then Return DBNull.Value
            Dim nums As New List(Of Decimal)
            For Each v In nonNull
                Dim d As Decimal
                If TypeOf v Is String OrElse Not Decimal.TryParse(Convert.ToString(v, CultureInfo.InvariantCulture), NumberStyles.Any, CultureInfo.InvariantCulture, d) Then
                    ' text in the data area: its largest value (one currency code stays readable)
                    Return nonNull.Select(Function(x) Convert.ToString(x, CultureInfo.CurrentCulture)).Max()
                End If
                nums.Add(d)
            Next
            Select Case field.SummaryType
                Case PivotSummaryType.Min : Return nums.Min()
                Case PivotSummaryType.Max : Return nums.Max()
                Case PivotSummaryType.Average : Return nums.Average()
                Case Else : Return nums.Sum()
            End Select
        End Function

        ''' <summary>Rebuilds the cross table from the data source and the fields.</summary>
        Public Sub RefreshData()
            ' DevExpress draws nested field-value headers with per-group totals; this stub builds
            ' one flat DataTable with a text column per row field and one value column per column
            ' key and data field, multi-field headers joined with " | ", and no subtotals: row
            ' field Region, column field Kind with values A and B and one data field give columns
            ' Region, A, B, Grand Total.
            If _init > 0 Then Return
            Dim rowF = AreaFields(PivotArea.RowArea)
            Dim colF = AreaFields(PivotArea.ColumnArea)
            Dim dataF = AreaFields(PivotArea.DataArea)
            Dim items = SourceItems()
            Dim read = Function(o As Object, f As PivotGridField) DevExpress.XtraGrid.Views.Base.ColumnView.ReadValue(o, f.FieldName)
            Dim tupleOf = Function(o As Object, fs As List(Of PivotGridField)) String.Join(ChrW(31), fs.Select(Function(f) KeyText(f, read(o, f))))
            Dim cmp = StringComparer.CurrentCulture
            ' Keys are sorted as display text, not as values, so numbers 9 and 10 come out as 10
            ' then 9 and dates follow their short-date text, where DevExpress sorts field values
            ' by value.
            Dim rowKeys = items.Select(Function(o) tupleOf(o, rowF)).Distinct().OrderBy(Function(k) k, cmp).ToList()
            Dim colKeys = If(colF.Count = 0, New List(Of String) From {""}, items.Select(Function(o) tupleOf(o, colF)).Distinct().OrderBy(Function(k) k, cmp).ToList())
            Dim t As New DataTable("Pivot")
            For Each f In rowF
                t.Columns.Add(UniqueName(t, f.HeaderDisplayText), GetType(String))
            Next
            _cellFields = New List(Of PivotGridField)
            Dim cellKeys As New List(Of KeyValuePair(Of String, PivotGridField))
            Dim addValueColumn = Sub(colKey As String, f As PivotGridField, header As String)
                                     t.Columns.Add(UniqueName(t, header), GetType(Object))
                                     _cellFields.Add(f)
                                     cellKeys.Add(New KeyValuePair(Of String, PivotGridField)(colKey, f))
                                 End Sub
            For Each ck In colKeys
                Dim colText = ck.Replace(ChrW(31), " | ")
                If dataF.Count = 0 AndAlso colF.Count > 0 Then addValueColumn(ck, Nothing, colText)
                For Each f In dataF
                    addValueColumn(ck, f, If(colF.Count = 0, f.HeaderDisplayText, If(dataF.Count = 1, colText, colText & " - " & f.HeaderDisplayText)))
                Next
            Next
            If colF.Count > 0 AndAlso OptionsView.ShowRowGrandTotals Then
                For Each f In dataF
                    addValueColumn(Nothing, f, If(dataF.Count = 1, "Grand Total", "Grand Total - " & f.HeaderDisplayText))
                Next
            End If
            Dim groups = items.GroupBy(Function(o) tupleOf(o, rowF)).ToDictionary(Function(g) g.Key, Function(g) g.ToList())
            Dim addRow = Sub(rowKey As String, rowItems As List(Of Object), label As String)
                             Dim r = t.NewRow()
                             Dim parts = rowKey.Split(ChrW(31))
                             For i = 0 To rowF.Count - 1
                                 r(i) = If(label IsNot Nothing, If(i = 0, label, ""), If(i < parts.Length, parts(i), ""))
                             Next
                             For i = 0 To cellKeys.Count - 1
                                 Dim ck = cellKeys(i)
                                 If ck.Value Is Nothing Then Continue For
                                 Dim cellItems = If(ck.Key Is Nothing OrElse colF.Count = 0, rowItems, rowItems.Where(Function(o) tupleOf(o, colF) = ck.Key).ToList())
                                 If cellItems.Count = 0 Then Continue For
                                 r(rowF.Count + i) = Summarize(ck.Value, cellItems.Select(Function(o) read(o, ck.Value)).ToList())
                             Next
                             t.Rows.Add(r)
                         End Sub
            For Each rk In rowKeys
                addRow(rk, groups(rk), Nothing)
            Next
            If rowF.Count > 0 AndAlso dataF.Count > 0 AndAlso OptionsView.ShowColumnGrandTotals AndAlso items.Count > 0 Then addRow("", items, "Grand Total")
            _table = t
            _dgv.DataSource = Nothing
            _dgv.Columns.Clear()
            _dgv.DataSource = _table
        End Sub

        Private Shared Function UniqueName(t As DataTable, name As String) As String
            Dim n = If(String.IsNullOrEmpty(name), "Column", name)
            Dim candidate = n
            Dim i = 2
            While t.Columns.Contains(candidate)
                candidate = n & " (" & i & ")"
                i += 1
            End While
            Return candidate
        End Function

        Private Function CellText(colIndex As Integer, v As Object) As String
            If v Is Nothing OrElse v Is DBNull.Value Then Return ""
            Dim first = _table.Columns.Count - _cellFields.Count
            Dim f = If(colIndex >= first AndAlso colIndex - first < _cellFields.Count, _cellFields(colIndex - first), Nothing)
            If f IsNot Nothing AndAlso Not f.CellFormat.IsEmpty Then Return f.CellFormat.GetDisplayText(v)
            Return Convert.ToString(v, CultureInfo.CurrentCulture)
        End Function

        Private Sub CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            e.Value = CellText(e.ColumnIndex, e.Value)
            e.FormattingApplied = True
            If e.ColumnIndex >= _table.Columns.Count - _cellFields.Count Then e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        End Sub

        Private Sub GetExportTable(headers As List(Of String), rows As List(Of String()))
            For Each c As DataColumn In _table.Columns
                headers.Add(c.ColumnName)
            Next
            For Each r As DataRow In _table.Rows
                rows.Add(Enumerable.Range(0, _table.Columns.Count).Select(Function(i) CellText(i, r(i))).ToArray())
            Next
        End Sub

        Private Sub Export(filePath As String, kind As String)
            Dim headers As New List(Of String)
            Dim rows As New List(Of String())
            GetExportTable(headers, rows)
            XtraPrinting.ExportWriter.Write(filePath, kind, Name, headers, rows)
        End Sub

        Public Sub ExportToXlsx(filePath As String)
            Export(filePath, "xlsx")
        End Sub
        Public Sub ExportToXls(filePath As String)
            Export(filePath, "xls")
        End Sub
        Public Sub ExportToCsv(filePath As String)
            Export(filePath, "csv")
        End Sub
        Public Sub ExportToText(filePath As String)
            Export(filePath, "txt")
        End Sub
        Public Sub ExportToHtml(filePath As String)
            Export(filePath, "html")
        End Sub
        Public Sub ExportToPdf(filePath As String)
            Export(filePath, "pdf")
        End Sub

        ''' <summary>
        ''' Print preview and printing do nothing in this stub; DevExpress opens a preview window or
        ''' sends the pivot to a printer.
        ''' </summary>
        Public Sub ShowPrintPreview()
        End Sub
        Public Sub ShowRibbonPrintPreview()
        End Sub
        Public Sub Print()
        End Sub

        Public Sub BestFit()
            _dgv.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        End Sub

        ''' <summary>Saves each field's area, position, visibility and width as a small XML document.</summary>
        Public Sub SaveLayoutToXml(xmlFile As String)
            ' This writes a PivotLayout document of Field elements, not the DevExpress layout
            ' format, so layout files are not interchangeable with DevExpress; only area, area
            ' index, visibility and width are kept, not captions, sorting or formats.
            Dim doc As New XmlDocument
            Dim root = doc.CreateElement("PivotLayout")
            doc.AppendChild(root)
            For Each f In Fields
                Dim el = doc.CreateElement("Field")
                el.SetAttribute("Name", f.Name)
                el.SetAttribute("FieldName", f.FieldName)
                el.SetAttribute("Area", f.Area.ToString())
                el.SetAttribute("AreaIndex", f.AreaIndex.ToString(CultureInfo.InvariantCulture))
                el.SetAttribute("Visible", f.Visible.ToString())
                el.SetAttribute("Width", f.Width.ToString(CultureInfo.InvariantCulture))
                root.AppendChild(el)
            Next
            doc.Save(xmlFile)
        End Sub

        Public Sub RestoreLayoutFromXml(xmlFile As String)
            If Not File.Exists(xmlFile) Then Return
            Dim doc As New XmlDocument
            doc.Load(xmlFile)
            If doc.DocumentElement Is Nothing Then Return
            For Each el As XmlElement In doc.DocumentElement.SelectNodes("Field")
                Dim f = Fields.FirstOrDefault(Function(x) x.Name <> "" AndAlso x.Name = el.GetAttribute("Name"))
                If f Is Nothing Then f = Fields(el.GetAttribute("FieldName"))
                If f Is Nothing Then Continue For
                Dim a As PivotArea, i As Integer, v As Boolean, w As Integer
                If [Enum].TryParse(el.GetAttribute("Area"), a) Then f.Area = a
                If Integer.TryParse(el.GetAttribute("AreaIndex"), i) Then f.AreaIndex = i
                If Boolean.TryParse(el.GetAttribute("Visible"), v) Then f.Visible = v
                If Integer.TryParse(el.GetAttribute("Width"), w) Then f.Width = w
            Next
            RefreshData()
        End Sub

        ''' <summary>A small window listing the fields; checking one shows it, the list picks its area.</summary>
        Public Sub ShowCustomization()
            ' DevExpress shows a drag-and-drop field list; this stub shows a grid of check boxes
            ' and area choices, applied to Fields by row order only when the window closes.
            Dim f As New Form With {.Text = "PivotGrid Field List", .FormBorderStyle = FormBorderStyle.SizableToolWindow,
                .ShowInTaskbar = False, .Size = New Size(300, 400), .StartPosition = FormStartPosition.CenterParent}
            Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .RowHeadersVisible = False,
                .AutoGenerateColumns = False}
            grid.Columns.Add(New DataGridViewCheckBoxColumn With {.HeaderText = "", .Width = 30})
            grid.Columns.Add(New DataGridViewTextBoxColumn With {.HeaderText = "Field", .ReadOnly = True, .Width = 140})
            Dim areaCol As New DataGridViewComboBoxColumn With {.HeaderText = "Area", .Width = 100}
            areaCol.Items.AddRange([Enum].GetNames(GetType(PivotArea)))
            grid.Columns.Add(areaCol)
            For Each fld In Fields
                grid.Rows.Add(fld.Visible, fld.HeaderDisplayText, fld.Area.ToString())
            Next
            AddHandler f.FormClosed, Sub()
                                         For i = 0 To Math.Min(grid.Rows.Count, Fields.Count) - 1
                                             Fields(i).Visible = CBool(grid.Rows(i).Cells(0).Value)
                                             Dim a As PivotArea
                                             If [Enum].TryParse(CStr(grid.Rows(i).Cells(2).Value), a) Then Fields(i).Area = a
                                         Next
                                         RefreshData()
                                     End Sub
            f.Controls.Add(grid)
            f.Show(FindForm())
        End Sub

        Public Sub BeginUpdate()
            _init += 1
        End Sub

        Public Sub EndUpdate()
            If _init > 0 Then _init -= 1
            RefreshData()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _init > 0 Then _init -= 1
            RefreshData()
        End Sub
    End Class

End Namespace
