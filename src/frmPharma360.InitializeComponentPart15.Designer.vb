Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim ReduceOperation13 As DevExpress.XtraBars.Ribbon.ReduceOperation = New DevExpress.XtraBars.Ribbon.ReduceOperation()
        Dim ReduceOperation14 As DevExpress.XtraBars.Ribbon.ReduceOperation = New DevExpress.XtraBars.Ribbon.ReduceOperation()
        Dim ReduceOperation15 As DevExpress.XtraBars.Ribbon.ReduceOperation = New DevExpress.XtraBars.Ribbon.ReduceOperation()
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.COD_FUNCIONSpinEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.COD_FUNCION_ALTERNASpinEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.fotoPictureEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.fecha_nacimientoDateEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.TextEdit1)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.fechacreacionDateEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.fecha_ingresoDateEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.fecha_egresoDateEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.fechaTransaccionDateEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.APLICAINCENTIVOS_DDDCheckEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.APLICAINCENTIVOS_RXCheckEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.APLICAINCENTIVOS_VTAROTCheckEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.APLICAINCENTIVOS_HOSPICheckEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.SpinEdit1)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.DISTRITO_SUPERVISORTextEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.generoTextEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.btnColaborador360)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.RadioGroupModalidadCuotasVisitas)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.VISITAS_PREVISTAS_DIARIAS_CLIENTES_TextEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.VISITAS_PREVISTAS_MENSUALES_CLIENTES_TextEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.ESTADOSpinEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.Controls.Add(Me.COD_TIPOSpinEdit)
        Me.DataLayoutControlPrincipalGestionColaboradores.DataSource = Me.BindingSource_DS_Colaborador_admin
        Me.DataLayoutControlPrincipalGestionColaboradores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControlPrincipalGestionColaboradores.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForfechacreacion, Me.ItemForfechaTransaccion})
        Me.DataLayoutControlPrincipalGestionColaboradores.Location = New System.Drawing.Point(0, 0)
        Me.DataLayoutControlPrincipalGestionColaboradores.Name = "DataLayoutControlPrincipalGestionColaboradores"
        Me.DataLayoutControlPrincipalGestionColaboradores.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(482, 145, 1165, 775)
        Me.DataLayoutControlPrincipalGestionColaboradores.Root = Me.LayoutControlGroup1
        Me.DataLayoutControlPrincipalGestionColaboradores.Size = New System.Drawing.Size(1628, 627)
        Me.DataLayoutControlPrincipalGestionColaboradores.TabIndex = 72
        Me.DataLayoutControlPrincipalGestionColaboradores.Text = "DataLayoutControl1"
        '
        'btnadministracionFuncionesFFVV
        '
        Me.btnadministracionFuncionesFFVV.BackColor = System.Drawing.Color.LightBlue
        Me.btnadministracionFuncionesFFVV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnadministracionFuncionesFFVV.ForeColor = System.Drawing.Color.Black
        Me.btnadministracionFuncionesFFVV.Location = New System.Drawing.Point(854, 219)
        Me.btnadministracionFuncionesFFVV.Name = "btnadministracionFuncionesFFVV"
        Me.btnadministracionFuncionesFFVV.Size = New System.Drawing.Size(236, 62)
        Me.btnadministracionFuncionesFFVV.TabIndex = 44
        Me.btnadministracionFuncionesFFVV.Text = "Administración de Funciones FFVV"
        Me.btnadministracionFuncionesFFVV.UseVisualStyleBackColor = False
        '
        'CODIGOTextEdit
        '
        Me.CODIGOTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "CODIGO", True))
        Me.CODIGOTextEdit.Location = New System.Drawing.Point(535, 94)
        Me.CODIGOTextEdit.Name = "CODIGOTextEdit"
        Me.CODIGOTextEdit.Size = New System.Drawing.Size(167, 20)
        Me.CODIGOTextEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.CODIGOTextEdit.TabIndex = 7
        '
        'NOMBRETextEdit
        '
        Me.NOMBRETextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "NOMBRE", True))
        Me.NOMBRETextEdit.Location = New System.Drawing.Point(196, 44)
        Me.NOMBRETextEdit.Name = "NOMBRETextEdit"
        Me.NOMBRETextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NOMBRETextEdit.Properties.Appearance.Options.UseFont = True
        Me.NOMBRETextEdit.Size = New System.Drawing.Size(506, 22)
        Me.NOMBRETextEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.NOMBRETextEdit.TabIndex = 8
        '
        'USUARIOTextEdit
        '
        Me.USUARIOTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "USUARIO", True))
        Me.USUARIOTextEdit.Enabled = False
        Me.USUARIOTextEdit.Location = New System.Drawing.Point(1444, 595)
        Me.USUARIOTextEdit.Name = "USUARIOTextEdit"
        Me.USUARIOTextEdit.Size = New System.Drawing.Size(172, 20)
        Me.USUARIOTextEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.USUARIOTextEdit.TabIndex = 15
        '
        'T_C_COD_COLABSpinEdit
        '
        Me.T_C_COD_COLABSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "T_C_COD_COLAB", True))
        Me.T_C_COD_COLABSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.T_C_COD_COLABSpinEdit.Location = New System.Drawing.Point(196, 70)
        Me.T_C_COD_COLABSpinEdit.Name = "T_C_COD_COLABSpinEdit"
        Me.T_C_COD_COLABSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.T_C_COD_COLABSpinEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CODIGO", "Código Supervisor", 10, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("NOMBRE", "Supervisor", 30, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.T_C_COD_COLABSpinEdit.Properties.DataSource = Me.VINTERFASECOLABORADORESBindingSource
        Me.T_C_COD_COLABSpinEdit.Properties.DisplayMember = "NOMBRE"
        Me.T_C_COD_COLABSpinEdit.Properties.NullText = ""
        Me.T_C_COD_COLABSpinEdit.Properties.PopupSizeable = False
        Me.T_C_COD_COLABSpinEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.T_C_COD_COLABSpinEdit.Properties.ValueMember = "CODIGO"
        Me.T_C_COD_COLABSpinEdit.Size = New System.Drawing.Size(506, 20)
        Me.T_C_COD_COLABSpinEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.T_C_COD_COLABSpinEdit.TabIndex = 6
        '
        'VINTERFASECOLABORADORESBindingSource
        '
        Me.VINTERFASECOLABORADORESBindingSource.DataMember = "V_INTERFASE_COLABORADOR"
        Me.VINTERFASECOLABORADORESBindingSource.DataSource = Me.DS_V_INTERFASE_COLABORADOR
        '
        'DS_V_INTERFASE_COLABORADOR
        '
        Me.DS_V_INTERFASE_COLABORADOR.DataSetName = "DS_V_INTERFASE_COLABORADOR"
        Me.DS_V_INTERFASE_COLABORADOR.EnforceConstraints = False
        Me.DS_V_INTERFASE_COLABORADOR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'COD_COLABSpinEdit
        '
        Me.COD_COLABSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "COD_COLAB", True))
        Me.COD_COLABSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.COD_COLABSpinEdit.Location = New System.Drawing.Point(196, 94)
        Me.COD_COLABSpinEdit.Name = "COD_COLABSpinEdit"
        Me.COD_COLABSpinEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.COD_COLABSpinEdit.Properties.Mask.BeepOnError = True
        Me.COD_COLABSpinEdit.Size = New System.Drawing.Size(163, 20)
        Me.COD_COLABSpinEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.COD_COLABSpinEdit.TabIndex = 4
        '
        'COD_FUNCIONSpinEdit
        '
        Me.COD_FUNCIONSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "COD_FUNCION", True))
        Me.COD_FUNCIONSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.COD_FUNCIONSpinEdit.Location = New System.Drawing.Point(208, 227)
        Me.COD_FUNCIONSpinEdit.Name = "COD_FUNCIONSpinEdit"
        Me.COD_FUNCIONSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.COD_FUNCIONSpinEdit.Properties.DataSource = Me.TFUNCIONBindingSource
        Me.COD_FUNCIONSpinEdit.Properties.DisplayMember = "FUNCION"
        Me.COD_FUNCIONSpinEdit.Properties.NullText = ""
        Me.COD_FUNCIONSpinEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.COD_FUNCIONSpinEdit.Properties.ValueMember = "COD_FUNCION"
        Me.COD_FUNCIONSpinEdit.Size = New System.Drawing.Size(480, 20)
        Me.COD_FUNCIONSpinEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.COD_FUNCIONSpinEdit.TabIndex = 13
        '
        'TFUNCIONBindingSource
        '
        Me.TFUNCIONBindingSource.DataMember = "T_FUNCION"
        Me.TFUNCIONBindingSource.DataSource = Me.DS_funcion
        '
        'DS_funcion
        '
        Me.DS_funcion.DataSetName = "DS_funcion"
        Me.DS_funcion.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'COD_FUNCION_ALTERNASpinEdit
        '
        Me.COD_FUNCION_ALTERNASpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "COD_FUNCION_ALTERNA", True))
        Me.COD_FUNCION_ALTERNASpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.COD_FUNCION_ALTERNASpinEdit.Location = New System.Drawing.Point(208, 251)
        Me.COD_FUNCION_ALTERNASpinEdit.Name = "COD_FUNCION_ALTERNASpinEdit"
        Me.COD_FUNCION_ALTERNASpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.COD_FUNCION_ALTERNASpinEdit.Properties.DataSource = Me.TFUNCIONBindingSource
        Me.COD_FUNCION_ALTERNASpinEdit.Properties.DisplayMember = "FUNCION"
        Me.COD_FUNCION_ALTERNASpinEdit.Properties.NullText = ""
        Me.COD_FUNCION_ALTERNASpinEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.COD_FUNCION_ALTERNASpinEdit.Properties.ValueMember = "COD_FUNCION"
        Me.COD_FUNCION_ALTERNASpinEdit.Size = New System.Drawing.Size(480, 20)
        Me.COD_FUNCION_ALTERNASpinEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.COD_FUNCION_ALTERNASpinEdit.TabIndex = 16
        '
        'fotoPictureEdit
        '
        Me.fotoPictureEdit.Cursor = System.Windows.Forms.Cursors.Default
        Me.fotoPictureEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "foto", True))
        Me.fotoPictureEdit.Location = New System.Drawing.Point(1300, 44)
        Me.fotoPictureEdit.Name = "fotoPictureEdit"
        Me.fotoPictureEdit.Properties.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.ByteArray
        Me.fotoPictureEdit.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.fotoPictureEdit.Size = New System.Drawing.Size(294, 288)
        Me.fotoPictureEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.fotoPictureEdit.TabIndex = 23
        '
        'fecha_nacimientoDateEdit
        '
        Me.fecha_nacimientoDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "fecha_nacimiento", True))
        Me.fecha_nacimientoDateEdit.EditValue = Nothing
        Me.fecha_nacimientoDateEdit.Location = New System.Drawing.Point(878, 118)
        Me.fecha_nacimientoDateEdit.Name = "fecha_nacimientoDateEdit"
        Me.fecha_nacimientoDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.fecha_nacimientoDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.fecha_nacimientoDateEdit.Size = New System.Drawing.Size(394, 20)
        Me.fecha_nacimientoDateEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.fecha_nacimientoDateEdit.TabIndex = 26
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "email", True))
        Me.TextEdit1.Location = New System.Drawing.Point(196, 118)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.Mask.BeepOnError = True
        Me.TextEdit1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.TextEdit1.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.TextEdit1.Properties.MaskSettings.Set("mask", "[A-Z0-9._%-]+@[A-Z0-9.-]+\.[A-Z]{2,4}")
        Me.TextEdit1.Size = New System.Drawing.Size(506, 20)
        Me.TextEdit1.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.TextEdit1.TabIndex = 30
        '
        'fechacreacionDateEdit
        '
        Me.fechacreacionDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "fechacreacion", True))
        Me.fechacreacionDateEdit.EditValue = Nothing
        Me.fechacreacionDateEdit.Location = New System.Drawing.Point(335, 153)
        Me.fechacreacionDateEdit.Name = "fechacreacionDateEdit"
        Me.fechacreacionDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.fechacreacionDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.fechacreacionDateEdit.Size = New System.Drawing.Size(248, 20)
        Me.fechacreacionDateEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.fechacreacionDateEdit.TabIndex = 32
        '
        'fecha_ingresoDateEdit
        '
        Me.fecha_ingresoDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "fecha_ingreso", True))
        Me.fecha_ingresoDateEdit.EditValue = Nothing
        Me.fecha_ingresoDateEdit.Location = New System.Drawing.Point(196, 142)
        Me.fecha_ingresoDateEdit.Name = "fecha_ingresoDateEdit"
        Me.fecha_ingresoDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.fecha_ingresoDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.fecha_ingresoDateEdit.Size = New System.Drawing.Size(506, 20)
        Me.fecha_ingresoDateEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.fecha_ingresoDateEdit.TabIndex = 34
        '
        'fecha_egresoDateEdit
        '
        Me.fecha_egresoDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "fecha_egreso", True))
        Me.fecha_egresoDateEdit.EditValue = Nothing
        Me.fecha_egresoDateEdit.Location = New System.Drawing.Point(878, 142)
        Me.fecha_egresoDateEdit.Name = "fecha_egresoDateEdit"
        Me.fecha_egresoDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.fecha_egresoDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.fecha_egresoDateEdit.Size = New System.Drawing.Size(394, 20)
        Me.fecha_egresoDateEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.fecha_egresoDateEdit.TabIndex = 35
        '
        'fechaTransaccionDateEdit
        '
        Me.fechaTransaccionDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "fechaTransaccion", True))
        Me.fechaTransaccionDateEdit.EditValue = Nothing
        Me.fechaTransaccionDateEdit.Location = New System.Drawing.Point(0, 0)
        Me.fechaTransaccionDateEdit.Name = "fechaTransaccionDateEdit"
        Me.fechaTransaccionDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.fechaTransaccionDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.fechaTransaccionDateEdit.Size = New System.Drawing.Size(0, 20)
        Me.fechaTransaccionDateEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.fechaTransaccionDateEdit.TabIndex = 36
        '
        'APLICAINCENTIVOS_DDDCheckEdit
        '
        Me.APLICAINCENTIVOS_DDDCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "APLICAINCENTIVOS_DDD", True))
        Me.APLICAINCENTIVOS_DDDCheckEdit.Location = New System.Drawing.Point(36, 367)
        Me.APLICAINCENTIVOS_DDDCheckEdit.Name = "APLICAINCENTIVOS_DDDCheckEdit"
        Me.APLICAINCENTIVOS_DDDCheckEdit.Properties.Caption = "Comisiones por Auditoría Mercado"
        Me.APLICAINCENTIVOS_DDDCheckEdit.Size = New System.Drawing.Size(270, 19)
        Me.APLICAINCENTIVOS_DDDCheckEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.APLICAINCENTIVOS_DDDCheckEdit.TabIndex = 39
        '
        'APLICAINCENTIVOS_RXCheckEdit
        '
        Me.APLICAINCENTIVOS_RXCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "APLICAINCENTIVOS_RX", True))
        Me.APLICAINCENTIVOS_RXCheckEdit.Location = New System.Drawing.Point(310, 367)
        Me.APLICAINCENTIVOS_RXCheckEdit.Name = "APLICAINCENTIVOS_RXCheckEdit"
        Me.APLICAINCENTIVOS_RXCheckEdit.Properties.Caption = "Comisiones por Auditoría Prescripciones"
        Me.APLICAINCENTIVOS_RXCheckEdit.Size = New System.Drawing.Size(274, 19)
        Me.APLICAINCENTIVOS_RXCheckEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.APLICAINCENTIVOS_RXCheckEdit.TabIndex = 40
        '
        'APLICAINCENTIVOS_VTAROTCheckEdit
        '
        Me.APLICAINCENTIVOS_VTAROTCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "APLICAINCENTIVOS_VTAROT", True))
        Me.APLICAINCENTIVOS_VTAROTCheckEdit.Location = New System.Drawing.Point(588, 367)
        Me.APLICAINCENTIVOS_VTAROTCheckEdit.Name = "APLICAINCENTIVOS_VTAROTCheckEdit"
        Me.APLICAINCENTIVOS_VTAROTCheckEdit.Properties.Caption = "Aplica Incentivos Venta/Rotación"
        Me.APLICAINCENTIVOS_VTAROTCheckEdit.Size = New System.Drawing.Size(284, 19)
        Me.APLICAINCENTIVOS_VTAROTCheckEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.APLICAINCENTIVOS_VTAROTCheckEdit.TabIndex = 43
        '
        'APLICAINCENTIVOS_HOSPICheckEdit
        '
        Me.APLICAINCENTIVOS_HOSPICheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "APLICAINCENTIVOS_HOSPI", True))
        Me.APLICAINCENTIVOS_HOSPICheckEdit.Location = New System.Drawing.Point(876, 367)
        Me.APLICAINCENTIVOS_HOSPICheckEdit.Name = "APLICAINCENTIVOS_HOSPICheckEdit"
        Me.APLICAINCENTIVOS_HOSPICheckEdit.Properties.Caption = "Aplica Incentivos Hospi"
        Me.APLICAINCENTIVOS_HOSPICheckEdit.Size = New System.Drawing.Size(384, 19)
        Me.APLICAINCENTIVOS_HOSPICheckEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.APLICAINCENTIVOS_HOSPICheckEdit.TabIndex = 44
        Me.APLICAINCENTIVOS_HOSPICheckEdit.Visible = False
        '
        'SpinEdit1
        '
        Me.SpinEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "cod_tablapagos", True))
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit1.Location = New System.Drawing.Point(208, 343)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit1.Properties.DataSource = Me.TTABLAPAGOSBindingSource
        Me.SpinEdit1.Properties.DisplayMember = "descripcionLarga"
        Me.SpinEdit1.Properties.NullText = ""
        Me.SpinEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.SpinEdit1.Properties.ValueMember = "cod_tablapagos"
        Me.SpinEdit1.Size = New System.Drawing.Size(1052, 20)
        Me.SpinEdit1.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.SpinEdit1.TabIndex = 42
        '
        'TTABLAPAGOSBindingSource
        '
        Me.TTABLAPAGOSBindingSource.DataMember = "T_TABLA_PAGOS"
        Me.TTABLAPAGOSBindingSource.DataSource = Me.DS_t_tabla_pagos
        '
        'DS_t_tabla_pagos
        '
        Me.DS_t_tabla_pagos.DataSetName = "DS_t_tabla_pagos"
        Me.DS_t_tabla_pagos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DISTRITO_SUPERVISORTextEdit
        '
        Me.DISTRITO_SUPERVISORTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "DISTRITO_SUPERVISOR", True))
        Me.DISTRITO_SUPERVISORTextEdit.Location = New System.Drawing.Point(878, 166)
        Me.DISTRITO_SUPERVISORTextEdit.Name = "DISTRITO_SUPERVISORTextEdit"
        Me.DISTRITO_SUPERVISORTextEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DISTRITO_SUPERVISORTextEdit.Properties.DataSource = Me.TPARAMETROSBindingSource1
        Me.DISTRITO_SUPERVISORTextEdit.Properties.DisplayMember = "distrito"
        Me.DISTRITO_SUPERVISORTextEdit.Properties.NullText = ""
        Me.DISTRITO_SUPERVISORTextEdit.Properties.ValueMember = "codigo_distrito"
        Me.DISTRITO_SUPERVISORTextEdit.Size = New System.Drawing.Size(394, 20)
        Me.DISTRITO_SUPERVISORTextEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.DISTRITO_SUPERVISORTextEdit.TabIndex = 46
        '
        'TPARAMETROSBindingSource1
        '
        Me.TPARAMETROSBindingSource1.DataMember = "T_PARAMETROS"
        Me.TPARAMETROSBindingSource1.DataSource = Me.DS_distrito
        '
        'DS_distrito
        '
        Me.DS_distrito.DataSetName = "DS_distrito"
        Me.DS_distrito.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'generoTextEdit
        '
        Me.generoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "genero", True))
        Me.generoTextEdit.Location = New System.Drawing.Point(535, 166)
        Me.generoTextEdit.Name = "generoTextEdit"
        Me.generoTextEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.generoTextEdit.Properties.Items.AddRange(New Object() {"M", "F"})
        Me.generoTextEdit.Size = New System.Drawing.Size(167, 20)
        Me.generoTextEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.generoTextEdit.TabIndex = 47
        '
        'btnColaborador360
        '
        Me.btnColaborador360.Appearance.BackColor = System.Drawing.Color.LightBlue
        Me.btnColaborador360.Appearance.Options.UseBackColor = True
        Me.btnColaborador360.ImageOptions.Image = CType(resources.GetObject("btnColaborador360.ImageOptions.Image"), System.Drawing.Image)
        Me.btnColaborador360.Location = New System.Drawing.Point(854, 44)
        Me.btnColaborador360.Margin = New System.Windows.Forms.Padding(2)
        Me.btnColaborador360.Name = "btnColaborador360"
        Me.btnColaborador360.Size = New System.Drawing.Size(236, 61)
        Me.btnColaborador360.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.btnColaborador360.TabIndex = 48
        '
        'RadioGroupModalidadCuotasVisitas
        '
        Me.RadioGroupModalidadCuotasVisitas.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "MODALIDAD_CUOTA_VISITAS", True))
        Me.RadioGroupModalidadCuotasVisitas.Location = New System.Drawing.Point(462, 445)
        Me.RadioGroupModalidadCuotasVisitas.MenuManager = Me.RibbonControl1
        Me.RadioGroupModalidadCuotasVisitas.Name = "RadioGroupModalidadCuotasVisitas"
        Me.RadioGroupModalidadCuotasVisitas.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("diaria", "Modalidad cuotas de visita 'diaria'.", True, "diaria", "diaria"), New DevExpress.XtraEditors.Controls.RadioGroupItem("mensual", "Modalidad cuotas de visita 'mensual'.", True, "mensual", "mensual")})
        Me.RadioGroupModalidadCuotasVisitas.Size = New System.Drawing.Size(492, 37)
        Me.RadioGroupModalidadCuotasVisitas.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.RadioGroupModalidadCuotasVisitas.TabIndex = 51
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationCaption = "Plataforma de Inteligencia de Negocios P360°"
        Me.RibbonControl1.ApplicationDocumentCaption = "Plataforma de administración y gestión"
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.SkinDropDownButtonItem1, Me.SkinPaletteDropDownButtonItem1, Me.SkinRibbonGalleryBarItemLookandFeelP360, Me.SkinPaletteRibbonGalleryBarItem1, Me.BarEditItemP360Processing, Me.BarStaticItem1, Me.BarDockingMenuItem1, Me.BarStaticItemStatusConeccionP360, Me.BarStaticItem4, Me.BarEditItemP360ModulesList, Me.BarButtonItemUserPassword})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 37
        Me.RibbonControl1.MiniToolbars.Add(Me.RibbonMiniToolbar1)
        Me.RibbonControl1.MiniToolbars.Add(Me.RibbonMiniToolbar2)
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageCategories.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageCategory() {Me.RibbonPageCategory2, Me.RibbonPageCategory1})
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage2, Me.RibbonPage5})
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.BarDockingMenuItem1)
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBarP360, Me.RepositoryItemToggleSwitch1, Me.RepositoryItemToggleSwitch2, Me.RepositoryItemFontEdit1, Me.RepositoryItemHyperLinkEdit1, Me.RepositoryItemFontEdit2, Me.RepositoryItemRibbonSearchEdit1, Me.RepositoryItemProgressBar2, Me.RepositoryItemMarqueeProgressBar2, Me.RepositoryItemProgressBar4, Me.RepositoryItemRibbonSearchEdit2, Me.RepositoryItemSearchControl1, Me.RepositoryItemSearchLookUpEdit2})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office365
        Me.RibbonControl1.Size = New System.Drawing.Size(1687, 27)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'SkinDropDownButtonItem1
        '
        Me.SkinDropDownButtonItem1.Id = 1
        Me.SkinDropDownButtonItem1.Name = "SkinDropDownButtonItem1"
        '
        'SkinPaletteDropDownButtonItem1
        '
        Me.SkinPaletteDropDownButtonItem1.Enabled = False
        Me.SkinPaletteDropDownButtonItem1.Id = 2
        Me.SkinPaletteDropDownButtonItem1.Name = "SkinPaletteDropDownButtonItem1"
        '
        'SkinRibbonGalleryBarItemLookandFeelP360
        '
        Me.SkinRibbonGalleryBarItemLookandFeelP360.Caption = "Apariencia - Look & Feel Pharma360°"
        Me.SkinRibbonGalleryBarItemLookandFeelP360.Id = 3
        Me.SkinRibbonGalleryBarItemLookandFeelP360.Name = "SkinRibbonGalleryBarItemLookandFeelP360"
        '
        'SkinPaletteRibbonGalleryBarItem1
        '
        Me.SkinPaletteRibbonGalleryBarItem1.Caption = "SkinPaletteRibbonGalleryBarItem1"
        Me.SkinPaletteRibbonGalleryBarItem1.Id = 4
        Me.SkinPaletteRibbonGalleryBarItem1.Name = "SkinPaletteRibbonGalleryBarItem1"
        '
        'BarEditItemP360Processing
        '
        Me.BarEditItemP360Processing.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItemP360Processing.Caption = "P360° is working"
        Me.BarEditItemP360Processing.Edit = Me.RepositoryItemMarqueeProgressBarP360
        Me.BarEditItemP360Processing.EditWidth = 100
        Me.BarEditItemP360Processing.Hint = "P360 esta trabajando y procesando por ti."
        Me.BarEditItemP360Processing.Id = 6
        Me.BarEditItemP360Processing.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItemP360Processing.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItemP360Processing.Name = "BarEditItemP360Processing"
        Me.BarEditItemP360Processing.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.BarEditItemP360Processing.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'RepositoryItemMarqueeProgressBarP360
        '
        Me.RepositoryItemMarqueeProgressBarP360.Name = "RepositoryItemMarqueeProgressBarP360"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarStaticItem1.Caption = "Esta es la licencia que se asigna a xxxx y esta conectado desde las 8 am"
        Me.BarStaticItem1.Id = 14
        Me.BarStaticItem1.Name = "BarStaticItem1"
        '
        'BarDockingMenuItem1
        '
        Me.BarDockingMenuItem1.Caption = "BarDockingMenuItem1"
        Me.BarDockingMenuItem1.Id = 20
        Me.BarDockingMenuItem1.Name = "BarDockingMenuItem1"
        '
        'BarStaticItemStatusConeccionP360
        '
        Me.BarStaticItemStatusConeccionP360.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarStaticItemStatusConeccionP360.Caption = "jdoe. Conectado desde 12:12:34 PM"
        Me.BarStaticItemStatusConeccionP360.Id = 27
        Me.BarStaticItemStatusConeccionP360.Name = "BarStaticItemStatusConeccionP360"
        '
        'BarStaticItem4
        '
        Me.BarStaticItem4.Caption = "P360º © Galteria, 2013. www.galteria.example |  "
        Me.BarStaticItem4.Id = 29
        Me.BarStaticItem4.Name = "BarStaticItem4"
        '
        'BarEditItemP360ModulesList
        '
        Me.BarEditItemP360ModulesList.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItemP360ModulesList.Caption = "Módulos P360"
        Me.BarEditItemP360ModulesList.Edit = Me.RepositoryItemSearchLookUpEdit2
        Me.BarEditItemP360ModulesList.EditWidth = 200
        Me.BarEditItemP360ModulesList.Id = 35
        Me.BarEditItemP360ModulesList.Name = "BarEditItemP360ModulesList"
        Me.BarEditItemP360ModulesList.VisibleWhenVertical = True
        '
        'RepositoryItemSearchLookUpEdit2
        '
        Me.RepositoryItemSearchLookUpEdit2.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.RepositoryItemSearchLookUpEdit2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RepositoryItemSearchLookUpEdit2.Appearance.Options.UseBackColor = True
        Me.RepositoryItemSearchLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit2.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RepositoryItemSearchLookUpEdit2.ContextImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.RepositoryItemSearchLookUpEdit2.ContextImageOptions.Image = CType(resources.GetObject("RepositoryItemSearchLookUpEdit2.ContextImageOptions.Image"), System.Drawing.Image)
        Me.RepositoryItemSearchLookUpEdit2.ContextImageOptions.SvgImage = CType(resources.GetObject("RepositoryItemSearchLookUpEdit2.ContextImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.RepositoryItemSearchLookUpEdit2.DataSource = Me.VP360MODULESBindingSource
        Me.RepositoryItemSearchLookUpEdit2.DisplayMember = "module_name"
        Me.RepositoryItemSearchLookUpEdit2.Name = "RepositoryItemSearchLookUpEdit2"
        Me.RepositoryItemSearchLookUpEdit2.PopupFindMode = DevExpress.XtraEditors.FindMode.Always
        Me.RepositoryItemSearchLookUpEdit2.PopupView = Me.GridViewP360Modules
        Me.RepositoryItemSearchLookUpEdit2.ValueMember = "module_name"
        '
        'VP360MODULESBindingSource
        '
        Me.VP360MODULESBindingSource.DataMember = "V_P360_MODULES"
        Me.VP360MODULESBindingSource.DataSource = Me.DS_V_P360_MODULES
        '
        'DS_V_P360_MODULES
        '
        Me.DS_V_P360_MODULES.DataSetName = "DS_V_P360_MODULES"
        Me.DS_V_P360_MODULES.EnforceConstraints = False
        Me.DS_V_P360_MODULES.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewP360Modules
        '
        Me.GridViewP360Modules.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colmodule_id, Me.colmodule_name, Me.colmodule_tags, Me.colmodule_type})
        Me.GridViewP360Modules.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GridViewP360Modules.Name = "GridViewP360Modules"
        Me.GridViewP360Modules.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewP360Modules.OptionsView.ShowGroupPanel = False
        Me.GridViewP360Modules.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colmodule_name, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colmodule_id
        '
        Me.colmodule_id.FieldName = "module_id"
        Me.colmodule_id.Name = "colmodule_id"
        '
        'colmodule_name
        '
        Me.colmodule_name.Caption = "Module P360"
        Me.colmodule_name.FieldName = "module_name"
        Me.colmodule_name.MinWidth = 30
        Me.colmodule_name.Name = "colmodule_name"
        Me.colmodule_name.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colmodule_name.Visible = True
        Me.colmodule_name.VisibleIndex = 0
        '
        'colmodule_tags
        '
        Me.colmodule_tags.Caption = "Module TAG P360"
        Me.colmodule_tags.FieldName = "module_tags"
        Me.colmodule_tags.MinWidth = 50
        Me.colmodule_tags.Name = "colmodule_tags"
        '
        'colmodule_type
        '
        Me.colmodule_type.FieldName = "module_type"
        Me.colmodule_type.Name = "colmodule_type"
        '
        'BarButtonItemUserPassword
        '
        Me.BarButtonItemUserPassword.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarButtonItemUserPassword.Id = 36
        Me.BarButtonItemUserPassword.ImageOptions.Image = CType(resources.GetObject("BarButtonItemUserPassword.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemUserPassword.Name = "BarButtonItemUserPassword"
        '
        'RibbonMiniToolbar1
        '
        Me.RibbonMiniToolbar1.ItemLinks.Add(Me.BarEditItemP360ModulesList)
        Me.RibbonMiniToolbar1.ParentControl = Me
        '
        'RibbonMiniToolbar2
        '
        Me.RibbonMiniToolbar2.ParentControl = Me
        '
        'RibbonPageCategory2
        '
        Me.RibbonPageCategory2.Name = "RibbonPageCategory2"
        Me.RibbonPageCategory2.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage10, Me.RibbonPage11})
        Me.RibbonPageCategory2.Text = "RibbonPageCategory2"
        '
        'RibbonPage10
        '
        Me.RibbonPage10.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup16})
        Me.RibbonPage10.Name = "RibbonPage10"
        Me.RibbonPage10.Text = "RibbonPage10"
        '
        'RibbonPageGroup16
        '
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        Me.RibbonPageGroup16.Text = "RibbonPageGroup16"
        '
        'RibbonPage11
        '
        Me.RibbonPage11.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup17})
        Me.RibbonPage11.Name = "RibbonPage11"
        Me.RibbonPage11.Text = "RibbonPage11"
        '
        'RibbonPageGroup17
        '
        Me.RibbonPageGroup17.Name = "RibbonPageGroup17"
        Me.RibbonPageGroup17.Text = "RibbonPageGroup17"
        '
        'RibbonPageCategory1
        '
        Me.RibbonPageCategory1.Name = "RibbonPageCategory1"
        Me.RibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage8, Me.RibbonPage7})
        Me.RibbonPageCategory1.Text = "RibbonPageCategory1"
        '
        'RibbonPage8
        '
        Me.RibbonPage8.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup14})
        Me.RibbonPage8.Name = "RibbonPage8"
        Me.RibbonPage8.Text = "RibbonPage8"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.Text = "RibbonPageGroup14"
        '
        'RibbonPage7
        '
        Me.RibbonPage7.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup13})
        Me.RibbonPage7.Name = "RibbonPage7"
        Me.RibbonPage7.Text = "RibbonPage7"
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.Text = "RibbonPageGroup13"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4, Me.RibbonPageGroup5, Me.RibbonPageGroup11, Me.RibbonPageGroup12})
        Me.RibbonPage2.Name = "RibbonPage2"
        ReduceOperation13.Behavior = DevExpress.XtraBars.Ribbon.ReduceOperationBehavior.[Single]
        ReduceOperation13.GroupName = Nothing
        ReduceOperation13.ItemLinkIndex = 0
        ReduceOperation13.ItemLinksCount = 0
        ReduceOperation13.Operation = DevExpress.XtraBars.Ribbon.ReduceOperationType.LargeButtons
        ReduceOperation14.Behavior = DevExpress.XtraBars.Ribbon.ReduceOperationBehavior.[Single]
        ReduceOperation14.GroupName = Nothing
        ReduceOperation14.ItemLinkIndex = 0
        ReduceOperation14.ItemLinksCount = 0
        ReduceOperation14.Operation = DevExpress.XtraBars.Ribbon.ReduceOperationType.SmallButtonsWithText
        ReduceOperation15.Behavior = DevExpress.XtraBars.Ribbon.ReduceOperationBehavior.[Single]
        ReduceOperation15.GroupName = Nothing
        ReduceOperation15.ItemLinkIndex = 0
        ReduceOperation15.ItemLinksCount = 0
        ReduceOperation15.Operation = DevExpress.XtraBars.Ribbon.ReduceOperationType.Gallery
        Me.RibbonPage2.ReduceOperations.Add(ReduceOperation13)
        Me.RibbonPage2.ReduceOperations.Add(ReduceOperation14)
        Me.RibbonPage2.ReduceOperations.Add(ReduceOperation15)
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.Text = "RibbonPageGroup11"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.Text = "RibbonPageGroup12"
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup6, Me.RibbonPageGroup8, Me.RibbonPageGroup9, Me.RibbonPageGroup10})
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "RibbonPage5"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "RibbonPageGroup8"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "RibbonPageGroup9"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "RibbonPageGroup10"
        '
        'RepositoryItemRichTextEdit1
        '
        Me.RepositoryItemRichTextEdit1.Name = "RepositoryItemRichTextEdit1"
        Me.RepositoryItemRichTextEdit1.ShowCaretInReadOnly = False
        '
        'RepositoryItemToggleSwitch1
        '
        Me.RepositoryItemToggleSwitch1.AutoHeight = False
        Me.RepositoryItemToggleSwitch1.Name = "RepositoryItemToggleSwitch1"
        Me.RepositoryItemToggleSwitch1.OffText = "Off"
        Me.RepositoryItemToggleSwitch1.OnText = "On"
        '
        'RepositoryItemToggleSwitch2
        '
        Me.RepositoryItemToggleSwitch2.AutoHeight = False
        Me.RepositoryItemToggleSwitch2.Name = "RepositoryItemToggleSwitch2"
        Me.RepositoryItemToggleSwitch2.OffText = "Off"
        Me.RepositoryItemToggleSwitch2.OnText = "On"
        '
        'RepositoryItemFontEdit1
        '
        Me.RepositoryItemFontEdit1.AutoHeight = False
        Me.RepositoryItemFontEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemFontEdit1.Name = "RepositoryItemFontEdit1"
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.AutoHeight = False
        Me.RepositoryItemHyperLinkEdit1.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
    End Sub

End Class
