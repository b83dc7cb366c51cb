' Plain stand-in for DevExpress (DevExpress.XtraGrid.Views.Grid): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraGrid.Views.Grid

    Partial Public Class GridView
        ''' <summary>
        ''' In DevExpress, Appearance and the Options objects are read-only properties; here each
        ''' one can be replaced by assignment.
        ''' </summary>
        Public Property Appearance As New GridViewAppearance()
        ''' <summary>
        ''' DevExpress keeps Bands on the banded views rather than on GridView itself.
        ''' </summary>
        Public ReadOnly Property Bands As New Global.DevExpress.Data.ItemCollection(Of DevExpress.XtraGrid.Views.BandedGrid.GridBand)
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property CustomizationFormBounds As System.Drawing.Rectangle
        Public Property DetailHeight As Integer
        Public Property FocusRectStyle As DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle
        Public Property IndicatorWidth As Integer
        Public Property NewItemRowText As String
        Public Property OptionsDetail As New GridViewOptionsDetail()
        Public Property OptionsEditForm As New GridViewOptionsEditForm()
        Public Property OptionsMenu As New GridViewOptionsMenu()
        Public Property OptionsPrint As New GridViewOptionsPrint()
    End Class

    Partial Public Class GridViewAppearance
        Public Property ColumnFilterButton As New Global.DevExpress.Utils.AppearanceObject()
        Public Property ColumnFilterButtonActive As New Global.DevExpress.Utils.AppearanceObject()
        Public Property Empty As New Global.DevExpress.Utils.AppearanceObject()
        Public Property EvenRow As New Global.DevExpress.Utils.AppearanceObject()
        Public Property FilterCloseButton As New Global.DevExpress.Utils.AppearanceObject()
        Public Property FilterPanel As New Global.DevExpress.Utils.AppearanceObject()
        Public Property FixedLine As New Global.DevExpress.Utils.AppearanceObject()
        Public Property FocusedCell As New Global.DevExpress.Utils.AppearanceObject()
        Public Property FocusedRow As New Global.DevExpress.Utils.AppearanceObject()
        Public Property FooterPanel As New Global.DevExpress.Utils.AppearanceObject()
        Public Property GroupButton As New Global.DevExpress.Utils.AppearanceObject()
        Public Property GroupFooter As New Global.DevExpress.Utils.AppearanceObject()
        Public Property GroupPanel As New Global.DevExpress.Utils.AppearanceObject()
        Public Property GroupRow As New Global.DevExpress.Utils.AppearanceObject()
        Public Property HeaderPanel As New Global.DevExpress.Utils.AppearanceObject()
        Public Property HideSelectionRow As New Global.DevExpress.Utils.AppearanceObject()
        Public Property HorzLine As New Global.DevExpress.Utils.AppearanceObject()
        Public Property OddRow As New Global.DevExpress.Utils.AppearanceObject()
        Public Property Preview As New Global.DevExpress.Utils.AppearanceObject()
        Public Property Row As New Global.DevExpress.Utils.AppearanceObject()
        Public Property RowSeparator As New Global.DevExpress.Utils.AppearanceObject()
        Public Property SelectedRow As New Global.DevExpress.Utils.AppearanceObject()
        Public Property VertLine As New Global.DevExpress.Utils.AppearanceObject()
        Public Property ViewCaption As New Global.DevExpress.Utils.AppearanceObject()
    End Class

    Partial Public Class GridViewOptionsBehavior
        Public Property AllowGroupExpandAnimation As DevExpress.Utils.DefaultBoolean
        Public Property AllowIncrementalSearch As Boolean
        Public Property AutoExpandAllGroups As Boolean
        Public Property EditingMode As DevExpress.XtraGrid.Views.Grid.GridEditingMode
    End Class

    Partial Public Class GridViewOptionsDetail
        Public Property AllowOnlyOneMasterRowExpanded As Boolean
        Public Property EnableDetailToolTip As Boolean
    End Class

    Partial Public Class GridViewOptionsEditForm
        Public Property EditFormColumnCount As Integer
        Public Property FormCaptionFormat As String
    End Class

    Partial Public Class GridViewOptionsMenu
        Public Property ShowConditionalFormattingItem As Boolean
    End Class

    Partial Public Class GridViewOptionsPrint
        Public Property ExpandAllDetails As Boolean
        Public Property PrintHeader As Boolean
    End Class

    Partial Public Class GridViewOptionsSelection
        Public Property MultiSelectMode As DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode
    End Class

    Partial Public Class GridViewOptionsView
        Public Property AllowCellMerge As Boolean
        Public Property BestFitMode As DevExpress.XtraGrid.Views.Grid.GridBestFitMode
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property GroupFooterShowMode As DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode
        Public Property ShowFilterPanelMode As DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode
        Public Property ShowGroupedColumns As Boolean
        Public Property ShowViewCaption As Boolean
    End Class

    Public Enum DrawFocusRectStyle
        [CellFocus] = 1
        [Default] = 2
        [RowFocus] = 4
        [RowFullFocus] = 8
        [RowSelected] = 16
    End Enum

    ''' <summary>
    ''' DevExpress's GridEditingMode also has Default and in-place modes; this stub defines only
    ''' EditForm.
    ''' </summary>
    Public Enum GridEditingMode
        [EditForm] = 1
    End Enum

    ''' <summary>
    ''' The library's enum also offers RowSelect and CellSelect; only CheckBoxRowSelect exists here.
    ''' </summary>
    Public Enum GridMultiSelectMode
        [CheckBoxRowSelect] = 1
    End Enum

    ''' <summary>
    ''' DevExpress also defines Default and Full best-fit modes, which are absent here.
    ''' </summary>
    Public Enum GridBestFitMode
        [Fast] = 1
    End Enum

    ''' <summary>
    ''' Hidden and VisibleIfExpanded, which DevExpress also defines, are missing here.
    ''' </summary>
    Public Enum GroupFooterShowMode
        [VisibleAlways] = 1
    End Enum

End Namespace
