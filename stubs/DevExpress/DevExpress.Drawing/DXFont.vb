' Plain stand-in for DevExpress (DevExpress.Drawing): font description, not the vendor's product.
Namespace DevExpress.Drawing

    <Flags>
    Public Enum DXFontStyle
        Regular = 0
        Bold = 1
        Italic = 2
        Underline = 4
        Strikeout = 8
    End Enum

    Public Enum DXGraphicsUnit
        World = 0
        Display = 1
        Pixel = 2
        Point = 3
        Inch = 4
        Document = 5
        Millimeter = 6
    End Enum

    Public Class DXFontAdditionalProperty
        Public Sub New(name As String, value As Object)
            Me.Name = name : Me.Value = value
        End Sub
        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As Object
    End Class

    ''' <summary>A font by name, size and style; converts to a GDI+ font.</summary>
    Public Class DXFont
        Public Sub New(name As String, size As Single)
            Me.New(name, size, DXFontStyle.Regular)
        End Sub
        Public Sub New(name As String, size As Single, style As DXFontStyle)
            Me.New(name, size, style, DXGraphicsUnit.Point)
        End Sub
        Public Sub New(name As String, size As Single, style As DXFontStyle, unit As DXGraphicsUnit)
            Me.Name = name : Me.Size = size : Me.Style = style : Me.Unit = unit
        End Sub
        ''' <summary>
        ''' This stub ignores the additional properties and keeps only name, size, style and unit.
        ''' The DevExpress DXFont keeps the properties it is given.
        ''' </summary>
        Public Sub New(name As String, size As Single, style As DXFontStyle, unit As DXGraphicsUnit, properties As DXFontAdditionalProperty())
            Me.New(name, size, style, unit)
        End Sub
        Public ReadOnly Property Name As String
        Public ReadOnly Property Size As Single
        Public ReadOnly Property Style As DXFontStyle
        Public ReadOnly Property Unit As DXGraphicsUnit
        Public ReadOnly Property Bold As Boolean
            Get
                Return (Style And DXFontStyle.Bold) <> 0
            End Get
        End Property


        Public Shared Widening Operator CType(f As System.Drawing.Font) As DXFont
            If f Is Nothing Then Return Nothing
            Return New DXFont(f.Name, f.Size, CType(CInt(f.Style), DXFontStyle), CType(CInt(f.Unit), DXGraphicsUnit))
        End Operator
    End Class

End Namespace
