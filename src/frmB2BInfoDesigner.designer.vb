<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmB2BInfoDesigner
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmB2BInfoDesigner))
        Me.SP_GetB2BBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_SP_GetB2B = New Pharma360.DS_SP_GetB2B()
        Me.SP_GetB2BTableAdapter = New Pharma360.DS_SP_GetB2BTableAdapters.SP_GetB2BTableAdapter()
        Me.btnCambiarClave = New System.Windows.Forms.Button()
        Me.WizardControl1 = New DevExpress.XtraWizard.WizardControl()
        Me.WelcomeWizardPage1 = New DevExpress.XtraWizard.WelcomeWizardPage()
        Me.DateEditFechaFinDatosB2B = New DevExpress.XtraEditors.DateEdit()
        Me.SimpleButtonGenerarInformacion = New DevExpress.XtraEditors.SimpleButton()
        Me.DateEditFechaInicioDatosB2B = New DevExpress.XtraEditors.DateEdit()
        Me.WizardPage02 = New DevExpress.XtraWizard.WizardPage()
        Me.GridControlVentasDiarias = New DevExpress.XtraGrid.GridControl()
        Me.GridViewVentasDiarias = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colINFORMACION1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CompletionWizardPage1 = New DevExpress.XtraWizard.CompletionWizardPage()
        Me.WizardPage03 = New DevExpress.XtraWizard.WizardPage()
        Me.GridControlProductos = New DevExpress.XtraGrid.GridControl()
        Me.GridViewProductos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colINFORMACION2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.WizardPage04 = New DevExpress.XtraWizard.WizardPage()
        Me.GridControlClientes = New DevExpress.XtraGrid.GridControl()
        Me.GridViewClientes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colINFORMACION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.WizardPage06 = New DevExpress.XtraWizard.WizardPage()
        Me.SimpleButtonExportarInformacion = New DevExpress.XtraEditors.SimpleButton()
        Me.WizardPage05 = New DevExpress.XtraWizard.WizardPage()
        Me.GridControlFuerzaVentas = New DevExpress.XtraGrid.GridControl()
        Me.GridViewFuerzaVentas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.WizardPage01 = New DevExpress.XtraWizard.WizardPage()
        Me.PivotGridControlValidacionInformacionB2B = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.SP_GetB2BVentasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_SP_GetB2BSELLIN = New Pharma360.DS_SP_GetB2BSELLIN()
        Me.PivotGridField1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldTRANSACTIONTYPE1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldSTORECODE1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldSTORENAME1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldINDIRECTSHIPMENTSAMOUNT1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldINVENTORYCUSTOMERUNITS1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldINVENTORYAMOUNT1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.SP_GetB2BSELLINTableAdapter = New Pharma360.DS_SP_GetB2BSELLINTableAdapters.SP_GetB2BSELLINTableAdapter()
        Me.fieldFECHAORDAnio = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldFECHAORDMes = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldFECHAORDDia = New DevExpress.XtraPivotGrid.PivotGridField()
        CType(Me.SP_GetB2BBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_SP_GetB2B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WizardControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardControl1.SuspendLayout()
        Me.WelcomeWizardPage1.SuspendLayout()
        CType(Me.DateEditFechaFinDatosB2B.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditFechaFinDatosB2B.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditFechaInicioDatosB2B.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditFechaInicioDatosB2B.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage02.SuspendLayout()
        CType(Me.GridControlVentasDiarias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewVentasDiarias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage03.SuspendLayout()
        CType(Me.GridControlProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage04.SuspendLayout()
        CType(Me.GridControlClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage06.SuspendLayout()
        Me.WizardPage05.SuspendLayout()
        CType(Me.GridControlFuerzaVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewFuerzaVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage01.SuspendLayout()
        CType(Me.PivotGridControlValidacionInformacionB2B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SP_GetB2BVentasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_SP_GetB2BSELLIN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SP_GetB2BBindingSource
        '
        Me.SP_GetB2BBindingSource.DataMember = "SP_GetB2B"
        Me.SP_GetB2BBindingSource.DataSource = Me.DS_SP_GetB2B
        '
        'DS_SP_GetB2B
        '
        Me.DS_SP_GetB2B.DataSetName = "DS_SP_GetB2B"
        Me.DS_SP_GetB2B.EnforceConstraints = False
        Me.DS_SP_GetB2B.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SP_GetB2BTableAdapter
        '
        Me.SP_GetB2BTableAdapter.ClearBeforeFill = True
        '
        'btnCambiarClave
        '
        Me.btnCambiarClave.BackColor = System.Drawing.Color.LightBlue
        Me.btnCambiarClave.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCambiarClave.ForeColor = System.Drawing.Color.Black
        Me.btnCambiarClave.Location = New System.Drawing.Point(752, 291)
        Me.btnCambiarClave.Name = "btnCambiarClave"
        Me.btnCambiarClave.Size = New System.Drawing.Size(90, 31)
        Me.btnCambiarClave.TabIndex = 5
        Me.btnCambiarClave.Text = "&Cambiar clave"
        Me.btnCambiarClave.UseVisualStyleBackColor = False
        '
        'WizardControl1
        '
        Me.WizardControl1.Controls.Add(Me.WelcomeWizardPage1)
        Me.WizardControl1.Controls.Add(Me.WizardPage02)
        Me.WizardControl1.Controls.Add(Me.CompletionWizardPage1)
        Me.WizardControl1.Controls.Add(Me.WizardPage03)
        Me.WizardControl1.Controls.Add(Me.WizardPage04)
        Me.WizardControl1.Controls.Add(Me.WizardPage06)
        Me.WizardControl1.Controls.Add(Me.WizardPage05)
        Me.WizardControl1.Controls.Add(Me.WizardPage01)
        Me.WizardControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WizardControl1.ImageOptions.ImageWidth = 139
        Me.WizardControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.WizardControl1.MinimumSize = New System.Drawing.Size(75, 81)
        Me.WizardControl1.Name = "WizardControl1"
        Me.WizardControl1.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {Me.WelcomeWizardPage1, Me.WizardPage01, Me.WizardPage02, Me.WizardPage03, Me.WizardPage04, Me.WizardPage05, Me.WizardPage06, Me.CompletionWizardPage1})
        Me.WizardControl1.Size = New System.Drawing.Size(1012, 745)
        Me.WizardControl1.Text = "Validación de información"
        '
        'WelcomeWizardPage1
        '
        Me.WelcomeWizardPage1.Controls.Add(Me.DateEditFechaFinDatosB2B)
        Me.WelcomeWizardPage1.Controls.Add(Me.SimpleButtonGenerarInformacion)
        Me.WelcomeWizardPage1.Controls.Add(Me.DateEditFechaInicioDatosB2B)
        Me.WelcomeWizardPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.WelcomeWizardPage1.Name = "WelcomeWizardPage1"
        Me.WelcomeWizardPage1.Size = New System.Drawing.Size(841, 612)
        '
        'DateEditFechaFinDatosB2B
        '
        Me.DateEditFechaFinDatosB2B.EditValue = Nothing
        Me.DateEditFechaFinDatosB2B.Location = New System.Drawing.Point(263, 125)
        Me.DateEditFechaFinDatosB2B.Margin = New System.Windows.Forms.Padding(2)
        Me.DateEditFechaFinDatosB2B.Name = "DateEditFechaFinDatosB2B"
        Me.DateEditFechaFinDatosB2B.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DateEditFechaFinDatosB2B.Properties.Appearance.Options.UseFont = True
        Me.DateEditFechaFinDatosB2B.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEditFechaFinDatosB2B.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEditFechaFinDatosB2B.Properties.Mask.BeepOnError = True
        Me.DateEditFechaFinDatosB2B.Properties.Mask.EditMask = "D"
        Me.DateEditFechaFinDatosB2B.Properties.NullText = "Seleccionar periodo final..."
        Me.DateEditFechaFinDatosB2B.Size = New System.Drawing.Size(259, 20)
        Me.DateEditFechaFinDatosB2B.TabIndex = 3
        '
        'SimpleButtonGenerarInformacion
        '
        Me.SimpleButtonGenerarInformacion.Appearance.Options.UseTextOptions = True
        Me.SimpleButtonGenerarInformacion.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleButtonGenerarInformacion.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SimpleButtonGenerarInformacion.Enabled = False
        Me.SimpleButtonGenerarInformacion.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.SimpleButtonGenerarInformacion.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButtonGenerarInformacion.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButtonGenerarInformacion.ImageOptions.SvgImageSize = New System.Drawing.Size(200, 200)
        Me.SimpleButtonGenerarInformacion.Location = New System.Drawing.Point(290, 199)
        Me.SimpleButtonGenerarInformacion.Margin = New System.Windows.Forms.Padding(2)
        Me.SimpleButtonGenerarInformacion.Name = "SimpleButtonGenerarInformacion"
        Me.SimpleButtonGenerarInformacion.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButtonGenerarInformacion.Size = New System.Drawing.Size(205, 245)
        Me.SimpleButtonGenerarInformacion.TabIndex = 2
        '
        'DateEditFechaInicioDatosB2B
        '
        Me.DateEditFechaInicioDatosB2B.EditValue = Nothing
        Me.DateEditFechaInicioDatosB2B.Location = New System.Drawing.Point(263, 80)
        Me.DateEditFechaInicioDatosB2B.Margin = New System.Windows.Forms.Padding(2)
        Me.DateEditFechaInicioDatosB2B.Name = "DateEditFechaInicioDatosB2B"
        Me.DateEditFechaInicioDatosB2B.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DateEditFechaInicioDatosB2B.Properties.Appearance.Options.UseFont = True
        Me.DateEditFechaInicioDatosB2B.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEditFechaInicioDatosB2B.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEditFechaInicioDatosB2B.Properties.Mask.BeepOnError = True
        Me.DateEditFechaInicioDatosB2B.Properties.Mask.EditMask = "D"
        Me.DateEditFechaInicioDatosB2B.Properties.NullText = "Seleccionar periodo inicial..."
        Me.DateEditFechaInicioDatosB2B.Size = New System.Drawing.Size(259, 20)
        Me.DateEditFechaInicioDatosB2B.TabIndex = 1
        '
        'WizardPage02
        '
        Me.WizardPage02.Controls.Add(Me.GridControlVentasDiarias)
        Me.WizardPage02.DescriptionText = "Detalle de transacciones de venta, devolución e inventario"
        Me.WizardPage02.Margin = New System.Windows.Forms.Padding(2)
        Me.WizardPage02.Name = "WizardPage02"
        Me.WizardPage02.Size = New System.Drawing.Size(980, 600)
        Me.WizardPage02.Text = "Resumen de transacciones de venta"
        '
        'GridControlVentasDiarias
        '
        Me.GridControlVentasDiarias.DataSource = Me.DS_SP_GetB2B
        Me.GridControlVentasDiarias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlVentasDiarias.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlVentasDiarias.Location = New System.Drawing.Point(0, 0)
        Me.GridControlVentasDiarias.MainView = Me.GridViewVentasDiarias
        Me.GridControlVentasDiarias.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlVentasDiarias.Name = "GridControlVentasDiarias"
        Me.GridControlVentasDiarias.Size = New System.Drawing.Size(980, 600)
        Me.GridControlVentasDiarias.TabIndex = 0
        Me.GridControlVentasDiarias.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewVentasDiarias})
        '
        'GridViewVentasDiarias
        '
        Me.GridViewVentasDiarias.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colINFORMACION1})
        Me.GridViewVentasDiarias.DetailHeight = 284
        Me.GridViewVentasDiarias.GridControl = Me.GridControlVentasDiarias
        Me.GridViewVentasDiarias.Name = "GridViewVentasDiarias"
        Me.GridViewVentasDiarias.OptionsPrint.PrintHeader = False
        '
        'colINFORMACION1
        '
        Me.colINFORMACION1.FieldName = "INFORMACION"
        Me.colINFORMACION1.MinWidth = 19
        Me.colINFORMACION1.Name = "colINFORMACION1"
        Me.colINFORMACION1.OptionsColumn.ShowCaption = False
        Me.colINFORMACION1.OptionsEditForm.Caption = "Información B2B. Sales Detail:"
        Me.colINFORMACION1.Visible = True
        Me.colINFORMACION1.VisibleIndex = 0
        Me.colINFORMACION1.Width = 70
        '
        'CompletionWizardPage1
        '
        Me.CompletionWizardPage1.FinishText = "Proceso de generación y exportación del proceso finalizado satisfactoriamente "
        Me.CompletionWizardPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.CompletionWizardPage1.Name = "CompletionWizardPage1"
        Me.CompletionWizardPage1.ProceedText = "Para finalizar el proceso, click Finish"
        Me.CompletionWizardPage1.Size = New System.Drawing.Size(841, 612)
        '
        'WizardPage03
        '
        Me.WizardPage03.Controls.Add(Me.GridControlProductos)
        Me.WizardPage03.DescriptionText = "Catálogo de productos y sus parámetros específicos correspondientes a las transa" &
    "cciones de ventas"
        Me.WizardPage03.Margin = New System.Windows.Forms.Padding(2)
        Me.WizardPage03.Name = "WizardPage03"
        Me.WizardPage03.Size = New System.Drawing.Size(980, 600)
        Me.WizardPage03.Text = "Catálogo de productos"
        '
        'GridControlProductos
        '
        Me.GridControlProductos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlProductos.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlProductos.Location = New System.Drawing.Point(0, 0)
        Me.GridControlProductos.MainView = Me.GridViewProductos
        Me.GridControlProductos.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlProductos.Name = "GridControlProductos"
        Me.GridControlProductos.Size = New System.Drawing.Size(980, 600)
        Me.GridControlProductos.TabIndex = 1
        Me.GridControlProductos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewProductos})
        '
        'GridViewProductos
        '
        Me.GridViewProductos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colINFORMACION2})
        Me.GridViewProductos.DetailHeight = 284
        Me.GridViewProductos.GridControl = Me.GridControlProductos
        Me.GridViewProductos.Name = "GridViewProductos"
        Me.GridViewProductos.OptionsPrint.PrintHeader = False
        '
        'colINFORMACION2
        '
        Me.colINFORMACION2.FieldName = "INFORMACION"
        Me.colINFORMACION2.MinWidth = 19
        Me.colINFORMACION2.Name = "colINFORMACION2"
        Me.colINFORMACION2.OptionsEditForm.Caption = "Información B2B. Products:"
        Me.colINFORMACION2.Visible = True
        Me.colINFORMACION2.VisibleIndex = 0
        Me.colINFORMACION2.Width = 70
        '
        'WizardPage04
        '
        Me.WizardPage04.Controls.Add(Me.GridControlClientes)
        Me.WizardPage04.DescriptionText = "Catálogo de clientes y sus parámetros específicos correspondientes a las transacc" &
    "iones de ventas"
        Me.WizardPage04.Margin = New System.Windows.Forms.Padding(2)
        Me.WizardPage04.Name = "WizardPage04"
        Me.WizardPage04.Size = New System.Drawing.Size(980, 600)
        Me.WizardPage04.Text = "Catálogo de clientes "
        '
        'GridControlClientes
        '
        Me.GridControlClientes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlClientes.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlClientes.Location = New System.Drawing.Point(0, 0)
        Me.GridControlClientes.MainView = Me.GridViewClientes
        Me.GridControlClientes.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlClientes.Name = "GridControlClientes"
        Me.GridControlClientes.Size = New System.Drawing.Size(980, 600)
        Me.GridControlClientes.TabIndex = 1
        Me.GridControlClientes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewClientes})
        '
        'GridViewClientes
        '
        Me.GridViewClientes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colINFORMACION})
        Me.GridViewClientes.DetailHeight = 284
        Me.GridViewClientes.GridControl = Me.GridControlClientes
        Me.GridViewClientes.Name = "GridViewClientes"
        Me.GridViewClientes.OptionsPrint.PrintHeader = False
        '
        'colINFORMACION
        '
        Me.colINFORMACION.FieldName = "INFORMACION"
        Me.colINFORMACION.MinWidth = 19
        Me.colINFORMACION.Name = "colINFORMACION"
        Me.colINFORMACION.OptionsEditForm.Caption = "Información B2B. Clients.:"
        Me.colINFORMACION.Visible = True
        Me.colINFORMACION.VisibleIndex = 0
        Me.colINFORMACION.Width = 70
        '
        'WizardPage06
        '
        Me.WizardPage06.Controls.Add(Me.SimpleButtonExportarInformacion)
        Me.WizardPage06.DescriptionText = "Este proceso permitirá generar la información correspondiente a transacciones de" &
    " venta (FAC), productos (PROD), clientes(STOR) y fuerza de ventas (REP)"
        Me.WizardPage06.Margin = New System.Windows.Forms.Padding(2)
        Me.WizardPage06.Name = "WizardPage06"
        Me.WizardPage06.Size = New System.Drawing.Size(980, 600)
        Me.WizardPage06.Text = "Grabar la información"
        '
        'SimpleButtonExportarInformacion
        '
        Me.SimpleButtonExportarInformacion.Appearance.Options.UseTextOptions = True
        Me.SimpleButtonExportarInformacion.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleButtonExportarInformacion.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SimpleButtonExportarInformacion.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.SimpleButtonExportarInformacion.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButtonExportarInformacion.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButtonExportarInformacion.ImageOptions.SvgImageSize = New System.Drawing.Size(200, 200)
        Me.SimpleButtonExportarInformacion.Location = New System.Drawing.Point(440, 197)
        Me.SimpleButtonExportarInformacion.Margin = New System.Windows.Forms.Padding(2)
        Me.SimpleButtonExportarInformacion.Name = "SimpleButtonExportarInformacion"
        Me.SimpleButtonExportarInformacion.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButtonExportarInformacion.Size = New System.Drawing.Size(205, 196)
        Me.SimpleButtonExportarInformacion.TabIndex = 0
        '
        'WizardPage05
        '
        Me.WizardPage05.Controls.Add(Me.GridControlFuerzaVentas)
        Me.WizardPage05.DescriptionText = "Estructura de fuerza de ventas correspondientes a las transacciones de ventas"
        Me.WizardPage05.Margin = New System.Windows.Forms.Padding(2)
        Me.WizardPage05.Name = "WizardPage05"
        Me.WizardPage05.Size = New System.Drawing.Size(980, 600)
        Me.WizardPage05.Text = "Estructura de fuerza de ventas"
        '
        'GridControlFuerzaVentas
        '
        Me.GridControlFuerzaVentas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlFuerzaVentas.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlFuerzaVentas.Location = New System.Drawing.Point(0, 0)
        Me.GridControlFuerzaVentas.MainView = Me.GridViewFuerzaVentas
        Me.GridControlFuerzaVentas.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlFuerzaVentas.Name = "GridControlFuerzaVentas"
        Me.GridControlFuerzaVentas.Size = New System.Drawing.Size(980, 600)
        Me.GridControlFuerzaVentas.TabIndex = 2
        Me.GridControlFuerzaVentas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewFuerzaVentas})
        '
        'GridViewFuerzaVentas
        '
        Me.GridViewFuerzaVentas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1})
        Me.GridViewFuerzaVentas.DetailHeight = 284
        Me.GridViewFuerzaVentas.GridControl = Me.GridControlFuerzaVentas
        Me.GridViewFuerzaVentas.Name = "GridViewFuerzaVentas"
        Me.GridViewFuerzaVentas.OptionsPrint.PrintHeader = False
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "INFORMACION"
        Me.GridColumn1.MinWidth = 19
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsEditForm.Caption = "Información B2B. Sales Force:"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 70
        '
        'WizardPage01
        '
        Me.WizardPage01.Controls.Add(Me.PivotGridControlValidacionInformacionB2B)
        Me.WizardPage01.DescriptionText = "Validación de información generada y que se exportará en los módulos de B2BInfoD" &
    "esigner (Se excluyen Rebates / Notas de Crédito)"
        Me.WizardPage01.Margin = New System.Windows.Forms.Padding(2)
        Me.WizardPage01.Name = "WizardPage01"
        Me.WizardPage01.Size = New System.Drawing.Size(980, 600)
        Me.WizardPage01.Text = "Validación de información"
        '
        'PivotGridControlValidacionInformacionB2B
        '
        Me.PivotGridControlValidacionInformacionB2B.DataSource = Me.SP_GetB2BVentasBindingSource
        Me.PivotGridControlValidacionInformacionB2B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControlValidacionInformacionB2B.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField1, Me.PivotGridField2, Me.PivotGridField3, Me.fieldTRANSACTIONTYPE1, Me.fieldSTORECODE1, Me.fieldSTORENAME1, Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1, Me.fieldINDIRECTSHIPMENTSAMOUNT1, Me.fieldINVENTORYCUSTOMERUNITS1, Me.fieldINVENTORYAMOUNT1})
        Me.PivotGridControlValidacionInformacionB2B.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControlValidacionInformacionB2B.Margin = New System.Windows.Forms.Padding(2)
        Me.PivotGridControlValidacionInformacionB2B.Name = "PivotGridControlValidacionInformacionB2B"
        Me.PivotGridControlValidacionInformacionB2B.Size = New System.Drawing.Size(980, 600)
        Me.PivotGridControlValidacionInformacionB2B.TabIndex = 0
        '
        'SP_GetB2BVentasBindingSource
        '
        Me.SP_GetB2BVentasBindingSource.DataMember = "SP_GetB2BSELLIN"
        Me.SP_GetB2BVentasBindingSource.DataSource = Me.DS_SP_GetB2BSELLIN
        '
        'DS_SP_GetB2BSELLIN
        '
        Me.DS_SP_GetB2BSELLIN.DataSetName = "DS_SP_GetB2BSELLIN"
        Me.DS_SP_GetB2BSELLIN.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PivotGridField1
        '
        Me.PivotGridField1.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField1.AreaIndex = 0
        Me.PivotGridField1.Caption = "Anio"
        Me.PivotGridField1.FieldName = "FECHA_ORD"
        Me.PivotGridField1.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateYear
        Me.PivotGridField1.MinWidth = 15
        Me.PivotGridField1.Name = "PivotGridField1"
        Me.PivotGridField1.UnboundFieldName = "PivotGridField1"
        Me.PivotGridField1.Width = 60
        '
        'PivotGridField2
        '
        Me.PivotGridField2.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField2.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField2.AreaIndex = 0
        Me.PivotGridField2.Caption = "Mes"
        Me.PivotGridField2.FieldName = "FECHA_ORD"
        Me.PivotGridField2.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateMonth
        Me.PivotGridField2.MinWidth = 15
        Me.PivotGridField2.Name = "PivotGridField2"
        Me.PivotGridField2.UnboundFieldName = "PivotGridField2"
        Me.PivotGridField2.Width = 75
        '
        'PivotGridField3
        '
        Me.PivotGridField3.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField3.AreaIndex = 2
        Me.PivotGridField3.Caption = "Dia"
        Me.PivotGridField3.FieldName = "FECHA_ORD"
        Me.PivotGridField3.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.[Date]
        Me.PivotGridField3.MinWidth = 15
        Me.PivotGridField3.Name = "PivotGridField3"
        Me.PivotGridField3.UnboundFieldName = "PivotGridField3"
        Me.PivotGridField3.Width = 75
        '
        'fieldTRANSACTIONTYPE1
        '
        Me.fieldTRANSACTIONTYPE1.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldTRANSACTIONTYPE1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldTRANSACTIONTYPE1.AreaIndex = 1
        Me.fieldTRANSACTIONTYPE1.Caption = "Transaction type"
        Me.fieldTRANSACTIONTYPE1.FieldName = "TRANSACTION_TYPE"
        Me.fieldTRANSACTIONTYPE1.MinWidth = 15
        Me.fieldTRANSACTIONTYPE1.Name = "fieldTRANSACTIONTYPE1"
        Me.fieldTRANSACTIONTYPE1.Width = 105
        '
        'fieldSTORECODE1
        '
        Me.fieldSTORECODE1.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldSTORECODE1.AreaIndex = 0
        Me.fieldSTORECODE1.Caption = "Store code"
        Me.fieldSTORECODE1.FieldName = "STORE_CODE"
        Me.fieldSTORECODE1.MinWidth = 15
        Me.fieldSTORECODE1.Name = "fieldSTORECODE1"
        Me.fieldSTORECODE1.Width = 75
        '
        'fieldSTORENAME1
        '
        Me.fieldSTORENAME1.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldSTORENAME1.AreaIndex = 1
        Me.fieldSTORENAME1.Caption = "Store name"
        Me.fieldSTORENAME1.FieldName = "STORE_NAME"
        Me.fieldSTORENAME1.MinWidth = 15
        Me.fieldSTORENAME1.Name = "fieldSTORENAME1"
        Me.fieldSTORENAME1.Width = 75
        '
        'fieldINDIRECTSHIPMENTSCUSTOMERUNITS1
        '
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.Appearance.Cell.BackColor = System.Drawing.Color.LightCyan
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.Appearance.Cell.Options.UseBackColor = True
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.LightCyan
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.Appearance.CellTotal.BackColor = System.Drawing.Color.LightCyan
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.AreaIndex = 0
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.Caption = "Indirect shipments customer units"
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.CellFormat.FormatString = "n2"
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.FieldName = "INDIRECT_SHIPMENTS_CUSTOMER_UNITS"
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.GrandTotalCellFormat.FormatString = "n2"
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.MinWidth = 15
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.Name = "fieldINDIRECTSHIPMENTSCUSTOMERUNITS1"
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.TotalCellFormat.FormatString = "n2"
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.TotalValueFormat.FormatString = "n2"
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.ValueFormat.FormatString = "n2"
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINDIRECTSHIPMENTSCUSTOMERUNITS1.Width = 193
        '
        'fieldINDIRECTSHIPMENTSAMOUNT1
        '
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.Appearance.Cell.BackColor = System.Drawing.Color.LightCyan
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.Appearance.Cell.Options.UseBackColor = True
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.LightCyan
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.Appearance.CellTotal.BackColor = System.Drawing.Color.LightCyan
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.AreaIndex = 1
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.Caption = "Indirect shipments amount"
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.CellFormat.FormatString = "c2"
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.FieldName = "INDIRECT_SHIPMENTS_AMOUNT"
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.GrandTotalCellFormat.FormatString = "c2"
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.MinWidth = 15
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.Name = "fieldINDIRECTSHIPMENTSAMOUNT1"
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.TotalCellFormat.FormatString = "c2"
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.TotalValueFormat.FormatString = "c2"
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.ValueFormat.FormatString = "c2"
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINDIRECTSHIPMENTSAMOUNT1.Width = 149
        '
        'fieldINVENTORYCUSTOMERUNITS1
        '
        Me.fieldINVENTORYCUSTOMERUNITS1.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldINVENTORYCUSTOMERUNITS1.Appearance.Cell.BackColor = System.Drawing.Color.Honeydew
        Me.fieldINVENTORYCUSTOMERUNITS1.Appearance.Cell.Options.UseBackColor = True
        Me.fieldINVENTORYCUSTOMERUNITS1.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Honeydew
        Me.fieldINVENTORYCUSTOMERUNITS1.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldINVENTORYCUSTOMERUNITS1.Appearance.CellTotal.BackColor = System.Drawing.Color.Honeydew
        Me.fieldINVENTORYCUSTOMERUNITS1.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldINVENTORYCUSTOMERUNITS1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldINVENTORYCUSTOMERUNITS1.AreaIndex = 2
        Me.fieldINVENTORYCUSTOMERUNITS1.Caption = "Inventory customer units"
        Me.fieldINVENTORYCUSTOMERUNITS1.CellFormat.FormatString = "n2"
        Me.fieldINVENTORYCUSTOMERUNITS1.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINVENTORYCUSTOMERUNITS1.FieldName = "INVENTORY_CUSTOMER_UNITS"
        Me.fieldINVENTORYCUSTOMERUNITS1.GrandTotalCellFormat.FormatString = "n2"
        Me.fieldINVENTORYCUSTOMERUNITS1.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINVENTORYCUSTOMERUNITS1.MinWidth = 15
        Me.fieldINVENTORYCUSTOMERUNITS1.Name = "fieldINVENTORYCUSTOMERUNITS1"
        Me.fieldINVENTORYCUSTOMERUNITS1.TotalCellFormat.FormatString = "n2"
        Me.fieldINVENTORYCUSTOMERUNITS1.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINVENTORYCUSTOMERUNITS1.TotalValueFormat.FormatString = "n2"
        Me.fieldINVENTORYCUSTOMERUNITS1.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINVENTORYCUSTOMERUNITS1.ValueFormat.FormatString = "n2"
        Me.fieldINVENTORYCUSTOMERUNITS1.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINVENTORYCUSTOMERUNITS1.Width = 145
        '
        'fieldINVENTORYAMOUNT1
        '
        Me.fieldINVENTORYAMOUNT1.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldINVENTORYAMOUNT1.Appearance.Cell.BackColor = System.Drawing.Color.Honeydew
        Me.fieldINVENTORYAMOUNT1.Appearance.Cell.Options.UseBackColor = True
        Me.fieldINVENTORYAMOUNT1.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Honeydew
        Me.fieldINVENTORYAMOUNT1.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldINVENTORYAMOUNT1.Appearance.CellTotal.BackColor = System.Drawing.Color.Honeydew
        Me.fieldINVENTORYAMOUNT1.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldINVENTORYAMOUNT1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldINVENTORYAMOUNT1.AreaIndex = 3
        Me.fieldINVENTORYAMOUNT1.Caption = "Inventory amount"
        Me.fieldINVENTORYAMOUNT1.CellFormat.FormatString = "c2"
        Me.fieldINVENTORYAMOUNT1.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINVENTORYAMOUNT1.FieldName = "INVENTORY_AMOUNT"
        Me.fieldINVENTORYAMOUNT1.GrandTotalCellFormat.FormatString = "c2"
        Me.fieldINVENTORYAMOUNT1.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINVENTORYAMOUNT1.MinWidth = 15
        Me.fieldINVENTORYAMOUNT1.Name = "fieldINVENTORYAMOUNT1"
        Me.fieldINVENTORYAMOUNT1.TotalCellFormat.FormatString = "c2"
        Me.fieldINVENTORYAMOUNT1.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINVENTORYAMOUNT1.TotalValueFormat.FormatString = "c2"
        Me.fieldINVENTORYAMOUNT1.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINVENTORYAMOUNT1.ValueFormat.FormatString = "c2"
        Me.fieldINVENTORYAMOUNT1.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldINVENTORYAMOUNT1.Width = 102
        '
        'SP_GetB2BSELLINTableAdapter
        '
        Me.SP_GetB2BSELLINTableAdapter.ClearBeforeFill = True
        '
        'fieldFECHAORDAnio
        '
        Me.fieldFECHAORDAnio.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldFECHAORDAnio.AreaIndex = 0
        Me.fieldFECHAORDAnio.Caption = "Anio"
        Me.fieldFECHAORDAnio.FieldName = "FECHA_ORD"
        Me.fieldFECHAORDAnio.Name = "fieldFECHAORDAnio"
        '
        'fieldFECHAORDMes
        '
        Me.fieldFECHAORDMes.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldFECHAORDMes.AreaIndex = 0
        Me.fieldFECHAORDMes.Caption = "Mes"
        Me.fieldFECHAORDMes.FieldName = "FECHA_ORD"
        Me.fieldFECHAORDMes.Name = "fieldFECHAORDMes"
        '
        'fieldFECHAORDDia
        '
        Me.fieldFECHAORDDia.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldFECHAORDDia.AreaIndex = 1
        Me.fieldFECHAORDDia.Caption = "Dia"
        Me.fieldFECHAORDDia.FieldName = "FECHA_ORD"
        Me.fieldFECHAORDDia.Name = "fieldFECHAORDDia"
        '
        'frmB2BInfoDesigner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1012, 745)
        Me.Controls.Add(Me.WizardControl1)
        Me.Controls.Add(Me.btnCambiarClave)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "frmB2BInfoDesigner"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Generación de información B2BInfoDesigner"
        CType(Me.SP_GetB2BBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_SP_GetB2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WizardControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardControl1.ResumeLayout(False)
        Me.WelcomeWizardPage1.ResumeLayout(False)
        CType(Me.DateEditFechaFinDatosB2B.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditFechaFinDatosB2B.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditFechaInicioDatosB2B.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditFechaInicioDatosB2B.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage02.ResumeLayout(False)
        CType(Me.GridControlVentasDiarias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewVentasDiarias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage03.ResumeLayout(False)
        CType(Me.GridControlProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewProductos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage04.ResumeLayout(False)
        CType(Me.GridControlClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewClientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage06.ResumeLayout(False)
        Me.WizardPage05.ResumeLayout(False)
        CType(Me.GridControlFuerzaVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewFuerzaVentas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage01.ResumeLayout(False)
        CType(Me.PivotGridControlValidacionInformacionB2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SP_GetB2BVentasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_SP_GetB2BSELLIN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DS_SP_GetB2B As Pharma360.DS_SP_GetB2B
    Friend WithEvents SP_GetB2BBindingSource As BindingSource
    Friend WithEvents SP_GetB2BTableAdapter As Pharma360.DS_SP_GetB2BTableAdapters.SP_GetB2BTableAdapter
    Friend WithEvents btnCambiarClave As System.Windows.Forms.Button
    Friend WithEvents WizardControl1 As DevExpress.XtraWizard.WizardControl
    Friend WithEvents WelcomeWizardPage1 As DevExpress.XtraWizard.WelcomeWizardPage
    Friend WithEvents WizardPage02 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents GridControlVentasDiarias As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewVentasDiarias As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CompletionWizardPage1 As DevExpress.XtraWizard.CompletionWizardPage
    Friend WithEvents WizardPage03 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents GridControlProductos As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewProductos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents WizardPage04 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents GridControlClientes As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewClientes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents WizardPage06 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents SimpleButtonExportarInformacion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colINFORMACION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINFORMACION1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINFORMACION2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents WizardPage05 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents GridControlFuerzaVentas As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewFuerzaVentas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents WizardPage01 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents PivotGridControlValidacionInformacionB2B As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents SP_GetB2BVentasBindingSource As BindingSource
    Friend WithEvents DS_SP_GetB2BSELLIN As Pharma360.DS_SP_GetB2BSELLIN
    Friend WithEvents PivotGridField1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTRANSACTIONTYPE1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldSTORECODE1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldSTORENAME1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldINDIRECTSHIPMENTSCUSTOMERUNITS1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldINDIRECTSHIPMENTSAMOUNT1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldINVENTORYCUSTOMERUNITS1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldINVENTORYAMOUNT1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents SP_GetB2BSELLINTableAdapter As Pharma360.DS_SP_GetB2BSELLINTableAdapters.SP_GetB2BSELLINTableAdapter
    Friend WithEvents fieldFECHAORDAnio As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFECHAORDMes As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFECHAORDDia As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents DateEditFechaInicioDatosB2B As DevExpress.XtraEditors.DateEdit
    Friend WithEvents SimpleButtonGenerarInformacion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DateEditFechaFinDatosB2B As DevExpress.XtraEditors.DateEdit
End Class
