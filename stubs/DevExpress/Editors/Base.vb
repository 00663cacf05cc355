' Stand-in for the DevExpress editor base: BaseEdit, RepositoryItem, editor buttons, XtraForm, XtraUserControl, XtraMessageBox.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Glyph
        Close
        Right
        Left
        Up
        Down
        Ellipsis
        Combo
        Plus
        Minus
        Redo
        Undo
        Delete
        OK
        DropDown
        Search
        Clear
        SpinUp
        SpinDown
        SpinRight
        SpinLeft
        Separator
    End Enum

    Public Class EditorButtonImageOptions
        Public Property Image As Image
        Public Property ImageIndex As Integer = -1
        Public Property Location As DevExpress.XtraEditors.ImageLocation
    End Class

    ''' <summary>A button of a ButtonEdit; Index is its position in the Buttons collection.</summary>
    Public Class EditorButton
        Friend Owner As EditorButtonCollection

        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean,
                       isLeft As Boolean, imageOptions As EditorButtonImageOptions, shortcut As KeyShortcut,
                       appearance As AppearanceObject, appearanceHovered As AppearanceObject,
                       appearancePressed As AppearanceObject, appearanceDisabled As AppearanceObject,
                       toolTip As String, tag As Object, superTip As SuperToolTip, toolTipAnchor As ToolTipAnchor)
            Me.Kind = kind : Me.Caption = caption : Me.Width = width : Me.Enabled = enabled : Me.Visible = visible
            Me.IsLeft = isLeft : Me.ToolTip = toolTip : Me.Tag = tag : Me.Shortcut = shortcut : Me.SuperTip = superTip
            If imageOptions IsNot Nothing Then Me.ImageOptions = imageOptions
        End Sub

        Private _kind As ButtonPredefines, _caption As String = "", _enabled As Boolean = True, _visible As Boolean = True

        Public Property Kind As ButtonPredefines
            Get
                Return _kind
            End Get
            Set(value As ButtonPredefines)
                _kind = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property Width As Integer = -1
        Public Property IsLeft As Boolean
        Public Property ToolTip As String = ""
        Public Property Tag As Object
        Public Property Shortcut As KeyShortcut
        Public Property SuperTip As SuperToolTip
        Public Property ImageOptions As New EditorButtonImageOptions
        Public ReadOnly Property Appearance As New AppearanceObject

        Public ReadOnly Property Index As Integer
            Get
                Return If(Owner Is Nothing, -1, Owner.IndexOf(Me))
            End Get
        End Property
    End Class

    Public Class EditorButtonCollection
        Inherits Collection(Of EditorButton)

        Public Event Changed As EventHandler

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub

        ''' <summary>The button an editor starts with; the designer's AddRange replaces it.</summary>
        Friend DefaultButton As EditorButton

        Public Sub AddRange(buttons As EditorButton())
            If Count = 1 AndAlso Me(0) Is DefaultButton Then Clear()
            For Each b In buttons
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            item.Owner = Me
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As EditorButton)
            item.Owner = Me
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class ChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(oldValue As Object, newValue As Object)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub
        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object
    End Class

    Public Delegate Sub ChangingEventHandler(sender As Object, e As ChangingEventArgs)

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Editor settings shared by a standalone editor (its Properties) or by grid cells (in-place editors).</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private _readOnly As Boolean
        Friend Event PropertiesChanged As EventHandler

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public Property BorderStyle As BorderStyles = BorderStyles.Default
        Public Property AllowFocused As Boolean = True

        ''' <summary>The editor this item belongs to (Nothing for an item of a repository).</summary>
        Public ReadOnly Property OwnerEdit As BaseEdit

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Public Event Validating As CancelEventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event Leave As EventHandler
        Public Event Enter As EventHandler

        Friend Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub
        Friend Sub RaiseEditValueChanging(sender As Object, e As ChangingEventArgs)
            RaiseEvent EditValueChanging(sender, e)
        End Sub
        Friend Sub RaiseValidating(sender As Object, e As CancelEventArgs)
            RaiseEvent Validating(sender, e)
        End Sub
        Friend Sub RaiseKeyDown(sender As Object, e As KeyEventArgs)
            RaiseEvent KeyDown(sender, e)
        End Sub
        Friend Sub RaiseKeyPress(sender As Object, e As KeyPressEventArgs)
            RaiseEvent KeyPress(sender, e)
        End Sub
        Friend Sub RaiseClick(sender As Object, e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub
        Friend Sub RaiseDoubleClick(sender As Object, e As EventArgs)
            RaiseEvent DoubleClick(sender, e)
        End Sub
        Friend Sub RaiseEnter(sender As Object, e As EventArgs)
            RaiseEvent Enter(sender, e)
        End Sub
        Friend Sub RaiseLeave(sender As Object, e As EventArgs)
            RaiseEvent Leave(sender, e)
        End Sub

        ''' <summary>Tells the owning editor(s) to show changed settings.</summary>
        Protected Sub OnPropertiesChanged()
            RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        Friend Sub SetOwner(edit As BaseEdit)
            _OwnerEdit = edit
        End Sub

        ''' <summary>A new editor of the matching type whose Properties are a copy of this item (same settings, same handlers).</summary>
        Public Overridable Function CreateEditor() As BaseEdit
            Return AttachCopy(New BaseEdit)
        End Function

        Protected Function AttachCopy(edit As BaseEdit) As BaseEdit
            Dim copy = DirectCast(MemberwiseClone(), RepositoryItem)
            copy.PropertiesChangedEvent = Nothing
            copy._OwnerEdit = Nothing
            edit.AttachProperties(copy)
            Return edit
        End Function

        Public Overridable Function GetDisplayText(value As Object) As String
            Return DisplayFormat.GetDisplayText(value)
        End Function

        Public Overridable Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
            OnPropertiesChanged()
        End Sub

        ''' <summary>
        ''' BeginUpdate holds nothing back in this stub, so each setter between it and EndUpdate
        ''' still notifies the owning editor at once, and EndUpdate then notifies once more; the
        ''' library's RepositoryItem suspends those notices until the matching EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub

        Public Sub EndUpdate()
            OnPropertiesChanged()
        End Sub
    End Class

    Public Class RepositoryItemCollection
        Inherits Collection(Of RepositoryItem)

        Public Sub AddRange(items As RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As RepositoryItem
            Get
                Return Me.FirstOrDefault(Function(i) String.Equals(i.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
        [Default]
    End Enum
End Namespace

Namespace DevExpress.XtraEditors

    ''' <summary>Base of the editors: EditValue with its events; Properties hold the settings.</summary>
    <DefaultEvent("EditValueChanged")>
    Public Class BaseEdit
        Inherits Control
        Implements ISupportInitialize

        Private _props As RepositoryItem
        Private _value As Object
        Private _oldValue As Object
        Private _modified As Boolean

        Public Sub New()
            SetStyle(ControlStyles.Selectable Or ControlStyles.SupportsTransparentBackColor, True)
            Size = New Size(100, 20)
        End Sub

        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItem
        End Function

        Public ReadOnly Property Properties As RepositoryItem
            Get
                If _props Is Nothing Then AttachProperties(CreateRepositoryItem())
                Return _props
            End Get
        End Property

        Friend Sub AttachProperties(item As RepositoryItem)
            If _props IsNot Nothing Then RemoveHandler _props.PropertiesChanged, AddressOf PropertiesChangedHandler
            _props = item
            item.SetOwner(Me)
            AddHandler item.PropertiesChanged, AddressOf PropertiesChangedHandler
            OnPropertiesChanged()
        End Sub

        Private Sub PropertiesChangedHandler(sender As Object, e As EventArgs)
            OnPropertiesChanged()
        End Sub

        ''' <summary>Shows changed settings (read-only state, buttons, items...).</summary>
        Protected Overridable Sub OnPropertiesChanged()
            If _props Is Nothing Then Return
            _props.Appearance.ApplyTo(Me)
        End Sub

        Public Overridable Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                ChangeEditValue(value)
            End Set
        End Property

        Public ReadOnly Property OldEditValue As Object
            Get
                Return _oldValue
            End Get
        End Property

        Public Property IsModified As Boolean
            Get
                Return _modified
            End Get
            Set(value As Boolean)
                _modified = value
            End Set
        End Property

        ''' <summary>
        ''' ErrorText is only stored in this stub and nothing is shown for it, whereas the library's
        ''' editors display an error icon with this text as its hint whenever it is not empty.
        ''' </summary>
        Public Property ErrorText As String = ""
        Public Property MenuManager As Object
        Public Property StyleController As Object
        Public Property EnterMoveNextControl As Boolean
        Public Property InplaceType As Object

        ''' <summary>Sets the value (raising EditValueChanging, then EditValueChanged); False when a handler cancelled.</summary>
        Protected Function ChangeEditValue(value As Object, Optional fromUser As Boolean = False) As Boolean
            If ValuesEqual(_value, value) Then Return True
            Dim e As New ChangingEventArgs(_value, value)
            OnEditValueChanging(e)
            If e.Cancel Then
                ShowEditValue()
                Return False
            End If
            _oldValue = _value
            _value = e.NewValue
            If fromUser Then _modified = True
            ShowEditValue()
            OnEditValueChanged()
            Return True
        End Function

        Protected Shared Function ValuesEqual(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse b Is Nothing Then Return a Is b
            If a.GetType() IsNot b.GetType() Then Return False
            Return a.Equals(b)
        End Function

        ''' <summary>Puts the current value on screen (overridden by each editor).</summary>
        Protected Overridable Sub ShowEditValue()
            Invalidate()
        End Sub

        Protected Overridable Sub OnEditValueChanging(e As ChangingEventArgs)
            RaiseEvent EditValueChanging(Me, e)
            Properties.RaiseEditValueChanging(Me, e)
        End Sub

        Protected Overridable Sub OnEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            Properties.RaiseEditValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Overridable Function GetDisplayText() As String
            Return Properties.GetDisplayText(EditValue)
        End Function

        Public Overrides Property Text As String
            Get
                Return GetDisplayText()
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        Public Overridable Function DoValidate() As Boolean
            Dim e As New CancelEventArgs
            OnValidating(e)
            If e.Cancel Then Return False
            OnValidated(EventArgs.Empty)
            Return True
        End Function

        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            MyBase.OnValidating(e)
            Properties.RaiseValidating(Me, e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            Properties.RaiseKeyDown(Me, e)
            If EnterMoveNextControl AndAlso Not e.Handled AndAlso e.KeyData = Keys.Enter AndAlso Parent IsNot Nothing Then
                e.Handled = True
                Parent.SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            Properties.RaiseKeyPress(Me, e)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Properties.RaiseClick(Me, e)
        End Sub

        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            Properties.RaiseDoubleClick(Me, e)
        End Sub

        Private _passingFocus As Boolean

        ''' <summary>The child that takes the focus given to the editor (its text box, check box...).</summary>
        Protected Overridable ReadOnly Property InnerControl As Control
            Get
                Return Nothing
            End Get
        End Property

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Dim inner = InnerControl
            If inner Is Nothing OrElse Not inner.CanFocus Then Return
            _passingFocus = True
            Try
                inner.Focus()
            Finally
                _passingFocus = False
            End Try
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            If _passingFocus Then Return
            MyBase.OnEnter(e)
            Properties.RaiseEnter(Me, e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            If _passingFocus Then Return
            MyBase.OnLeave(e)
            Properties.RaiseLeave(Me, e)
        End Sub

        ''' <summary>Forwards a child control's keyboard and mouse events to this editor's own events.</summary>
        Protected Sub ForwardEvents(inner As Control)
            AddHandler inner.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler inner.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler inner.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler inner.Click, Sub(s, e) OnClick(e)
            AddHandler inner.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler inner.MouseDown, Sub(s, e) OnMouseDown(e)
            AddHandler inner.MouseUp, Sub(s, e) OnMouseUp(e)
        End Sub

        Public Sub Reset()
            EditValue = Nothing
        End Sub

        Public Overridable Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
            OnPropertiesChanged()
        End Sub

        ''' <summary>
        ''' Paints only the plain display text, and only when the editor has no child control; the
        ''' library's editors paint a skinned editor with its own border and buttons.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Controls.Count = 0 Then
                TextRenderer.DrawText(e.Graphics, GetDisplayText(), Font, ClientRectangle, ForeColor, TextFormatFlags.VerticalCenter)
            End If
        End Sub
    End Class

    Public Class FormIconOptions
        Public Property Image As Image
        Public Property SvgImage As Object
        Public Property ShowIcon As Boolean = True
    End Class

    ''' <summary>
    ''' AllowFormSkin, Appearance and IconOptions are only stored in this stub, whereas the
    ''' library's XtraForm uses them to skin the form and its title bar and to show
    ''' IconOptions.Image as the form icon.
    ''' </summary>
    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property IconOptions As New FormIconOptions
        Public Property AllowFormSkin As Boolean = True
    End Class

    Public Class XtraUserControl
        Inherits UserControl
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    ''' <summary>
    ''' Each overload hands its arguments unchanged to the standard Windows Forms MessageBox, so the
    ''' dialog is the plain system one rather than the skinned dialog the library's XtraMessageBox
    ''' shows.
    ''' </summary>
    Public Class XtraMessageBox
        Public Shared Function Show(text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function
        Public Shared Function Show(text As String, caption As String) As DialogResult
            Return MessageBox.Show(text, caption)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function
    End Class

End Namespace

Namespace DevExpress.Utils
    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of BaseToolTipItem)
        Public Property AllowHtmlText As DefaultBoolean
    End Class

    Public Class BaseToolTipItem
    End Class

    Public Class ToolTipItemImageOptions
        Public Property Image As Image
    End Class

    Public Class ToolTipItem
        Inherits BaseToolTipItem
        Public Property Text As String = ""
        Public Property AllowHtmlText As DefaultBoolean
        Public ReadOnly Property ImageOptions As New ToolTipItemImageOptions
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class

    Public Class ToolTipSeparatorItem
        Inherits BaseToolTipItem
    End Class
End Namespace
