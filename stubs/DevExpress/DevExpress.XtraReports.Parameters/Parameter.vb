' Plain stand-in for DevExpress (XtraReports.Parameters): not the vendor's product.
Imports System.ComponentModel

Namespace DevExpress.XtraReports.Parameters

    Public Class Parameter
        Inherits Component
        Public Property Name As String
        Public Property Description As String
        Public Property Value As Object
        Public Property Visible As Boolean = True
        Public Property Type As Type = GetType(String)
        Public Property MultiValue As Boolean
        Public Property AllowNull As Boolean
        Public Property ValueInfo As String
        Public Property ValueSourceSettings As Object
    End Class

    Public Class ParameterCollection
        Inherits System.Collections.ObjectModel.Collection(Of Parameter)

        Public Sub AddRange(items As Parameter())
            For Each p As Parameter In items
                Add(p)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As Parameter
            Get
                Return Me.FirstOrDefault(Function(p) String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

End Namespace
