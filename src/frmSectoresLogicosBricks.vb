' Declares the controls and data components of a DevExpress XtraForm that shows sector and brick
' data in three GridControls, each with its GridView, together with typed DataSets, BindingSources
' and TableAdapters that move rows between the database and those grids. Two BindingNavigator
' toolbars each carry their own save button next to the standard navigation items. Every component
' field is Friend WithEvents, so Handles clauses elsewhere in the class can bind to its events and
' other code in the same assembly can reach it. The only Private fields are components and the
' resizing helper at the end.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSectoresLogicosBricks
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A plain WinForms Button, unlike the DevExpress editors used elsewhere; declaring it
    ''' WithEvents is what allows a Click handler with a Handles clause to attach to it.
    ''' </summary>
    Friend WithEvents btnRefrescarSectoresBricks As System.Windows.Forms.Button
    ''' <summary>
    ''' The ToolStrip fields that follow share this navigator's numbering series, but declaration
    ''' order does not place an item on a toolbar; membership is set by the ToolStrip whose Items
    ''' collection the item is added to.
    ''' </summary>
    Friend WithEvents BindingNavigator2 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton98 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel15 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton99 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton100 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton101 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator43 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox15 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator44 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton102 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton103 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator45 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton104 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A BindingNavigator has no built-in save item, so this button acts only through whatever
    ''' Click handler is bound to it, and nothing is written to the database unless that handler
    ''' calls a TableAdapter update.
    ''' </summary>
    Friend WithEvents ToolStripButtonGrabarSectoresLogicosBricks As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The GridControl is the control placed on the form, while the GridView holds the columns,
    ''' editors and focused row; a view field has no effect until it is set as a view of some
    ''' GridControl.
    ''' </summary>
    Friend WithEvents GridControlSectoresLogicosBricks As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewSectoresLogicosBricks As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grpSectoresBricks As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GridControlBricksxSectoresLogicos As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewBricksxSectoresLogicos As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' Repository items are shared editor templates; one instance can be assigned as the ColumnEdit
    ''' of several columns, so changing its properties changes the editor in every column that uses
    ''' it.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckedComboBoxEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemPopupContainerEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    ''' <summary>
    ''' A BindingNavigator moves the Position of the BindingSource assigned to it, so any grid bound
    ''' to that same source follows the navigator's current row and shares its add and delete
    ''' actions.
    ''' </summary>
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonGrabarCruceSectoresLogicosxBricks As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' Each typed DataSet holds DataTables that the matching TableAdapter fills from the database
    ''' and updates back, and the BindingSource sits between a table and a grid, tracking the
    ''' current row and pending edits.
    ''' </summary>
    Friend WithEvents DS_T_SECTOR_BRICK As Pharma360.DS_T_SECTOR_BRICK
    Friend WithEvents TSECTORBRICKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_SECTOR_BRICKTableAdapter As Pharma360.DS_T_SECTOR_BRICKTableAdapters.T_SECTOR_BRICKTableAdapter
    ''' <summary>
    ''' A grid column shows data only when its FieldName matches a column of the bound table; if the
    ''' table changes its column names, these columns render empty without any error.
    ''' </summary>
    Friend WithEvents colcod_sector As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpobl_cod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsector As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DS_T_BRICKSXSECTOR As Pharma360.DS_T_BRICKSXSECTOR
    Friend WithEvents TBRICKSXSECTORBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_BRICKSXSECTORTableAdapter As Pharma360.DS_T_BRICKSXSECTORTableAdapters.T_BRICKSXSECTORTableAdapter
    ''' <summary>
    ''' The suffix keeps the field name unique within the class, since columns from different views
    ''' that bind to the same field cannot share one field name.
    ''' </summary>
    Friend WithEvents colcod_sector1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_brick As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DSpoblacionADMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_poblacion_ADM As Pharma360.DS_poblacion_ADM
    Friend WithEvents TPOBLACIONBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_POBLACIONTableAdapter As Pharma360.DS_poblacion_ADMTableAdapters.T_POBLACIONTableAdapter
    Friend WithEvents PoblacionDataSet As Pharma360.PoblacionDataSet
    Friend WithEvents VINTERFASEPOBLACIONBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_INTERFASE_POBLACIONTableAdapter As Pharma360.PoblacionDataSetTableAdapters.V_INTERFASE_POBLACIONTableAdapter
    Friend WithEvents RepositoryItemCheckedComboBoxEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents DS_V_APP_BRICK As Pharma360.DS_V_APP_BRICK
    Friend WithEvents VAPPBRICKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_APP_BRICKTableAdapter As Pharma360.DS_V_APP_BRICKTableAdapters.V_APP_BRICKTableAdapter
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GridControlGridViewBricksxSectoresLogicosResumen As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewBricksxSectoresLogicosResumen As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemCheckedComboBoxEdit8 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemComboBox3 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemPopupContainerEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit9 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit10 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit11 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit12 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit13 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemComboBox4 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents DS_V_APP_BRICKSXSECTOR As Pharma360.DS_V_APP_BRICKSXSECTOR
    Friend WithEvents VAPPBRICKSXSECTORBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_APP_BRICKSXSECTORTableAdapter As Pharma360.DS_V_APP_BRICKSXSECTORTableAdapters.V_APP_BRICKSXSECTORTableAdapter
    Friend WithEvents colbrick As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsector1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCIUDAD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROVINCIA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREGION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDISTRITO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAIS As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A GridLookUpEdit shows a grid in its dropdown, and the paired view field below is that
    ''' dropdown grid, separate from the grids placed on the form.
    ''' </summary>
    Friend WithEvents RepositoryItemGridLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colbrick1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPoblacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnCopy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckedComboBoxEditPoblacion As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    ''' <summary>
    ''' ButtonEdit repository items raise ButtonClick for whichever cell is being edited, so
    ''' declaring them WithEvents lets a single handler serve every row; the row it acts on comes
    ''' from the view's focused row, not from the editor.
    ''' </summary>
    Friend WithEvents btnBotonGridSectoresLogicos As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents RepositoryItemButtonEditCopiarBloquesTerrotorialesDesdeZonaLogica As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents RepositoryItemButtonEditCopiaBloquesTerrotorialesDesdeZonaLogica As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    ''' <summary>
    ''' Like the other ButtonEdit items, this one raises no action of its own: deleting a row occurs
    ''' only if a handler for its ButtonClick removes the row and the change is later written back
    ''' through a TableAdapter.
    ''' </summary>
    Friend WithEvents borrar As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit

    ''' <summary>
    ''' Class-level Dim is Private and, unlike the fields above, carries no WithEvents, so no
    ''' Handles clause can bind to its events; it is created with the form.
    ''' </summary>
    Dim oRedimensionarP360 As New Module_ClasesP360.RedimensionarP360

End Class
