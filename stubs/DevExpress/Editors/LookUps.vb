' Stand-in for the DevExpress combo and lookup editors: ComboBoxEdit, LookUpEdit, GridLookUpEdit, SearchLookUpEdit and their repository items.
Imports System.Collections.ObjectModel
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors.Controls

    Public Class ComboBoxItemCollection
        Inherits Collection(Of Object)

        Public Event Changed As EventHandler
        Private _updating As Integer

        Private Sub OnChanged()
            If _updating = 0 Then RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Sub AddRange(items As Object())
            BeginUpdate()
            For Each i In items
                Add(i)
            Next
            EndUpdate()
        End Sub

        Public Sub BeginUpdate()
            _updating += 1
        End Sub

        Public Sub EndUpdate()
            _updating = Math.Max(0, _updating - 1)
            OnChanged()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub
    End Class

    Public Class LookUpColumnInfo
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String)
            Me.FieldName = fieldName
        End Sub
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName : Me.Caption = caption
        End Sub
        Public Sub New(fieldName As String, width As Integer)
            Me.FieldName = fieldName : Me.Width = width
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer)
            Me.FieldName = fieldName : Me.Caption = caption : Me.Width = width
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String,
                       visible As Boolean, alignment As HorzAlignment, sortOrder As DevExpress.Data.ColumnSortOrder,
                       allowSort As DefaultBoolean)
            Me.FieldName = fieldName : Me.Caption = caption : Me.Width = width : Me.Visible = visible
            Me.FormatType = formatType : Me.FormatString = formatString : Me.Alignment = alignment
            Me.SortOrder = sortOrder : Me.AllowSort = allowSort
        End Sub

        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 20
        Public Property Visible As Boolean = True
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Property Alignment As HorzAlignment
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
        Public Property AllowSort As DefaultBoolean
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits Collection(Of LookUpColumnInfo)

        Public Sub AddRange(columns As LookUpColumnInfo())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(fieldName As String) As LookUpColumnInfo
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Enum BestFitMode
        None
        BestFit
        BestFitResizePopup
    End Enum

    Public Enum SearchMode
        OnlyInPopup
        AutoComplete
        AutoFilter
        AutoSearch
    End Enum

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Reads rows and fields of any data source the module binds (DataTable, DataView, lists), field names without regard to case.</summary>
    Friend Module DataSourceReader

        Function GetList(dataSource As Object) As IList
            If dataSource Is Nothing Then Return New Object() {}
            If TypeOf dataSource Is DataTable Then Return DirectCast(dataSource, DataTable).DefaultView
            If TypeOf dataSource Is DataSet Then
                Dim ds = DirectCast(dataSource, DataSet)
                If ds.Tables.Count > 0 Then Return ds.Tables(0).DefaultView
                Return New Object() {}
            End If
            Dim ls = TryCast(dataSource, IListSource)
            If ls IsNot Nothing Then Return ls.GetList()
            Dim l = TryCast(dataSource, IList)
            If l IsNot Nothing Then Return l
            Dim en = TryCast(dataSource, IEnumerable)
            If en IsNot Nothing Then Return en.Cast(Of Object)().ToList()
            Return New Object() {}
        End Function

        Function GetField(row As Object, field As String) As Object
            If row Is Nothing OrElse String.IsNullOrEmpty(field) Then Return row
            Dim drv = TryCast(row, DataRowView)
            If drv IsNot Nothing Then row = drv.Row
            Dim dr = TryCast(row, DataRow)
            If dr IsNot Nothing Then
                If Not dr.Table.Columns.Contains(field) Then Return Nothing
                If dr.RowState = DataRowState.Deleted Then Return Nothing
                Dim v = dr(field)
                Return If(v Is DBNull.Value, Nothing, v)
            End If
            Dim dict = TryCast(row, IDictionary)
            If dict IsNot Nothing Then
                For Each k In dict.Keys
                    If String.Equals(CStr(k), field, StringComparison.OrdinalIgnoreCase) Then Return dict(k)
                Next
                Return Nothing
            End If
            Dim p = TypeDescriptor.GetProperties(row).Find(field, True)
            If p IsNot Nothing Then Return p.GetValue(row)
            Return Nothing
        End Function

        ''' <summary>Key comparison: equal values, equal numbers of any type, or equal texts.</summary>
        Function SameKey(a As Object, b As Object) As Boolean
            If a Is DBNull.Value Then a = Nothing
            If b Is DBNull.Value Then b = Nothing
            If a Is Nothing OrElse b Is Nothing Then Return a Is Nothing AndAlso b Is Nothing
            If a.Equals(b) Then Return True
            If IsNumber(a) AndAlso IsNumber(b) Then Return Convert.ToDecimal(a) = Convert.ToDecimal(b)
            Return String.Equals(Convert.ToString(a, CultureInfo.InvariantCulture).TrimEnd(),
                                 Convert.ToString(b, CultureInfo.InvariantCulture).TrimEnd(), StringComparison.Ordinal)
        End Function

        Private Function IsNumber(v As Object) As Boolean
            Select Case Type.GetTypeCode(v.GetType())
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Decimal, TypeCode.Double, TypeCode.Single
                    Return True
            End Select
            Return False
        End Function
    End Module

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase

        Public Sub New()
            AddHandler Items.Changed, Sub() OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Items As New ComboBoxItemCollection
        ''' <summary>
        ''' DropDownRows, Sorted, AutoComplete and CycleOnDblClick are only stored, and nothing in
        ''' this stub reads them. The list is never sorted, shortened or auto-completed from them.
        ''' In DevExpress, Sorted orders the items, DropDownRows sets how many rows the drop-down
        ''' shows, and AutoComplete completes typed text from the items.
        ''' </summary>
        Public Property DropDownRows As Integer = 7
        Public Property Sorted As Boolean
        Public Property AutoComplete As Boolean = True
        Public Property CycleOnDblClick As Boolean = True
        Public Property HighlightedItemStyle As Object

        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler

        Friend Sub RaiseSelectedIndexChanged(sender As Object)
            RaiseEvent SelectedIndexChanged(sender, EventArgs.Empty)
            RaiseEvent SelectedValueChanged(sender, EventArgs.Empty)
        End Sub

        Public Overrides Function CreateEditor() As BaseEdit
            Return AttachCopy(New ComboBoxEdit)
        End Function
    End Class

    ''' <summary>Lookup settings: rows of DataSource, the key (ValueMember) and the shown text (DisplayMember).</summary>
    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase

        Private _dataSource As Object, _valueMember As String = "", _displayMember As String = ""
        Private _bindingList As IBindingList
        Friend DataVersion As Integer

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                If _bindingList IsNot Nothing Then RemoveHandler _bindingList.ListChanged, AddressOf ListChanged
                _dataSource = value
                _bindingList = TryCast(DataSourceReader.GetList(value), IBindingList)
                If _bindingList IsNot Nothing Then AddHandler _bindingList.ListChanged, AddressOf ListChanged
                DataVersion += 1
                OnPropertiesChanged()
            End Set
        End Property

        Private Sub ListChanged(sender As Object, e As ListChangedEventArgs)
            DataVersion += 1
        End Sub

        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = If(value, "")
                DataVersion += 1
                OnPropertiesChanged()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = If(value, "")
                DataVersion += 1
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>
        ''' PopupWidth, BestFitMode, SearchMode, ImmediatePopup, ShowHeader, ShowFooter,
        ''' DropDownRows and AllowNullInput are only stored here. The popup is a plain drop-down
        ''' list of display texts, so none of them changes its size, search or layout. DevExpress
        ''' applies them to its lookup popup.
        ''' </summary>
        Public Property PopupWidth As Integer
        Public Property BestFitMode As BestFitMode
        Public Property SearchMode As SearchMode
        Public Property ImmediatePopup As Boolean
        Public Property AutoSearchColumnIndex As Integer
        Public Property ShowHeader As Boolean = True
        Public Property ShowFooter As Boolean = True
        Public Property DropDownRows As Integer = 7
        Public Property AllowNullInput As DefaultBoolean

        ''' <summary>The rows of the data source as the editor lists them.</summary>
        Public Function GetRows() As IList
            Return DataSourceReader.GetList(_dataSource)
        End Function

        Public Function GetKeyValue(index As Integer) As Object
            Dim rows = GetRows()
            If index < 0 OrElse index >= rows.Count Then Return Nothing
            Return DataSourceReader.GetField(rows(index), ValueMember)
        End Function

        ''' <summary>Index of the row whose ValueMember equals key, else -1.</summary>
        Public Function GetIndexByKeyValue(key As Object) As Integer
            If key Is Nothing OrElse key Is DBNull.Value Then Return -1
            Dim rows = GetRows()
            For i = 0 To rows.Count - 1
                If DataSourceReader.SameKey(DataSourceReader.GetField(rows(i), ValueMember), key) Then Return i
            Next
            Return -1
        End Function

        Public Function GetDataSourceRowByKeyValue(key As Object) As Object
            Dim i = GetIndexByKeyValue(key)
            Return If(i < 0, Nothing, GetRows()(i))
        End Function

        Public Function GetDataSourceRowIndex(field As String, value As Object) As Integer
            Dim rows = GetRows()
            For i = 0 To rows.Count - 1
                If DataSourceReader.SameKey(DataSourceReader.GetField(rows(i), field), value) Then Return i
            Next
            Return -1
        End Function

        Public Function GetDataSourceValue(fieldName As String, rowIndex As Integer) As Object
            Dim rows = GetRows()
            If rowIndex < 0 OrElse rowIndex >= rows.Count Then Return Nothing
            Return DataSourceReader.GetField(rows(rowIndex), fieldName)
        End Function

        Public Function GetDisplayValueByKeyValue(key As Object) As Object
            Dim row = GetDataSourceRowByKeyValue(key)
            If row Is Nothing Then Return Nothing
            Return DataSourceReader.GetField(row, DisplayMemberOrValue())
        End Function

        Public Function GetKeyValueByDisplayValue(display As Object) As Object
            Dim i = GetDataSourceRowIndex(DisplayMemberOrValue(), display)
            Return GetKeyValue(i)
        End Function

        Public Function GetKeyValueByDisplayText(text As String) As Object
            Return GetKeyValueByDisplayValue(text)
        End Function

        Friend Function DisplayMemberOrValue() As String
            Return If(DisplayMember <> "", DisplayMember, ValueMember)
        End Function

        Friend Function RowText(row As Object) As String
            Dim v = DataSourceReader.GetField(row, DisplayMemberOrValue())
            If v Is Nothing Then Return ""
            Return Convert.ToString(v, CultureInfo.CurrentCulture)
        End Function

        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            Dim row = GetDataSourceRowByKeyValue(value)
            If row Is Nothing Then Return ""
            Dim v = DataSourceReader.GetField(row, DisplayMemberOrValue())
            Return If(DisplayFormat.IsEmpty(), Convert.ToString(v, CultureInfo.CurrentCulture), DisplayFormat.GetDisplayText(v))
        End Function

        Public Sub ForceInitialize()
        End Sub
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase

        ''' <summary>
        ''' Columns are kept but never drawn, because the list shows only the DisplayMember text of
        ''' each row. DevExpress shows one popup column for each visible LookUpColumnInfo.
        ''' </summary>
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public Property AllowHtmlDraw As DefaultBoolean

        Public Sub PopulateColumns()
            Columns.Clear()
            Dim rows = GetRows()
            ' Columns are filled only when the rows come as a DataView, that is, from a DataTable
            ' or DataSet source. For a list of objects the collection stays empty, whereas
            ' DevExpress also builds columns from the fields of other bound sources.
            Dim dv = TryCast(rows, DataView)
            If dv IsNot Nothing Then
                For Each c As DataColumn In dv.Table.Columns
                    Columns.Add(New LookUpColumnInfo(c.ColumnName, c.Caption))
                Next
            End If
        End Sub

        Public Overrides Function CreateEditor() As BaseEdit
            Return AttachCopy(New LookUpEdit)
        End Function
    End Class

    ''' <summary>GridLookUpEdit settings; View is the popup's grid view (kept, not shown).</summary>
    Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItemLookUpEditBase

        Public Property View As Object
        Public Property PopupView As Object

        Public Overrides Function CreateEditor() As BaseEdit
            Return AttachCopy(New GridLookUpEdit)
        End Function
    End Class

    Public Class RepositoryItemSearchLookUpEdit
        Inherits RepositoryItemGridLookUpEdit

        Public Overrides Function CreateEditor() As BaseEdit
            Return AttachCopy(New SearchLookUpEdit)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    ''' <summary>Base of editors whose box is a drop-down list (the combo box shows its own arrow).</summary>
    Public Class PopupBaseEdit
        Inherits ButtonEdit

        Private _comboShowing As Boolean

        Protected Overrides Function CreateBox() As Control
            Dim cb As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDown, .FlatStyle = FlatStyle.Flat}
            AddHandler cb.SelectedIndexChanged, Sub() If Not _comboShowing Then OnComboSelected()
            AddHandler cb.DropDown, Sub() OnComboDropDown()
            Return cb
        End Function

        Protected ReadOnly Property Combo As ComboBox
            Get
                Return DirectCast(Box, ComboBox)
            End Get
        End Property

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPopupBase
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPopupBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPopupBase)
            End Get
        End Property

        Public Event Popup As EventHandler
        Public Event QueryPopUp As CancelEventHandler
        ''' <summary>
        ''' CloseUp and Closed are declared but never raised in this stub. DevExpress raises them
        ''' when the popup closes.
        ''' </summary>
        Public Event CloseUp As CloseUpEventHandler
        Public Event Closed As EventHandler

        ''' <summary>Changes the list's selection without treating it as the user's choice.</summary>
        Protected Sub SelectIndexQuietly(i As Integer, textWhenNone As String)
            _comboShowing = True
            Try
                If i >= Combo.Items.Count Then i = -1
                If Combo.SelectedIndex <> i Then Combo.SelectedIndex = i
                If i < 0 AndAlso Combo.DropDownStyle <> ComboBoxStyle.DropDownList Then ShowText(textWhenNone)
            Finally
                _comboShowing = False
            End Try
        End Sub

        Protected Overridable Sub OnComboSelected()
        End Sub

        Protected Overridable Sub FillList()
        End Sub

        Private Sub OnComboDropDown()
            FillList()
            ' QueryPopUp is raised from the list's DropDown handler after FillList, and e.Cancel
            ' is never read afterwards, so a handler cannot stop the list from opening. In
            ' DevExpress, setting Cancel to True keeps the popup closed.
            Dim e As New CancelEventArgs
            RaiseEvent QueryPopUp(Me, e)
            Properties.RaiseQueryPopUp(Me, e)
            RaiseEvent Popup(Me, EventArgs.Empty)
            Properties.RaisePopup(Me)
        End Sub

        Protected Overrides Function BoxShowsButton(b As EditorButton) As Boolean
            Return b.Kind = ButtonPredefines.Combo OrElse b.Kind = ButtonPredefines.DropDown
        End Function

        Public Overrides Sub ShowPopup()
            If Properties.ReadOnly OrElse Not IsHandleCreated Then Return
            Combo.DroppedDown = True
        End Sub

        Public Overrides Sub ClosePopup()
            If Combo.DroppedDown Then Combo.DroppedDown = False
        End Sub

        Public ReadOnly Property IsPopupOpen As Boolean
            Get
                Return Combo.DroppedDown
            End Get
        End Property

        Protected Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            If Box Is Nothing OrElse TryCast(MyBase.Properties, RepositoryItemPopupBase) Is Nothing Then Return
            Dim p = DirectCast(MyBase.Properties, RepositoryItemPopupBase)
            Combo.Enabled = Not p.ReadOnly
            p.Appearance.ApplyTo(Combo)
        End Sub
    End Class

    ''' <summary>A combo box: EditValue is the chosen item (or the typed text); Properties.Items are the choices.</summary>
    Public Class ComboBoxEdit
        Inherits PopupBaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemComboBox
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler

        Protected Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            Dim p = TryCast(MyBase.Properties, RepositoryItemComboBox)
            If p Is Nothing OrElse Box Is Nothing Then Return
            Combo.DropDownStyle = If(p.TextEditStyle = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            FillList()
        End Sub

        Protected Overrides Sub FillList()
            Dim items = Properties.Items
            Dim same = Combo.Items.Count = items.Count
            If same Then
                For i = 0 To items.Count - 1
                    If Not Object.Equals(Combo.Items(i), items(i)) Then same = False : Exit For
                Next
            End If
            If Not same Then
                Combo.BeginUpdate()
                Combo.Items.Clear()
                For Each i In items
                    Combo.Items.Add(If(i, ""))
                Next
                Combo.EndUpdate()
            End If
            ShowEditValue()
        End Sub

        Private Function IndexOfValue(v As Object) As Integer
            If v Is Nothing Then Return -1
            Dim items = Properties.Items
            For i = 0 To items.Count - 1
                If Object.Equals(items(i), v) Then Return i
            Next
            For i = 0 To items.Count - 1
                If items(i) IsNot Nothing AndAlso items(i).ToString() = v.ToString() Then Return i
            Next
            Return -1
        End Function

        Protected Overrides Sub ShowEditValue()
            If Box Is Nothing Then Return
            Dim i = IndexOfValue(EditValue)
            SelectIndexQuietly(i, Properties.GetDisplayText(EditValue))
        End Sub

        Protected Overrides Function OnBoxTextChanged() As Boolean
            If Combo.DropDownStyle = ComboBoxStyle.DropDownList Then Return True
            Dim t = Combo.Text
            Dim i = IndexOfValue(t)
            Return ChangeEditValue(If(i >= 0, Properties.Items(i), CObj(t)), True)
        End Function

        Protected Overrides Sub OnComboSelected()
            Dim i = Combo.SelectedIndex
            If i >= 0 AndAlso i < Properties.Items.Count Then ChangeEditValue(Properties.Items(i), True)
        End Sub

        Private _lastIndex As Integer = -1

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            Dim i = IndexOfValue(EditValue)
            If i = _lastIndex Then Return
            _lastIndex = i
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            RaiseEvent SelectedValueChanged(Me, EventArgs.Empty)
            Properties.RaiseSelectedIndexChanged(Me)
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return IndexOfValue(EditValue)
            End Get
            Set(value As Integer)
                EditValue = If(value >= 0 AndAlso value < Properties.Items.Count, Properties.Items(value), Nothing)
            End Set
        End Property

        ''' <summary>The value (as EditValue); only an element of Items (or Nothing) can be set.</summary>
        Public Property SelectedItem As Object
            Get
                Return EditValue
            End Get
            Set(value As Object)
                If value Is Nothing Then
                    EditValue = Nothing
                    Return
                End If
                Dim i = IndexOfValue(value)
                If i >= 0 Then EditValue = Properties.Items(i)
            End Set
        End Property

        Public Overrides Function GetDisplayText() As String
            Return Combo.Text
        End Function

        ''' <summary>Code may set any text, also with the text editor disabled: it becomes EditValue.</summary>
        Public Overrides Property Text As String
            Get
                Return If(Combo.SelectedIndex < 0 AndAlso EditValue IsNot Nothing, Properties.GetDisplayText(EditValue), Combo.Text)
            End Get
            Set(value As String)
                Dim i = IndexOfValue(value)
                EditValue = If(i >= 0, Properties.Items(i), CObj(value))
            End Set
        End Property
    End Class

    ''' <summary>Base of the lookups: the list shows the DisplayMember of each row; EditValue is the ValueMember of the chosen row.</summary>
    Public Class LookUpEditBase
        Inherits PopupBaseEdit

        Private _version As Integer = -1

        Protected Overrides Function CreateBox() As Control
            Dim cb = DirectCast(MyBase.CreateBox(), ComboBox)
            cb.DropDownStyle = ComboBoxStyle.DropDownList
            Return cb
        End Function

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEditBase
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEditBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEditBase)
            End Get
        End Property

        Protected Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            If Box Is Nothing OrElse TryCast(MyBase.Properties, RepositoryItemLookUpEditBase) Is Nothing Then Return
            FillList()
        End Sub

        ''' <summary>Refills the list when the data source changed.</summary>
        Protected Overrides Sub FillList()
            If _version = Properties.DataVersion Then Return
            _version = Properties.DataVersion
            Combo.BeginUpdate()
            Combo.Items.Clear()
            For Each r In Properties.GetRows()
                Combo.Items.Add(Properties.RowText(r))
            Next
            Combo.EndUpdate()
            ShowEditValue()
        End Sub

        Protected Overrides Sub ShowEditValue()
            If Box Is Nothing Then Return
            FillList()
            SelectIndexQuietly(Properties.GetIndexByKeyValue(EditValue), "")
        End Sub

        Protected Overrides Function OnBoxTextChanged() As Boolean
            Return True
        End Function

        Protected Overrides Sub OnComboSelected()
            Dim i = Combo.SelectedIndex
            If i >= 0 Then ChangeEditValue(Properties.GetKeyValue(i), True)
        End Sub

        ''' <summary>The index of the chosen row in the data source (-1 when none).</summary>
        Public Property ItemIndex As Integer
            Get
                Return Properties.GetIndexByKeyValue(EditValue)
            End Get
            Set(value As Integer)
                EditValue = Properties.GetKeyValue(value)
            End Set
        End Property

        ''' <summary>The value of a field of the chosen row.</summary>
        Public Function GetColumnValue(fieldName As String) As Object
            Dim row = Properties.GetDataSourceRowByKeyValue(EditValue)
            If row Is Nothing Then Return Nothing
            Return DataSourceReader.GetField(row, fieldName)
        End Function

        Public Function GetSelectedDataRow() As Object
            Return Properties.GetDataSourceRowByKeyValue(EditValue)
        End Function

        Public Overrides Function GetDisplayText() As String
            Return Properties.GetDisplayText(EditValue)
        End Function

        Public Overrides Property Text As String
            Get
                Return Properties.GetDisplayText(EditValue)
            End Get
            Set(value As String)
                Dim i = Properties.GetDataSourceRowIndex(Properties.DisplayMemberOrValue(), value)
                EditValue = If(i >= 0, Properties.GetKeyValue(i), Nothing)
            End Set
        End Property
    End Class

    Public Class LookUpEdit
        Inherits LookUpEditBase

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property
    End Class

    Public Class GridLookUpEditBase
        Inherits LookUpEditBase
    End Class

    Public Class GridLookUpEdit
        Inherits GridLookUpEditBase

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemGridLookUpEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemGridLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemGridLookUpEdit)
            End Get
        End Property
    End Class

    Public Class SearchLookUpEdit
        Inherits GridLookUpEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSearchLookUpEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSearchLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSearchLookUpEdit)
            End Get
        End Property
    End Class

End Namespace
