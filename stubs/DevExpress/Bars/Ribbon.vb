' Stand-in for the DevExpress ribbon: RibbonForm, RibbonControl (shown as a strip of buttons), pages and groups.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars.Ribbon

    Public Enum RibbonControlColorScheme
        [Default]
        Yellow
        Blue
        Green
        Orange
        Purple
        DarkBlue
        DarkGreen
        Red
        Teal
    End Enum

    Public Enum RibbonControlStyle
        [Default]
        Office2007
        Office2010
        Office2013
        MacOffice
        TabletOffice
        OfficeUniversal
        Office2019
    End Enum

    Public Enum ShowPageHeadersMode
        [Default]
        Show
        Hide
        ShowOnMultiplePages
    End Enum

    Public Enum CommandLayout
        [Auto]
        Classic
        Simplified
    End Enum

    Public Enum RibbonPageGroupAlignment
        [Default]
        Near
        Far
    End Enum

    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        SmallWithoutText = 4
        All = 7
    End Enum

    Public Class RibbonPageGroup
        Inherits Component

        Private _visible As Boolean = True
        Friend Page As RibbonPage

        Public Sub New()
            AddHandler ItemLinks.Changed, Sub() Page?.Ribbon?.RequestBuild()
        End Sub

        Public Sub New(text As String)
            Me.New()
            Me.Text = text
        End Sub

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property CaptionButtonVisible As DefaultBoolean
        Public Property Alignment As RibbonPageGroupAlignment
        Public Property AllowTextClipping As Boolean = True
        Public Property ShowCaptionButton As Boolean
        Public Property Tag As Object
        Public ReadOnly Property ImageOptions As New BarItemImageOptions

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Page?.Ribbon?.RequestBuild()
            End Set
        End Property

        Public Sub AddItem(item As BarItem)
            ItemLinks.Add(item)
        End Sub
    End Class

    Public Class RibbonPageGroupCollection
        Inherits Collection(Of RibbonPageGroup)

        Private ReadOnly _page As RibbonPage

        Friend Sub New(page As RibbonPage)
            _page = page
        End Sub

        Public Sub AddRange(groups As RibbonPageGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPageGroup)
            item.Page = _page
            MyBase.InsertItem(index, item)
            _page.Ribbon?.RequestBuild()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _page.Ribbon?.RequestBuild()
        End Sub

        Default Public Overloads ReadOnly Property Item(text As String) As RibbonPageGroup
            Get
                Return Me.FirstOrDefault(Function(g) g.Text = text OrElse g.Name = text)
            End Get
        End Property
    End Class

    Public Class RibbonPage
        Inherits Component

        Private _visible As Boolean = True
        Friend Ribbon As RibbonControl

        Public Sub New()
            Groups = New RibbonPageGroupCollection(Me)
        End Sub

        Public Sub New(text As String)
            Me.New()
            Me.Text = text
        End Sub

        Public ReadOnly Property Groups As RibbonPageGroupCollection
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Tag As Object
        Public ReadOnly Property ImageOptions As New BarItemImageOptions

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Ribbon?.RequestBuild()
            End Set
        End Property
    End Class

    Public Class RibbonPageCollection
        Inherits Collection(Of RibbonPage)

        Private ReadOnly _ribbon As RibbonControl

        Friend Sub New(ribbon As RibbonControl)
            _ribbon = ribbon
        End Sub

        Public Sub AddRange(pages As RibbonPage())
            For Each p In pages
                Add(p)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPage)
            item.Ribbon = _ribbon
            MyBase.InsertItem(index, item)
            _ribbon.RequestBuild()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _ribbon.RequestBuild()
        End Sub

        Default Public Overloads ReadOnly Property Item(text As String) As RibbonPage
            Get
                Return Me.FirstOrDefault(Function(p) p.Text = text OrElse p.Name = text)
            End Get
        End Property
    End Class

    Public Class RibbonQuickAccessToolbar
        Public Property ShowCustomizeItem As Boolean = True
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
    End Class

    Public Class RibbonExpandCollapseItem
        Inherits BarButtonItem
    End Class

    ''' <summary>The ribbon: keeps Items and Pages; shows the selected page's item links as a strip of buttons at the top of the form.</summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize, IBarItemOwner

        ''' <summary>
        ''' Page headers and the selected page's commands are drawn as two plain ToolStrips instead
        ''' of the DevExpress ribbon rendering.
        ''' </summary>
        Private ReadOnly _headers As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden, .Visible = False}
        Private ReadOnly _strip As New ToolStrip With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden,
                                                      .ImageScalingSize = New Size(32, 32)}
        Private _selected As RibbonPage
        Private _initializing As Boolean
        Private _pending As Boolean

        Public Sub New()
            Items = New BarItems(Me)
            Pages = New RibbonPageCollection(Me)
            Items.Add(ExpandCollapseItem)
            Dock = DockStyle.Top
            Height = 95
            Controls.Add(_strip)
            Controls.Add(_headers)
            ShortcutHook.Attach(Me, Function() Items, True)
        End Sub

        Public ReadOnly Property Items As BarItems
        Public ReadOnly Property Pages As RibbonPageCollection
        Public ReadOnly Property ExpandCollapseItem As New RibbonExpandCollapseItem
        ''' <summary>
        ''' The quick access toolbar, caption bar and page header item links are kept but never
        ''' drawn here, since Build shows only the selected page's groups; DevExpress displays them.
        ''' </summary>
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar
        Public ReadOnly Property CaptionBarItemLinks As New BarItemLinkCollection
        Public ReadOnly Property PageHeaderItemLinks As New BarItemLinkCollection
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public Property MaxItemId As Integer
        ''' <summary>
        ''' ColorScheme, RibbonStyle, CommandLayout, Minimized and the other display options listed
        ''' down to MdiMergeStyle are only stored; nothing here reads them, whereas in DevExpress
        ''' they change the ribbon's look or behaviour.
        ''' </summary>
        Public Property ColorScheme As RibbonControlColorScheme
        Public Property RibbonStyle As RibbonControlStyle
        Public Property CommandLayout As CommandLayout
        Public Property ShowApplicationButton As DefaultBoolean
        Public Property ShowExpandCollapseButton As DefaultBoolean
        Public Property ShowDisplayOptionsMenuButton As DefaultBoolean
        Public Property ShowPageHeadersInFormCaption As DefaultBoolean
        Public Property ShowToolbarCustomizeItem As Boolean = True
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
        Public Property ShowSearchItem As Boolean
        Public Property ShowQatLocationSelector As Boolean
        Public Property ApplicationCaption As String = ""
        Public Property ApplicationButtonText As String = ""
        Public Property Minimized As Boolean
        Public Property AllowMinimizeRibbon As Boolean = True
        Public Property StatusBar As Object
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Property MdiMergeStyle As Object

        Public Event ItemClick As ItemClickEventHandler
        Public Event SelectedPageChanged As EventHandler

        Private Sub OnItemClick(e As ItemClickEventArgs) Implements IBarItemOwner.OnItemClick
            RaiseEvent ItemClick(Me, e)
        End Sub

        Public Property SelectedPage As RibbonPage
            Get
                If _selected Is Nothing OrElse Not Pages.Contains(_selected) Then
                    Return Pages.FirstOrDefault(Function(p) p.Visible)
                End If
                Return _selected
            End Get
            Set(value As RibbonPage)
                If _selected Is value Then Return
                _selected = value
                RequestBuild()
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Rebuilds the strips (after init; once per burst of changes when shown).</summary>
        Friend Sub RequestBuild()
            If _initializing Then Return
            If Not IsHandleCreated Then
                Build()
            ElseIf Not _pending Then
                _pending = True
                BeginInvoke(New MethodInvoker(Sub()
                                                  _pending = False
                                                  Build()
                                              End Sub))
            End If
        End Sub

        Private Sub Build()
            SuspendLayout()
            BarViews.Clear(_headers.Items)
            BarViews.Clear(_strip.Items)
            Dim visiblePages = Pages.Where(Function(p) p.Visible).ToList()
            Dim current = SelectedPage
            For Each p In visiblePages
                Dim page = p
                Dim h As New ToolStripButton(p.Text) With {.Checked = p Is current, .CheckOnClick = False}
                AddHandler h.Click, Sub() SelectedPage = page
                _headers.Items.Add(h)
            Next
            ' Headers appear only with two or more visible pages and a mode other than Hide;
            ' DevExpress also shows the header of a single page by default.
            _headers.Visible = ShowPageHeadersMode <> ShowPageHeadersMode.Hide AndAlso visiblePages.Count > 1
            If current IsNot Nothing Then
                For Each g In current.Groups
                    If Not g.Visible Then Continue For
                    ' Groups are set apart by a separator alone and the group's Text is never
                    ' shown, unlike DevExpress, which draws a caption under each group.
                    If _strip.Items.Count > 0 Then _strip.Items.Add(New ToolStripSeparator)
                    BarViews.AddLinks(_strip.Items, g.ItemLinks, False, True)
                Next
            End If
            ResumeLayout()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Build()
        End Sub

        Public Sub ForceInitialize()
            Build()
        End Sub
    End Class

    ''' <summary>A form with a ribbon at its top.</summary>
    Public Class RibbonForm
        Inherits XtraForm

        Private _ribbon As RibbonControl

        Public Property Ribbon As RibbonControl
            Get
                Return _ribbon
            End Get
            Set(value As RibbonControl)
                _ribbon = value
            End Set
        End Property

        Public Property StatusBar As Object
        Public Property AllowFormGlass As DefaultBoolean
        Public Property RibbonVisibility As RibbonVisibility
    End Class

    Public Enum RibbonVisibility
        [Auto]
        Visible
        Hidden
    End Enum

End Namespace
