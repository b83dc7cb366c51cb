' Plain stand-in for DevExpress (DevExpress.XtraBars.Commands): command bar controllers and gallery drop-downs, not the vendor's product.
Imports System.ComponentModel

Namespace DevExpress.XtraBars.Commands

    Public Class CommandBarItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItem)
        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>Links bar items to the commands of a control; keeps the items.</summary>
    Public Class CommandBarController
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property BarItems As New CommandBarItemCollection()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ControlCommandBarControllerBase(Of TControl, TCommandId As Structure)
        Inherits CommandBarController
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        ''' <summary>
        ''' Setting Control binds nothing: BarItems are only kept and BeginInit and EndInit do
        ''' nothing, so the items neither run nor reflect the control's commands as DevExpress
        ''' controllers do.
        ''' </summary>
        Public Property Control As TControl
    End Class

    Public Class CommandBarGalleryDropDown
        Inherits Component
        Implements System.ComponentModel.ISupportInitialize
        Private Sub ISupportInitialize_BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Private Sub ISupportInitialize_EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property Name As String = ""
        Public Property Manager As Object
        Public Property Ribbon As Object
        Public ReadOnly Property Gallery As New DevExpress.XtraBars.Ribbon.BaseGallery()
    End Class

End Namespace
