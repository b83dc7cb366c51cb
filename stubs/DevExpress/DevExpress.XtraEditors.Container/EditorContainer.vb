' Plain stand-in for DevExpress (DevExpress.XtraEditors.Container): a control holding in-place editors; not the vendor's product.
Namespace DevExpress.XtraEditors.Container

    ''' <summary>Base of the grid and pivot controls: keeps the repository items their columns edit with.</summary>
    Public Class EditorContainer
        Inherits System.Windows.Forms.UserControl
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection()
        Public Property MenuManager As Object
        Public Property ToolTipController As DevExpress.Utils.ToolTipController
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
    End Class

End Namespace
