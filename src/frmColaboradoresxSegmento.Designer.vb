<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColaboradoresxSegmento
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmColaboradoresxSegmento))
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression3 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        colempleado = New DevExpress.XtraGrid.Columns.GridColumn()
        colCOD_COLAB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditColaborador = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.VCOLABORADORBindingSource = New System.Windows.Forms.BindingSource(components)
        Me.DS_v_colaborador = New Pharma360.DS_v_colaborador()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumnEstadoColaborador = New DevExpress.XtraGrid.Columns.GridColumn()
        colCOD_SEG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.VSEGMENTOSXLINEABindingSource = New System.Windows.Forms.BindingSource(components)
        Me.DS_V_SEGMENTOSXLINEA = New Pharma360.DS_V_SEGMENTOSXLINEA()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDES_COMPLETA_SEGMENTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SegmentosxColaboradorDS = New Pharma360.SegmentosxColaboradorDS()
        Me.T_SEGMENTOSXCOLABORADORBindingSource = New System.Windows.Forms.BindingSource(components)
        Me.T_SEGMENTOSXCOLABORADORTableAdapter = New Pharma360.SegmentosxColaboradorDSTableAdapters.T_SEGMENTOSXCOLABORADORTableAdapter()
        Me.TableAdapterManager = New Pharma360.SegmentosxColaboradorDSTableAdapters.TableAdapterManager()
        Me.T_LINEASBindingSource = New System.Windows.Forms.BindingSource(components)
        Me.TPARAMETROSBindingSource = New System.Windows.Forms.BindingSource(components)
        Me.CmbDistritosDS = New Pharma360.cmbDistritosDS()
        Me.CmbLineasDSBindingSource = New System.Windows.Forms.BindingSource(components)
        Me.T_PARAMETROSTableAdapter = New Pharma360.cmbDistritosDSTableAdapters.T_PARAMETROSTableAdapter()
        Me.cmbVersionSegmentosCompetitivosFuerzaVentas = New System.Windows.Forms.ComboBox()
        Me.grpVersionvigenteSegmentosCompetitivos = New System.Windows.Forms.GroupBox()
        Me.btnActualizarParametro = New DevExpress.XtraEditors.SimpleButton()
        Me.lblAnioMesVigente = New System.Windows.Forms.Label()
        Me.CheckBoxSegmentoCompetitivoVigente = New System.Windows.Forms.CheckBox()
        Me.lblAnioMesSeleccionados = New System.Windows.Forms.Label()
        Me.grpCopiar = New System.Windows.Forms.GroupBox()
        Me.btnCopiar = New System.Windows.Forms.Button()
        Me.cmbMesDes = New System.Windows.Forms.ComboBox()
        Me.cmbAnioDes = New System.Windows.Forms.ComboBox()
        Me.TableAdapterManager2 = New Pharma360.DS_V_INTERFASE_COLABORADORTableAdapters.TableAdapterManager()
        Me.PrevisualizarSimulacion = New System.Windows.Forms.Button()
        Me.GridControlAsignacionSegmentosFuerzaVentas = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAsignacionSegmentosFuerzaVentas = New DevExpress.XtraGrid.Views.Grid.GridView()
        colANIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMES = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox14 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemPopupContainerEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.RepositoryItemCheckedComboBoxEdit11 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit10 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemPopupContainerEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.RepositoryItemCheckedComboBoxEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.TSEGMENTOSBindingSource = New System.Windows.Forms.BindingSource(components)
        Me.DS_Segmentos_ADMIN = New Pharma360.DS_Segmentos_ADMIN()
        Me.BindingNavigato_lineas = New System.Windows.Forms.BindingNavigator(components)
        Me.ToolStripButton29 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton30 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton31 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton32 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox5 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton33 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton34 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton35 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripBtnGrabarSegmentosxColaborador = New System.Windows.Forms.ToolStripButton()
        Me.T_SEGMENTOSTableAdapter = New Pharma360.DS_Segmentos_ADMINTableAdapters.T_SEGMENTOSTableAdapter()
        Me.V_COLABORADORTableAdapter = New Pharma360.DS_v_colaboradorTableAdapters.V_COLABORADORTableAdapter()
        Me.V_SEGMENTOSXLINEATableAdapter = New Pharma360.DS_V_SEGMENTOSXLINEATableAdapters.V_SEGMENTOSXLINEATableAdapter()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.btnImprimeInformacionSegmentosCompetitivos = New DevExpress.XtraEditors.CheckButton()
        Me.prn_ImpresionInformes = New DevExpress.XtraPrinting.PrintingSystem(components)
        Me.PrintableComponentLinkGridControlSegmentosxColaborador = New DevExpress.XtraPrinting.PrintableComponentLink(components)
        CType(Me.RepositoryItemSearchLookUpEditColaborador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_v_colaborador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VSEGMENTOSXLINEABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_SEGMENTOSXLINEA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegmentosxColaboradorDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_SEGMENTOSXCOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_LINEASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPARAMETROSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDistritosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbLineasDSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpVersionvigenteSegmentosCompetitivos.SuspendLayout()
        Me.grpCopiar.SuspendLayout()
        CType(Me.GridControlAsignacionSegmentosFuerzaVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAsignacionSegmentosFuerzaVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TSEGMENTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Segmentos_ADMIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigato_lineas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigato_lineas.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLinkGridControlSegmentosxColaborador.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colempleado
        '
        colempleado.Caption = "Colaborador fuerza de Ventas"
        colempleado.FieldName = "empleado"
        colempleado.Name = "colempleado"
        colempleado.Visible = True
        colempleado.VisibleIndex = 0
        colempleado.Width = 1117
        '
        'colCOD_COLAB
        '
        colCOD_COLAB.Caption = "Colaborador"
        colCOD_COLAB.ColumnEdit = Me.RepositoryItemSearchLookUpEditColaborador
        colCOD_COLAB.FieldName = "COD_COLAB"
        colCOD_COLAB.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        colCOD_COLAB.Name = "colCOD_COLAB"
        colCOD_COLAB.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        colCOD_COLAB.Visible = True
        colCOD_COLAB.VisibleIndex = 0
        colCOD_COLAB.Width = 421
        '
        'RepositoryItemSearchLookUpEditColaborador
        '
        Me.RepositoryItemSearchLookUpEditColaborador.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditColaborador.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditColaborador.DataSource = Me.VCOLABORADORBindingSource
        Me.RepositoryItemSearchLookUpEditColaborador.DisplayMember = "empleado"
        Me.RepositoryItemSearchLookUpEditColaborador.Name = "RepositoryItemSearchLookUpEditColaborador"
        Me.RepositoryItemSearchLookUpEditColaborador.PopupView = Me.RepositoryItemSearchLookUpEdit1View
        Me.RepositoryItemSearchLookUpEditColaborador.ValueMember = "codigo"
        '
        'VCOLABORADORBindingSource
        '
        Me.VCOLABORADORBindingSource.DataMember = "V_COLABORADOR"
        Me.VCOLABORADORBindingSource.DataSource = Me.DS_v_colaborador
        '
        'DS_v_colaborador
        '
        Me.DS_v_colaborador.DataSetName = "DS_v_colaborador"
        Me.DS_v_colaborador.EnforceConstraints = False
        Me.DS_v_colaborador.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colempleado, Me.GridColumnEstadoColaborador})
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = colempleado
        GridFormatRule1.ColumnApplyTo = colempleado
        GridFormatRule1.Name = "FormatColaboradorInactivo"
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Expression = "[estado_colaborador] = 'Inactivo'"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        Me.RepositoryItemSearchLookUpEdit1View.FormatRules.Add(GridFormatRule1)
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.RepositoryItemSearchLookUpEdit1View.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnEstadoColaborador, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumnEstadoColaborador
        '
        Me.GridColumnEstadoColaborador.Caption = "Estado"
        Me.GridColumnEstadoColaborador.FieldName = "estado_colaborador"
        Me.GridColumnEstadoColaborador.Name = "GridColumnEstadoColaborador"
        Me.GridColumnEstadoColaborador.Visible = True
        Me.GridColumnEstadoColaborador.VisibleIndex = 1
        Me.GridColumnEstadoColaborador.Width = 444
        '
        'colCOD_SEG
        '
        colCOD_SEG.Caption = "Segmento (Línea)"
        colCOD_SEG.ColumnEdit = Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos
        colCOD_SEG.FieldName = "COD_SEG"
        colCOD_SEG.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        colCOD_SEG.Name = "colCOD_SEG"
        colCOD_SEG.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        colCOD_SEG.Visible = True
        colCOD_SEG.VisibleIndex = 1
        colCOD_SEG.Width = 420
        '
        'RepositoryItemSearchLookUpEditSegmentosCompetitivos
        '
        Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos.DataSource = Me.VSEGMENTOSXLINEABindingSource
        Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos.DisplayMember = "DES_COMPLETA_SEGMENTO"
        Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos.Name = "RepositoryItemSearchLookUpEditSegmentosCompetitivos"
        Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos.PopupView = Me.GridView1
        Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos.ValueMember = "COD_SEG"
        '
        'VSEGMENTOSXLINEABindingSource
        '
        Me.VSEGMENTOSXLINEABindingSource.DataMember = "V_SEGMENTOSXLINEA"
        Me.VSEGMENTOSXLINEABindingSource.DataSource = Me.DS_V_SEGMENTOSXLINEA
        '
        'DS_V_SEGMENTOSXLINEA
        '
        Me.DS_V_SEGMENTOSXLINEA.DataSetName = "DS_V_SEGMENTOSXLINEA"
        Me.DS_V_SEGMENTOSXLINEA.EnforceConstraints = False
        Me.DS_V_SEGMENTOSXLINEA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDES_COMPLETA_SEGMENTO})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colDES_COMPLETA_SEGMENTO
        '
        Me.colDES_COMPLETA_SEGMENTO.FieldName = "DES_COMPLETA_SEGMENTO"
        Me.colDES_COMPLETA_SEGMENTO.Name = "colDES_COMPLETA_SEGMENTO"
        Me.colDES_COMPLETA_SEGMENTO.Visible = True
        Me.colDES_COMPLETA_SEGMENTO.VisibleIndex = 0
        '
        'SegmentosxColaboradorDS
        '
        Me.SegmentosxColaboradorDS.DataSetName = "SegmentosxColaboradorDS"
        Me.SegmentosxColaboradorDS.EnforceConstraints = False
        Me.SegmentosxColaboradorDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_SEGMENTOSXCOLABORADORBindingSource
        '
        Me.T_SEGMENTOSXCOLABORADORBindingSource.DataMember = "T_SEGMENTOSXCOLABORADOR"
        Me.T_SEGMENTOSXCOLABORADORBindingSource.DataSource = Me.SegmentosxColaboradorDS
        '
        'T_SEGMENTOSXCOLABORADORTableAdapter
        '
        Me.T_SEGMENTOSXCOLABORADORTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.T_SEGMENTOSXCOLABORADORTableAdapter = Me.T_SEGMENTOSXCOLABORADORTableAdapter
        Me.TableAdapterManager.UpdateOrder = Pharma360.SegmentosxColaboradorDSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TPARAMETROSBindingSource
        '
        Me.TPARAMETROSBindingSource.DataMember = "T_PARAMETROS"
        Me.TPARAMETROSBindingSource.DataSource = Me.CmbDistritosDS
        '
        'CmbDistritosDS
        '
        Me.CmbDistritosDS.DataSetName = "cmbDistritosDS"
        Me.CmbDistritosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_PARAMETROSTableAdapter
        '
        Me.T_PARAMETROSTableAdapter.ClearBeforeFill = True
        '
        'cmbVersionSegmentosCompetitivosFuerzaVentas
        '
        Me.cmbVersionSegmentosCompetitivosFuerzaVentas.FormattingEnabled = True
        Me.cmbVersionSegmentosCompetitivosFuerzaVentas.Items.AddRange(New Object() {"2010", "2011", "2012", "2013", "2014"})
        Me.cmbVersionSegmentosCompetitivosFuerzaVentas.Location = New System.Drawing.Point(40, 39)
        Me.cmbVersionSegmentosCompetitivosFuerzaVentas.Name = "cmbVersionSegmentosCompetitivosFuerzaVentas"
        Me.cmbVersionSegmentosCompetitivosFuerzaVentas.Size = New System.Drawing.Size(138, 21)
        Me.cmbVersionSegmentosCompetitivosFuerzaVentas.TabIndex = 6
        '
        'grpVersionvigenteSegmentosCompetitivos
        '
        Me.grpVersionvigenteSegmentosCompetitivos.Controls.Add(Me.btnActualizarParametro)
        Me.grpVersionvigenteSegmentosCompetitivos.Controls.Add(Me.lblAnioMesVigente)
        Me.grpVersionvigenteSegmentosCompetitivos.Controls.Add(Me.CheckBoxSegmentoCompetitivoVigente)
        Me.grpVersionvigenteSegmentosCompetitivos.Controls.Add(Me.lblAnioMesSeleccionados)
        Me.grpVersionvigenteSegmentosCompetitivos.Controls.Add(Me.cmbVersionSegmentosCompetitivosFuerzaVentas)
        Me.grpVersionvigenteSegmentosCompetitivos.Location = New System.Drawing.Point(3, 10)
        Me.grpVersionvigenteSegmentosCompetitivos.Name = "grpVersionvigenteSegmentosCompetitivos"
        Me.grpVersionvigenteSegmentosCompetitivos.Size = New System.Drawing.Size(518, 94)
        Me.grpVersionvigenteSegmentosCompetitivos.TabIndex = 9
        Me.grpVersionvigenteSegmentosCompetitivos.TabStop = False
        Me.grpVersionvigenteSegmentosCompetitivos.Text = "Fuerza de Ventas – Asignación de la Parrilla Promocional"
        '
        'btnActualizarParametro
        '
        Me.btnActualizarParametro.ImageOptions.Image = CType(resources.GetObject("btnActualizarParametro.ImageOptions.Image"), System.Drawing.Image)
        Me.btnActualizarParametro.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnActualizarParametro.Location = New System.Drawing.Point(2, 33)
        Me.btnActualizarParametro.Name = "btnActualizarParametro"
        Me.btnActualizarParametro.Size = New System.Drawing.Size(32, 32)
        Me.btnActualizarParametro.TabIndex = 79
        '
        'lblAnioMesVigente
        '
        Me.lblAnioMesVigente.AutoSize = True
        Me.lblAnioMesVigente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnioMesVigente.ForeColor = System.Drawing.Color.Navy
        Me.lblAnioMesVigente.Location = New System.Drawing.Point(302, 43)
        Me.lblAnioMesVigente.Name = "lblAnioMesVigente"
        Me.lblAnioMesVigente.Size = New System.Drawing.Size(19, 13)
        Me.lblAnioMesVigente.TabIndex = 78
        Me.lblAnioMesVigente.Text = "<>"
        '
        'CheckBoxSegmentoCompetitivoVigente
        '
        Me.CheckBoxSegmentoCompetitivoVigente.AutoSize = True
        Me.CheckBoxSegmentoCompetitivoVigente.Enabled = False
        Me.CheckBoxSegmentoCompetitivoVigente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxSegmentoCompetitivoVigente.Location = New System.Drawing.Point(183, 41)
        Me.CheckBoxSegmentoCompetitivoVigente.Name = "CheckBoxSegmentoCompetitivoVigente"
        Me.CheckBoxSegmentoCompetitivoVigente.Size = New System.Drawing.Size(121, 17)
        Me.CheckBoxSegmentoCompetitivoVigente.TabIndex = 12
        Me.CheckBoxSegmentoCompetitivoVigente.Text = "Versión vigente?"
        Me.CheckBoxSegmentoCompetitivoVigente.UseVisualStyleBackColor = True
        '
        'lblAnioMesSeleccionados
        '
        Me.lblAnioMesSeleccionados.AutoSize = True
        Me.lblAnioMesSeleccionados.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnioMesSeleccionados.ForeColor = System.Drawing.Color.Black
        Me.lblAnioMesSeleccionados.Location = New System.Drawing.Point(6, 74)
        Me.lblAnioMesSeleccionados.Name = "lblAnioMesSeleccionados"
        Me.lblAnioMesSeleccionados.Size = New System.Drawing.Size(19, 13)
        Me.lblAnioMesSeleccionados.TabIndex = 77
        Me.lblAnioMesSeleccionados.Text = "<>"
        '
        'grpCopiar
        '
        Me.grpCopiar.Controls.Add(Me.btnCopiar)
        Me.grpCopiar.Controls.Add(Me.cmbMesDes)
        Me.grpCopiar.Controls.Add(Me.cmbAnioDes)
        Me.grpCopiar.Location = New System.Drawing.Point(531, 10)
        Me.grpCopiar.Name = "grpCopiar"
        Me.grpCopiar.Size = New System.Drawing.Size(350, 94)
        Me.grpCopiar.TabIndex = 10
        Me.grpCopiar.TabStop = False
        Me.grpCopiar.Text = "Duplicar estructura 'Asignación de la Parrilla Promocional', para:"
        Me.grpCopiar.Visible = False
        '
        'btnCopiar
        '
        Me.btnCopiar.Image = My.Resources.Resources.duplicarplan
        Me.btnCopiar.Location = New System.Drawing.Point(263, 22)
        Me.btnCopiar.Name = "btnCopiar"
        Me.btnCopiar.Size = New System.Drawing.Size(55, 54)
        Me.btnCopiar.TabIndex = 79
        Me.btnCopiar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCopiar.UseVisualStyleBackColor = True
        '
        'cmbMesDes
        '
        Me.cmbMesDes.FormattingEnabled = True
        Me.cmbMesDes.Items.AddRange(New Object() {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"})
        Me.cmbMesDes.Location = New System.Drawing.Point(25, 39)
        Me.cmbMesDes.Name = "cmbMesDes"
        Me.cmbMesDes.Size = New System.Drawing.Size(140, 21)
        Me.cmbMesDes.TabIndex = 9
        '
        'cmbAnioDes
        '
        Me.cmbAnioDes.FormattingEnabled = True
        Me.cmbAnioDes.Items.AddRange(New Object() {"2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
        Me.cmbAnioDes.Location = New System.Drawing.Point(170, 39)
        Me.cmbAnioDes.Name = "cmbAnioDes"
        Me.cmbAnioDes.Size = New System.Drawing.Size(79, 21)
        Me.cmbAnioDes.TabIndex = 8
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.Connection = Nothing
        Me.TableAdapterManager2.UpdateOrder = Pharma360.DS_V_INTERFASE_COLABORADORTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PrevisualizarSimulacion
        '
        Me.PrevisualizarSimulacion.AccessibleDescription = "Previsualizar Button"
        Me.PrevisualizarSimulacion.AccessibleName = "Previsualizar Button"
        Me.PrevisualizarSimulacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PrevisualizarSimulacion.BackgroundImage = My.Resources.Resources.REPORT1
        Me.PrevisualizarSimulacion.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PrevisualizarSimulacion.Image = My.Resources.Resources.REPORT1
        Me.PrevisualizarSimulacion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PrevisualizarSimulacion.Location = New System.Drawing.Point(10, 16)
        Me.PrevisualizarSimulacion.Name = "PrevisualizarSimulacion"
        Me.PrevisualizarSimulacion.Size = New System.Drawing.Size(82, 63)
        Me.PrevisualizarSimulacion.TabIndex = 36
        '
        'GridControlAsignacionSegmentosFuerzaVentas
        '
        Me.GridControlAsignacionSegmentosFuerzaVentas.DataSource = Me.T_SEGMENTOSXCOLABORADORBindingSource
        Me.GridControlAsignacionSegmentosFuerzaVentas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlAsignacionSegmentosFuerzaVentas.Location = New System.Drawing.Point(0, 0)
        Me.GridControlAsignacionSegmentosFuerzaVentas.MainView = Me.GridViewAsignacionSegmentosFuerzaVentas
        Me.GridControlAsignacionSegmentosFuerzaVentas.Name = "GridControlAsignacionSegmentosFuerzaVentas"
        Me.GridControlAsignacionSegmentosFuerzaVentas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox14, Me.RepositoryItemPopupContainerEdit5, Me.RepositoryItemCheckedComboBoxEdit11, Me.RepositoryItemCheckedComboBoxEdit10, Me.RepositoryItemPopupContainerEdit1, Me.RepositoryItemCheckedComboBoxEdit1, Me.RepositoryItemCheckedComboBoxEdit2, Me.RepositoryItemSearchLookUpEditColaborador, Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos})
        Me.GridControlAsignacionSegmentosFuerzaVentas.Size = New System.Drawing.Size(1111, 616)
        Me.GridControlAsignacionSegmentosFuerzaVentas.TabIndex = 68
        Me.GridControlAsignacionSegmentosFuerzaVentas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAsignacionSegmentosFuerzaVentas})
        '
        'GridViewAsignacionSegmentosFuerzaVentas
        '
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.Row.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.Row.Options.UseForeColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionSegmentosFuerzaVentas.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colCOD_COLAB, colCOD_SEG, colANIO, Me.colMES})
        GridFormatRule2.Column = colCOD_COLAB
        GridFormatRule2.ColumnApplyTo = colCOD_COLAB
        GridFormatRule2.Name = "FormatColaboradorInactivo"
        FormatConditionRuleExpression2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression2.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression2.Expression = "Contains([COD_COLAB], 'Inactivo')"
        GridFormatRule2.Rule = FormatConditionRuleExpression2
        GridFormatRule3.Column = colCOD_SEG
        GridFormatRule3.ColumnApplyTo = colCOD_SEG
        GridFormatRule3.Name = "FormatSegmentoNoValido"
        FormatConditionRuleExpression3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression3.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression3.Expression = "Contains([COD_SEG], 'catalogado') Or Contains([COD_SEG], 'inactivo') Or Contains([" &
    "COD_SEG], 'borrar') Or Contains([COD_SEG], 'Análisis') Or Contains([COD_SEG], '99" &
    "99')"
        GridFormatRule3.Rule = FormatConditionRuleExpression3
        Me.GridViewAsignacionSegmentosFuerzaVentas.FormatRules.Add(GridFormatRule2)
        Me.GridViewAsignacionSegmentosFuerzaVentas.FormatRules.Add(GridFormatRule3)
        Me.GridViewAsignacionSegmentosFuerzaVentas.GridControl = Me.GridControlAsignacionSegmentosFuerzaVentas
        Me.GridViewAsignacionSegmentosFuerzaVentas.Name = "GridViewAsignacionSegmentosFuerzaVentas"
        Me.GridViewAsignacionSegmentosFuerzaVentas.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewAsignacionSegmentosFuerzaVentas.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCOD_COLAB, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCOD_SEG, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colANIO
        '
        colANIO.Caption = "Año"
        colANIO.FieldName = "ANIO"
        colANIO.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        colANIO.Name = "colANIO"
        colANIO.OptionsColumn.AllowEdit = False
        colANIO.Visible = True
        colANIO.VisibleIndex = 2
        colANIO.Width = 67
        '
        'colMES
        '
        Me.colMES.Caption = "Mes"
        Me.colMES.FieldName = "MES"
        Me.colMES.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colMES.Name = "colMES"
        Me.colMES.OptionsColumn.AllowEdit = False
        Me.colMES.Visible = True
        Me.colMES.VisibleIndex = 3
        Me.colMES.Width = 113
        '
        'RepositoryItemComboBox14
        '
        Me.RepositoryItemComboBox14.AutoHeight = False
        Me.RepositoryItemComboBox14.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox14.Name = "RepositoryItemComboBox14"
        '
        'RepositoryItemPopupContainerEdit5
        '
        Me.RepositoryItemPopupContainerEdit5.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit5.Name = "RepositoryItemPopupContainerEdit5"
        '
        'RepositoryItemCheckedComboBoxEdit11
        '
        Me.RepositoryItemCheckedComboBoxEdit11.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit11.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit11.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit11.Name = "RepositoryItemCheckedComboBoxEdit11"
        Me.RepositoryItemCheckedComboBoxEdit11.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit10
        '
        Me.RepositoryItemCheckedComboBoxEdit10.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit10.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit10.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit10.Name = "RepositoryItemCheckedComboBoxEdit10"
        Me.RepositoryItemCheckedComboBoxEdit10.ValueMember = "distribuidor"
        '
        'RepositoryItemPopupContainerEdit1
        '
        Me.RepositoryItemPopupContainerEdit1.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit1.Name = "RepositoryItemPopupContainerEdit1"
        '
        'RepositoryItemCheckedComboBoxEdit1
        '
        Me.RepositoryItemCheckedComboBoxEdit1.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit1.DataSource = Me.VCOLABORADORBindingSource
        Me.RepositoryItemCheckedComboBoxEdit1.DisplayMember = "empleado"
        Me.RepositoryItemCheckedComboBoxEdit1.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit1.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem(Nothing)})
        Me.RepositoryItemCheckedComboBoxEdit1.Name = "RepositoryItemCheckedComboBoxEdit1"
        Me.RepositoryItemCheckedComboBoxEdit1.ValueMember = "codigo"
        '
        'RepositoryItemCheckedComboBoxEdit2
        '
        Me.RepositoryItemCheckedComboBoxEdit2.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit2.DataSource = Me.VSEGMENTOSXLINEABindingSource
        Me.RepositoryItemCheckedComboBoxEdit2.DisplayMember = "DES_COMPLETA_SEGMENTO"
        Me.RepositoryItemCheckedComboBoxEdit2.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit2.Name = "RepositoryItemCheckedComboBoxEdit2"
        Me.RepositoryItemCheckedComboBoxEdit2.ValueMember = "COD_SEG"
        '
        'TSEGMENTOSBindingSource
        '
        Me.TSEGMENTOSBindingSource.DataMember = "T_SEGMENTOS"
        Me.TSEGMENTOSBindingSource.DataSource = Me.DS_Segmentos_ADMIN
        '
        'DS_Segmentos_ADMIN
        '
        Me.DS_Segmentos_ADMIN.DataSetName = "DS_Segmentos_ADMIN"
        Me.DS_Segmentos_ADMIN.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigato_lineas
        '
        Me.BindingNavigato_lineas.AddNewItem = Me.ToolStripButton29
        Me.BindingNavigato_lineas.BindingSource = Me.T_SEGMENTOSXCOLABORADORBindingSource
        Me.BindingNavigato_lineas.CountItem = Me.ToolStripLabel5
        Me.BindingNavigato_lineas.DeleteItem = Me.ToolStripButton30
        Me.BindingNavigato_lineas.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigato_lineas.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigato_lineas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton31, Me.ToolStripButton32, Me.ToolStripSeparator13, Me.ToolStripTextBox5, Me.ToolStripLabel5, Me.ToolStripSeparator14, Me.ToolStripButton33, Me.ToolStripButton34, Me.ToolStripSeparator15, Me.ToolStripButton29, Me.ToolStripButton30, Me.ToolStripButton35, Me.ToolStripBtnGrabarSegmentosxColaborador})
        Me.BindingNavigato_lineas.Location = New System.Drawing.Point(2, 111)
        Me.BindingNavigato_lineas.MoveFirstItem = Me.ToolStripButton31
        Me.BindingNavigato_lineas.MoveLastItem = Me.ToolStripButton34
        Me.BindingNavigato_lineas.MoveNextItem = Me.ToolStripButton33
        Me.BindingNavigato_lineas.MovePreviousItem = Me.ToolStripButton32
        Me.BindingNavigato_lineas.Name = "BindingNavigato_lineas"
        Me.BindingNavigato_lineas.PositionItem = Me.ToolStripTextBox5
        Me.BindingNavigato_lineas.Size = New System.Drawing.Size(310, 27)
        Me.BindingNavigato_lineas.TabIndex = 70
        Me.BindingNavigato_lineas.Text = "BindingNavigator1"
        '
        'ToolStripButton29
        '
        Me.ToolStripButton29.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton29.Image = CType(resources.GetObject("ToolStripButton29.Image"), System.Drawing.Image)
        Me.ToolStripButton29.Name = "ToolStripButton29"
        Me.ToolStripButton29.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton29.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton29.Text = "Add new"
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel5.Text = "de {0}"
        Me.ToolStripLabel5.ToolTipText = "Total number of items"
        '
        'ToolStripButton30
        '
        Me.ToolStripButton30.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton30.Image = CType(resources.GetObject("ToolStripButton30.Image"), System.Drawing.Image)
        Me.ToolStripButton30.Name = "ToolStripButton30"
        Me.ToolStripButton30.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton30.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton30.Text = "Delete"
        '
        'ToolStripButton31
        '
        Me.ToolStripButton31.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton31.Image = CType(resources.GetObject("ToolStripButton31.Image"), System.Drawing.Image)
        Me.ToolStripButton31.Name = "ToolStripButton31"
        Me.ToolStripButton31.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton31.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton31.Text = "Move first"
        '
        'ToolStripButton32
        '
        Me.ToolStripButton32.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton32.Image = CType(resources.GetObject("ToolStripButton32.Image"), System.Drawing.Image)
        Me.ToolStripButton32.Name = "ToolStripButton32"
        Me.ToolStripButton32.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton32.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton32.Text = "Move previous"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox5
        '
        Me.ToolStripTextBox5.AccessibleName = "Position"
        Me.ToolStripTextBox5.AutoSize = False
        Me.ToolStripTextBox5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox5.Name = "ToolStripTextBox5"
        Me.ToolStripTextBox5.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox5.Text = "0"
        Me.ToolStripTextBox5.ToolTipText = "Current position"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton33
        '
        Me.ToolStripButton33.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton33.Image = CType(resources.GetObject("ToolStripButton33.Image"), System.Drawing.Image)
        Me.ToolStripButton33.Name = "ToolStripButton33"
        Me.ToolStripButton33.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton33.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton33.Text = "Move next"
        '
        'ToolStripButton34
        '
        Me.ToolStripButton34.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton34.Image = CType(resources.GetObject("ToolStripButton34.Image"), System.Drawing.Image)
        Me.ToolStripButton34.Name = "ToolStripButton34"
        Me.ToolStripButton34.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton34.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton34.Text = "Move last"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton35
        '
        Me.ToolStripButton35.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton35.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton35.Name = "ToolStripButton35"
        Me.ToolStripButton35.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton35.Text = "ToolStripButton1"
        '
        'ToolStripBtnGrabarSegmentosxColaborador
        '
        Me.ToolStripBtnGrabarSegmentosxColaborador.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnGrabarSegmentosxColaborador.Image = My.Resources.Resources._4848_save
        Me.ToolStripBtnGrabarSegmentosxColaborador.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnGrabarSegmentosxColaborador.Name = "ToolStripBtnGrabarSegmentosxColaborador"
        Me.ToolStripBtnGrabarSegmentosxColaborador.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripBtnGrabarSegmentosxColaborador.Text = "Grabar Información"
        '
        'T_SEGMENTOSTableAdapter
        '
        Me.T_SEGMENTOSTableAdapter.ClearBeforeFill = True
        '
        'V_COLABORADORTableAdapter
        '
        Me.V_COLABORADORTableAdapter.ClearBeforeFill = True
        '
        'V_SEGMENTOSXLINEATableAdapter
        '
        Me.V_SEGMENTOSXLINEATableAdapter.ClearBeforeFill = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PrevisualizarSimulacion)
        Me.GroupBox2.Location = New System.Drawing.Point(983, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(111, 94)
        Me.GroupBox2.TabIndex = 78
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ver Parrilla"
        Me.GroupBox2.Visible = False
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.btnImprimeInformacionSegmentosCompetitivos)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.grpVersionvigenteSegmentosCompetitivos)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupBox2)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.grpCopiar)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.BindingNavigato_lineas)
        Me.SplitContainerControl1.Panel1.MinSize = 140
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControlAsignacionSegmentosFuerzaVentas)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1111, 766)
        Me.SplitContainerControl1.SplitterPosition = 140
        Me.SplitContainerControl1.TabIndex = 79
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'btnImprimeInformacionSegmentosCompetitivos
        '
        Me.btnImprimeInformacionSegmentosCompetitivos.AllowDrop = True
        Me.btnImprimeInformacionSegmentosCompetitivos.Appearance.Options.UseTextOptions = True
        Me.btnImprimeInformacionSegmentosCompetitivos.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnImprimeInformacionSegmentosCompetitivos.ImageOptions.Image = CType(resources.GetObject("btnImprimeInformacionSegmentosCompetitivos.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImprimeInformacionSegmentosCompetitivos.Location = New System.Drawing.Point(891, 21)
        Me.btnImprimeInformacionSegmentosCompetitivos.Name = "btnImprimeInformacionSegmentosCompetitivos"
        Me.btnImprimeInformacionSegmentosCompetitivos.Size = New System.Drawing.Size(82, 73)
        Me.btnImprimeInformacionSegmentosCompetitivos.TabIndex = 98
        '
        'prn_ImpresionInformes
        '
        Me.prn_ImpresionInformes.Links.AddRange(New Object() {Me.PrintableComponentLinkGridControlSegmentosxColaborador})
        '
        'PrintableComponentLinkGridControlSegmentosxColaborador
        '
        Me.PrintableComponentLinkGridControlSegmentosxColaborador.Component = Me.GridControlAsignacionSegmentosFuerzaVentas
        '
        '
        '
        Me.PrintableComponentLinkGridControlSegmentosxColaborador.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLinkGridControlSegmentosxColaborador.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLinkGridControlSegmentosxColaborador.ImageCollection.Images.SetKeyName(0, "P360Desktop_105x60_Reportes.png")
        Me.PrintableComponentLinkGridControlSegmentosxColaborador.Landscape = True
        Me.PrintableComponentLinkGridControlSegmentosxColaborador.PageHeaderFooter = New DevExpress.XtraPrinting.PageHeaderFooter(New DevExpress.XtraPrinting.PageHeaderArea(New String() {"", "", "[Image 0]"}, New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.XtraPrinting.BrickAlignment.Near), New DevExpress.XtraPrinting.PageFooterArea(New String() {"", "", "Información confidencial amparada por el secreto profesional, mantener reserva."}, New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.XtraPrinting.BrickAlignment.Near))
        Me.PrintableComponentLinkGridControlSegmentosxColaborador.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.PrintableComponentLinkGridControlSegmentosxColaborador.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'frmColaboradoresxSegmento
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1111, 766)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.MaximizeBox = False
        Me.Name = "frmColaboradoresxSegmento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fuerza de Ventas – Asignación de Parrilla Promocional y Segmentos Competitivos"
        CType(Me.RepositoryItemSearchLookUpEditColaborador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_v_colaborador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VSEGMENTOSXLINEABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_SEGMENTOSXLINEA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegmentosxColaboradorDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_SEGMENTOSXCOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_LINEASBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPARAMETROSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDistritosDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbLineasDSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpVersionvigenteSegmentosCompetitivos.ResumeLayout(False)
        Me.grpVersionvigenteSegmentosCompetitivos.PerformLayout()
        Me.grpCopiar.ResumeLayout(False)
        CType(Me.GridControlAsignacionSegmentosFuerzaVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAsignacionSegmentosFuerzaVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TSEGMENTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Segmentos_ADMIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigato_lineas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigato_lineas.ResumeLayout(False)
        Me.BindingNavigato_lineas.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        Me.SplitContainerControl1.Panel1.PerformLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintableComponentLinkGridControlSegmentosxColaborador.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SegmentosxColaboradorDS As Pharma360.SegmentosxColaboradorDS
    Friend WithEvents T_SEGMENTOSXCOLABORADORBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_SEGMENTOSXCOLABORADORTableAdapter As Pharma360.SegmentosxColaboradorDSTableAdapters.T_SEGMENTOSXCOLABORADORTableAdapter
    Friend WithEvents TableAdapterManager As Pharma360.SegmentosxColaboradorDSTableAdapters.TableAdapterManager
    Friend WithEvents CmbLineasDSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CmbDistritosDS As Pharma360.cmbDistritosDS
    Friend WithEvents TPARAMETROSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_PARAMETROSTableAdapter As Pharma360.cmbDistritosDSTableAdapters.T_PARAMETROSTableAdapter
    Friend WithEvents cmbVersionSegmentosCompetitivosFuerzaVentas As System.Windows.Forms.ComboBox
    Friend WithEvents grpVersionvigenteSegmentosCompetitivos As System.Windows.Forms.GroupBox
    Friend WithEvents grpCopiar As System.Windows.Forms.GroupBox
    Friend WithEvents cmbMesDes As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAnioDes As System.Windows.Forms.ComboBox
    Friend WithEvents T_LINEASBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapterManager2 As Pharma360.DS_V_INTERFASE_COLABORADORTableAdapters.TableAdapterManager
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents PrevisualizarSimulacion As System.Windows.Forms.Button
    Friend WithEvents GridControlAsignacionSegmentosFuerzaVentas As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAsignacionSegmentosFuerzaVentas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemComboBox14 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemPopupContainerEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit11 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit10 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents colCOD_COLAB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMES As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOD_SEG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colANIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BindingNavigato_lineas As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton29 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton30 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton31 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton32 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox5 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton33 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton34 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton35 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnGrabarSegmentosxColaborador As System.Windows.Forms.ToolStripButton
    Friend WithEvents RepositoryItemCheckedComboBoxEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemPopupContainerEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents DS_Segmentos_ADMIN As Pharma360.DS_Segmentos_ADMIN
    Friend WithEvents TSEGMENTOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_SEGMENTOSTableAdapter As Pharma360.DS_Segmentos_ADMINTableAdapters.T_SEGMENTOSTableAdapter
    Friend WithEvents DS_v_colaborador As Pharma360.DS_v_colaborador
    Friend WithEvents VCOLABORADORBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_COLABORADORTableAdapter As Pharma360.DS_v_colaboradorTableAdapters.V_COLABORADORTableAdapter
    Friend WithEvents DS_V_SEGMENTOSXLINEA As Pharma360.DS_V_SEGMENTOSXLINEA
    Friend WithEvents VSEGMENTOSXLINEABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_SEGMENTOSXLINEATableAdapter As Pharma360.DS_V_SEGMENTOSXLINEATableAdapters.V_SEGMENTOSXLINEATableAdapter
    Friend WithEvents lblAnioMesSeleccionados As System.Windows.Forms.Label
    Friend WithEvents CheckBoxSegmentoCompetitivoVigente As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCopiar As System.Windows.Forms.Button
    Friend WithEvents lblAnioMesVigente As System.Windows.Forms.Label
    Friend WithEvents btnActualizarParametro As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents btnImprimeInformacionSegmentosCompetitivos As DevExpress.XtraEditors.CheckButton
    Friend WithEvents prn_ImpresionInformes As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLinkGridControlSegmentosxColaborador As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents RepositoryItemSearchLookUpEditColaborador As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colempleado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditSegmentosCompetitivos As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDES_COMPLETA_SEGMENTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnEstadoColaborador As DevExpress.XtraGrid.Columns.GridColumn
End Class
