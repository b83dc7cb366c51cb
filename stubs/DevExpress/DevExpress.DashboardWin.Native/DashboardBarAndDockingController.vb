' Plain stand-in for DevExpress (DashboardWin.Native): not the vendor's product.
Imports System.ComponentModel

Namespace DevExpress.DashboardWin.Native

    ''' <summary>
    ''' Only joins the given container; unlike DevExpress, it applies no look to bars or docking
    ''' panels, and BeginInit and EndInit do nothing.
    ''' </summary>
    Public Class DashboardBarAndDockingController
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
