' Stand-in for the DevExpress text editors: TextEdit, ButtonEdit, MemoEdit, CalcEdit, SpinEdit, DateEdit and their repository items.
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
        Regular
        Simple
        Custom
        DateOnly
        TimeOnly
        TimeSpan
    End Enum

    Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property MaskType As MaskType = MaskType.None
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property SaveLiteral As Boolean = True
        Public Property ShowPlaceHolders As Boolean = True
        Public Property IgnoreMaskBlank As Boolean = True
    End Class

    ''' <summary>Mask settings by name ("mask", "MaskManagerType", ...).</summary>
    Public Class MaskSettings
        Private ReadOnly _values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public Sub [Set](name As String, value As Object)
            _values(name) = value
        End Sub

        Public Function [Get](name As String) As Object
            Dim v As Object = Nothing
            _values.TryGetValue(name, v)
            Return v
        End Function

        Public Property MaskExpression As String
            Get
                Return CStr(If([Get]("mask"), ""))
            End Get
            Set(value As String)
                [Set]("mask", value)
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private _maxLength As Integer
        Private _nullText As String = ""

        Public ReadOnly Property Mask As New MaskProperties
        Public ReadOnly Property MaskSettings As New MaskSettings
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property BeepOnError As Boolean
        Public Property AllowHtmlDraw As DefaultBoolean = DefaultBoolean.Default
        ''' <summary>
        ''' NullValuePrompt is only stored in this stub, so an empty editor shows no prompt text,
        ''' whereas DevExpress draws this prompt in the empty edit box.
        ''' </summary>
        Public Property NullValuePrompt As String = ""
        Public Property NullValuePromptShowForEmptyValue As Boolean
        Public Property UseAdvancedMode As DefaultBoolean = DefaultBoolean.Default
        Public Property PasswordChar As Char
        Public Property UseSystemPasswordChar As Boolean
        Public Property CharacterCasing As CharacterCasing = CharacterCasing.Normal
        Public Property ValidateOnEnterKey As Boolean

        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>
        ''' Setting NullText only re-applies the properties. A null or DBNull value still displays
        ''' as an empty string in GetDisplayText, unlike DevExpress, which shows NullText for such a
        ''' value.
        ''' </summary>
        Public Property NullText As String
            Get
                Return _nullText
            End Get
            Set(value As String)
                _nullText = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>The mask expression ("n2", "G", ...) from MaskSettings or Mask.EditMask.</summary>
        Friend Function MaskExpression() As String
            Dim m = MaskSettings.MaskExpression
            If m = "" Then m = If(Mask.EditMask, "")
            Return m
        End Function

        ''' <summary>True when the mask makes the value a number (numeric mask type or numeric mask manager).</summary>
        Friend Overridable Function IsNumeric() As Boolean
            If Mask.MaskType = MaskType.Numeric Then Return True
            Dim t = TryCast(MaskSettings.Get("MaskManagerType"), Type)
            Return t IsNot Nothing AndAlso t.Name.IndexOf("Numeric", StringComparison.OrdinalIgnoreCase) >= 0
        End Function

        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            If (UseMaskAsDisplayFormat OrElse Mask.UseMaskAsDisplayFormat) AndAlso MaskExpression() <> "" AndAlso DisplayFormat.IsEmpty() Then
                Return FormatWith(value, MaskExpression())
            End If
            Return MyBase.GetDisplayText(value)
        End Function

        ''' <summary>The text shown while editing: the edit format, else the plain value.</summary>
        Public Overridable Function GetEditText(value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            If Not EditFormat.IsEmpty() Then Return EditFormat.GetDisplayText(value)
            If IsNumeric() AndAlso MaskExpression() <> "" Then Return FormatWith(value, MaskExpression())
            If TypeOf value Is Date Then Return GetDisplayText(value)
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        Friend Shared Function FormatWith(value As Object, fmt As String) As String
            Try
                If TypeOf value Is String Then
                    Dim d As Decimal
                    If Decimal.TryParse(CStr(value), d) Then value = d
                End If
                Return String.Format("{0:" & fmt & "}", value)
            Catch ex As FormatException
                Return Convert.ToString(value)
            End Try
        End Function

        ''' <summary>Turns the typed text into the edit value (a Decimal for numeric masks, else the text).</summary>
        Public Overridable Function ParseEditText(text As String) As Object
            ' No mask restricts typing in this stub. Under a numeric mask, text that does not
            ' parse as a Decimal becomes the edit value as a String. In DevExpress the numeric
            ' mask stops non-numeric input from being typed at all.
            If IsNumeric() Then
                If String.IsNullOrWhiteSpace(text) Then Return Nothing
                Dim d As Decimal
                If Decimal.TryParse(text, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return d
                Return text
            End If
            Return text
        End Function

        Public Overrides Function CreateEditor() As BaseEdit
            Return AttachCopy(New TextEdit)
        End Function
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private _style As TextEditStyles = TextEditStyles.Standard

        Public Sub New()
            Buttons.DefaultButton = New EditorButton(DefaultButtonKind)
            Buttons.Add(Buttons.DefaultButton)
            AddHandler Buttons.Changed, Sub() OnPropertiesChanged()
        End Sub

        Protected Overridable ReadOnly Property DefaultButtonKind As ButtonPredefines
            Get
                Return ButtonPredefines.Ellipsis
            End Get
        End Property

        Public ReadOnly Property Buttons As New EditorButtonCollection

        Public Property TextEditStyle As TextEditStyles
            Get
                Return _style
            End Get
            Set(value As TextEditStyles)
                _style = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Friend Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub

        Friend Sub RaiseButtonPressed(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonPressed(sender, e)
        End Sub

        Public Overrides Function CreateEditor() As BaseEdit
            Return AttachCopy(New ButtonEdit)
        End Function
    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit

        Protected Overrides ReadOnly Property DefaultButtonKind As ButtonPredefines
            Get
                Return ButtonPredefines.Combo
            End Get
        End Property

        Public Property PopupSizeable As Boolean = True
        Public Property ShowPopupShadow As Boolean = True
        Public Property PopupFormSize As Size
        Public Property PopupFormMinSize As Size
        Public Property CloseUpKey As KeyShortcut
        Public Property ShowDropDown As ShowDropDown = ShowDropDown.SingleClick

        Public Event Popup As EventHandler
        Public Event QueryPopUp As CancelEventHandler
        Public Event CloseUp As CloseUpEventHandler

        Friend Sub RaisePopup(sender As Object)
            RaiseEvent Popup(sender, EventArgs.Empty)
        End Sub
        Friend Sub RaiseQueryPopUp(sender As Object, e As CancelEventArgs)
            RaiseEvent QueryPopUp(sender, e)
        End Sub
        Friend Sub RaiseCloseUp(sender As Object, e As CloseUpEventArgs)
            RaiseEvent CloseUp(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property WordWrap As Boolean = True
        ''' <summary>
        ''' AcceptsReturn and AcceptsTab are not applied by MemoEdit in this stub, whose box always
        ''' accepts Enter. DevExpress honours AcceptsReturn set to False.
        ''' </summary>
        Public Property AcceptsReturn As Boolean = True
        Public Property AcceptsTab As Boolean
        Public Property LinesCount As Integer

        Public Overrides Function CreateEditor() As BaseEdit
            Return AttachCopy(New MemoEdit)
        End Function
    End Class

    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemPopupBase
        Public Property Precision As Integer = 6

        Friend Overrides Function IsNumeric() As Boolean
            Return True
        End Function

        Public Overrides Function CreateEditor() As BaseEdit
            Return AttachCopy(New CalcEdit)
        End Function
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
        Public Property Increment As Decimal = 1D
        ''' <summary>
        ''' IsFloatValue is never read here, so fractional values stay allowed, unlike DevExpress,
        ''' where False limits the spin editor to whole numbers.
        ''' </summary>
        Public Property IsFloatValue As Boolean = True

        Protected Overrides ReadOnly Property DefaultButtonKind As ButtonPredefines
            Get
                Return ButtonPredefines.SpinUp
            End Get
        End Property

        Friend Overrides Function IsNumeric() As Boolean
            Return True
        End Function

        Public Overrides Function CreateEditor() As BaseEdit
            Return AttachCopy(New SpinEdit)
        End Function
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase

        Public Sub New()
            DisplayFormat.FormatType = FormatType.DateTime
            DisplayFormat.FormatString = "d"
            EditFormat.FormatType = FormatType.DateTime
            EditFormat.FormatString = "d"
        End Sub

        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
        Public Property MinValue As Date
        Public Property MaxValue As Date
        Public Property NullDate As Object
        Public Property CalendarView As Object
        Public Property VistaDisplayMode As DefaultBoolean
        Public Property VistaEditTime As DefaultBoolean
        Public Property ShowToday As Boolean = True
        Public Property ShowClear As Boolean = True

        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            If MaskExpression() <> "" AndAlso TypeOf value Is Date Then Return CDate(value).ToString(MaskExpression())
            Return MyBase.GetDisplayText(value)
        End Function

        Public Overrides Function GetEditText(value As Object) As String
            Return GetDisplayText(value)
        End Function

        Public Overrides Function ParseEditText(text As String) As Object
            If String.IsNullOrWhiteSpace(text) Then Return Nothing
            Dim d As Date
            If Date.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d
            Return Nothing
        End Function

        Public Overrides Function CreateEditor() As BaseEdit
            Return AttachCopy(New DateEdit)
        End Function
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum ShowDropDown
        Never
        SingleClick
        DoubleClick
    End Enum

    Public Enum PopupCloseMode
        Normal
        Cancel
        Immediate
        ButtonClick
        CloseUpKey
    End Enum

    Public Class CloseUpEventArgs
        Inherits EventArgs
        Public Sub New(value As Object, accept As Boolean)
            Me.Value = value
            Me.AcceptValue = accept
        End Sub
        Public Property Value As Object
        Public Property AcceptValue As Boolean
        Public Property CloseMode As PopupCloseMode
    End Class

    Public Delegate Sub CloseUpEventHandler(sender As Object, e As CloseUpEventArgs)
End Namespace

Namespace DevExpress.XtraEditors

    ''' <summary>A text box editor: EditValue is the typed text (a Decimal under a numeric mask).</summary>
    Public Class TextEdit
        Inherits BaseEdit

        Friend ReadOnly Box As Control
        Private _showing As Boolean
        Private _fromBox As Boolean
        Private _editing As Boolean
        Private _reformatting As Boolean

        Public Sub New()
            Box = CreateBox()
            Box.Dock = DockStyle.Fill
            Controls.Add(Box)
            AddHandler Box.TextChanged, AddressOf BoxTextChanged
            AddHandler Box.Enter, Sub() Reformat(True)
            AddHandler Box.Leave, Sub() Reformat(False)
            ForwardEvents(Box)
        End Sub

        Protected Overridable Function CreateBox() As Control
            Return New TextBox With {.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
        End Function

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property

        ''' <summary>True while the editor is putting a value on screen (no value change from the box).</summary>
        Protected ReadOnly Property Showing As Boolean
            Get
                Return _showing
            End Get
        End Property

        ''' <summary>Switches between the edit text (focused) and the display text, without a TextChanged.</summary>
        Private Sub Reformat(editing As Boolean)
            _editing = editing
            _reformatting = True
            Try
                ShowEditValue()
            Finally
                _reformatting = False
            End Try
        End Sub

        Private Sub BoxTextChanged(sender As Object, e As EventArgs)
            If Not _showing Then
                _fromBox = True
                Dim ok As Boolean
                Try
                    ok = OnBoxTextChanged()
                Finally
                    _fromBox = False
                End Try
                If Not ok Then ShowEditValue()
            End If
            If Not _reformatting Then OnTextChanged(EventArgs.Empty)
        End Sub

        ''' <summary>The user changed the text: update EditValue (False when a handler cancelled).</summary>
        Protected Overridable Function OnBoxTextChanged() As Boolean
            Return ChangeEditValue(Properties.ParseEditText(Box.Text), True)
        End Function

        Protected Overrides Sub ShowEditValue()
            If _fromBox Then Return
            ShowText(If(_editing, Properties.GetEditText(EditValue), Properties.GetDisplayText(EditValue)))
        End Sub

        ''' <summary>Puts a text in the box without treating it as typed.</summary>
        Protected Sub ShowText(text As String)
            If Box.Text = text Then Return
            _showing = True
            Try
                Box.Text = text
            Finally
                _showing = False
            End Try
        End Sub

        Protected Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            Dim p = TryCast(MyBase.Properties, RepositoryItemTextEdit)
            Dim tb = TryCast(Box, TextBox)
            If p Is Nothing OrElse tb Is Nothing Then Return
            tb.ReadOnly = p.ReadOnly OrElse TextReadOnly()
            ' A MaxLength of zero falls back to the TextBox limit of 32767 characters, whereas in
            ' DevExpress zero means the length is not limited.
            tb.MaxLength = If(p.MaxLength > 0, p.MaxLength, 32767)
            tb.TextAlign = p.Appearance.HAlign(If(p.IsNumeric(), HorizontalAlignment.Right, HorizontalAlignment.Left))
            tb.CharacterCasing = p.CharacterCasing
            If p.UseSystemPasswordChar Then tb.UseSystemPasswordChar = True
            If p.PasswordChar <> Nothing Then tb.PasswordChar = p.PasswordChar
            p.Appearance.ApplyTo(tb)
            If p.ReadOnly AndAlso p.AppearanceReadOnly.Options.UseBackColor Then tb.BackColor = p.AppearanceReadOnly.BackColor
            If Not Enabled AndAlso p.AppearanceDisabled.Options.UseBackColor Then tb.BackColor = p.AppearanceDisabled.BackColor
        End Sub

        Protected Overridable Function TextReadOnly() As Boolean
            Return False
        End Function

        ''' <summary>The editor's colour is its appearance's colour (as in the real editor), so the box shows it.</summary>
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                MyBase.BackColor = value
                Properties.Appearance.BackColor = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Overrides Function GetDisplayText() As String
            Return Box.Text
        End Function

        Public Overrides Property Text As String
            Get
                Return Box.Text
            End Get
            Set(value As String)
                Box.Text = If(value, "")
            End Set
        End Property

        Public Sub SelectAll()
            Dim tb = TryCast(Box, TextBox)
            If tb IsNot Nothing Then tb.SelectAll()
        End Sub

        Public Sub DeselectAll()
            SelectionLength = 0
        End Sub

        Public Property SelectionStart As Integer
            Get
                Dim tb = TryCast(Box, TextBox)
                Return If(tb Is Nothing, 0, tb.SelectionStart)
            End Get
            Set(value As Integer)
                Dim tb = TryCast(Box, TextBox)
                If tb IsNot Nothing Then tb.SelectionStart = value
            End Set
        End Property

        Public Property SelectionLength As Integer
            Get
                Dim tb = TryCast(Box, TextBox)
                Return If(tb Is Nothing, 0, tb.SelectionLength)
            End Get
            Set(value As Integer)
                Dim tb = TryCast(Box, TextBox)
                If tb IsNot Nothing Then tb.SelectionLength = value
            End Set
        End Property

        Public Property SelectedText As String
            Get
                Dim tb = TryCast(Box, TextBox)
                Return If(tb Is Nothing, "", tb.SelectedText)
            End Get
            Set(value As String)
                Dim tb = TryCast(Box, TextBox)
                If tb IsNot Nothing Then tb.SelectedText = value
            End Set
        End Property

        Protected Overrides ReadOnly Property InnerControl As Control
            Get
                Return Box
            End Get
        End Property

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            OnPropertiesChanged()
        End Sub
    End Class

    ''' <summary>A text editor with buttons (Properties.Buttons); a click raises ButtonClick with e.Button.Index.</summary>
    Public Class ButtonEdit
        Inherits TextEdit

        Private ReadOnly _buttonBar As New Panel With {.Dock = DockStyle.Right, .Width = 0}

        Public Sub New()
            Controls.Add(_buttonBar)
            _buttonBar.SendToBack()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemButtonEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        ''' <summary>Clicks one of the editor's buttons (as the user does).</summary>
        Public Sub PerformClick(button As EditorButton)
            If button Is Nothing Then Return
            Dim e As New ButtonPressedEventArgs(button)
            OnButtonPressed(e)
            OnClickButton(e)
        End Sub

        Protected Overridable Sub OnButtonPressed(e As ButtonPressedEventArgs)
            RaiseEvent ButtonPressed(Me, e)
            Properties.RaiseButtonPressed(Me, e)
        End Sub

        Protected Overridable Sub OnClickButton(e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
            If e.Button.Kind = ButtonPredefines.Combo OrElse e.Button.Kind = ButtonPredefines.DropDown Then ShowPopup()
        End Sub

        Public Overridable Sub ShowPopup()
        End Sub

        Public Overridable Sub ClosePopup()
        End Sub

        ''' <summary>True for buttons that the inner box shows itself (a combo box's arrow).</summary>
        Protected Overridable Function BoxShowsButton(b As EditorButton) As Boolean
            Return False
        End Function

        Protected Overrides Function TextReadOnly() As Boolean
            ' Both DisableTextEditor and HideTextEditor only make the box read-only, so the text
            ' stays visible. DevExpress hides the text box entirely under HideTextEditor.
            Return Properties.TextEditStyle <> TextEditStyles.Standard
        End Function

        Protected Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            Dim p = TryCast(MyBase.Properties, RepositoryItemButtonEdit)
            If p Is Nothing OrElse _buttonBar Is Nothing Then Return
            _buttonBar.SuspendLayout()
            _buttonBar.Controls.Clear()
            Dim w = 0
            For Each b In p.Buttons.Reverse()
                If Not b.Visible OrElse BoxShowsButton(b) Then Continue For
                Dim btn As New Button With {.Dock = DockStyle.Left, .Width = If(b.Width > 0, b.Width, 20), .Tag = b,
                    .Enabled = b.Enabled AndAlso Not (p.ReadOnly AndAlso b.Kind = ButtonPredefines.Combo),
                    .Text = ButtonText(b), .FlatStyle = FlatStyle.Flat, .Margin = Padding.Empty, .Padding = Padding.Empty,
                    .TabStop = False, .Image = b.ImageOptions.Image}
                If btn.Image IsNot Nothing Then btn.Text = ""
                If btn.Text.Length > 2 Then btn.Width = Math.Max(btn.Width, TextRenderer.MeasureText(btn.Text, Font).Width + 8)
                AddHandler btn.Click, Sub(s, e) PerformClick(DirectCast(DirectCast(s, Button).Tag, EditorButton))
                _buttonBar.Controls.Add(btn)
                w += btn.Width
            Next
            _buttonBar.Width = w
            _buttonBar.ResumeLayout()
        End Sub

        Private Shared Function ButtonText(b As EditorButton) As String
            If Not String.IsNullOrEmpty(b.Caption) Then Return b.Caption
            Select Case b.Kind
                Case ButtonPredefines.Ellipsis : Return "..."
                Case ButtonPredefines.Combo, ButtonPredefines.DropDown, ButtonPredefines.Down, ButtonPredefines.SpinDown : Return "v"
                Case ButtonPredefines.Up, ButtonPredefines.SpinUp : Return "^"
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Minus : Return "-"
                Case ButtonPredefines.Close, ButtonPredefines.Delete, ButtonPredefines.Clear : Return "x"
                Case ButtonPredefines.OK : Return "OK"
                Case ButtonPredefines.Search : Return "?"
                Case ButtonPredefines.Undo, ButtonPredefines.Left, ButtonPredefines.SpinLeft : Return "<"
                Case ButtonPredefines.Redo, ButtonPredefines.Right, ButtonPredefines.SpinRight : Return ">"
            End Select
            Return ""
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled Then Return
            For Each b In Properties.Buttons
                If b.Shortcut IsNot Nothing AndAlso b.Shortcut.IsExist AndAlso b.Shortcut.Key = e.KeyData AndAlso b.Enabled Then
                    e.Handled = True
                    PerformClick(b)
                    Return
                End If
            Next
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Protected Overrides Function CreateBox() As Control
            Return New TextBox With {.Multiline = True, .AcceptsReturn = True, .ScrollBars = ScrollBars.Vertical,
                                     .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
        End Function

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property

        Protected Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            Dim p = TryCast(MyBase.Properties, RepositoryItemMemoEdit)
            Dim tb = TryCast(Box, TextBox)
            If p Is Nothing OrElse tb Is Nothing Then Return
            tb.ScrollBars = p.ScrollBars
            tb.WordWrap = p.WordWrap
        End Sub

        Public Property Lines As String()
            Get
                Return DirectCast(Box, TextBox).Lines
            End Get
            Set(value As String())
                Text = String.Join(Environment.NewLine, value)
            End Set
        End Property
    End Class

    ''' <summary>A numeric editor; Value is the Decimal of EditValue.</summary>
    Public Class CalcEdit
        Inherits ButtonEdit

        ''' <summary>
        ''' CalcEdit inherits the empty ShowPopup of ButtonEdit, so its drop-down button opens
        ''' nothing and Precision is never read, unlike DevExpress, which opens a calculator popup.
        ''' </summary>
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCalcEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemCalcEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCalcEdit)
            End Get
        End Property

        Public Property Value As Decimal
            Get
                Return ToDecimal(EditValue)
            End Get
            Set(v As Decimal)
                EditValue = v
            End Set
        End Property

        Friend Shared Function ToDecimal(v As Object) As Decimal
            If v Is Nothing OrElse v Is DBNull.Value Then Return 0D
            Dim d As Decimal
            If TypeOf v Is String Then
                Decimal.TryParse(CStr(v), d)
                Return d
            End If
            Try
                Return Convert.ToDecimal(v)
            Catch ex As Exception
                Return 0D
            End Try
        End Function
    End Class

    Public Class SpinEdit
        Inherits ButtonEdit

        Public Sub New()
            EditValue = 0D
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSpinEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSpinEdit)
            End Get
        End Property

        Public Property Value As Decimal
            Get
                Return CalcEdit.ToDecimal(EditValue)
            End Get
            Set(v As Decimal)
                EditValue = v
            End Set
        End Property

        Protected Overrides Sub OnClickButton(e As ButtonPressedEventArgs)
            MyBase.OnClickButton(e)
            Select Case e.Button.Kind
                ' Spinning adds or subtracts Increment without checking MinValue or MaxValue, so
                ' the value can leave that range. DevExpress keeps a spin value inside MinValue
                ' and MaxValue unless both are zero.
                Case ButtonPredefines.SpinUp, ButtonPredefines.Up : Value += Properties.Increment
                Case ButtonPredefines.SpinDown, ButtonPredefines.Down : Value -= Properties.Increment
            End Select
        End Sub
    End Class

    ''' <summary>A date editor: EditValue is a Date or Nothing; the drop-down button opens a calendar.</summary>
    Public Class DateEdit
        Inherits ButtonEdit

        Private _popup As ToolStripDropDown

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemDateEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                If TypeOf value Is String Then value = Properties.ParseEditText(CStr(value))
                If value Is DBNull.Value Then value = Nothing
                MyBase.EditValue = value
            End Set
        End Property

        Public Property DateTime As Date
            Get
                Return If(TypeOf EditValue Is Date, CDate(EditValue), Date.MinValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        Public Property DateOnly As Date
            Get
                Return DateTime.Date
            End Get
            Set(value As Date)
                EditValue = value.Date
            End Set
        End Property

        Protected Overrides Function OnBoxTextChanged() As Boolean
            ' Typed text becomes a date once it parses; until then the value stays.
            Dim v = Properties.ParseEditText(Box.Text)
            If v Is Nothing AndAlso Box.Text.Trim() <> "" Then Return True
            Return ChangeEditValue(v, True)
        End Function

        ''' <summary>
        ''' The calendar opens without raising QueryPopUp or Popup, and a picked date is applied
        ''' without a CloseUp event. DevExpress raises all three. MinValue and MaxValue are not
        ''' passed to the MonthCalendar, and NullDate is never consulted, unlike DevExpress, which
        ''' limits the calendar to that range.
        ''' </summary>
        Public Overrides Sub ShowPopup()
            If Properties.ReadOnly Then Return
            Dim cal As New MonthCalendar With {.MaxSelectionCount = 1}
            If TypeOf EditValue Is Date Then cal.SetDate(CDate(EditValue))
            Dim host As New ToolStripControlHost(cal) With {.Margin = Padding.Empty, .Padding = Padding.Empty}
            _popup = New ToolStripDropDown With {.Padding = Padding.Empty}
            _popup.Items.Add(host)
            AddHandler cal.DateSelected, Sub(s, e)
                                             EditValue = e.Start.Date
                                             ClosePopup()
                                         End Sub
            _popup.Show(Me, New Point(0, Height))
        End Sub

        Public Overrides Sub ClosePopup()
            If _popup IsNot Nothing Then XtraBars.BarViews.Dismiss(_popup)
            _popup = Nothing
        End Sub
    End Class

End Namespace
