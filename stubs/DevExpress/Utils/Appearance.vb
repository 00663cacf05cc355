' Stand-in for DevExpress.Utils appearance and format types (AppearanceObject, FormatInfo, alignment enums).
Imports System.Drawing.Drawing2D
Imports System.Globalization

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum Trimming
        [Default]
        None
        Character
        Word
        EllipsisCharacter
        EllipsisWord
        EllipsisPath
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Enum ToolTipAnchor
        [Default]
        [Object]
        Cursor
    End Enum

    ''' <summary>Display/edit format of a value: FormatString applied through String.Format.</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""
        Public Property Format As IFormatProvider

        Public Sub New()
        End Sub

        Public Function IsEmpty() As Boolean
            Return FormatType = FormatType.None AndAlso String.IsNullOrEmpty(FormatString)
        End Function

        Public Overridable Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            Dim fs = If(FormatString, "")
            If FormatType = FormatType.None OrElse fs = "" Then
                If TypeOf value Is Date AndAlso FormatType = FormatType.DateTime Then Return CDate(value).ToString("d")
                Return Convert.ToString(value, CultureInfo.CurrentCulture)
            End If
            Dim v As Object = value
            Try
                If FormatType = FormatType.Numeric AndAlso TypeOf v Is String Then
                    Dim d As Decimal
                    If Decimal.TryParse(CStr(v), d) Then v = d
                ElseIf FormatType = FormatType.DateTime AndAlso TypeOf v Is String Then
                    Dim d As Date
                    If Date.TryParse(CStr(v), d) Then v = d
                End If
                If fs.Contains("{0") Then Return String.Format(Format, fs, v)
                Return String.Format(Format, "{0:" & fs & "}", v)
            Catch ex As FormatException
                Return Convert.ToString(value)
            End Try
        End Function

        Public Sub Assign(other As FormatInfo)
            If other Is Nothing Then Return
            FormatType = other.FormatType
            FormatString = other.FormatString
            Format = other.Format
        End Sub
    End Class

    Public Class AppearanceOptions
        Friend Owner As AppearanceObject
        Private _font, _fore, _back, _text, _border, _image As Boolean
        Public Property UseFont As Boolean
            Get
                Return _font
            End Get
            Set(value As Boolean)
                _font = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property UseForeColor As Boolean
            Get
                Return _fore
            End Get
            Set(value As Boolean)
                _fore = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property UseBackColor As Boolean
            Get
                Return _back
            End Get
            Set(value As Boolean)
                _back = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property UseTextOptions As Boolean
            Get
                Return _text
            End Get
            Set(value As Boolean)
                _text = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property UseBorderColor As Boolean
            Get
                Return _border
            End Get
            Set(value As Boolean)
                _border = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property UseImage As Boolean
            Get
                Return _image
            End Get
            Set(value As Boolean)
                _image = value : Owner?.OnChanged()
            End Set
        End Property

        Public Sub Assign(o As AppearanceOptions)
            _font = o._font : _fore = o._fore : _back = o._back : _text = o._text : _border = o._border : _image = o._image
        End Sub
    End Class

    Public Class TextOptions
        Friend Owner As AppearanceObject
        Private _h As HorzAlignment, _v As VertAlignment
        Public Property HAlignment As HorzAlignment
            Get
                Return _h
            End Get
            Set(value As HorzAlignment)
                _h = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property VAlignment As VertAlignment
            Get
                Return _v
            End Get
            Set(value As VertAlignment)
                _v = value : Owner?.OnChanged()
            End Set
        End Property
        ''' <summary>
        ''' Setting WordWrap or Trimming does not call Owner.OnChanged in this stub, so the owner's
        ''' Changed event is not raised, whereas in DevExpress every TextOptions property change
        ''' raises the owning appearance's Changed event.
        ''' </summary>
        Public Property WordWrap As WordWrap
        Public Property Trimming As Trimming

        Public Sub Assign(o As TextOptions)
            _h = o._h : _v = o._v : WordWrap = o.WordWrap : Trimming = o.Trimming
        End Sub
    End Class

    ''' <summary>Colours, font and text options; setting one sets its Use* option (as the real one does).</summary>
    Public Class AppearanceObject
        Private _font As Font, _fore As Color = Color.Empty, _back As Color = Color.Empty, _border As Color = Color.Empty

        Public Sub New()
            Options.Owner = Me
            TextOptions.Owner = Me
        End Sub

        ''' <summary>Raised when a colour, the font or an option changes (controls re-apply it).</summary>
        Public Event Changed As EventHandler

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
        Public Property BackColor2 As Color = Color.Empty
        Public Property Image As Image
        Public Property GradientMode As LinearGradientMode = LinearGradientMode.Horizontal
        Public Property Name As String = ""

        Public Property Font As Font
            Get
                Return If(_font, Control.DefaultFont)
            End Get
            Set(value As Font)
                _font = value
                Options.UseFont = value IsNot Nothing
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value
                Options.UseForeColor = Not value.IsEmpty
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(value As Color)
                _back = value
                Options.UseBackColor = Not value.IsEmpty
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _border
            End Get
            Set(value As Color)
                _border = value
                Options.UseBorderColor = Not value.IsEmpty
            End Set
        End Property

        Public Overridable Sub Reset()
            _font = Nothing : _fore = Color.Empty : _back = Color.Empty : _border = Color.Empty
            BackColor2 = Color.Empty : Image = Nothing
            Options.Assign(New AppearanceOptions)
            TextOptions.Assign(New TextOptions)
            OnChanged()
        End Sub

        Public Overridable Sub Assign(other As AppearanceObject)
            If other Is Nothing Then Return
            _font = other._font : _fore = other._fore : _back = other._back : _border = other._border
            BackColor2 = other.BackColor2 : Image = other.Image : GradientMode = other.GradientMode
            Options.Assign(other.Options)
            TextOptions.Assign(other.TextOptions)
            OnChanged()
        End Sub

        ''' <summary>Applies the colours and font that are in use to a plain control.</summary>
        Public Sub ApplyTo(c As Control)
            If c Is Nothing Then Return
            If Options.UseBackColor AndAlso Not _back.IsEmpty AndAlso c.BackColor <> _back Then
                Try
                    c.BackColor = _back
                Catch ex As ArgumentException
                    ' a transparent colour on a control that cannot show one: keep its own
                End Try
            End If
            If Options.UseForeColor AndAlso Not _fore.IsEmpty AndAlso c.ForeColor <> _fore Then c.ForeColor = _fore
            If Options.UseFont AndAlso _font IsNot Nothing AndAlso Not _font.Equals(c.Font) Then c.Font = _font
        End Sub

        ''' <summary>The horizontal text alignment in use, else the given default.</summary>
        Public Function HAlign(defaultAlign As HorizontalAlignment) As HorizontalAlignment
            If Not Options.UseTextOptions Then Return defaultAlign
            Select Case TextOptions.HAlignment
                Case HorzAlignment.Center : Return HorizontalAlignment.Center
                Case HorzAlignment.Far : Return HorizontalAlignment.Right
                Case HorzAlignment.Near : Return HorizontalAlignment.Left
            End Select
            Return defaultAlign
        End Function
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class KeyShortcut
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
        Public Shared ReadOnly Empty As New KeyShortcut(Keys.None)
    End Class

End Namespace
