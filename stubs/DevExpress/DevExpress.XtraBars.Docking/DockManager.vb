' Plain stand-in for DevExpress (DevExpress.XtraBars.Docking): the dock manager, keeping its settings, not the vendor's product.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace DevExpress.XtraBars.Docking

    Public Class StringList
        Inherits List(Of String)
        Public Overloads Sub AddRange(items As String())
            MyBase.AddRange(items)
        End Sub
    End Class

    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        ''' <summary>
        ''' Form is only kept, and no dock panels are hosted on it here.
        ''' </summary>
        Public Property Form As Control
        Public Property MenuManager As Object
        Public ReadOnly Property TopZIndexControls As New StringList()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
