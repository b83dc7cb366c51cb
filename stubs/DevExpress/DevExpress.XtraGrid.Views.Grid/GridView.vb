' Plain stand-in for DevExpress (DevExpress.XtraGrid.Views.Grid): the tabular grid view, not the vendor's product.
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridView
        Inherits ColumnView

        Public Sub New()
        End Sub

        Public Sub New(grid As GridControl)
            GridControl = grid
        End Sub

        Public Property OptionsBehavior As New GridViewOptionsBehavior()
        Public Property OptionsView As New GridViewOptionsView()
        Public Property OptionsSelection As New GridViewOptionsSelection()
        Public ReadOnly Property GroupSummary As New DevExpress.Data.ItemCollection(Of GridSummaryItem)

        Public Event PopupMenuShowing As EventHandler(Of PopupMenuShowingEventArgs)
        Public Event RowCellStyle As EventHandler(Of RowCellStyleEventArgs)
        Public Event RowStyle As EventHandler(Of RowStyleEventArgs)
        ''' <summary>
        ''' This event is never raised in this class, while DevExpress raises it as each row
        ''' indicator is painted, so handlers added here never run.
        ''' </summary>
        Public Event CustomDrawRowIndicator As EventHandler(Of RowIndicatorCustomDrawEventArgs)

        Protected Overrides ReadOnly Property IsEditable As Boolean
            Get
                Return OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly
            End Get
        End Property

        Protected Overrides ReadOnly Property CanAddRows As Boolean
            Get
                If OptionsBehavior.AllowAddRows = DefaultBoolean.False Then Return False
                Return OptionsView.NewItemRowPosition <> NewItemRowPosition.None OrElse OptionsBehavior.AllowAddRows = DefaultBoolean.True
            End Get
        End Property

        Protected Overrides ReadOnly Property CanDeleteRows As Boolean
            Get
                Return OptionsBehavior.AllowDeleteRows = DefaultBoolean.True
            End Get
        End Property

        Protected Overrides ReadOnly Property MultiSelectRows As Boolean
            Get
                Return OptionsSelection.MultiSelect
            End Get
        End Property

        Protected Overrides Function ColumnEditable(c As GridColumn) As Boolean
            Return c.OptionsColumn.AllowEdit AndAlso Not c.OptionsColumn.ReadOnly
        End Function

        ''' <summary>
        ''' The body is empty, while DevExpress expands every group row here.
        ''' </summary>
        Public Sub ExpandAllGroups()
        End Sub

        ''' <summary>
        ''' The body is empty, while DevExpress collapses every group row here.
        ''' </summary>
        Public Sub CollapseAllGroups()
        End Sub

        Public Function CalcHitInfo(pt As Point) As ViewInfo.GridHitInfo
            Dim hi As New ViewInfo.GridHitInfo()
            Dim g = Grid
            If g Is Nothing Then Return hi
            Dim t = g.HitTest(pt.X, pt.Y)
            If t.Type = DataGridViewHitTestType.Cell Then
                hi.RowHandle = If(g.Rows(t.RowIndex).IsNewRow, NewItemRowHandle, t.RowIndex)
                hi.Column = TryCast(g.Columns(t.ColumnIndex).Tag, GridColumn)
                hi.InRowCell = True
                hi.InRow = True
                hi.HitTest = ViewInfo.GridHitTest.RowCell
            ElseIf t.Type = DataGridViewHitTestType.ColumnHeader Then
                hi.Column = TryCast(g.Columns(t.ColumnIndex).Tag, GridColumn)
                hi.InColumnPanel = True
                hi.HitTest = ViewInfo.GridHitTest.Column
            ElseIf t.Type = DataGridViewHitTestType.RowHeader Then
                hi.RowHandle = t.RowIndex
                hi.InRow = True
            End If
            Return hi
        End Function

        ''' <summary>
        ''' The height of the group panel DevExpress draws above the column headers while ShowGroupPanel is on: its column headers
        ''' (a line of its font and the header's padding), each grouped column after the first half a header lower, with half a
        ''' header's margin above and below (two headers tall when nothing is grouped).
        ''' </summary>
        Friend Function GroupPanelHeight() As Integer
            If Not OptionsView.ShowGroupPanel Then Return 0
            Return (Math.Max(1, GroupCount) + 3) * (Appearance.GroupPanel.Font.Height + 11) \ 2
        End Function

        Protected Overrides Sub OnCellStyle(rowHandle As Integer, column As GridColumn, style As DataGridViewCellStyle)
            Dim rs As New RowStyleEventArgs(rowHandle)
            RaiseEvent RowStyle(Me, rs)
            Dim cs As New RowCellStyleEventArgs(rowHandle, column, GetRowCellValue(rowHandle, column))
            RaiseEvent RowCellStyle(Me, cs)
            For Each a In {rs.Appearance, cs.Appearance}
                If Not a.BackColor.IsEmpty AndAlso a.BackColor.A = 255 Then style.BackColor = a.BackColor
                If Not a.ForeColor.IsEmpty Then style.ForeColor = a.ForeColor
                If a.HasFont Then style.Font = a.Font
                If a.FontStyleDelta <> FontStyle.Regular AndAlso style.Font IsNot Nothing Then style.Font = New Font(style.Font, style.Font.Style Or a.FontStyleDelta)
            Next
        End Sub

        ''' <summary>The column chooser: a list of the hidden columns; a column ticked there shows in the grid.</summary>
        Public Sub ShowCustomization()
            ' DevExpress's Customization Form lists the hidden columns, and a column is dragged
            ' from it onto the column headers; this stub shows a tick list in its place.
            Dim lista As New CheckedListBox() With {.Dock = DockStyle.Fill, .CheckOnClick = True}
            lista.Items.AddRange(Columns.Where(Function(c) Not c.Visible).ToArray())
            AddHandler lista.ItemCheck, Sub(s, e) DirectCast(lista.Items(e.Index), GridColumn).Visible = e.NewValue = CheckState.Checked
            Dim f As New Form() With {.Text = "Customization", .FormBorderStyle = FormBorderStyle.SizableToolWindow, .ShowInTaskbar = False, .StartPosition = FormStartPosition.Manual, .Location = Control.MousePosition, .Size = New Size(220, 260)}
            f.Controls.Add(lista)
            ' Closed, it gives the keyboard back to the grid (Mono leaves no control focused, and a click on the grid gives none).
            AddHandler f.FormClosed, Sub(s, e) Grid.Focus()
            f.Show(Grid.FindForm())
        End Sub

        Protected Overrides Sub OnRightClick(pt As Point)
            Dim hi = CalcHitInfo(pt)
            Dim mt = If(hi.InColumnPanel, GridMenuType.Column, If(hi.InRow, GridMenuType.Row, GridMenuType.User))
            Dim e As New PopupMenuShowingEventArgs(mt, hi, New DevExpress.XtraGrid.Menu.GridViewMenu(Me))
            ' The column header menu holds only this item here, while DevExpress's built-in column
            ' menu also offers sorting, grouping and other items.
            If mt = GridMenuType.Column Then e.Menu.Items.Add(New DevExpress.Utils.Menu.DXMenuItem("Column Chooser", Sub(s, a) ShowCustomization()))
            RaiseEvent PopupMenuShowing(Me, e)
            If e.Allow AndAlso e.Menu IsNot Nothing AndAlso e.Menu.Items.Count > 0 Then e.Menu.ShowPopup(Grid, pt)
        End Sub
    End Class

    Public Enum NewItemRowPosition
        None = 0
        Top = 1
        Bottom = 2
    End Enum

    Public Enum GridMenuType
        User = 0
        Column = 1
        Group = 2
        Row = 3
        Summary = 4
    End Enum

    Public Class GridViewOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowAddRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowDeleteRows As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridViewOptionsView
        Public Property NewItemRowPosition As NewItemRowPosition = NewItemRowPosition.None
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowFooter As Boolean
        Public Property ShowIndicator As Boolean = True
        Public Property ColumnAutoWidth As Boolean = True
        Public Property ShowAutoFilterRow As Boolean
    End Class

    Public Class GridViewOptionsSelection
        Public Property MultiSelect As Boolean
        Public Property EnableAppearanceFocusedCell As Boolean = True
    End Class

    Public Class InitNewRowEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property RowHandle As Integer
    End Class

    Public Class RowStyleEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As New AppearanceObject()
        ''' <summary>
        ''' OnCellStyle never reads this flag: the row's appearance is applied first and the cell's
        ''' after it, so the cell's always wins, while in DevExpress this flag lets the row's
        ''' appearance take priority.
        ''' </summary>
        Public Property HighPriority As Boolean
    End Class

    Public Class RowCellStyleEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, column As GridColumn, cellValue As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class

    Public Class RowIndicatorCustomDrawEventArgs
        Inherits EventArgs
        Public Property RowHandle As Integer
        Public Property Handled As Boolean
        Public Property Bounds As Rectangle
        Public Property Graphics As Graphics
        Public Property Cache As Object
        Public Property Appearance As New AppearanceObject()
        Public Property Info As New RowIndicatorInfo()
    End Class

    Public Class RowIndicatorInfo
        Public Property DisplayText As String
    End Class

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs
        Public Sub New(menuType As GridMenuType, hitInfo As ViewInfo.GridHitInfo, menu As DevExpress.XtraGrid.Menu.GridViewMenu)
            Me.MenuType = menuType
            Me.HitInfo = hitInfo
            Me.Menu = menu
        End Sub
        Public ReadOnly Property MenuType As GridMenuType
        Public ReadOnly Property HitInfo As ViewInfo.GridHitInfo
        Public Property Menu As DevExpress.XtraGrid.Menu.GridViewMenu
        Public Property Allow As Boolean = True
        ''' <summary>
        ''' This property is never set, so it stays Point.Empty, while DevExpress gives the point
        ''' where the menu is shown.
        ''' </summary>
        Public ReadOnly Property Point As Point
    End Class

End Namespace

