Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart60()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim PivotGridCustomTotal81 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim PivotGridCustomTotal82 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim PivotGridCustomTotal83 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim PivotGridCustomTotal84 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim PivotGridCustomTotal85 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.Preview.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.Preview.Options.UseForeColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.Row.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.Row.Options.UseForeColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAssignID, Me.colUserId, Me.colSecurityGroupId1})
        Me.GridView_Seguridad_UsuariosxGrupo.GridControl = Me.GridControl_Seguridad_UsuariosxGrupo
        Me.GridView_Seguridad_UsuariosxGrupo.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pesosegmento", Nothing, " ")})
        Me.GridView_Seguridad_UsuariosxGrupo.Name = "GridView_Seguridad_UsuariosxGrupo"
        Me.GridView_Seguridad_UsuariosxGrupo.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView_Seguridad_UsuariosxGrupo.OptionsView.EnableAppearanceOddRow = True
        Me.GridView_Seguridad_UsuariosxGrupo.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSecurityGroupId1, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colUserId, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colAssignID
        '
        Me.colAssignID.Caption = "Id"
        Me.colAssignID.FieldName = "AssignID"
        Me.colAssignID.Name = "colAssignID"
        Me.colAssignID.OptionsColumn.ReadOnly = True
        Me.colAssignID.Width = 34
        '
        'colUserId
        '
        Me.colUserId.Caption = "Usuario"
        Me.colUserId.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit102
        Me.colUserId.FieldName = "UserId"
        Me.colUserId.Name = "colUserId"
        Me.colUserId.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colUserId.Visible = True
        Me.colUserId.VisibleIndex = 0
        Me.colUserId.Width = 289
        '
        'colSecurityGroupId1
        '
        Me.colSecurityGroupId1.Caption = "Grupo"
        Me.colSecurityGroupId1.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit101
        Me.colSecurityGroupId1.FieldName = "SecurityGroupId"
        Me.colSecurityGroupId1.Name = "colSecurityGroupId1"
        Me.colSecurityGroupId1.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colSecurityGroupId1.Visible = True
        Me.colSecurityGroupId1.VisibleIndex = 1
        Me.colSecurityGroupId1.Width = 608
        '
        'VAPPFICHEROMEDICOBindingSource
        '
        Me.VAPPFICHEROMEDICOBindingSource.DataMember = "V_APP_FICHERO_MEDICO"
        Me.VAPPFICHEROMEDICOBindingSource.DataSource = Me.DS_V_APP_FICHERO_MEDICO
        '
        'DS_V_APP_FICHERO_MEDICO
        '
        Me.DS_V_APP_FICHERO_MEDICO.DataSetName = "DS_V_APP_FICHERO_MEDICO"
        Me.DS_V_APP_FICHERO_MEDICO.EnforceConstraints = False
        Me.DS_V_APP_FICHERO_MEDICO.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TPOBLACIONBindingSource2
        '
        Me.TPOBLACIONBindingSource2.DataMember = "T_POBLACION"
        Me.TPOBLACIONBindingSource2.DataSource = Me.DS_Regiones
        '
        'DS_Regiones
        '
        Me.DS_Regiones.DataSetName = "DS_Regiones"
        Me.DS_Regiones.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VINTERFASECOLABORADORES_ACTIVOSBindingSource
        '
        Me.VINTERFASECOLABORADORES_ACTIVOSBindingSource.DataMember = "V_INTERFASE_COLABORADOR"
        Me.VINTERFASECOLABORADORES_ACTIVOSBindingSource.DataSource = Me.DS_V_INTERFASE_COLABORADOR
        Me.VINTERFASECOLABORADORES_ACTIVOSBindingSource.Filter = "ESTADO_COLABORADOR = 'Activo'"
        '
        'VPanelFuerzaVentasBindingSource
        '
        Me.VPanelFuerzaVentasBindingSource.DataMember = "V_PanelFuerzaVentas"
        Me.VPanelFuerzaVentasBindingSource.DataSource = Me.DS_V_PanelFuerzaVentas
        '
        'DS_V_PanelFuerzaVentas
        '
        Me.DS_V_PanelFuerzaVentas.DataSetName = "DS_V_PanelFuerzaVentas"
        Me.DS_V_PanelFuerzaVentas.EnforceConstraints = False
        Me.DS_V_PanelFuerzaVentas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VRESUMENRANKINGBindingSource
        '
        Me.VRESUMENRANKINGBindingSource.DataMember = "V_RESUMEN_RANKING"
        Me.VRESUMENRANKINGBindingSource.DataSource = Me.DS_V_RESUMEN_RANKING
        '
        'DS_V_RESUMEN_RANKING
        '
        Me.DS_V_RESUMEN_RANKING.DataSetName = "DS_V_RESUMEN_RANKING"
        Me.DS_V_RESUMEN_RANKING.EnforceConstraints = False
        Me.DS_V_RESUMEN_RANKING.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'V_INTERFASE_COLABORADORTableAdapter4
        '
        Me.V_INTERFASE_COLABORADORTableAdapter4.ClearBeforeFill = True
        '
        'T_EJECUCIONES_RXTableAdapter
        '
        Me.T_EJECUCIONES_RXTableAdapter.ClearBeforeFill = True
        '
        'DS_T_EJECUCIONES_RX
        '
        Me.DS_T_EJECUCIONES_RX.DataSetName = "DS_T_EJECUCIONES_RX"
        Me.DS_T_EJECUCIONES_RX.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SP_GetFactSELLINTableAdapter
        '
        Me.SP_GetFactSELLINTableAdapter.ClearBeforeFill = True
        '
        'fieldAnio1
        '
        Me.fieldAnio1.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldAnio1.Appearance.Cell.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldAnio1.Appearance.Cell.Options.UseForeColor = True
        Me.fieldAnio1.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldAnio1.Appearance.Header.Options.UseForeColor = True
        Me.fieldAnio1.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldAnio1.AreaIndex = 0
        Me.fieldAnio1.FieldName = "Año"
        Me.fieldAnio1.Name = "fieldAnio1"
        Me.fieldAnio1.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldAnio1.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'fieldMes3
        '
        Me.fieldMes3.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldMes3.Appearance.Cell.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldMes3.Appearance.Cell.Options.UseForeColor = True
        Me.fieldMes3.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldMes3.Appearance.Header.Options.UseForeColor = True
        Me.fieldMes3.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldMes3.AreaIndex = 1
        Me.fieldMes3.FieldName = "Mes"
        Me.fieldMes3.Name = "fieldMes3"
        Me.fieldMes3.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldMes3.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'fieldLINEA4
        '
        Me.fieldLINEA4.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldLINEA4.Appearance.Cell.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldLINEA4.Appearance.Cell.Options.UseForeColor = True
        Me.fieldLINEA4.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldLINEA4.Appearance.Header.Options.UseForeColor = True
        Me.fieldLINEA4.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldLINEA4.AreaIndex = 1
        Me.fieldLINEA4.Caption = "Línea"
        Me.fieldLINEA4.FieldName = "LINEA"
        Me.fieldLINEA4.Name = "fieldLINEA4"
        Me.fieldLINEA4.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldLINEA4.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldLINEA4.Width = 75
        '
        'fieldSegmento
        '
        Me.fieldSegmento.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldSegmento.Appearance.Cell.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldSegmento.Appearance.Cell.Options.UseForeColor = True
        Me.fieldSegmento.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldSegmento.Appearance.Header.Options.UseForeColor = True
        Me.fieldSegmento.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldSegmento.AreaIndex = 2
        Me.fieldSegmento.FieldName = "Segmento"
        Me.fieldSegmento.Name = "fieldSegmento"
        Me.fieldSegmento.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldSegmento.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldSegmento.Width = 90
        '
        'fieldTipocolaborador
        '
        Me.fieldTipocolaborador.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldTipocolaborador.Appearance.Cell.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldTipocolaborador.Appearance.Cell.Options.UseForeColor = True
        Me.fieldTipocolaborador.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldTipocolaborador.Appearance.Header.Options.UseForeColor = True
        Me.fieldTipocolaborador.AreaIndex = 0
        Me.fieldTipocolaborador.Caption = "Rep|Sup"
        Me.fieldTipocolaborador.FieldName = "Tipocolaborador"
        Me.fieldTipocolaborador.Name = "fieldTipocolaborador"
        Me.fieldTipocolaborador.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldTipocolaborador.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'fieldFuncion
        '
        Me.fieldFuncion.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFuncion.Appearance.Cell.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldFuncion.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFuncion.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldFuncion.Appearance.Header.Options.UseForeColor = True
        Me.fieldFuncion.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldFuncion.AreaIndex = 0
        Me.fieldFuncion.Caption = "Función"
        Me.fieldFuncion.FieldName = "Funcion"
        Me.fieldFuncion.Name = "fieldFuncion"
        Me.fieldFuncion.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFuncion.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'fieldPosicionProducto1
        '
        Me.fieldPosicionProducto1.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldPosicionProducto1.Appearance.Cell.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldPosicionProducto1.Appearance.Cell.Options.UseForeColor = True
        Me.fieldPosicionProducto1.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldPosicionProducto1.Appearance.Header.Options.UseForeColor = True
        Me.fieldPosicionProducto1.AreaIndex = 2
        Me.fieldPosicionProducto1.Caption = "Posición Producto"
        Me.fieldPosicionProducto1.FieldName = "PosicionProducto"
        Me.fieldPosicionProducto1.Name = "fieldPosicionProducto1"
        '
        'fieldtipoPago1
        '
        Me.fieldtipoPago1.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldtipoPago1.Appearance.Cell.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldtipoPago1.Appearance.Cell.Options.UseForeColor = True
        Me.fieldtipoPago1.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldtipoPago1.Appearance.Header.Options.UseForeColor = True
        Me.fieldtipoPago1.AreaIndex = 1
        Me.fieldtipoPago1.Caption = "$|%"
        Me.fieldtipoPago1.FieldName = "tipoPago"
        Me.fieldtipoPago1.Name = "fieldtipoPago1"
        Me.fieldtipoPago1.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldtipoPago1.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldtipoPago1.Width = 50
        '
        'fieldSupervisor_rx
        '
        Me.fieldSupervisor_rx.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldSupervisor_rx.Appearance.Cell.ForeColor = System.Drawing.Color.RoyalBlue
        Me.fieldSupervisor_rx.Appearance.Cell.Options.UseForeColor = True
        Me.fieldSupervisor_rx.Appearance.Header.ForeColor = System.Drawing.Color.RoyalBlue
        Me.fieldSupervisor_rx.Appearance.Header.Options.UseForeColor = True
        Me.fieldSupervisor_rx.Appearance.Value.ForeColor = System.Drawing.Color.RoyalBlue
        Me.fieldSupervisor_rx.Appearance.Value.Options.UseForeColor = True
        Me.fieldSupervisor_rx.AreaIndex = 3
        Me.fieldSupervisor_rx.Caption = "Supervisor(Análisis)"
        Me.fieldSupervisor_rx.FieldName = "Supervisor"
        Me.fieldSupervisor_rx.Name = "fieldSupervisor_rx"
        Me.fieldSupervisor_rx.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldSupervisor_rx.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'fieldFuncionSupervisor_rx
        '
        Me.fieldFuncionSupervisor_rx.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFuncionSupervisor_rx.Appearance.Cell.ForeColor = System.Drawing.Color.RoyalBlue
        Me.fieldFuncionSupervisor_rx.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFuncionSupervisor_rx.Appearance.Header.ForeColor = System.Drawing.Color.RoyalBlue
        Me.fieldFuncionSupervisor_rx.Appearance.Header.Options.UseForeColor = True
        Me.fieldFuncionSupervisor_rx.Appearance.Value.ForeColor = System.Drawing.Color.RoyalBlue
        Me.fieldFuncionSupervisor_rx.Appearance.Value.Options.UseForeColor = True
        Me.fieldFuncionSupervisor_rx.AreaIndex = 4
        Me.fieldFuncionSupervisor_rx.Caption = "Función Supervisor(Análisis)"
        Me.fieldFuncionSupervisor_rx.FieldName = "FuncionSupervisor"
        Me.fieldFuncionSupervisor_rx.Name = "fieldFuncionSupervisor_rx"
        Me.fieldFuncionSupervisor_rx.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFuncionSupervisor_rx.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'nuevofieldIncentivo1
        '
        Me.nuevofieldIncentivo1.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.nuevofieldIncentivo1.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.nuevofieldIncentivo1.Appearance.Cell.ForeColor = System.Drawing.Color.Navy
        Me.nuevofieldIncentivo1.Appearance.Cell.Options.UseBackColor = True
        Me.nuevofieldIncentivo1.Appearance.Cell.Options.UseForeColor = True
        Me.nuevofieldIncentivo1.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.nuevofieldIncentivo1.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.nuevofieldIncentivo1.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.nuevofieldIncentivo1.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.nuevofieldIncentivo1.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.nuevofieldIncentivo1.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Me.nuevofieldIncentivo1.Appearance.CellTotal.Options.UseBackColor = True
        Me.nuevofieldIncentivo1.Appearance.CellTotal.Options.UseForeColor = True
        Me.nuevofieldIncentivo1.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        Me.nuevofieldIncentivo1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nuevofieldIncentivo1.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.nuevofieldIncentivo1.Appearance.Header.Options.UseBackColor = True
        Me.nuevofieldIncentivo1.Appearance.Header.Options.UseFont = True
        Me.nuevofieldIncentivo1.Appearance.Header.Options.UseForeColor = True
        Me.nuevofieldIncentivo1.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.nuevofieldIncentivo1.Appearance.Value.ForeColor = System.Drawing.Color.Navy
        Me.nuevofieldIncentivo1.Appearance.Value.Options.UseBackColor = True
        Me.nuevofieldIncentivo1.Appearance.Value.Options.UseForeColor = True
        Me.nuevofieldIncentivo1.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.nuevofieldIncentivo1.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.nuevofieldIncentivo1.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.nuevofieldIncentivo1.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.nuevofieldIncentivo1.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.nuevofieldIncentivo1.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Navy
        Me.nuevofieldIncentivo1.Appearance.ValueTotal.Options.UseBackColor = True
        Me.nuevofieldIncentivo1.Appearance.ValueTotal.Options.UseForeColor = True
        Me.nuevofieldIncentivo1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.nuevofieldIncentivo1.AreaIndex = 9
        Me.nuevofieldIncentivo1.Caption = "Incentivo"
        Me.nuevofieldIncentivo1.FieldName = "Incentivo1"
        Me.nuevofieldIncentivo1.Name = "nuevofieldIncentivo1"
        Me.nuevofieldIncentivo1.Width = 70
        '
        'field_RXEmpresaQ0
        '
        Me.field_RXEmpresaQ0.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_RXEmpresaQ0.Appearance.Cell.ForeColor = System.Drawing.Color.Green
        Me.field_RXEmpresaQ0.Appearance.Cell.Options.UseForeColor = True
        Me.field_RXEmpresaQ0.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_RXEmpresaQ0.Appearance.Header.ForeColor = System.Drawing.Color.Green
        Me.field_RXEmpresaQ0.Appearance.Header.Options.UseFont = True
        Me.field_RXEmpresaQ0.Appearance.Header.Options.UseForeColor = True
        Me.field_RXEmpresaQ0.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.field_RXEmpresaQ0.AreaIndex = 0
        Me.field_RXEmpresaQ0.Caption = "Lab RX-Act"
        Me.field_RXEmpresaQ0.FieldName = "LQ_0"
        Me.field_RXEmpresaQ0.Name = "field_RXEmpresaQ0"
        Me.field_RXEmpresaQ0.Width = 65
        '
        'field_RXEmpresaQ1
        '
        Me.field_RXEmpresaQ1.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_RXEmpresaQ1.Appearance.Cell.ForeColor = System.Drawing.Color.Green
        Me.field_RXEmpresaQ1.Appearance.Cell.Options.UseForeColor = True
        Me.field_RXEmpresaQ1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_RXEmpresaQ1.Appearance.Header.ForeColor = System.Drawing.Color.Green
        Me.field_RXEmpresaQ1.Appearance.Header.Options.UseFont = True
        Me.field_RXEmpresaQ1.Appearance.Header.Options.UseForeColor = True
        Me.field_RXEmpresaQ1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.field_RXEmpresaQ1.AreaIndex = 1
        Me.field_RXEmpresaQ1.Caption = "Lab RX-Ant"
        Me.field_RXEmpresaQ1.FieldName = "LQ_1"
        Me.field_RXEmpresaQ1.Name = "field_RXEmpresaQ1"
        Me.field_RXEmpresaQ1.Width = 66
        '
        'field_RXMdoQ1
        '
        Me.field_RXMdoQ1.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_RXMdoQ1.Appearance.Cell.ForeColor = System.Drawing.Color.Green
        Me.field_RXMdoQ1.Appearance.Cell.Options.UseForeColor = True
        Me.field_RXMdoQ1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_RXMdoQ1.Appearance.Header.ForeColor = System.Drawing.Color.Green
        Me.field_RXMdoQ1.Appearance.Header.Options.UseFont = True
        Me.field_RXMdoQ1.Appearance.Header.Options.UseForeColor = True
        Me.field_RXMdoQ1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.field_RXMdoQ1.AreaIndex = 3
        Me.field_RXMdoQ1.Caption = "Mdo RX-Ant"
        Me.field_RXMdoQ1.FieldName = "MQ_1"
        Me.field_RXMdoQ1.Name = "field_RXMdoQ1"
        Me.field_RXMdoQ1.Width = 69
        '
        'field_RXMdoQ0
        '
        Me.field_RXMdoQ0.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_RXMdoQ0.Appearance.Cell.ForeColor = System.Drawing.Color.Green
        Me.field_RXMdoQ0.Appearance.Cell.Options.UseForeColor = True
        Me.field_RXMdoQ0.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_RXMdoQ0.Appearance.Header.ForeColor = System.Drawing.Color.Green
        Me.field_RXMdoQ0.Appearance.Header.Options.UseFont = True
        Me.field_RXMdoQ0.Appearance.Header.Options.UseForeColor = True
        Me.field_RXMdoQ0.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.field_RXMdoQ0.AreaIndex = 2
        Me.field_RXMdoQ0.Caption = "Mdo RX-Act"
        Me.field_RXMdoQ0.FieldName = "MQ_0"
        Me.field_RXMdoQ0.Name = "field_RXMdoQ0"
        Me.field_RXMdoQ0.Width = 68
        '
        'calcRX_CrecEmpresa
        '
        Me.calcRX_CrecEmpresa.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_CrecEmpresa.Appearance.Cell.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_CrecEmpresa.Appearance.Cell.Options.UseBackColor = True
        Me.calcRX_CrecEmpresa.Appearance.Cell.Options.UseForeColor = True
        Me.calcRX_CrecEmpresa.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_CrecEmpresa.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_CrecEmpresa.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.calcRX_CrecEmpresa.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.calcRX_CrecEmpresa.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_CrecEmpresa.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_CrecEmpresa.Appearance.CellTotal.Options.UseBackColor = True
        Me.calcRX_CrecEmpresa.Appearance.CellTotal.Options.UseForeColor = True
        Me.calcRX_CrecEmpresa.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_CrecEmpresa.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calcRX_CrecEmpresa.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_CrecEmpresa.Appearance.Header.Options.UseBackColor = True
        Me.calcRX_CrecEmpresa.Appearance.Header.Options.UseFont = True
        Me.calcRX_CrecEmpresa.Appearance.Header.Options.UseForeColor = True
        Me.calcRX_CrecEmpresa.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_CrecEmpresa.Appearance.Value.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_CrecEmpresa.Appearance.Value.Options.UseBackColor = True
        Me.calcRX_CrecEmpresa.Appearance.Value.Options.UseForeColor = True
        Me.calcRX_CrecEmpresa.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_CrecEmpresa.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_CrecEmpresa.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.calcRX_CrecEmpresa.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.calcRX_CrecEmpresa.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_CrecEmpresa.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_CrecEmpresa.Appearance.ValueTotal.Options.UseBackColor = True
        Me.calcRX_CrecEmpresa.Appearance.ValueTotal.Options.UseForeColor = True
        Me.calcRX_CrecEmpresa.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRX_CrecEmpresa.AreaIndex = 6
        Me.calcRX_CrecEmpresa.Caption = "(+/-) Lab"
        PivotGridCustomTotal81.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.calcRX_CrecEmpresa.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal81})
        Me.calcRX_CrecEmpresa.Name = "calcRX_CrecEmpresa"
        Me.calcRX_CrecEmpresa.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.calcRX_CrecEmpresa.ValueFormat.FormatString = """Numeric """"p"""""""
        Me.calcRX_CrecEmpresa.Width = 60
        '
        'calcRX_CrecMdo
        '
        Me.calcRX_CrecMdo.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_CrecMdo.Appearance.Cell.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_CrecMdo.Appearance.Cell.Options.UseBackColor = True
        Me.calcRX_CrecMdo.Appearance.Cell.Options.UseForeColor = True
        Me.calcRX_CrecMdo.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_CrecMdo.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_CrecMdo.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.calcRX_CrecMdo.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.calcRX_CrecMdo.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_CrecMdo.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_CrecMdo.Appearance.CellTotal.Options.UseBackColor = True
        Me.calcRX_CrecMdo.Appearance.CellTotal.Options.UseForeColor = True
        Me.calcRX_CrecMdo.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_CrecMdo.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calcRX_CrecMdo.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_CrecMdo.Appearance.Header.Options.UseBackColor = True
        Me.calcRX_CrecMdo.Appearance.Header.Options.UseFont = True
        Me.calcRX_CrecMdo.Appearance.Header.Options.UseForeColor = True
        Me.calcRX_CrecMdo.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_CrecMdo.Appearance.Value.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_CrecMdo.Appearance.Value.Options.UseBackColor = True
        Me.calcRX_CrecMdo.Appearance.Value.Options.UseForeColor = True
        Me.calcRX_CrecMdo.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_CrecMdo.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_CrecMdo.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.calcRX_CrecMdo.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.calcRX_CrecMdo.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_CrecMdo.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_CrecMdo.Appearance.ValueTotal.Options.UseBackColor = True
        Me.calcRX_CrecMdo.Appearance.ValueTotal.Options.UseForeColor = True
        Me.calcRX_CrecMdo.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRX_CrecMdo.AreaIndex = 7
        Me.calcRX_CrecMdo.Caption = "(+/-)Mdo"
        PivotGridCustomTotal82.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.calcRX_CrecMdo.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal82})
        Me.calcRX_CrecMdo.Name = "calcRX_CrecMdo"
        Me.calcRX_CrecMdo.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.calcRX_CrecMdo.ValueFormat.FormatString = """Numeric """"p"""""""
        Me.calcRX_CrecMdo.Width = 56
        '
        'calcRX_IE
        '
        Me.calcRX_IE.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_IE.Appearance.Cell.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_IE.Appearance.Cell.Options.UseBackColor = True
        Me.calcRX_IE.Appearance.Cell.Options.UseForeColor = True
        Me.calcRX_IE.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_IE.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_IE.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.calcRX_IE.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.calcRX_IE.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_IE.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_IE.Appearance.CellTotal.Options.UseBackColor = True
        Me.calcRX_IE.Appearance.CellTotal.Options.UseForeColor = True
        Me.calcRX_IE.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_IE.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calcRX_IE.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_IE.Appearance.Header.Options.UseBackColor = True
        Me.calcRX_IE.Appearance.Header.Options.UseFont = True
        Me.calcRX_IE.Appearance.Header.Options.UseForeColor = True
        Me.calcRX_IE.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_IE.Appearance.Value.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_IE.Appearance.Value.Options.UseBackColor = True
        Me.calcRX_IE.Appearance.Value.Options.UseForeColor = True
        Me.calcRX_IE.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_IE.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_IE.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.calcRX_IE.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.calcRX_IE.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_IE.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_IE.Appearance.ValueTotal.Options.UseBackColor = True
        Me.calcRX_IE.Appearance.ValueTotal.Options.UseForeColor = True
        Me.calcRX_IE.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRX_IE.AreaIndex = 8
        Me.calcRX_IE.Caption = "IE"
        PivotGridCustomTotal83.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.calcRX_IE.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal83})
        Me.calcRX_IE.Name = "calcRX_IE"
        Me.calcRX_IE.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.calcRX_IE.Width = 50
        '
        'calcRX_Particq0
        '
        Me.calcRX_Particq0.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_Particq0.Appearance.Cell.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_Particq0.Appearance.Cell.Options.UseBackColor = True
        Me.calcRX_Particq0.Appearance.Cell.Options.UseForeColor = True
        Me.calcRX_Particq0.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_Particq0.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_Particq0.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.calcRX_Particq0.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.calcRX_Particq0.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_Particq0.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_Particq0.Appearance.CellTotal.Options.UseBackColor = True
        Me.calcRX_Particq0.Appearance.CellTotal.Options.UseForeColor = True
        Me.calcRX_Particq0.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_Particq0.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calcRX_Particq0.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_Particq0.Appearance.Header.Options.UseBackColor = True
        Me.calcRX_Particq0.Appearance.Header.Options.UseFont = True
        Me.calcRX_Particq0.Appearance.Header.Options.UseForeColor = True
        Me.calcRX_Particq0.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_Particq0.Appearance.Value.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_Particq0.Appearance.Value.Options.UseBackColor = True
        Me.calcRX_Particq0.Appearance.Value.Options.UseForeColor = True
        Me.calcRX_Particq0.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_Particq0.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_Particq0.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.calcRX_Particq0.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.calcRX_Particq0.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_Particq0.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_Particq0.Appearance.ValueTotal.Options.UseBackColor = True
        Me.calcRX_Particq0.Appearance.ValueTotal.Options.UseForeColor = True
        Me.calcRX_Particq0.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRX_Particq0.AreaIndex = 4
        Me.calcRX_Particq0.Caption = "(MS) RX Act"
        PivotGridCustomTotal84.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.calcRX_Particq0.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal84})
        Me.calcRX_Particq0.Name = "calcRX_Particq0"
        Me.calcRX_Particq0.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.calcRX_Particq0.ValueFormat.FormatString = """Numeric """"p"""""""
        Me.calcRX_Particq0.Width = 70
        '
        'calcRX_Particq1
        '
        Me.calcRX_Particq1.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_Particq1.Appearance.Cell.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_Particq1.Appearance.Cell.Options.UseBackColor = True
        Me.calcRX_Particq1.Appearance.Cell.Options.UseForeColor = True
        Me.calcRX_Particq1.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_Particq1.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_Particq1.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.calcRX_Particq1.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.calcRX_Particq1.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_Particq1.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_Particq1.Appearance.CellTotal.Options.UseBackColor = True
        Me.calcRX_Particq1.Appearance.CellTotal.Options.UseForeColor = True
        Me.calcRX_Particq1.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_Particq1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calcRX_Particq1.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_Particq1.Appearance.Header.Options.UseBackColor = True
        Me.calcRX_Particq1.Appearance.Header.Options.UseFont = True
        Me.calcRX_Particq1.Appearance.Header.Options.UseForeColor = True
        Me.calcRX_Particq1.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_Particq1.Appearance.Value.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_Particq1.Appearance.Value.Options.UseBackColor = True
        Me.calcRX_Particq1.Appearance.Value.Options.UseForeColor = True
        Me.calcRX_Particq1.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_Particq1.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_Particq1.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.calcRX_Particq1.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.calcRX_Particq1.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.calcRX_Particq1.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Navy
        Me.calcRX_Particq1.Appearance.ValueTotal.Options.UseBackColor = True
        Me.calcRX_Particq1.Appearance.ValueTotal.Options.UseForeColor = True
        Me.calcRX_Particq1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRX_Particq1.AreaIndex = 5
        Me.calcRX_Particq1.Caption = "%(MS) RX Ant"
        PivotGridCustomTotal85.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.calcRX_Particq1.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal85})
        Me.calcRX_Particq1.Name = "calcRX_Particq1"
        Me.calcRX_Particq1.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.calcRX_Particq1.ValueFormat.FormatString = """Numeric """"p"""""""
        Me.calcRX_Particq1.Width = 82
        '
        'btnImprimeParticF
        '
        Me.btnImprimeParticF.ImageOptions.Image = CType(resources.GetObject("btnImprimeParticF.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImprimeParticF.Location = New System.Drawing.Point(1000, 22)
        Me.btnImprimeParticF.Name = "btnImprimeParticF"
        Me.btnImprimeParticF.Size = New System.Drawing.Size(55, 41)
        Me.btnImprimeParticF.TabIndex = 20
        '
        'calcHosp1FAC
        '
        Me.calcHosp1FAC.Name = "calcHosp1FAC"
        '
        'PivotGridField2
        '
        Me.PivotGridField2.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField2.AreaIndex = 0
        Me.PivotGridField2.Caption = "Año"
        Me.PivotGridField2.FieldName = "ANIO"
        Me.PivotGridField2.Name = "PivotGridField2"
        Me.PivotGridField2.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridField2.Width = 65
        '
        'PivotGridField3
        '
        Me.PivotGridField3.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField3.AreaIndex = 1
        Me.PivotGridField3.Caption = "MES"
        Me.PivotGridField3.FieldName = "MES"
        Me.PivotGridField3.Name = "PivotGridField3"
        Me.PivotGridField3.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridField3.Width = 80
        '
        'PivotGridField4
        '
        Me.PivotGridField4.AreaIndex = 1
        Me.PivotGridField4.Caption = "COMPANIA"
        Me.PivotGridField4.FieldName = "COMPANIA"
        Me.PivotGridField4.Name = "PivotGridField4"
        Me.PivotGridField4.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        '
        'PivotGridField5
        '
        Me.PivotGridField5.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField5.AreaIndex = 3
        Me.PivotGridField5.Caption = "CLIENTE"
        Me.PivotGridField5.FieldName = "CLIENTE"
        Me.PivotGridField5.Name = "PivotGridField5"
        Me.PivotGridField5.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridField5.Width = 200
        '
        'PivotGridField6
        '
        Me.PivotGridField6.AreaIndex = 0
        Me.PivotGridField6.Caption = "COD_COLAB"
        Me.PivotGridField6.FieldName = "COD_COLAB"
        Me.PivotGridField6.Name = "PivotGridField6"
        Me.PivotGridField6.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        '
        'PivotGridField7
        '
        Me.PivotGridField7.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField7.AreaIndex = 2
        Me.PivotGridField7.Caption = "COLABORADOR"
        Me.PivotGridField7.FieldName = "COLABORADOR"
        Me.PivotGridField7.Name = "PivotGridField7"
        Me.PivotGridField7.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridField7.Width = 170
        '
        'PivotGridField8
        '
        Me.PivotGridField8.AreaIndex = 2
        Me.PivotGridField8.Caption = "DIASDIFERENCIA"
        Me.PivotGridField8.FieldName = "DIASDIFERENCIA"
        Me.PivotGridField8.Name = "PivotGridField8"
        Me.PivotGridField8.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        '
        'PivotGridField9
        '
        Me.PivotGridField9.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField9.AreaIndex = 1
        Me.PivotGridField9.Caption = "RANGO"
        Me.PivotGridField9.FieldName = "RANGO"
        Me.PivotGridField9.Name = "PivotGridField9"
        Me.PivotGridField9.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        '
        'PivotGridField10
        '
        Me.PivotGridField10.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField10.AreaIndex = 0
        Me.PivotGridField10.Caption = "TIPO_PAGO"
        Me.PivotGridField10.FieldName = "TIPO_PAGO"
        Me.PivotGridField10.Name = "PivotGridField10"
        Me.PivotGridField10.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        '
        'Field_Inst_fac_USD_TOTAL_PLAN
        '
        Me.Field_Inst_fac_USD_TOTAL_PLAN.Appearance.Cell.ForeColor = System.Drawing.Color.DarkBlue
        Me.Field_Inst_fac_USD_TOTAL_PLAN.Appearance.Cell.Options.UseForeColor = True
        Me.Field_Inst_fac_USD_TOTAL_PLAN.Appearance.Header.BorderColor = System.Drawing.Color.SteelBlue
        Me.Field_Inst_fac_USD_TOTAL_PLAN.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.Field_Inst_fac_USD_TOTAL_PLAN.Appearance.Header.Options.UseBorderColor = True
        Me.Field_Inst_fac_USD_TOTAL_PLAN.Appearance.Header.Options.UseForeColor = True
        Me.Field_Inst_fac_USD_TOTAL_PLAN.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.Field_Inst_fac_USD_TOTAL_PLAN.AreaIndex = 0
        Me.Field_Inst_fac_USD_TOTAL_PLAN.Caption = "Plan ($)"
        Me.Field_Inst_fac_USD_TOTAL_PLAN.FieldName = "USD_TOTAL_PLAN"
        Me.Field_Inst_fac_USD_TOTAL_PLAN.Name = "Field_Inst_fac_USD_TOTAL_PLAN"
        Me.Field_Inst_fac_USD_TOTAL_PLAN.ValueFormat.FormatString = "$"
        Me.Field_Inst_fac_USD_TOTAL_PLAN.Width = 70
        '
        'Field_Inst_fac_USD_TOTAL_VENTA
        '
        Me.Field_Inst_fac_USD_TOTAL_VENTA.Appearance.Cell.ForeColor = System.Drawing.Color.DarkBlue
        Me.Field_Inst_fac_USD_TOTAL_VENTA.Appearance.Cell.Options.UseForeColor = True
        Me.Field_Inst_fac_USD_TOTAL_VENTA.Appearance.Header.BorderColor = System.Drawing.Color.SteelBlue
        Me.Field_Inst_fac_USD_TOTAL_VENTA.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.Field_Inst_fac_USD_TOTAL_VENTA.Appearance.Header.Options.UseBorderColor = True
        Me.Field_Inst_fac_USD_TOTAL_VENTA.Appearance.Header.Options.UseForeColor = True
        Me.Field_Inst_fac_USD_TOTAL_VENTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.Field_Inst_fac_USD_TOTAL_VENTA.AreaIndex = 1
        Me.Field_Inst_fac_USD_TOTAL_VENTA.Caption = "Venta ($)"
        Me.Field_Inst_fac_USD_TOTAL_VENTA.FieldName = "USD_TOTAL_VENTA"
        Me.Field_Inst_fac_USD_TOTAL_VENTA.Name = "Field_Inst_fac_USD_TOTAL_VENTA"
        Me.Field_Inst_fac_USD_TOTAL_VENTA.ValueFormat.FormatString = "$"
        Me.Field_Inst_fac_USD_TOTAL_VENTA.Width = 70
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Año"
        Me.GridColumn1.FieldName = "ANIO"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "MES"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "CARGO"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Width = 77
        '
        'GridColumn4
        '
        Me.GridColumn4.FieldName = "COLABORADOR"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 192
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn5.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn5.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
    End Sub

End Class
