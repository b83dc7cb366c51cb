' Declares the controls and data components of a DevExpress XtraForm. The form has a tab page
' built around one grid of percentage rows, two record navigators, lookup editors for the line,
' segment, collaborator and population columns, and groups for version, copy and support-segment
' settings. Typed data sets are each declared next to a binding source and a table adapter. Nearly
' every field is WithEvents, so any handler in the class whose Handles clause names a field is
' attached when that field is assigned. The five private fields at the end hold report text, a
' year and month kept as strings, and a helper object.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmPesosPorcentualesDistribucionColaboradoresxPoblacion
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The designer's container for non-visual components, which by the standard Windows Forms
    ''' designer pattern are added here rather than to the Controls collection.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The tab control at the top of the control tree; the tab page below and the grid it holds sit
    ''' inside it.
    ''' </summary>
    Friend WithEvents TabPorcentajesDistribucionRepsxPoblacion As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xtp_DeterminacionEsquemaPesosPorcentuales As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnRefreshLineas As Button
    ''' <summary>
    ''' Record navigator with a standard set of move, position and add/delete items (the ToolStrip
    ''' fields below it). The second navigator, BindingPesosPorcentuales, repeats the same layout
    ''' with its own buttons.
    ''' </summary>
    Friend WithEvents BindingNavigato_lineas As BindingNavigator
    Friend WithEvents ToolStripButton29 As ToolStripButton
    Friend WithEvents ToolStripLabel5 As ToolStripLabel
    Friend WithEvents ToolStripButton30 As ToolStripButton
    Friend WithEvents ToolStripButton31 As ToolStripButton
    Friend WithEvents ToolStripButton32 As ToolStripButton
    Friend WithEvents ToolStripSeparator13 As ToolStripSeparator
    Friend WithEvents ToolStripTextBox5 As ToolStripTextBox
    Friend WithEvents ToolStripSeparator14 As ToolStripSeparator
    Friend WithEvents ToolStripButton33 As ToolStripButton
    Friend WithEvents ToolStripButton34 As ToolStripButton
    Friend WithEvents ToolStripSeparator15 As ToolStripSeparator
    Friend WithEvents ToolStripButton35 As ToolStripButton
    Friend WithEvents ToolStripBtnGrabarSegmentosxColaborador As ToolStripButton
    ''' <summary>
    ''' The single GridControl behind this form; the three views declared further down are
    ''' alternative presentations of its data source.
    ''' </summary>
    Friend WithEvents GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' Plain grid view for the percentage table; the colXXX GridColumn fields below are the columns
    ''' that can be placed in it.
    ''' </summary>
    Friend WithEvents DataGridView_Porcentajes_tabla As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' Repository items are editor templates that grid columns reference, not controls placed on
    ''' the form, so several columns can share one of them.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckedComboBoxEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemComboBox14 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemPopupContainerEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit11 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit10 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemPopupContainerEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents btnRefreshPesosPorcentuales As Button
    Friend WithEvents BindingPesosPorcentuales As BindingNavigator
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents ToolStripButton4 As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripButton5 As ToolStripButton
    Friend WithEvents ToolStripButton6 As ToolStripButton
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ToolStripButton7 As ToolStripButton
    Friend WithEvents btnGrabapesosporcentualesLineasApoyo As ToolStripButton
    ''' <summary>
    ''' Grid columns whose names mirror table fields (line, segment, population, collaborator,
    ''' original factor and percentage, adjusted percentage, user); a field rename must be matched
    ''' in each column's field binding.
    ''' </summary>
    Friend WithEvents colCOD_LINEA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOD_SEG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOD_POBL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOD_COLAB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFACTOR_ORIGINAL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPORCENTAJE_ORIGINAL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPORCENTAJE_AJUSTADO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUSUARIO As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A grid lookup editor despite the CheckedComboBoxEdit in its name. It is paired with
    ''' RepositoryItemGridLookUpEdit1View, the view that draws its dropdown list.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckedComboBoxEdit_V_LINEA As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    ''' <summary>
    ''' Binding source whose name ties it to line data for the line lookup editor.
    ''' </summary>
    Friend WithEvents CmbLineasDSBindingSource As BindingSource
    Friend WithEvents RepositoryItemGridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemGridLookUpEdit_segmentoCompetitivo As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit2View As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' Typed data set, binding source and table adapter for segments per line; the adapter loads
    ''' rows into the data set and the binding source exposes them to a lookup editor.
    ''' </summary>
    Friend WithEvents DS_V_SEGMENTOSXLINEA As DS_V_SEGMENTOSXLINEA
    Friend WithEvents VSEGMENTOSXLINEABindingSource As BindingSource
    Friend WithEvents V_SEGMENTOSXLINEATableAdapter As DS_V_SEGMENTOSXLINEATableAdapters.V_SEGMENTOSXLINEATableAdapter
    Friend WithEvents RepositoryItemGridLookUpEditColaborador As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    ''' <summary>
    ''' Collaborator data comes in two typed data sets, a plain view and an interface view, each
    ''' with its own binding source and adapter, so a collaborator lookup may be bound to either.
    ''' </summary>
    Friend WithEvents DS_v_colaborador As DS_v_colaborador
    Friend WithEvents VCOLABORADORBindingSource As BindingSource
    Friend WithEvents V_COLABORADORTableAdapter As DS_v_colaboradorTableAdapters.V_COLABORADORTableAdapter
    Friend WithEvents DS_V_INTERFASE_COLABORADOR As DS_V_INTERFASE_COLABORADOR
    Friend WithEvents VINTERFASECOLABORADORBindingSource As BindingSource
    Friend WithEvents V_INTERFASE_COLABORADORTableAdapter As DS_V_INTERFASE_COLABORADORTableAdapters.V_INTERFASE_COLABORADORTableAdapter
    ''' <summary>
    ''' Population lookup editor; GridView2 draws its dropdown and PoblacionDataSet with its adapter
    ''' supplies the rows.
    ''' </summary>
    Friend WithEvents RepositoryItemGridLookUpEdit_Poblacion As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PoblacionDataSet As PoblacionDataSet
    Friend WithEvents VINTERFASEPOBLACIONBindingSource As BindingSource
    Friend WithEvents V_INTERFASE_POBLACIONTableAdapter As PoblacionDataSetTableAdapters.V_INTERFASE_POBLACIONTableAdapter
    ''' <summary>
    ''' Banded and card views are other views of the same grid control; only the view set as the
    ''' grid's main view is shown at a time.
    ''' </summary>
    Friend WithEvents DataGridView_Porcentajes_Banded As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents DataGridView_Porcentajes_card As DevExpress.XtraGrid.Views.Card.CardView
    Friend WithEvents btnValidacionDistribucionPorcentual As Button
    Friend WithEvents chk_RegistrosProblemasValidacion As CheckBox
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colCOD_LINEA_QUEAPOYA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSeg_QUEAPOYA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TipoGiraSegmentosApoyo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents colTIPOVISITA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl_descripcionApoyo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox1 As GroupBox
    ''' <summary>
    ''' A CheckButton keeps a pressed or released state rather than only raising a click.
    ''' </summary>
    Friend WithEvents btnImprimeInformacionPesosSP_DistribuirPresupuestoyVenta As DevExpress.XtraEditors.CheckButton
    ''' <summary>
    ''' The printing system and printable link work together: the link wraps a printable component
    ''' and the printing system builds and previews the resulting document.
    ''' </summary>
    Friend WithEvents prn_ImpresionInformes As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLinkPivotGridConfiguracionPorcentajesPesosRepsPoblSegmentos As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' Two binding sources for line data; TLINEASBindingSource is named for the T_LINEAS table
    ''' filled through T_LINEASTableAdapter into DS_lineas_ADM.
    ''' </summary>
    Friend WithEvents VLINEASBindingSource As BindingSource
    Friend WithEvents DS_lineas_ADM As DS_lineas_ADM
    Friend WithEvents TLINEASBindingSource As BindingSource
    Friend WithEvents T_LINEASTableAdapter As DS_lineas_ADMTableAdapters.T_LINEASTableAdapter
    ''' <summary>
    ''' Labels named for the year and month in effect for population and segment assignments per
    ''' collaborator.
    ''' </summary>
    Friend WithEvents lblAnioMesPoblxColabVigente As Label
    Friend WithEvents lblAnioMesSegsxColabVigente As Label
    ''' <summary>
    ''' Plain WinForms combo named for choosing the version of percentage weights used in
    ''' redistribution.
    ''' </summary>
    Friend WithEvents cmbVersionPesosPorcentualesRedistribucion As ComboBox
    Friend WithEvents btnActualizarParametro As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblAnioMesSeleccionados As Label
    Friend WithEvents lblAnioMesVigente As Label
    Friend WithEvents CheckBoxVigente As CheckBox
    Friend WithEvents colAnio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMes As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Group for copying a version; cmbAnioDes and cmbMesDes are named for the target year and
    ''' month and btnCopiar for the action.
    ''' </summary>
    Friend WithEvents GroupBoxCopiaVersion As GroupBox
    Friend WithEvents btnCopiar As Button
    Friend WithEvents cmbMesDes As ComboBox
    Friend WithEvents cmbAnioDes As ComboBox
    Friend WithEvents DefaultToolTipController1 As DevExpress.Utils.DefaultToolTipController
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    ''' <summary>
    ''' Typed data set and adapter named after the table T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION,
    ''' the likely source of the rows behind the grid.
    ''' </summary>
    Friend WithEvents DS_t_porcentajesdistribucion_repsxpoblacion As DS_t_porcentajesdistribucion_repsxpoblacion
    Friend WithEvents TPORCENTAJESDISTRIBUCIONREPSXPOBLACIONBindingSource As BindingSource
    Friend WithEvents T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONTableAdapter As DS_t_porcentajesdistribucion_repsxpoblacionTableAdapters.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONTableAdapter
    Friend WithEvents GroupBoxSincronizacionPesosApoyoGira As GroupBox
    Friend WithEvents GroupBoxSegmentosApoyo As GroupBox
    Friend WithEvents btnActualizacionPesosyPorcentajesDistribucionRepsxPoblacion As Button
    ''' <summary>
    ''' Two on/off settings for support: a ToggleSwitch and, despite its name, a CheckEdit, whose
    ''' Checked values are read the same way.
    ''' </summary>
    Friend WithEvents ToggleSwitchUniversoApoyo As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents ToggleSwitchForzarApoyo100 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupBoxVersionPesos As GroupBox
    ''' <summary>
    ''' Grid column shown as a toggle switch through RepositoryItemToggleSwitch1.
    ''' </summary>
    Friend WithEvents colEXCLUSION_RX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemToggleSwitch1 As DevExpress.XtraEditors.Repository.RepositoryItemToggleSwitch

    ''' <summary>
    ''' Report message and title text, declared as fields so they persist across calls.
    ''' </summary>
    Private v_MensajeReporte As String
    Private v_TituloReporte As String
    ''' <summary>
    ''' Year and month stored as String rather than Integer, so any comparison or arithmetic on them
    ''' needs an explicit conversion.
    ''' </summary>
    Private v_anioSegmentosxColaboradorxPoblacion As String
    Private v_mesSegmentosxColaboradorxPoblacion As String
    ''' <summary>
    ''' Instance created in the field initializer, which VB runs during construction right after the
    ''' base constructor, so it exists before any form event fires.
    ''' </summary>
    Private oRedimensionarP360 As New Module_ClasesP360.RedimensionarP360

End Class
