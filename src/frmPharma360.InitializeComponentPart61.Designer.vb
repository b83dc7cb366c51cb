Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart61()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Me.GridColumn5.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn5.FieldName = "PLAN SEDE"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        Me.GridColumn6.AppearanceCell.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn6.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn6.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn6.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn6.FieldName = "REAL SEDE"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 6
        Me.GridColumn7.AppearanceCell.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn7.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn7.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn7.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn7.Caption = "(%)Cmp Sede"
        Me.GridColumn7.FieldName = "CUMP SEDE"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 7
        Me.GridColumn7.Width = 89
        Me.GridColumn8.AppearanceCell.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn8.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn8.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn8.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn8.Caption = "(%)Inc Sede"
        Me.GridColumn8.FieldName = "INC SEDE"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        Me.GridColumn8.Width = 83
        Me.GridColumn9.AppearanceCell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridColumn9.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn9.AppearanceHeader.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridColumn9.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn9.FieldName = "PLAN GIRA"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        Me.GridColumn10.AppearanceCell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridColumn10.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn10.AppearanceHeader.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridColumn10.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn10.FieldName = "REAL GIRA"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        Me.GridColumn11.AppearanceCell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridColumn11.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn11.AppearanceHeader.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridColumn11.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn11.Caption = "(%)Cmp Gira"
        Me.GridColumn11.FieldName = "CUMP GIRA"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 3
        Me.GridColumn11.Width = 84
        Me.GridColumn12.AppearanceCell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridColumn12.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn12.AppearanceHeader.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridColumn12.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn12.Caption = "(%)Inc Gira"
        Me.GridColumn12.FieldName = "INC GIRA"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 4
        Me.GridColumn12.Width = 78
        Me.GridColumn13.AppearanceHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridColumn13.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn13.Caption = "(%)Inc Total(S+G)"
        Me.GridColumn13.FieldName = "INC TOTAL"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 9
        Me.GridColumn13.Width = 94
        Me.GridColumn14.AppearanceHeader.ForeColor = System.Drawing.Color.Black
        Me.GridColumn14.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn14.Caption = "--"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 10
        Me.GridColumn14.Width = 23
        '
        'DSVAPPBRICKBindingSource
        '
        Me.DSVAPPBRICKBindingSource.DataSource = Me.DS_V_APP_BRICK
        Me.DSVAPPBRICKBindingSource.Position = 0
        '
        'DS_V_APP_BRICK
        '
        Me.DS_V_APP_BRICK.DataSetName = "DS_V_APP_BRICK"
        Me.DS_V_APP_BRICK.EnforceConstraints = False
        Me.DS_V_APP_BRICK.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VLINEASBindingSource
        '
        Me.VLINEASBindingSource.DataMember = "V_LINEAS"
        '
        'TEJECUCIONESRXBindingSource
        '
        Me.TEJECUCIONESRXBindingSource.DataMember = "T_EJECUCIONES_RX"
        Me.TEJECUCIONESRXBindingSource.DataSource = Me.DS_T_EJECUCIONES_RX
        '
        'TEJECUCIONESDDDBindingSource
        '
        Me.TEJECUCIONESDDDBindingSource.DataMember = "T_EJECUCIONES_DDD"
        Me.TEJECUCIONESDDDBindingSource.DataSource = Me.DS_T_EJECUCIONES_DDD
        '
        'DS_T_EJECUCIONES_DDD
        '
        Me.DS_T_EJECUCIONES_DDD.DataSetName = "DS_T_EJECUCIONES_DDD"
        Me.DS_T_EJECUCIONES_DDD.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TTVTASROTACIONPLANBindingSource
        '
        Me.TTVTASROTACIONPLANBindingSource.DataMember = "DataTableFechasEjecucionPlan"
        Me.TTVTASROTACIONPLANBindingSource.DataSource = Me.DS_fechasPlanCargado
        '
        'DS_fechasPlanCargado
        '
        Me.DS_fechasPlanCargado.DataSetName = "DS_fechasPlanCargado"
        Me.DS_fechasPlanCargado.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VFECHASDIARIOVENTASBindingSource
        '
        Me.VFECHASDIARIOVENTASBindingSource.DataMember = "V_FECHAS_DIARIOVENTAS"
        Me.VFECHASDIARIOVENTASBindingSource.DataSource = Me.DS_V_FECHAS_DIARIOVENTAS
        '
        'DS_V_FECHAS_DIARIOVENTAS
        '
        Me.DS_V_FECHAS_DIARIOVENTAS.DataSetName = "DS_V_FECHAS_DIARIOVENTAS"
        Me.DS_V_FECHAS_DIARIOVENTAS.EnforceConstraints = False
        Me.DS_V_FECHAS_DIARIOVENTAS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnEjecutarfiltro
        '
        Me.btnEjecutarfiltro.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnEjecutarfiltro.Appearance.Options.UseBackColor = True
        Me.btnEjecutarfiltro.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnEjecutarfiltro.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnEjecutarfiltro.Location = New System.Drawing.Point(1156, 340)
        Me.btnEjecutarfiltro.Name = "btnEjecutarfiltro"
        Me.btnEjecutarfiltro.Size = New System.Drawing.Size(75, 75)
        Me.btnEjecutarfiltro.TabIndex = 104
        '
        'UserControlFiltrosGenerales1
        '
        Me.UserControlFiltrosGenerales1.Location = New System.Drawing.Point(3, 3)
        Me.UserControlFiltrosGenerales1.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControlFiltrosGenerales1.myAgruparCuboGerencial = False
        Me.UserControlFiltrosGenerales1.mynombreDashboardaConsultar = Nothing
        Me.UserControlFiltrosGenerales1.myOpcionComparacion = "MTD"
        Me.UserControlFiltrosGenerales1.myProcesoaEjecutar = Nothing
        Me.UserControlFiltrosGenerales1.myTablaFiltros = Nothing
        Me.UserControlFiltrosGenerales1.mytipoPlanaConsultar = Nothing
        Me.UserControlFiltrosGenerales1.Name = "UserControlFiltrosGenerales1"
        Me.UserControlFiltrosGenerales1.Size = New System.Drawing.Size(1147, 700)
        Me.UserControlFiltrosGenerales1.TabIndex = 0
        '
        'Group2
        '
        Me.Group2.CustomizationFormText = "Información Contacto"
        Me.Group2.Location = New System.Drawing.Point(0, 106)
        Me.Group2.Name = "Group2"
        Me.Group2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.Group2.Size = New System.Drawing.Size(506, 64)
        Me.Group2.Text = "Información Contacto"
        Me.Group2.TextLocation = DevExpress.Utils.Locations.[Default]
        '
        'Item12
        '
        Me.Item12.CustomizationFormText = "LayoutItem13"
        Me.Item12.Location = New System.Drawing.Point(64, 72)
        Me.Item12.Name = "Item12"
        Me.Item12.Size = New System.Drawing.Size(200, 10)
        Me.Item12.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.Item12.Text = "LayoutItem13"
        '
        'SecurityRightBindingSource
        '
        Me.SecurityRightBindingSource.DataMember = "SecurityRight"
        Me.SecurityRightBindingSource.DataSource = Me.DS_SecurityRight
        '
        'DS_SecurityRight
        '
        Me.DS_SecurityRight.DataSetName = "DS_SecurityRight"
        Me.DS_SecurityRight.EnforceConstraints = False
        Me.DS_SecurityRight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TTIPOCOLABORADORBindingSource
        '
        Me.TTIPOCOLABORADORBindingSource.DataMember = "T_TIPOCOLABORADOR"
        Me.TTIPOCOLABORADORBindingSource.DataSource = Me.DS_T_TIPOCOLABORADOR
        '
        'DS_T_TIPOCOLABORADOR
        '
        Me.DS_T_TIPOCOLABORADOR.DataSetName = "DS_T_TIPOCOLABORADOR"
        Me.DS_T_TIPOCOLABORADOR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TITEMSBindingSource1
        '
        Me.TITEMSBindingSource1.DataMember = "T_ITEMS"
        Me.TITEMSBindingSource1.DataSource = Me.DS_ItemsSinHistoriaDistribucion
        '
        'DS_ItemsSinHistoriaDistribucion
        '
        Me.DS_ItemsSinHistoriaDistribucion.DataSetName = "DS_ItemsSinHistoriaDistribucion"
        Me.DS_ItemsSinHistoriaDistribucion.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TSEGMENTOSBindingSource1
        '
        Me.TSEGMENTOSBindingSource1.DataMember = "T_SEGMENTOS"
        Me.TSEGMENTOSBindingSource1.DataSource = Me.DS_Segmentos_ADMIN
        '
        'TPOBLACIONBindingSource
        '
        Me.TPOBLACIONBindingSource.DataMember = "T_POBLACION"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "page2"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup2"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Parametros"
        Me.BarButtonItem2.Id = 23
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'T_VALORACIONES_MEDICASBindingSource
        '
        Me.T_VALORACIONES_MEDICASBindingSource.DataMember = "T_VALORACIONES_MEDICAS"
        Me.T_VALORACIONES_MEDICASBindingSource.DataSource = Me.DS_valoracionesmedicasxColaborador
        '
        'AdminFVentas_btn
        '
        Me.AdminFVentas_btn.Location = New System.Drawing.Point(477, 64)
        Me.AdminFVentas_btn.Name = "AdminFVentas_btn"
        Me.AdminFVentas_btn.Size = New System.Drawing.Size(119, 28)
        Me.AdminFVentas_btn.TabIndex = 43
        Me.AdminFVentas_btn.Text = "Admin F.Ventas."
        Me.AdminFVentas_btn.UseVisualStyleBackColor = True
        '
        'AdminPoblacxRepresentantes
        '
        Me.AdminPoblacxRepresentantes.Location = New System.Drawing.Point(477, 104)
        Me.AdminPoblacxRepresentantes.Name = "AdminPoblacxRepresentantes"
        Me.AdminPoblacxRepresentantes.Size = New System.Drawing.Size(119, 28)
        Me.AdminPoblacxRepresentantes.TabIndex = 45
        Me.AdminPoblacxRepresentantes.Text = "Admin Pobl x Repr."
        Me.AdminPoblacxRepresentantes.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(200, 100)
        Me.TabPage1.TabIndex = 0
        '
        'ROTACION_FACTableAdapter
        '
        Me.ROTACION_FACTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.Connection = Nothing
        Me.TableAdapterManager1.UpdateOrder = Pharma360.DS_fechasDistintas_ROTACION_FACTTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'V_PLAN_SIGUIENTE_MESTableAdapter
        '
        Me.V_PLAN_SIGUIENTE_MESTableAdapter.ClearBeforeFill = True
        '
        'VAPPPRESCRIPCIONESRESUMIDOBindingSource
        '
        Me.VAPPPRESCRIPCIONESRESUMIDOBindingSource.DataMember = "V_APP_PRESCRIPCIONES_RESUMIDO"
        Me.VAPPPRESCRIPCIONESRESUMIDOBindingSource.DataSource = Me.DS_prescr_resumenPagos
        '
        'DS_prescr_resumenPagos
        '
        Me.DS_prescr_resumenPagos.DataSetName = "DS_prescr_resumenPagos"
        Me.DS_prescr_resumenPagos.EnforceConstraints = False
        Me.DS_prescr_resumenPagos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VAPPPARTICIPACIONREPSSEGMENTOSBindingSource
        '
        Me.VAPPPARTICIPACIONREPSSEGMENTOSBindingSource.DataMember = "V_APP_PARTICIPACION_REPS_SEGMENTOS"
        '
        'StatusBarInfo
        '
        Me.StatusBarInfo.AutoSize = True
        Me.StatusBarInfo.BackColor = System.Drawing.Color.Black
        Me.StatusBarInfo.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBarInfo.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.StatusBarInfo.Location = New System.Drawing.Point(625, 646)
        Me.StatusBarInfo.Name = "StatusBarInfo"
        Me.StatusBarInfo.Size = New System.Drawing.Size(38, 11)
        Me.StatusBarInfo.TabIndex = 51
        Me.StatusBarInfo.Text = "Label11"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.StatusBarInfo)
        Me.TabPage2.Location = New System.Drawing.Point(0, 0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(200, 100)
        Me.TabPage2.TabIndex = 0
        '
        'V_APP_PRESCRIPCIONES_RESUMIDOTableAdapter
        '
        Me.V_APP_PRESCRIPCIONES_RESUMIDOTableAdapter.ClearBeforeFill = True
        '
        'T_FUNCIONTableAdapter
        '
        Me.T_FUNCIONTableAdapter.ClearBeforeFill = True
        '
        'V_INTERFASE_COLABORADORTableAdapter
        '
        Me.V_INTERFASE_COLABORADORTableAdapter.ClearBeforeFill = True
        '
        'T_EJECUCIONES_DDDTableAdapter
        '
        Me.T_EJECUCIONES_DDDTableAdapter.ClearBeforeFill = True
        '
        'SP_GetFactAuditVTATableAdapter
        '
        Me.SP_GetFactAuditVTATableAdapter.ClearBeforeFill = True
        '
        'V_COLABORADORTableAdapter
        '
        Me.V_COLABORADORTableAdapter.ClearBeforeFill = True
        '
        'T_VALORACIONES_MEDICASTableAdapter
        '
        Me.T_VALORACIONES_MEDICASTableAdapter.ClearBeforeFill = True
        '
        'V_INTERFASE_COLABORADORTableAdapter1
        '
        Me.V_INTERFASE_COLABORADORTableAdapter1.ClearBeforeFill = True
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'T_porcentajes_distribucion_region_ciudadTableAdapter
        '
        Me.T_porcentajes_distribucion_region_ciudadTableAdapter.ClearBeforeFill = True
        '
        'V_ITEMSTableAdapter
        '
        Me.V_ITEMSTableAdapter.ClearBeforeFill = True
        '
        'V_porcentajes_distribucionTableAdapter
        '
        Me.V_porcentajes_distribucionTableAdapter.ClearBeforeFill = True
        '
        'V_APP_aplicacion_porcentajes_distribucionTableAdapter
        '
        Me.V_APP_aplicacion_porcentajes_distribucionTableAdapter.ClearBeforeFill = True
        '
        'V_INTERFASE_COLABORADORTableAdapter2
        '
        Me.V_INTERFASE_COLABORADORTableAdapter2.ClearBeforeFill = True
        '
        'V_INTERFASE_COLABORADORTableAdapter3
        '
        Me.V_INTERFASE_COLABORADORTableAdapter3.ClearBeforeFill = True
        '
        'V_PanelFuerzaVentasTableAdapter
        '
        Me.V_PanelFuerzaVentasTableAdapter.ClearBeforeFill = True
        '
        'V_RESUMEN_RANKINGTableAdapter
        '
        Me.V_RESUMEN_RANKINGTableAdapter.ClearBeforeFill = True
        '
        'V_INTERFASE_COLABORADORTableAdapter5
        '
        Me.V_INTERFASE_COLABORADORTableAdapter5.ClearBeforeFill = True
        '
        'V_INTERFASE_COLABORADORTableAdapter6
        '
        Me.V_INTERFASE_COLABORADORTableAdapter6.ClearBeforeFill = True
        '
        'V_INTERFASE_COLABORADORTableAdapter7
        '
        Me.V_INTERFASE_COLABORADORTableAdapter7.ClearBeforeFill = True
        '
        'V_INTERFASE_COLABORADORTableAdapter8
        '
        Me.V_INTERFASE_COLABORADORTableAdapter8.ClearBeforeFill = True
        '
        'V_INTERFASE_COLABORADORTableAdapter9
        '
        Me.V_INTERFASE_COLABORADORTableAdapter9.ClearBeforeFill = True
        '
        'V_INTERFASE_COLABORADORTableAdapter10
        '
        Me.V_INTERFASE_COLABORADORTableAdapter10.ClearBeforeFill = True
        '
        'V_FECHAS_DIARIOVENTASTableAdapter
        '
        Me.V_FECHAS_DIARIOVENTASTableAdapter.ClearBeforeFill = True
        '
        'BarButtonGroup1
        '
        Me.BarButtonGroup1.Caption = "BarButtonGroup1"
        Me.BarButtonGroup1.Id = 21
        Me.BarButtonGroup1.Name = "BarButtonGroup1"
        '
        'BarButtonGroup2
        '
        Me.BarButtonGroup2.Caption = "BarButtonGroup2"
        Me.BarButtonGroup2.Id = 22
        Me.BarButtonGroup2.Name = "BarButtonGroup2"
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "Calculadora"
        Me.BarEditItem2.Edit = Nothing
        Me.BarEditItem2.EditWidth = 100
        Me.BarEditItem2.Id = 19
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "page2"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Parametros"
        Me.BarButtonItem1.Id = 23
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "Fecha"
        Me.BarEditItem1.Edit = Nothing
        Me.BarEditItem1.EditWidth = 130
        Me.BarEditItem1.Id = 18
        Me.BarEditItem1.Name = "BarEditItem1"
        '
        'BarButtonGroup3
        '
        Me.BarButtonGroup3.Caption = "BarButtonGroup1"
        Me.BarButtonGroup3.Id = 21
        Me.BarButtonGroup3.Name = "BarButtonGroup3"
        '
        'BarButtonGroup4
        '
        Me.BarButtonGroup4.Caption = "BarButtonGroup2"
        Me.BarButtonGroup4.Id = 22
        Me.BarButtonGroup4.Name = "BarButtonGroup4"
        '
        'BarEditItem3
        '
        Me.BarEditItem3.Caption = "Calculadora"
        Me.BarEditItem3.Edit = Nothing
        Me.BarEditItem3.EditWidth = 100
        Me.BarEditItem3.Id = 19
        Me.BarEditItem3.Name = "BarEditItem3"
        '
        'BarEditItem4
        '
        Me.BarEditItem4.Caption = "Fecha"
        Me.BarEditItem4.Edit = Nothing
        Me.BarEditItem4.EditWidth = 130
        Me.BarEditItem4.Id = 18
        Me.BarEditItem4.Name = "BarEditItem4"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Opciones Filtros"
        '
        'T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORTableAdapter
        '
        Me.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORTableAdapter.ClearBeforeFill = True
        '
        'T_distribuidoresTableAdapter
        '
        Me.T_distribuidoresTableAdapter.ClearBeforeFill = True
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.AutoScroll = True
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1057, 677)
        Me.XtraTabPage3.Text = "a definir"
        '
        'T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDORTableAdapter
        '
        Me.T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDORTableAdapter.ClearBeforeFill = True
        '
        'PoblacionDistinctDataSet
        '
        Me.PoblacionDistinctDataSet.DataSetName = "PoblacionDistinctDataSet"
        Me.PoblacionDistinctDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VINTERFASEPOBLACIONBindingSource
        '
        Me.VINTERFASEPOBLACIONBindingSource.DataMember = "V_INTERFASE_POBLACION"
        Me.VINTERFASEPOBLACIONBindingSource.DataSource = Me.PoblacionDistinctDataSet
        '
        'V_INTERFASE_POBLACIONTableAdapter
        '
        Me.V_INTERFASE_POBLACIONTableAdapter.ClearBeforeFill = True
        '
        'V_INTERFASE_POBLACIONTableAdapter1
        '
        Me.V_INTERFASE_POBLACIONTableAdapter1.ClearBeforeFill = True
        '
        'T_ITEMSTableAdapter
        '
        Me.T_ITEMSTableAdapter.ClearBeforeFill = True
        '
        'T_LINEASTableAdapter1
        '
        Me.T_LINEASTableAdapter1.ClearBeforeFill = True
        '
        'T_POBLACIONTableAdapter
        '
        Me.T_POBLACIONTableAdapter.ClearBeforeFill = True
        '
        'T_SEGMENTOSTableAdapter
        '
        Me.T_SEGMENTOSTableAdapter.ClearBeforeFill = True
        '
        'T_TABLA_PAGOSTableAdapter
        '
        Me.T_TABLA_PAGOSTableAdapter.ClearBeforeFill = True
        '
        'T_PESO_PRODUCTOSTableAdapter
        '
        Me.T_PESO_PRODUCTOSTableAdapter.ClearBeforeFill = True
        '
        'V_VERSION_PAGOSTableAdapter
        '
        Me.V_VERSION_PAGOSTableAdapter.ClearBeforeFill = True
        '
        'V_TABLA_PAGOSTableAdapter
        '
        Me.V_TABLA_PAGOSTableAdapter.ClearBeforeFill = True
        '
        'T_TABLA_PAGOSTableAdapter1
        '
        Me.T_TABLA_PAGOSTableAdapter1.ClearBeforeFill = True
        '
        'T_VERSION_PAGOSTableAdapter
        '
        Me.T_VERSION_PAGOSTableAdapter.ClearBeforeFill = True
        '
        'rpt_incentivos
        '
        Me.rpt_incentivos.AccessibleDescription = "Ranking x Segmento"
        Me.rpt_incentivos.AccessibleName = "Ranking x Segmento"
        Me.rpt_incentivos.BackgroundImage = CType(resources.GetObject("rpt_incentivos.BackgroundImage"), System.Drawing.Image)
        Me.rpt_incentivos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rpt_incentivos.Location = New System.Drawing.Point(778, 68)
        Me.rpt_incentivos.Name = "rpt_incentivos"
        Me.rpt_incentivos.Size = New System.Drawing.Size(93, 64)
        Me.rpt_incentivos.TabIndex = 41
        Me.rpt_incentivos.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_RANGOS_PAGOSTableAdapter
        '
        Me.T_RANGOS_PAGOSTableAdapter.ClearBeforeFill = True
        '
        'T_PARAMETROSTableAdapter
        '
        Me.T_PARAMETROSTableAdapter.ClearBeforeFill = True
        '
        'T_TIPOCOLABORADORTableAdapter
        '
        Me.T_TIPOCOLABORADORTableAdapter.ClearBeforeFill = True
        '
        'T_COPIAESPEJO_ITEMSTableAdapter
        '
        Me.T_COPIAESPEJO_ITEMSTableAdapter.ClearBeforeFill = True
        '
        'T_ITEMSTableAdapter1
        '
        Me.T_ITEMSTableAdapter1.ClearBeforeFill = True
        '
        'prn_ImpresionInformes
        '
        Me.prn_ImpresionInformes.Links.AddRange(New Object() {Me.PrintableComponentLink_PivotGridControl_RotacionTemp, Me.PrintableComponentLink_PivotGridControl_RotacionFACT, Me.PrintableComponentLink_PivotGridControl_VentasFACT, Me.PrintableComponentLink_PivotGridControl_Plan, Me.PrintableComponentLink_PivotGridControl_AuditoriaMercadoFACT, Me.PrintableComponentLink_PivotGridControl_AuditoriaPrescripcionesFACT, Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_Ajuste, Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares, Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar, Me.PrintableComponentLink_PivotGridControl_PlanNoDistribuido, Me.PrintableComponentLink_GridControl_Items, Me.PrintableComponentLink_GridControl_ClientesDistribuidores, Me.PrintableComponentLinkGridControl_FicheroPanelMedico, Me.PrintableComponentLinkGridControl_PanelMedico})
        '
        'PrintableComponentLink_PivotGridControl_RotacionTemp
        '
        Me.PrintableComponentLink_PivotGridControl_RotacionTemp.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink_PivotGridControl_RotacionTemp.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink_PivotGridControl_RotacionTemp.ImageCollection.Images.SetKeyName(0, "P360Desktop_105x60_Reportes.png")
        Me.PrintableComponentLink_PivotGridControl_RotacionTemp.Landscape = True
        Me.PrintableComponentLink_PivotGridControl_RotacionTemp.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'PrintableComponentLink_PivotGridControl_RotacionFACT
        '
        Me.PrintableComponentLink_PivotGridControl_RotacionFACT.Component = Me.PivotGridControl_RotacionFACT
        Me.PrintableComponentLink_PivotGridControl_RotacionFACT.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink_PivotGridControl_RotacionFACT.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink_PivotGridControl_RotacionFACT.ImageCollection.Images.SetKeyName(0, "P360Desktop_105x60_Reportes.png")
        Me.PrintableComponentLink_PivotGridControl_RotacionFACT.Landscape = True
        Me.PrintableComponentLink_PivotGridControl_RotacionFACT.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'PrintableComponentLink_PivotGridControl_VentasFACT
        '
        Me.PrintableComponentLink_PivotGridControl_VentasFACT.Component = Me.PivotGridControl_VentasFACT
        Me.PrintableComponentLink_PivotGridControl_VentasFACT.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink_PivotGridControl_VentasFACT.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink_PivotGridControl_VentasFACT.ImageCollection.Images.SetKeyName(0, "P360Desktop_105x60_Reportes.png")
        Me.PrintableComponentLink_PivotGridControl_VentasFACT.Landscape = True
        Me.PrintableComponentLink_PivotGridControl_VentasFACT.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'PrintableComponentLink_PivotGridControl_Plan
        '
        Me.PrintableComponentLink_PivotGridControl_Plan.Component = Me.PivotGridControl_Plan
        Me.PrintableComponentLink_PivotGridControl_Plan.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink_PivotGridControl_Plan.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink_PivotGridControl_Plan.ImageCollection.Images.SetKeyName(0, "P360Desktop_105x60_Reportes.png")
        Me.PrintableComponentLink_PivotGridControl_Plan.Landscape = True
        Me.PrintableComponentLink_PivotGridControl_Plan.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'PrintableComponentLink_PivotGridControl_AuditoriaMercadoFACT
        '
        Me.PrintableComponentLink_PivotGridControl_AuditoriaMercadoFACT.Component = Me.PivotGridControl_AuditoriaMercadoFACT
        Me.PrintableComponentLink_PivotGridControl_AuditoriaMercadoFACT.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink_PivotGridControl_AuditoriaMercadoFACT.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink_PivotGridControl_AuditoriaMercadoFACT.ImageCollection.Images.SetKeyName(0, "P360Desktop_105x60_Reportes.png")
        Me.PrintableComponentLink_PivotGridControl_AuditoriaMercadoFACT.Landscape = True
        Me.PrintableComponentLink_PivotGridControl_AuditoriaMercadoFACT.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'PrintableComponentLink_PivotGridControl_AuditoriaPrescripcionesFACT
        '
        Me.PrintableComponentLink_PivotGridControl_AuditoriaPrescripcionesFACT.Component = Me.PivotGridControl_AuditoriaPrescripcionesFACT
        Me.PrintableComponentLink_PivotGridControl_AuditoriaPrescripcionesFACT.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink_PivotGridControl_AuditoriaPrescripcionesFACT.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink_PivotGridControl_AuditoriaPrescripcionesFACT.ImageCollection.Images.SetKeyName(0, "P360Desktop_105x60_Reportes.png")
        Me.PrintableComponentLink_PivotGridControl_AuditoriaPrescripcionesFACT.Landscape = True
        Me.PrintableComponentLink_PivotGridControl_AuditoriaPrescripcionesFACT.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_Ajuste
        '
        Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_Ajuste.Component = Me.PivotGridControl_SP_DistribuirPresupuesto_Ajuste
        Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_Ajuste.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_Ajuste.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_Ajuste.ImageCollection.Images.SetKeyName(0, "P360Desktop_105x60_Reportes.png")
        Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_Ajuste.Landscape = True
        Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_Ajuste.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares
        '
        Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares.Component = Me.PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares
        Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares.ImageCollection.Images.SetKeyName(0, "P360Desktop_105x60_Reportes.png")
        Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares.Landscape = True
        Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar
        '
        Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.Component = Me.PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar
        Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.ImageCollection.Images.SetKeyName(0, "P360Desktop_105x60_Reportes.png")
        Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.Landscape = True
        Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'PrintableComponentLink_PivotGridControl_PlanNoDistribuido
        '
        Me.PrintableComponentLink_PivotGridControl_PlanNoDistribuido.Component = Me.PivotGridControl_PlanVentasRotacion
        Me.PrintableComponentLink_PivotGridControl_PlanNoDistribuido.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink_PivotGridControl_PlanNoDistribuido.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink_PivotGridControl_PlanNoDistribuido.ImageCollection.Images.SetKeyName(0, "P360Desktop_105x60_Reportes.png")
        Me.PrintableComponentLink_PivotGridControl_PlanNoDistribuido.Landscape = True
        Me.PrintableComponentLink_PivotGridControl_PlanNoDistribuido.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'PrintableComponentLink_GridControl_Items
        '
        Me.PrintableComponentLink_GridControl_Items.Component = Me.GridControl_Items
        Me.PrintableComponentLink_GridControl_Items.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink_GridControl_Items.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink_GridControl_Items.ImageCollection.Images.SetKeyName(0, "P360Desktop_105x60_Reportes.png")
        Me.PrintableComponentLink_GridControl_Items.Landscape = True
        Me.PrintableComponentLink_GridControl_Items.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'PrintableComponentLink_GridControl_ClientesDistribuidores
        '
        Me.PrintableComponentLink_GridControl_ClientesDistribuidores.Component = Me.GridControl_ClientesDistribuidores
        Me.PrintableComponentLink_GridControl_ClientesDistribuidores.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink_GridControl_ClientesDistribuidores.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink_GridControl_ClientesDistribuidores.ImageCollection.Images.SetKeyName(0, "P360Desktop_105x60_Reportes.png")
        Me.PrintableComponentLink_GridControl_ClientesDistribuidores.Landscape = True
        Me.PrintableComponentLink_GridControl_ClientesDistribuidores.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'PrintableComponentLinkGridControl_FicheroPanelMedico
        '
        Me.PrintableComponentLinkGridControl_FicheroPanelMedico.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLinkGridControl_FicheroPanelMedico.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLinkGridControl_FicheroPanelMedico.ImageCollection.Images.SetKeyName(0, "P360Desktop_105x60_Reportes.png")
        Me.PrintableComponentLinkGridControl_FicheroPanelMedico.Landscape = True
        Me.PrintableComponentLinkGridControl_FicheroPanelMedico.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'PrintableComponentLinkGridControl_PanelMedico
        '
        Me.PrintableComponentLinkGridControl_PanelMedico.Component = Me.GridControl_PanelMedico
        Me.PrintableComponentLinkGridControl_PanelMedico.Landscape = True
        Me.PrintableComponentLinkGridControl_PanelMedico.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'T_CLIDISTRIBTableAdapter
        '
        Me.T_CLIDISTRIBTableAdapter.ClearBeforeFill = True
        '
        'T_catalogosTableAdapter
        '
        Me.T_catalogosTableAdapter.ClearBeforeFill = True
        '
        'NavBar_ReporteFFVV_panel
        '
        Me.NavBar_ReporteFFVV_panel.Caption = "Panel FFVV Rotación/Mercado/RX"
        Me.NavBar_ReporteFFVV_panel.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_ReporteFFVV_panel.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_ReporteFFVV_panel.Name = "NavBar_ReporteFFVV_panel"
        '
        'V_APP_PLAN_VENTAS_SIN_DISTRIBUIRTableAdapter
        '
        Me.V_APP_PLAN_VENTAS_SIN_DISTRIBUIRTableAdapter.ClearBeforeFill = True
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(969, 164)
        '
        'DefaultBarAndDockingController1
        '
        '
        'DefaultBarAndDockingController1.Controller
        '
        Me.DefaultBarAndDockingController1.Controller.PropertiesDocking.ViewStyle = DevExpress.XtraBars.Docking2010.Views.DockingViewStyle.Light
        '
        'DefaultLookAndFeel1.LookAndFeel
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "The Asphalt World"
        '
        'T_COLABORADORTableAdapter1
        '
        Me.T_COLABORADORTableAdapter1.ClearBeforeFill = True
        '
        'T_POBLACIONTableAdapter1
        '
        Me.T_POBLACIONTableAdapter1.ClearBeforeFill = True
        '
        'SP_GetFactReporteSELLINPeriodosTableAdapter
        '
        Me.SP_GetFactReporteSELLINPeriodosTableAdapter.ClearBeforeFill = True
        '
        'T_TRAZANDO_METAS_PRESCRIPCIONESTableAdapter
        '
        Me.T_TRAZANDO_METAS_PRESCRIPCIONESTableAdapter.ClearBeforeFill = True
        '
        'V_APP_CAMPANAS_PANELMEDICOTableAdapter
        '
        Me.V_APP_CAMPANAS_PANELMEDICOTableAdapter.ClearBeforeFill = True
        '
        'T_CAMPANAS_PANELMEDICOTableAdapter
        '
        Me.T_CAMPANAS_PANELMEDICOTableAdapter.ClearBeforeFill = True
        '
        'T_MEDICOXCAMPANASTableAdapter
        '
        Me.T_MEDICOXCAMPANASTableAdapter.ClearBeforeFill = True
        '
        'V_APP_PANELMEDICOTableAdapter
        '
        Me.V_APP_PANELMEDICOTableAdapter.ClearBeforeFill = True
        '
        'V_MEDICOXCAMPANASTableAdapter
        '
        Me.V_MEDICOXCAMPANASTableAdapter.ClearBeforeFill = True
        '
        'T_PRESENTACIONESXSEGMENTO_RXTableAdapter
        '
        Me.T_PRESENTACIONESXSEGMENTO_RXTableAdapter.ClearBeforeFill = True
        '
        'V_APP_PRESENTACIONES_RXTableAdapter
        '
        Me.V_APP_PRESENTACIONES_RXTableAdapter.ClearBeforeFill = True
        '
        'T_PRESENTACIONESXSEGMENTOTableAdapter
        '
        Me.T_PRESENTACIONESXSEGMENTOTableAdapter.ClearBeforeFill = True
        '
        'V_APP_PRESENTACIONES_DDDTableAdapter
        '
        Me.V_APP_PRESENTACIONES_DDDTableAdapter.ClearBeforeFill = True
        '
        'SecurityGroupsTableAdapter
        '
        Me.SecurityGroupsTableAdapter.ClearBeforeFill = True
        '
        'SecurityGroupAssignsTableAdapter
        '
        Me.SecurityGroupAssignsTableAdapter.ClearBeforeFill = True
        '
        'SecurityRightAssignTableAdapter
        '
        Me.SecurityRightAssignTableAdapter.ClearBeforeFill = True
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'SecurityRightTableAdapter
        '
        Me.SecurityRightTableAdapter.ClearBeforeFill = True
        '
        'V_app_SecurityRightTableAdapter
        '
        Me.V_app_SecurityRightTableAdapter.ClearBeforeFill = True
        '
        'V_app_USERSTableAdapter
        '
        Me.V_app_USERSTableAdapter.ClearBeforeFill = True
        '
        'T_PRESENTACION_RXTableAdapter
        '
        Me.T_PRESENTACION_RXTableAdapter.ClearBeforeFill = True
        '
        'V_APP_LABORATORIOS_RXTableAdapter
        '
        Me.V_APP_LABORATORIOS_RXTableAdapter.ClearBeforeFill = True
        '
        'T_PRESENTACIONTableAdapter
        '
        Me.T_PRESENTACIONTableAdapter.ClearBeforeFill = True
        '
        'V_APP_LABORATORIOS_DDDTableAdapter
        '
        Me.V_APP_LABORATORIOS_DDDTableAdapter.ClearBeforeFill = True
        '
        'fechasPlanCargadoTableAdapter
        '
        Me.fechasPlanCargadoTableAdapter.ClearBeforeFill = True
        '
        'SP_GetFactPresupuestoSELLINySELLOUTTableAdapter
        '
        Me.SP_GetFactPresupuestoSELLINySELLOUTTableAdapter.ClearBeforeFill = True
        '
        'V_SEGMENTOSXLINEATableAdapter
        '
        Me.V_SEGMENTOSXLINEATableAdapter.ClearBeforeFill = True
        '
        'V_APP_InformacionValidacionProcesosTableAdapter
        '
        Me.V_APP_InformacionValidacionProcesosTableAdapter.ClearBeforeFill = True
        '
        'T_PARAMETROSTableAdapter1
        '
        Me.T_PARAMETROSTableAdapter1.ClearBeforeFill = True
        '
        'T_PANEL_MEDICOTableAdapter
        '
        Me.T_PANEL_MEDICOTableAdapter.ClearBeforeFill = True
        '
        'T_PESO_PRODUCTOS_MODACRTableAdapter
        '
        Me.T_PESO_PRODUCTOS_MODACRTableAdapter.ClearBeforeFill = True
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton1.Location = New System.Drawing.Point(1156, 366)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 75)
        Me.SimpleButton1.TabIndex = 104
        '
        'V_APP_BRICKTableAdapter
        '
        Me.V_APP_BRICKTableAdapter.ClearBeforeFill = True
        '
        'SP_GetFactSELLOUTTableAdapter
        '
        Me.SP_GetFactSELLOUTTableAdapter.ClearBeforeFill = True
        '
        'SP_GetFactAuditRXTableAdapter
        '
        Me.SP_GetFactAuditRXTableAdapter.ClearBeforeFill = True
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        '
        'V_APP_FICHERO_MEDICOTableAdapter
        '
        Me.V_APP_FICHERO_MEDICOTableAdapter.ClearBeforeFill = True
        '
        'T_BRICK_DDDTableAdapter
        '
        Me.T_BRICK_DDDTableAdapter.ClearBeforeFill = True
        '
        'fieldGeneracionPresupuesto_producto
        '
        Me.fieldGeneracionPresupuesto_producto.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_producto.AreaIndex = 13
        Me.fieldGeneracionPresupuesto_producto.Caption = "Producto"
        Me.fieldGeneracionPresupuesto_producto.DisplayFolder = "Ítem"
        Me.fieldGeneracionPresupuesto_producto.FieldName = "producto"
        Me.fieldGeneracionPresupuesto_producto.Name = "fieldGeneracionPresupuesto_producto"
        Me.fieldGeneracionPresupuesto_producto.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_producto.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        '
        'fieldGeneracionPresupuesto_marca
        '
        Me.fieldGeneracionPresupuesto_marca.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_marca.AreaIndex = 14
        Me.fieldGeneracionPresupuesto_marca.Caption = "Marca"
        Me.fieldGeneracionPresupuesto_marca.DisplayFolder = "Ítem"
        Me.fieldGeneracionPresupuesto_marca.FieldName = "marca"
        Me.fieldGeneracionPresupuesto_marca.Name = "fieldGeneracionPresupuesto_marca"
        Me.fieldGeneracionPresupuesto_marca.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_marca.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        '
        'fieldGeneracionPresupuesto_categoria
        '
        Me.fieldGeneracionPresupuesto_categoria.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_categoria.AreaIndex = 15
        Me.fieldGeneracionPresupuesto_categoria.Caption = "Categoría"
        Me.fieldGeneracionPresupuesto_categoria.DisplayFolder = "Ítem"
        Me.fieldGeneracionPresupuesto_categoria.FieldName = "categoria"
        Me.fieldGeneracionPresupuesto_categoria.Name = "fieldGeneracionPresupuesto_categoria"
        Me.fieldGeneracionPresupuesto_categoria.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_categoria.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        '
        'fieldGeneracionPresupuesto_familia
        '
        Me.fieldGeneracionPresupuesto_familia.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_familia.AreaIndex = 16
        Me.fieldGeneracionPresupuesto_familia.Caption = "Familia"
        Me.fieldGeneracionPresupuesto_familia.DisplayFolder = "Ítem"
        Me.fieldGeneracionPresupuesto_familia.FieldName = "familia"
        Me.fieldGeneracionPresupuesto_familia.Name = "fieldGeneracionPresupuesto_familia"
        Me.fieldGeneracionPresupuesto_familia.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_familia.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        '
        'fieldGeneracionPresupuesto_CategoriaCliente
        '
        Me.fieldGeneracionPresupuesto_CategoriaCliente.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_CategoriaCliente.Appearance.Cell.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldGeneracionPresupuesto_CategoriaCliente.Appearance.Cell.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_CategoriaCliente.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldGeneracionPresupuesto_CategoriaCliente.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_CategoriaCliente.Appearance.CellTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldGeneracionPresupuesto_CategoriaCliente.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_CategoriaCliente.Appearance.Header.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldGeneracionPresupuesto_CategoriaCliente.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_CategoriaCliente.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldGeneracionPresupuesto_CategoriaCliente.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_CategoriaCliente.Appearance.ValueTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldGeneracionPresupuesto_CategoriaCliente.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_CategoriaCliente.AreaIndex = 17
        Me.fieldGeneracionPresupuesto_CategoriaCliente.Caption = "Categoría Cliente"
        Me.fieldGeneracionPresupuesto_CategoriaCliente.DisplayFolder = "Cliente/Distribuidor"
        Me.fieldGeneracionPresupuesto_CategoriaCliente.FieldName = "categoria_clidistri"
        Me.fieldGeneracionPresupuesto_CategoriaCliente.Name = "fieldGeneracionPresupuesto_CategoriaCliente"
        Me.fieldGeneracionPresupuesto_CategoriaCliente.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_CategoriaCliente.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        '
        'fieldGeneracionPresupuesto_GrupoCliente
        '
        Me.fieldGeneracionPresupuesto_GrupoCliente.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_GrupoCliente.Appearance.Cell.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldGeneracionPresupuesto_GrupoCliente.Appearance.Cell.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_GrupoCliente.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldGeneracionPresupuesto_GrupoCliente.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_GrupoCliente.Appearance.CellTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldGeneracionPresupuesto_GrupoCliente.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_GrupoCliente.Appearance.Header.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldGeneracionPresupuesto_GrupoCliente.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_GrupoCliente.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldGeneracionPresupuesto_GrupoCliente.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_GrupoCliente.Appearance.ValueTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldGeneracionPresupuesto_GrupoCliente.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_GrupoCliente.AreaIndex = 18
        Me.fieldGeneracionPresupuesto_GrupoCliente.Caption = "Grupo Cliente"
        Me.fieldGeneracionPresupuesto_GrupoCliente.DisplayFolder = "Cliente/Distribuidor"
        Me.fieldGeneracionPresupuesto_GrupoCliente.FieldName = "grupo_clidistri"
        Me.fieldGeneracionPresupuesto_GrupoCliente.Name = "fieldGeneracionPresupuesto_GrupoCliente"
        Me.fieldGeneracionPresupuesto_GrupoCliente.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_GrupoCliente.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "t_catalogos"
        Me.BindingSource2.DataSource = Me.DS_catalogos
        '
        'PivotGridField17
        '
        Me.PivotGridField17.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField17.AreaIndex = 2
        Me.PivotGridField17.Caption = "prueba boton"
        Me.PivotGridField17.FieldEdit = Me.RepositoryItemButtonEdit1
        Me.PivotGridField17.Name = "PivotGridField17"
        '
        'T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDORTableAdapter
        '
        Me.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDORTableAdapter.ClearBeforeFill = True
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "RibbonPage4"
        '
        'BarEditItem8
        '
        Me.BarEditItem8.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem8.Caption = "P360° is working"
        Me.BarEditItem8.Edit = Me.RepositoryItemMarqueeProgressBarP360
        Me.BarEditItem8.EditWidth = 100
        Me.BarEditItem8.Id = 6
        Me.BarEditItem8.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem8.Name = "BarEditItem8"
        Me.BarEditItem8.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarEditItem15
        '
        Me.BarEditItem15.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem15.Caption = "P360° is working"
        Me.BarEditItem15.Edit = Me.RepositoryItemMarqueeProgressBarP360
        Me.BarEditItem15.EditWidth = 100
        Me.BarEditItem15.Id = 6
        Me.BarEditItem15.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem15.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem15.Name = "BarEditItem15"
        Me.BarEditItem15.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarEditItem16
        '
        Me.BarEditItem16.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem16.Caption = "P360° is working"
        Me.BarEditItem16.Edit = Me.RepositoryItemMarqueeProgressBarP360
        Me.BarEditItem16.EditWidth = 100
        Me.BarEditItem16.Id = 6
        Me.BarEditItem16.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem16.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem16.Name = "BarEditItem16"
        Me.BarEditItem16.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl1
        '
        'ApplicationMenu2
        '
        Me.ApplicationMenu2.Name = "ApplicationMenu2"
        Me.ApplicationMenu2.Ribbon = Me.RibbonControl1
        '
        'RepositoryItemProgressBar3
        '
        Me.RepositoryItemProgressBar3.Name = "RepositoryItemProgressBar3"
        '
        'V_P360_MODULESTableAdapter
        '
        Me.V_P360_MODULESTableAdapter.ClearBeforeFill = True
        '
        'V_CLASIFICACION_ATCTableAdapter
        '
        Me.V_CLASIFICACION_ATCTableAdapter.ClearBeforeFill = True
        '
        'V_CLIENTESTableAdapter
        '
        Me.V_CLIENTESTableAdapter.ClearBeforeFill = True
        '
        'V_NEGOCIOTableAdapter
        '
        Me.V_NEGOCIOTableAdapter.ClearBeforeFill = True
        '
        'V_CATALOGOS_MOBILETableAdapter
        '
        Me.V_CATALOGOS_MOBILETableAdapter.ClearBeforeFill = True
        '
        'V_ESPECIALIDADES_MEDICASTableAdapter
        '
        Me.V_ESPECIALIDADES_MEDICASTableAdapter.ClearBeforeFill = True
        '
        'frmPharma360
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseForeColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1687, 844)
        Me.Controls.Add(Me.XtraTab_MenuPrincipal)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("frmPharma360.IconOptions.Icon"), System.Drawing.Icon)
        Me.Menu = Me.mnuMain
        Me.Name = "frmPharma360"
        Me.Ribbon = Me.RibbonControl1
        Me.RibbonVisibility = DevExpress.XtraBars.Ribbon.RibbonVisibility.Hidden
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Tag = "Plataforma de Inteigencia de Negocios P360"
        Me.AyudaIconos.SetToolTip(Me, "tool ayuda iconos")
        Me.ToolTip1.SetToolTip(Me, "tool tip 1")
        CType(Me.RepositoryItemSearchLookUpEditATC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCLASIFICACIONATCBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSVCLASIFICACIONATCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_CLASIFICACION_ATC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit3View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VINTERFASEPOBLACIONBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PoblacionDataSet, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
