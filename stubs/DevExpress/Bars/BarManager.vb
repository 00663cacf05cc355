' Stand-in for the DevExpress BarManager: bars (shown as tool strips in their dock controls), items, ItemClick and shortcuts.
Imports System.Collections.ObjectModel
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    <Flags>
    Public Enum BarCanDockStyle
        Floating = 1
        Left = 2
        Top = 4
        Right = 8
        Bottom = 16
        Standalone = 32
        All = 63
    End Enum

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawDragBorder As Boolean = True
        Public Property UseWholeRow As Boolean
        Public Property DrawBorder As Boolean = True
        Public Property MultiLine As Boolean
        Public Property DisableCustomization As Boolean
        Public Property DisableClose As Boolean
        Public Property AllowRename As Boolean
        Public Property DrawSizeGrip As Boolean
        Public Property AutoPopupMode As Object
    End Class

    ''' <summary>A toolbar: its item links shown as a tool strip in the manager's dock control (or its standalone one).</summary>
    Public Class Bar
        Inherits Component

        Private _visible As Boolean = True
        Friend Strip As ToolStrip

        Public Sub New()
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub

        Public Sub New(manager As BarManager)
            Me.New()
            manager?.Bars.Add(Me)
        End Sub

        Public Property Manager As BarManager
        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All
        Public Property FloatLocation As Point
        Public Property FloatSize As Size
        Public Property StandaloneBarDockControl As StandaloneBarDockControl
        Public ReadOnly Property OptionsBar As New BarOptions
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Strip IsNot Nothing Then Strip.Visible = value
            End Set
        End Property

        Public Sub AddItem(item As BarItem)
            ItemLinks.Add(item)
        End Sub

        Public Sub AddItems(items As BarItem())
            For Each i In items
                ItemLinks.Add(i)
            Next
        End Sub
    End Class

    Public Class BarsCollection
        Inherits Collection(Of Bar)

        Private ReadOnly _manager As BarManager

        Friend Sub New(manager As BarManager)
            _manager = manager
        End Sub

        Public Sub AddRange(bars As Bar())
            For Each b In bars
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Bar)
            item.Manager = _manager
            MyBase.InsertItem(index, item)
            AddHandler item.ItemLinks.Changed, Sub() _manager.RequestBuild()
            _manager.RequestBuild()
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As Bar
            Get
                Return Me.FirstOrDefault(Function(b) String.Equals(b.BarName, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    ''' <summary>The strip of the form edge (Top, Bottom, Left, Right) where a manager's bars are shown.</summary>
    Public Class BarDockControl
        Inherits Control

        Public Sub New()
            SetStyle(ControlStyles.Selectable, False)
        End Sub

        Public Property Manager As BarManager

        ''' <summary>Shows the given bars as tool strips, stacked.</summary>
        Friend Sub ShowBars(bars As IEnumerable(Of Bar))
            SuspendLayout()
            For Each c In Controls.OfType(Of ToolStrip)().ToArray()
                Controls.Remove(c)
                BarViews.Clear(c.Items)
                c.Dispose()
            Next
            Dim total = 0
            For Each b In bars.Reverse()
                ' Each bar becomes a plain ToolStrip with its grip hidden. Unlike a DevExpress
                ' bar, it cannot be dragged to another edge, floated or customised by the user.
                ' Nothing here reads the OptionsBar settings, so they change nothing.
                Dim ts As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden, .Visible = b.Visible,
                                              .Stretch = True, .CanOverflow = True}
                If Dock = DockStyle.Left OrElse Dock = DockStyle.Right Then
                    ts.Dock = DockStyle.Left
                    ts.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
                End If
                BarViews.AddLinks(ts.Items, b.ItemLinks, False, False)
                b.Strip = ts
                Controls.Add(ts)
                If b.Visible Then total += If(ts.Dock = DockStyle.Left, ts.PreferredSize.Width, ts.PreferredSize.Height)
            Next
            If Dock = DockStyle.Left OrElse Dock = DockStyle.Right Then Width = total Else Height = total
            ResumeLayout()
        End Sub
    End Class

    Public Class StandaloneBarDockControl
        Inherits BarDockControl

        Public Property AutoSize2 As Boolean
        Public Property IsVertical As Boolean
    End Class

    ''' <summary>Keeps the items and bars of a form; raises each item's ItemClick and its own ItemClick.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize, IBarItemOwner

        Private _form As Control
        Private _initializing As Boolean
        Private _dirty As Boolean
        Private _pending As Boolean

        Public Sub New()
            Items = New BarItems(Me)
            Bars = New BarsCollection(Me)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            container?.Add(Me)
        End Sub

        Public ReadOnly Property Items As BarItems
        Public ReadOnly Property Bars As BarsCollection
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public Property MaxItemId As Integer
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Property DockManager As Docking.DockManager
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Property AllowCustomization As Boolean = True
        Public Property AllowQuickCustomization As Boolean = True
        Public Property AllowShowToolbarsPopup As Boolean = True
        Public Property ShowFullMenus As Boolean
        Public Property Controller As Object
        Public Property AutoSaveInRegistry As Boolean

        Public Event ItemClick As ItemClickEventHandler

        Public Property Form As Control
            Get
                Return _form
            End Get
            Set(value As Control)
                _form = value
                ShortcutHook.Attach(value, Function() Items.Where(AddressOf HasVisibleLink), False)
            End Set
        End Property

        ''' <summary>True when a shown bar links the item (directly or in one of its sub-menus): only such an item takes its shortcut.</summary>
        Private Function HasVisibleLink(item As BarItem) As Boolean
            Return Bars.Any(Function(b) b.Strip IsNot Nothing AndAlso b.Visible AndAlso Linked(b.ItemLinks, item))
        End Function

        Private Shared Function Linked(links As BarItemLinkCollection, item As BarItem) As Boolean
            Return links.Any(Function(l) l.Visible AndAlso (l.Item Is item OrElse
                (TypeOf l.Item Is BarSubItem AndAlso Linked(DirectCast(l.Item, BarSubItem).ItemLinks, item))))
        End Function

        Friend Sub OnItemClick(e As ItemClickEventArgs) Implements IBarItemOwner.OnItemClick
            RaiseEvent ItemClick(Me, e)
        End Sub

        ''' <summary>Rebuilds the bars' strips (at once when initialised, else after init or when the form is shown).</summary>
        Friend Sub RequestBuild()
            _dirty = True
            If _initializing Then Return
            Dim host = If(DockControls.FirstOrDefault(Function(d) d.IsHandleCreated), CType(Nothing, Control))
            If host Is Nothing Then
                BuildBars()
            ElseIf Not _pending Then
                _pending = True
                host.BeginInvoke(New MethodInvoker(Sub()
                                                       _pending = False
                                                       If _dirty Then BuildBars()
                                                   End Sub))
            End If
        End Sub

        Private Sub BuildBars()
            _dirty = False
            Dim byDock As New Dictionary(Of BarDockControl, List(Of Bar))
            For Each b In Bars
                Dim target As BarDockControl
                If b.DockStyle = BarDockStyle.Standalone Then
                    target = b.StandaloneBarDockControl
                Else
                    Dim want = DockFor(b.DockStyle)
                    target = DockControls.FirstOrDefault(Function(d) d.Dock = want AndAlso TypeOf d IsNot StandaloneBarDockControl)
                End If
                If target Is Nothing Then Continue For
                If Not byDock.ContainsKey(target) Then byDock(target) = New List(Of Bar)
                byDock(target).Add(b)
            Next
            For Each d In DockControls.Concat(byDock.Keys).Distinct().ToArray()
                Dim list As List(Of Bar) = Nothing
                byDock.TryGetValue(d, list)
                d.ShowBars(If(list, New List(Of Bar)))
            Next
        End Sub

        Private Shared Function DockFor(s As BarDockStyle) As DockStyle
            Select Case s
                Case BarDockStyle.Left : Return DockStyle.Left
                Case BarDockStyle.Right : Return DockStyle.Right
                Case BarDockStyle.Bottom : Return DockStyle.Bottom
            End Select
            ' BarDockStyle.None falls through to Top. In DevExpress a bar with DockStyle None
            ' floats in its own window at FloatLocation, but in this stub it is stacked into the
            ' top dock control with the other top bars.
            Return DockStyle.Top
        End Function

        Public Sub BeginUpdate()
            _initializing = True
        End Sub

        Public Sub EndUpdate()
            _initializing = False
            If _dirty Then RequestBuild()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            BuildBars()
        End Sub

        Public Sub ForceInitialize()
            BuildBars()
        End Sub
    End Class

End Namespace
