' Stand-in for the DevExpress plain controls: LabelControl, SimpleButton, GroupControl, PanelControl, SplitContainerControl,
' SeparatorControl, CheckEdit, ToggleSwitch, PictureEdit, ImageSlider and XtraInputBox.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.Utils
    Public Enum GroupStyle
        [Default]
        Light
        Standard
        Title
        Card
    End Enum

    Public Enum GroupElementLocation
        [Default]
        BeforeText
        AfterText
    End Enum

    Public Enum Locations
        [Default]
        Top
        Bottom
        Left
        Right
    End Enum
End Namespace

Namespace DevExpress.Utils.Drawing
    Public Enum ImageLayoutMode
        [Default]
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
        Stretch
        ZoomInside
        ZoomOutside
        StretchHorizontal
        StretchVertical
        Squeeze
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum CameraMenuItemVisibility
        Auto
        Always
        Never
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        StretchHorizontal
        StretchVertical
        Squeeze
    End Enum

    ''' <summary>Shows one image of Images at a time; a click moves to the next.</summary>
    Public Class ImageSlider
        Inherits PictureBox
        Implements ISupportInitialize

        Private _current As Integer

        Public Sub New()
            SizeMode = PictureBoxSizeMode.Zoom
            AddHandler Images.CollectionChanged, Sub() ShowCurrent()
        End Sub

        Public ReadOnly Property Images As New ImageList
        Public Shadows Property BorderStyle As BorderStyles
        Public Property LayoutMode As DevExpress.Utils.Drawing.ImageLayoutMode
        ''' <summary>
        ''' AllowLooping is never read here, so SlideNext and SlidePrev always wrap around. With 3
        ''' images, next from index 2 gives 0 and previous from 0 gives (0 - 1 + 3) Mod 3 = 2. The
        ''' library's ImageSlider stops at the first and last image when AllowLooping is False.
        ''' </summary>
        Public Property AllowLooping As Boolean = True

        Public Property CurrentImageIndex As Integer
            Get
                Return _current
            End Get
            Set(value As Integer)
                _current = value
                ShowCurrent()
            End Set
        End Property

        Public ReadOnly Property CurrentImage As Image
            Get
                Return Image
            End Get
        End Property

        Private Sub ShowCurrent()
            If Images.Count = 0 Then
                Image = Nothing
                Return
            End If
            If _current >= Images.Count OrElse _current < 0 Then _current = 0
            Image = Images(_current)
        End Sub

        Public Sub SlideNext()
            If Images.Count > 0 Then CurrentImageIndex = (_current + 1) Mod Images.Count
        End Sub

        Public Sub SlidePrev()
            If Images.Count > 0 Then CurrentImageIndex = (_current - 1 + Images.Count) Mod Images.Count
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            SlideNext()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>The slider's images, with a change notice.</summary>
        Public Class ImageList
            Inherits System.Collections.ObjectModel.Collection(Of Image)
            Public Event CollectionChanged As EventHandler
            Protected Overrides Sub InsertItem(index As Integer, item As Image)
                MyBase.InsertItem(index, item)
                RaiseEvent CollectionChanged(Me, EventArgs.Empty)
            End Sub
            Protected Overrides Sub RemoveItem(index As Integer)
                MyBase.RemoveItem(index)
                RaiseEvent CollectionChanged(Me, EventArgs.Empty)
            End Sub
            Protected Overrides Sub ClearItems()
                MyBase.ClearItems()
                RaiseEvent CollectionChanged(Me, EventArgs.Empty)
            End Sub
            Protected Overrides Sub SetItem(index As Integer, item As Image)
                MyBase.SetItem(index, item)
                RaiseEvent CollectionChanged(Me, EventArgs.Empty)
            End Sub
        End Class
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private _caption As String = "Check"

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object
        Public Property AllowGrayed As Boolean
        Public Property CheckStyle As Object
        Public Property GlyphAlignment As HorzAlignment

        Public Event CheckedChanged As EventHandler

        Friend Sub RaiseCheckedChanged(sender As Object)
            RaiseEvent CheckedChanged(sender, EventArgs.Empty)
        End Sub

        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            Return If(DataSourceReader.SameKey(value, ValueChecked), "Checked", "Unchecked")
        End Function

        Public Overrides Function CreateEditor() As BaseEdit
            Return AttachCopy(New CheckEdit)
        End Function
    End Class

    Public Class RepositoryItemToggleSwitch
        Inherits RepositoryItemCheckEdit
        Private _on As String = "On", _off As String = "Off"

        Public Property OnText As String
            Get
                Return _on
            End Get
            Set(value As String)
                _on = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property OffText As String
            Get
                Return _off
            End Get
            Set(value As String)
                _off = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Overrides Function CreateEditor() As BaseEdit
            Return AttachCopy(New ToggleSwitch)
        End Function
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        ''' <summary>
        ''' ShowMenu and SizeMode are not read in this stub: no context menu appears, and
        ''' PictureEdit always zooms the picture. The library's PictureEdit shows an edit menu when
        ''' ShowMenu is True, clips the picture by default, and follows SizeMode.
        ''' </summary>
        Public Property ShowMenu As Boolean = True
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
        Public Property SizeMode As PictureSizeMode
        Public Property PictureAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property NullText As String = ""

        Public Overrides Function CreateEditor() As BaseEdit
            Return AttachCopy(New PictureEdit)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Enum ImageAlignToText
        None
        LeftTop
        LeftCenter
        LeftBottom
        RightTop
        RightCenter
        RightBottom
        TopLeft
        TopCenter
        TopRight
        BottomLeft
        BottomCenter
        BottomRight
    End Enum

    Public Enum ImageLocation
        [Default]
        TopCenter
        TopLeft
        TopRight
        MiddleCenter
        MiddleLeft
        MiddleRight
        BottomCenter
        BottomLeft
        BottomRight
    End Enum

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Enum SplitFixedPanel
        None
        Panel1
        Panel2
    End Enum

    Public Enum SplitCollapsePanel
        None
        Panel1
        Panel2
    End Enum

    Public Enum SplitPanelVisibility
        Both
        Panel1
        Panel2
    End Enum

    Public Class ImageOptions
        Public Property Image As Image
        Public Property ImageIndex As Integer = -1
        Public Property Images As Object
        Public Property SvgImage As Object
        Public Property Alignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property ImageToTextAlignment As ImageAlignToText
        Public Property Location As ImageLocation
        Public Property ImageToTextIndent As Integer = -1
    End Class

    ''' <summary>A label; Appearance colours and font apply to it.</summary>
    Public Class LabelControl
        Inherits Label

        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, Sub() ApplyAppearance()
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property ImageOptions As New ImageOptions
        Public Property ImageAlignToText As ImageAlignToText
        ''' <summary>
        ''' Stored only, so any tags in Text are shown as typed; the library's LabelControl renders
        ''' them as formatting when AllowHtmlString is True.
        ''' </summary>
        Public Property AllowHtmlString As Boolean
        Public Property LineVisible As Boolean
        Public Property LineLocation As Object
        Public Property ShowLineShadow As Boolean
        Public Shadows Property BorderStyle As BorderStyles = BorderStyles.Default

        Private _autoSizeMode As LabelAutoSizeMode
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _autoSizeMode = value
                AutoSize = value <> LabelAutoSizeMode.None
            End Set
        End Property

        Private Sub ApplyAppearance()
            Appearance.ApplyTo(Me)
            If Appearance.Options.UseTextOptions Then
                Select Case Appearance.TextOptions.HAlignment
                    Case HorzAlignment.Center : TextAlign = ContentAlignment.MiddleCenter
                    Case HorzAlignment.Far : TextAlign = ContentAlignment.MiddleRight
                    Case HorzAlignment.Near : TextAlign = ContentAlignment.MiddleLeft
                End Select
            End If
            If Appearance.Image IsNot Nothing Then Image = Appearance.Image
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If ImageOptions.Image IsNot Nothing AndAlso Image Is Nothing Then
                Image = ImageOptions.Image
                ImageAlign = ContentAlignment.MiddleLeft
            End If
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button

        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub

        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property ImageOptions As New ImageOptions
        ''' <summary>
        ''' Stored only, so the button still takes focus when this is False, unlike the library's
        ''' SimpleButton, which then does not take the focus.
        ''' </summary>
        Public Property AllowFocus As Boolean = True
        Public Property ShowFocusRectangle As DefaultBoolean
        Public Property ButtonStyle As BorderStyles = BorderStyles.Default
        Public Property PaintStyle As Object
        Public Property AllowGlyphSkinning As DefaultBoolean

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If ImageOptions.Image IsNot Nothing AndAlso Image Is Nothing Then
                Image = ImageOptions.Image
                If Not String.IsNullOrEmpty(Text) Then
                    ImageAlign = ContentAlignment.MiddleLeft
                    TextImageRelation = TextImageRelation.ImageBeforeText
                End If
            End If
        End Sub
    End Class

    ''' <summary>A panel with a caption bar (Text) above its children.</summary>
    Public Class GroupControl
        Inherits Panel
        Implements ISupportInitialize

        Private _showCaption As Boolean = True
        Private Const CaptionHeight As Integer = 21

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property CaptionImageOptions As New ImageOptions
        Public Property GroupStyle As GroupStyle
        Public Shadows Property BorderStyle As BorderStyles = BorderStyles.Default
        Public Property AllowTouchScroll As Boolean
        Public Property InvertTouchScroll As Boolean
        Public Property CustomHeaderButtonsLocation As GroupElementLocation
        ''' <summary>
        ''' Stored only: OnPaint and DisplayRectangle always put the caption bar on top, whereas the
        ''' library's GroupControl moves the caption to the side or bottom that this names.
        ''' </summary>
        Public Property CaptionLocation As Locations
        Public ReadOnly Property CustomHeaderButtons As New List(Of Object)

        <Browsable(True), EditorBrowsable(EditorBrowsableState.Always), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property

        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value
                PerformLayout()
                Invalidate()
            End Set
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r = MyBase.DisplayRectangle
                If _showCaption Then
                    r.Y += CaptionHeight
                    r.Height = Math.Max(0, r.Height - CaptionHeight)
                End If
                Return r
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim back = If(AppearanceCaption.Options.UseBackColor, AppearanceCaption.BackColor, SystemColors.ControlLight)
            Dim fore = If(AppearanceCaption.Options.UseForeColor, AppearanceCaption.ForeColor, SystemColors.ControlText)
            If _showCaption Then
                Dim cap As New Rectangle(0, 0, Width, CaptionHeight)
                Using b As New SolidBrush(back)
                    e.Graphics.FillRectangle(b, cap)
                End Using
                Dim x = 4
                If CaptionImageOptions.Image IsNot Nothing Then
                    e.Graphics.DrawImage(CaptionImageOptions.Image, New Rectangle(x, 2, 16, 16))
                    x += 20
                End If
                Dim f = If(AppearanceCaption.Options.UseFont, AppearanceCaption.Font, Font)
                TextRenderer.DrawText(e.Graphics, Text, f, New Rectangle(x, 0, Width - x, CaptionHeight), fore,
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            End If
            If BorderStyle <> BorderStyles.NoBorder Then
                ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Appearance.ApplyTo(Me)
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject
        Private _border As BorderStyles = BorderStyles.Default

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SeparatorControl
        Inherits Control
        Implements ISupportInitialize

        Public Sub New()
            Size = New Size(100, 20)
        End Sub

        Public Property LineColor As Color = SystemColors.ControlDark
        Public Property LineOrientation As Orientation = Orientation.Horizontal
        Public Property LineThickness As Integer = 1

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using p As New Pen(LineColor, LineThickness)
                If LineOrientation = Orientation.Horizontal Then
                    e.Graphics.DrawLine(p, Padding.Left, Height \ 2, Width - Padding.Right, Height \ 2)
                Else
                    e.Graphics.DrawLine(p, Width \ 2, Padding.Top, Width \ 2, Height - Padding.Bottom)
                End If
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SplitGroupPanel
        Inherits Panel
        Implements ISupportInitialize

        <Browsable(True), EditorBrowsable(EditorBrowsableState.Always)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
            End Set
        End Property

        Public Property ShowCaption As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Two panels and a splitter between them; Horizontal = side by side; SplitterPosition is the size of the fixed panel.</summary>
    Public Class SplitContainerControl
        Inherits ContainerControl
        Implements ISupportInitialize

        Private _horizontal As Boolean = True
        Private _position As Integer = 100
        Private _fixed As SplitFixedPanel = SplitFixedPanel.Panel1
        Private _collapsed As Boolean
        Private _visibility As SplitPanelVisibility = SplitPanelVisibility.Both
        Private _dragging As Boolean
        Private Const SplitterWidth As Integer = 6

        Public Sub New()
            Panel1 = New SplitGroupPanel With {.Name = "Panel1"}
            Panel2 = New SplitGroupPanel With {.Name = "Panel2"}
            Controls.Add(Panel1)
            Controls.Add(Panel2)
            Size = New Size(400, 300)
        End Sub

        Public ReadOnly Property Panel1 As SplitGroupPanel
        Public ReadOnly Property Panel2 As SplitGroupPanel
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property CollapsePanel As SplitCollapsePanel
        Public Property ShowSplitGlyph As DefaultBoolean
        Public Property IsSplitterFixed As Boolean

        Public Event SplitterPositionChanged As EventHandler
        Public Event SplitterMoved As EventHandler

        Public Property Horizontal As Boolean
            Get
                Return _horizontal
            End Get
            Set(value As Boolean)
                _horizontal = value
                PerformLayout()
            End Set
        End Property

        Public Property SplitterPosition As Integer
            Get
                Return _position
            End Get
            Set(value As Integer)
                If _position = value Then Return
                _position = value
                PerformLayout()
                RaiseEvent SplitterPositionChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property FixedPanel As SplitFixedPanel
            Get
                Return _fixed
            End Get
            Set(value As SplitFixedPanel)
                _fixed = value
                PerformLayout()
            End Set
        End Property

        Public Property Collapsed As Boolean
            Get
                Return _collapsed
            End Get
            Set(value As Boolean)
                _collapsed = value
                PerformLayout()
            End Set
        End Property

        Public Property PanelVisibility As SplitPanelVisibility
            Get
                Return _visibility
            End Get
            Set(value As SplitPanelVisibility)
                _visibility = value
                PerformLayout()
            End Set
        End Property

        ''' <summary>The size given to Panel1 (the rest, less the splitter, goes to Panel2).</summary>
        Private Function FirstSize(total As Integer) As Integer
            Dim vis = _visibility
            If _collapsed Then vis = If(CollapsePanel = SplitCollapsePanel.Panel1, SplitPanelVisibility.Panel2, SplitPanelVisibility.Panel1)
            If vis = SplitPanelVisibility.Panel1 Then Return total
            If vis = SplitPanelVisibility.Panel2 Then Return -SplitterWidth
            Dim p = If(_fixed = SplitFixedPanel.Panel2, total - SplitterWidth - _position, _position)
            Return Math.Max(0, Math.Min(p, total - SplitterWidth))
        End Function

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If Panel1 Is Nothing OrElse Panel2 Is Nothing Then Return
            Dim r = DisplayRectangle
            Dim total = If(_horizontal, r.Width, r.Height)
            Dim first = FirstSize(total)
            Panel1.Visible = first > 0
            Panel2.Visible = first + SplitterWidth < total
            If _horizontal Then
                Panel1.Bounds = New Rectangle(r.X, r.Y, Math.Max(0, first), r.Height)
                Panel2.Bounds = New Rectangle(r.X + first + SplitterWidth, r.Y, Math.Max(0, total - first - SplitterWidth), r.Height)
            Else
                Panel1.Bounds = New Rectangle(r.X, r.Y, r.Width, Math.Max(0, first))
                Panel2.Bounds = New Rectangle(r.X, r.Y + first + SplitterWidth, r.Width, Math.Max(0, total - first - SplitterWidth))
            End If
            Cursor = If(_horizontal, Cursors.VSplit, Cursors.HSplit)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            _dragging = Not IsSplitterFixed AndAlso e.Button = MouseButtons.Left
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If Not _dragging Then Return
            Dim total = If(_horizontal, Width, Height)
            Dim at = If(_horizontal, e.X, e.Y)
            SplitterPosition = If(_fixed = SplitFixedPanel.Panel2, total - at - SplitterWidth \ 2, at - SplitterWidth \ 2)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If _dragging Then RaiseEvent SplitterMoved(Me, EventArgs.Empty)
            _dragging = False
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PerformLayout()
        End Sub
    End Class

    ''' <summary>A check box: Checked and EditValue (ValueChecked/ValueUnchecked) follow each other.</summary>
    Public Class CheckEdit
        Inherits BaseEdit

        Protected ReadOnly Box As CheckBox
        Private _showing As Boolean

        Public Sub New()
            Box = New CheckBox With {.Dock = DockStyle.Fill, .AutoSize = False}
            Controls.Add(Box)
            AddHandler Box.CheckedChanged, Sub()
                                               If _showing Then Return
                                               ChangeEditValue(If(Box.Checked, Properties.ValueChecked, Properties.ValueUnchecked), True)
                                           End Sub
            ForwardEvents(Box)
            EditValue = False
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckEdit
        End Function

        Protected Overrides ReadOnly Property InnerControl As Control
            Get
                Return Box
            End Get
        End Property

        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property

        Public Event CheckedChanged As EventHandler

        Public Property Checked As Boolean
            Get
                Return DataSourceReader.SameKey(EditValue, Properties.ValueChecked) OrElse
                    (TypeOf EditValue Is Boolean AndAlso CBool(EditValue) AndAlso TypeOf Properties.ValueChecked Is Boolean)
            End Get
            Set(value As Boolean)
                EditValue = If(value, Properties.ValueChecked, Properties.ValueUnchecked)
            End Set
        End Property

        ''' <summary>
        ''' Gives only Checked or Unchecked, because AllowGrayed and ValueGrayed are never read
        ''' here; the library's CheckEdit can also report Indeterminate when AllowGrayed is True.
        ''' </summary>
        Public Property CheckState As CheckState
            Get
                Return If(Checked, CheckState.Checked, CheckState.Unchecked)
            End Get
            Set(value As CheckState)
                Checked = value = CheckState.Checked
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                If value Is DBNull.Value Then value = Properties.ValueUnchecked
                If TypeOf value Is Boolean AndAlso TypeOf Properties.ValueChecked IsNot Boolean Then
                    value = If(CBool(value), Properties.ValueChecked, Properties.ValueUnchecked)
                ElseIf TypeOf Properties.ValueChecked Is Boolean AndAlso value IsNot Nothing AndAlso TypeOf value IsNot Boolean Then
                    Try
                        value = Convert.ToBoolean(value)
                    Catch ex As Exception
                    End Try
                End If
                MyBase.EditValue = value
            End Set
        End Property

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            Properties.RaiseCheckedChanged(Me)
        End Sub

        Protected Overrides Sub ShowEditValue()
            If Box Is Nothing Then Return
            _showing = True
            Box.Checked = Checked
            _showing = False
        End Sub

        Protected Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            If Box Is Nothing OrElse TryCast(MyBase.Properties, RepositoryItemCheckEdit) Is Nothing Then Return
            Box.Text = CaptionText()
            Box.AutoCheck = Not Properties.ReadOnly
            Properties.Appearance.ApplyTo(Box)
        End Sub

        Protected Overridable Function CaptionText() As String
            Return Properties.Caption
        End Function

        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property
    End Class

    ''' <summary>An on/off switch: IsOn and EditValue (Boolean); the caption shows OnText or OffText.</summary>
    Public Class ToggleSwitch
        Inherits CheckEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemToggleSwitch
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemToggleSwitch
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemToggleSwitch)
            End Get
        End Property

        Public Event Toggled As EventHandler

        Public Property IsOn As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent Toggled(Me, EventArgs.Empty)
            OnPropertiesChanged()
        End Sub

        ''' <summary>
        ''' The switch is drawn as a plain check box whose caption swaps between OnText and OffText,
        ''' not as the sliding switch the library's ToggleSwitch draws beside that text.
        ''' </summary>
        Protected Overrides Function CaptionText() As String
            Return If(IsOn, Properties.OnText, Properties.OffText)
        End Function
    End Class

    ''' <summary>An image box: EditValue is the Image (or its bytes).</summary>
    Public Class PictureEdit
        Inherits BaseEdit

        Private ReadOnly _box As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom}

        Public Sub New()
            Controls.Add(_box)
            ForwardEvents(_box)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPictureEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPictureEdit)
            End Get
        End Property

        Public Property Image As Image
            Get
                Return _box.Image
            End Get
            Set(value As Image)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub ShowEditValue()
            If _box Is Nothing Then Return
            Dim v = EditValue
            If TypeOf v Is Byte() Then
                Try
                    v = Image.FromStream(New IO.MemoryStream(DirectCast(v, Byte())))
                Catch ex As Exception
                    v = Nothing
                End Try
            End If
            _box.Image = TryCast(v, Image)
        End Sub

        Protected Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            If _box IsNot Nothing Then Properties.Appearance.ApplyTo(_box)
        End Sub
    End Class

    ''' <summary>Asks for a text in a small dialog; returns the text, or Nothing when cancelled.</summary>
    Public Class XtraInputBox
        Public Shared Function Show(prompt As String, title As String, defaultResponse As String) As String
            Using f As New Form With {.Text = title, .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterScreen,
                                      .ClientSize = New Size(360, 110), .MinimizeBox = False, .MaximizeBox = False, .ShowInTaskbar = False}
                Dim lbl As New Label With {.Text = prompt, .Location = New Point(10, 10), .AutoSize = True}
                Dim tb As New TextBox With {.Text = defaultResponse, .Location = New Point(10, 35), .Width = 340}
                Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(194, 72)}
                Dim cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(275, 72)}
                f.Controls.AddRange(New Control() {lbl, tb, ok, cancel})
                f.AcceptButton = ok
                f.CancelButton = cancel
                Return If(f.ShowDialog() = DialogResult.OK, tb.Text, Nothing)
            End Using
        End Function
    End Class

End Namespace
