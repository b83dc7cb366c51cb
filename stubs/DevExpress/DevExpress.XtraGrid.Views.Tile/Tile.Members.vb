' Plain stand-in for DevExpress (DevExpress.XtraGrid.Views.Tile): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraGrid.Views.Tile

    Partial Public Class TileView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView
        Public Property OptionsBehavior As New TileViewOptionsBehavior()
        Public Property OptionsTiles As New TileViewOptionsTiles()
        Public ReadOnly Property TileRows As New Global.DevExpress.Data.ItemCollection(Of Object)
        Public ReadOnly Property TileTemplate As New Global.DevExpress.Data.ItemCollection(Of Object)
    End Class

    Partial Public Class TileViewItemElement
        Public Property Appearance As New TileViewItemElementAppearance()
        Public Property Column As Object
        Public Property ImageOptions As New TileViewItemElementImageOptions()
        Public Property RowIndex As Integer
        Public Property [Text] As String
        Public Property TextAlignment As DevExpress.XtraEditors.TileItemContentAlignment
    End Class

    Partial Public Class TileViewItemElementAppearance
        Public Property Normal As New Global.DevExpress.Utils.AppearanceObject()
        Public Property Selected As New Global.DevExpress.Utils.AppearanceObject()
    End Class

    Partial Public Class TileViewItemElementImageOptions
        Public Property ImageAlignment As DevExpress.XtraEditors.TileItemContentAlignment
        Public Property ImageScaleMode As DevExpress.XtraEditors.TileItemImageScaleMode
    End Class

    Partial Public Class TileViewOptionsBehavior
        Public Property AllowMousePanning As Boolean
        Public Property AllowSmoothScrolling As Boolean
    End Class

    Partial Public Class TileViewOptionsTiles
        Public Property AllowPressAnimation As Boolean
        Public Property GroupTextPadding As System.Windows.Forms.Padding
        Public Property IndentBetweenGroups As Integer
        Public Property IndentBetweenItems As Integer
        Public Property ItemSize As System.Drawing.Size
        Public Property LayoutMode As DevExpress.XtraGrid.Views.Tile.TileViewLayoutMode
        Public Property Orientation As System.Windows.Forms.Orientation
        Public Property Padding As System.Windows.Forms.Padding
        Public Property RowCount As Integer
    End Class

    Public Enum TileViewLayoutMode
        ''' <summary>
        ''' This is the only layout mode declared here, while DevExpress's enum also has others,
        ''' such as List and Kanban.
        ''' </summary>
        [Table] = 1
    End Enum

End Namespace
