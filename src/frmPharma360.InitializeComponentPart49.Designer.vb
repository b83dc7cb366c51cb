Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraBars.Docking
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DevExpress.PivotGrid.PivotTable
Imports DevExpress.XtraScheduler
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraExport.Implementation
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.Data.ExpressionEditor
Imports DevExpress.RichEdit
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.Pdf
Imports DevExpress.DXperience.Demos
Imports DevExpress.XtraBars
Imports DevExpress.XtraWizard
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraNavBar
Imports System.ComponentModel
Imports DevExpress.XtraExport
Imports DevExpress.XtraRichEdit
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraScheduler.Localization
Imports DevExpress.XtraTreeList

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart49()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim SuperToolTip33 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem50 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem1 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem34 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.GridView15.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView15.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView15.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView15.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView15.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView15.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView15.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView15.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView15.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView15.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView15.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView15.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView15.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView15.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView15.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView15.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView15.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView15.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView15.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView15.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView15.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView15.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView15.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView15.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView15.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView15.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView15.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView15.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView15.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView15.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView15.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView15.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView15.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView15.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView15.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView15.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView15.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView15.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView15.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView15.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView15.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView15.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView15.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView15.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView15.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView15.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView15.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView15.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView15.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView15.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView15.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView15.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView15.Appearance.Preview.Options.UseBackColor = True
        Me.GridView15.Appearance.Preview.Options.UseForeColor = True
        Me.GridView15.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView15.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView15.Appearance.Row.Options.UseBackColor = True
        Me.GridView15.Appearance.Row.Options.UseForeColor = True
        Me.GridView15.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView15.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView15.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView15.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView15.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView15.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView15.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView15.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView15.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView15.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltipo1, Me.colrangoinferior, Me.colrangosuperior, Me.colporc, Me.colporc_sede, Me.colporc_gira, Me.colinst, Me.colrx, Me.colddd})
        Me.GridView15.GridControl = Me.GridContro_RangosPagos
        Me.GridView15.GroupCount = 1
        Me.GridView15.Name = "GridView15"
        Me.GridView15.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView15.OptionsView.EnableAppearanceOddRow = True
        Me.GridView15.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.coltipo1, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colrangoinferior, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'coltipo1
        '
        Me.coltipo1.Caption = "Tipo de Rango"
        Me.coltipo1.FieldName = "tipo"
        Me.coltipo1.Name = "coltipo1"
        Me.coltipo1.Visible = True
        Me.coltipo1.VisibleIndex = 0
        '
        'colrangoinferior
        '
        Me.colrangoinferior.Caption = "Rango Inferior Cumplimiento"
        Me.colrangoinferior.ColumnEdit = Me.RepositoryItemPorcentajed
        Me.colrangoinferior.DisplayFormat.FormatString = "p1"
        Me.colrangoinferior.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colrangoinferior.FieldName = "rangoinferior"
        Me.colrangoinferior.GroupFormat.FormatString = "p1"
        Me.colrangoinferior.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colrangoinferior.Name = "colrangoinferior"
        Me.colrangoinferior.Visible = True
        Me.colrangoinferior.VisibleIndex = 0
        Me.colrangoinferior.Width = 198
        '
        'RepositoryItemPorcentajed
        '
        Me.RepositoryItemPorcentajed.AccessibleDescription = "RepositoryItemPorcentajed"
        Me.RepositoryItemPorcentajed.AutoHeight = False
        Me.RepositoryItemPorcentajed.DisplayFormat.FormatString = "p1"
        Me.RepositoryItemPorcentajed.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemPorcentajed.EditFormat.FormatString = "p1"
        Me.RepositoryItemPorcentajed.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemPorcentajed.Mask.EditMask = "p1"
        Me.RepositoryItemPorcentajed.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemPorcentajed.Name = "RepositoryItemPorcentajed"
        '
        'colrangosuperior
        '
        Me.colrangosuperior.Caption = "Rango Superior Cumplimiento"
        Me.colrangosuperior.ColumnEdit = Me.RepositoryItemPorcentajed
        Me.colrangosuperior.DisplayFormat.FormatString = "p1"
        Me.colrangosuperior.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colrangosuperior.FieldName = "rangosuperior"
        Me.colrangosuperior.GroupFormat.FormatString = "p1"
        Me.colrangosuperior.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colrangosuperior.Name = "colrangosuperior"
        Me.colrangosuperior.Visible = True
        Me.colrangosuperior.VisibleIndex = 1
        Me.colrangosuperior.Width = 210
        '
        'colporc
        '
        Me.colporc.Caption = "Porcentaje (Ventas/Rotación)"
        Me.colporc.ColumnEdit = Me.RepositoryItemPorcentajed
        Me.colporc.DisplayFormat.FormatString = "p1"
        Me.colporc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colporc.FieldName = "porc"
        Me.colporc.GroupFormat.FormatString = "p1"
        Me.colporc.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colporc.Name = "colporc"
        Me.colporc.Visible = True
        Me.colporc.VisibleIndex = 2
        Me.colporc.Width = 274
        '
        'colporc_sede
        '
        Me.colporc_sede.DisplayFormat.FormatString = "##.00"
        Me.colporc_sede.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colporc_sede.FieldName = "porc_sede"
        Me.colporc_sede.Name = "colporc_sede"
        '
        'colporc_gira
        '
        Me.colporc_gira.DisplayFormat.FormatString = "##.00"
        Me.colporc_gira.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colporc_gira.FieldName = "porc_gira"
        Me.colporc_gira.Name = "colporc_gira"
        '
        'colinst
        '
        Me.colinst.DisplayFormat.FormatString = "##.00"
        Me.colinst.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colinst.FieldName = "inst"
        Me.colinst.Name = "colinst"
        '
        'colrx
        '
        Me.colrx.Caption = "Porcentaje Prescripciones"
        Me.colrx.ColumnEdit = Me.RepositoryItemPorcentajed
        Me.colrx.DisplayFormat.FormatString = "p1"
        Me.colrx.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colrx.FieldName = "rx"
        Me.colrx.GroupFormat.FormatString = "p1"
        Me.colrx.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colrx.Name = "colrx"
        Me.colrx.Visible = True
        Me.colrx.VisibleIndex = 4
        Me.colrx.Width = 251
        '
        'colddd
        '
        Me.colddd.Caption = "Porcentaje Información Mercado de Ventas"
        Me.colddd.ColumnEdit = Me.RepositoryItemPorcentajed
        Me.colddd.DisplayFormat.FormatString = "p1"
        Me.colddd.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colddd.FieldName = "ddd"
        Me.colddd.GroupFormat.FormatString = "p1"
        Me.colddd.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colddd.Name = "colddd"
        Me.colddd.Visible = True
        Me.colddd.VisibleIndex = 3
        Me.colddd.Width = 270
        '
        'tp_Reportes
        '
        Me.tp_Reportes.Controls.Add(Me.XtraTabReportesPharma360)
        Me.tp_Reportes.ImageOptions.Image = CType(resources.GetObject("tp_Reportes.ImageOptions.Image"), System.Drawing.Image)
        Me.tp_Reportes.Name = "tp_Reportes"
        Me.tp_Reportes.Size = New System.Drawing.Size(1636, 782)
        Me.tp_Reportes.Text = "Analytics BI"
        '
        'XtraTabReportesPharma360
        '
        Me.XtraTabReportesPharma360.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabReportesPharma360.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabReportesPharma360.Name = "XtraTabReportesPharma360"
        Me.XtraTabReportesPharma360.SelectedTabPage = Me.xtp_ReportesyAlertas
        Me.XtraTabReportesPharma360.Size = New System.Drawing.Size(1636, 782)
        Me.XtraTabReportesPharma360.TabIndex = 0
        Me.XtraTabReportesPharma360.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtp_ReportesyAlertas})
        '
        'xtp_ReportesyAlertas
        '
        Me.xtp_ReportesyAlertas.Controls.Add(Me.UserControlAnaliticsBIP3601)
        Me.xtp_ReportesyAlertas.Controls.Add(Me.SplitterControl1)
        Me.xtp_ReportesyAlertas.Name = "xtp_ReportesyAlertas"
        Me.xtp_ReportesyAlertas.Size = New System.Drawing.Size(1628, 754)
        Me.xtp_ReportesyAlertas.Text = "Plataforma de Reportes y Alertas"
        '
        'UserControlAnaliticsBIP3601
        '
        Me.UserControlAnaliticsBIP3601.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControlAnaliticsBIP3601.Location = New System.Drawing.Point(6, 0)
        Me.UserControlAnaliticsBIP3601.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControlAnaliticsBIP3601.Name = "UserControlAnaliticsBIP3601"
        Me.UserControlAnaliticsBIP3601.Size = New System.Drawing.Size(1622, 754)
        Me.UserControlAnaliticsBIP3601.TabIndex = 3
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 754)
        Me.SplitterControl1.TabIndex = 2
        Me.SplitterControl1.TabStop = False
        '
        'tp_ConfiguracionSistema
        '
        Me.tp_ConfiguracionSistema.Controls.Add(Me.XT_configuracion)
        Me.tp_ConfiguracionSistema.ImageOptions.Image = CType(resources.GetObject("tp_ConfiguracionSistema.ImageOptions.Image"), System.Drawing.Image)
        Me.tp_ConfiguracionSistema.Name = "tp_ConfiguracionSistema"
        Me.tp_ConfiguracionSistema.Size = New System.Drawing.Size(1636, 782)
        ToolTipTitleItem33.Text = "Configuración Parámetros Generales"
        ToolTipItem50.LeftIndent = 6
        ToolTipItem50.Text = "Opción para Configuración Parámetros Generales"
        ToolTipTitleItem34.LeftIndent = 6
        ToolTipTitleItem34.Text = "Esta opción permite la Configuración Parámetros Generales, para uso del sistema," &
    " tiene un acceso restringido a administradores."
        SuperToolTip33.Items.Add(ToolTipTitleItem33)
        SuperToolTip33.Items.Add(ToolTipItem50)
        SuperToolTip33.Items.Add(ToolTipSeparatorItem1)
        SuperToolTip33.Items.Add(ToolTipTitleItem34)
        Me.tp_ConfiguracionSistema.SuperTip = SuperToolTip33
        Me.tp_ConfiguracionSistema.Text = "Settings"
        '
        'XT_configuracion
        '
        Me.XT_configuracion.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.LavenderBlush
        Me.XT_configuracion.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.Navy
        Me.XT_configuracion.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.XT_configuracion.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.XT_configuracion.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.XT_configuracion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XT_configuracion.HeaderButtons = CType((((((((DevExpress.XtraTab.TabButtons.Prev Or DevExpress.XtraTab.TabButtons.Next) _
            Or DevExpress.XtraTab.TabButtons.Close) _
            Or DevExpress.XtraTab.TabButtons.Default) _
            Or DevExpress.XtraTab.TabButtons.Scroll) _
            Or DevExpress.XtraTab.TabButtons.OK) _
            Or DevExpress.XtraTab.TabButtons.Cancel) _
            Or DevExpress.XtraTab.TabButtons.DropDown), DevExpress.XtraTab.TabButtons)
        Me.XT_configuracion.Location = New System.Drawing.Point(0, 0)
        Me.XT_configuracion.Name = "XT_configuracion"
        Me.XT_configuracion.SelectedTabPage = Me.xtp_conf_st_empleados
        Me.XT_configuracion.ShowHeaderFocus = DevExpress.Utils.DefaultBoolean.[True]
        Me.XT_configuracion.Size = New System.Drawing.Size(1636, 782)
        Me.XT_configuracion.TabIndex = 2
        Me.XT_configuracion.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtp_conf_st_empleados, Me.xtp_conf_st_Lineas, Me.xtp_conf_st_Segmentos, Me.xtp_conf_st_Items, Me.xtp_conf_st_ItemDistr, Me.xtp_conf_st_Clientes, Me.xtp_conf_st_ClientesDistr, Me.xtp_conf_st_Poblaciones, Me.xtp_conf_st_PoblacDistr, Me.xtp_conf_st_BloquesTerritoriales, Me.xtp_conf_ConfParametros, Me.xtp_conf_Seguridad})
        '
        'xtp_conf_st_empleados
        '
        Me.xtp_conf_st_empleados.AutoScroll = True
        Me.xtp_conf_st_empleados.Controls.Add(Me.SplitContainerControlGestionColaboradores)
        Me.xtp_conf_st_empleados.ImageOptions.Image = CType(resources.GetObject("xtp_conf_st_empleados.ImageOptions.Image"), System.Drawing.Image)
        Me.xtp_conf_st_empleados.Name = "xtp_conf_st_empleados"
        Me.xtp_conf_st_empleados.Size = New System.Drawing.Size(1628, 735)
        Me.xtp_conf_st_empleados.Text = "Estructura comercial equipos"
        '
        'SplitContainerControlGestionColaboradores
        '
        Me.SplitContainerControlGestionColaboradores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlGestionColaboradores.Horizontal = False
        Me.SplitContainerControlGestionColaboradores.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlGestionColaboradores.Name = "SplitContainerControlGestionColaboradores"
        '
        'SplitContainerControlGestionColaboradores.Panel1
        '
        Me.SplitContainerControlGestionColaboradores.Panel1.Controls.Add(Me.GroupBoxBuscarColaboradores)
        Me.SplitContainerControlGestionColaboradores.Panel1.Text = "Panel1"
        '
        'SplitContainerControlGestionColaboradores.Panel2
        '
        Me.SplitContainerControlGestionColaboradores.Panel2.Controls.Add(Me.DataLayoutControlPrincipalGestionColaboradores)
        Me.SplitContainerControlGestionColaboradores.Panel2.Text = "Panel2"
        Me.SplitContainerControlGestionColaboradores.Size = New System.Drawing.Size(1628, 735)
        Me.SplitContainerControlGestionColaboradores.SplitterPosition = 102
        Me.SplitContainerControlGestionColaboradores.TabIndex = 79
        '
        'GroupBoxBuscarColaboradores
        '
        Me.GroupBoxBuscarColaboradores.Controls.Add(Me.TextBox_buscaCodigoAPM)
        Me.GroupBoxBuscarColaboradores.Controls.Add(Me.TextBox_buscaNombreAPM)
        Me.GroupBoxBuscarColaboradores.Controls.Add(Me.btnRefreshColaboradores)
        Me.GroupBoxBuscarColaboradores.Controls.Add(Me.Label46)
        Me.GroupBoxBuscarColaboradores.Controls.Add(Me.BindingNavigato_colaboradores)
        Me.GroupBoxBuscarColaboradores.Controls.Add(Me.Label45)
        Me.GroupBoxBuscarColaboradores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBoxBuscarColaboradores.Location = New System.Drawing.Point(0, 0)
        Me.GroupBoxBuscarColaboradores.Name = "GroupBoxBuscarColaboradores"
        Me.GroupBoxBuscarColaboradores.Size = New System.Drawing.Size(1628, 102)
        Me.GroupBoxBuscarColaboradores.TabIndex = 78
        Me.GroupBoxBuscarColaboradores.TabStop = False
        Me.GroupBoxBuscarColaboradores.Text = "Busqueda de Colaboradores"
        '
        'TextBox_buscaCodigoAPM
        '
        Me.TextBox_buscaCodigoAPM.Location = New System.Drawing.Point(36, 39)
        Me.TextBox_buscaCodigoAPM.Name = "TextBox_buscaCodigoAPM"
        Me.TextBox_buscaCodigoAPM.Size = New System.Drawing.Size(193, 21)
        Me.TextBox_buscaCodigoAPM.TabIndex = 76
        '
        'TextBox_buscaNombreAPM
        '
        Me.TextBox_buscaNombreAPM.Location = New System.Drawing.Point(246, 39)
        Me.TextBox_buscaNombreAPM.Name = "TextBox_buscaNombreAPM"
        Me.TextBox_buscaNombreAPM.Size = New System.Drawing.Size(455, 21)
        Me.TextBox_buscaNombreAPM.TabIndex = 77
        '
        'btnRefreshColaboradores
        '
        Me.btnRefreshColaboradores.Image = CType(resources.GetObject("btnRefreshColaboradores.Image"), System.Drawing.Image)
        Me.btnRefreshColaboradores.Location = New System.Drawing.Point(384, 67)
        Me.btnRefreshColaboradores.Name = "btnRefreshColaboradores"
        Me.btnRefreshColaboradores.Size = New System.Drawing.Size(35, 36)
        Me.btnRefreshColaboradores.TabIndex = 71
        Me.btnRefreshColaboradores.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(247, 23)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(108, 13)
        Me.Label46.TabIndex = 74
        Me.Label46.Text = "Nombre colaborador:"
        '
        'BindingNavigato_colaboradores
        '
        Me.BindingNavigato_colaboradores.AddNewItem = Me.ToolStripButton78
        Me.BindingNavigato_colaboradores.BindingSource = Me.BindingSource_DS_Colaborador_admin
        Me.BindingNavigato_colaboradores.CountItem = Me.ToolStripLabel12
        Me.BindingNavigato_colaboradores.DeleteItem = Me.ToolStripButton79
        Me.BindingNavigato_colaboradores.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigato_colaboradores.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigato_colaboradores.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton80, Me.ToolStripButton81, Me.ToolStripSeparator34, Me.ToolStripTextBox12, Me.ToolStripLabel12, Me.ToolStripSeparator35, Me.ToolStripButton82, Me.ToolStripButton83, Me.ToolStripSeparator36, Me.ToolStripButton78, Me.ToolStripButton79, Me.ToolStripButton84, Me.btnGrabarColaboradores})
        Me.BindingNavigato_colaboradores.Location = New System.Drawing.Point(36, 72)
        Me.BindingNavigato_colaboradores.MoveFirstItem = Me.ToolStripButton80
        Me.BindingNavigato_colaboradores.MoveLastItem = Me.ToolStripButton83
        Me.BindingNavigato_colaboradores.MoveNextItem = Me.ToolStripButton82
        Me.BindingNavigato_colaboradores.MovePreviousItem = Me.ToolStripButton81
        Me.BindingNavigato_colaboradores.Name = "BindingNavigato_colaboradores"
        Me.BindingNavigato_colaboradores.PositionItem = Me.ToolStripTextBox12
        Me.BindingNavigato_colaboradores.Size = New System.Drawing.Size(310, 27)
        Me.BindingNavigato_colaboradores.TabIndex = 70
        Me.BindingNavigato_colaboradores.Text = "BindingNavigator1"
        '
        'ToolStripButton78
        '
        Me.ToolStripButton78.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton78.Image = CType(resources.GetObject("ToolStripButton78.Image"), System.Drawing.Image)
        Me.ToolStripButton78.Name = "ToolStripButton78"
        Me.ToolStripButton78.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton78.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton78.Text = "Add new"
        '
        'ToolStripLabel12
        '
        Me.ToolStripLabel12.Name = "ToolStripLabel12"
        Me.ToolStripLabel12.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel12.Text = "de {0}"
        Me.ToolStripLabel12.ToolTipText = "Total number of items"
        '
        'ToolStripButton79
        '
        Me.ToolStripButton79.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton79.Image = CType(resources.GetObject("ToolStripButton79.Image"), System.Drawing.Image)
        Me.ToolStripButton79.Name = "ToolStripButton79"
        Me.ToolStripButton79.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton79.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton79.Text = "Delete"
        '
        'ToolStripButton80
        '
        Me.ToolStripButton80.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton80.Image = CType(resources.GetObject("ToolStripButton80.Image"), System.Drawing.Image)
        Me.ToolStripButton80.Name = "ToolStripButton80"
        Me.ToolStripButton80.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton80.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton80.Text = "Move first"
        '
        'ToolStripButton81
        '
        Me.ToolStripButton81.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton81.Image = CType(resources.GetObject("ToolStripButton81.Image"), System.Drawing.Image)
        Me.ToolStripButton81.Name = "ToolStripButton81"
        Me.ToolStripButton81.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton81.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton81.Text = "Move previous"
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox12
        '
        Me.ToolStripTextBox12.AccessibleName = "Position"
        Me.ToolStripTextBox12.AutoSize = False
        Me.ToolStripTextBox12.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox12.Name = "ToolStripTextBox12"
        Me.ToolStripTextBox12.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox12.Text = "0"
        Me.ToolStripTextBox12.ToolTipText = "Current position"
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton82
        '
        Me.ToolStripButton82.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton82.Image = CType(resources.GetObject("ToolStripButton82.Image"), System.Drawing.Image)
        Me.ToolStripButton82.Name = "ToolStripButton82"
        Me.ToolStripButton82.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton82.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton82.Text = "Move next"
        '
        'ToolStripButton83
        '
        Me.ToolStripButton83.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton83.Image = CType(resources.GetObject("ToolStripButton83.Image"), System.Drawing.Image)
        Me.ToolStripButton83.Name = "ToolStripButton83"
        Me.ToolStripButton83.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton83.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton83.Text = "Move last"
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton84
        '
        Me.ToolStripButton84.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton84.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton84.Name = "ToolStripButton84"
        Me.ToolStripButton84.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton84.Text = "ToolStripButton1"
        '
        'btnGrabarColaboradores
        '
        Me.btnGrabarColaboradores.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarColaboradores.Image = CType(resources.GetObject("btnGrabarColaboradores.Image"), System.Drawing.Image)
        Me.btnGrabarColaboradores.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarColaboradores.Name = "btnGrabarColaboradores"
        Me.btnGrabarColaboradores.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarColaboradores.Text = "Grabar Información"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(33, 23)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(104, 13)
        Me.Label45.TabIndex = 73
        Me.Label45.Text = "Código colaborador:"
        '
        'xtp_conf_st_Lineas
        '
        Me.xtp_conf_st_Lineas.Controls.Add(Me.SplitContainerControl_Lineas)
        Me.xtp_conf_st_Lineas.Name = "xtp_conf_st_Lineas"
        Me.xtp_conf_st_Lineas.Size = New System.Drawing.Size(1628, 735)
        Me.xtp_conf_st_Lineas.Text = "Lineas de negocio"
        '
        'SplitContainerControl_Lineas
        '
        Me.SplitContainerControl_Lineas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_Lineas.Horizontal = False
        Me.SplitContainerControl_Lineas.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_Lineas.Name = "SplitContainerControl_Lineas"
        '
        'SplitContainerControl_Lineas.Panel1
        '
        Me.SplitContainerControl_Lineas.Panel1.Controls.Add(Me.btnRefreshLineas)
        Me.SplitContainerControl_Lineas.Panel1.Controls.Add(Me.BindingNavigato_lineas)
        Me.SplitContainerControl_Lineas.Panel1.MinSize = 33
        Me.SplitContainerControl_Lineas.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_Lineas.Panel2
        '
        Me.SplitContainerControl_Lineas.Panel2.Controls.Add(Me.GridControl_Lineas)
        Me.SplitContainerControl_Lineas.Panel2.Text = "Panel2"
        Me.SplitContainerControl_Lineas.Size = New System.Drawing.Size(1628, 735)
        Me.SplitContainerControl_Lineas.SplitterPosition = 40
        Me.SplitContainerControl_Lineas.TabIndex = 71
        Me.SplitContainerControl_Lineas.Text = "SplitContainerControl_Lineas"
        '
        'btnRefreshLineas
        '
        Me.btnRefreshLineas.Image = CType(resources.GetObject("btnRefreshLineas.Image"), System.Drawing.Image)
        Me.btnRefreshLineas.Location = New System.Drawing.Point(370, 8)
        Me.btnRefreshLineas.Name = "btnRefreshLineas"
        Me.btnRefreshLineas.Size = New System.Drawing.Size(37, 32)
        Me.btnRefreshLineas.TabIndex = 69
        Me.btnRefreshLineas.UseVisualStyleBackColor = True
        '
        'BindingNavigato_lineas
        '
        Me.BindingNavigato_lineas.AddNewItem = Me.ToolStripButton29
        Me.BindingNavigato_lineas.BindingSource = Me.TLINEASBindingSource3
        Me.BindingNavigato_lineas.CountItem = Me.ToolStripLabel5
        Me.BindingNavigato_lineas.DeleteItem = Me.ToolStripButton30
        Me.BindingNavigato_lineas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigato_lineas.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigato_lineas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton31, Me.ToolStripButton32, Me.ToolStripSeparator13, Me.ToolStripTextBox5, Me.ToolStripLabel5, Me.ToolStripSeparator14, Me.ToolStripButton33, Me.ToolStripButton34, Me.ToolStripSeparator15, Me.ToolStripButton29, Me.ToolStripButton30, Me.ToolStripButton35, Me.btnGrabarLineas})
        Me.BindingNavigato_lineas.Location = New System.Drawing.Point(0, 13)
        Me.BindingNavigato_lineas.MoveFirstItem = Me.ToolStripButton31
        Me.BindingNavigato_lineas.MoveLastItem = Me.ToolStripButton34
        Me.BindingNavigato_lineas.MoveNextItem = Me.ToolStripButton33
        Me.BindingNavigato_lineas.MovePreviousItem = Me.ToolStripButton32
        Me.BindingNavigato_lineas.Name = "BindingNavigato_lineas"
        Me.BindingNavigato_lineas.PositionItem = Me.ToolStripTextBox5
        Me.BindingNavigato_lineas.Size = New System.Drawing.Size(1628, 27)
        Me.BindingNavigato_lineas.TabIndex = 68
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
        'btnGrabarLineas
        '
        Me.btnGrabarLineas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarLineas.Image = CType(resources.GetObject("btnGrabarLineas.Image"), System.Drawing.Image)
        Me.btnGrabarLineas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarLineas.Name = "btnGrabarLineas"
        Me.btnGrabarLineas.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarLineas.Text = "Grabar Información"
        '
        'GridControl_Lineas
        '
        Me.GridControl_Lineas.DataSource = Me.TLINEASBindingSource3
        Me.GridControl_Lineas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_Lineas.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_Lineas.MainView = Me.GridView_Lineas
        Me.GridControl_Lineas.Name = "GridControl_Lineas"
        Me.GridControl_Lineas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSearchLookUpEditUnidadDeNegocio})
        Me.GridControl_Lineas.Size = New System.Drawing.Size(1628, 689)
        Me.GridControl_Lineas.TabIndex = 67
        Me.GridControl_Lineas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_Lineas})
        '
        'GridView_Lineas
        '
        Me.GridView_Lineas.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Lineas.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Lineas.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Lineas.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView_Lineas.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView_Lineas.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView_Lineas.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Lineas.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView_Lineas.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Lineas.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView_Lineas.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView_Lineas.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView_Lineas.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Lineas.Appearance.Empty.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Lineas.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView_Lineas.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_Lineas.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_Lineas.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView_Lineas.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Lineas.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView_Lineas.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Lineas.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_Lineas.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_Lineas.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView_Lineas.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView_Lineas.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView_Lineas.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Lineas.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_Lineas.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_Lineas.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView_Lineas.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView_Lineas.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_Lineas.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView_Lineas.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_Lineas.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView_Lineas.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Lineas.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Lineas.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_Lineas.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView_Lineas.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView_Lineas.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Lineas.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Lineas.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_Lineas.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView_Lineas.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView_Lineas.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_Lineas.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_Lineas.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView_Lineas.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView_Lineas.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView_Lineas.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView_Lineas.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView_Lineas.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_Lineas.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_Lineas.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView_Lineas.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView_Lineas.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_Lineas.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView_Lineas.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView_Lineas.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Lineas.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Lineas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_Lineas.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_Lineas.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView_Lineas.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_Lineas.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView_Lineas.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView_Lineas.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Lineas.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView_Lineas.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Lineas.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView_Lineas.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView_Lineas.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_Lineas.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView_Lineas.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView_Lineas.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView_Lineas.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView_Lineas.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_Lineas.Appearance.Preview.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.Preview.Options.UseForeColor = True
        Me.GridView_Lineas.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView_Lineas.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView_Lineas.Appearance.Row.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.Row.Options.UseForeColor = True
        Me.GridView_Lineas.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView_Lineas.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Lineas.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView_Lineas.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_Lineas.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView_Lineas.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView_Lineas.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Lineas.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView_Lineas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCOD_LINEA1, Me.colCOD_NEGOCIO, Me.colNOMBRE, Me.colISOPOOL, Me.colLINEAPAGA, Me.colISGRAFICA, Me.colCOLORGRAFICA})
        Me.GridView_Lineas.GridControl = Me.GridControl_Lineas
        Me.GridView_Lineas.Name = "GridView_Lineas"
        Me.GridView_Lineas.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView_Lineas.OptionsView.EnableAppearanceOddRow = True
        Me.GridView_Lineas.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colNOMBRE, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCOD_LINEA1
        '
        Me.colCOD_LINEA1.Caption = "Código Línea"
        Me.colCOD_LINEA1.FieldName = "COD_LINEA"
        Me.colCOD_LINEA1.Name = "colCOD_LINEA1"
        Me.colCOD_LINEA1.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colCOD_LINEA1.Visible = True
        Me.colCOD_LINEA1.VisibleIndex = 0
        Me.colCOD_LINEA1.Width = 108
        '
        'colCOD_NEGOCIO
        '
        Me.colCOD_NEGOCIO.Caption = "Negocio"
        Me.colCOD_NEGOCIO.ColumnEdit = Me.RepositoryItemSearchLookUpEditUnidadDeNegocio
        Me.colCOD_NEGOCIO.FieldName = "COD_NEGOCIO"
        Me.colCOD_NEGOCIO.Name = "colCOD_NEGOCIO"
        Me.colCOD_NEGOCIO.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colCOD_NEGOCIO.Visible = True
        Me.colCOD_NEGOCIO.VisibleIndex = 1
        Me.colCOD_NEGOCIO.Width = 79
        '
        'RepositoryItemSearchLookUpEditUnidadDeNegocio
        '
        Me.RepositoryItemSearchLookUpEditUnidadDeNegocio.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditUnidadDeNegocio.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditUnidadDeNegocio.DataSource = Me.VNEGOCIOBindingSource
        Me.RepositoryItemSearchLookUpEditUnidadDeNegocio.DisplayMember = "NEGOCIO"
        Me.RepositoryItemSearchLookUpEditUnidadDeNegocio.Name = "RepositoryItemSearchLookUpEditUnidadDeNegocio"
        Me.RepositoryItemSearchLookUpEditUnidadDeNegocio.PopupView = Me.RepositoryItemSearchLookUpEdit4View
        Me.RepositoryItemSearchLookUpEditUnidadDeNegocio.ValueMember = "COD_NEGOCIO"
        '
        'VNEGOCIOBindingSource
        '
        Me.VNEGOCIOBindingSource.DataMember = "V_NEGOCIO"
        Me.VNEGOCIOBindingSource.DataSource = Me.DS_V_NEGOCIO
        '
        'DS_V_NEGOCIO
        '
        Me.DS_V_NEGOCIO.DataSetName = "DS_V_NEGOCIO"
        Me.DS_V_NEGOCIO.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemSearchLookUpEdit4View
        '
        Me.RepositoryItemSearchLookUpEdit4View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNEGOCIO, Me.colEMPRESA})
        Me.RepositoryItemSearchLookUpEdit4View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowSelected
        Me.RepositoryItemSearchLookUpEdit4View.Name = "RepositoryItemSearchLookUpEdit4View"
        Me.RepositoryItemSearchLookUpEdit4View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit4View.OptionsView.ShowGroupPanel = False
        '
        'colNEGOCIO
        '
        Me.colNEGOCIO.Caption = "Línea de negocio"
        Me.colNEGOCIO.FieldName = "NEGOCIO"
        Me.colNEGOCIO.Name = "colNEGOCIO"
        Me.colNEGOCIO.Visible = True
        Me.colNEGOCIO.VisibleIndex = 0
        '
        'colEMPRESA
        '
        Me.colEMPRESA.Caption = "Empresa"
        Me.colEMPRESA.FieldName = "EMPRESA"
        Me.colEMPRESA.Name = "colEMPRESA"
        Me.colEMPRESA.Visible = True
        Me.colEMPRESA.VisibleIndex = 1
        '
        'colNOMBRE
        '
        Me.colNOMBRE.Caption = "Línea"
        Me.colNOMBRE.FieldName = "NOMBRE"
        Me.colNOMBRE.Name = "colNOMBRE"
        Me.colNOMBRE.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colNOMBRE.Visible = True
        Me.colNOMBRE.VisibleIndex = 2
        Me.colNOMBRE.Width = 365
        '
        'colISOPOOL
        '
        Me.colISOPOOL.Caption = "Pool?"
        Me.colISOPOOL.FieldName = "ISOPOOL"
        Me.colISOPOOL.Name = "colISOPOOL"
        Me.colISOPOOL.Visible = True
        Me.colISOPOOL.VisibleIndex = 3
        Me.colISOPOOL.Width = 181
        '
        'colLINEAPAGA
        '
        Me.colLINEAPAGA.Caption = "Línea Paga?"
        Me.colLINEAPAGA.FieldName = "LINEAPAGA"
        Me.colLINEAPAGA.Name = "colLINEAPAGA"
        Me.colLINEAPAGA.Visible = True
        Me.colLINEAPAGA.VisibleIndex = 4
        Me.colLINEAPAGA.Width = 154
        '
        'colISGRAFICA
        '
        Me.colISGRAFICA.Caption = "Se Grafica?"
        Me.colISGRAFICA.FieldName = "ISGRAFICA"
        Me.colISGRAFICA.Name = "colISGRAFICA"
        Me.colISGRAFICA.Visible = True
        Me.colISGRAFICA.VisibleIndex = 6
        Me.colISGRAFICA.Width = 174
        '
        'colCOLORGRAFICA
        '
        Me.colCOLORGRAFICA.Caption = "Color gráfica"
        Me.colCOLORGRAFICA.ColumnEdit = Me.RepositoryItemColorEdit1
        Me.colCOLORGRAFICA.FieldName = "COLORGRAFICA"
        Me.colCOLORGRAFICA.Name = "colCOLORGRAFICA"
        Me.colCOLORGRAFICA.Visible = True
        Me.colCOLORGRAFICA.VisibleIndex = 5
        Me.colCOLORGRAFICA.Width = 154
        '
        'xtp_conf_st_Segmentos
        '
        Me.xtp_conf_st_Segmentos.Controls.Add(Me.SplitContainerControl_Segmentos)
        Me.xtp_conf_st_Segmentos.Name = "xtp_conf_st_Segmentos"
        Me.xtp_conf_st_Segmentos.Size = New System.Drawing.Size(1628, 735)
        Me.xtp_conf_st_Segmentos.Text = "Mercados relevantes (Productos)"
        '
    End Sub

End Class
