' Plain stand-in for DevExpress (DevExpress.XtraGrid.Menu): the grid's context menu, not the vendor's product.

Namespace DevExpress.XtraGrid.Menu
    Public Class GridViewMenu
        Inherits DevExpress.Utils.Menu.DXPopupMenu
        Public Sub New(view As DevExpress.XtraGrid.Views.Grid.GridView)
            Me.View = view
        End Sub
        Public ReadOnly Property View As DevExpress.XtraGrid.Views.Grid.GridView
    End Class
End Namespace
