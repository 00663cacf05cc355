' Stand-in for the Bunifu UI elipse component (ns1.BunifuElipse): rounds its target control's corners.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace ns1

    ''' <summary>Gives TargetControl rounded corners (a rounded-rectangle Region), again after each resize.</summary>
    Public Class BunifuElipse
        Inherits Component

        Private _target As Control
        Private _radius As Integer = 5

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ElipseRadius As Integer
            Get
                Return _radius
            End Get
            Set(value As Integer)
                _radius = value
                ApplyElipse()
            End Set
        End Property

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                If _target IsNot Nothing Then RemoveHandler _target.Resize, AddressOf TargetResized
                _target = value
                If _target IsNot Nothing Then
                    AddHandler _target.Resize, AddressOf TargetResized
                    Izle(_target.Controls)
                End If
                ApplyElipse()
            End Set
        End Property

        Private Sub TargetResized(sender As Object, e As EventArgs)
            ApplyElipse()
        End Sub

        ''' <summary>The controls inside the target: their moves and resizes reshape them too.</summary>
        Private Sub Izle(controls As Control.ControlCollection)
            For Each c As Control In controls
                AddHandler c.Resize, AddressOf TargetResized
                AddHandler c.Move, AddressOf TargetResized
                Izle(c.Controls)
            Next
        End Sub

        ''' <summary>
        ''' Gives each control inside the target its part of the target's rounded shape: Mono does not clip
        ''' child windows by their parent's Region as Windows does, so a control filling the target would
        ''' keep square corners.
        ''' </summary>
        Private Shared Sub Kirp(controls As Control.ControlCollection, path As GraphicsPath, dx As Integer, dy As Integer)
            For Each c As Control In controls
                If path Is Nothing Then
                    c.Region = Nothing
                Else
                    Dim r As New Region(path)
                    r.Translate(-(dx + c.Left), -(dy + c.Top))
                    c.Region = r
                End If
                Kirp(c.Controls, path, dx + c.Left, dy + c.Top)
            Next
        End Sub

        ''' <summary>Sets the target's Region to a rectangle with corners of ElipseRadius.</summary>
        Public Sub ApplyElipse()
            If _target Is Nothing OrElse _target.Width <= 0 OrElse _target.Height <= 0 Then Return
            If _radius <= 0 Then
                _target.Region = Nothing
                Kirp(_target.Controls, Nothing, 0, 0)
                Return
            End If
            Dim d = Math.Min(_radius * 2, Math.Min(_target.Width, _target.Height))
            Using path As New GraphicsPath()
                path.AddArc(0, 0, d, d, 180, 90)
                path.AddArc(_target.Width - d, 0, d, d, 270, 90)
                path.AddArc(_target.Width - d, _target.Height - d, d, d, 0, 90)
                path.AddArc(0, _target.Height - d, d, d, 90, 90)
                path.CloseFigure()
                _target.Region = New Region(path)
                Kirp(_target.Controls, path, 0, 0)
            End Using
        End Sub

        Public Sub ApplyElipse(control As Control, radius As Integer)
            _radius = radius
            TargetControl = control
        End Sub
    End Class

End Namespace
