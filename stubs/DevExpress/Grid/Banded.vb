' Stand-in for DevExpress.XtraGrid banded and layout views: BandedGridView, GridBand, BandedGridColumn, LayoutView.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Views.BandedGrid

    Public Class BandedGridColumn
        Inherits GridColumn
        ''' <summary>
        ''' Read-only here and found by scanning the view's bands depth first; outside a
        ''' BandedGridView it is Nothing. In DevExpress OwnerBand can also be set to move the
        ''' column.
        ''' </summary>
        Public ReadOnly Property OwnerBand As GridBand
            Get
                Dim bv = TryCast(View, BandedGridView)
                If bv Is Nothing Then Return Nothing
                Return bv.AllBands.FirstOrDefault(Function(b) b.Columns.Contains(Me))
            End Get
        End Property
    End Class

    Public Class GridBandImageOptions
        Public Property Image As Image
        Public Property ImageIndex As Integer = -1
    End Class

    ''' <summary>A band: a captioned group of columns (the stand-in shows only the column headers).</summary>
    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class GridBand
        Inherits Component
        Friend OwnerView As BandedGridView

        Public Sub New()
            Columns = New GridBandColumnCollection(Me)
            ' Child bands get no owner view, so adding columns to a nested band raises no
            ' LayoutChanged here, though VisibleColumns still reaches them through AllBands.
            Children = New GridBandCollection(Nothing)
        End Sub

        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 75
        Public Property Visible As Boolean = True
        Public Property VisibleIndex As Integer = -1
        Public Property Fixed As FixedStyle = FixedStyle.None
        Public Property Tag As Object
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property ImageOptions As New GridBandImageOptions
        Public ReadOnly Property OptionsBand As New OptionsBand
        Public ReadOnly Property Columns As GridBandColumnCollection
        Public ReadOnly Property Children As GridBandCollection

        Friend Sub Changed()
            OwnerView?.LayoutChanged()
        End Sub
    End Class

    Public Class OptionsBand
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property ShowCaption As Boolean = True
    End Class

    Public Class GridBandColumnCollection
        Inherits Collection(Of BandedGridColumn)
        Private ReadOnly _band As GridBand
        Friend Sub New(band As GridBand)
            _band = band
        End Sub
        Public Sub AddRange(cols As BandedGridColumn())
            For Each c In cols
                Add(c)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BandedGridColumn)
            ' A column is not removed from another band that holds it, unlike DevExpress, where a
            ' column belongs to one band at most.
            If Contains(item) Then Return
            MyBase.InsertItem(index, item)
            _band.Changed()
        End Sub
    End Class

    Public Class GridBandCollection
        Inherits Collection(Of GridBand)
        Private ReadOnly _view As BandedGridView
        Friend Sub New(view As BandedGridView)
            _view = view
        End Sub
        Public Sub AddRange(bands As GridBand())
            For Each b In bands
                Add(b)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As GridBand
            Get
                Return Me.FirstOrDefault(Function(b) b.Name = name)
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, item As GridBand)
            MyBase.InsertItem(index, item)
            If _view IsNot Nothing Then
                item.OwnerView = _view
                _view.LayoutChanged()
            End If
        End Sub
    End Class

    ''' <summary>A grid view whose columns sit in bands; visible columns follow the band order, then the order within each band.</summary>
    Public Class BandedGridView
        Inherits GridView

        Public Sub New()
            Bands = New GridBandCollection(Me)
        End Sub

        Public ReadOnly Property Bands As GridBandCollection

        Friend Function AllBands() As List(Of GridBand)
            Dim res As New List(Of GridBand)
            Dim walk As Action(Of IEnumerable(Of GridBand)) = Sub(bs)
                                                                 For Each b In bs
                                                                     res.Add(b)
                                                                     walk(b.Children)
                                                                 Next
                                                             End Sub
            walk(Bands)
            Return res
        End Function

        Public Overrides ReadOnly Property VisibleColumns As List(Of GridColumn)
            Get
                If Bands.Count = 0 Then Return MyBase.VisibleColumns
                Dim res As New List(Of GridColumn)
                Dim ordered = AllBands().Where(Function(b) b.Visible).
                    Select(Function(b, i) New With {.B = b, .I = i}).
                    OrderBy(Function(x) If(x.B.VisibleIndex < 0, Integer.MaxValue, x.B.VisibleIndex)).ThenBy(Function(x) x.I)
                For Each x In ordered
                    For Each c In x.B.Columns
                        If c.Visible AndAlso c.View Is Me AndAlso Not res.Contains(c) Then res.Add(c)
                    Next
                Next
                Return res
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Layout

    ''' <summary>Card layout view; the stand-in shows its rows like a grid view.</summary>
    Public Class LayoutView
        Inherits ColumnView
    End Class

End Namespace
