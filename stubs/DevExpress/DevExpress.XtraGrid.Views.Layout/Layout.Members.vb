' Plain stand-in for DevExpress (DevExpress.XtraGrid.Views.Layout): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraGrid.Views.Layout

    Partial Public Class LayoutView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView
        Public Property Appearance As New LayoutViewAppearance()
        Public Property CardHorzInterval As Integer
        Public Property CardMinSize As System.Drawing.Size
        Public Property DetailHeight As Integer
        Public Property OptionsBehavior As New LayoutViewOptionsBehavior()
        Public Property OptionsItemText As New LayoutViewOptionsItemText()
        Public Property OptionsView As New LayoutViewOptionsView()
        Public Property TemplateCard As DevExpress.XtraGrid.Views.Layout.LayoutViewCard
    End Class

    Partial Public Class LayoutViewCard
        Inherits DevExpress.XtraLayout.LayoutControlGroup
        Public Property HeaderButtonsLocation As DevExpress.Utils.GroupElementLocation
    End Class

    Partial Public Class LayoutViewField
        Inherits DevExpress.XtraLayout.LayoutControlItem
        Public Property EditorPreferredWidth As Integer
        Public Property StartNewLine As Boolean
    End Class

    Partial Public Class LayoutViewAppearance
        Public Property FilterCloseButton As New Global.DevExpress.Utils.AppearanceObject()
        Public Property FilterPanel As New Global.DevExpress.Utils.AppearanceObject()
        Public Property HeaderPanel As New Global.DevExpress.Utils.AppearanceObject()
    End Class

    Partial Public Class LayoutViewOptionsBehavior
        Public Property ScrollVisibility As DevExpress.XtraGrid.Views.Base.ScrollVisibility
    End Class

    Partial Public Class LayoutViewOptionsItemText
        Public Property AlignMode As DevExpress.XtraGrid.Views.Layout.FieldTextAlignMode
    End Class

    Partial Public Class LayoutViewOptionsView
        Public Property DefaultColumnCount As Integer
    End Class

    Public Enum FieldTextAlignMode
        ''' <summary>
        ''' This is the only member declared here, while DevExpress's enum has other alignment
        ''' modes.
        ''' </summary>
        [CustomSize] = 1
    End Enum

End Namespace
