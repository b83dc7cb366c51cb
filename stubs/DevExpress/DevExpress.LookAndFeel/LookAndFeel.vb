' Plain stand-in for DevExpress (DevExpress.LookAndFeel): look-and-feel settings, not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat = 0
        UltraFlat = 1
        Style3D = 2
        Office2003 = 3
        Skin = 4
    End Enum

    ''' <summary>Skin name and style of a control; kept, the drawing stays Windows Forms'.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class UserLookAndFeel
        Public Property SkinName As String = ""
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Event StyleChanged As EventHandler

        Public Sub SetSkinStyle(skinName As String)
            Me.SkinName = skinName
            Style = LookAndFeelStyle.Skin
            UseDefaultLookAndFeel = False
            RaiseEvent StyleChanged(Me, EventArgs.Empty)
        End Sub
        Public Sub SetSkinStyle(skinName As String, paletteName As String)
            ' The palette name is ignored in this stub, unlike DevExpress, which also applies that
            ' palette of the skin.
            SetSkinStyle(skinName)
        End Sub


        Private Shared ReadOnly _default As New UserLookAndFeel()
        Public Shared ReadOnly Property [Default] As UserLookAndFeel
            Get
                Return _default
            End Get
        End Property
    End Class

    Public Class DefaultLookAndFeel
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return UserLookAndFeel.Default
            End Get
        End Property
    End Class

    Public NotInheritable Class DXSkinColors
        Public NotInheritable Class ForeColors
            Public Shared ReadOnly Property Question As Color = Color.FromArgb(0, 114, 198)
            Public Shared ReadOnly Property Warning As Color = Color.FromArgb(214, 130, 0)
            Public Shared ReadOnly Property Critical As Color = Color.FromArgb(200, 30, 30)
            Public Shared ReadOnly Property Information As Color = Color.FromArgb(0, 128, 0)
            Public Shared ReadOnly Property WindowText As Color = SystemColors.WindowText
            Public Shared ReadOnly Property ControlText As Color = SystemColors.ControlText
        End Class
    End Class

End Namespace
