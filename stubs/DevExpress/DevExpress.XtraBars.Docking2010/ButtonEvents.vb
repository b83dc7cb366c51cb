' Plain stand-in for DevExpress (DevExpress.XtraBars.Docking2010): header button click arguments, not the vendor's product.
Namespace DevExpress.XtraBars.Docking2010

    Public Class BaseButtonEventArgs
        Inherits EventArgs
        Public Sub New(button As DevExpress.XtraEditors.ButtonPanel.IBaseButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As DevExpress.XtraEditors.ButtonPanel.IBaseButton
    End Class

    Public Enum ButtonStyle
        PushButton = 0
        CheckButton = 1
    End Enum

    Public Delegate Sub BaseButtonEventHandler(sender As Object, e As BaseButtonEventArgs)

End Namespace
