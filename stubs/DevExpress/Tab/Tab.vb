' Stand-in for the DevExpress tab control: XtraTabControl on TabControl; PageVisible hides a page's tab.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraTab.Buttons
    Public Class CustomHeaderButton
        Inherits EditorButton

        Public Sub New()
        End Sub

        Public Sub New(kind As ButtonPredefines)
            MyBase.New(kind)
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean,
                       imageOptions As EditorButtonImageOptions, appearance As AppearanceObject, toolTip As String, tag As Object,
                       superTip As SuperToolTip)
            MyBase.New(kind, caption, width, enabled, visible, False, imageOptions, Nothing, appearance, Nothing, Nothing, Nothing,
                       toolTip, tag, superTip, ToolTipAnchor.Default)
        End Sub
    End Class

    Public Class CustomHeaderButtonCollection
        Inherits Collection(Of CustomHeaderButton)

        Public Sub AddRange(buttons As CustomHeaderButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTab

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class

    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)

    Public Class TabPageChangingEventArgs
        Inherits TabPageChangedEventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            MyBase.New(prevPage, page)
        End Sub
        Public Property Cancel As Boolean
    End Class

    Public Delegate Sub TabPageChangingEventHandler(sender As Object, e As TabPageChangingEventArgs)

    Public Enum TabHeaderLocation
        Top
        Bottom
        Left
        Right
    End Enum

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property HeaderActive As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Private _pageVisible As Boolean = True
        Friend Owner As XtraTabControl

        Public Property PageVisible As Boolean
            Get
                Return _pageVisible
            End Get
            Set(value As Boolean)
                If _pageVisible = value Then Return
                _pageVisible = value
                Owner?.SyncPages()
            End Set
        End Property

        Public Property PageEnabled As Boolean
            Get
                Return Enabled
            End Get
            Set(value As Boolean)
                ' WinForms TabPage.Enabled only disables the controls on the page, and its tab can
                ' still be selected. In DevExpress a page with PageEnabled False cannot be
                ' selected.
                Enabled = value
            End Set
        End Property

        Public ReadOnly Property Appearance As New PageAppearance
        Public ReadOnly Property ImageOptions As New DevExpress.XtraEditors.ImageOptions
        Public Property ShowCloseButton As DefaultBoolean
        Public Property Tooltip As String = ""
    End Class

    Public Class XtraTabPageCollection
        Inherits Collection(Of XtraTabPage)

        Private ReadOnly _owner As XtraTabControl

        Friend Sub New(owner As XtraTabControl)
            _owner = owner
        End Sub

        Public Sub AddRange(pages As XtraTabPage())
            For Each p In pages
                Add(p)
            Next
        End Sub

        Public Overloads Function Add(text As String) As XtraTabPage
            Dim p As New XtraTabPage With {.Text = text}
            Add(p)
            Return p
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As XtraTabPage)
            item.Owner = _owner
            MyBase.InsertItem(index, item)
            _owner.SyncPages()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _owner.SyncPages()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _owner.SyncPages()
        End Sub
    End Class

    ''' <summary>Tab pages (all of them in TabPages; the visible ones shown); SelectedPageChanged on a page change.</summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private _syncing As Boolean
        Private _last As XtraTabPage
        Private _pending As XtraTabPage
        Private _showHeader As DefaultBoolean = DefaultBoolean.Default

        Public Sub New()
            TabPages = New XtraTabPageCollection(Me)
        End Sub

        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
        ''' <summary>
        ''' Buttons added here are only held in the collection and are never drawn in the tab
        ''' header, unlike DevExpress, which shows them there.
        ''' </summary>
        Public ReadOnly Property CustomHeaderButtons As New Buttons.CustomHeaderButtonCollection
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearancePage As New PageAppearance
        ''' <summary>
        ''' HeaderLocation, BorderStyle, HeaderAutoFill and ClosePageButtonShowMode are only stored.
        ''' The headers stay where TabControl draws them, at the top, unlike DevExpress, which
        ''' applies these settings.
        ''' </summary>
        Public Property HeaderLocation As TabHeaderLocation
        Public Property ClosePageButtonShowMode As Object
        Public Property BorderStyle As BorderStyles
        Public Property HeaderAutoFill As DefaultBoolean

        Public Event SelectedPageChanged As TabPageChangedEventHandler
        Public Event SelectedPageChanging As TabPageChangingEventHandler

        ''' <summary>Shows the pages whose PageVisible is True, in order.</summary>
        Friend Sub SyncPages()
            If TabPages Is Nothing Then Return
            _syncing = True
            Try
                Dim sel = SelectedTabPage
                Dim want = TabPages.Where(Function(p) p.PageVisible).Cast(Of TabPage)().ToList()
                Dim have = MyBase.TabPages.Cast(Of TabPage)().ToList()
                If Not want.SequenceEqual(have) Then
                    MyBase.TabPages.Clear()
                    MyBase.TabPages.AddRange(want.ToArray())
                    If sel IsNot Nothing AndAlso want.Contains(sel) Then MyBase.SelectedTab = sel
                End If
                If _pending IsNot Nothing AndAlso want.Contains(_pending) Then MyBase.SelectedTab = _pending : _pending = Nothing
            Finally
                _syncing = False
            End Try
            RaiseIfChanged()
        End Sub

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(MyBase.SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value Is Nothing Then Return
                ' The designer may select a page before it adds the pages: selected when it comes.
                If Not MyBase.TabPages.Contains(value) Then _pending = value : Return
                MyBase.SelectedTab = value
                RaiseIfChanged()
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return TabPages.IndexOf(SelectedTabPage)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < TabPages.Count Then SelectedTabPage = TabPages(value)
            End Set
        End Property

        Public Property ShowTabHeader As DefaultBoolean
            Get
                Return _showHeader
            End Get
            Set(value As DefaultBoolean)
                _showHeader = value
                If value = DefaultBoolean.False Then
                    Appearance2Hidden()
                Else
                    SizeMode = TabSizeMode.Normal
                    ItemSize = New Size(0, 0)
                End If
            End Set
        End Property

        Private Sub Appearance2Hidden()
            SizeMode = TabSizeMode.Fixed
            ' A fixed tab size with a height of 1 pixel still leaves a thin header strip.
            ' DevExpress removes the header entirely when ShowTabHeader is False.
            ItemSize = New Size(0, 1)
        End Sub

        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            MyBase.OnSelecting(e)
            If _syncing OrElse e.Cancel Then Return
            Dim args As New TabPageChangingEventArgs(_last, TryCast(e.TabPage, XtraTabPage))
            RaiseEvent SelectedPageChanging(Me, args)
            e.Cancel = args.Cancel
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not _syncing Then RaiseIfChanged()
        End Sub

        Private Sub RaiseIfChanged()
            Dim cur = SelectedTabPage
            If cur Is _last Then Return
            Dim prev = _last
            _last = cur
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prev, cur))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            SyncPages()
        End Sub
    End Class

End Namespace
