' Plain stand-in for DevExpress (DevExpress.XtraGauges.Core.Base): gauge element bases, not the vendor's product.
Namespace DevExpress.XtraGauges.Core.Base
    Public Class BaseElement(Of T)
        Inherits System.ComponentModel.Component
        Public Property Name As String = ""
    End Class

    Public Structure PointF2D
        Public Sub New(x As Single, y As Single)
            Me.X = x
            Me.Y = y
        End Sub
        Public Property X As Single
        Public Property Y As Single
    End Structure

    Public Structure FactorF2D
        Public Sub New(x As Single, y As Single)
            Me.XFactor = x
            Me.YFactor = y
        End Sub
        Public Property XFactor As Single
        Public Property YFactor As Single
    End Structure
End Namespace
