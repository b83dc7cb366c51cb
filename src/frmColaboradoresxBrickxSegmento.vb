Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Windows
Imports System.Math
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports
Imports DevExpress.XtraEditors
Imports DevExpress.Data.PivotGrid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraPivotGrid.Customization
Imports DevExpress.XtraPivotGrid.ViewInfo
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.Utils
Imports System.Drawing.Text
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraCharts.Printing
Imports DevExpress.XtraCharts.KPI


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmColaboradoresxBrickxSegmento
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Fields declared WithEvents can appear in Handles clauses. Assigning a new instance to one of
    ''' these fields detaches its handlers from the old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents DS_T_BRICK_REP_SEG As Pharma360.DS_T_BRICK_REP_SEG
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound through it and tracks one
    ''' current row; those controls see only the rows that its Filter and Sort leave visible.
    ''' </summary>
    Friend WithEvents TBRICKREPSEGMENTOBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A TableAdapter reads or writes the database only when Fill or Update is called. Changes to
    ''' the DataSet rows remain in memory until Update runs.
    ''' </summary>
    Friend WithEvents T_BRICK_REP_SEGTableAdapter As Pharma360.DS_T_BRICK_REP_SEGTableAdapters.T_BRICK_REP_SEGTableAdapter
    ''' <summary>
    ''' A Windows Forms GroupBox only groups its child controls on screen; setting its Enabled to
    ''' False also disables every control placed inside it.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' With a DataSource set, a ComboBox takes its SelectedValue from the ValueMember column of the
    ''' chosen row and shows the DisplayMember text; with no DataSource, SelectedValue stays Nothing
    ''' and only SelectedItem or Text carry the choice.
    ''' </summary>
    Friend WithEvents cmbversionAnioMesBricksOrigen As System.Windows.Forms.ComboBox
    Friend WithEvents grpFiltros As System.Windows.Forms.GroupBox
    Friend WithEvents lblRepresentante As System.Windows.Forms.Label
    Friend WithEvents cmbColaboradorOrigenoPivot As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The adapter type is declared in the TableAdapters namespace generated for
    ''' DS_V_INTERFASE_COLABORADOR, so its Fill loads rows into a table of that DataSet and not into
    ''' any other one.
    ''' </summary>
    Friend WithEvents DS_V_INTERFASE_COLABORADOR As Pharma360.DS_V_INTERFASE_COLABORADOR
    Friend WithEvents VINTERFASECOLABORADORBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_INTERFASE_COLABORADORTableAdapter As Pharma360.DS_V_INTERFASE_COLABORADORTableAdapters.V_INTERFASE_COLABORADORTableAdapter
    Friend WithEvents DS_V_APP_BRICK As Pharma360.DS_V_APP_BRICK
    Friend WithEvents VAPPBRICKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_APP_BRICKTableAdapter As Pharma360.DS_V_APP_BRICKTableAdapters.V_APP_BRICKTableAdapter
    Friend WithEvents grpCopiar As System.Windows.Forms.GroupBox
    Friend WithEvents btnCopiarBricksDesdeRepoMes As System.Windows.Forms.Button
    Friend WithEvents cmbMesDestino As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAnioDestino As System.Windows.Forms.ComboBox
    Friend WithEvents grpTerritoriosNoAsociadosaReps As System.Windows.Forms.GroupBox
    Friend WithEvents btnBricksNoAsociados As System.Windows.Forms.Button
    Friend WithEvents lblProvincia As System.Windows.Forms.Label
    Friend WithEvents cmbTerritoriosNoAsociadosaReps_Provincia As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The DataSet type name differs from the view its adapter reads, V_INTERFASE_POBLACION_DDD;
    ''' the adapter still belongs to this DataSet's TableAdapters namespace and fills a table of
    ''' this DataSet.
    ''' </summary>
    Friend WithEvents DS_distinctProvinciasDDD As Pharma360.DS_distinctProvinciasDDD
    Friend WithEvents VINTERFASEPOBLACIONDDDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_INTERFASE_POBLACION_DDDTableAdapter As Pharma360.DS_distinctProvinciasDDDTableAdapters.V_INTERFASE_POBLACION_DDDTableAdapter
    Friend WithEvents supervisoresBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents cbmBindingSourceV_APP_BRICK As System.Windows.Forms.BindingSource
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbColaboradorDestino As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A second BindingSource keeps its own current position, so if it wraps the same data as
    ''' VINTERFASECOLABORADORBindingSource, moving one does not move the other, and two combo boxes
    ''' bound through them can show different rows.
    ''' </summary>
    Friend WithEvents VINTERFASECOLABORADORBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents grpCopiarSectoresLogicos As System.Windows.Forms.GroupBox
    Friend WithEvents btnAdministrarSectoresLogicos As System.Windows.Forms.Button
    Friend WithEvents ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnCopiarBricksDesdeSectoresLogicos As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_CopiaSectoresLogicos_TipoVisita As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The DevExpress CheckedListBoxControl shows a check box on each item. Checked items are read
    ''' through CheckedItems or each item's CheckState, and these do not depend on which item is
    ''' selected.
    ''' </summary>
    Friend WithEvents ListBox_SectoresBricks As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCopiaSectoresLogicos_Representante As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCopiaSectoresLogicos_Fecha As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCopiaSectoresLogicos_Segmento As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCopiaSectoresLogicos_Tipovisita As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A GridControl only hosts views. The GridView on the next line draws the rows and handles
    ''' editing, and each GridColumn below is tied to a data field through its FieldName.
    ''' </summary>
    Friend WithEvents GridControlAsignacionBloquesTerritorialesFuerzaVentas As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAsignacionBloquesTerritorialesFuerzaVentas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCOD_BRICK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOD_COLAB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOD_SEG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colANIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMES As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUSUARIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTIPOVISITA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblTerritoriosNoAsociadosaReps_Representante As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTerritoriosNoAsociadosaReps_Fecha As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTerritoriosNoAsociadosaReps_Provincia As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A RepositoryItem holds editor settings that grid columns use through their ColumnEdit
    ''' property. One item can serve several columns, so changing its properties changes every
    ''' column that uses it.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckedComboBoxBrick As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    ''' <summary>
    ''' A RepositoryItemComboBox accepts typed text that is not in its Items list unless its
    ''' TextEditStyle is set to DisableTextEditor.
    ''' </summary>
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    ''' <summary>
    ''' A BindingNavigator moves the current position of the BindingSource assigned to its
    ''' BindingSource property. If that property is left empty, its navigation buttons have nothing
    ''' to act on.
    ''' </summary>
    Friend WithEvents BindingbRICKSXREPXSEGMENTO As System.Windows.Forms.BindingNavigator
    ''' <summary>
    ''' These ToolStrip items are separate objects. A button acts for the navigator only once it is
    ''' assigned to one of the navigator's item properties, such as MoveFirstItem, AddNewItem or
    ''' DeleteItem.
    ''' </summary>
    Friend WithEvents ToolStripButton98 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel15 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton99 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton100 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton101 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator43 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' When a ToolStripTextBox is a BindingNavigator's PositionItem, it shows a 1-based position,
    ''' while BindingSource.Position is 0-based: the third row shows 3 but has Position 2.
    ''' </summary>
    Friend WithEvents ToolStripTextBox15 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator44 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton102 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton103 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator45 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton104 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A TableAdapter's Update sends only changes already committed to the DataTable, which it
    ''' finds through each row's RowState. A pending grid cell edit or BindingSource edit is left
    ''' out until EndEdit commits it.
    ''' </summary>
    Friend WithEvents btnGrabarBrickxSegmentoxColaborador As System.Windows.Forms.ToolStripButton
    Friend WithEvents DS_T_SECTOR_BRICK As Pharma360.DS_T_SECTOR_BRICK
    Friend WithEvents TSECTORBRICKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_SECTOR_BRICKTableAdapter As Pharma360.DS_T_SECTOR_BRICKTableAdapters.T_SECTOR_BRICKTableAdapter

    Friend WithEvents DS_V_APP_SECTOR_BRICK As Pharma360.DS_V_APP_SECTOR_BRICK
    Friend WithEvents VAPPSECTORBRICKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_APP_SECTOR_BRICKTableAdapter As Pharma360.DS_V_APP_SECTOR_BRICKTableAdapters.V_APP_SECTOR_BRICKTableAdapter
    ''' <summary>
    ''' GridLookUpEdit and SearchLookUpEdit show their dropdowns through a GridView. Each
    ''' RepositoryItem...View field paired with an editor is that popup view, and its columns decide
    ''' which fields the dropdown lists.
    ''' </summary>
    Friend WithEvents RepositoryItemGridLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colCODIGO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNOMBRE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemGridLookUpEdit_Brick As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit2View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colbrick As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A CheckedComboBoxEdit returns all checked values as one string joined by its SeparatorChar,
    ''' a comma by default, so code reading the value must split it: checking A and B yields "A, B".
    ''' </summary>
    Friend WithEvents RepositoryItemCheckedComboBoxEdit_V_SEGMENTO As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents DS_V_SEGMENTOSXLINEA As Pharma360.DS_V_SEGMENTOSXLINEA
    Friend WithEvents VSEGMENTOSXLINEABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_SEGMENTOSXLINEATableAdapter As Pharma360.DS_V_SEGMENTOSXLINEATableAdapters.V_SEGMENTOSXLINEATableAdapter
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A SplitContainerControl has two panels, Panel1 and Panel2. Its SplitterPosition sets, in
    ''' pixels, the size of the panel named by FixedPanel.
    ''' </summary>
    Friend WithEvents SplitContainerControlBricksxColaborador As DevExpress.XtraEditors.SplitContainerControl
    ''' <summary>
    ''' A SearchLookUpEdit adds a find panel above its popup grid. The edit value comes from the
    ''' ValueMember field of the picked row, and DisplayMember gives the text shown in the cell.
    ''' </summary>
    Friend WithEvents RepositoryItemSearchLookUpEditSegmentosCompetitivos As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDES_COMPLETA_SEGMENTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditColaboradores As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit2View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNOMBRE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNOMBRE_SUPERVISOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditBricks As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit3View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colbrick1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' CheckBox.CheckedChanged fires on every change of Checked, including changes made from code,
    ''' so setting Checked while the form loads also runs its handler.
    ''' </summary>
    Friend WithEvents CheckBoxVigente As System.Windows.Forms.CheckBox
    Friend WithEvents btnActualizarParametro As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblAnioMesVigente As System.Windows.Forms.Label
    Friend WithEvents lblAnioMesSeleccionados As System.Windows.Forms.Label
    Friend WithEvents GridColumn_EstadoColaborador As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row handles from GridView.GetSelectedRows refer to current positions in the view. Deleting
    ''' one row can change the handles of the rows after it.
    ''' </summary>
    Friend WithEvents ToolStripButtonDeleteAllSelectedRows As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A DevExpress CheckButton keeps a Checked state that flips on each click, unlike a
    ''' SimpleButton, which has no state between clicks.
    ''' </summary>
    Friend WithEvents btnImprimeInformacionBloquesTerritoriales As DevExpress.XtraEditors.CheckButton
    ''' <summary>
    ''' A PrintingSystem holds the document a link builds. Each CreateDocument call replaces that
    ''' document, and preview or print shows whatever was built last.
    ''' </summary>
    Friend WithEvents prn_ImpresionInformes As DevExpress.XtraPrinting.PrintingSystem
    ''' <summary>
    ''' A PrintableComponentLink prints whatever its Component property refers to. Pointing it at
    ''' another control changes what this link outputs.
    ''' </summary>
    Friend WithEvents PrintableComponentLinkGridControlBricksxColaborador As DevExpress.XtraPrinting.PrintableComponentLink

    ''' <summary>
    ''' These Private String fields start as Nothing. The VB = operator treats Nothing as equal to
    ''' "", but calling an instance member such as Length on one that was never assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Private v_MensajeReporte As String
    ''' <summary>
    ''' The VB &amp; operator also treats Nothing as "", so joining these fields into report text
    ''' before they are assigned gives empty parts rather than an exception.
    ''' </summary>
    Private v_TituloReporte As String
    ''' <summary>
    ''' This single As String clause covers all three names on the line.
    ''' </summary>
    Private v_colaboradorOrigenoPivot, v_colaboradorDestino, v_supervisor As String


End Class
