' Stand-in for the DevExpress docking: DockManager, DockPanel (a captioned panel docked to a form edge; containers stack or tab their panels), ControlContainer.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Docking2010

Namespace DevExpress.XtraEditors.ButtonPanel
    Public Interface IButtonProperties
        Property Caption As String
        Property GroupIndex As Integer
        Property Tag As Object
        Property Visible As Boolean
        Property Enabled As Boolean
        Property Checked As Boolean
    End Interface

    Public Interface IBaseButton
        ReadOnly Property Properties As IButtonProperties
    End Interface
End Namespace

Namespace DevExpress.XtraBars.Docking2010
    Public Enum ButtonStyle
        PushButton
        CheckButton
    End Enum

    Public Interface IButton
        Inherits DevExpress.XtraEditors.ButtonPanel.IBaseButton
    End Interface

    Public Class ButtonEventArgs
        Inherits EventArgs
        Public Sub New(button As IButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As IButton
    End Class

    Public Delegate Sub ButtonEventHandler(sender As Object, e As ButtonEventArgs)
End Namespace

Namespace DevExpress.XtraBars.Docking

    Public Enum DockingStyle
        Float
        Top
        Bottom
        Left
        Right
        Fill
    End Enum

    Public Enum DockVisibility
        Visible
        Hidden
        AutoHide
    End Enum

    Public Class CustomHeaderButtonImageOptions
        Public Property Image As Image
        Public Property ImageIndex As Integer = -1
    End Class

    ''' <summary>A button of a dock panel's caption; a click raises the panel's CustomButtonClick.</summary>
    Public Class CustomHeaderButton
        Implements IButton, DevExpress.XtraEditors.ButtonPanel.IButtonProperties

        Public Sub New()
        End Sub

        Public Sub New(caption As String, isChecked As Boolean, imageOptions As CustomHeaderButtonImageOptions, style As ButtonStyle,
                       toolTip As String, width As Integer, enabled As Boolean, superTip As SuperToolTip, useCaption As Boolean,
                       checked As Boolean, visible As Boolean, appearance As AppearanceObject, tag As Object, groupIndex As Integer)
            Me.Caption = caption : Me.ImageOptions = If(imageOptions, New CustomHeaderButtonImageOptions) : Me.Style = style
            Me.ToolTip = toolTip : Me.Enabled = enabled : Me.Checked = checked : Me.Visible = visible : Me.Tag = tag
            Me.GroupIndex = groupIndex : Me.SuperTip = superTip
        End Sub

        Public Property Caption As String = "" Implements DevExpress.XtraEditors.ButtonPanel.IButtonProperties.Caption
        Public Property GroupIndex As Integer Implements DevExpress.XtraEditors.ButtonPanel.IButtonProperties.GroupIndex
        Public Property Tag As Object Implements DevExpress.XtraEditors.ButtonPanel.IButtonProperties.Tag
        Public Property Visible As Boolean = True Implements DevExpress.XtraEditors.ButtonPanel.IButtonProperties.Visible
        Public Property Enabled As Boolean = True Implements DevExpress.XtraEditors.ButtonPanel.IButtonProperties.Enabled
        Public Property Checked As Boolean Implements DevExpress.XtraEditors.ButtonPanel.IButtonProperties.Checked
        Public Property Style As ButtonStyle
        Public Property ToolTip As String = ""
        Public Property SuperTip As SuperToolTip
        Public Property ImageOptions As New CustomHeaderButtonImageOptions

        Public ReadOnly Property Properties As DevExpress.XtraEditors.ButtonPanel.IButtonProperties Implements DevExpress.XtraEditors.ButtonPanel.IBaseButton.Properties
            Get
                Return Me
            End Get
        End Property
    End Class

    Public Class DockPanelOptions
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowMaximizeButton As Boolean = True
        Public Property ShowAutoHideButton As Boolean = True
        Public Property AllowFloating As Boolean = True
        Public Property FloatOnDblClick As Boolean = True
        Public Property AllowDockFill As Boolean = True
    End Class

    Public Class DockingOptions
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowMaximizeButton As Boolean = True
        Public Property ShowCaptionImage As Boolean
        Public Property ShowAutoHideButton As Boolean = True
        Public Property HideImmediatelyOnAutoHide As Boolean
        Public Property FloatOnDblClick As Boolean = True
    End Class

    Public Class DockPanelImageOptions
        Public Property Image As Image
        Public Property ImageIndex As Integer = -1
    End Class

    ''' <summary>The client area of a dock panel.</summary>
    Public Class ControlContainer
        Inherits Panel

        Public Sub New()
            Dock = DockStyle.Fill
        End Sub
    End Class

    ''' <summary>A captioned panel docked to an edge of its parent; a panel holding panels stacks them, or shows one at a time when Tabbed.</summary>
    Public Class DockPanel
        Inherits Panel

        Private _dock As DockingStyle = DockingStyle.Left
        Private _visibility As DockVisibility = DockVisibility.Visible
        Private _active As DockPanel
        Private _tabbed As Boolean
        Private Const CaptionHeight As Integer = 20
        Private Const TabHeight As Integer = 22

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property ID As Guid
        Public Property OriginalSize As Size
        Public Property FloatSize As Size
        Public Property FloatLocation As Point
        Public Property FloatVertical As Boolean
        Public Property SavedIndex As Integer
        Public Property SavedDock As DockingStyle
        Public Property SavedParent As DockPanel
        Public Property Index As Integer
        Public Property Hint As String = ""
        Public Property TabText As String = ""
        Public ReadOnly Property Options As New DockPanelOptions
        Public ReadOnly Property ImageOptions As New DockPanelImageOptions
        Public ReadOnly Property CustomHeaderButtons As New CustomHeaderButtonCollection
        Public Property DockManager As DockManager

        Public Event CustomButtonClick As ButtonEventHandler
        Public Event ClosingPanel As EventHandler
        Public Event ClosedPanel As EventHandler
        Public Event VisibilityChanged As EventHandler

        <Browsable(True), EditorBrowsable(EditorBrowsableState.Always), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Parent?.Invalidate()
                Invalidate()
            End Set
        End Property

        Public Shadows Property Dock As DockingStyle
            Get
                Return _dock
            End Get
            Set(value As DockingStyle)
                _dock = value
                If TypeOf Parent Is DockPanel Then
                    MyBase.Dock = DockStyle.None
                    Parent.PerformLayout()
                    Return
                End If
                Select Case value
                    Case DockingStyle.Top : MyBase.Dock = DockStyle.Top
                    Case DockingStyle.Bottom : MyBase.Dock = DockStyle.Bottom
                    Case DockingStyle.Left : MyBase.Dock = DockStyle.Left
                    Case DockingStyle.Right : MyBase.Dock = DockStyle.Right
                    Case DockingStyle.Fill : MyBase.Dock = DockStyle.Fill
                    ' DockingStyle.Float only clears the WinForms Dock, so the panel stays inside
                    ' its parent at its current bounds. DevExpress instead moves a floating panel
                    ' into a separate floating window at FloatLocation and FloatSize.
                    Case Else : MyBase.Dock = DockStyle.None
                End Select
            End Set
        End Property

        Public Property Visibility As DockVisibility
            Get
                Return _visibility
            End Get
            Set(value As DockVisibility)
                _visibility = value
                ' AutoHide counts as visible here, so an auto-hidden panel stays docked at full
                ' size. DevExpress instead collapses such a panel to a tab on the form edge and
                ' slides it out on demand.
                Visible = value <> DockVisibility.Hidden
                Parent?.PerformLayout()
                RaiseEvent VisibilityChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Tabbed As Boolean
            Get
                Return _tabbed
            End Get
            Set(value As Boolean)
                _tabbed = value
                PerformLayout()
                Invalidate()
            End Set
        End Property

        ''' <summary>The child panel shown when Tabbed.</summary>
        Public Property ActiveChild As DockPanel
            Get
                If _active Is Nothing OrElse Not Controls.Contains(_active) Then Return ChildPanels().FirstOrDefault()
                Return _active
            End Get
            Set(value As DockPanel)
                _active = value
                PerformLayout()
                Invalidate()
            End Set
        End Property

        Public ReadOnly Property ControlContainer As ControlContainer
            Get
                Return Controls.OfType(Of ControlContainer)().FirstOrDefault()
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return ChildPanels().Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As DockPanel
            Get
                Return ChildPanels()(index)
            End Get
        End Property

        Friend Function ChildPanels() As List(Of DockPanel)
            Return Controls.OfType(Of DockPanel)().OrderBy(Function(p) Controls.GetChildIndex(p)).ToList()
        End Function

        Private ReadOnly Property IsContainer As Boolean
            Get
                Return Controls.OfType(Of DockPanel)().Any()
            End Get
        End Property

        Private ReadOnly Property ShowsCaption As Boolean
            Get
                Return Not IsContainer AndAlso Not (TypeOf Parent Is DockPanel AndAlso DirectCast(Parent, DockPanel).Tabbed)
            End Get
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r = MyBase.DisplayRectangle
                If ShowsCaption Then
                    r.Y += CaptionHeight
                    r.Height = Math.Max(0, r.Height - CaptionHeight)
                End If
                Return r
            End Get
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is DockPanel Then DirectCast(e.Control, DockPanel).Dock = DirectCast(e.Control, DockPanel).Dock
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim kids = ChildPanels().Where(Function(p) p.Visibility <> DockVisibility.Hidden).ToList()
            If kids.Count = 0 Then Return
            Dim area = MyBase.DisplayRectangle
            If _tabbed Then
                Dim act = ActiveChild
                Dim body As New Rectangle(area.X, area.Y, area.Width, Math.Max(0, area.Height - TabHeight))
                For Each k In kids
                    k.Visible = k Is act
                    If k Is act Then k.Bounds = body
                Next
                Return
            End If
            Dim vertical = _dock <> DockingStyle.Top AndAlso _dock <> DockingStyle.Bottom
            Dim total = kids.Sum(Function(k) Math.Max(1, If(vertical, k.OriginalSize.Height, k.OriginalSize.Width)))
            Dim pos = If(vertical, area.Y, area.X)
            For i = 0 To kids.Count - 1
                Dim k = kids(i)
                k.Visible = True
                Dim share = Math.Max(1, If(vertical, k.OriginalSize.Height, k.OriginalSize.Width))
                Dim len As Integer
                If i = kids.Count - 1 Then
                    len = If(vertical, area.Bottom, area.Right) - pos
                Else
                    len = CInt(If(vertical, area.Height, area.Width) * share / total)
                End If
                k.Bounds = If(vertical, New Rectangle(area.X, pos, area.Width, len), New Rectangle(pos, area.Y, len, area.Height))
                pos += len
            Next
        End Sub

        Private Function TabRects() As List(Of KeyValuePair(Of DockPanel, Rectangle))
            Dim list As New List(Of KeyValuePair(Of DockPanel, Rectangle))
            Dim x = 2
            For Each k In ChildPanels().Where(Function(p) p.Visibility <> DockVisibility.Hidden)
                Dim w = TextRenderer.MeasureText(k.Text, Font).Width + 16
                list.Add(New KeyValuePair(Of DockPanel, Rectangle)(k, New Rectangle(x, Height - TabHeight, w, TabHeight - 2)))
                x += w + 2
            Next
            Return list
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ShowsCaption Then
                ' The caption shows only the image and the text. DevExpress also draws the
                ' CustomHeaderButtons and the close, maximize and auto-hide buttons in the
                ' caption. Here none of them appear, so CustomButtonClick is raised only through
                ' PerformCustomButtonClick.
                e.Graphics.FillRectangle(SystemBrushes.ControlLight, 0, 0, Width, CaptionHeight)
                Dim x = 4
                If ImageOptions.Image IsNot Nothing Then
                    e.Graphics.DrawImage(ImageOptions.Image, New Rectangle(x, 2, 16, 16))
                    x += 20
                End If
                TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(x, 0, Width - x, CaptionHeight), SystemColors.ControlText,
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            End If
            If _tabbed Then
                Dim act = ActiveChild
                For Each t In TabRects()
                    e.Graphics.FillRectangle(If(t.Key Is act, SystemBrushes.Window, SystemBrushes.ControlLight), t.Value)
                    e.Graphics.DrawRectangle(SystemPens.ControlDark, t.Value)
                    TextRenderer.DrawText(e.Graphics, t.Key.Text, Font, t.Value, SystemColors.ControlText,
                                          TextFormatFlags.VerticalCenter Or TextFormatFlags.HorizontalCenter)
                Next
            End If
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If Not _tabbed Then Return
            For Each t In TabRects()
                If t.Value.Contains(e.Location) Then ActiveChild = t.Key
            Next
        End Sub

        ''' <summary>Clicks a caption button (raises CustomButtonClick).</summary>
        Public Sub PerformCustomButtonClick(button As IButton)
            RaiseEvent CustomButtonClick(Me, New ButtonEventArgs(button))
        End Sub

        Public Sub Show()
            Visibility = DockVisibility.Visible
        End Sub

        Public Shadows Sub Hide()
            Visibility = DockVisibility.Hidden
        End Sub

        Public Sub Close()
            ' ClosingPanel gets empty EventArgs, so a handler cannot cancel the close. DevExpress
            ' passes cancellable event args to ClosingPanel and keeps the panel open when a
            ' handler sets Cancel.
            RaiseEvent ClosingPanel(Me, EventArgs.Empty)
            Visibility = DockVisibility.Hidden
            RaiseEvent ClosedPanel(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class CustomHeaderButtonCollection
        Inherits Collection(Of IButton)
        Public Sub AddRange(buttons As IButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class

    Public Class DockPanelCollection
        Inherits List(Of DockPanel)
        Public Overloads Sub AddRange(panels As DockPanel())
            MyBase.AddRange(panels)
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As DockPanel
            Get
                Return Me.FirstOrDefault(Function(p) p.Name = name)
            End Get
        End Property
    End Class

    ''' <summary>Keeps the root dock panels of a form; Panels lists every panel.</summary>
    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public Property Form As Control
        Public Property MenuManager As Object
        Public Property Controller As Object
        Public ReadOnly Property RootPanels As New DockPanelCollection
        Public ReadOnly Property TopZIndexControls As New List(Of String)
        Public ReadOnly Property DockingOptions As New DockingOptions

        Public ReadOnly Property Panels As DockPanelCollection
            Get
                Dim all As New DockPanelCollection
                Dim walk As Action(Of DockPanel) = Nothing
                walk = Sub(p)
                           all.Add(p)
                           For Each c In p.ChildPanels()
                               walk(c)
                           Next
                       End Sub
                For Each r In RootPanels
                    walk(r)
                Next
                Return all
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each p In Panels
                p.DockManager = Me
            Next
        End Sub
    End Class

End Namespace
