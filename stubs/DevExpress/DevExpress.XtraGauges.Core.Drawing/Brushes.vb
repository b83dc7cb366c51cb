' Plain stand-in for DevExpress (DevExpress.XtraGauges.Core.Drawing): gauge brushes and shaders that keep their description; not the vendor's product.
Namespace DevExpress.XtraGauges.Core.Drawing
    Partial Public Class SolidBrushObject
        Public Sub New()
        End Sub
        Public Sub New(description As String)
            Me.Description = description
        End Sub
        Public Property Description As String = ""
    End Class

    Partial Public Class StyleShader
        Public Sub New()
        End Sub
        Public Sub New(description As String)
            Me.Description = description
        End Sub
        Public Property Description As String = ""
    End Class
End Namespace
