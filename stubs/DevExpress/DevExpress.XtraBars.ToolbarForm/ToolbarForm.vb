' Plain stand-in for DevExpress (DevExpress.XtraBars.ToolbarForm): the toolbar form manager, not the vendor's product.
Imports System.ComponentModel

Namespace DevExpress.XtraBars.ToolbarForm

    Public Class ToolbarFormManager
        Inherits BarManager
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class ToolbarForm
        Inherits DevExpress.XtraEditors.XtraForm
    End Class

End Namespace
