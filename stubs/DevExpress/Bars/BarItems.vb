' Stand-in for the DevExpress bar items: BarItem and its kinds, item links, ItemClick, shortcuts and PopupMenu.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        Caption
        CaptionInMenu
        CaptionGlyph
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    <Flags>
    Public Enum BarLinkUserDefines
        None = 0
        Caption = 1
        Glyph = 2
        PaintStyle = 4
        Width = 8
        KeyTip = 16
        EditWidth = 32
        ImageIndex = 64
    End Enum

    Public Class BarShortcut
        Public Sub New()
        End Sub
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public Property Key As Keys
        Public ReadOnly Property IsExist As Boolean
            Get
                Return Key <> Keys.None
            End Get
        End Property
        Public Shared ReadOnly Empty As New BarShortcut(Keys.None)
        Public Overrides Function ToString() As String
            Return If(IsExist, Key.ToString(), "")
        End Function
    End Class

    Public Class BarItemImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public Property SvgImage As Object
        Public Property AllowGlyphSkinning As DefaultBoolean
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    ''' <summary>What keeps items and hears their clicks (BarManager, RibbonControl).</summary>
    Friend Interface IBarItemOwner
        Sub OnItemClick(e As ItemClickEventArgs)
    End Interface

    ''' <summary>A command of a toolbar, ribbon or menu; ItemClick fires when it is clicked, when its shortcut is pressed or on PerformClick.</summary>
    Public Class BarItem
        Inherits Component

        Private _caption As String = "", _enabled As Boolean = True, _visibility As BarItemVisibility = BarItemVisibility.Always
        Friend Owner As IBarItemOwner
        Friend ReadOnly Views As New List(Of ToolStripItem)

        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Hint As String = ""
        Public Property Description As String = ""
        Public Property ItemShortcut As BarShortcut = BarShortcut.Empty
        Public Property SuperTip As SuperToolTip
        Public Property Alignment As BarItemLinkAlignment
        Public Property VisibleInSearchMenu As Boolean = True
        Public Property RibbonStyle As Ribbon.RibbonItemStyles = Ribbon.RibbonItemStyles.All
        Public Property PaintStyle As BarItemPaintStyle
        Public Property CategoryGuid As Guid
        Public Property Width As Integer
        Public ReadOnly Property ImageOptions As New BarItemImageOptions

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                UpdateViews()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                UpdateViews()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                UpdateViews()
            End Set
        End Property

        Public Property Glyph As Image
            Get
                Return ImageOptions.Image
            End Get
            Set(value As Image)
                ImageOptions.Image = value
                UpdateViews()
            End Set
        End Property

        ''' <summary>
        ''' Setting LargeGlyph does not call UpdateViews, so a link that is already shown keeps its
        ''' old large image in this stub, unlike DevExpress, which redraws the item when its large
        ''' glyph changes.
        ''' </summary>
        Public Property LargeGlyph As Image
            Get
                Return ImageOptions.LargeImage
            End Get
            Set(value As Image)
                ImageOptions.LargeImage = value
            End Set
        End Property

        Public ReadOnly Property IsVisible As Boolean
            Get
                Return _visibility <> BarItemVisibility.Never AndAlso _visibility <> BarItemVisibility.OnlyInCustomizing
            End Get
        End Property

        Public ReadOnly Property Manager As Object
            Get
                Return Owner
            End Get
        End Property

        Public Event ItemClick As ItemClickEventHandler
        Public Event ItemPress As ItemClickEventHandler
        Public Event ItemDoubleClick As ItemClickEventHandler

        ''' <summary>Clicks the item: raises its ItemClick, then its manager's ItemClick.</summary>
        Public Sub PerformClick()
            PerformClick(Nothing)
        End Sub

        Public Sub PerformClick(link As BarItemLink)
            OnClick(link)
        End Sub

        Protected Overridable Sub OnClick(link As BarItemLink)
            Dim e As New ItemClickEventArgs(Me, link)
            RaiseEvent ItemClick(Me, e)
            If Owner IsNot Nothing Then Owner.OnItemClick(e)
        End Sub

        ''' <summary>A click by the user (only when enabled).</summary>
        Friend Sub UserClick(link As BarItemLink)
            If Not _enabled Then Return
            RaiseEvent ItemPress(Me, New ItemClickEventArgs(Me, link))
            OnClick(link)
        End Sub

        ''' <summary>The on-screen element of a link of this item (tool strip button or menu item).</summary>
        Friend Overridable Function CreateView(link As BarItemLink, inMenu As Boolean, large As Boolean) As ToolStripItem
            Dim v As ToolStripItem
            If inMenu Then
                v = New ToolStripMenuItem()
            Else
                v = New ToolStripButton() With {.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText}
            End If
            If large AndAlso ImageOptions.LargeImage IsNot Nothing Then
                v.Image = ImageOptions.LargeImage
                v.ImageScaling = ToolStripItemImageScaling.None
                v.TextImageRelation = TextImageRelation.ImageAboveText
            Else
                v.Image = ImageOptions.Image
            End If
            AddHandler v.Click, Sub() UserClick(link)
            Return Register(v)
        End Function

        Friend Function Register(v As ToolStripItem) As ToolStripItem
            Views.RemoveAll(Function(x) x.IsDisposed)
            Views.Add(v)
            v.Tag = Me
            If Alignment = BarItemLinkAlignment.Right Then v.Alignment = ToolStripItemAlignment.Right
            UpdateView(v)
            Return v
        End Function

        Protected Sub UpdateViews()
            For Each v In Views.ToArray()
                If v.IsDisposed Then Views.Remove(v) Else UpdateView(v)
            Next
        End Sub

        Protected Overridable Sub UpdateView(v As ToolStripItem)
            v.Text = _caption
            v.Enabled = _enabled
            v.Available = IsVisible
            v.ToolTipText = If(String.IsNullOrEmpty(Hint), _caption, Hint)
        End Sub

        Public Sub Refresh()
            UpdateViews()
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        ''' <summary>
        ''' ButtonStyle, DropDownControl, ActAsDropDown, Down, AllowAllUp and GroupIndex are only
        ''' stored in this stub. A click never toggles Down, the view is never drawn pressed, and no
        ''' drop-down control opens. In DevExpress, a Check-style button flips Down when clicked,
        ''' and a DropDown-style button shows its DropDownControl.
        ''' </summary>
        Public Property ButtonStyle As BarButtonStyle
        Public Property DropDownControl As Object
        Public Property ActAsDropDown As Boolean
        Public Property Down As Boolean
        Public Property AllowAllUp As Boolean
        Public Property GroupIndex As Integer
    End Class

    Public Enum BarButtonStyle
        [Default]
        Check
        DropDown
        CheckDropDown
    End Enum

    ''' <summary>A check button; Checked toggles on click and raises CheckedChanged.</summary>
    Public Class BarCheckItem
        Inherits BarItem

        Private _checked As Boolean

        Public Event CheckedChanged As ItemClickEventHandler

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                UpdateViews()
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property

        Protected Overrides Sub OnClick(link As BarItemLink)
            Checked = Not Checked
            MyBase.OnClick(link)
        End Sub

        Protected Overrides Sub UpdateView(v As ToolStripItem)
            MyBase.UpdateView(v)
            Dim b = TryCast(v, ToolStripButton)
            If b IsNot Nothing Then b.Checked = _checked
            Dim m = TryCast(v, ToolStripMenuItem)
            If m IsNot Nothing Then m.Checked = _checked
        End Sub
    End Class

    ''' <summary>A caption shown in menus and toolbars (no click).</summary>
    Public Class BarHeaderItem
        Inherits BarItem

        Public Property MultiColumn As DefaultBoolean

        Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean, large As Boolean) As ToolStripItem
            Dim l As New ToolStripLabel With {.Font = New Font(Control.DefaultFont, FontStyle.Bold), .ForeColor = SystemColors.GrayText}
            Return Register(l)
        End Function
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Public Property AutoSize As BarStaticItemSize
        Public Property TextAlignment As StringAlignment

        Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean, large As Boolean) As ToolStripItem
            Return Register(New ToolStripLabel With {.Image = ImageOptions.Image})
        End Function
    End Class

    Public Enum BarStaticItemSize
        None
        Content
        Spring
    End Enum

    Public Class BarCustomContainerItem
        Inherits BarItem

        Public Property ShowNavigationHeader As DefaultBoolean
        Public Property AllowDrawArrow As DefaultBoolean
        Public Property MenuCaption As String = ""
    End Class

    ''' <summary>A drop-down menu of its own item links.</summary>
    Public Class BarSubItem
        Inherits BarCustomContainerItem

        Public Sub New()
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo

        Public Sub AddItem(item As BarItem)
            ItemLinks.Add(item)
        End Sub

        Public Sub AddItems(items As BarItem())
            For Each i In items
                ItemLinks.Add(i)
            Next
        End Sub

        Public Event Popup As EventHandler

        Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean, large As Boolean) As ToolStripItem
            Dim v As ToolStripDropDownItem
            If inMenu Then
                v = New ToolStripMenuItem()
            Else
                v = New ToolStripDropDownButton() With {.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText}
            End If
            v.Image = If(large AndAlso ImageOptions.LargeImage IsNot Nothing, ImageOptions.LargeImage, ImageOptions.Image)
            If large AndAlso ImageOptions.LargeImage IsNot Nothing Then
                v.ImageScaling = ToolStripItemImageScaling.None
                v.TextImageRelation = TextImageRelation.ImageAboveText
            End If
            v.DropDownItems.Add(New ToolStripMenuItem("-"))
            AddHandler v.DropDownOpening, Sub()
                                              BarViews.Clear(v.DropDownItems)
                                              BarViews.AddLinks(v.DropDownItems, ItemLinks, True, False)
                                              RaiseEvent Popup(Me, EventArgs.Empty)
                                          End Sub
            Return Register(v)
        End Function
    End Class

    ''' <summary>An editor on a bar: Edit is its repository item, EditValue its value.</summary>
    Public Class BarEditItem
        Inherits BarItem

        Private _value As Object
        Private _edit As RepositoryItem

        Public Property EditWidth As Integer = 100
        Public Property EditHeight As Integer

        Public Property Edit As RepositoryItem
            Get
                Return _edit
            End Get
            Set(value As RepositoryItem)
                _edit = value
            End Set
        End Property

        Public Event EditValueChanged As EventHandler
        Public Event ShownEditor As ItemClickEventHandler
        Public Event HiddenEditor As ItemClickEventHandler

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                If Object.Equals(_value, value) Then Return
                _value = value
                For Each v In Views.OfType(Of ToolStripControlHost)()
                    Dim ed = TryCast(v.Control, BaseEdit)
                    If ed IsNot Nothing AndAlso Not Object.Equals(ed.EditValue, value) Then ed.EditValue = value
                Next
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean, large As Boolean) As ToolStripItem
            If _edit Is Nothing Then Return Register(New ToolStripLabel)
            Dim ed = _edit.CreateEditor()
            ed.Width = EditWidth
            ed.EditValue = _value
            AddHandler ed.EditValueChanged, Sub() EditValue = ed.EditValue
            Dim host As New ToolStripControlHost(ed) With {.AutoSize = False, .Width = EditWidth}
            Return Register(host)
        End Function

        Protected Overrides Sub UpdateView(v As ToolStripItem)
            v.Enabled = Enabled
            v.Available = IsVisible
            v.ToolTipText = Caption
        End Sub
    End Class

    ''' <summary>A group of item links shown together.</summary>
    Public Class BarButtonGroup
        Inherits BarItem

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection

        Public Sub AddItem(item As BarItem)
            ItemLinks.Add(item)
        End Sub
    End Class

    ''' <summary>A menu of the dock panels (not listed here: it shows as a plain button).</summary>
    Public Class BarDockingMenuItem
        Inherits BarItem
    End Class

    ''' <summary>One appearance of an item in a bar, group, menu or ribbon group.</summary>
    Public Class BarItemLink
        Private _visible As Boolean = True

        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Property PaintStyle As BarItemPaintStyle
        Public Property KeyTip As String = ""
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Owner?.OnChanged()
            End Set
        End Property
        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property
        Friend Owner As BarItemLinkCollection
    End Class

    Public Class BarItemLinkCollection
        Inherits Collection(Of BarItemLink)

        Public Event Changed As EventHandler

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Overloads Function Add(item As BarItem) As BarItemLink
            Return Add(item, False)
        End Function

        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim l As New BarItemLink(item, beginGroup)
            Add(l)
            Return l
        End Function

        Public Overloads Function Add(item As BarItem, beginGroup As Boolean, keyTip As String) As BarItemLink
            Dim l = Add(item, beginGroup)
            l.KeyTip = keyTip
            Return l
        End Function

        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Public Overloads Function Remove(item As BarItem) As Boolean
            Dim l = Me.FirstOrDefault(Function(x) x.Item Is item)
            Return l IsNot Nothing AndAlso Remove(l)
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As BarItemLink)
            item.Owner = Me
            MyBase.InsertItem(index, item)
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

    ''' <summary>A link as the designer writes it (LinksPersistInfo.AddRange); it becomes an item link at once.</summary>
    Public Class LinkPersistInfo
        Public Sub New()
        End Sub
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item : Me.BeginGroup = beginGroup
        End Sub
        ''' <summary>
        ''' userDefines is ignored in this stub, and the paint style is applied whatever flags it
        ''' holds. In DevExpress, the UserDefines flags decide which of the given link settings take
        ''' effect.
        ''' </summary>
        Public Sub New(userDefines As BarLinkUserDefines, item As BarItem, paintStyle As BarItemPaintStyle)
            Me.Item = item : Me.PaintStyle = paintStyle
        End Sub
        ''' <summary>
        ''' keyTip, width, imageOptions, mostRecentlyUsed and userDefines are dropped in this stub,
        ''' so the link gets no key tip or width. DevExpress applies the key tip and width to the
        ''' link when userDefines names them.
        ''' </summary>
        Public Sub New(userDefines As BarLinkUserDefines, item As BarItem, keyTip As String, beginGroup As Boolean,
                       mostRecentlyUsed As Boolean, visible As Boolean, width As Integer, imageOptions As Object,
                       paintStyle As BarItemPaintStyle)
            Me.Item = item : Me.BeginGroup = beginGroup : Me.Visible = visible : Me.PaintStyle = paintStyle
        End Sub

        Public Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Property Visible As Boolean = True
        Public Property PaintStyle As BarItemPaintStyle
    End Class

    Public Class LinksInfo
        Inherits List(Of LinkPersistInfo)

        Private ReadOnly _links As BarItemLinkCollection

        Friend Sub New(links As BarItemLinkCollection)
            _links = links
        End Sub

        Public Shadows Sub Add(info As LinkPersistInfo)
            MyBase.Add(info)
            If info.Item Is Nothing Then Return
            Dim l As New BarItemLink(info.Item, info.BeginGroup) With {.PaintStyle = info.PaintStyle}
            If Not info.Visible Then l.Visible = False
            _links.Add(l)
        End Sub

        Public Shadows Sub AddRange(infos As LinkPersistInfo())
            For Each i In infos
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>The items of a manager or ribbon; adding one makes its clicks reach the owner's ItemClick.</summary>
    Public Class BarItems
        Inherits Collection(Of BarItem)

        Private ReadOnly _owner As IBarItemOwner

        Friend Sub New(owner As IBarItemOwner)
            _owner = owner
        End Sub

        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            If item IsNot Nothing Then item.Owner = _owner
            MyBase.InsertItem(index, item)
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As BarItem
            Get
                Return Me.FirstOrDefault(Function(i) String.Equals(i.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Public Function FindById(id As Integer) As BarItem
            Return Me.FirstOrDefault(Function(i) i.Id = id)
        End Function
    End Class

    ''' <summary>Builds the on-screen elements of item links.</summary>
    Friend Module BarViews

        Sub AddLinks(target As ToolStripItemCollection, links As BarItemLinkCollection, inMenu As Boolean, large As Boolean)
            For Each l In links.ToArray()
                If l.Item Is Nothing OrElse Not l.Visible Then Continue For
                If l.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator)
                Dim grp = TryCast(l.Item, BarButtonGroup)
                If grp IsNot Nothing Then
                    ' A BarButtonGroup is flattened here: its links are added one by one to the
                    ' same target, so they look like ordinary separate items. In a DevExpress
                    ' ribbon, the group's buttons are drawn together as one joined block.
                    AddLinks(target, grp.ItemLinks, inMenu, large)
                Else
                    target.Add(l.Item.CreateView(l, inMenu, large))
                End If
            Next
        End Sub

        Private ReadOnly DismissOf As Reflection.MethodInfo = GetType(ToolStrip).GetMethod("Dismiss",
            Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {GetType(ToolStripDropDownCloseReason)}, Nothing)

        ''' <summary>
        ''' Closes a drop-down as a user's dismissal does. Mono's Close() leaves the keyboard captured by the hidden
        ''' drop-down, so every key typed afterwards would be lost.
        ''' </summary>
        Sub Dismiss(d As ToolStripDropDown)
            If DismissOf Is Nothing Then d.Close() Else DismissOf.Invoke(d, New Object() {ToolStripDropDownCloseReason.CloseCalled})
        End Sub

        Sub Clear(target As ToolStripItemCollection)
            Dim old = target.Cast(Of ToolStripItem)().ToArray()
            target.Clear()
            For Each v In old
                v.Dispose()
            Next
        End Sub
    End Module

    ''' <summary>Fires an item's ItemClick when its ItemShortcut is pressed on the host's form.</summary>
    Friend Class ShortcutHook
        Private ReadOnly _host As Control
        Private ReadOnly _items As Func(Of IEnumerable(Of BarItem))
        Private ReadOnly _formWide As Boolean
        Private _form As Form

        Private Sub New(host As Control, items As Func(Of IEnumerable(Of BarItem)), formWide As Boolean)
            _host = host
            _items = items
            _formWide = formWide
            AddHandler host.ParentChanged, Sub() TryHook()
            AddHandler host.HandleCreated, Sub() TryHook()
            TryHook()
        End Sub

        ''' <summary>Hooks the form of host; formWide: keys anywhere on the form count, else only while host holds the focus.</summary>
        Shared Function Attach(host As Control, items As Func(Of IEnumerable(Of BarItem)), formWide As Boolean) As ShortcutHook
            If host Is Nothing Then Return Nothing
            Return New ShortcutHook(host, items, formWide)
        End Function

        Private Sub TryHook()
            Dim f = If(TryCast(_host, Form), _host.FindForm())
            If f Is Nothing OrElse f Is _form Then Return
            If _form IsNot Nothing Then RemoveHandler _form.KeyDown, AddressOf FormKeyDown
            _form = f
            f.KeyPreview = True
            AddHandler f.KeyDown, AddressOf FormKeyDown
        End Sub

        Private Sub FormKeyDown(sender As Object, e As KeyEventArgs)
            If e.Handled OrElse e.KeyData = Keys.None Then Return
            If Not _formWide AndAlso _host IsNot _form AndAlso Not (_host.Visible AndAlso _host.ContainsFocus) Then Return
            For Each it In _items()
                If it Is Nothing OrElse it.ItemShortcut Is Nothing OrElse Not it.ItemShortcut.IsExist Then Continue For
                If it.ItemShortcut.Key = e.KeyData AndAlso it.Enabled AndAlso it.IsVisible Then
                    e.Handled = True
                    e.SuppressKeyPress = True
                    it.PerformClick()
                    Return
                End If
            Next
        End Sub
    End Class

    ''' <summary>A context menu of its item links, shown by ShowPopup at a screen point.</summary>
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize

        Private _menu As ContextMenuStrip

        Public Sub New()
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            container?.Add(Me)
        End Sub

        Public Sub New(manager As BarManager)
            Me.New()
            Me.Manager = manager
        End Sub

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo
        Public Property Manager As BarManager
        Public Property Ribbon As Ribbon.RibbonControl
        Public Property Name As String = ""
        Public Property MenuCaption As String = ""
        Public Property ShowCaption As Boolean
        Public Property MenuDrawMode As Object

        Public Event BeforePopup As CancelEventHandler
        Public Event Popup As EventHandler
        Public Event CloseUp As EventHandler

        Public ReadOnly Property Opened As Boolean
            Get
                Return _menu IsNot Nothing AndAlso _menu.Visible
            End Get
        End Property

        Public Sub AddItem(item As BarItem)
            ItemLinks.Add(item)
        End Sub

        Public Sub AddItems(items As BarItem())
            For Each i In items
                ItemLinks.Add(i)
            Next
        End Sub

        Public Sub ShowPopup(p As Point)
            Dim e As New CancelEventArgs
            RaiseEvent BeforePopup(Me, e)
            If e.Cancel Then Return
            HidePopup()
            _menu = New ContextMenuStrip
            If ShowCaption AndAlso MenuCaption <> "" Then _menu.Items.Add(New ToolStripLabel(MenuCaption) With {.Font = New Font(Control.DefaultFont, FontStyle.Bold)})
            BarViews.AddLinks(_menu.Items, ItemLinks, True, False)
            AddHandler _menu.Closed, Sub() RaiseEvent CloseUp(Me, EventArgs.Empty)
            RaiseEvent Popup(Me, EventArgs.Empty)
            _menu.Show(p)
        End Sub

        Public Sub ShowPopup(manager As BarManager, p As Point)
            Me.Manager = manager
            ShowPopup(p)
        End Sub

        Public Sub HidePopup()
            If _menu Is Nothing Then Return
            BarViews.Dismiss(_menu)
            BarViews.Clear(_menu.Items)
            _menu.Dispose()
            _menu = Nothing
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
