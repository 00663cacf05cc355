' Stand-in for DevExpress.XtraBars.Navigation: TabPane as a plain panel of its pages.
Namespace DevExpress.XtraBars.Navigation

    Public Enum ItemShowMode
        [Default]
        Image
        Text
        ImageAndText
    End Enum

    Public Class PageProperties
        Public Property ShowMode As ItemShowMode
        Public Property Caption As String = ""
    End Class

    Public Class TabNavigationPage
        Inherits Panel

        Public Property Caption As String = ""
        Public ReadOnly Property Properties As New PageProperties
        Public ReadOnly Property PageText As String
            Get
                Return Caption
            End Get
        End Property
    End Class

    ''' <summary>A panel; its pages (TabNavigationPage children) show one at a time.</summary>
    Public Class TabPane
        Inherits Panel
        Implements ISupportInitialize

        Private _selected As Control

        Public ReadOnly Property PageProperties As New PageProperties
        Public Property RegularSize As Size
        Public Property AllowCollapse As DevExpress.Utils.DefaultBoolean

        Public Property SelectedPage As Control
            Get
                Return _selected
            End Get
            Set(value As Control)
                _selected = value
                For Each p In Controls.OfType(Of TabNavigationPage)()
                    p.Visible = p Is value
                Next
            End Set
        End Property

        ''' <summary>
        ''' Each read returns a new list of the child pages, so adding to or removing from it leaves
        ''' the pane unchanged, unlike DevExpress, where Pages.Add adds a page.
        ''' </summary>
        Public ReadOnly Property Pages As List(Of TabNavigationPage)
            Get
                Return Controls.OfType(Of TabNavigationPage)().ToList()
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
