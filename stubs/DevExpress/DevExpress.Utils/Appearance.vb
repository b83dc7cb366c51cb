' Plain stand-in for DevExpress (DevExpress.Utils): appearance, format and alignment types, not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum VertAlignment
        [Default] = 0
        Top = 1
        Center = 2
        Bottom = 3
    End Enum

    Public Enum WordWrap
        [Default] = 0
        Wrap = 1
        NoWrap = 2
    End Enum

    Public Enum Trimming
        [Default] = 0
        None = 1
        Character = 2
        Word = 3
        EllipsisCharacter = 4
        EllipsisWord = 5
        EllipsisPath = 6
    End Enum

    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum

    Public Enum Locations
        [Default] = 0
        Left = 1
        Top = 2
        Right = 3
        Bottom = 4
    End Enum

    Public Enum GroupElementLocation
        [Default] = 0
        BeforeText = 1
        AfterText = 2
    End Enum

    Public Enum ContextAnimationType
        None = 0
        OpacityAnimation = 1
        OutAnimation = 2
        Sequence = 3
    End Enum

    Public Enum SvgImageColorizationMode
        [Default] = 0
        None = 1
        Full = 2
        CommonPalette = 3
    End Enum

    ''' <summary>Formats a value with a .NET format string, as the program's display formats ask.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""
        Public Property Format As IFormatProvider

        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If FormatType = FormatType.None OrElse String.IsNullOrEmpty(FormatString) Then Return Convert.ToString(value)
            Dim f = TryCast(value, IFormattable)
            If f Is Nothing Then Return Convert.ToString(value)
            If FormatString.Contains("{") Then Return String.Format(Format, FormatString, value)
            Return f.ToString(FormatString, Format)
        End Function
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class TextOptions
        Public Property HAlignment As HorzAlignment = HorzAlignment.Default
        Public Property VAlignment As VertAlignment = VertAlignment.Default
        Public Property WordWrap As WordWrap = WordWrap.Default
        Public Property Trimming As Trimming = Trimming.Default
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseImage As Boolean
    End Class

    ''' <summary>Colours, font and text options of a visual element; keeps what is set on it.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class AppearanceObject
        Private _font As Font
        Private _fore As Color = Color.Empty
        Private _back As Color = Color.Empty
        Public Event Changed As EventHandler

        Public Property Options As New AppearanceOptions()
        Public Property TextOptions As New TextOptions()
        Public Property BackColor2 As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property GradientMode As System.Drawing.Drawing2D.LinearGradientMode
        Public Property Image As Image
        Public Property FontStyleDelta As FontStyle

        ''' <summary>The font of an appearance that sets none, as DevExpress's: Tahoma 8.25 pt.</summary>
        Public Shared Property DefaultFont As New Font("Tahoma", 8.25!)

        Public Property Font As Font
            Get
                Return If(_font, DefaultFont)
            End Get
            Set(value As Font)
                _font = value
                Options.UseFont = value IsNot Nothing
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value
                Options.UseForeColor = Not value.IsEmpty
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(value As Color)
                _back = value
                Options.UseBackColor = Not value.IsEmpty
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public ReadOnly Property HasFont As Boolean
            Get
                Return _font IsNot Nothing
            End Get
        End Property

        Public Sub Assign(source As AppearanceObject)
            If source Is Nothing Then Return
            ' Trimming, Image, GradientMode, FontStyleDelta and the UseBorderColor and UseImage
            ' flags are not copied here, unlike DevExpress's Assign, which copies these settings
            ' too.
            _font = source._font : _fore = source._fore : _back = source._back
            BackColor2 = source.BackColor2 : BorderColor = source.BorderColor
            TextOptions.HAlignment = source.TextOptions.HAlignment
            TextOptions.VAlignment = source.TextOptions.VAlignment
            TextOptions.WordWrap = source.TextOptions.WordWrap
            Options.UseFont = source.Options.UseFont : Options.UseForeColor = source.Options.UseForeColor
            Options.UseBackColor = source.Options.UseBackColor : Options.UseTextOptions = source.Options.UseTextOptions
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Private Shared Function GraphicsOf(cache As Object) As Graphics
            Dim gc = TryCast(cache, DevExpress.Utils.Drawing.GraphicsCache)
            If gc IsNot Nothing Then Return gc.Graphics
            Return TryCast(cache, Graphics)
        End Function

        ''' <summary>Fills a rectangle with the back colour (white when none is set).</summary>
        Public Sub FillRectangle(cache As Object, r As Rectangle)
            Dim g = GraphicsOf(cache)
            If g Is Nothing Then Return
            ' BackColor2 and GradientMode are ignored, so the fill is always one solid colour,
            ' whereas DevExpress fills with a gradient when BackColor2 is set.
            Using b As New SolidBrush(If(_back.IsEmpty, Color.White, _back))
                g.FillRectangle(b, r)
            End Using
        End Sub

        Public Function GetForeBrush(cache As Object) As Brush
            Return New SolidBrush(If(_fore.IsEmpty, SystemColors.ControlText, _fore))
        End Function


        Public Sub DrawString(cache As Object, text As String, r As Rectangle)
            Dim g = GraphicsOf(cache)
            If g Is Nothing Then Return
            Using b = GetForeBrush(cache)
                ' TextOptions are not applied, so alignment, wrapping and trimming stay at the
                ' GDI+ defaults, unlike DevExpress, which lays out the text by these options.
                g.DrawString(text, Font, b, r)
            End Using
        End Sub

        Public Sub Reset()
            ' BackColor2, BorderColor, Image, GradientMode and FontStyleDelta keep their values,
            ' unlike DevExpress's Reset, which returns them to their defaults as well.
            _font = Nothing : _fore = Color.Empty : _back = Color.Empty
            Options = New AppearanceOptions()
            TextOptions = New TextOptions()
        End Sub

        ''' <summary>Copies the colours and font that are set here onto a Windows Forms control.</summary>
        Public Sub ApplyTo(c As System.Windows.Forms.Control)
            If c Is Nothing Then Return
            If _font IsNot Nothing Then c.Font = _font
            If Not _fore.IsEmpty Then c.ForeColor = _fore
            If Not _back.IsEmpty AndAlso _back.A = 255 Then c.BackColor = _back
        End Sub
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

End Namespace
