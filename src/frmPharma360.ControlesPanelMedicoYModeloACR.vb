' Holds, as form-level fields, the designer components for two data-bound areas of the form. One
' is a grid of doctor records fed by a typed DataSet, a BindingSource and a TableAdapter. The
' other is a card-style table of payment weights and values fed by a second such trio. Each field
' is declared WithEvents, so methods in other parts of the class can attach to its events through
' Handles clauses. Assigning a new object to a field moves those handlers to the new object.
Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' A repository item defines an in-place editor that grid columns use by reference, so one item
    ''' can serve several columns; changing its settings affects every column that uses it.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckedComboBoxEdit119 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    ''' <summary>
    ''' The typed DataSet holds the T_PANEL_MEDICO table. The adapter's Fill loads rows into that
    ''' table, and the BindingSource passes the current list and position on to the bound controls.
    ''' </summary>
    Friend WithEvents DS_panel_medico As Pharma360.DS_panel_medico
    Friend WithEvents TPANELMEDICOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_PANEL_MEDICOTableAdapter As Pharma360.DS_panel_medicoTableAdapters.T_PANEL_MEDICOTableAdapter
    ''' <summary>
    ''' Each GridColumn shows the data field named by its FieldName, so renaming a table column
    ''' means changing that property as well.
    ''' </summary>
    Friend WithEvents colcod_medico_auditoria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_medico_fichero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcedula As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnombre_medico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colespecialidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcorreo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltelefono As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldireccion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldireccion2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpobl_cod2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collatitud As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collongitud As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckedComboBoxEdit120 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A BindingNavigator moves through, adds to and deletes from the rows of whichever
    ''' BindingSource it is given. Its position text box and count label only work with that link.
    ''' </summary>
    Friend WithEvents BindingNavigator20 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton178 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel27 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton179 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton180 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton181 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator79 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox27 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator80 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton182 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton183 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator81 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton184 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A plain ToolStripButton; being WithEvents, its Click can be handled by a method with a
    ''' matching Handles clause.
    ''' </summary>
    Friend WithEvents btnGrabarConfiguracionTablasCalculoModelo3_Incentivos As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The GridControl is only the host; rows are drawn by the view set as its main view, such as
    ''' the LayoutView below.
    ''' </summary>
    Friend WithEvents GridControlTablaPesoPagosModACR As DevExpress.XtraGrid.GridControl
    Friend WithEvents Label49 As Label
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit102 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit101 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents GroupBoxBuscarColaboradores As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A second typed DataSet, BindingSource and TableAdapter set. It works the same way as the
    ''' doctor-panel set, but on T_PESO_PRODUCTOS_MODACR.
    ''' </summary>
    Friend WithEvents DS_t_pesoproductos_modacr As Pharma360.DS_t_pesoproductos_modacr
    Friend WithEvents TPESOPRODUCTOSMODACRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_PESO_PRODUCTOS_MODACRTableAdapter As Pharma360.DS_t_pesoproductos_modacrTableAdapters.T_PESO_PRODUCTOS_MODACRTableAdapter
    Friend WithEvents LayoutViewTablaPesoPagosModACR As DevExpress.XtraGrid.Views.Layout.LayoutView
    ''' <summary>
    ''' LayoutViewColumn objects belong to a LayoutView, where each record is drawn as a card and
    ''' not as a row.
    ''' </summary>
    Friend WithEvents colcod_versionpagos1 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colcod_tablapagos2 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colbaseFijaIncentivos As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colpesoPorcentual_Ventas As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colpesoPorcentual_RX As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colpesoPorcentual_MDO As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colSubPesoPorcentualSede_Ventas As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colSubPesoPorcentualGira_Ventas As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colSubPesoPorcentualConsueloSede_Ventas As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colSubPesoPorcentualConsueloGira_Ventas As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents SubValorSede_Ventas As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents SubValorGira_Ventas As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents SubValorConsueloSede_Ventas As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents SubValorConsueloGira_Ventas As DevExpress.XtraGrid.Columns.LayoutViewColumn
    ''' <summary>
    ''' Each LayoutViewField is the layout item that places one column inside the card template. Its
    ''' name does not have to match the column it holds, so the column link must be read from its
    ''' properties.
    ''' </summary>
    Friend WithEvents layoutViewField_colAddress As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colCity As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colCountry As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colFirstName As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colHomePhone As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colLastName As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colNotes As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colPhoto As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colPostalCode As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colRegion As DevExpress.XtraGrid.Views.Layout.LayoutViewField
End Class
