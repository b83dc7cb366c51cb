Partial Class frmPerfil360Colaborador
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim GridFormatRule5 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression5 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule6 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression6 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule7 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression7 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim TableRowDefinition5 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition6 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition7 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition8 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Me.GridViewColaborador360_ZonasVisita.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnPOBXREP_Colaborador, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnPOBXREP_Region, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnPOBXREP_Provincia, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnPOBXREP_Poblacion, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnPOBXREP_Supervisor, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnPOBXREP_Ciudad, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumnPOBXREP_Colaborador
        '
        Me.GridColumnPOBXREP_Colaborador.Caption = "Colaborador"
        Me.GridColumnPOBXREP_Colaborador.FieldName = "COLABORADOR"
        Me.GridColumnPOBXREP_Colaborador.MinWidth = 19
        Me.GridColumnPOBXREP_Colaborador.Name = "GridColumnPOBXREP_Colaborador"
        Me.GridColumnPOBXREP_Colaborador.Visible = True
        Me.GridColumnPOBXREP_Colaborador.VisibleIndex = 0
        Me.GridColumnPOBXREP_Colaborador.Width = 187
        '
        'GridColumnPOBXREP_Region
        '
        Me.GridColumnPOBXREP_Region.Caption = "Región"
        Me.GridColumnPOBXREP_Region.FieldName = "REGION"
        Me.GridColumnPOBXREP_Region.MinWidth = 19
        Me.GridColumnPOBXREP_Region.Name = "GridColumnPOBXREP_Region"
        Me.GridColumnPOBXREP_Region.Visible = True
        Me.GridColumnPOBXREP_Region.VisibleIndex = 3
        Me.GridColumnPOBXREP_Region.Width = 70
        '
        'GridColumnPOBXREP_Provincia
        '
        Me.GridColumnPOBXREP_Provincia.Caption = "Provincia"
        Me.GridColumnPOBXREP_Provincia.FieldName = "PROVINCIA"
        Me.GridColumnPOBXREP_Provincia.MinWidth = 19
        Me.GridColumnPOBXREP_Provincia.Name = "GridColumnPOBXREP_Provincia"
        Me.GridColumnPOBXREP_Provincia.Visible = True
        Me.GridColumnPOBXREP_Provincia.VisibleIndex = 4
        Me.GridColumnPOBXREP_Provincia.Width = 70
        '
        'GridColumnPOBXREP_Ciudad
        '
        Me.GridColumnPOBXREP_Ciudad.Caption = "Ciudad"
        Me.GridColumnPOBXREP_Ciudad.FieldName = "CIUDAD"
        Me.GridColumnPOBXREP_Ciudad.MinWidth = 19
        Me.GridColumnPOBXREP_Ciudad.Name = "GridColumnPOBXREP_Ciudad"
        Me.GridColumnPOBXREP_Ciudad.Visible = True
        Me.GridColumnPOBXREP_Ciudad.VisibleIndex = 0
        Me.GridColumnPOBXREP_Ciudad.Width = 143
        '
        'GridColumnPOBXREP_Supervisor
        '
        Me.GridColumnPOBXREP_Supervisor.Caption = "Supervisor al que reporta"
        Me.GridColumnPOBXREP_Supervisor.FieldName = "SUPERVISOR"
        Me.GridColumnPOBXREP_Supervisor.MinWidth = 19
        Me.GridColumnPOBXREP_Supervisor.Name = "GridColumnPOBXREP_Supervisor"
        Me.GridColumnPOBXREP_Supervisor.Visible = True
        Me.GridColumnPOBXREP_Supervisor.VisibleIndex = 2
        Me.GridColumnPOBXREP_Supervisor.Width = 206
        '
        'GridColumnPOBXREP_Poblacion
        '
        Me.GridColumnPOBXREP_Poblacion.Caption = "Población asignada"
        Me.GridColumnPOBXREP_Poblacion.FieldName = "POBLACION"
        Me.GridColumnPOBXREP_Poblacion.MinWidth = 19
        Me.GridColumnPOBXREP_Poblacion.Name = "GridColumnPOBXREP_Poblacion"
        Me.GridColumnPOBXREP_Poblacion.Visible = True
        Me.GridColumnPOBXREP_Poblacion.VisibleIndex = 1
        Me.GridColumnPOBXREP_Poblacion.Width = 357
        '
        'WizardPage06_PesosComisiones
        '
        Me.WizardPage06_PesosComisiones.Controls.Add(Me.SplitContainerControlPesosComisiones)
        Me.WizardPage06_PesosComisiones.DescriptionText = "Detalle pesos de comisiones de cada uno de los segmentos competitivos, correspondi" &
    "entes a la versión vigente."
        Me.WizardPage06_PesosComisiones.Margin = New System.Windows.Forms.Padding(2)
        Me.WizardPage06_PesosComisiones.Name = "WizardPage06_PesosComisiones"
        Me.WizardPage06_PesosComisiones.Size = New System.Drawing.Size(936, 515)
        Me.WizardPage06_PesosComisiones.Text = "Pesos de segmentos para pago comisiones"
        '
        'SplitContainerControlPesosComisiones
        '
        Me.SplitContainerControlPesosComisiones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlPesosComisiones.Horizontal = False
        Me.SplitContainerControlPesosComisiones.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlPesosComisiones.Margin = New System.Windows.Forms.Padding(2)
        Me.SplitContainerControlPesosComisiones.Name = "SplitContainerControlPesosComisiones"
        '
        'SplitContainerControlPesosComisiones.Panel1
        '
        Me.SplitContainerControlPesosComisiones.Panel1.Controls.Add(Me.GroupControlPesosComisiones)
        Me.SplitContainerControlPesosComisiones.Panel1.Controls.Add(Me.LabelControl3)
        Me.SplitContainerControlPesosComisiones.Panel1.Text = "Panel1"
        '
        'SplitContainerControlPesosComisiones.Panel2
        '
        Me.SplitContainerControlPesosComisiones.Panel2.Controls.Add(Me.GridControlColaborador360_PesosComisiones)
        Me.SplitContainerControlPesosComisiones.Panel2.Text = "Panel2"
        Me.SplitContainerControlPesosComisiones.Size = New System.Drawing.Size(936, 515)
        Me.SplitContainerControlPesosComisiones.SplitterPosition = 34
        Me.SplitContainerControlPesosComisiones.TabIndex = 6
        '
        'GroupControlPesosComisiones
        '
        Me.GroupControlPesosComisiones.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupControlPesosComisiones.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupControlPesosComisiones.Appearance.Options.UseBackColor = True
        Me.GroupControlPesosComisiones.Controls.Add(Me.cmbversionPesosComisiones)
        Me.GroupControlPesosComisiones.Controls.Add(Me.ToggleSwitchPesosComisiones)
        Me.GroupControlPesosComisiones.Location = New System.Drawing.Point(566, 2)
        Me.GroupControlPesosComisiones.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupControlPesosComisiones.Name = "GroupControlPesosComisiones"
        Me.GroupControlPesosComisiones.ShowCaption = False
        Me.GroupControlPesosComisiones.Size = New System.Drawing.Size(308, 32)
        Me.GroupControlPesosComisiones.TabIndex = 100
        '
        'cmbversionPesosComisiones
        '
        Me.cmbversionPesosComisiones.Font = New System.Drawing.Font("Tahoma", 7.8!)
        Me.cmbversionPesosComisiones.FormattingEnabled = True
        Me.cmbversionPesosComisiones.Location = New System.Drawing.Point(6, 5)
        Me.cmbversionPesosComisiones.Name = "cmbversionPesosComisiones"
        Me.cmbversionPesosComisiones.Size = New System.Drawing.Size(114, 20)
        Me.cmbversionPesosComisiones.TabIndex = 96
        '
        'ToggleSwitchPesosComisiones
        '
        Me.ToggleSwitchPesosComisiones.Location = New System.Drawing.Point(124, 4)
        Me.ToggleSwitchPesosComisiones.Margin = New System.Windows.Forms.Padding(2)
        Me.ToggleSwitchPesosComisiones.Name = "ToggleSwitchPesosComisiones"
        Me.ToggleSwitchPesosComisiones.Properties.OffText = "No copiar pesos comisión"
        Me.ToggleSwitchPesosComisiones.Properties.OnText = "Copiar pesos comisión"
        Me.ToggleSwitchPesosComisiones.Size = New System.Drawing.Size(179, 24)
        Me.ToggleSwitchPesosComisiones.TabIndex = 98
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(227, 31)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Pesos comisiones"
        '
        'GridControlColaborador360_PesosComisiones
        '
        Me.GridControlColaborador360_PesosComisiones.DataSource = Me.VAPPCOLABORADOR360PESOSCOMISIONESBindingSource
        Me.GridControlColaborador360_PesosComisiones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlColaborador360_PesosComisiones.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlColaborador360_PesosComisiones.Location = New System.Drawing.Point(0, 0)
        Me.GridControlColaborador360_PesosComisiones.MainView = Me.GridViewColaborador360_PesosComisiones
        Me.GridControlColaborador360_PesosComisiones.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlColaborador360_PesosComisiones.Name = "GridControlColaborador360_PesosComisiones"
        Me.GridControlColaborador360_PesosComisiones.Size = New System.Drawing.Size(936, 475)
        Me.GridControlColaborador360_PesosComisiones.TabIndex = 3
        Me.GridControlColaborador360_PesosComisiones.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewColaborador360_PesosComisiones})
        '
        'VAPPCOLABORADOR360PESOSCOMISIONESBindingSource
        '
        Me.VAPPCOLABORADOR360PESOSCOMISIONESBindingSource.DataMember = "V_APP_COLABORADOR360_PESOSCOMISIONES"
        Me.VAPPCOLABORADOR360PESOSCOMISIONESBindingSource.DataSource = Me.DS_V_APP_COLABORADOR360_PESOSCOMISIONES
        '
        'DS_V_APP_COLABORADOR360_PESOSCOMISIONES
        '
        Me.DS_V_APP_COLABORADOR360_PESOSCOMISIONES.DataSetName = "DS_V_APP_COLABORADOR360_PESOSCOMISIONES"
        Me.DS_V_APP_COLABORADOR360_PESOSCOMISIONES.EnforceConstraints = False
        Me.DS_V_APP_COLABORADOR360_PESOSCOMISIONES.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewColaborador360_PesosComisiones
        '
        Me.GridViewColaborador360_PesosComisiones.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumnPESOSCOMISIONES_Colaborador, Me.GridColumnPESOSCOMISIONES_Linea, Me.GridColumnPESOSCOMISIONES_Segmento, Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE, Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA, Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE_NORMAL, Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA_NORMAL, Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_MDO, Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_RX, Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_RXoMDO_NORMAL})
        Me.GridViewColaborador360_PesosComisiones.DetailHeight = 284
        GridFormatRule5.Name = "FormatoSede"
        FormatConditionRuleExpression5.Appearance.ForeColor = System.Drawing.Color.Green
        FormatConditionRuleExpression5.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression5.Expression = "[TIPO_VISITA] = 'Sede'"
        GridFormatRule5.Rule = FormatConditionRuleExpression5
        Me.GridViewColaborador360_PesosComisiones.FormatRules.Add(GridFormatRule5)
        Me.GridViewColaborador360_PesosComisiones.GridControl = Me.GridControlColaborador360_PesosComisiones
        Me.GridViewColaborador360_PesosComisiones.GroupCount = 2
        Me.GridViewColaborador360_PesosComisiones.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_VENTA_BASE", Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE, "Σ={0:p2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_VENTA_GIRA", Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA, "Σ={0:p2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_VENTA_BASE_NORMAL", Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE_NORMAL, "Σ={0:p2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_VENTA_GIRA_NORMAL", Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA_NORMAL, "Σ={0:p2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_AUDITORIA_MDO", Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_MDO, "Σ={0:p2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_AUDITORIA_RX", Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_RX, "Σ={0:p2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_RXoMDO_NORMAL", Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_RXoMDO_NORMAL, "Σ={0:p2}")})
        Me.GridViewColaborador360_PesosComisiones.Name = "GridViewColaborador360_PesosComisiones"
        Me.GridViewColaborador360_PesosComisiones.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridViewColaborador360_PesosComisiones.OptionsPrint.ExpandAllDetails = True
        Me.GridViewColaborador360_PesosComisiones.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnPESOSCOMISIONES_Colaborador, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnPESOSCOMISIONES_Linea, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumnPESOSCOMISIONES_Colaborador
        '
        Me.GridColumnPESOSCOMISIONES_Colaborador.Caption = "Colaborador"
        Me.GridColumnPESOSCOMISIONES_Colaborador.FieldName = "COLABORADOR"
        Me.GridColumnPESOSCOMISIONES_Colaborador.MinWidth = 19
        Me.GridColumnPESOSCOMISIONES_Colaborador.Name = "GridColumnPESOSCOMISIONES_Colaborador"
        Me.GridColumnPESOSCOMISIONES_Colaborador.Visible = True
        Me.GridColumnPESOSCOMISIONES_Colaborador.VisibleIndex = 0
        Me.GridColumnPESOSCOMISIONES_Colaborador.Width = 187
        '
        'GridColumnPESOSCOMISIONES_Linea
        '
        Me.GridColumnPESOSCOMISIONES_Linea.Caption = "Línea"
        Me.GridColumnPESOSCOMISIONES_Linea.FieldName = "LINEA"
        Me.GridColumnPESOSCOMISIONES_Linea.MinWidth = 19
        Me.GridColumnPESOSCOMISIONES_Linea.Name = "GridColumnPESOSCOMISIONES_Linea"
        Me.GridColumnPESOSCOMISIONES_Linea.Visible = True
        Me.GridColumnPESOSCOMISIONES_Linea.VisibleIndex = 2
        Me.GridColumnPESOSCOMISIONES_Linea.Width = 70
        '
        'GridColumnPESOSCOMISIONES_Segmento
        '
        Me.GridColumnPESOSCOMISIONES_Segmento.Caption = "Segmento"
        Me.GridColumnPESOSCOMISIONES_Segmento.FieldName = "SEGMENTO"
        Me.GridColumnPESOSCOMISIONES_Segmento.MinWidth = 19
        Me.GridColumnPESOSCOMISIONES_Segmento.Name = "GridColumnPESOSCOMISIONES_Segmento"
        Me.GridColumnPESOSCOMISIONES_Segmento.Visible = True
        Me.GridColumnPESOSCOMISIONES_Segmento.VisibleIndex = 0
        Me.GridColumnPESOSCOMISIONES_Segmento.Width = 94
        '
        'GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE
        '
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE.Caption = "% Vta Base-Ajust."
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE.DisplayFormat.FormatString = "p2"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE.FieldName = "PESO_RELATIVO_VENTA_BASE"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE.GroupFormat.FormatString = "p2"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE.MinWidth = 19
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE.Name = "GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE.Visible = True
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE.VisibleIndex = 2
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE.Width = 79
        '
        'GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA
        '
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA.Caption = "% Vta Gira-Ajust."
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA.DisplayFormat.FormatString = "p2"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA.FieldName = "PESO_RELATIVO_VENTA_GIRA"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA.GroupFormat.FormatString = "p2"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA.MinWidth = 19
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA.Name = "GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA.Visible = True
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA.VisibleIndex = 4
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA.Width = 72
        '
        'GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE_NORMAL
        '
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE_NORMAL.Caption = "% Vta Base-Normal"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE_NORMAL.DisplayFormat.FormatString = "p2"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE_NORMAL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE_NORMAL.FieldName = "PESO_RELATIVO_VENTA_BASE_NORMAL"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE_NORMAL.GroupFormat.FormatString = "p2"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE_NORMAL.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE_NORMAL.MinWidth = 19
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE_NORMAL.Name = "GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE_NORMAL"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE_NORMAL.Visible = True
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE_NORMAL.VisibleIndex = 1
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE_NORMAL.Width = 81
        '
        'GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA_NORMAL
        '
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA_NORMAL.Caption = "% Vta Gira-Normal"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA_NORMAL.DisplayFormat.FormatString = "p2"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA_NORMAL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA_NORMAL.FieldName = "PESO_RELATIVO_VENTA_GIRA_NORMAL"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA_NORMAL.GroupFormat.FormatString = "p2"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA_NORMAL.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA_NORMAL.MinWidth = 19
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA_NORMAL.Name = "GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA_NORMAL"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA_NORMAL.Visible = True
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA_NORMAL.VisibleIndex = 3
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA_NORMAL.Width = 76
        '
        'GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_MDO
        '
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_MDO.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_MDO.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_MDO.Caption = "% MDO-Ajust."
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_MDO.DisplayFormat.FormatString = "p2"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_MDO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_MDO.FieldName = "PESO_RELATIVO_AUDITORIA_MDO"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_MDO.GroupFormat.FormatString = "p2"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_MDO.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_MDO.MinWidth = 19
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_MDO.Name = "GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_MDO"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_MDO.Visible = True
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_MDO.VisibleIndex = 6
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_MDO.Width = 63
        '
        'GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_RX
        '
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_RX.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_RX.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_RX.Caption = "% RX-Ajust."
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_RX.DisplayFormat.FormatString = "p2"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_RX.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_RX.FieldName = "PESO_RELATIVO_AUDITORIA_RX"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_RX.GroupFormat.FormatString = "p2"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_RX.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_RX.MinWidth = 19
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_RX.Name = "GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_RX"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_RX.Visible = True
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_RX.VisibleIndex = 7
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_RX.Width = 61
        '
        'GridColumnPESOSCOMISIONES_PESO_RELATIVO_RXoMDO_NORMAL
        '
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_RXoMDO_NORMAL.Caption = "% MDO/RX-Normal"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_RXoMDO_NORMAL.DisplayFormat.FormatString = "p2"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_RXoMDO_NORMAL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_RXoMDO_NORMAL.FieldName = "PESO_RELATIVO_RXoMDO_NORMAL"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_RXoMDO_NORMAL.GroupFormat.FormatString = "p2"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_RXoMDO_NORMAL.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_RXoMDO_NORMAL.MinWidth = 19
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_RXoMDO_NORMAL.Name = "GridColumnPESOSCOMISIONES_PESO_RELATIVO_RXoMDO_NORMAL"
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_RXoMDO_NORMAL.Visible = True
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_RXoMDO_NORMAL.VisibleIndex = 5
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_RXoMDO_NORMAL.Width = 78
        '
        'WizardPage03_FicheroMedico
        '
        Me.WizardPage03_FicheroMedico.Controls.Add(Me.SplitContainerControlFicheroMedico)
        Me.WizardPage03_FicheroMedico.DescriptionText = "Detalle de los médicos asignados al colaborador, correspondientes a la versión vig" &
    "ente."
        Me.WizardPage03_FicheroMedico.Margin = New System.Windows.Forms.Padding(2)
        Me.WizardPage03_FicheroMedico.Name = "WizardPage03_FicheroMedico"
        Me.WizardPage03_FicheroMedico.Size = New System.Drawing.Size(936, 515)
        Me.WizardPage03_FicheroMedico.Text = "Fichero médico asignado al colaborador, en el plan vigente"
        '
        'SplitContainerControlFicheroMedico
        '
        Me.SplitContainerControlFicheroMedico.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlFicheroMedico.Horizontal = False
        Me.SplitContainerControlFicheroMedico.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlFicheroMedico.Margin = New System.Windows.Forms.Padding(2)
        Me.SplitContainerControlFicheroMedico.Name = "SplitContainerControlFicheroMedico"
        '
        'SplitContainerControlFicheroMedico.Panel1
        '
        Me.SplitContainerControlFicheroMedico.Panel1.Controls.Add(Me.GroupControlFicheroMedico)
        Me.SplitContainerControlFicheroMedico.Panel1.Controls.Add(Me.LabelControl5)
        Me.SplitContainerControlFicheroMedico.Panel1.Text = "Panel1"
        '
        'SplitContainerControlFicheroMedico.Panel2
        '
        Me.SplitContainerControlFicheroMedico.Panel2.Controls.Add(Me.GridControlColaborador360_FicheroMedico)
        Me.SplitContainerControlFicheroMedico.Panel2.Text = "Panel2"
        Me.SplitContainerControlFicheroMedico.Size = New System.Drawing.Size(936, 515)
        Me.SplitContainerControlFicheroMedico.SplitterPosition = 34
        Me.SplitContainerControlFicheroMedico.TabIndex = 6
        '
        'GroupControlFicheroMedico
        '
        Me.GroupControlFicheroMedico.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupControlFicheroMedico.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupControlFicheroMedico.Appearance.Options.UseBackColor = True
        Me.GroupControlFicheroMedico.Controls.Add(Me.cmbversionFicheroMedico)
        Me.GroupControlFicheroMedico.Controls.Add(Me.ToggleSwitchFicheroMedico)
        Me.GroupControlFicheroMedico.Location = New System.Drawing.Point(398, 2)
        Me.GroupControlFicheroMedico.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupControlFicheroMedico.Name = "GroupControlFicheroMedico"
        Me.GroupControlFicheroMedico.ShowCaption = False
        Me.GroupControlFicheroMedico.Size = New System.Drawing.Size(476, 32)
        Me.GroupControlFicheroMedico.TabIndex = 101
        '
        'cmbversionFicheroMedico
        '
        Me.cmbversionFicheroMedico.Font = New System.Drawing.Font("Tahoma", 7.8!)
        Me.cmbversionFicheroMedico.FormattingEnabled = True
        Me.cmbversionFicheroMedico.Location = New System.Drawing.Point(9, 5)
        Me.cmbversionFicheroMedico.Name = "cmbversionFicheroMedico"
        Me.cmbversionFicheroMedico.Size = New System.Drawing.Size(278, 20)
        Me.cmbversionFicheroMedico.TabIndex = 96
        '
        'ToggleSwitchFicheroMedico
        '
        Me.ToggleSwitchFicheroMedico.Location = New System.Drawing.Point(292, 5)
        Me.ToggleSwitchFicheroMedico.Margin = New System.Windows.Forms.Padding(2)
        Me.ToggleSwitchFicheroMedico.Name = "ToggleSwitchFicheroMedico"
        Me.ToggleSwitchFicheroMedico.Properties.OffText = "No copiar Fichero Médico"
        Me.ToggleSwitchFicheroMedico.Properties.OnText = "Copiar Fichero Médico"
        Me.ToggleSwitchFicheroMedico.Size = New System.Drawing.Size(179, 24)
        Me.ToggleSwitchFicheroMedico.TabIndex = 99
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Firebrick
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(196, 31)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Fichero Médico"
        '
        'GridControlColaborador360_FicheroMedico
        '
        Me.GridControlColaborador360_FicheroMedico.DataSource = Me.VAPPCOLABORADOR360FICHEROMEDICOBindingSource
        Me.GridControlColaborador360_FicheroMedico.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlColaborador360_FicheroMedico.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlColaborador360_FicheroMedico.Location = New System.Drawing.Point(0, 0)
        Me.GridControlColaborador360_FicheroMedico.MainView = Me.GridViewColaborador360_FicheroMedico
        Me.GridControlColaborador360_FicheroMedico.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlColaborador360_FicheroMedico.Name = "GridControlColaborador360_FicheroMedico"
        Me.GridControlColaborador360_FicheroMedico.Size = New System.Drawing.Size(936, 475)
        Me.GridControlColaborador360_FicheroMedico.TabIndex = 3
        Me.GridControlColaborador360_FicheroMedico.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewColaborador360_FicheroMedico})
        '
        'VAPPCOLABORADOR360FICHEROMEDICOBindingSource
        '
        Me.VAPPCOLABORADOR360FICHEROMEDICOBindingSource.DataMember = "V_APP_COLABORADOR360_FICHEROMEDICO"
        Me.VAPPCOLABORADOR360FICHEROMEDICOBindingSource.DataSource = Me.DS_V_APP_COLABORADOR360_FICHEROMEDICO
        '
        'DS_V_APP_COLABORADOR360_FICHEROMEDICO
        '
        Me.DS_V_APP_COLABORADOR360_FICHEROMEDICO.DataSetName = "DS_V_APP_COLABORADOR360_FICHEROMEDICO"
        Me.DS_V_APP_COLABORADOR360_FICHEROMEDICO.EnforceConstraints = False
        Me.DS_V_APP_COLABORADOR360_FICHEROMEDICO.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewColaborador360_FicheroMedico
        '
        Me.GridViewColaborador360_FicheroMedico.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumnFICHERO_Colaborador, Me.GridColumnFICHERO_Medico, Me.GridColumnFICHERO_Especialidad, Me.GridColumnFICHERO_Region, Me.GridColumnFICHERO_Provincia, Me.GridColumnFICHERO_Ciudad, Me.GridColumnFICHERO_Poblacion})
        Me.GridViewColaborador360_FicheroMedico.DetailHeight = 284
        GridFormatRule6.Name = "FormatoSede"
        FormatConditionRuleExpression6.Appearance.ForeColor = System.Drawing.Color.Green
        FormatConditionRuleExpression6.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression6.Expression = "[TIPO_VISITA] = 'Sede'"
        GridFormatRule6.Rule = FormatConditionRuleExpression6
        Me.GridViewColaborador360_FicheroMedico.FormatRules.Add(GridFormatRule6)
        Me.GridViewColaborador360_FicheroMedico.GridControl = Me.GridControlColaborador360_FicheroMedico
        Me.GridViewColaborador360_FicheroMedico.GroupCount = 3
        Me.GridViewColaborador360_FicheroMedico.Name = "GridViewColaborador360_FicheroMedico"
        Me.GridViewColaborador360_FicheroMedico.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridViewColaborador360_FicheroMedico.OptionsPrint.ExpandAllDetails = True
        Me.GridViewColaborador360_FicheroMedico.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnFICHERO_Colaborador, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnFICHERO_Region, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnFICHERO_Provincia, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumnFICHERO_Colaborador
        '
        Me.GridColumnFICHERO_Colaborador.Caption = "Colaborador"
        Me.GridColumnFICHERO_Colaborador.FieldName = "COLABORADOR"
        Me.GridColumnFICHERO_Colaborador.MinWidth = 19
        Me.GridColumnFICHERO_Colaborador.Name = "GridColumnFICHERO_Colaborador"
        Me.GridColumnFICHERO_Colaborador.Visible = True
        Me.GridColumnFICHERO_Colaborador.VisibleIndex = 4
        Me.GridColumnFICHERO_Colaborador.Width = 187
        '
        'GridColumnFICHERO_Medico
        '
        Me.GridColumnFICHERO_Medico.Caption = "Médico"
        Me.GridColumnFICHERO_Medico.FieldName = "MEDICO"
        Me.GridColumnFICHERO_Medico.MinWidth = 19
        Me.GridColumnFICHERO_Medico.Name = "GridColumnFICHERO_Medico"
        Me.GridColumnFICHERO_Medico.Visible = True
        Me.GridColumnFICHERO_Medico.VisibleIndex = 2
        Me.GridColumnFICHERO_Medico.Width = 226
        '
        'GridColumnFICHERO_Especialidad
        '
        Me.GridColumnFICHERO_Especialidad.Caption = "Especialidad"
        Me.GridColumnFICHERO_Especialidad.FieldName = "ESPECIALIDAD"
        Me.GridColumnFICHERO_Especialidad.MinWidth = 19
        Me.GridColumnFICHERO_Especialidad.Name = "GridColumnFICHERO_Especialidad"
        Me.GridColumnFICHERO_Especialidad.Visible = True
        Me.GridColumnFICHERO_Especialidad.VisibleIndex = 3
        Me.GridColumnFICHERO_Especialidad.Width = 91
        '
        'GridColumnFICHERO_Region
        '
        Me.GridColumnFICHERO_Region.Caption = "Región"
        Me.GridColumnFICHERO_Region.FieldName = "REGION"
        Me.GridColumnFICHERO_Region.MinWidth = 19
        Me.GridColumnFICHERO_Region.Name = "GridColumnFICHERO_Region"
        Me.GridColumnFICHERO_Region.Visible = True
        Me.GridColumnFICHERO_Region.VisibleIndex = 3
        Me.GridColumnFICHERO_Region.Width = 70
        '
        'GridColumnFICHERO_Provincia
        '
        Me.GridColumnFICHERO_Provincia.Caption = "Provincia"
        Me.GridColumnFICHERO_Provincia.FieldName = "PROVINCIA"
        Me.GridColumnFICHERO_Provincia.MinWidth = 19
        Me.GridColumnFICHERO_Provincia.Name = "GridColumnFICHERO_Provincia"
        Me.GridColumnFICHERO_Provincia.Visible = True
        Me.GridColumnFICHERO_Provincia.VisibleIndex = 3
        Me.GridColumnFICHERO_Provincia.Width = 70
        '
        'GridColumnFICHERO_Ciudad
        '
        Me.GridColumnFICHERO_Ciudad.Caption = "Ciudad"
        Me.GridColumnFICHERO_Ciudad.FieldName = "CIUDAD"
        Me.GridColumnFICHERO_Ciudad.MinWidth = 19
        Me.GridColumnFICHERO_Ciudad.Name = "GridColumnFICHERO_Ciudad"
        Me.GridColumnFICHERO_Ciudad.Visible = True
        Me.GridColumnFICHERO_Ciudad.VisibleIndex = 0
        Me.GridColumnFICHERO_Ciudad.Width = 130
        '
        'GridColumnFICHERO_Poblacion
        '
        Me.GridColumnFICHERO_Poblacion.Caption = "Población Médico"
        Me.GridColumnFICHERO_Poblacion.FieldName = "POBLACION"
        Me.GridColumnFICHERO_Poblacion.MinWidth = 19
        Me.GridColumnFICHERO_Poblacion.Name = "GridColumnFICHERO_Poblacion"
        Me.GridColumnFICHERO_Poblacion.Visible = True
        Me.GridColumnFICHERO_Poblacion.VisibleIndex = 1
        Me.GridColumnFICHERO_Poblacion.Width = 278
        '
        'WizardPage04_Bricks
        '
        Me.WizardPage04_Bricks.Controls.Add(Me.SplitContainerControl1)
        Me.WizardPage04_Bricks.Margin = New System.Windows.Forms.Padding(2)
        Me.WizardPage04_Bricks.Name = "WizardPage04_Bricks"
        Me.WizardPage04_Bricks.Size = New System.Drawing.Size(936, 515)
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControlBricks)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl6)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControlColaborador360_Bricks)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(936, 515)
        Me.SplitContainerControl1.SplitterPosition = 34
        Me.SplitContainerControl1.TabIndex = 7
        '
        'GroupControlBricks
        '
        Me.GroupControlBricks.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupControlBricks.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupControlBricks.Appearance.Options.UseBackColor = True
        Me.GroupControlBricks.Controls.Add(Me.cmbversionBricks)
        Me.GroupControlBricks.Controls.Add(Me.ToggleSwitchBricks)
        Me.GroupControlBricks.Location = New System.Drawing.Point(566, 2)
        Me.GroupControlBricks.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupControlBricks.Name = "GroupControlBricks"
        Me.GroupControlBricks.ShowCaption = False
        Me.GroupControlBricks.Size = New System.Drawing.Size(308, 32)
        Me.GroupControlBricks.TabIndex = 102
        '
        'cmbversionBricks
        '
        Me.cmbversionBricks.Font = New System.Drawing.Font("Tahoma", 7.8!)
        Me.cmbversionBricks.FormattingEnabled = True
        Me.cmbversionBricks.Location = New System.Drawing.Point(6, 5)
        Me.cmbversionBricks.Name = "cmbversionBricks"
        Me.cmbversionBricks.Size = New System.Drawing.Size(114, 20)
        Me.cmbversionBricks.TabIndex = 96
        '
        'ToggleSwitchBricks
        '
        Me.ToggleSwitchBricks.Location = New System.Drawing.Point(124, 4)
        Me.ToggleSwitchBricks.Margin = New System.Windows.Forms.Padding(2)
        Me.ToggleSwitchBricks.Name = "ToggleSwitchBricks"
        Me.ToggleSwitchBricks.Properties.OffText = "No copiar Bricks"
        Me.ToggleSwitchBricks.Properties.OnText = "Copiar Bicks"
        Me.ToggleSwitchBricks.Size = New System.Drawing.Size(179, 24)
        Me.ToggleSwitchBricks.TabIndex = 99
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.OliveDrab
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(375, 31)
        Me.LabelControl6.TabIndex = 100
        Me.LabelControl6.Text = "Bricks (bloques territoriales)"
        '
        'GridControlColaborador360_Bricks
        '
        Me.GridControlColaborador360_Bricks.DataSource = Me.VAPPCOLABORADOR360BRICKSBindingSource
        Me.GridControlColaborador360_Bricks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlColaborador360_Bricks.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlColaborador360_Bricks.Location = New System.Drawing.Point(0, 0)
        Me.GridControlColaborador360_Bricks.MainView = Me.GridView_Bricks
        Me.GridControlColaborador360_Bricks.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlColaborador360_Bricks.Name = "GridControlColaborador360_Bricks"
        Me.GridControlColaborador360_Bricks.Size = New System.Drawing.Size(936, 475)
        Me.GridControlColaborador360_Bricks.TabIndex = 4
        Me.GridControlColaborador360_Bricks.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_Bricks})
        '
        'VAPPCOLABORADOR360BRICKSBindingSource
        '
        Me.VAPPCOLABORADOR360BRICKSBindingSource.DataMember = "V_APP_COLABORADOR360_BRICKS"
        Me.VAPPCOLABORADOR360BRICKSBindingSource.DataSource = Me.DS_V_APP_COLABORADOR360_BRICKS
        '
        'DS_V_APP_COLABORADOR360_BRICKS
        '
        Me.DS_V_APP_COLABORADOR360_BRICKS.DataSetName = "DS_V_APP_COLABORADOR360_BRICKS"
        Me.DS_V_APP_COLABORADOR360_BRICKS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView_Bricks
        '
        Me.GridView_Bricks.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn4, Me.GridColumn5, Me.GridColumn8, Me.GridColumn6, Me.GridColumn7, Me.GridColumn9})
        Me.GridView_Bricks.DetailHeight = 284
        GridFormatRule7.Column = Me.GridColumn5
        GridFormatRule7.Name = "FormatoSede"
        FormatConditionRuleExpression7.Appearance.ForeColor = System.Drawing.Color.Green
        FormatConditionRuleExpression7.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression7.Expression = "[TIPO_VISITA] = 'Sede'"
        GridFormatRule7.Rule = FormatConditionRuleExpression7
        Me.GridView_Bricks.FormatRules.Add(GridFormatRule7)
        Me.GridView_Bricks.GridControl = Me.GridControlColaborador360_Bricks
        Me.GridView_Bricks.GroupCount = 3
        Me.GridView_Bricks.Name = "GridView_Bricks"
        Me.GridView_Bricks.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView_Bricks.OptionsPrint.ExpandAllDetails = True
        Me.GridView_Bricks.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn1, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn2, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn4, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn7, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn5, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn6, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Colaborador"
        Me.GridColumn1.FieldName = "COLABORADOR"
        Me.GridColumn1.MinWidth = 19
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 6
        Me.GridColumn1.Width = 187
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Línea"
        Me.GridColumn2.FieldName = "LINEA"
        Me.GridColumn2.MinWidth = 19
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 70
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Segmento"
        Me.GridColumn4.FieldName = "SEGMENTO"
        Me.GridColumn4.MinWidth = 19
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 169
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Región"
        Me.GridColumn8.FieldName = "REGION"
        Me.GridColumn8.MinWidth = 19
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        Me.GridColumn8.Width = 118
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Ciudad"
        Me.GridColumn6.FieldName = "CIUDAD"
        Me.GridColumn6.MinWidth = 19
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 167
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Población"
        Me.GridColumn7.FieldName = "POBLACION"
        Me.GridColumn7.MinWidth = 19
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 2
        Me.GridColumn7.Width = 253
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Brick"
        Me.GridColumn9.FieldName = "BRICK"
        Me.GridColumn9.MinWidth = 19
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 3
        Me.GridColumn9.Width = 241
        '
        'WelcomeWizard_P360HeredaColaborador
        '
        Me.WelcomeWizard_P360HeredaColaborador.Controls.Add(Me.GridLookUpEditColaboradorDestino)
        Me.WelcomeWizard_P360HeredaColaborador.Controls.Add(Me.PictureEdit2)
        Me.WelcomeWizard_P360HeredaColaborador.Controls.Add(Me.FotoColaboradorDestino)
        Me.WelcomeWizard_P360HeredaColaborador.Controls.Add(Me.FotoColaboradorOrigen)
        Me.WelcomeWizard_P360HeredaColaborador.Controls.Add(Me.PictureEdit1)
        Me.WelcomeWizard_P360HeredaColaborador.Controls.Add(Me.GridLookUpEditColaboradorOrigen)
        Me.WelcomeWizard_P360HeredaColaborador.DescriptionText = "Con esta opción se podrá heredar(clonar) o remplazar(sustituir) la configuración " &
    "de un colaborador basada en la configuración de un colaborador existente [En el p" &
    "eriodo seleccionado]"
        Me.WelcomeWizard_P360HeredaColaborador.Margin = New System.Windows.Forms.Padding(2)
        Me.WelcomeWizard_P360HeredaColaborador.Name = "WelcomeWizard_P360HeredaColaborador"
        Me.WelcomeWizard_P360HeredaColaborador.Size = New System.Drawing.Size(936, 515)
        Me.WelcomeWizard_P360HeredaColaborador.Text = "Heredar(Clonar) configuración de un colaborador base a otro colaborador"
        '
        'GridLookUpEditColaboradorDestino
        '
        Me.GridLookUpEditColaboradorDestino.EditValue = "S"
        Me.GridLookUpEditColaboradorDestino.Location = New System.Drawing.Point(509, 159)
        Me.GridLookUpEditColaboradorDestino.Margin = New System.Windows.Forms.Padding(2)
        Me.GridLookUpEditColaboradorDestino.Name = "GridLookUpEditColaboradorDestino"
        Me.GridLookUpEditColaboradorDestino.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GridLookUpEditColaboradorDestino.Properties.DataSource = Me.VAPPCOLABORADOR360PERFIL_DestinoBindingSource
        Me.GridLookUpEditColaboradorDestino.Properties.DisplayMember = "COLABORADOR"
        Me.GridLookUpEditColaboradorDestino.Properties.PopupView = Me.TileView1
        Me.GridLookUpEditColaboradorDestino.Properties.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit3, Me.RepositoryItemImageComboBox2, Me.RepositoryItemImageEdit3, Me.RepositoryItemPopupGalleryEdit2})
        Me.GridLookUpEditColaboradorDestino.Properties.ValueMember = "COD_COLAB"
        Me.GridLookUpEditColaboradorDestino.Properties.ViewType = DevExpress.XtraEditors.Repository.GridLookUpViewType.TileView
        Me.GridLookUpEditColaboradorDestino.Size = New System.Drawing.Size(413, 20)
        Me.GridLookUpEditColaboradorDestino.TabIndex = 16
        '
        'VAPPCOLABORADOR360PERFIL_DestinoBindingSource
        '
        Me.VAPPCOLABORADOR360PERFIL_DestinoBindingSource.DataMember = "V_APP_COLABORADOR360_PERFIL"
        Me.VAPPCOLABORADOR360PERFIL_DestinoBindingSource.DataSource = Me.DS_V_APP_COLABORADOR360_PERFIL
        '
        'TileView1
        '
        Me.TileView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.TileViewColumn1, Me.TileViewColumn2, Me.TileViewColumn3, Me.TileViewColumn4, Me.TileViewColumn5, Me.TileViewColumn6})
        Me.TileView1.Name = "TileView1"
        Me.TileView1.OptionsBehavior.AllowMousePanning = False
        Me.TileView1.OptionsBehavior.AllowSmoothScrolling = True
        Me.TileView1.OptionsTiles.AllowPressAnimation = False
        Me.TileView1.OptionsTiles.GroupTextPadding = New System.Windows.Forms.Padding(12, 8, 12, 8)
        Me.TileView1.OptionsTiles.IndentBetweenGroups = 0
        Me.TileView1.OptionsTiles.IndentBetweenItems = 0
        Me.TileView1.OptionsTiles.ItemSize = New System.Drawing.Size(490, 338)
        Me.TileView1.OptionsTiles.LayoutMode = DevExpress.XtraGrid.Views.Tile.TileViewLayoutMode.Table
        Me.TileView1.OptionsTiles.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TileView1.OptionsTiles.Padding = New System.Windows.Forms.Padding(0)
        Me.TileView1.OptionsTiles.RowCount = 0
        Me.TileView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.TileViewColumn3, DevExpress.Data.ColumnSortOrder.Ascending)})
        TableRowDefinition5.Length.Value = 28.0R
        TableRowDefinition6.Length.Value = 250.0R
        TableRowDefinition7.Length.Value = 20.0R
        TableRowDefinition8.Length.Value = 24.0R
        Me.TileView1.TileRows.Add(TableRowDefinition5)
        Me.TileView1.TileRows.Add(TableRowDefinition6)
        Me.TileView1.TileRows.Add(TableRowDefinition7)
        Me.TileView1.TileRows.Add(TableRowDefinition8)

    End Sub


End Class
