' Stand-in for the DevExpress layout control: LayoutControl keeps its controls where the designer put them and shows each item's caption.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils

Namespace DevExpress.XtraLayout.Utils
    Public Enum LayoutVisibility
        Always
        Never
        OnlyInCustomization
        OnlyInRuntime
    End Enum
End Namespace

Namespace DevExpress.XtraLayout

    Public Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize

        Private _visibility As Utils.LayoutVisibility
        Private _text As String = ""
        Friend Owner As LayoutControl

        Public Property Name As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property CustomizationFormText As String = ""
        Public Property TextVisible As Boolean = True
        Public Property TextLocation As Locations
        Public Property TextSize As Size
        Public Property AllowHotTrack As Boolean
        Public Property Padding As Padding
        Public Property Spacing As Padding
        Public Property Tag As Object
        Public ReadOnly Property AppearanceItemCaption As New AppearanceObject

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Owner?.ShowItems()
            End Set
        End Property

        Public Property Visibility As Utils.LayoutVisibility
            Get
                Return _visibility
            End Get
            Set(value As Utils.LayoutVisibility)
                _visibility = value
                Owner?.ShowItems()
            End Set
        End Property

        Public ReadOnly Property Visible As Boolean
            Get
                Return _visibility = Utils.LayoutVisibility.Always OrElse _visibility = Utils.LayoutVisibility.OnlyInRuntime
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>An item holding one control; its caption (Text) is shown to the left of the control.</summary>
    Public Class LayoutControlItem
        Inherits BaseLayoutItem

        Public Property Control As Control
        Public Property SizeConstraintsType As Object
        Public Property MinSize As Size
        Public Property MaxSize As Size
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem

        Public Sub New()
            TextVisible = False
        End Sub
    End Class

    Public Class SplitterItem
        Inherits BaseLayoutItem
    End Class

    Public Class SimpleSeparator
        Inherits BaseLayoutItem
    End Class

    Public Class LayoutItemCollection
        Inherits Collection(Of BaseLayoutItem)

        Public Sub AddRange(items As BaseLayoutItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem

        Public ReadOnly Property Items As New LayoutItemCollection
        Public Property EnableIndentsWithoutBorders As DefaultBoolean
        Public Property GroupBordersVisible As Boolean = True
        Public Property ExpandButtonVisible As Boolean
        Public Property Expanded As Boolean = True

        ''' <summary>
        ''' The new item gets no Owner and no caption until ShowItems next runs (Root set,
        ''' EndUpdate, EndInit or control creation), whereas DevExpress puts it into the visible
        ''' layout straight away.
        ''' </summary>
        Public Function AddItem(text As String, control As Control) As LayoutControlItem
            Dim it As New LayoutControlItem With {.Text = text, .Control = control}
            Items.Add(it)
            Return it
        End Function
    End Class

    Public Class TabbedControlGroup
        Inherits LayoutControlGroup
    End Class

    ''' <summary>A panel for the layout items' controls (placed by the designer); shows the captions of its items.</summary>
    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize

        Private _root As LayoutControlGroup
        Private ReadOnly _captions As New Dictionary(Of BaseLayoutItem, Label)

        Public Property Root As LayoutControlGroup
            Get
                Return _root
            End Get
            Set(value As LayoutControlGroup)
                _root = value
                ShowItems()
            End Set
        End Property

        Public Property OptionsView As Object
        Public Property AllowCustomizationMenu As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject

        ''' <summary>All items of the root group and its sub-groups.</summary>
        Public ReadOnly Property Items As List(Of BaseLayoutItem)
            Get
                Dim all As New List(Of BaseLayoutItem)
                Dim walk As Action(Of LayoutControlGroup) = Nothing
                walk = Sub(g)
                           For Each i In g.Items
                               all.Add(i)
                               If TypeOf i Is LayoutControlGroup Then walk(DirectCast(i, LayoutControlGroup))
                           Next
                       End Sub
                If _root IsNot Nothing Then walk(_root)
                Return all
            End Get
        End Property

        Public Function GetItemByControl(c As Control) As LayoutControlItem
            Return Items.OfType(Of LayoutControlItem)().FirstOrDefault(Function(i) i.Control Is c)
        End Function

        ''' <summary>Shows or hides each item's control and caption label.</summary>
        Friend Sub ShowItems()
            ' DevExpress sizes and places each control inside its item's bounds; here the item's
            ' Location and Size are ignored, the control keeps its own bounds and only its Visible
            ' follows the item, and a caption Label goes above it for TextLocation Top, otherwise
            ' to its left: a 60-pixel caption for a control at Left 100 spans x 35 to 97.
            For Each it In Items
                it.Owner = Me
                Dim ci = TryCast(it, LayoutControlItem)
                If ci Is Nothing OrElse ci.Control Is Nothing Then Continue For
                ci.Control.Visible = ci.Visible
                Dim lbl As Label = Nothing
                If Not _captions.TryGetValue(it, lbl) Then
                    lbl = New Label With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft}
                    _captions(it) = lbl
                    Controls.Add(lbl)
                End If
                Dim sz = TextRenderer.MeasureText(ci.Text, Font)
                Dim w = If(ci.TextSize.Width > 0, ci.TextSize.Width, sz.Width)
                lbl.Text = ci.Text
                If ci.TextLocation = Locations.Top Then
                    Dim h = If(ci.TextSize.Height > 0, ci.TextSize.Height, sz.Height) + 2
                    lbl.Bounds = New Rectangle(ci.Control.Left, Math.Max(0, ci.Control.Top - h - 2), Math.Max(w, ci.Control.Width), h)
                Else
                    lbl.Bounds = New Rectangle(Math.Max(0, ci.Control.Left - w - 5), ci.Control.Top, w + 2, ci.Control.Height)
                End If
                lbl.Visible = ci.Visible AndAlso ci.TextVisible AndAlso ci.Text <> ""
                ci.AppearanceItemCaption.ApplyTo(lbl)
            Next
        End Sub

        ''' <summary>
        ''' BeginUpdate does nothing in this stub, so setting an item's Text or Visibility before
        ''' EndUpdate redraws the captions at once, while DevExpress defers layout changes until
        ''' EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub

        Public Sub EndUpdate()
            ShowItems()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowItems()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ShowItems()
        End Sub
    End Class

End Namespace
