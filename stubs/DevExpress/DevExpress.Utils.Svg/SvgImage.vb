' Plain stand-in for DevExpress (DevExpress.Utils.Svg): an SVG image holder, not the vendor's product.
Imports System.Drawing

Namespace DevExpress.Utils.Svg

    ''' <summary>Holds the bytes of an SVG picture; drawn as a blank placeholder.</summary>
    <Serializable>
    Public Class SvgImage
        Public Sub New()
        End Sub
        Public Sub New(stream As System.IO.Stream)
            Using ms As New System.IO.MemoryStream()
                stream.CopyTo(ms)
                Data = ms.ToArray()
            End Using
        End Sub
        Public Property Data As Byte()
        Public Property Width As Double = 16
        Public Property Height As Double = 16


        Public Shared Function FromStream(stream As System.IO.Stream) As SvgImage
            Return New SvgImage(stream)
        End Function

        Public Function Render(palette As Object, Optional scale As Double = 1) As Image
            Return New Bitmap(Math.Max(1, CInt(Width * scale)), Math.Max(1, CInt(Height * scale)))
        End Function

        Public Shared Widening Operator CType(bytes As Byte()) As SvgImage
            If bytes Is Nothing Then Return Nothing
            Return New SvgImage With {.Data = bytes}
        End Operator
    End Class

End Namespace
