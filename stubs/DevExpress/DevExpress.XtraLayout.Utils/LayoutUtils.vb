' Plain stand-in for DevExpress (DevExpress.XtraLayout.Utils): layout padding and visibility, not the vendor's product.
Namespace DevExpress.XtraLayout.Utils

    Public Enum LayoutVisibility
        Always = 0
        Never = 1
        OnlyInCustomization = 2
        OnlyInRuntime = 3
    End Enum

    Public Structure Padding
        Public Sub New(all As Integer)
            Left = all : Right = all : Top = all : Bottom = all
        End Sub
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom
        End Sub
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
        Public Property All As Integer
            Get
                Return If(Left = Right AndAlso Right = Top AndAlso Top = Bottom, Left, -1)
            End Get
            Set(value As Integer)
                Left = value : Right = value : Top = value : Bottom = value
            End Set
        End Property
        Public ReadOnly Property Width As Integer
            Get
                Return Left + Right
            End Get
        End Property
        Public ReadOnly Property Height As Integer
            Get
                Return Top + Bottom
            End Get
        End Property
        Public Shared ReadOnly Property Empty As Padding
            Get
                Return New Padding(0)
            End Get
        End Property
    End Structure

End Namespace
