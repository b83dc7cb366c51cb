' Plain stand-in for DevExpress (DevExpress.XtraEditors.ButtonsPanelControl): header buttons of group controls, not the vendor's product.
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Docking2010

Namespace DevExpress.XtraEditors.ButtonsPanelControl

    Public Class ButtonImageOptions
        Inherits ImageOptionsBase
    End Class

    Public Class GroupBoxButton
        Implements ButtonPanel.IBaseButton, ButtonPanel.IButtonProperties
        Public Sub New()
        End Sub
        ''' <summary>
        ''' This stub drops the width, superTip and isLeft arguments, which DevExpress keeps on the
        ''' button.
        ''' </summary>
        Public Sub New(caption As String, isChecked As Boolean, imageOptions As ButtonImageOptions, style As ButtonStyle, toolTip As String, width As Integer, enabled As Boolean, superTip As SuperToolTip, useCaption As Boolean, isLeft As Boolean, visible As Boolean, tag As Object, groupIndex As Integer)
            Me.Caption = caption : Me.Checked = isChecked : Me.Style = style : Me.ToolTip = toolTip : Me.Enabled = enabled
            Me.UseCaption = useCaption : Me.Visible = visible : Me.Tag = tag : Me.GroupIndex = groupIndex
            If imageOptions IsNot Nothing Then Me.ImageOptions = imageOptions
        End Sub
        Public Property Caption As String Implements ButtonPanel.IButtonProperties.Caption
        Public ReadOnly Property Properties As ButtonPanel.IButtonProperties Implements ButtonPanel.IBaseButton.Properties
            Get
                Return Me
            End Get
        End Property
        Public Property ImageOptions As New ButtonImageOptions()
        Public Property Style As ButtonStyle
        Public Property GroupIndex As Integer
        Public Property Enabled As Boolean = True
        Public Property UseCaption As Boolean = True
        Public Property Checked As Boolean Implements ButtonPanel.IButtonProperties.Checked
        Public Property Visible As Boolean = True
        Public Property ToolTip As String
        Public Property Tag As Object Implements ButtonPanel.IBaseButton.Tag
    End Class

    Public Class BaseButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of ButtonPanel.IBaseButton)
        Public Sub AddRange(buttons As ButtonPanel.IBaseButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class

End Namespace
