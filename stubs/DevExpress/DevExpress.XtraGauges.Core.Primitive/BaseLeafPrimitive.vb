' Plain stand-in for DevExpress (DevExpress.XtraGauges.Core.Primitive): gauge primitives, not the vendor's product.
Namespace DevExpress.XtraGauges.Core.Primitive
    Public Interface IRenderableElement
    End Interface

    Public Class BaseLeafPrimitive
        Inherits DevExpress.XtraGauges.Core.Base.BaseElement(Of IRenderableElement)
        Implements IRenderableElement, System.ComponentModel.ISupportInitialize
        Public Property ZOrder As Integer
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
