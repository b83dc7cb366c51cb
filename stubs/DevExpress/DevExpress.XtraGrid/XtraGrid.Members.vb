' Plain stand-in for DevExpress (DevExpress.XtraGrid): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraGrid

    Partial Public Class GridFormatRule
        Public Property ApplyToRow As Boolean
        Public Property Column As Object
        Public Property ColumnApplyTo As Object
        Public Property Enabled As Boolean
        Public Property Name As String
        Public Property Rule As Object
        Public Property StopIfTrue As Boolean
    End Class

    Partial Public Class GridSplitContainer
        Inherits System.Windows.Forms.SplitContainer
        Public Property Grid As Object
        ''' <summary>
        ''' Panel1 and Panel2 here are new SplitGroupPanel objects that hide the inherited
        ''' SplitContainer panels and are never added to it, so they are not the panels it shows.
        ''' </summary>
        Public Shadows ReadOnly Property Panel1 As New Global.DevExpress.XtraEditors.SplitGroupPanel()
        Public Shadows ReadOnly Property Panel2 As New Global.DevExpress.XtraEditors.SplitGroupPanel()
    End Class

    Partial Public Class StyleFormatCondition
        Public Property Appearance As New Global.DevExpress.Utils.AppearanceObject()
        Public Property ApplyToRow As Boolean
        Public Property Column As DevExpress.XtraGrid.Columns.GridColumn
        Public Property Condition As DevExpress.XtraGrid.FormatConditionEnum
        Public Property Expression As String
    End Class

    Public Enum ColumnSortMode
        [DisplayText] = 1
        [Value] = 2
    End Enum

    Public Enum FormatConditionEnum
        [Expression] = 1
        [Less] = 2
    End Enum

    Public Enum ColumnFilterMode
        [DisplayText] = 1
    End Enum

End Namespace
