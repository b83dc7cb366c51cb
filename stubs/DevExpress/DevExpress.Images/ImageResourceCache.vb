' Plain stand-in for DevExpress (DevExpress.Images): the built-in image library; every image is a blank placeholder, not the vendor's product.
Imports System.Drawing

Namespace DevExpress.Images

    Public Class ImageResourceCache
        Private Shared ReadOnly _default As New ImageResourceCache()
        Public Shared ReadOnly Property [Default] As ImageResourceCache
            Get
                Return _default
            End Get
        End Property

        ''' <summary>A blank placeholder of the size the name asks for (…_16x16, …_32x32).</summary>
        Public Function GetImage(name As String) As Image
            Dim size = 16
            If name IsNot Nothing AndAlso name.Contains("32x32") Then size = 32
            Return New Bitmap(size, size)
        End Function
    End Class

End Namespace
