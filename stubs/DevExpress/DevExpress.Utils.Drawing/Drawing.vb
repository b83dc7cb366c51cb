' Plain stand-in for DevExpress (DevExpress.Utils.Drawing): drawing option kinds, not the vendor's product.
Namespace DevExpress.Utils.Drawing

    Public Enum ImageLayoutMode
        [Default] = 0
        TopLeft = 1
        TopCenter = 2
        TopRight = 3
        MiddleLeft = 4
        MiddleCenter = 5
        MiddleRight = 6
        BottomLeft = 7
        BottomCenter = 8
        BottomRight = 9
        Stretch = 10
        ZoomInside = 11
        ZoomOutside = 12
        Squeeze = 13
    End Enum

End Namespace

Namespace DevExpress.Utils.Drawing

    ''' <summary>A graphics surface handed to custom-draw handlers.</summary>
    Public Class GraphicsCache
        Implements IDisposable
        Public Sub New(g As System.Drawing.Graphics)
            Graphics = g
        End Sub
        Public Sub New(e As System.Windows.Forms.PaintEventArgs)
            Graphics = e.Graphics
        End Sub
        Public ReadOnly Property Graphics As System.Drawing.Graphics
        Public Sub FillRectangle(b As System.Drawing.Brush, r As System.Drawing.Rectangle)
            Graphics.FillRectangle(b, r)
        End Sub
        Public Sub FillRectangle(c As System.Drawing.Color, r As System.Drawing.Rectangle)
            Using b As New System.Drawing.SolidBrush(c)
                Graphics.FillRectangle(b, r)
            End Using
        End Sub
        Public Sub DrawString(s As String, f As System.Drawing.Font, b As System.Drawing.Brush, r As System.Drawing.Rectangle)
            Graphics.DrawString(s, f, b, r)
        End Sub
        Public Sub DrawRectangle(p As System.Drawing.Pen, r As System.Drawing.Rectangle)
            Graphics.DrawRectangle(p, r)
        End Sub
        ''' <summary>
        ''' Dispose does nothing in this stub and leaves the Graphics undisposed, whereas
        ''' DevExpress's GraphicsCache releases the pens, brushes and fonts it has cached.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
