<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColaboradoresxPoblacion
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
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmColaboradoresxPoblacion))
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.GridColumn_EstadoColaborador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOD_COLAB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEdit_Colaboradores = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.ColaboradorBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_INTERFASE_COLABORADOR = New Pharma360.DS_V_INTERFASE_COLABORADOR()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNOMBRE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckedComboBoxEdit_Colaborador = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit_Poblacion = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.poblacionBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.PoblacionDataSet = New Pharma360.PoblacionDataSet()
        Me.RepositoryItemComboBox4 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.TableAdapterManager = New Pharma360.poblacionxRepresentantesDataSetTableAdapters.TableAdapterManager()
        Me.V_INTERFASE_COLABORADORTableAdapterColaborador = New Pharma360.DS_V_INTERFASE_COLABORADORTableAdapters.V_INTERFASE_COLABORADORTableAdapter()
        Me.V_INTERFASE_POBLACIONTableAdapter = New Pharma360.PoblacionDataSetTableAdapters.V_INTERFASE_POBLACIONTableAdapter()
        Me.btnAuditoriaCambios = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.paramProvincia = New System.Windows.Forms.ComboBox()
        Me.VINTERFASEPOBLACIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DistinctProvinciasDataSet = New Pharma360.DistinctProvinciasDataSet()
        Me.V_INTERFASE_POBLACIONTableAdapter1 = New Pharma360.DistinctProvinciasDataSetTableAdapters.V_INTERFASE_POBLACIONTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTipRep = New System.Windows.Forms.ToolTip(Me.components)
        Me.paramColaborador = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnActualizarParametro = New DevExpress.XtraEditors.SimpleButton()
        Me.lblAnioMesVigente = New System.Windows.Forms.Label()
        Me.lblAnioMesSeleccionados = New System.Windows.Forms.Label()
        Me.CheckBoxVigente = New System.Windows.Forms.CheckBox()
        Me.cmbVersionRegionesVisita = New System.Windows.Forms.ComboBox()
        Me.grpAsociacionesColaborador = New System.Windows.Forms.GroupBox()
        Me.lblSupervisor = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBoxDuplicacionRegionesVisita = New System.Windows.Forms.GroupBox()
        Me.btnCopiar = New System.Windows.Forms.Button()
        Me.cmbMesDes = New System.Windows.Forms.ComboBox()
        Me.cmbAnioDes = New System.Windows.Forms.ComboBox()
        Me.GridControlAsignacionPoblacionesFuerzaVentas = New DevExpress.XtraGrid.GridControl()
        Me.TPOBLACIONXREPRESXVISITABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_PoblacionxRepresentantes = New Pharma360.DS_PoblacionxRepresentantes()
        Me.GridViewAsignacionPoblacionesFuerzaVentas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCOD_SUP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEdit_Supervisores = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.VINTERFASECOLABORADORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_INTERFASE_COLABORADOR_SUPERVISOR = New Pharma360.DS_INTERFASE_COLABORADOR_SUPERVISOR()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNOMBRE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFUNCION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOD_POB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditPoblacion = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPOBLACION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTIPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUSUARIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colANIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMES = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BindingNavigato_lineas = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.bnGrabarPoblacionesxColaborador = New System.Windows.Forms.ToolStripButton()
        Me.SplitContainerControlPoblacionesxColaborador = New DevExpress.XtraEditors.SplitContainerControl()
        Me.btnImprimeInformacionZonasdeVisiva = New DevExpress.XtraEditors.CheckButton()
        Me.grpColaborador = New System.Windows.Forms.GroupBox()
        Me.V_INTERFASE_COLABORADORTableAdapterSupervisor = New Pharma360.DS_INTERFASE_COLABORADOR_SUPERVISORTableAdapters.V_INTERFASE_COLABORADORTableAdapter()
        Me.T_POBLACIONXREPRESXVISITATableAdapter = New Pharma360.DS_PoblacionxRepresentantesTableAdapters.T_POBLACIONXREPRESXVISITATableAdapter()
        Me.prn_ImpresionInformes = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.RepositoryItemSearchLookUpEdit_Colaboradores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColaboradorBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_INTERFASE_COLABORADOR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit_Colaborador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit_Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.poblacionBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PoblacionDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VINTERFASEPOBLACIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DistinctProvinciasDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grpAsociacionesColaborador.SuspendLayout()
        Me.GroupBoxDuplicacionRegionesVisita.SuspendLayout()
        CType(Me.GridControlAsignacionPoblacionesFuerzaVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPOBLACIONXREPRESXVISITABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_PoblacionxRepresentantes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAsignacionPoblacionesFuerzaVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit_Supervisores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VINTERFASECOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_INTERFASE_COLABORADOR_SUPERVISOR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditPoblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigato_lineas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigato_lineas.SuspendLayout()
        CType(Me.SplitContainerControlPoblacionesxColaborador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPoblacionesxColaborador.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPoblacionesxColaborador.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlPoblacionesxColaborador.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPoblacionesxColaborador.Panel2.SuspendLayout()
        Me.SplitContainerControlPoblacionesxColaborador.SuspendLayout()
        Me.grpColaborador.SuspendLayout()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumn_EstadoColaborador
        '
        Me.GridColumn_EstadoColaborador.Caption = "Estado"
        Me.GridColumn_EstadoColaborador.FieldName = "ESTADO_COLABORADOR"
        Me.GridColumn_EstadoColaborador.Name = "GridColumn_EstadoColaborador"
        Me.GridColumn_EstadoColaborador.Visible = True
        Me.GridColumn_EstadoColaborador.VisibleIndex = 1
        Me.GridColumn_EstadoColaborador.Width = 451
        '
        'colCOD_COLAB
        '
        Me.colCOD_COLAB.Caption = "Colaborador"
        Me.colCOD_COLAB.ColumnEdit = Me.RepositoryItemSearchLookUpEdit_Colaboradores
        Me.colCOD_COLAB.FieldName = "COD_COLAB"
        Me.colCOD_COLAB.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCOD_COLAB.Name = "colCOD_COLAB"
        Me.colCOD_COLAB.OptionsEditForm.ColumnSpan = 2
        Me.colCOD_COLAB.OptionsEditForm.VisibleIndex = 2
        Me.colCOD_COLAB.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCOD_COLAB.Visible = True
        Me.colCOD_COLAB.VisibleIndex = 0
        Me.colCOD_COLAB.Width = 243
        '
        'RepositoryItemSearchLookUpEdit_Colaboradores
        '
        Me.RepositoryItemSearchLookUpEdit_Colaboradores.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_Colaboradores.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_Colaboradores.DataSource = Me.ColaboradorBinding
        Me.RepositoryItemSearchLookUpEdit_Colaboradores.DisplayMember = "NOMBRE"
        Me.RepositoryItemSearchLookUpEdit_Colaboradores.Name = "RepositoryItemSearchLookUpEdit_Colaboradores"
        Me.RepositoryItemSearchLookUpEdit_Colaboradores.PopupView = Me.GridView2
        Me.RepositoryItemSearchLookUpEdit_Colaboradores.ValueMember = "CODIGO"
        '
        'ColaboradorBinding
        '
        Me.ColaboradorBinding.DataMember = "V_INTERFASE_COLABORADOR"
        Me.ColaboradorBinding.DataSource = Me.DS_V_INTERFASE_COLABORADOR
        '
        'DS_V_INTERFASE_COLABORADOR
        '
        Me.DS_V_INTERFASE_COLABORADOR.DataSetName = "DS_V_INTERFASE_COLABORADOR"
        Me.DS_V_INTERFASE_COLABORADOR.EnforceConstraints = False
        Me.DS_V_INTERFASE_COLABORADOR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNOMBRE1, Me.GridColumn_EstadoColaborador})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.GridColumn_EstadoColaborador
        GridFormatRule1.ColumnApplyTo = Me.GridColumn_EstadoColaborador
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleExpression2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression2.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression2.Expression = "Contains([ESTADO_COLABORADOR], 'Inactivo')"
        GridFormatRule1.Rule = FormatConditionRuleExpression2
        Me.GridView2.FormatRules.Add(GridFormatRule1)
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colNOMBRE1
        '
        Me.colNOMBRE1.Caption = "Colaborador Fuerza de Ventas"
        Me.colNOMBRE1.FieldName = "NOMBRE"
        Me.colNOMBRE1.Name = "colNOMBRE1"
        Me.colNOMBRE1.Visible = True
        Me.colNOMBRE1.VisibleIndex = 0
        Me.colNOMBRE1.Width = 1110
        '
        'RepositoryItemCheckedComboBoxEdit_Colaborador
        '
        Me.RepositoryItemCheckedComboBoxEdit_Colaborador.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_Colaborador.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_Colaborador.DataSource = Me.ColaboradorBinding
        Me.RepositoryItemCheckedComboBoxEdit_Colaborador.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit_Colaborador.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit_Colaborador.Name = "RepositoryItemCheckedComboBoxEdit_Colaborador"
        Me.RepositoryItemCheckedComboBoxEdit_Colaborador.ValueMember = "CODIGO"
        '
        'RepositoryItemCheckedComboBoxEdit_Poblacion
        '
        Me.RepositoryItemCheckedComboBoxEdit_Poblacion.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_Poblacion.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_Poblacion.DataSource = Me.poblacionBinding
        Me.RepositoryItemCheckedComboBoxEdit_Poblacion.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit_Poblacion.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit_Poblacion.Name = "RepositoryItemCheckedComboBoxEdit_Poblacion"
        Me.RepositoryItemCheckedComboBoxEdit_Poblacion.ValueMember = "POBL_COD"
        '
        'poblacionBinding
        '
        Me.poblacionBinding.DataMember = "V_INTERFASE_POBLACION"
        Me.poblacionBinding.DataSource = Me.PoblacionDataSet
        '
        'PoblacionDataSet
        '
        Me.PoblacionDataSet.DataSetName = "PoblacionDataSet"
        Me.PoblacionDataSet.EnforceConstraints = False
        Me.PoblacionDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemComboBox4
        '
        Me.RepositoryItemComboBox4.AutoHeight = False
        Me.RepositoryItemComboBox4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox4.Items.AddRange(New Object() {"SEDE", "GIRA"})
        Me.RepositoryItemComboBox4.Name = "RepositoryItemComboBox4"
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = Pharma360.poblacionxRepresentantesDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'V_INTERFASE_COLABORADORTableAdapterColaborador
        '
        Me.V_INTERFASE_COLABORADORTableAdapterColaborador.ClearBeforeFill = True
        '
        'V_INTERFASE_POBLACIONTableAdapter
        '
        Me.V_INTERFASE_POBLACIONTableAdapter.ClearBeforeFill = True
        '
        'btnAuditoriaCambios
        '
        Me.btnAuditoriaCambios.Image = CType(resources.GetObject("btnAuditoriaCambios.Image"), System.Drawing.Image)
        Me.btnAuditoriaCambios.Location = New System.Drawing.Point(17, 14)
        Me.btnAuditoriaCambios.Name = "btnAuditoriaCambios"
        Me.btnAuditoriaCambios.Size = New System.Drawing.Size(82, 73)
        Me.btnAuditoriaCambios.TabIndex = 10
        Me.btnAuditoriaCambios.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.LightBlue
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(384, 9)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(174, 53)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "Ver Poblaciones " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "'Asociadas y No asociadas'" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " x Provincia"
        Me.ToolTipRep.SetToolTip(Me.Button4, "Una vez seleccionada la 'Provincia', puede mediante este Botón" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listar todas aquellas poblac" & _
        "iones que no estan vinculadas al Representante " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "seleccionado en el campo 'Representante' ." & _
        "")
        Me.Button4.UseVisualStyleBackColor = False
        '
        'paramProvincia
        '
        Me.paramProvincia.DataSource = Me.VINTERFASEPOBLACIONBindingSource
        Me.paramProvincia.DisplayMember = "PROVINCIA"
        Me.paramProvincia.FormattingEnabled = True
        Me.paramProvincia.Location = New System.Drawing.Point(83, 26)
        Me.paramProvincia.Name = "paramProvincia"
        Me.paramProvincia.Size = New System.Drawing.Size(272, 21)
        Me.paramProvincia.TabIndex = 12
        Me.ToolTipRep.SetToolTip(Me.paramProvincia, "Seleccione la Provincia de la cual requiera ver las " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poblaciones no  asignadas al Representant" & _
        "e escogido.")
        Me.paramProvincia.ValueMember = "PROVINCIA"
        '
        'VINTERFASEPOBLACIONBindingSource
        '
        Me.VINTERFASEPOBLACIONBindingSource.DataMember = "V_INTERFASE_POBLACION"
        Me.VINTERFASEPOBLACIONBindingSource.DataSource = Me.DistinctProvinciasDataSet
        '
        'DistinctProvinciasDataSet
        '
        Me.DistinctProvinciasDataSet.DataSetName = "DistinctProvinciasDataSet"
        Me.DistinctProvinciasDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'V_INTERFASE_POBLACIONTableAdapter1
        '
        Me.V_INTERFASE_POBLACIONTableAdapter1.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Location = New System.Drawing.Point(20, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 15)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Provincia"
        '
        'ToolTipRep
        '
        Me.ToolTipRep.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ToolTipRep.Tag = "tag externo"
        Me.ToolTipRep.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTipRep.ToolTipTitle = "Ayuda Informativa Campo"
        '
        'paramColaborador
        '
        Me.paramColaborador.DataSource = Me.ColaboradorBinding
        Me.paramColaborador.DisplayMember = "NOMBRE"
        Me.paramColaborador.FormattingEnabled = True
        Me.paramColaborador.Location = New System.Drawing.Point(94, 22)
        Me.paramColaborador.Name = "paramColaborador"
        Me.paramColaborador.Size = New System.Drawing.Size(294, 21)
        Me.paramColaborador.TabIndex = 14
        Me.ToolTipRep.SetToolTip(Me.paramColaborador, resources.GetString("paramColaborador.ToolTip"))
        Me.paramColaborador.ValueMember = "CODIGO"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnAuditoriaCambios)
        Me.GroupBox1.Location = New System.Drawing.Point(987, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(111, 94)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sección Auditoria"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnActualizarParametro)
        Me.GroupBox3.Controls.Add(Me.lblAnioMesVigente)
        Me.GroupBox3.Controls.Add(Me.lblAnioMesSeleccionados)
        Me.GroupBox3.Controls.Add(Me.CheckBoxVigente)
        Me.GroupBox3.Controls.Add(Me.cmbVersionRegionesVisita)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(518, 94)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Versión"
        '
        'btnActualizarParametro
        '
        Me.btnActualizarParametro.ImageOptions.Image = CType(resources.GetObject("btnActualizarParametro.ImageOptions.Image"), System.Drawing.Image)
        Me.btnActualizarParametro.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnActualizarParametro.Location = New System.Drawing.Point(3, 34)
        Me.btnActualizarParametro.Name = "btnActualizarParametro"
        Me.btnActualizarParametro.Size = New System.Drawing.Size(32, 32)
        Me.btnActualizarParametro.TabIndex = 78
        '
        'lblAnioMesVigente
        '
        Me.lblAnioMesVigente.AutoSize = True
        Me.lblAnioMesVigente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnioMesVigente.ForeColor = System.Drawing.Color.Navy
        Me.lblAnioMesVigente.Location = New System.Drawing.Point(298, 44)
        Me.lblAnioMesVigente.Name = "lblAnioMesVigente"
        Me.lblAnioMesVigente.Size = New System.Drawing.Size(19, 13)
        Me.lblAnioMesVigente.TabIndex = 77
        Me.lblAnioMesVigente.Text = "<>"
        '
        'lblAnioMesSeleccionados
        '
        Me.lblAnioMesSeleccionados.AutoSize = True
        Me.lblAnioMesSeleccionados.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnioMesSeleccionados.ForeColor = System.Drawing.Color.Black
        Me.lblAnioMesSeleccionados.Location = New System.Drawing.Point(6, 73)
        Me.lblAnioMesSeleccionados.Name = "lblAnioMesSeleccionados"
        Me.lblAnioMesSeleccionados.Size = New System.Drawing.Size(19, 13)
        Me.lblAnioMesSeleccionados.TabIndex = 76
        Me.lblAnioMesSeleccionados.Text = "<>"
        '
        'CheckBoxVigente
        '
        Me.CheckBoxVigente.AutoSize = True
        Me.CheckBoxVigente.Enabled = False
        Me.CheckBoxVigente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxVigente.Location = New System.Drawing.Point(178, 42)
        Me.CheckBoxVigente.Name = "CheckBoxVigente"
        Me.CheckBoxVigente.Size = New System.Drawing.Size(121, 17)
        Me.CheckBoxVigente.TabIndex = 11
        Me.CheckBoxVigente.Text = "Versión vigente?"
        Me.CheckBoxVigente.UseVisualStyleBackColor = True
        '
        'cmbVersionRegionesVisita
        '
        Me.cmbVersionRegionesVisita.FormattingEnabled = True
        Me.cmbVersionRegionesVisita.Items.AddRange(New Object() {"2010", "2011", "2012", "2013", "2014"})
        Me.cmbVersionRegionesVisita.Location = New System.Drawing.Point(41, 40)
        Me.cmbVersionRegionesVisita.Name = "cmbVersionRegionesVisita"
        Me.cmbVersionRegionesVisita.Size = New System.Drawing.Size(131, 21)
        Me.cmbVersionRegionesVisita.TabIndex = 6
        '
        'grpAsociacionesColaborador
        '
        Me.grpAsociacionesColaborador.Controls.Add(Me.Button4)
        Me.grpAsociacionesColaborador.Controls.Add(Me.Label1)
        Me.grpAsociacionesColaborador.Controls.Add(Me.paramProvincia)
        Me.grpAsociacionesColaborador.Location = New System.Drawing.Point(537, 106)
        Me.grpAsociacionesColaborador.Name = "grpAsociacionesColaborador"
        Me.grpAsociacionesColaborador.Size = New System.Drawing.Size(561, 67)
        Me.grpAsociacionesColaborador.TabIndex = 16
        Me.grpAsociacionesColaborador.TabStop = False
        Me.grpAsociacionesColaborador.Text = "Asociaciones del poblaciones de Colaborador"
        Me.grpAsociacionesColaborador.Visible = False
        '
        'lblSupervisor
        '
        Me.lblSupervisor.AutoSize = True
        Me.lblSupervisor.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.lblSupervisor.ForeColor = System.Drawing.Color.Black
        Me.lblSupervisor.Location = New System.Drawing.Point(93, 43)
        Me.lblSupervisor.Name = "lblSupervisor"
        Me.lblSupervisor.Size = New System.Drawing.Size(19, 13)
        Me.lblSupervisor.TabIndex = 77
        Me.lblSupervisor.Text = "<>"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(14, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 15)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Colaborador"
        '
        'GroupBoxDuplicacionRegionesVisita
        '
        Me.GroupBoxDuplicacionRegionesVisita.Controls.Add(Me.btnCopiar)
        Me.GroupBoxDuplicacionRegionesVisita.Controls.Add(Me.cmbMesDes)
        Me.GroupBoxDuplicacionRegionesVisita.Controls.Add(Me.cmbAnioDes)
        Me.GroupBoxDuplicacionRegionesVisita.Location = New System.Drawing.Point(537, 10)
        Me.GroupBoxDuplicacionRegionesVisita.Name = "GroupBoxDuplicacionRegionesVisita"
        Me.GroupBoxDuplicacionRegionesVisita.Size = New System.Drawing.Size(336, 94)
        Me.GroupBoxDuplicacionRegionesVisita.TabIndex = 11
        Me.GroupBoxDuplicacionRegionesVisita.TabStop = False
        Me.GroupBoxDuplicacionRegionesVisita.Text = "Duplicar estructura 'Zonas de Visita', para:"
        Me.GroupBoxDuplicacionRegionesVisita.Visible = False
        '
        'btnCopiar
        '
        Me.btnCopiar.Image = My.Resources.Resources.duplicarplan
        Me.btnCopiar.Location = New System.Drawing.Point(266, 23)
        Me.btnCopiar.Name = "btnCopiar"
        Me.btnCopiar.Size = New System.Drawing.Size(55, 54)
        Me.btnCopiar.TabIndex = 11
        Me.btnCopiar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCopiar.UseVisualStyleBackColor = True
        '
        'cmbMesDes
        '
        Me.cmbMesDes.FormattingEnabled = True
        Me.cmbMesDes.Items.AddRange(New Object() {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"})
        Me.cmbMesDes.Location = New System.Drawing.Point(20, 40)
        Me.cmbMesDes.Name = "cmbMesDes"
        Me.cmbMesDes.Size = New System.Drawing.Size(140, 21)
        Me.cmbMesDes.TabIndex = 9
        '
        'cmbAnioDes
        '
        Me.cmbAnioDes.FormattingEnabled = True
        Me.cmbAnioDes.Items.AddRange(New Object() {"2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
        Me.cmbAnioDes.Location = New System.Drawing.Point(165, 40)
        Me.cmbAnioDes.Name = "cmbAnioDes"
        Me.cmbAnioDes.Size = New System.Drawing.Size(79, 21)
        Me.cmbAnioDes.TabIndex = 8
        '
        'GridControlAsignacionPoblacionesFuerzaVentas
        '
        Me.GridControlAsignacionPoblacionesFuerzaVentas.DataSource = Me.TPOBLACIONXREPRESXVISITABindingSource
        Me.GridControlAsignacionPoblacionesFuerzaVentas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlAsignacionPoblacionesFuerzaVentas.Location = New System.Drawing.Point(0, 0)
        Me.GridControlAsignacionPoblacionesFuerzaVentas.MainView = Me.GridViewAsignacionPoblacionesFuerzaVentas
        Me.GridControlAsignacionPoblacionesFuerzaVentas.Name = "GridControlAsignacionPoblacionesFuerzaVentas"
        Me.GridControlAsignacionPoblacionesFuerzaVentas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSearchLookUpEdit_Supervisores, Me.RepositoryItemSearchLookUpEditPoblacion, Me.RepositoryItemSearchLookUpEdit_Colaboradores})
        Me.GridControlAsignacionPoblacionesFuerzaVentas.Size = New System.Drawing.Size(1111, 554)
        Me.GridControlAsignacionPoblacionesFuerzaVentas.TabIndex = 74
        Me.GridControlAsignacionPoblacionesFuerzaVentas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAsignacionPoblacionesFuerzaVentas})
        '
        'TPOBLACIONXREPRESXVISITABindingSource
        '
        Me.TPOBLACIONXREPRESXVISITABindingSource.DataMember = "T_POBLACIONXREPRESXVISITA"
        Me.TPOBLACIONXREPRESXVISITABindingSource.DataSource = Me.DS_PoblacionxRepresentantes
        '
        'DS_PoblacionxRepresentantes
        '
        Me.DS_PoblacionxRepresentantes.DataSetName = "DS_PoblacionxRepresentantes"
        Me.DS_PoblacionxRepresentantes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewAsignacionPoblacionesFuerzaVentas
        '
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.Row.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.Row.Options.UseForeColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCOD_COLAB, Me.colCOD_SUP, Me.colCOD_POB, Me.colTIPO, Me.colANIO, Me.colMES, Me.colUSUARIO})
        GridFormatRule2.Column = Me.colCOD_COLAB
        GridFormatRule2.ColumnApplyTo = Me.colCOD_COLAB
        GridFormatRule2.Name = "Format0"
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Expression = "Contains([COD_COLAB], 'Inactivo')"
        GridFormatRule2.Rule = FormatConditionRuleExpression1
        Me.GridViewAsignacionPoblacionesFuerzaVentas.FormatRules.Add(GridFormatRule2)
        Me.GridViewAsignacionPoblacionesFuerzaVentas.GridControl = Me.GridControlAsignacionPoblacionesFuerzaVentas
        Me.GridViewAsignacionPoblacionesFuerzaVentas.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PORCENTAJE_ORIGINAL", Nothing, "Suma={0:p}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Average, "PORCENTAJE_ORIGINAL", Nothing, "Promedio={0:p}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PORCENTAJE_AJUSTADO", Nothing, "Suma={0:p}")})
        Me.GridViewAsignacionPoblacionesFuerzaVentas.Name = "GridViewAsignacionPoblacionesFuerzaVentas"
        Me.GridViewAsignacionPoblacionesFuerzaVentas.NewItemRowText = "prueba nuevo texto"
        Me.GridViewAsignacionPoblacionesFuerzaVentas.OptionsEditForm.EditFormColumnCount = 2
        Me.GridViewAsignacionPoblacionesFuerzaVentas.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewAsignacionPoblacionesFuerzaVentas.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCOD_COLAB, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCOD_POB, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCOD_SUP, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCOD_SUP
        '
        Me.colCOD_SUP.Caption = "Supervisor"
        Me.colCOD_SUP.ColumnEdit = Me.RepositoryItemSearchLookUpEdit_Supervisores
        Me.colCOD_SUP.FieldName = "COD_SUP"
        Me.colCOD_SUP.Name = "colCOD_SUP"
        Me.colCOD_SUP.OptionsEditForm.ColumnSpan = 2
        Me.colCOD_SUP.OptionsEditForm.UseEditorColRowSpan = False
        Me.colCOD_SUP.OptionsEditForm.VisibleIndex = 3
        Me.colCOD_SUP.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colCOD_SUP.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCOD_SUP.Visible = True
        Me.colCOD_SUP.VisibleIndex = 1
        Me.colCOD_SUP.Width = 249
        '
        'RepositoryItemSearchLookUpEdit_Supervisores
        '
        Me.RepositoryItemSearchLookUpEdit_Supervisores.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_Supervisores.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_Supervisores.DataSource = Me.VINTERFASECOLABORADORBindingSource
        Me.RepositoryItemSearchLookUpEdit_Supervisores.DisplayMember = "NOMBRE"
        Me.RepositoryItemSearchLookUpEdit_Supervisores.Name = "RepositoryItemSearchLookUpEdit_Supervisores"
        Me.RepositoryItemSearchLookUpEdit_Supervisores.PopupView = Me.RepositoryItemSearchLookUpEdit1View
        Me.RepositoryItemSearchLookUpEdit_Supervisores.ValueMember = "CODIGO"
        '
        'VINTERFASECOLABORADORBindingSource
        '
        Me.VINTERFASECOLABORADORBindingSource.DataMember = "V_INTERFASE_COLABORADOR"
        Me.VINTERFASECOLABORADORBindingSource.DataSource = Me.DS_INTERFASE_COLABORADOR_SUPERVISOR
        '
        'DS_INTERFASE_COLABORADOR_SUPERVISOR
        '
        Me.DS_INTERFASE_COLABORADOR_SUPERVISOR.DataSetName = "DS_INTERFASE_COLABORADOR_SUPERVISOR"
        Me.DS_INTERFASE_COLABORADOR_SUPERVISOR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNOMBRE, Me.colFUNCION})
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colNOMBRE
        '
        Me.colNOMBRE.FieldName = "NOMBRE"
        Me.colNOMBRE.Name = "colNOMBRE"
        Me.colNOMBRE.Visible = True
        Me.colNOMBRE.VisibleIndex = 0
        '
        'colFUNCION
        '
        Me.colFUNCION.FieldName = "FUNCION"
        Me.colFUNCION.Name = "colFUNCION"
        Me.colFUNCION.Visible = True
        Me.colFUNCION.VisibleIndex = 1
        '
        'colCOD_POB
        '
        Me.colCOD_POB.Caption = "Población"
        Me.colCOD_POB.ColumnEdit = Me.RepositoryItemSearchLookUpEditPoblacion
        Me.colCOD_POB.FieldName = "COD_POB"
        Me.colCOD_POB.Name = "colCOD_POB"
        Me.colCOD_POB.OptionsEditForm.ColumnSpan = 2
        Me.colCOD_POB.OptionsEditForm.VisibleIndex = 4
        Me.colCOD_POB.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colCOD_POB.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCOD_POB.Visible = True
        Me.colCOD_POB.VisibleIndex = 2
        Me.colCOD_POB.Width = 217
        '
        'RepositoryItemSearchLookUpEditPoblacion
        '
        Me.RepositoryItemSearchLookUpEditPoblacion.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditPoblacion.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditPoblacion.DataSource = Me.poblacionBinding
        Me.RepositoryItemSearchLookUpEditPoblacion.DisplayMember = "POBLACION"
        Me.RepositoryItemSearchLookUpEditPoblacion.Name = "RepositoryItemSearchLookUpEditPoblacion"
        Me.RepositoryItemSearchLookUpEditPoblacion.PopupView = Me.GridView1
        Me.RepositoryItemSearchLookUpEditPoblacion.ValueMember = "POBL_COD"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPOBLACION})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colPOBLACION
        '
        Me.colPOBLACION.Caption = "Zona de visita"
        Me.colPOBLACION.FieldName = "POBLACION"
        Me.colPOBLACION.Name = "colPOBLACION"
        Me.colPOBLACION.Visible = True
        Me.colPOBLACION.VisibleIndex = 0
        '
        'colTIPO
        '
        Me.colTIPO.Caption = "Tipo visita"
        Me.colTIPO.ColumnEdit = Me.RepositoryItemComboBox4
        Me.colTIPO.FieldName = "TIPO"
        Me.colTIPO.Name = "colTIPO"
        Me.colTIPO.OptionsEditForm.StartNewRow = True
        Me.colTIPO.OptionsEditForm.VisibleIndex = 5
        Me.colTIPO.Visible = True
        Me.colTIPO.VisibleIndex = 3
        Me.colTIPO.Width = 82
        '
        'colUSUARIO
        '
        Me.colUSUARIO.Caption = "Usuario"
        Me.colUSUARIO.FieldName = "USUARIO"
        Me.colUSUARIO.Name = "colUSUARIO"
        Me.colUSUARIO.OptionsColumn.AllowEdit = False
        Me.colUSUARIO.OptionsEditForm.VisibleIndex = 6
        Me.colUSUARIO.Visible = True
        Me.colUSUARIO.VisibleIndex = 6
        Me.colUSUARIO.Width = 64
        '
        'colANIO
        '
        Me.colANIO.Caption = "Año"
        Me.colANIO.FieldName = "ANIO"
        Me.colANIO.Name = "colANIO"
        Me.colANIO.OptionsColumn.AllowEdit = False
        Me.colANIO.Visible = True
        Me.colANIO.VisibleIndex = 4
        Me.colANIO.Width = 38
        '
        'colMES
        '
        Me.colMES.Caption = "Mes"
        Me.colMES.FieldName = "MES"
        Me.colMES.Name = "colMES"
        Me.colMES.OptionsColumn.AllowEdit = False
        Me.colMES.OptionsEditForm.VisibleIndex = 1
        Me.colMES.Visible = True
        Me.colMES.VisibleIndex = 5
        '
        'BindingNavigato_lineas
        '
        Me.BindingNavigato_lineas.AddNewItem = Me.ToolStripButton29
        Me.BindingNavigato_lineas.BindingSource = Me.TPOBLACIONXREPRESXVISITABindingSource
        Me.BindingNavigato_lineas.CountItem = Me.ToolStripLabel5
        Me.BindingNavigato_lineas.DeleteItem = Me.ToolStripButton30
        Me.BindingNavigato_lineas.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigato_lineas.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigato_lineas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton31, Me.ToolStripButton32, Me.ToolStripSeparator13, Me.ToolStripTextBox5, Me.ToolStripLabel5, Me.ToolStripSeparator14, Me.ToolStripButton33, Me.ToolStripButton34, Me.ToolStripSeparator15, Me.ToolStripButton29, Me.ToolStripButton30, Me.ToolStripButton35, Me.bnGrabarPoblacionesxColaborador})
        Me.BindingNavigato_lineas.Location = New System.Drawing.Point(13, 175)
        Me.BindingNavigato_lineas.MoveFirstItem = Me.ToolStripButton31
        Me.BindingNavigato_lineas.MoveLastItem = Me.ToolStripButton34
        Me.BindingNavigato_lineas.MoveNextItem = Me.ToolStripButton33
        Me.BindingNavigato_lineas.MovePreviousItem = Me.ToolStripButton32
        Me.BindingNavigato_lineas.Name = "BindingNavigato_lineas"
        Me.BindingNavigato_lineas.PositionItem = Me.ToolStripTextBox5
        Me.BindingNavigato_lineas.Size = New System.Drawing.Size(310, 27)
        Me.BindingNavigato_lineas.TabIndex = 75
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
        'bnGrabarPoblacionesxColaborador
        '
        Me.bnGrabarPoblacionesxColaborador.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnGrabarPoblacionesxColaborador.Image = My.Resources.Resources._4848_save
        Me.bnGrabarPoblacionesxColaborador.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnGrabarPoblacionesxColaborador.Name = "bnGrabarPoblacionesxColaborador"
        Me.bnGrabarPoblacionesxColaborador.Size = New System.Drawing.Size(24, 24)
        Me.bnGrabarPoblacionesxColaborador.Text = "Grabar Información"
        '
        'SplitContainerControlPoblacionesxColaborador
        '
        Me.SplitContainerControlPoblacionesxColaborador.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlPoblacionesxColaborador.Horizontal = False
        Me.SplitContainerControlPoblacionesxColaborador.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlPoblacionesxColaborador.Name = "SplitContainerControlPoblacionesxColaborador"
        '
        'SplitContainerControlPoblacionesxColaborador.Panel1
        '
        Me.SplitContainerControlPoblacionesxColaborador.Panel1.Controls.Add(Me.btnImprimeInformacionZonasdeVisiva)
        Me.SplitContainerControlPoblacionesxColaborador.Panel1.Controls.Add(Me.grpColaborador)
        Me.SplitContainerControlPoblacionesxColaborador.Panel1.Controls.Add(Me.GroupBox3)
        Me.SplitContainerControlPoblacionesxColaborador.Panel1.Controls.Add(Me.BindingNavigato_lineas)
        Me.SplitContainerControlPoblacionesxColaborador.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainerControlPoblacionesxColaborador.Panel1.Controls.Add(Me.GroupBoxDuplicacionRegionesVisita)
        Me.SplitContainerControlPoblacionesxColaborador.Panel1.Controls.Add(Me.grpAsociacionesColaborador)
        Me.SplitContainerControlPoblacionesxColaborador.Panel1.MinSize = 180
        Me.SplitContainerControlPoblacionesxColaborador.Panel1.Text = "Panel1"
        '
        'SplitContainerControlPoblacionesxColaborador.Panel2
        '
        Me.SplitContainerControlPoblacionesxColaborador.Panel2.Controls.Add(Me.GridControlAsignacionPoblacionesFuerzaVentas)
        Me.SplitContainerControlPoblacionesxColaborador.Panel2.Text = "Panel2"
        Me.SplitContainerControlPoblacionesxColaborador.Size = New System.Drawing.Size(1111, 766)
        Me.SplitContainerControlPoblacionesxColaborador.SplitterPosition = 204
        Me.SplitContainerControlPoblacionesxColaborador.TabIndex = 76
        Me.SplitContainerControlPoblacionesxColaborador.Text = "SplitContainerControl1"
        '
        'btnImprimeInformacionZonasdeVisiva
        '
        Me.btnImprimeInformacionZonasdeVisiva.AllowDrop = True
        Me.btnImprimeInformacionZonasdeVisiva.Appearance.Options.UseTextOptions = True
        Me.btnImprimeInformacionZonasdeVisiva.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnImprimeInformacionZonasdeVisiva.ImageOptions.Image = CType(resources.GetObject("btnImprimeInformacionZonasdeVisiva.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImprimeInformacionZonasdeVisiva.Location = New System.Drawing.Point(889, 21)
        Me.btnImprimeInformacionZonasdeVisiva.Name = "btnImprimeInformacionZonasdeVisiva"
        Me.btnImprimeInformacionZonasdeVisiva.Size = New System.Drawing.Size(82, 73)
        Me.btnImprimeInformacionZonasdeVisiva.TabIndex = 97
        '
        'grpColaborador
        '
        Me.grpColaborador.Controls.Add(Me.paramColaborador)
        Me.grpColaborador.Controls.Add(Me.Label2)
        Me.grpColaborador.Controls.Add(Me.lblSupervisor)
        Me.grpColaborador.Location = New System.Drawing.Point(3, 106)
        Me.grpColaborador.Name = "grpColaborador"
        Me.grpColaborador.Size = New System.Drawing.Size(518, 67)
        Me.grpColaborador.TabIndex = 78
        Me.grpColaborador.TabStop = False
        Me.grpColaborador.Text = "Colaborador"
        Me.grpColaborador.Visible = False
        '
        'V_INTERFASE_COLABORADORTableAdapterSupervisor
        '
        Me.V_INTERFASE_COLABORADORTableAdapterSupervisor.ClearBeforeFill = True
        '
        'T_POBLACIONXREPRESXVISITATableAdapter
        '
        Me.T_POBLACIONXREPRESXVISITATableAdapter.ClearBeforeFill = True
        '
        'prn_ImpresionInformes
        '
        Me.prn_ImpresionInformes.Links.AddRange(New Object() {Me.PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl})
        '
        'PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl
        '
        Me.PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.Component = Me.GridControlAsignacionPoblacionesFuerzaVentas
        Me.PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.ImageCollection.Images.SetKeyName(0, "P360Desktop_105x60_Reportes.png")
        Me.PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.Landscape = True
        Me.PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.PageHeaderFooter = New DevExpress.XtraPrinting.PageHeaderFooter(New DevExpress.XtraPrinting.PageHeaderArea(New String() {"", "", "[Image 0]"}, New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.XtraPrinting.BrickAlignment.Center), New DevExpress.XtraPrinting.PageFooterArea(New String() {"", "", "Información confidencial amparada por el secreto profesional, mantener reserva."}, New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.XtraPrinting.BrickAlignment.Near))
        Me.PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'frmColaboradoresxPoblacion
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseImage = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1111, 766)
        Me.Controls.Add(Me.SplitContainerControlPoblacionesxColaborador)
        Me.IconOptions.Icon = CType(resources.GetObject("frmColaboradoresxPoblacion.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmColaboradoresxPoblacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fuerza de Ventas - Determinación Zona de Visitas"
        CType(Me.RepositoryItemSearchLookUpEdit_Colaboradores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColaboradorBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_INTERFASE_COLABORADOR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit_Colaborador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit_Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.poblacionBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PoblacionDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VINTERFASEPOBLACIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DistinctProvinciasDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.grpAsociacionesColaborador.ResumeLayout(False)
        Me.grpAsociacionesColaborador.PerformLayout()
        Me.GroupBoxDuplicacionRegionesVisita.ResumeLayout(False)
        CType(Me.GridControlAsignacionPoblacionesFuerzaVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPOBLACIONXREPRESXVISITABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_PoblacionxRepresentantes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAsignacionPoblacionesFuerzaVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit_Supervisores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VINTERFASECOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_INTERFASE_COLABORADOR_SUPERVISOR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditPoblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigato_lineas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigato_lineas.ResumeLayout(False)
        Me.BindingNavigato_lineas.PerformLayout()
        CType(Me.SplitContainerControlPoblacionesxColaborador.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPoblacionesxColaborador.Panel1.ResumeLayout(False)
        Me.SplitContainerControlPoblacionesxColaborador.Panel1.PerformLayout()
        CType(Me.SplitContainerControlPoblacionesxColaborador.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPoblacionesxColaborador.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlPoblacionesxColaborador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPoblacionesxColaborador.ResumeLayout(False)
        Me.grpColaborador.ResumeLayout(False)
        Me.grpColaborador.PerformLayout()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableAdapterManager As Pharma360.poblacionxRepresentantesDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DS_V_INTERFASE_COLABORADOR As Pharma360.DS_V_INTERFASE_COLABORADOR
    Friend WithEvents PoblacionDataSet As Pharma360.PoblacionDataSet
    Friend WithEvents V_INTERFASE_COLABORADORTableAdapterColaborador As Pharma360.DS_V_INTERFASE_COLABORADORTableAdapters.V_INTERFASE_COLABORADORTableAdapter
    Friend WithEvents V_INTERFASE_POBLACIONTableAdapter As Pharma360.PoblacionDataSetTableAdapters.V_INTERFASE_POBLACIONTableAdapter
    Friend WithEvents ColaboradorBinding As System.Windows.Forms.BindingSource
    Friend WithEvents poblacionBinding As System.Windows.Forms.BindingSource
    Friend WithEvents btnAuditoriaCambios As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents paramProvincia As System.Windows.Forms.ComboBox
    Friend WithEvents DistinctProvinciasDataSet As Pharma360.DistinctProvinciasDataSet
    Friend WithEvents VINTERFASEPOBLACIONBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_INTERFASE_POBLACIONTableAdapter1 As Pharma360.DistinctProvinciasDataSetTableAdapters.V_INTERFASE_POBLACIONTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTipRep As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbVersionRegionesVisita As System.Windows.Forms.ComboBox
    Friend WithEvents grpAsociacionesColaborador As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxDuplicacionRegionesVisita As System.Windows.Forms.GroupBox
    Friend WithEvents btnCopiar As System.Windows.Forms.Button
    Friend WithEvents cmbMesDes As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAnioDes As System.Windows.Forms.ComboBox
    Friend WithEvents GridControlAsignacionPoblacionesFuerzaVentas As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAsignacionPoblacionesFuerzaVentas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCOD_COLAB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOD_POB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTIPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUSUARIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colANIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMES As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckedComboBoxEdit_Colaborador As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit_Poblacion As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemComboBox4 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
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
    Friend WithEvents bnGrabarPoblacionesxColaborador As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblAnioMesSeleccionados As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents paramColaborador As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxVigente As System.Windows.Forms.CheckBox
    Friend WithEvents lblAnioMesVigente As System.Windows.Forms.Label
    Friend WithEvents btnActualizarParametro As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControlPoblacionesxColaborador As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents colCOD_SUP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEdit_Supervisores As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DS_INTERFASE_COLABORADOR_SUPERVISOR As Pharma360.DS_INTERFASE_COLABORADOR_SUPERVISOR
    Friend WithEvents VINTERFASECOLABORADORBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_INTERFASE_COLABORADORTableAdapterSupervisor As Pharma360.DS_INTERFASE_COLABORADOR_SUPERVISORTableAdapters.V_INTERFASE_COLABORADORTableAdapter
    Friend WithEvents lblSupervisor As System.Windows.Forms.Label
    Friend WithEvents colNOMBRE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFUNCION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grpColaborador As System.Windows.Forms.GroupBox
    Friend WithEvents DS_PoblacionxRepresentantes As Pharma360.DS_PoblacionxRepresentantes
    Friend WithEvents TPOBLACIONXREPRESXVISITABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_POBLACIONXREPRESXVISITATableAdapter As Pharma360.DS_PoblacionxRepresentantesTableAdapters.T_POBLACIONXREPRESXVISITATableAdapter
    Friend WithEvents RepositoryItemSearchLookUpEditPoblacion As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPOBLACION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnImprimeInformacionZonasdeVisiva As DevExpress.XtraEditors.CheckButton
    Friend WithEvents prn_ImpresionInformes As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents RepositoryItemSearchLookUpEdit_Colaboradores As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNOMBRE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn_EstadoColaborador As DevExpress.XtraGrid.Columns.GridColumn
End Class
