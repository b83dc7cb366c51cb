' Plain stand-in for DevExpress (DevExpress.Skins): skin measures, not the vendor's product.
Namespace DevExpress.Skins

    Public Class SkinPaddingEdges
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
        Public Property All As Integer
    End Class

End Namespace

Namespace DevExpress.Skins

    Public Class SkinContainer
        Public Sub New(skinName As String)
            Me.SkinName = skinName
        End Sub
        Public ReadOnly Property SkinName As String
    End Class

    Public Class SkinContainerCollection
        Inherits System.Collections.ObjectModel.Collection(Of SkinContainer)
        Default Public Overloads ReadOnly Property Item(name As String) As SkinContainer
            Get
                Return Me.FirstOrDefault(Function(s) s.SkinName = name)
            End Get
        End Property
    End Class

    ''' <summary>The registered skins by name; the look-and-feel keeps the chosen name, drawing stays Windows Forms'.</summary>
    Public Class SkinManager
        Private Shared ReadOnly _default As New SkinManager()
        Public Shared ReadOnly Property [Default] As SkinManager
            Get
                Return _default
            End Get
        End Property

        Public ReadOnly Property Skins As New SkinContainerCollection()

        Public Sub New()
            For Each n In {"DevExpress Style", "Office 2019 Colorful", "Basic", "The Asphalt World", "The Bezier", "WXI"}
                Skins.Add(New SkinContainer(n))
            Next
        End Sub


        ''' <summary>
        ''' Empty in this stub, unlike DevExpress, where this call lets its forms draw skinned title
        ''' bars and borders.
        ''' </summary>
        Public Shared Sub EnableFormSkins()
        End Sub
    End Class

End Namespace
