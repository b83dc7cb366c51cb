' Plain stand-in for DevExpress (DevExpress.Utils.Menu): popup menu items, not the vendor's product.
Imports System.Drawing

Namespace DevExpress.Utils.Menu

    ''' <summary>A menu entry; its Click runs the handler given to it.</summary>
    Public Class DXMenuItem
        Public Sub New()
        End Sub
        Public Sub New(caption As String)
            Me.Caption = caption
        End Sub
        Public Sub New(caption As String, click As EventHandler)
            Me.Caption = caption
            If click IsNot Nothing Then AddHandler Me.Click, click
        End Sub
        Public Sub New(caption As String, click As EventHandler, image As Image)
            Me.New(caption, click)
            Me.Image = image
        End Sub
        Public Property Caption As String
        Public Property Image As Image
        Public Property ImageOptions As New ImageOptionsBase()
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property BeginGroup As Boolean
        Public Property Tag As Object
        Public Property Shortcut As System.Windows.Forms.Shortcut
        Public Event Click As EventHandler

        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Builds the Windows Forms menu item that shows this entry.</summary>
        Public Overridable Function ToToolStripItem() As System.Windows.Forms.ToolStripItem
            ' BeginGroup, Shortcut and ImageOptions are not carried over to the ToolStripMenuItem,
            ' so no separator appears before a BeginGroup item; in DevExpress, BeginGroup draws a
            ' separator line above the item.
            Dim t As New System.Windows.Forms.ToolStripMenuItem(Caption, Image, Sub(s, e) PerformClick())
            t.Enabled = Enabled : t.Visible = Visible : t.Tag = Me
            Return t
        End Function
    End Class

    Public Class DXMenuItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of DXMenuItem)
    End Class

    Public Class DXSubMenuItem
        Inherits DXMenuItem
        Public Sub New()
        End Sub
        Public Sub New(caption As String)
            MyBase.New(caption)
        End Sub
        Public ReadOnly Property Items As New DXMenuItemCollection()

        Public Overrides Function ToToolStripItem() As System.Windows.Forms.ToolStripItem
            Dim t = DirectCast(MyBase.ToToolStripItem(), System.Windows.Forms.ToolStripMenuItem)
            For Each i In Items
                t.DropDownItems.Add(i.ToToolStripItem())
            Next
            Return t
        End Function
    End Class

    Public Class DXPopupMenu
        Inherits DXSubMenuItem
        Public Sub New()
        End Sub

        ''' <summary>Shows the items as a context menu at a point of a control.</summary>
        Public Sub ShowPopup(control As System.Windows.Forms.Control, pt As Point)
            Dim m As New System.Windows.Forms.ContextMenuStrip()
            For Each i In Items
                m.Items.Add(i.ToToolStripItem())
            Next
            m.Show(control, pt)
        End Sub
    End Class

End Namespace
