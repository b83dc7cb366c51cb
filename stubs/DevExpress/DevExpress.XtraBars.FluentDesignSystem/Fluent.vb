' Plain stand-in for DevExpress (DevExpress.XtraBars.FluentDesignSystem): fluent form, its title bar and content container, not the vendor's product.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace DevExpress.XtraBars.FluentDesignSystem

    ''' <summary>A form with a content container, a title bar control and a navigation control.</summary>
    Public Class FluentDesignForm
        Inherits DevExpress.XtraEditors.XtraForm
        Public Property ControlContainer As FluentDesignFormContainer
        Public Property FluentDesignFormControl As FluentDesignFormControl
        Public Property NavigationControl As Control
    End Class

    Public Class FluentDesignFormContainer
        Inherits Panel
    End Class

    ''' <summary>The title bar of a fluent form: its item links as a tool strip.</summary>
    Public Class FluentDesignFormControl
        Inherits ToolStrip
        Implements ISupportInitialize
        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            Dock = DockStyle.Top
            GripStyle = ToolStripGripStyle.Hidden
        End Sub
        Public Property FluentDesignForm As FluentDesignForm
        Public Shadows ReadOnly Property Items As New BarItems()
        Public ReadOnly Property TitleItemLinks As New BarItemLinkCollection()
        Public Property Manager As Object
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            MyBase.Items.Clear()
            TitleItemLinks.FillInto(MyBase.Items, False)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class FluentFormDefaultManager
        Inherits BarManager
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

End Namespace
