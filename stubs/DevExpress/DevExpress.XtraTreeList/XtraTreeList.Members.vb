' Plain stand-in for DevExpress (DevExpress.XtraTreeList): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraTreeList

    Partial Public Class TreeList
        Public Property Appearance As New TreeListAppearance()
        Public Property ColumnsImageList As DevExpress.Utils.ImageCollection
        Public Property ImageIndexFieldName As String
        ''' <summary>
        ''' OptionsBehavior, OptionsSelection and OptionsView can be replaced in this stub, while in
        ''' DevExpress they are read-only and only their members are set.
        ''' </summary>
        Public Property OptionsBehavior As New TreeListOptionsBehavior()
        Public Property OptionsSelection As New TreeListOptionsSelection()
        Public Property OptionsView As New TreeListOptionsView()
        Public ReadOnly Property RepositoryItems As New Global.DevExpress.Data.ItemCollection(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Public Property SelectImageList As DevExpress.Utils.ImageCollection
        Public Property ShowButtonMode As DevExpress.XtraTreeList.ShowButtonModeEnum
        Public Property StateImageList As DevExpress.Utils.ImageCollection
    End Class

    Partial Public Class TreeListAppearance
        Public Property Empty As New Global.DevExpress.Utils.AppearanceObject()
        Public Property EvenRow As New Global.DevExpress.Utils.AppearanceObject()
        Public Property FocusedCell As New Global.DevExpress.Utils.AppearanceObject()
        Public Property FocusedRow As New Global.DevExpress.Utils.AppearanceObject()
        Public Property FooterPanel As New Global.DevExpress.Utils.AppearanceObject()
        Public Property GroupButton As New Global.DevExpress.Utils.AppearanceObject()
        Public Property GroupFooter As New Global.DevExpress.Utils.AppearanceObject()
        Public Property HeaderPanel As New Global.DevExpress.Utils.AppearanceObject()
        Public Property HideSelectionRow As New Global.DevExpress.Utils.AppearanceObject()
        Public Property HorzLine As New Global.DevExpress.Utils.AppearanceObject()
        Public Property OddRow As New Global.DevExpress.Utils.AppearanceObject()
        Public Property Preview As New Global.DevExpress.Utils.AppearanceObject()
        Public Property Row As New Global.DevExpress.Utils.AppearanceObject()
        Public Property SelectedRow As New Global.DevExpress.Utils.AppearanceObject()
        Public Property VertLine As New Global.DevExpress.Utils.AppearanceObject()
    End Class

    Partial Public Class TreeListOptionsBehavior
        Public Property PopulateServiceColumns As Boolean
    End Class

    Partial Public Class TreeListOptionsSelection
        Public Property MultiSelect As Boolean
    End Class

    Partial Public Class TreeListOptionsView
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        ''' <summary>
        ''' ShowIndicator starts as False here, while a DevExpress tree list shows its indicator by
        ''' default.
        ''' </summary>
        Public Property ShowIndicator As Boolean
    End Class

    Public Enum ShowButtonModeEnum
        [ShowAlways] = 1
        [ShowForFocusedCell] = 2
        [ShowForFocusedRow] = 4
    End Enum

End Namespace
