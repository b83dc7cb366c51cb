<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGestionTiempoNoPromocional
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.colestado_vacacion_ausencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcomentario_estado_vacacion_ausencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControlGestionTiempoNoPromocional = New DevExpress.XtraGrid.GridControl()
        Me.TDIASVACACIONESAUSENCIASBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_T_DIAS_VACACIONES_AUSENCIAS = New Pharma360.DS_T_DIAS_VACACIONES_AUSENCIAS()
        Me.GridViewGestionTiempoNoPromocional = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid_vacacion_ausencia1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_colab1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.VINTERFASECOLABORADORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_INTERFASE_COLABORADOR = New Pharma360.DS_V_INTERFASE_COLABORADOR()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_visita1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfecha_inicio_vacacion_ausencia1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfecha_fin_vacacion_ausencia1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltipo_vacacion_ausencia1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmotivo_vacacion_ausencia1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colestado_vacacion_ausencia1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colcomentario_estado_vacacion_ausencia1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfechaTransaccion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colusuario1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfechaAprobacion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colusuarioAprobacion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckedComboBoxEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.GridControlHistorialTiempoNoPromocional = New DevExpress.XtraGrid.GridControl()
        Me.VDIASVACACIONESAUSENCIASTNPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_DIAS_VACACIONES_AUSENCIAS_TNP = New Pharma360.DS_V_DIAS_VACACIONES_AUSENCIAS_TNP()
        Me.GridViewHistorialTiempoNoPromocional = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid_vacacion_ausencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_colab = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_sup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnombre_colaborador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnombre_supervisor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_visita = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfecha_inicio_vacacion_ausencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfecha_fin_vacacion_ausencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltipo_vacacion_ausencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmotivo_vacacion_ausencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfechaTransaccion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colusuario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfechaAprobacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colusuarioAprobacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AccordionControl1 = New DevExpress.XtraBars.Navigation.AccordionControl()
        Me.SimpleButtonGrabarInformacionTNP = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonRefrescarInformacionTNP = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonDescargarPlantillaTNP = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonCrearInformacionTNP = New DevExpress.XtraEditors.SimpleButton()
        Me.AccordionControlElementParent1 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElementRefrescarInformacionTNP = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlSeparator2 = New DevExpress.XtraBars.Navigation.AccordionControlSeparator()
        Me.AccordionControlElementGrabarInformacionTNP = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlSeparator1 = New DevExpress.XtraBars.Navigation.AccordionControlSeparator()
        Me.AccordionControlElementCrearInformacionTNP = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElementParent2 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElementDescargarPlantilla = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        Me.V_DIAS_VACACIONES_AUSENCIAS_TNPTableAdapter = New Pharma360.DS_V_DIAS_VACACIONES_AUSENCIAS_TNPTableAdapters.V_DIAS_VACACIONES_AUSENCIAS_TNPTableAdapter()
        Me.T_DIAS_VACACIONES_AUSENCIASTableAdapter = New Pharma360.DS_T_DIAS_VACACIONES_AUSENCIASTableAdapters.T_DIAS_VACACIONES_AUSENCIASTableAdapter()
        Me.V_INTERFASE_COLABORADORTableAdapter = New Pharma360.DS_V_INTERFASE_COLABORADORTableAdapters.V_INTERFASE_COLABORADORTableAdapter()
        Me.ButtonEdit1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.colduracion_horas_vacacion_ausencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FluentDesignFormContainer1.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GridControlGestionTiempoNoPromocional, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDIASVACACIONESAUSENCIASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_T_DIAS_VACACIONES_AUSENCIAS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewGestionTiempoNoPromocional, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VINTERFASECOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_INTERFASE_COLABORADOR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlHistorialTiempoNoPromocional, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VDIASVACACIONESAUSENCIASTNPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_DIAS_VACACIONES_AUSENCIAS_TNP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewHistorialTiempoNoPromocional, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AccordionControl1.SuspendLayout()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colestado_vacacion_ausencia
        '
        Me.colestado_vacacion_ausencia.Caption = "Estado solicitud"
        Me.colestado_vacacion_ausencia.FieldName = "estado_vacacion_ausencia"
        Me.colestado_vacacion_ausencia.Name = "colestado_vacacion_ausencia"
        Me.colestado_vacacion_ausencia.Visible = True
        Me.colestado_vacacion_ausencia.VisibleIndex = 7
        Me.colestado_vacacion_ausencia.Width = 105
        '
        'colcomentario_estado_vacacion_ausencia
        '
        Me.colcomentario_estado_vacacion_ausencia.Caption = "Comentario aprob./deneg."
        Me.colcomentario_estado_vacacion_ausencia.FieldName = "comentario_estado_vacacion_ausencia"
        Me.colcomentario_estado_vacacion_ausencia.Name = "colcomentario_estado_vacacion_ausencia"
        Me.colcomentario_estado_vacacion_ausencia.Visible = True
        Me.colcomentario_estado_vacacion_ausencia.VisibleIndex = 8
        Me.colcomentario_estado_vacacion_ausencia.Width = 147
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Controls.Add(Me.SplitContainerControl1)
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(162, 24)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(1511, 678)
        Me.FluentDesignFormContainer1.TabIndex = 0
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
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControlGestionTiempoNoPromocional)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControlHistorialTiempoNoPromocional)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1511, 678)
        Me.SplitContainerControl1.SplitterPosition = 235
        Me.SplitContainerControl1.TabIndex = 0
        '
        'GridControlGestionTiempoNoPromocional
        '
        Me.GridControlGestionTiempoNoPromocional.DataSource = Me.TDIASVACACIONESAUSENCIASBindingSource
        Me.GridControlGestionTiempoNoPromocional.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlGestionTiempoNoPromocional.Location = New System.Drawing.Point(0, 0)
        Me.GridControlGestionTiempoNoPromocional.MainView = Me.GridViewGestionTiempoNoPromocional
        Me.GridControlGestionTiempoNoPromocional.Name = "GridControlGestionTiempoNoPromocional"
        Me.GridControlGestionTiempoNoPromocional.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSearchLookUpEdit1, Me.RepositoryItemCheckedComboBoxEdit1, Me.RepositoryItemComboBox1})
        Me.GridControlGestionTiempoNoPromocional.Size = New System.Drawing.Size(1511, 235)
        Me.GridControlGestionTiempoNoPromocional.TabIndex = 0
        Me.GridControlGestionTiempoNoPromocional.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewGestionTiempoNoPromocional})
        '
        'TDIASVACACIONESAUSENCIASBindingSource
        '
        Me.TDIASVACACIONESAUSENCIASBindingSource.DataMember = "T_DIAS_VACACIONES_AUSENCIAS"
        Me.TDIASVACACIONESAUSENCIASBindingSource.DataSource = Me.DS_T_DIAS_VACACIONES_AUSENCIAS
        '
        'DS_T_DIAS_VACACIONES_AUSENCIAS
        '
        Me.DS_T_DIAS_VACACIONES_AUSENCIAS.DataSetName = "DS_T_DIAS_VACACIONES_AUSENCIAS"
        Me.DS_T_DIAS_VACACIONES_AUSENCIAS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewGestionTiempoNoPromocional
        '
        Me.GridViewGestionTiempoNoPromocional.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid_vacacion_ausencia1, Me.colcod_colab1, Me.colcod_visita1, Me.colfecha_inicio_vacacion_ausencia1, Me.colfecha_fin_vacacion_ausencia1, Me.coltipo_vacacion_ausencia1, Me.colmotivo_vacacion_ausencia1, Me.colestado_vacacion_ausencia1, Me.colcomentario_estado_vacacion_ausencia1, Me.colfechaTransaccion1, Me.colusuario1, Me.colfechaAprobacion1, Me.colusuarioAprobacion1, Me.GridColumn1})
        Me.GridViewGestionTiempoNoPromocional.GridControl = Me.GridControlGestionTiempoNoPromocional
        Me.GridViewGestionTiempoNoPromocional.Name = "GridViewGestionTiempoNoPromocional"
        Me.GridViewGestionTiempoNoPromocional.OptionsSelection.MultiSelect = True
        '
        'colid_vacacion_ausencia1
        '
        Me.colid_vacacion_ausencia1.Caption = "ID solicitud"
        Me.colid_vacacion_ausencia1.FieldName = "id_vacacion_ausencia"
        Me.colid_vacacion_ausencia1.Name = "colid_vacacion_ausencia1"
        Me.colid_vacacion_ausencia1.OptionsColumn.ReadOnly = True
        Me.colid_vacacion_ausencia1.Visible = True
        Me.colid_vacacion_ausencia1.VisibleIndex = 0
        Me.colid_vacacion_ausencia1.Width = 78
        '
        'colcod_colab1
        '
        Me.colcod_colab1.Caption = "Colaborador (APM)"
        Me.colcod_colab1.ColumnEdit = Me.RepositoryItemSearchLookUpEdit1
        Me.colcod_colab1.FieldName = "cod_colab"
        Me.colcod_colab1.Name = "colcod_colab1"
        Me.colcod_colab1.OptionsColumn.ReadOnly = True
        Me.colcod_colab1.Visible = True
        Me.colcod_colab1.VisibleIndex = 1
        Me.colcod_colab1.Width = 181
        '
        'RepositoryItemSearchLookUpEdit1
        '
        Me.RepositoryItemSearchLookUpEdit1.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit1.DataSource = Me.VINTERFASECOLABORADORBindingSource
        Me.RepositoryItemSearchLookUpEdit1.DisplayMember = "NOMBRE"
        Me.RepositoryItemSearchLookUpEdit1.Name = "RepositoryItemSearchLookUpEdit1"
        Me.RepositoryItemSearchLookUpEdit1.PopupView = Me.RepositoryItemSearchLookUpEdit1View
        Me.RepositoryItemSearchLookUpEdit1.ValueMember = "CODIGO"
        '
        'VINTERFASECOLABORADORBindingSource
        '
        Me.VINTERFASECOLABORADORBindingSource.DataMember = "V_INTERFASE_COLABORADOR"
        Me.VINTERFASECOLABORADORBindingSource.DataSource = Me.DS_V_INTERFASE_COLABORADOR
        '
        'DS_V_INTERFASE_COLABORADOR
        '
        Me.DS_V_INTERFASE_COLABORADOR.DataSetName = "DS_V_INTERFASE_COLABORADOR"
        Me.DS_V_INTERFASE_COLABORADOR.EnforceConstraints = False
        Me.DS_V_INTERFASE_COLABORADOR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colcod_visita1
        '
        Me.colcod_visita1.Caption = "Visita asociada"
        Me.colcod_visita1.FieldName = "cod_visita"
        Me.colcod_visita1.Name = "colcod_visita1"
        Me.colcod_visita1.OptionsColumn.ReadOnly = True
        Me.colcod_visita1.Width = 91
        '
        'colfecha_inicio_vacacion_ausencia1
        '
        Me.colfecha_inicio_vacacion_ausencia1.Caption = "Inicio dia y hora ausencia"
        Me.colfecha_inicio_vacacion_ausencia1.DisplayFormat.FormatString = "dd/MMMM/yy hh:mm tt"
        Me.colfecha_inicio_vacacion_ausencia1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colfecha_inicio_vacacion_ausencia1.FieldName = "fecha_inicio_vacacion_ausencia"
        Me.colfecha_inicio_vacacion_ausencia1.GroupFormat.FormatString = "dd/MMMM/yy hh:mm tt"
        Me.colfecha_inicio_vacacion_ausencia1.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colfecha_inicio_vacacion_ausencia1.Name = "colfecha_inicio_vacacion_ausencia1"
        Me.colfecha_inicio_vacacion_ausencia1.OptionsColumn.ReadOnly = True
        Me.colfecha_inicio_vacacion_ausencia1.Visible = True
        Me.colfecha_inicio_vacacion_ausencia1.VisibleIndex = 2
        Me.colfecha_inicio_vacacion_ausencia1.Width = 179
        '
        'colfecha_fin_vacacion_ausencia1
        '
        Me.colfecha_fin_vacacion_ausencia1.Caption = "Fin dia y hora ausencia"
        Me.colfecha_fin_vacacion_ausencia1.DisplayFormat.FormatString = "dd/MMMM/yy hh:mm tt"
        Me.colfecha_fin_vacacion_ausencia1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colfecha_fin_vacacion_ausencia1.FieldName = "fecha_fin_vacacion_ausencia"
        Me.colfecha_fin_vacacion_ausencia1.GroupFormat.FormatString = "dd/MMMM/yy hh:mm tt"
        Me.colfecha_fin_vacacion_ausencia1.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colfecha_fin_vacacion_ausencia1.Name = "colfecha_fin_vacacion_ausencia1"
        Me.colfecha_fin_vacacion_ausencia1.OptionsColumn.ReadOnly = True
        Me.colfecha_fin_vacacion_ausencia1.Visible = True
        Me.colfecha_fin_vacacion_ausencia1.VisibleIndex = 3
        Me.colfecha_fin_vacacion_ausencia1.Width = 167
        '
        'coltipo_vacacion_ausencia1
        '
        Me.coltipo_vacacion_ausencia1.Caption = "Tipo vacación o ausencia"
        Me.coltipo_vacacion_ausencia1.FieldName = "tipo_vacacion_ausencia"
        Me.coltipo_vacacion_ausencia1.Name = "coltipo_vacacion_ausencia1"
        Me.coltipo_vacacion_ausencia1.Visible = True
        Me.coltipo_vacacion_ausencia1.VisibleIndex = 4
        Me.coltipo_vacacion_ausencia1.Width = 174
        '
        'colmotivo_vacacion_ausencia1
        '
        Me.colmotivo_vacacion_ausencia1.Caption = "Motivo registrado"
        Me.colmotivo_vacacion_ausencia1.FieldName = "motivo_vacacion_ausencia"
        Me.colmotivo_vacacion_ausencia1.Name = "colmotivo_vacacion_ausencia1"
        Me.colmotivo_vacacion_ausencia1.OptionsColumn.ReadOnly = True
        Me.colmotivo_vacacion_ausencia1.Visible = True
        Me.colmotivo_vacacion_ausencia1.VisibleIndex = 5
        Me.colmotivo_vacacion_ausencia1.Width = 212
        '
        'colestado_vacacion_ausencia1
        '
        Me.colestado_vacacion_ausencia1.AppearanceCell.BackColor = System.Drawing.Color.LightCyan
        Me.colestado_vacacion_ausencia1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colestado_vacacion_ausencia1.AppearanceCell.Options.UseBackColor = True
        Me.colestado_vacacion_ausencia1.AppearanceCell.Options.UseFont = True
        Me.colestado_vacacion_ausencia1.Caption = "Estado solicitud"
        Me.colestado_vacacion_ausencia1.ColumnEdit = Me.RepositoryItemComboBox1
        Me.colestado_vacacion_ausencia1.FieldName = "estado_vacacion_ausencia"
        Me.colestado_vacacion_ausencia1.Name = "colestado_vacacion_ausencia1"
        Me.colestado_vacacion_ausencia1.Visible = True
        Me.colestado_vacacion_ausencia1.VisibleIndex = 7
        Me.colestado_vacacion_ausencia1.Width = 112
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"pendiente", "aprobada", "denegada"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'colcomentario_estado_vacacion_ausencia1
        '
        Me.colcomentario_estado_vacacion_ausencia1.AppearanceCell.BackColor = System.Drawing.Color.LightCyan
        Me.colcomentario_estado_vacacion_ausencia1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomentario_estado_vacacion_ausencia1.AppearanceCell.Options.UseBackColor = True
        Me.colcomentario_estado_vacacion_ausencia1.AppearanceCell.Options.UseFont = True
        Me.colcomentario_estado_vacacion_ausencia1.Caption = "Comentario aprobación/denegación"
        Me.colcomentario_estado_vacacion_ausencia1.FieldName = "comentario_estado_vacacion_ausencia"
        Me.colcomentario_estado_vacacion_ausencia1.Name = "colcomentario_estado_vacacion_ausencia1"
        Me.colcomentario_estado_vacacion_ausencia1.Visible = True
        Me.colcomentario_estado_vacacion_ausencia1.VisibleIndex = 8
        Me.colcomentario_estado_vacacion_ausencia1.Width = 273
        '
        'colfechaTransaccion1
        '
        Me.colfechaTransaccion1.Caption = "Fecha solicitud"
        Me.colfechaTransaccion1.DisplayFormat.FormatString = "dd/MMMM/yy hh:mm tt"
        Me.colfechaTransaccion1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colfechaTransaccion1.FieldName = "fechaTransaccion"
        Me.colfechaTransaccion1.GroupFormat.FormatString = "dd/MMMM/yy hh:mm tt"
        Me.colfechaTransaccion1.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colfechaTransaccion1.Name = "colfechaTransaccion1"
        Me.colfechaTransaccion1.OptionsColumn.ReadOnly = True
        Me.colfechaTransaccion1.Visible = True
        Me.colfechaTransaccion1.VisibleIndex = 6
        Me.colfechaTransaccion1.Width = 137
        '
        'colusuario1
        '
        Me.colusuario1.FieldName = "usuario"
        Me.colusuario1.Name = "colusuario1"
        '
        'colfechaAprobacion1
        '
        Me.colfechaAprobacion1.FieldName = "fechaAprobacion"
        Me.colfechaAprobacion1.Name = "colfechaAprobacion1"
        '
        'colusuarioAprobacion1
        '
        Me.colusuarioAprobacion1.FieldName = "usuarioAprobacion"
        Me.colusuarioAprobacion1.Name = "colusuarioAprobacion1"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.FieldName = "GridColumn1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.UnboundDataType = GetType(String)
        Me.GridColumn1.UnboundExpression = "DateDiffMinute([fecha_inicio_vacacion_ausencia], [fecha_fin_vacacion_ausencia]) + ' " &
    "min'"
        '
        'RepositoryItemCheckedComboBoxEdit1
        '
        Me.RepositoryItemCheckedComboBoxEdit1.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit1.Name = "RepositoryItemCheckedComboBoxEdit1"
        '
        'GridControlHistorialTiempoNoPromocional
        '
        Me.GridControlHistorialTiempoNoPromocional.DataSource = Me.VDIASVACACIONESAUSENCIASTNPBindingSource
        Me.GridControlHistorialTiempoNoPromocional.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlHistorialTiempoNoPromocional.Location = New System.Drawing.Point(0, 0)
        Me.GridControlHistorialTiempoNoPromocional.MainView = Me.GridViewHistorialTiempoNoPromocional
        Me.GridControlHistorialTiempoNoPromocional.Name = "GridControlHistorialTiempoNoPromocional"
        Me.GridControlHistorialTiempoNoPromocional.Size = New System.Drawing.Size(1511, 435)
        Me.GridControlHistorialTiempoNoPromocional.TabIndex = 1
        Me.GridControlHistorialTiempoNoPromocional.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewHistorialTiempoNoPromocional})
        '
        'VDIASVACACIONESAUSENCIASTNPBindingSource
        '
        Me.VDIASVACACIONESAUSENCIASTNPBindingSource.DataMember = "V_DIAS_VACACIONES_AUSENCIAS_TNP"
        Me.VDIASVACACIONESAUSENCIASTNPBindingSource.DataSource = Me.DS_V_DIAS_VACACIONES_AUSENCIAS_TNP
        '
        'DS_V_DIAS_VACACIONES_AUSENCIAS_TNP
        '
        Me.DS_V_DIAS_VACACIONES_AUSENCIAS_TNP.DataSetName = "DS_V_DIAS_VACACIONES_AUSENCIAS_TNP"
        Me.DS_V_DIAS_VACACIONES_AUSENCIAS_TNP.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewHistorialTiempoNoPromocional
        '
        Me.GridViewHistorialTiempoNoPromocional.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid_vacacion_ausencia, Me.colcod_colab, Me.colcod_sup, Me.colnombre_colaborador, Me.colnombre_supervisor, Me.colcod_visita, Me.colfecha_inicio_vacacion_ausencia, Me.colfecha_fin_vacacion_ausencia, Me.colduracion_horas_vacacion_ausencia, Me.coltipo_vacacion_ausencia, Me.colmotivo_vacacion_ausencia, Me.colestado_vacacion_ausencia, Me.colcomentario_estado_vacacion_ausencia, Me.colfechaTransaccion, Me.colusuario, Me.colfechaAprobacion, Me.colusuarioAprobacion})
        GridFormatRule1.Column = Me.colestado_vacacion_ausencia
        GridFormatRule1.ColumnApplyTo = Me.colestado_vacacion_ausencia
        GridFormatRule1.Name = "ColorDeTNPDenegados"
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Expression = "[estado_vacacion_ausencia] = 'denegada'"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        Me.GridViewHistorialTiempoNoPromocional.FormatRules.Add(GridFormatRule1)
        Me.GridViewHistorialTiempoNoPromocional.GridControl = Me.GridControlHistorialTiempoNoPromocional
        Me.GridViewHistorialTiempoNoPromocional.GroupCount = 2
        Me.GridViewHistorialTiempoNoPromocional.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "id_vacacion_ausencia", Me.colid_vacacion_ausencia, "(Σ ausencias = {0})")})
        Me.GridViewHistorialTiempoNoPromocional.Name = "GridViewHistorialTiempoNoPromocional"
        Me.GridViewHistorialTiempoNoPromocional.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridViewHistorialTiempoNoPromocional.OptionsPrint.ExpandAllDetails = True
        Me.GridViewHistorialTiempoNoPromocional.OptionsView.ShowFooter = True
        Me.GridViewHistorialTiempoNoPromocional.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colnombre_supervisor, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colnombre_colaborador, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colfechaTransaccion, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colid_vacacion_ausencia
        '
        Me.colid_vacacion_ausencia.Caption = "ID solicitud"
        Me.colid_vacacion_ausencia.FieldName = "id_vacacion_ausencia"
        Me.colid_vacacion_ausencia.Name = "colid_vacacion_ausencia"
        Me.colid_vacacion_ausencia.Visible = True
        Me.colid_vacacion_ausencia.VisibleIndex = 0
        Me.colid_vacacion_ausencia.Width = 151
        '
        'colcod_colab
        '
        Me.colcod_colab.FieldName = "cod_colab"
        Me.colcod_colab.Name = "colcod_colab"
        '
        'colcod_sup
        '
        Me.colcod_sup.FieldName = "cod_sup"
        Me.colcod_sup.Name = "colcod_sup"
        '
        'colnombre_colaborador
        '
        Me.colnombre_colaborador.Caption = "Colaborador (APM)"
        Me.colnombre_colaborador.FieldName = "nombre_colaborador"
        Me.colnombre_colaborador.Name = "colnombre_colaborador"
        Me.colnombre_colaborador.Visible = True
        Me.colnombre_colaborador.VisibleIndex = 1
        '
        'colnombre_supervisor
        '
        Me.colnombre_supervisor.Caption = "Supervisor"
        Me.colnombre_supervisor.FieldName = "nombre_supervisor"
        Me.colnombre_supervisor.Name = "colnombre_supervisor"
        Me.colnombre_supervisor.Visible = True
        Me.colnombre_supervisor.VisibleIndex = 2
        '
        'colcod_visita
        '
        Me.colcod_visita.Caption = "Visita asociada"
        Me.colcod_visita.FieldName = "cod_visita"
        Me.colcod_visita.Name = "colcod_visita"
        Me.colcod_visita.Width = 135
        '
        'colfecha_inicio_vacacion_ausencia
        '
        Me.colfecha_inicio_vacacion_ausencia.Caption = "Inicio dia y hora ausencia"
        Me.colfecha_inicio_vacacion_ausencia.DisplayFormat.FormatString = "dd/MMMM/yy hh:mm tt"
        Me.colfecha_inicio_vacacion_ausencia.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colfecha_inicio_vacacion_ausencia.FieldName = "fecha_inicio_vacacion_ausencia"
        Me.colfecha_inicio_vacacion_ausencia.GroupFormat.FormatString = "dd/MMMM/yy hh:mm tt"
        Me.colfecha_inicio_vacacion_ausencia.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colfecha_inicio_vacacion_ausencia.Name = "colfecha_inicio_vacacion_ausencia"
        Me.colfecha_inicio_vacacion_ausencia.Visible = True
        Me.colfecha_inicio_vacacion_ausencia.VisibleIndex = 1
        Me.colfecha_inicio_vacacion_ausencia.Width = 156
        '
        'colfecha_fin_vacacion_ausencia
        '
        Me.colfecha_fin_vacacion_ausencia.Caption = "Fin dia y hora ausencia"
        Me.colfecha_fin_vacacion_ausencia.DisplayFormat.FormatString = "dd/MMMM/yy hh:mm tt"
        Me.colfecha_fin_vacacion_ausencia.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colfecha_fin_vacacion_ausencia.FieldName = "fecha_fin_vacacion_ausencia"
        Me.colfecha_fin_vacacion_ausencia.GroupFormat.FormatString = "dd/MMMM/yy hh:mm tt"
        Me.colfecha_fin_vacacion_ausencia.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colfecha_fin_vacacion_ausencia.Name = "colfecha_fin_vacacion_ausencia"
        Me.colfecha_fin_vacacion_ausencia.Visible = True
        Me.colfecha_fin_vacacion_ausencia.VisibleIndex = 2
        Me.colfecha_fin_vacacion_ausencia.Width = 137
        '
        'coltipo_vacacion_ausencia
        '
        Me.coltipo_vacacion_ausencia.Caption = "Tipo vacación o ausencia"
        Me.coltipo_vacacion_ausencia.FieldName = "tipo_vacacion_ausencia"
        Me.coltipo_vacacion_ausencia.Name = "coltipo_vacacion_ausencia"
        Me.coltipo_vacacion_ausencia.Visible = True
        Me.coltipo_vacacion_ausencia.VisibleIndex = 4
        Me.coltipo_vacacion_ausencia.Width = 147
        '
        'colmotivo_vacacion_ausencia
        '
        Me.colmotivo_vacacion_ausencia.Caption = "Motivo registrado"
        Me.colmotivo_vacacion_ausencia.FieldName = "motivo_vacacion_ausencia"
        Me.colmotivo_vacacion_ausencia.Name = "colmotivo_vacacion_ausencia"
        Me.colmotivo_vacacion_ausencia.Visible = True
        Me.colmotivo_vacacion_ausencia.VisibleIndex = 5
        Me.colmotivo_vacacion_ausencia.Width = 231
        '
        'colfechaTransaccion
        '
        Me.colfechaTransaccion.Caption = "Fecha solicitud"
        Me.colfechaTransaccion.DisplayFormat.FormatString = "dd/MMMM/yy hh:mm tt"
        Me.colfechaTransaccion.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colfechaTransaccion.FieldName = "fechaTransaccion"
        Me.colfechaTransaccion.GroupFormat.FormatString = "dd/MMMM/yy hh:mm tt"
        Me.colfechaTransaccion.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colfechaTransaccion.Name = "colfechaTransaccion"
        Me.colfechaTransaccion.OptionsFilter.AllowFilter = False
        Me.colfechaTransaccion.Visible = True
        Me.colfechaTransaccion.VisibleIndex = 6
        Me.colfechaTransaccion.Width = 147
        '
        'colusuario
        '
        Me.colusuario.FieldName = "usuario"
        Me.colusuario.Name = "colusuario"
        '
        'colfechaAprobacion
        '
        Me.colfechaAprobacion.Caption = "Fecha  A/D"
        Me.colfechaAprobacion.DisplayFormat.FormatString = "dd/MMMM/yy hh:mm tt"
        Me.colfechaAprobacion.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colfechaAprobacion.FieldName = "fechaAprobacion"
        Me.colfechaAprobacion.GroupFormat.FormatString = "dd/MMMM/yy hh:mm tt"
        Me.colfechaAprobacion.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colfechaAprobacion.Name = "colfechaAprobacion"
        Me.colfechaAprobacion.Visible = True
        Me.colfechaAprobacion.VisibleIndex = 9
        Me.colfechaAprobacion.Width = 124
        '
        'colusuarioAprobacion
        '
        Me.colusuarioAprobacion.Caption = "Usuario  A/D"
        Me.colusuarioAprobacion.FieldName = "usuarioAprobacion"
        Me.colusuarioAprobacion.Name = "colusuarioAprobacion"
        Me.colusuarioAprobacion.Visible = True
        Me.colusuarioAprobacion.VisibleIndex = 10
        Me.colusuarioAprobacion.Width = 89
        '
        'AccordionControl1
        '
        Me.AccordionControl1.Controls.Add(Me.SimpleButtonGrabarInformacionTNP)
        Me.AccordionControl1.Controls.Add(Me.SimpleButtonRefrescarInformacionTNP)
        Me.AccordionControl1.Controls.Add(Me.SimpleButtonDescargarPlantillaTNP)
        Me.AccordionControl1.Controls.Add(Me.SimpleButtonCrearInformacionTNP)
        Me.AccordionControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.AccordionControl1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElementParent1, Me.AccordionControlElementParent2})
        Me.AccordionControl1.Location = New System.Drawing.Point(0, 24)
        Me.AccordionControl1.Name = "AccordionControl1"
        Me.AccordionControl1.ScrollBarMode = DevExpress.XtraBars.Navigation.ScrollBarMode.Touch
        Me.AccordionControl1.Size = New System.Drawing.Size(162, 678)
        Me.AccordionControl1.TabIndex = 1
        Me.AccordionControl1.ViewType = DevExpress.XtraBars.Navigation.AccordionControlViewType.HamburgerMenu
        '
        'SimpleButtonGrabarInformacionTNP
        '
        Me.SimpleButtonGrabarInformacionTNP.ImageOptions.Image = My.Resources.Resources.saveall_32x32
        Me.SimpleButtonGrabarInformacionTNP.Location = New System.Drawing.Point(12, 131)
        Me.SimpleButtonGrabarInformacionTNP.Name = "SimpleButtonGrabarInformacionTNP"
        Me.SimpleButtonGrabarInformacionTNP.Size = New System.Drawing.Size(42, 50)
        Me.SimpleButtonGrabarInformacionTNP.TabIndex = 2
        Me.SimpleButtonGrabarInformacionTNP.ToolTip = "Grabar ajustes efectuados"
        '
        'SimpleButtonRefrescarInformacionTNP
        '
        Me.SimpleButtonRefrescarInformacionTNP.ImageOptions.SvgImage = My.Resources.Resources.refreshallpivottable
        Me.SimpleButtonRefrescarInformacionTNP.Location = New System.Drawing.Point(12, 69)
        Me.SimpleButtonRefrescarInformacionTNP.Name = "SimpleButtonRefrescarInformacionTNP"
        Me.SimpleButtonRefrescarInformacionTNP.Size = New System.Drawing.Size(42, 48)
        Me.SimpleButtonRefrescarInformacionTNP.TabIndex = 5
        '
        'SimpleButtonDescargarPlantillaTNP
        '
        Me.SimpleButtonDescargarPlantillaTNP.ImageOptions.SvgImage = My.Resources.Resources.exporttoxls
        Me.SimpleButtonDescargarPlantillaTNP.Location = New System.Drawing.Point(12, 224)
        Me.SimpleButtonDescargarPlantillaTNP.Name = "SimpleButtonDescargarPlantillaTNP"
        Me.SimpleButtonDescargarPlantillaTNP.Size = New System.Drawing.Size(53, 52)
        Me.SimpleButtonDescargarPlantillaTNP.TabIndex = 11
        '
        'SimpleButtonCrearInformacionTNP
        '
        Me.SimpleButtonCrearInformacionTNP.ImageOptions.SvgImage = My.Resources.Resources.actions_addcircled
        Me.SimpleButtonCrearInformacionTNP.Location = New System.Drawing.Point(12, 195)
        Me.SimpleButtonCrearInformacionTNP.Name = "SimpleButtonCrearInformacionTNP"
        Me.SimpleButtonCrearInformacionTNP.Size = New System.Drawing.Size(42, 47)
        Me.SimpleButtonCrearInformacionTNP.TabIndex = 8
        '
        'AccordionControlElementParent1
        '
        Me.AccordionControlElementParent1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElementRefrescarInformacionTNP, Me.AccordionControlSeparator2, Me.AccordionControlElementGrabarInformacionTNP, Me.AccordionControlSeparator1, Me.AccordionControlElementCrearInformacionTNP})
        Me.AccordionControlElementParent1.Expanded = True
        Me.AccordionControlElementParent1.Name = "AccordionControlElementParent1"
        Me.AccordionControlElementParent1.Text = "Opciones módulo"
        '
        'AccordionControlElementRefrescarInformacionTNP
        '
        Me.AccordionControlElementRefrescarInformacionTNP.HeaderControl = Me.SimpleButtonRefrescarInformacionTNP
        Me.AccordionControlElementRefrescarInformacionTNP.HeaderTemplate.AddRange(New DevExpress.XtraBars.Navigation.HeaderElementInfo() {New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.Image), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.ContextButtons), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.Text, DevExpress.XtraBars.Navigation.HeaderElementAlignment.Left), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.HeaderControl)})
        Me.AccordionControlElementRefrescarInformacionTNP.Name = "AccordionControlElementRefrescarInformacionTNP"
        Me.AccordionControlElementRefrescarInformacionTNP.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        '
        'AccordionControlSeparator2
        '
        Me.AccordionControlSeparator2.Name = "AccordionControlSeparator2"
        '
        'AccordionControlElementGrabarInformacionTNP
        '
        Me.AccordionControlElementGrabarInformacionTNP.HeaderControl = Me.SimpleButtonGrabarInformacionTNP
        Me.AccordionControlElementGrabarInformacionTNP.HeaderTemplate.AddRange(New DevExpress.XtraBars.Navigation.HeaderElementInfo() {New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.Image), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.Text, DevExpress.XtraBars.Navigation.HeaderElementAlignment.Left), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.ContextButtons), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.HeaderControl)})
        Me.AccordionControlElementGrabarInformacionTNP.Name = "AccordionControlElementGrabarInformacionTNP"
        Me.AccordionControlElementGrabarInformacionTNP.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        '
        'AccordionControlSeparator1
        '
        Me.AccordionControlSeparator1.Name = "AccordionControlSeparator1"
        '
        'AccordionControlElementCrearInformacionTNP
        '
        Me.AccordionControlElementCrearInformacionTNP.Expanded = True
        Me.AccordionControlElementCrearInformacionTNP.HeaderControl = Me.SimpleButtonCrearInformacionTNP
        Me.AccordionControlElementCrearInformacionTNP.HeaderTemplate.AddRange(New DevExpress.XtraBars.Navigation.HeaderElementInfo() {New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.Text, DevExpress.XtraBars.Navigation.HeaderElementAlignment.Left), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.Image), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.HeaderControl, DevExpress.XtraBars.Navigation.HeaderElementAlignment.Left), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.ContextButtons)})
        Me.AccordionControlElementCrearInformacionTNP.HeaderVisible = False
        Me.AccordionControlElementCrearInformacionTNP.Name = "AccordionControlElementCrearInformacionTNP"
        Me.AccordionControlElementCrearInformacionTNP.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElementCrearInformacionTNP.Visible = False
        Me.AccordionControlElementCrearInformacionTNP.VisibleInFooter = False
        '
        'AccordionControlElementParent2
        '
        Me.AccordionControlElementParent2.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElementDescargarPlantilla})
        Me.AccordionControlElementParent2.Expanded = True
        Me.AccordionControlElementParent2.Name = "AccordionControlElementParent2"
        Me.AccordionControlElementParent2.Text = "Plantilla"
        '
        'AccordionControlElementDescargarPlantilla
        '
        Me.AccordionControlElementDescargarPlantilla.HeaderControl = Me.SimpleButtonDescargarPlantillaTNP
        Me.AccordionControlElementDescargarPlantilla.HeaderTemplate.AddRange(New DevExpress.XtraBars.Navigation.HeaderElementInfo() {New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.Text, DevExpress.XtraBars.Navigation.HeaderElementAlignment.Left), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.ContextButtons), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.HeaderControl, DevExpress.XtraBars.Navigation.HeaderElementAlignment.Left), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.Image)})
        Me.AccordionControlElementDescargarPlantilla.Name = "AccordionControlElementDescargarPlantilla"
        Me.AccordionControlElementDescargarPlantilla.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(1673, 24)
        Me.FluentDesignFormControl1.TabIndex = 2
        Me.FluentDesignFormControl1.TabStop = False
        '
        'V_DIAS_VACACIONES_AUSENCIAS_TNPTableAdapter
        '
        Me.V_DIAS_VACACIONES_AUSENCIAS_TNPTableAdapter.ClearBeforeFill = True
        '
        'T_DIAS_VACACIONES_AUSENCIASTableAdapter
        '
        Me.T_DIAS_VACACIONES_AUSENCIASTableAdapter.ClearBeforeFill = True
        '
        'V_INTERFASE_COLABORADORTableAdapter
        '
        Me.V_INTERFASE_COLABORADORTableAdapter.ClearBeforeFill = True
        '
        'ButtonEdit1
        '
        Me.ButtonEdit1.Location = New System.Drawing.Point(86, 125)
        Me.ButtonEdit1.Name = "ButtonEdit1"
        Me.ButtonEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ButtonEdit1.Size = New System.Drawing.Size(100, 20)
        Me.ButtonEdit1.TabIndex = 5
        '
        'colduracion_horas_vacacion_ausencia
        '
        Me.colduracion_horas_vacacion_ausencia.Caption = "# horas"
        Me.colduracion_horas_vacacion_ausencia.FieldName = "duracion_horas_vacacion_ausencia"
        Me.colduracion_horas_vacacion_ausencia.Name = "colduracion_horas_vacacion_ausencia"
        Me.colduracion_horas_vacacion_ausencia.Visible = True
        Me.colduracion_horas_vacacion_ausencia.VisibleIndex = 3
        Me.colduracion_horas_vacacion_ausencia.Width = 58
        '
        'frmGestionTiempoNoPromocional
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1673, 702)
        Me.ControlContainer = Me.FluentDesignFormContainer1
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.AccordionControl1)
        Me.Controls.Add(Me.ButtonEdit1)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.Name = "frmGestionTiempoNoPromocional"
        Me.NavigationControl = Me.AccordionControl1
        Me.Text = "Gestión vacaciones, ausencias y tiempo no promocional (TNP)"
        Me.FluentDesignFormContainer1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GridControlGestionTiempoNoPromocional, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDIASVACACIONESAUSENCIASBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_T_DIAS_VACACIONES_AUSENCIAS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewGestionTiempoNoPromocional, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VINTERFASECOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_INTERFASE_COLABORADOR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlHistorialTiempoNoPromocional, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VDIASVACACIONESAUSENCIASTNPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_DIAS_VACACIONES_AUSENCIAS_TNP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewHistorialTiempoNoPromocional, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccordionControl1.ResumeLayout(False)
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FluentDesignFormContainer1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer
    Friend WithEvents AccordionControl1 As DevExpress.XtraBars.Navigation.AccordionControl
    Friend WithEvents AccordionControlElementParent1 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents FluentDesignFormControl1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControlGestionTiempoNoPromocional As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewGestionTiempoNoPromocional As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControlHistorialTiempoNoPromocional As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewHistorialTiempoNoPromocional As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DS_V_DIAS_VACACIONES_AUSENCIAS_TNP As DS_V_DIAS_VACACIONES_AUSENCIAS_TNP
    Friend WithEvents VDIASVACACIONESAUSENCIASTNPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_DIAS_VACACIONES_AUSENCIAS_TNPTableAdapter As Pharma360.DS_V_DIAS_VACACIONES_AUSENCIAS_TNPTableAdapters.V_DIAS_VACACIONES_AUSENCIAS_TNPTableAdapter
    Friend WithEvents colid_vacacion_ausencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_colab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_sup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnombre_colaborador As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnombre_supervisor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_visita As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfecha_inicio_vacacion_ausencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfecha_fin_vacacion_ausencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipo_vacacion_ausencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmotivo_vacacion_ausencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colestado_vacacion_ausencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcomentario_estado_vacacion_ausencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfechaTransaccion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colusuario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfechaAprobacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colusuarioAprobacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DS_T_DIAS_VACACIONES_AUSENCIAS As DS_T_DIAS_VACACIONES_AUSENCIAS
    Friend WithEvents TDIASVACACIONESAUSENCIASBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_DIAS_VACACIONES_AUSENCIASTableAdapter As Pharma360.DS_T_DIAS_VACACIONES_AUSENCIASTableAdapters.T_DIAS_VACACIONES_AUSENCIASTableAdapter
    Friend WithEvents colid_vacacion_ausencia1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_colab1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_visita1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfecha_inicio_vacacion_ausencia1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfecha_fin_vacacion_ausencia1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipo_vacacion_ausencia1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmotivo_vacacion_ausencia1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colestado_vacacion_ausencia1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcomentario_estado_vacacion_ausencia1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfechaTransaccion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colusuario1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfechaAprobacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colusuarioAprobacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DS_V_INTERFASE_COLABORADOR As DS_V_INTERFASE_COLABORADOR
    Friend WithEvents VINTERFASECOLABORADORBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_INTERFASE_COLABORADORTableAdapter As Pharma360.DS_V_INTERFASE_COLABORADORTableAdapters.V_INTERFASE_COLABORADORTableAdapter
    Friend WithEvents AccordionControlElementGrabarInformacionTNP As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementRefrescarInformacionTNP As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents SimpleButtonGrabarInformacionTNP As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemCheckedComboBoxEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButtonRefrescarInformacionTNP As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ButtonEdit1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents AccordionControlElementCrearInformacionTNP As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents SimpleButtonCrearInformacionTNP As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents AccordionControlElementParent2 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementDescargarPlantilla As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlSeparator1 As DevExpress.XtraBars.Navigation.AccordionControlSeparator
    Friend WithEvents SimpleButtonDescargarPlantillaTNP As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents AccordionControlSeparator2 As DevExpress.XtraBars.Navigation.AccordionControlSeparator
    Friend WithEvents colduracion_horas_vacacion_ausencia As DevExpress.XtraGrid.Columns.GridColumn
End Class
