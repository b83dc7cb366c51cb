' Declares, as fields of the partial main ribbon form, the toolbar items, grids, grid columns,
' repository editors and typed-dataset components used by the security screens for groups, users
' per group and options per group. Each grid section has the same parts: a BindingNavigator with
' its ToolStrip items, a GridControl that shows data through a GridView, and its own save button.
' For groups and group assignments, a TableAdapter fills a typed DataSet, and a BindingSource
' passes that table to a grid. Every field is Friend WithEvents, so it stays Nothing until
' assigned, and any Handles clause that names it attaches to whatever object is assigned.
Imports System.Data.SqlClient


Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' These toolbar items are WithEvents, so renaming one breaks any Handles clause that names it;
    ''' search for the name before changing it.
    ''' </summary>
    Friend WithEvents ToolStripTextBox22 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator65 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton153 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton154 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator66 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Each of the three grids has its own btnGrabarSeguridad_ button, so each grid's save action
    ''' can be wired separately instead of sharing one handler.
    ''' </summary>
    Friend WithEvents btnGrabarSeguridad_UsuariosxGrupo As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A BindingNavigator moves through rows only once its BindingSource property is set; changing
    ''' that property, or this field, changes which list its first, previous, next and last buttons
    ''' act on.
    ''' </summary>
    Friend WithEvents BindingNavigator13 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton133 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel20 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton134 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton135 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton136 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator58 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox20 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator59 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton137 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton138 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator60 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnGrabarSeguridad_OpcionesxGrupo As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' In DevExpress the GridControl holds the DataSource while the paired GridView handles rows,
    ''' columns and editing, so row and cell events come from the view field, not the control.
    ''' </summary>
    Friend WithEvents GridControl_Seguridad_UsuariosxGrupo As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView_Seguridad_UsuariosxGrupo As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BindingNavigator14 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton141 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel21 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton142 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton143 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton144 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator61 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox21 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator62 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton145 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton146 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator63 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnGrabarSeguridad_Grupos As System.Windows.Forms.ToolStripButton
    Friend WithEvents GridControl_Seguridad_Grupos As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView_Seguridad_Grupos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl_Seguridad_OpcionesxGrupo As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView_Seguridad_OpcionesxGrupo As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' RepositoryItem editors are shared in-place editors: a column uses one through its ColumnEdit
    ''' property, and one item can serve several columns, so changing its properties affects every
    ''' column that uses it.
    ''' </summary>
    Friend WithEvents RepositoryItemComboBox53 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemPopupContainerEdit19 As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit94 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit95 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit96 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemComboBox54 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemComboBox55 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    ''' <summary>
    ''' GridView37 and GridView38 are GridView objects of the kind a RepositoryItemGridLookUpEdit
    ''' uses as the View for its drop-down list.
    ''' </summary>
    Friend WithEvents RepositoryItemGridLookUpEdit15 As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents GridView37 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemGridLookUpEdit16 As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents GridView38 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemComboBox56 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemCheckedComboBoxEdit97 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit98 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit99 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit100 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    ''' <summary>
    ''' DS_SecurityGroups is a typed DataSet; SecurityGroupsTableAdapter fills its table from the
    ''' database and writes edits back with Update, while SecurityGroupsBindingSource keeps the
    ''' current row in step between the table, a grid and a navigator.
    ''' </summary>
    Friend WithEvents DS_SecurityGroups As Global.Pharma360.DS_SecurityGroups
    Friend WithEvents SecurityGroupsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SecurityGroupsTableAdapter As Global.Pharma360.DS_SecurityGroupsTableAdapters.SecurityGroupsTableAdapter
    ''' <summary>
    ''' A GridColumn shows data only when its FieldName matches a column of the bound table.
    ''' </summary>
    Friend WithEvents colSecurityGroupID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDisplayName As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' DS_SecurityGroupAssigns, with its BindingSource and TableAdapter, uses the same fill, bind
    ''' and update arrangement for assignment rows.
    ''' </summary>
    Friend WithEvents DS_SecurityGroupAssigns As Global.Pharma360.DS_SecurityGroupAssigns
    Friend WithEvents SecurityGroupAssignsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SecurityGroupAssignsTableAdapter As Global.Pharma360.DS_SecurityGroupAssignsTableAdapters.SecurityGroupAssignsTableAdapter
    Friend WithEvents colAssignID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserId As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A field named colSecurityGroupId would clash with colSecurityGroupID, since VB identifiers
    ''' ignore case, so this column carries the suffix 1.
    ''' </summary>
    Friend WithEvents colSecurityGroupId1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' DS_SecurityRightAssign is a typed DataSet like the two above; its rows reach a grid only
    ''' through a BindingSource or DataSource pointed at one of its tables.
    ''' </summary>
    Friend WithEvents DS_SecurityRightAssign As Global.Pharma360.DS_SecurityRightAssign
End Class
