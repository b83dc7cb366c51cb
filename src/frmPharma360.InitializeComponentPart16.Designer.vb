Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'RepositoryItemFontEdit2
        '
        Me.RepositoryItemFontEdit2.AutoHeight = False
        Me.RepositoryItemFontEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemFontEdit2.Name = "RepositoryItemFontEdit2"
        '
        'RepositoryItemRibbonSearchEdit1
        '
        Me.RepositoryItemRibbonSearchEdit1.AutoHeight = False
        Me.RepositoryItemRibbonSearchEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemRibbonSearchEdit1.Name = "RepositoryItemRibbonSearchEdit1"
        '
        'RepositoryItemProgressBar2
        '
        Me.RepositoryItemProgressBar2.Name = "RepositoryItemProgressBar2"
        '
        'RepositoryItemMarqueeProgressBar2
        '
        Me.RepositoryItemMarqueeProgressBar2.Name = "RepositoryItemMarqueeProgressBar2"
        '
        'RepositoryItemProgressBar4
        '
        Me.RepositoryItemProgressBar4.Name = "RepositoryItemProgressBar4"
        '
        'RepositoryItemRibbonSearchEdit2
        '
        Me.RepositoryItemRibbonSearchEdit2.AutoHeight = False
        Me.RepositoryItemRibbonSearchEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemRibbonSearchEdit2.Name = "RepositoryItemRibbonSearchEdit2"
        '
        'RepositoryItemSearchControl1
        '
        Me.RepositoryItemSearchControl1.AutoHeight = False
        Me.RepositoryItemSearchControl1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        Me.RepositoryItemSearchControl1.Items.AddRange(New Object() {"primero", "segundo", "tercero", "cuarto"})
        Me.RepositoryItemSearchControl1.Name = "RepositoryItemSearchControl1"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem4)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.SkinRibbonGalleryBarItemLookandFeelP360)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarEditItemP360Processing)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarEditItemP360ModulesList)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItemStatusConeccionP360)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.SkinDropDownButtonItem1)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarButtonItemUserPassword)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 821)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1687, 23)
        '
        'VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit
        '
        Me.VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "VISITAS_PREVISTAS_DIARIAS_MEDICOS", True))
        Me.VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit.Location = New System.Drawing.Point(436, 497)
        Me.VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit.MenuManager = Me.RibbonControl1
        Me.VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit.Name = "VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit"
        Me.VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit.Properties.MaskSettings.Set("mask", "N0")
        Me.VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit.Size = New System.Drawing.Size(185, 20)
        Me.VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit.TabIndex = 52
        '
        'VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit
        '
        Me.VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "VISITAS_PREVISTAS_MENSUALES_MEDICOS", True))
        Me.VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit.Location = New System.Drawing.Point(916, 497)
        Me.VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit.MenuManager = Me.RibbonControl1
        Me.VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit.Name = "VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit"
        Me.VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit.Properties.MaskSettings.Set("mask", "N0")
        Me.VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit.Size = New System.Drawing.Size(150, 20)
        Me.VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit.TabIndex = 53
        '
        'VISITAS_PREVISTAS_DIARIAS_CLIENTES_TextEdit
        '
        Me.VISITAS_PREVISTAS_DIARIAS_CLIENTES_TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "VISITAS_PREVISTAS_DIARIAS_CLIENTES", True))
        Me.VISITAS_PREVISTAS_DIARIAS_CLIENTES_TextEdit.Location = New System.Drawing.Point(436, 537)
        Me.VISITAS_PREVISTAS_DIARIAS_CLIENTES_TextEdit.MenuManager = Me.RibbonControl1
        Me.VISITAS_PREVISTAS_DIARIAS_CLIENTES_TextEdit.Name = "VISITAS_PREVISTAS_DIARIAS_CLIENTES_TextEdit"
        Me.VISITAS_PREVISTAS_DIARIAS_CLIENTES_TextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.VISITAS_PREVISTAS_DIARIAS_CLIENTES_TextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.VISITAS_PREVISTAS_DIARIAS_CLIENTES_TextEdit.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.VISITAS_PREVISTAS_DIARIAS_CLIENTES_TextEdit.Size = New System.Drawing.Size(189, 20)
        Me.VISITAS_PREVISTAS_DIARIAS_CLIENTES_TextEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.VISITAS_PREVISTAS_DIARIAS_CLIENTES_TextEdit.TabIndex = 54
        '
        'VISITAS_PREVISTAS_MENSUALES_CLIENTES_TextEdit
        '
        Me.VISITAS_PREVISTAS_MENSUALES_CLIENTES_TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "VISITAS_PREVISTAS_MENSUALES_CLIENTES", True))
        Me.VISITAS_PREVISTAS_MENSUALES_CLIENTES_TextEdit.Location = New System.Drawing.Point(915, 537)
        Me.VISITAS_PREVISTAS_MENSUALES_CLIENTES_TextEdit.MenuManager = Me.RibbonControl1
        Me.VISITAS_PREVISTAS_MENSUALES_CLIENTES_TextEdit.Name = "VISITAS_PREVISTAS_MENSUALES_CLIENTES_TextEdit"
        Me.VISITAS_PREVISTAS_MENSUALES_CLIENTES_TextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.VISITAS_PREVISTAS_MENSUALES_CLIENTES_TextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.VISITAS_PREVISTAS_MENSUALES_CLIENTES_TextEdit.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.VISITAS_PREVISTAS_MENSUALES_CLIENTES_TextEdit.Size = New System.Drawing.Size(150, 20)
        Me.VISITAS_PREVISTAS_MENSUALES_CLIENTES_TextEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.VISITAS_PREVISTAS_MENSUALES_CLIENTES_TextEdit.TabIndex = 55
        '
        'ESTADOSpinEdit
        '
        Me.ESTADOSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "ESTADO", True))
        Me.ESTADOSpinEdit.EditValue = False
        Me.ESTADOSpinEdit.Location = New System.Drawing.Point(196, 166)
        Me.ESTADOSpinEdit.Name = "ESTADOSpinEdit"
        Me.ESTADOSpinEdit.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "activo", True, 1, "activo"), New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "inactivo", True, 0, "inactivo")})
        Me.ESTADOSpinEdit.Size = New System.Drawing.Size(163, 25)
        Me.ESTADOSpinEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.ESTADOSpinEdit.TabIndex = 14
        Me.ESTADOSpinEdit.ToolTip = "Seleccione: [0] Para descactivar a un colaborador"
        '
        'COD_TIPOSpinEdit
        '
        Me.COD_TIPOSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSource_DS_Colaborador_admin, "COD_TIPO", True))
        Me.COD_TIPOSpinEdit.EditValue = ""
        Me.COD_TIPOSpinEdit.Location = New System.Drawing.Point(208, 275)
        Me.COD_TIPOSpinEdit.Name = "COD_TIPOSpinEdit"
        Me.COD_TIPOSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.COD_TIPOSpinEdit.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem(1, "APM (Agente de promoción/Visitador)", System.Windows.Forms.CheckState.Indeterminate, 1), New DevExpress.XtraEditors.Controls.CheckedListBoxItem(2, "Nivel de Supervisión (Jefe/Gerente/Supervisor)", 2)})
        Me.COD_TIPOSpinEdit.Size = New System.Drawing.Size(480, 20)
        Me.COD_TIPOSpinEdit.StyleController = Me.DataLayoutControlPrincipalGestionColaboradores
        Me.COD_TIPOSpinEdit.TabIndex = 5
        '
        'ItemForfechacreacion
        '
        Me.ItemForfechacreacion.Control = Me.fechacreacionDateEdit
        Me.ItemForfechacreacion.CustomizationFormText = "fechacreacion"
        Me.ItemForfechacreacion.Location = New System.Drawing.Point(209, 98)
        Me.ItemForfechacreacion.Name = "ItemForfechacreacion"
        Me.ItemForfechacreacion.Size = New System.Drawing.Size(354, 24)
        Me.ItemForfechacreacion.Text = "fechacreacion"
        Me.ItemForfechacreacion.TextSize = New System.Drawing.Size(50, 20)
        '
        'ItemForfechaTransaccion
        '
        Me.ItemForfechaTransaccion.Control = Me.fechaTransaccionDateEdit
        Me.ItemForfechaTransaccion.CustomizationFormText = "fecha Transaccion"
        Me.ItemForfechaTransaccion.Location = New System.Drawing.Point(0, 0)
        Me.ItemForfechaTransaccion.Name = "ItemForfechaTransaccion"
        Me.ItemForfechaTransaccion.Text = "fecha Transaccion"
        Me.ItemForfechaTransaccion.TextSize = New System.Drawing.Size(50, 20)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1628, 627)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AllowDrawBackground = False
        Me.LayoutControlGroup2.CustomizationFormText = "autoGeneratedGroup0"
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup_ColaboradorInformacionGeneral, Me.LayoutControlGroup5, Me.EmptySpaceItem1, Me.ItemForUSUARIO, Me.EmptySpaceItem2})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "autoGeneratedGroup0"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(1608, 607)
        '
        'LayoutControlGroup_ColaboradorInformacionGeneral
        '
        Me.LayoutControlGroup_ColaboradorInformacionGeneral.CustomizationFormText = "Información general del colaborador"
        Me.LayoutControlGroup_ColaboradorInformacionGeneral.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForNOMBRE, Me.ItemForfecha_egreso, Me.LayoutControlGroup_ColaboradorFuncion, Me.LayoutControlItem5, Me.SimpleSeparator2, Me.EmptySpaceItem5, Me.LayoutControlItem4, Me.ItemForgenero, Me.ItemForDISTRITO_SUPERVISOR, Me.LayoutControlItem2, Me.ItemForfecha_nacimiento, Me.LayoutControlGroup_ColaboradorComisiones, Me.ItemForCODIGO, Me.ItemForESTADO, Me.ItemForfecha_ingreso, Me.LayoutControlItem8, Me.ItemForT_C_COD_COLAB, Me.EmptySpaceItem30, Me.EmptySpaceItem31, Me.EmptySpaceItem4, Me.EmptySpaceItem3, Me.TabbedControlGroup1, Me.EmptySpaceItem40})
        Me.LayoutControlGroup_ColaboradorInformacionGeneral.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup_ColaboradorInformacionGeneral.Name = "LayoutControlGroup_ColaboradorInformacionGeneral"
        Me.LayoutControlGroup_ColaboradorInformacionGeneral.Size = New System.Drawing.Size(1276, 573)
        Me.LayoutControlGroup_ColaboradorInformacionGeneral.Text = "Información Básica"
        '
        'ItemForNOMBRE
        '
        Me.ItemForNOMBRE.Control = Me.NOMBRETextEdit
        Me.ItemForNOMBRE.CustomizationFormText = "NOMBRE"
        Me.ItemForNOMBRE.Location = New System.Drawing.Point(0, 0)
        Me.ItemForNOMBRE.Name = "ItemForNOMBRE"
        Me.ItemForNOMBRE.Size = New System.Drawing.Size(682, 26)
        Me.ItemForNOMBRE.Text = "Nombre colaborador"
        Me.ItemForNOMBRE.TextSize = New System.Drawing.Size(168, 13)
        '
        'ItemForfecha_egreso
        '
        Me.ItemForfecha_egreso.Control = Me.fecha_egresoDateEdit
        Me.ItemForfecha_egreso.CustomizationFormText = "Fecha salida"
        Me.ItemForfecha_egreso.Location = New System.Drawing.Point(682, 98)
        Me.ItemForfecha_egreso.Name = "ItemForfecha_egreso"
        Me.ItemForfecha_egreso.Size = New System.Drawing.Size(570, 24)
        Me.ItemForfecha_egreso.Text = "Fecha salida"
        Me.ItemForfecha_egreso.TextSize = New System.Drawing.Size(168, 13)
        '
        'LayoutControlGroup_ColaboradorFuncion
        '
        Me.LayoutControlGroup_ColaboradorFuncion.CustomizationFormText = "LayoutControlGroup6"
        Me.LayoutControlGroup_ColaboradorFuncion.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForCOD_FUNCION_ALTERNA, Me.ItemForCOD_FUNCION, Me.ItemForCOD_TIPO, Me.SimpleSeparator1})
        Me.LayoutControlGroup_ColaboradorFuncion.Location = New System.Drawing.Point(0, 151)
        Me.LayoutControlGroup_ColaboradorFuncion.Name = "LayoutControlGroup_ColaboradorFuncion"
        Me.LayoutControlGroup_ColaboradorFuncion.Size = New System.Drawing.Size(682, 116)
        Me.LayoutControlGroup_ColaboradorFuncion.Text = "Categoría / Función"
        '
        'ItemForCOD_FUNCION_ALTERNA
        '
        Me.ItemForCOD_FUNCION_ALTERNA.Control = Me.COD_FUNCION_ALTERNASpinEdit
        Me.ItemForCOD_FUNCION_ALTERNA.CustomizationFormText = "COD_FUNCION_ALTERNA"
        Me.ItemForCOD_FUNCION_ALTERNA.Location = New System.Drawing.Point(0, 24)
        Me.ItemForCOD_FUNCION_ALTERNA.Name = "ItemForCOD_FUNCION_ALTERNA"
        Me.ItemForCOD_FUNCION_ALTERNA.Size = New System.Drawing.Size(656, 24)
        Me.ItemForCOD_FUNCION_ALTERNA.Text = "Función Alterna"
        Me.ItemForCOD_FUNCION_ALTERNA.TextSize = New System.Drawing.Size(168, 13)
        '
        'ItemForCOD_FUNCION
        '
        Me.ItemForCOD_FUNCION.Control = Me.COD_FUNCIONSpinEdit
        Me.ItemForCOD_FUNCION.CustomizationFormText = "COD_FUNCION"
        Me.ItemForCOD_FUNCION.Location = New System.Drawing.Point(0, 0)
        Me.ItemForCOD_FUNCION.Name = "ItemForCOD_FUNCION"
        Me.ItemForCOD_FUNCION.Size = New System.Drawing.Size(656, 24)
        Me.ItemForCOD_FUNCION.Text = "Función"
        Me.ItemForCOD_FUNCION.TextSize = New System.Drawing.Size(168, 13)
        '
        'ItemForCOD_TIPO
        '
        Me.ItemForCOD_TIPO.Control = Me.COD_TIPOSpinEdit
        Me.ItemForCOD_TIPO.CustomizationFormText = "COD_TIPO"
        Me.ItemForCOD_TIPO.Location = New System.Drawing.Point(0, 48)
        Me.ItemForCOD_TIPO.Name = "ItemForCOD_TIPO"
        Me.ItemForCOD_TIPO.Size = New System.Drawing.Size(656, 24)
        Me.ItemForCOD_TIPO.Text = "Tipo"
        Me.ItemForCOD_TIPO.TextSize = New System.Drawing.Size(168, 13)
        '
        'SimpleSeparator1
        '
        Me.SimpleSeparator1.CustomizationFormText = "SimpleSeparator1"
        Me.SimpleSeparator1.Location = New System.Drawing.Point(656, 0)
        Me.SimpleSeparator1.Name = "SimpleSeparator1"
        Me.SimpleSeparator1.Size = New System.Drawing.Size(2, 72)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnadministracionFuncionesFFVV
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(830, 175)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(240, 66)
        Me.LayoutControlItem5.TextVisible = False
        '
        'SimpleSeparator2
        '
        Me.SimpleSeparator2.CustomizationFormText = "SimpleSeparator2"
        Me.SimpleSeparator2.Location = New System.Drawing.Point(682, 265)
        Me.SimpleSeparator2.Name = "SimpleSeparator2"
        Me.SimpleSeparator2.Size = New System.Drawing.Size(570, 2)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(682, 151)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(570, 24)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.TextEdit1
        Me.LayoutControlItem4.CustomizationFormText = "email"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 74)
        Me.LayoutControlItem4.Name = "ItemForemail"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(682, 24)
        Me.LayoutControlItem4.Text = "Email"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(168, 13)
        '
        'ItemForgenero
        '
        Me.ItemForgenero.Control = Me.generoTextEdit
        Me.ItemForgenero.CustomizationFormText = "Género"
        Me.ItemForgenero.Location = New System.Drawing.Point(339, 122)
        Me.ItemForgenero.Name = "ItemForgenero"
        Me.ItemForgenero.Size = New System.Drawing.Size(343, 29)
        Me.ItemForgenero.Text = "Género"
        Me.ItemForgenero.TextSize = New System.Drawing.Size(168, 13)
        '
        'ItemForDISTRITO_SUPERVISOR
        '
        Me.ItemForDISTRITO_SUPERVISOR.Control = Me.DISTRITO_SUPERVISORTextEdit
        Me.ItemForDISTRITO_SUPERVISOR.CustomizationFormText = "Distrito si es supervisor"
        Me.ItemForDISTRITO_SUPERVISOR.Location = New System.Drawing.Point(682, 122)
        Me.ItemForDISTRITO_SUPERVISOR.Name = "ItemForDISTRITO_SUPERVISOR"
        Me.ItemForDISTRITO_SUPERVISOR.Size = New System.Drawing.Size(570, 29)
        Me.ItemForDISTRITO_SUPERVISOR.Text = "Distrito si es supervisor"
        Me.ItemForDISTRITO_SUPERVISOR.TextSize = New System.Drawing.Size(168, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.COD_COLABSpinEdit
        Me.LayoutControlItem2.CustomizationFormText = "COD_COLAB"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(339, 24)
        Me.LayoutControlItem2.Text = "Código colaborador"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(168, 13)
        '
        'ItemForfecha_nacimiento
        '
        Me.ItemForfecha_nacimiento.Control = Me.fecha_nacimientoDateEdit
        Me.ItemForfecha_nacimiento.CustomizationFormText = "Fecha nacimiento"
        Me.ItemForfecha_nacimiento.Location = New System.Drawing.Point(682, 74)
        Me.ItemForfecha_nacimiento.Name = "ItemForfecha_nacimiento"
        Me.ItemForfecha_nacimiento.Size = New System.Drawing.Size(570, 24)
        Me.ItemForfecha_nacimiento.Text = "Fecha nacimiento"
        Me.ItemForfecha_nacimiento.TextSize = New System.Drawing.Size(168, 13)
        '
        'LayoutControlGroup_ColaboradorComisiones
        '
        Me.LayoutControlGroup_ColaboradorComisiones.CustomizationFormText = "LayoutControlGroup7"
        Me.LayoutControlGroup_ColaboradorComisiones.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForAPLICAINCENTIVOS_DDD, Me.ItemForAPLICAINCENTIVOS_RX, Me.ItemForAPLICAINCENTIVOS_VTAROT, Me.LayoutControlItem6, Me.ItemForAPLICAINCENTIVOS_HOSPI})
        Me.LayoutControlGroup_ColaboradorComisiones.Location = New System.Drawing.Point(0, 267)
        Me.LayoutControlGroup_ColaboradorComisiones.Name = "LayoutControlGroup_ColaboradorComisiones"
        Me.LayoutControlGroup_ColaboradorComisiones.Size = New System.Drawing.Size(1252, 91)
        Me.LayoutControlGroup_ColaboradorComisiones.Text = "Comisiones / Incentivos"
        '
        'ItemForAPLICAINCENTIVOS_DDD
        '
        Me.ItemForAPLICAINCENTIVOS_DDD.Control = Me.APLICAINCENTIVOS_DDDCheckEdit
        Me.ItemForAPLICAINCENTIVOS_DDD.CustomizationFormText = "APLICAINCENTIVOS_DDD"
        Me.ItemForAPLICAINCENTIVOS_DDD.Location = New System.Drawing.Point(0, 24)
        Me.ItemForAPLICAINCENTIVOS_DDD.Name = "ItemForAPLICAINCENTIVOS_DDD"
        Me.ItemForAPLICAINCENTIVOS_DDD.Size = New System.Drawing.Size(274, 23)
        Me.ItemForAPLICAINCENTIVOS_DDD.Text = "APLICAINCENTIVOS_DDD"
        Me.ItemForAPLICAINCENTIVOS_DDD.TextVisible = False
        '
        'ItemForAPLICAINCENTIVOS_RX
        '
        Me.ItemForAPLICAINCENTIVOS_RX.Control = Me.APLICAINCENTIVOS_RXCheckEdit
        Me.ItemForAPLICAINCENTIVOS_RX.CustomizationFormText = "APLICAINCENTIVOS_RX"
        Me.ItemForAPLICAINCENTIVOS_RX.Location = New System.Drawing.Point(274, 24)
        Me.ItemForAPLICAINCENTIVOS_RX.Name = "ItemForAPLICAINCENTIVOS_RX"
        Me.ItemForAPLICAINCENTIVOS_RX.Size = New System.Drawing.Size(278, 23)
        Me.ItemForAPLICAINCENTIVOS_RX.Text = "APLICAINCENTIVOS_RX"
        Me.ItemForAPLICAINCENTIVOS_RX.TextVisible = False
        '
        'ItemForAPLICAINCENTIVOS_VTAROT
        '
        Me.ItemForAPLICAINCENTIVOS_VTAROT.Control = Me.APLICAINCENTIVOS_VTAROTCheckEdit
        Me.ItemForAPLICAINCENTIVOS_VTAROT.CustomizationFormText = "APLICAINCENTIVOS_VTAROT"
        Me.ItemForAPLICAINCENTIVOS_VTAROT.Location = New System.Drawing.Point(552, 24)
        Me.ItemForAPLICAINCENTIVOS_VTAROT.Name = "ItemForAPLICAINCENTIVOS_VTAROT"
        Me.ItemForAPLICAINCENTIVOS_VTAROT.Size = New System.Drawing.Size(288, 23)
        Me.ItemForAPLICAINCENTIVOS_VTAROT.Text = "APLICAINCENTIVOS_VTAROT"
        Me.ItemForAPLICAINCENTIVOS_VTAROT.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.SpinEdit1
        Me.LayoutControlItem6.CustomizationFormText = "cod_tablapagos"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.Name = "ItemForcod_tablapagos"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(1228, 24)
        Me.LayoutControlItem6.Text = "Tabla Pagos(Comisiones)"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(168, 13)
        '
        'ItemForAPLICAINCENTIVOS_HOSPI
        '
        Me.ItemForAPLICAINCENTIVOS_HOSPI.Control = Me.APLICAINCENTIVOS_HOSPICheckEdit
        Me.ItemForAPLICAINCENTIVOS_HOSPI.CustomizationFormText = "APLICAINCENTIVOS_HOSPI"
        Me.ItemForAPLICAINCENTIVOS_HOSPI.Location = New System.Drawing.Point(840, 24)
        Me.ItemForAPLICAINCENTIVOS_HOSPI.Name = "ItemForAPLICAINCENTIVOS_HOSPI"
        Me.ItemForAPLICAINCENTIVOS_HOSPI.Size = New System.Drawing.Size(388, 23)
        Me.ItemForAPLICAINCENTIVOS_HOSPI.Text = "APLICAINCENTIVOS_HOSPI"
        Me.ItemForAPLICAINCENTIVOS_HOSPI.TextVisible = False
        '
        'ItemForCODIGO
        '
        Me.ItemForCODIGO.Control = Me.CODIGOTextEdit
        Me.ItemForCODIGO.CustomizationFormText = "CODIGO"
        Me.ItemForCODIGO.Location = New System.Drawing.Point(339, 50)
        Me.ItemForCODIGO.Name = "ItemForCODIGO"
        Me.ItemForCODIGO.Size = New System.Drawing.Size(343, 24)
        Me.ItemForCODIGO.Text = "Código alterno"
        Me.ItemForCODIGO.TextSize = New System.Drawing.Size(168, 13)
        '
        'ItemForESTADO
        '
        Me.ItemForESTADO.Control = Me.ESTADOSpinEdit
        Me.ItemForESTADO.CustomizationFormText = "ESTADO"
        Me.ItemForESTADO.Location = New System.Drawing.Point(0, 122)
        Me.ItemForESTADO.Name = "ItemForESTADO"
        Me.ItemForESTADO.Size = New System.Drawing.Size(339, 29)
        Me.ItemForESTADO.Text = "Estado"
        Me.ItemForESTADO.TextSize = New System.Drawing.Size(168, 13)
        '
        'ItemForfecha_ingreso
        '
        Me.ItemForfecha_ingreso.Control = Me.fecha_ingresoDateEdit
        Me.ItemForfecha_ingreso.CustomizationFormText = "Fecha Ingreso"
        Me.ItemForfecha_ingreso.Location = New System.Drawing.Point(0, 98)
        Me.ItemForfecha_ingreso.Name = "ItemForfecha_ingreso"
        Me.ItemForfecha_ingreso.Size = New System.Drawing.Size(682, 24)
        Me.ItemForfecha_ingreso.Text = "Fecha ingreso"
        Me.ItemForfecha_ingreso.TextSize = New System.Drawing.Size(168, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnColaborador360
        Me.LayoutControlItem8.CustomizationFormText = "Perfil360 Colaborador"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(830, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(240, 74)
        Me.LayoutControlItem8.Text = "Perfil360 Colaborador"
        Me.LayoutControlItem8.TextVisible = False
        '
        'ItemForT_C_COD_COLAB
        '
        Me.ItemForT_C_COD_COLAB.Control = Me.T_C_COD_COLABSpinEdit
        Me.ItemForT_C_COD_COLAB.CustomizationFormText = "T_C_COD_COLAB"
        Me.ItemForT_C_COD_COLAB.Location = New System.Drawing.Point(0, 26)
        Me.ItemForT_C_COD_COLAB.Name = "ItemForT_C_COD_COLAB"
        Me.ItemForT_C_COD_COLAB.Size = New System.Drawing.Size(682, 24)
        Me.ItemForT_C_COD_COLAB.Text = "Supervisor"
        Me.ItemForT_C_COD_COLAB.TextSize = New System.Drawing.Size(168, 13)
        '
        'EmptySpaceItem30
        '
        Me.EmptySpaceItem30.Location = New System.Drawing.Point(682, 0)
        Me.EmptySpaceItem30.Name = "EmptySpaceItem30"
        Me.EmptySpaceItem30.Size = New System.Drawing.Size(148, 74)
        '
        'EmptySpaceItem31
        '
        Me.EmptySpaceItem31.Location = New System.Drawing.Point(1070, 0)
        Me.EmptySpaceItem31.Name = "EmptySpaceItem31"
        Me.EmptySpaceItem31.Size = New System.Drawing.Size(182, 74)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(682, 241)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(570, 24)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(1070, 175)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(182, 66)
        '
        'TabbedControlGroup1
        '
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(0, 358)
        Me.TabbedControlGroup1.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup1.SelectedTabPage = Me.LayoutControlGroup_ColaboradorVisitaMedica
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(1252, 171)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup_ColaboradorVisitaMedica})
        '
        'LayoutControlGroup_ColaboradorVisitaMedica
        '
        Me.LayoutControlGroup_ColaboradorVisitaMedica.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem22, Me.EmptySpaceItem32, Me.EmptySpaceItem33, Me.EmptySpaceItem34, Me.EmptySpaceItem35, Me.LayoutControlItem9, Me.EmptySpaceItem37, Me.EmptySpaceItem38, Me.EmptySpaceItem36, Me.ItemForVISITAS_PREVISTAS_DIARIAS, Me.ItemForVISITAS_PREVISTAS_MENSUALES, Me.SimpleSeparator11, Me.EmptySpaceItem41, Me.LayoutControlItem10, Me.EmptySpaceItem42, Me.EmptySpaceItem43, Me.EmptySpaceItem44, Me.LayoutControlItem11, Me.EmptySpaceItem45, Me.EmptySpaceItem46})
        Me.LayoutControlGroup_ColaboradorVisitaMedica.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup_ColaboradorVisitaMedica.Name = "LayoutControlGroup_ColaboradorVisitaMedica"
        Me.LayoutControlGroup_ColaboradorVisitaMedica.Size = New System.Drawing.Size(1228, 127)
        Me.LayoutControlGroup_ColaboradorVisitaMedica.Text = "Configuraciones gestión de visita a contactos y médicos"
        '
        'EmptySpaceItem22
        '
        Me.EmptySpaceItem22.CustomizationFormText = "EmptySpaceItem22"
        Me.EmptySpaceItem22.Location = New System.Drawing.Point(196, 89)
        Me.EmptySpaceItem22.Name = "EmptySpaceItem22"
        Me.EmptySpaceItem22.Size = New System.Drawing.Size(1032, 14)
        '
        'EmptySpaceItem32
        '
        Me.EmptySpaceItem32.Location = New System.Drawing.Point(1034, 63)
        Me.EmptySpaceItem32.Name = "EmptySpaceItem32"
        Me.EmptySpaceItem32.Size = New System.Drawing.Size(194, 24)
        '
        'EmptySpaceItem33
        '
        Me.EmptySpaceItem33.Location = New System.Drawing.Point(196, 63)
        Me.EmptySpaceItem33.Name = "EmptySpaceItem33"
        Me.EmptySpaceItem33.Size = New System.Drawing.Size(32, 24)
        '
        'EmptySpaceItem34
        '
        Me.EmptySpaceItem34.AppearanceItemCaption.Options.UseTextOptions = True
        Me.EmptySpaceItem34.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EmptySpaceItem34.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.EmptySpaceItem34.CustomizationFormText = "Or"
        Me.EmptySpaceItem34.Location = New System.Drawing.Point(589, 63)
        Me.EmptySpaceItem34.Name = "EmptySpaceItem34"
        Me.EmptySpaceItem34.Size = New System.Drawing.Size(83, 24)
        Me.EmptySpaceItem34.Text = "Or"
        Me.EmptySpaceItem34.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.EmptySpaceItem34.TextVisible = True
        '
        'EmptySpaceItem35
        '
        Me.EmptySpaceItem35.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem35.Name = "EmptySpaceItem35"
        Me.EmptySpaceItem35.Size = New System.Drawing.Size(1228, 11)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.RadioGroupModalidadCuotasVisitas
        Me.LayoutControlItem9.Location = New System.Drawing.Point(426, 11)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(496, 41)
        Me.LayoutControlItem9.TextVisible = False
        '
        'EmptySpaceItem37
        '
        Me.EmptySpaceItem37.Location = New System.Drawing.Point(0, 11)
        Me.EmptySpaceItem37.Name = "EmptySpaceItem37"
        Me.EmptySpaceItem37.Size = New System.Drawing.Size(426, 41)
        '
        'EmptySpaceItem38
        '
        Me.EmptySpaceItem38.Location = New System.Drawing.Point(922, 11)
        Me.EmptySpaceItem38.Name = "EmptySpaceItem38"
        Me.EmptySpaceItem38.Size = New System.Drawing.Size(306, 41)
        '
        'EmptySpaceItem36
        '
        Me.EmptySpaceItem36.Location = New System.Drawing.Point(0, 52)
        Me.EmptySpaceItem36.Name = "EmptySpaceItem36"
        Me.EmptySpaceItem36.Size = New System.Drawing.Size(1228, 11)
        '
        'ItemForVISITAS_PREVISTAS_DIARIAS
        '
        Me.ItemForVISITAS_PREVISTAS_DIARIAS.Control = Me.VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit
        Me.ItemForVISITAS_PREVISTAS_DIARIAS.Location = New System.Drawing.Point(228, 63)
        Me.ItemForVISITAS_PREVISTAS_DIARIAS.Name = "ItemForVISITAS_PREVISTAS_DIARIAS"
        Me.ItemForVISITAS_PREVISTAS_DIARIAS.OptionsToolTip.ToolTip = "Estas cuotas diarias (son dinámicas) se multiplican por los días hábiles de cada " &
            "periodo(mes). ej. 10 visitas diarias x 15 días hábiles = 150 visitas como cuota d" &
            "el periodo."
        Me.ItemForVISITAS_PREVISTAS_DIARIAS.OptionsToolTip.ToolTipTitle = "Cuotas diarias de visitas"
        Me.ItemForVISITAS_PREVISTAS_DIARIAS.Size = New System.Drawing.Size(361, 24)
        Me.ItemForVISITAS_PREVISTAS_DIARIAS.Text = "Cuota diaria de visitas [Médicos]"
        Me.ItemForVISITAS_PREVISTAS_DIARIAS.TextSize = New System.Drawing.Size(168, 13)
        '
        'ItemForVISITAS_PREVISTAS_MENSUALES
        '
        Me.ItemForVISITAS_PREVISTAS_MENSUALES.AppearanceItemCaption.Options.UseTextOptions = True
        Me.ItemForVISITAS_PREVISTAS_MENSUALES.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ItemForVISITAS_PREVISTAS_MENSUALES.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ItemForVISITAS_PREVISTAS_MENSUALES.AppearanceItemCaptionDisabled.Options.UseTextOptions = True
        Me.ItemForVISITAS_PREVISTAS_MENSUALES.AppearanceItemCaptionDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ItemForVISITAS_PREVISTAS_MENSUALES.AppearanceItemCaptionDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ItemForVISITAS_PREVISTAS_MENSUALES.Control = Me.VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit
        Me.ItemForVISITAS_PREVISTAS_MENSUALES.Location = New System.Drawing.Point(708, 63)
        Me.ItemForVISITAS_PREVISTAS_MENSUALES.Name = "ItemForVISITAS_PREVISTAS_MENSUALES"
        Me.ItemForVISITAS_PREVISTAS_MENSUALES.OptionsToolTip.ToolTip = "Esta cuota mensual (es estática). Se establece una cuota fija que deberá ser cump" &
            "lida si o si por el representante independientemente de la cantidad de días háb" &
            "iles que tenga el mes."
        Me.ItemForVISITAS_PREVISTAS_MENSUALES.OptionsToolTip.ToolTipTitle = "Cuotas mensuales de visitas"
        Me.ItemForVISITAS_PREVISTAS_MENSUALES.Size = New System.Drawing.Size(326, 24)
        Me.ItemForVISITAS_PREVISTAS_MENSUALES.Text = "Cuota mensual de visitas [Médicos]"
        Me.ItemForVISITAS_PREVISTAS_MENSUALES.TextSize = New System.Drawing.Size(168, 13)
        '
        'SimpleSeparator11
        '
        Me.SimpleSeparator11.Location = New System.Drawing.Point(196, 87)
        Me.SimpleSeparator11.Name = "SimpleSeparator11"
        Me.SimpleSeparator11.Size = New System.Drawing.Size(1032, 2)
        '
        'EmptySpaceItem41
        '
        Me.EmptySpaceItem41.Location = New System.Drawing.Point(0, 63)
        Me.EmptySpaceItem41.Name = "EmptySpaceItem41"
        Me.EmptySpaceItem41.Size = New System.Drawing.Size(196, 64)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.VISITAS_PREVISTAS_DIARIAS_CLIENTES_TextEdit
        Me.LayoutControlItem10.Location = New System.Drawing.Point(228, 103)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(365, 24)
        Me.LayoutControlItem10.Text = "Cuota diaria de visitas [Clientes]"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(168, 13)
        '
        'EmptySpaceItem42
        '
        Me.EmptySpaceItem42.Location = New System.Drawing.Point(1033, 103)
        Me.EmptySpaceItem42.Name = "EmptySpaceItem42"
        Me.EmptySpaceItem42.Size = New System.Drawing.Size(195, 24)
        '
        'EmptySpaceItem43
        '
        Me.EmptySpaceItem43.Location = New System.Drawing.Point(196, 103)
        Me.EmptySpaceItem43.Name = "EmptySpaceItem43"
        Me.EmptySpaceItem43.Size = New System.Drawing.Size(32, 24)
        '
        'EmptySpaceItem44
        '
        Me.EmptySpaceItem44.AppearanceItemCaption.Options.UseTextOptions = True
        Me.EmptySpaceItem44.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EmptySpaceItem44.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.EmptySpaceItem44.Location = New System.Drawing.Point(593, 103)
        Me.EmptySpaceItem44.Name = "EmptySpaceItem44"
        Me.EmptySpaceItem44.Size = New System.Drawing.Size(77, 24)
        Me.EmptySpaceItem44.Text = "Or"
        Me.EmptySpaceItem44.TextSize = New System.Drawing.Size(168, 0)
        Me.EmptySpaceItem44.TextVisible = True
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.VISITAS_PREVISTAS_MENSUALES_CLIENTES_TextEdit
        Me.LayoutControlItem11.Location = New System.Drawing.Point(707, 103)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(326, 24)
        Me.LayoutControlItem11.Text = "Cuota mensual de visitas [Clientes]"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(168, 13)
        '
        'EmptySpaceItem45
        '
        Me.EmptySpaceItem45.Location = New System.Drawing.Point(672, 63)
        Me.EmptySpaceItem45.Name = "EmptySpaceItem45"
        Me.EmptySpaceItem45.Size = New System.Drawing.Size(36, 24)
        '
        'EmptySpaceItem46
        '
        Me.EmptySpaceItem46.Location = New System.Drawing.Point(670, 103)
        Me.EmptySpaceItem46.Name = "EmptySpaceItem46"
        Me.EmptySpaceItem46.Size = New System.Drawing.Size(37, 24)
        '
        'EmptySpaceItem40
        '
        Me.EmptySpaceItem40.Location = New System.Drawing.Point(682, 175)
        Me.EmptySpaceItem40.Name = "EmptySpaceItem40"
        Me.EmptySpaceItem40.Size = New System.Drawing.Size(148, 66)
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.CustomizationFormText = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForfoto, Me.EmptySpaceItem29, Me.EmptySpaceItem39})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(1276, 0)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(332, 573)
        Me.LayoutControlGroup5.Text = "foto corporativa"
        '
        'ItemForfoto
        '
        Me.ItemForfoto.Control = Me.fotoPictureEdit
        Me.ItemForfoto.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.ItemForfoto.CustomizationFormText = "foto"
        Me.ItemForfoto.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.ItemForfoto.ImageOptions.ImageToTextDistance = 1
        Me.ItemForfoto.Location = New System.Drawing.Point(0, 0)
        Me.ItemForfoto.Name = "ItemForfoto"
        Me.ItemForfoto.Size = New System.Drawing.Size(298, 292)
        Me.ItemForfoto.Text = "foto"
        Me.ItemForfoto.TextVisible = False
        '
        'EmptySpaceItem29
        '
        Me.EmptySpaceItem29.Location = New System.Drawing.Point(0, 292)
        Me.EmptySpaceItem29.Name = "EmptySpaceItem29"
        Me.EmptySpaceItem29.Size = New System.Drawing.Size(298, 237)
        '
        'EmptySpaceItem39
        '
        Me.EmptySpaceItem39.Location = New System.Drawing.Point(298, 0)
        Me.EmptySpaceItem39.Name = "EmptySpaceItem39"
        Me.EmptySpaceItem39.Size = New System.Drawing.Size(10, 529)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 573)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(1608, 10)
        '
        'ItemForUSUARIO
        '
        Me.ItemForUSUARIO.Control = Me.USUARIOTextEdit
        Me.ItemForUSUARIO.CustomizationFormText = "USUARIO"
        Me.ItemForUSUARIO.Location = New System.Drawing.Point(1260, 583)
        Me.ItemForUSUARIO.Name = "ItemForUSUARIO"
        Me.ItemForUSUARIO.Size = New System.Drawing.Size(348, 24)
        Me.ItemForUSUARIO.Text = "Usuario"
        Me.ItemForUSUARIO.TextSize = New System.Drawing.Size(168, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 583)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(1260, 24)
    End Sub



End Class
