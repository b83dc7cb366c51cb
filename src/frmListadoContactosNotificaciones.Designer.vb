<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListadoContactosNotificaciones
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListadoContactosNotificaciones))
        Dim ToolTipSeparatorItem1 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem2 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem3 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem4 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.ListBox_ColaboradoresContactosNotificaciones = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.VINTERFASECOLABORADORBindingSourceFinal = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSVINTERFASECOLABORADOR = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_INTERFASE_COLABORADOR = New Pharma360.DS_V_INTERFASE_COLABORADOR()
        Me.btnSeleccionaContactosEmail = New DevExpress.XtraEditors.CheckButton()
        Me.PdfViewerCubooReporteP360 = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.SplitContainerControlPreviewNotificaciones = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControlPreviewNotificaciones_A = New DevExpress.XtraEditors.SplitContainerControl()
        Me.LabelControlNombrePivotoReporteVisualizacion = New DevExpress.XtraEditors.LabelControl()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.PdfFileOpenBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfFileOpenBarItem()
        Me.PdfFileSaveAsBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfFileSaveAsBarItem()
        Me.PdfFilePrintBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfFilePrintBarItem()
        Me.PdfFindTextBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfFindTextBarItem()
        Me.PdfPreviousPageBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfPreviousPageBarItem()
        Me.PdfNextPageBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfNextPageBarItem()
        Me.PdfSetPageNumberBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfSetPageNumberBarItem()
        Me.RepositoryItemPageNumberEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPageNumberEdit()
        Me.PdfZoomOutBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoomOutBarItem()
        Me.PdfZoomInBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoomInBarItem()
        Me.PdfExactZoomListBarSubItem1 = New DevExpress.XtraPdfViewer.Bars.PdfExactZoomListBarSubItem()
        Me.PdfZoom10CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom10CheckItem()
        Me.PdfZoom25CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom25CheckItem()
        Me.PdfZoom50CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom50CheckItem()
        Me.PdfZoom75CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom75CheckItem()
        Me.PdfZoom100CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom100CheckItem()
        Me.PdfZoom125CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom125CheckItem()
        Me.PdfZoom150CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom150CheckItem()
        Me.PdfZoom200CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom200CheckItem()
        Me.PdfZoom400CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom400CheckItem()
        Me.PdfZoom500CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom500CheckItem()
        Me.PdfSetActualSizeZoomModeCheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfSetActualSizeZoomModeCheckItem()
        Me.PdfSetPageLevelZoomModeCheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfSetPageLevelZoomModeCheckItem()
        Me.PdfSetFitWidthZoomModeCheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfSetFitWidthZoomModeCheckItem()
        Me.PdfSetFitVisibleZoomModeCheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfSetFitVisibleZoomModeCheckItem()
        Me.PdfTextHighlightBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfTextHighlightBarItem()
        Me.PdfTextStrikethroughBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfTextStrikethroughBarItem()
        Me.PdfTextUnderlineBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfTextUnderlineBarItem()
        Me.PdfStickyNoteBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfStickyNoteBarItem()
        Me.PdfExportFormDataBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfExportFormDataBarItem()
        Me.PdfImportFormDataBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfImportFormDataBarItem()
        Me.PdfRibbonPage1 = New DevExpress.XtraPdfViewer.Bars.PdfRibbonPage()
        Me.PdfFileRibbonPageGroup1 = New DevExpress.XtraPdfViewer.Bars.PdfFileRibbonPageGroup()
        Me.PdfFindRibbonPageGroup1 = New DevExpress.XtraPdfViewer.Bars.PdfFindRibbonPageGroup()
        Me.PdfNavigationRibbonPageGroup1 = New DevExpress.XtraPdfViewer.Bars.PdfNavigationRibbonPageGroup()
        Me.PdfZoomRibbonPageGroup1 = New DevExpress.XtraPdfViewer.Bars.PdfZoomRibbonPageGroup()
        Me.PdfCommentRibbonPage1 = New DevExpress.XtraPdfViewer.Bars.PdfCommentRibbonPage()
        Me.PdfTextCommentPageGroup1 = New DevExpress.XtraPdfViewer.Bars.PdfTextCommentPageGroup()
        Me.PdfNoteCommentPageGroup1 = New DevExpress.XtraPdfViewer.Bars.PdfNoteCommentPageGroup()
        Me.PdfFormDataRibbonPage1 = New DevExpress.XtraPdfViewer.Bars.PdfFormDataRibbonPage()
        Me.PdfFormDataBarPageGroup1 = New DevExpress.XtraPdfViewer.Bars.PdfFormDataBarPageGroup()
        Me.SplitContainerControlPreviewNotificaciones_B = New DevExpress.XtraEditors.SplitContainerControl()
        Me.CheckButtonOnlyGERs = New DevExpress.XtraEditors.CheckButton()
        Me.ToggleSwitchSelectUnSelect = New DevExpress.XtraEditors.ToggleSwitch()
        Me.ButtonRefresh = New System.Windows.Forms.Button()
        Me.CheckButtonOnlySUPs = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButtonOnlyREPs = New DevExpress.XtraEditors.CheckButton()
        Me.ToggleSwitchTipoAdjunto = New DevExpress.XtraEditors.ToggleSwitch()
        Me.prn_ImpresionInformes = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLinkPreviewReporteEnvioEmail = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.V_INTERFASE_COLABORADORTableAdapter = New Pharma360.DS_V_INTERFASE_COLABORADORTableAdapters.V_INTERFASE_COLABORADORTableAdapter()
        Me.PdfBarController1 = New DevExpress.XtraPdfViewer.Bars.PdfBarController(Me.components)
        CType(Me.ListBox_ColaboradoresContactosNotificaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VINTERFASECOLABORADORBindingSourceFinal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSVINTERFASECOLABORADOR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_INTERFASE_COLABORADOR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPreviewNotificaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPreviewNotificaciones.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPreviewNotificaciones.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlPreviewNotificaciones.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPreviewNotificaciones.Panel2.SuspendLayout()
        Me.SplitContainerControlPreviewNotificaciones.SuspendLayout()
        CType(Me.SplitContainerControlPreviewNotificaciones_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPreviewNotificaciones_A.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPreviewNotificaciones_A.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlPreviewNotificaciones_A.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPreviewNotificaciones_A.Panel2.SuspendLayout()
        Me.SplitContainerControlPreviewNotificaciones_A.SuspendLayout()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPageNumberEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPreviewNotificaciones_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPreviewNotificaciones_B.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPreviewNotificaciones_B.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlPreviewNotificaciones_B.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPreviewNotificaciones_B.Panel2.SuspendLayout()
        Me.SplitContainerControlPreviewNotificaciones_B.SuspendLayout()
        CType(Me.ToggleSwitchSelectUnSelect.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToggleSwitchTipoAdjunto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLinkPreviewReporteEnvioEmail.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PdfBarController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBox_ColaboradoresContactosNotificaciones
        '
        Me.ListBox_ColaboradoresContactosNotificaciones.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_ColaboradoresContactosNotificaciones.Appearance.Options.UseFont = True
        Me.ListBox_ColaboradoresContactosNotificaciones.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox_ColaboradoresContactosNotificaciones.DataSource = Me.VINTERFASECOLABORADORBindingSourceFinal
        Me.ListBox_ColaboradoresContactosNotificaciones.DisplayMember = "NOMBRE"
        Me.ListBox_ColaboradoresContactosNotificaciones.Location = New System.Drawing.Point(3, 63)
        Me.ListBox_ColaboradoresContactosNotificaciones.Name = "ListBox_ColaboradoresContactosNotificaciones"
        Me.ListBox_ColaboradoresContactosNotificaciones.Size = New System.Drawing.Size(384, 491)
        Me.ListBox_ColaboradoresContactosNotificaciones.TabIndex = 118
        Me.ListBox_ColaboradoresContactosNotificaciones.ValueMember = "CODIGO"
        '
        'VINTERFASECOLABORADORBindingSourceFinal
        '
        Me.VINTERFASECOLABORADORBindingSourceFinal.DataMember = "V_INTERFASE_COLABORADOR"
        Me.VINTERFASECOLABORADORBindingSourceFinal.DataSource = Me.DSVINTERFASECOLABORADOR
        '
        'DSVINTERFASECOLABORADOR
        '
        Me.DSVINTERFASECOLABORADOR.DataSource = Me.DS_V_INTERFASE_COLABORADOR
        Me.DSVINTERFASECOLABORADOR.Position = 0
        '
        'DS_V_INTERFASE_COLABORADOR
        '
        Me.DS_V_INTERFASE_COLABORADOR.DataSetName = "DS_V_INTERFASE_COLABORADOR"
        Me.DS_V_INTERFASE_COLABORADOR.EnforceConstraints = False
        Me.DS_V_INTERFASE_COLABORADOR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnSeleccionaContactosEmail
        '
        Me.btnSeleccionaContactosEmail.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSeleccionaContactosEmail.ImageOptions.Image = My.Resources.EmailDataPharma360_120
        Me.btnSeleccionaContactosEmail.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnSeleccionaContactosEmail.Location = New System.Drawing.Point(0, 0)
        Me.btnSeleccionaContactosEmail.Name = "btnSeleccionaContactosEmail"
        Me.btnSeleccionaContactosEmail.Size = New System.Drawing.Size(391, 182)
        SuperToolTip1.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem1.ImageOptions.Image = My.Resources.blue_mail_send_icon
        ToolTipTitleItem1.Text = "Envió de información cubo analítico P360°."
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = resources.GetString("ToolTipItem1.Text")
        ToolTipTitleItem4.LeftIndent = 6
        ToolTipTitleItem4.Text = "Distribución de información cubo analítico P360°."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipSeparatorItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem4)
        Me.btnSeleccionaContactosEmail.SuperTip = SuperToolTip1
        Me.btnSeleccionaContactosEmail.TabIndex = 127
        '
        'PdfViewerCubooReporteP360
        '
        Me.PdfViewerCubooReporteP360.AutoSize = True
        Me.PdfViewerCubooReporteP360.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PdfViewerCubooReporteP360.Location = New System.Drawing.Point(0, 142)
        Me.PdfViewerCubooReporteP360.MenuManager = Me.RibbonControl1
        Me.PdfViewerCubooReporteP360.Name = "PdfViewerCubooReporteP360"
        Me.PdfViewerCubooReporteP360.NavigationPaneInitialVisibility = DevExpress.XtraPdfViewer.PdfNavigationPaneVisibility.Hidden
        Me.PdfViewerCubooReporteP360.Size = New System.Drawing.Size(893, 604)
        Me.PdfViewerCubooReporteP360.TabIndex = 121
        Me.PdfViewerCubooReporteP360.ZoomMode = DevExpress.XtraPdfViewer.PdfZoomMode.PageLevel
        '
        'SplitContainerControlPreviewNotificaciones
        '
        Me.SplitContainerControlPreviewNotificaciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlPreviewNotificaciones.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlPreviewNotificaciones.Name = "SplitContainerControlPreviewNotificaciones"
        '
        'SplitContainerControlPreviewNotificaciones.Panel1
        '
        Me.SplitContainerControlPreviewNotificaciones.Panel1.Controls.Add(Me.SplitContainerControlPreviewNotificaciones_A)
        Me.SplitContainerControlPreviewNotificaciones.Panel1.Text = "Panel1"
        '
        'SplitContainerControlPreviewNotificaciones.Panel2
        '
        Me.SplitContainerControlPreviewNotificaciones.Panel2.Controls.Add(Me.SplitContainerControlPreviewNotificaciones_B)
        Me.SplitContainerControlPreviewNotificaciones.Panel2.Text = "Panel2"
        Me.SplitContainerControlPreviewNotificaciones.Size = New System.Drawing.Size(1292, 785)
        Me.SplitContainerControlPreviewNotificaciones.SplitterPosition = 893
        Me.SplitContainerControlPreviewNotificaciones.TabIndex = 128
        '
        'SplitContainerControlPreviewNotificaciones_A
        '
        Me.SplitContainerControlPreviewNotificaciones_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlPreviewNotificaciones_A.Horizontal = False
        Me.SplitContainerControlPreviewNotificaciones_A.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlPreviewNotificaciones_A.Name = "SplitContainerControlPreviewNotificaciones_A"
        '
        'SplitContainerControlPreviewNotificaciones_A.Panel1
        '
        Me.SplitContainerControlPreviewNotificaciones_A.Panel1.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.SplitContainerControlPreviewNotificaciones_A.Panel1.Appearance.Options.UseBackColor = True
        Me.SplitContainerControlPreviewNotificaciones_A.Panel1.Controls.Add(Me.LabelControlNombrePivotoReporteVisualizacion)
        Me.SplitContainerControlPreviewNotificaciones_A.Panel1.Text = "Panel1"
        '
        'SplitContainerControlPreviewNotificaciones_A.Panel2
        '
        Me.SplitContainerControlPreviewNotificaciones_A.Panel2.Controls.Add(Me.PdfViewerCubooReporteP360)
        Me.SplitContainerControlPreviewNotificaciones_A.Panel2.Controls.Add(Me.RibbonControl1)
        Me.SplitContainerControlPreviewNotificaciones_A.Panel2.Text = "Panel2"
        Me.SplitContainerControlPreviewNotificaciones_A.Size = New System.Drawing.Size(893, 785)
        Me.SplitContainerControlPreviewNotificaciones_A.SplitterPosition = 31
        Me.SplitContainerControlPreviewNotificaciones_A.TabIndex = 122
        '
        'LabelControlNombrePivotoReporteVisualizacion
        '
        Me.LabelControlNombrePivotoReporteVisualizacion.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelControlNombrePivotoReporteVisualizacion.Appearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.LabelControlNombrePivotoReporteVisualizacion.Appearance.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControlNombrePivotoReporteVisualizacion.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControlNombrePivotoReporteVisualizacion.Appearance.Options.UseBackColor = True
        Me.LabelControlNombrePivotoReporteVisualizacion.Appearance.Options.UseBorderColor = True
        Me.LabelControlNombrePivotoReporteVisualizacion.Appearance.Options.UseFont = True
        Me.LabelControlNombrePivotoReporteVisualizacion.Appearance.Options.UseForeColor = True
        Me.LabelControlNombrePivotoReporteVisualizacion.Location = New System.Drawing.Point(329, 7)
        Me.LabelControlNombrePivotoReporteVisualizacion.Name = "LabelControlNombrePivotoReporteVisualizacion"
        Me.LabelControlNombrePivotoReporteVisualizacion.Size = New System.Drawing.Size(252, 18)
        Me.LabelControlNombrePivotoReporteVisualizacion.TabIndex = 82
        Me.LabelControlNombrePivotoReporteVisualizacion.Text = "NOMBRE DE VISUALIZACION P360°"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.RibbonControl1.SearchEditItem, Me.PdfFileOpenBarItem1, Me.PdfFileSaveAsBarItem1, Me.PdfFilePrintBarItem1, Me.PdfFindTextBarItem1, Me.PdfPreviousPageBarItem1, Me.PdfNextPageBarItem1, Me.PdfSetPageNumberBarItem1, Me.PdfZoomOutBarItem1, Me.PdfZoomInBarItem1, Me.PdfExactZoomListBarSubItem1, Me.PdfZoom10CheckItem1, Me.PdfZoom25CheckItem1, Me.PdfZoom50CheckItem1, Me.PdfZoom75CheckItem1, Me.PdfZoom100CheckItem1, Me.PdfZoom125CheckItem1, Me.PdfZoom150CheckItem1, Me.PdfZoom200CheckItem1, Me.PdfZoom400CheckItem1, Me.PdfZoom500CheckItem1, Me.PdfSetActualSizeZoomModeCheckItem1, Me.PdfSetPageLevelZoomModeCheckItem1, Me.PdfSetFitWidthZoomModeCheckItem1, Me.PdfSetFitVisibleZoomModeCheckItem1, Me.PdfTextHighlightBarItem1, Me.PdfTextStrikethroughBarItem1, Me.PdfTextUnderlineBarItem1, Me.PdfStickyNoteBarItem1, Me.PdfExportFormDataBarItem1, Me.PdfImportFormDataBarItem1})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 31
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.PdfRibbonPage1, Me.PdfCommentRibbonPage1, Me.PdfFormDataRibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPageNumberEdit1})
        Me.RibbonControl1.Size = New System.Drawing.Size(893, 142)
        '
        'PdfFileOpenBarItem1
        '
        Me.PdfFileOpenBarItem1.Id = 1
        Me.PdfFileOpenBarItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys))
        Me.PdfFileOpenBarItem1.Name = "PdfFileOpenBarItem1"
        '
        'PdfFileSaveAsBarItem1
        '
        Me.PdfFileSaveAsBarItem1.Id = 2
        Me.PdfFileSaveAsBarItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys))
        Me.PdfFileSaveAsBarItem1.Name = "PdfFileSaveAsBarItem1"
        '
        'PdfFilePrintBarItem1
        '
        Me.PdfFilePrintBarItem1.Id = 3
        Me.PdfFilePrintBarItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys))
        Me.PdfFilePrintBarItem1.Name = "PdfFilePrintBarItem1"
        '
        'PdfFindTextBarItem1
        '
        Me.PdfFindTextBarItem1.Id = 4
        Me.PdfFindTextBarItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys))
        Me.PdfFindTextBarItem1.Name = "PdfFindTextBarItem1"
        '
        'PdfPreviousPageBarItem1
        '
        Me.PdfPreviousPageBarItem1.Id = 5
        Me.PdfPreviousPageBarItem1.Name = "PdfPreviousPageBarItem1"
        '
        'PdfNextPageBarItem1
        '
        Me.PdfNextPageBarItem1.Id = 6
        Me.PdfNextPageBarItem1.Name = "PdfNextPageBarItem1"
        '
        'PdfSetPageNumberBarItem1
        '
        Me.PdfSetPageNumberBarItem1.Edit = Me.RepositoryItemPageNumberEdit1
        Me.PdfSetPageNumberBarItem1.Id = 7
        Me.PdfSetPageNumberBarItem1.Name = "PdfSetPageNumberBarItem1"
        '
        'RepositoryItemPageNumberEdit1
        '
        Me.RepositoryItemPageNumberEdit1.AutoHeight = False
        Me.RepositoryItemPageNumberEdit1.LabelFormat = "de {0}"
        Me.RepositoryItemPageNumberEdit1.Mask.EditMask = "########;"
        Me.RepositoryItemPageNumberEdit1.Name = "RepositoryItemPageNumberEdit1"
        '
        'PdfZoomOutBarItem1
        '
        Me.PdfZoomOutBarItem1.Id = 8
        Me.PdfZoomOutBarItem1.Name = "PdfZoomOutBarItem1"
        '
        'PdfZoomInBarItem1
        '
        Me.PdfZoomInBarItem1.Id = 9
        Me.PdfZoomInBarItem1.Name = "PdfZoomInBarItem1"
        '
        'PdfExactZoomListBarSubItem1
        '
        Me.PdfExactZoomListBarSubItem1.Id = 10
        Me.PdfExactZoomListBarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom10CheckItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom25CheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom50CheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom75CheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom100CheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom125CheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom150CheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom200CheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom400CheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom500CheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfSetActualSizeZoomModeCheckItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfSetPageLevelZoomModeCheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfSetFitWidthZoomModeCheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfSetFitVisibleZoomModeCheckItem1)})
        Me.PdfExactZoomListBarSubItem1.Name = "PdfExactZoomListBarSubItem1"
        Me.PdfExactZoomListBarSubItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'PdfZoom10CheckItem1
        '
        Me.PdfZoom10CheckItem1.Id = 11
        Me.PdfZoom10CheckItem1.Name = "PdfZoom10CheckItem1"
        '
        'PdfZoom25CheckItem1
        '
        Me.PdfZoom25CheckItem1.Id = 12
        Me.PdfZoom25CheckItem1.Name = "PdfZoom25CheckItem1"
        '
        'PdfZoom50CheckItem1
        '
        Me.PdfZoom50CheckItem1.Id = 13
        Me.PdfZoom50CheckItem1.Name = "PdfZoom50CheckItem1"
        '
        'PdfZoom75CheckItem1
        '
        Me.PdfZoom75CheckItem1.Id = 14
        Me.PdfZoom75CheckItem1.Name = "PdfZoom75CheckItem1"
        '
        'PdfZoom100CheckItem1
        '
        Me.PdfZoom100CheckItem1.Id = 15
        Me.PdfZoom100CheckItem1.Name = "PdfZoom100CheckItem1"
        '
        'PdfZoom125CheckItem1
        '
        Me.PdfZoom125CheckItem1.Id = 16
        Me.PdfZoom125CheckItem1.Name = "PdfZoom125CheckItem1"
        '
        'PdfZoom150CheckItem1
        '
        Me.PdfZoom150CheckItem1.Id = 17
        Me.PdfZoom150CheckItem1.Name = "PdfZoom150CheckItem1"
        '
        'PdfZoom200CheckItem1
        '
        Me.PdfZoom200CheckItem1.Id = 18
        Me.PdfZoom200CheckItem1.Name = "PdfZoom200CheckItem1"
        '
        'PdfZoom400CheckItem1
        '
        Me.PdfZoom400CheckItem1.Id = 19
        Me.PdfZoom400CheckItem1.Name = "PdfZoom400CheckItem1"
        '
        'PdfZoom500CheckItem1
        '
        Me.PdfZoom500CheckItem1.Id = 20
        Me.PdfZoom500CheckItem1.Name = "PdfZoom500CheckItem1"
        '
        'PdfSetActualSizeZoomModeCheckItem1
        '
        Me.PdfSetActualSizeZoomModeCheckItem1.Id = 21
        Me.PdfSetActualSizeZoomModeCheckItem1.Name = "PdfSetActualSizeZoomModeCheckItem1"
        '
        'PdfSetPageLevelZoomModeCheckItem1
        '
        Me.PdfSetPageLevelZoomModeCheckItem1.Id = 22
        Me.PdfSetPageLevelZoomModeCheckItem1.Name = "PdfSetPageLevelZoomModeCheckItem1"
        '
        'PdfSetFitWidthZoomModeCheckItem1
        '
        Me.PdfSetFitWidthZoomModeCheckItem1.Id = 23
        Me.PdfSetFitWidthZoomModeCheckItem1.Name = "PdfSetFitWidthZoomModeCheckItem1"
        '
        'PdfSetFitVisibleZoomModeCheckItem1
        '
        Me.PdfSetFitVisibleZoomModeCheckItem1.Id = 24
        Me.PdfSetFitVisibleZoomModeCheckItem1.Name = "PdfSetFitVisibleZoomModeCheckItem1"
        '
        'PdfTextHighlightBarItem1
        '
        Me.PdfTextHighlightBarItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.CheckDropDown
        Me.PdfTextHighlightBarItem1.Id = 25
        Me.PdfTextHighlightBarItem1.Name = "PdfTextHighlightBarItem1"
        '
        'PdfTextStrikethroughBarItem1
        '
        Me.PdfTextStrikethroughBarItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.CheckDropDown
        Me.PdfTextStrikethroughBarItem1.Id = 26
        Me.PdfTextStrikethroughBarItem1.Name = "PdfTextStrikethroughBarItem1"
        '
        'PdfTextUnderlineBarItem1
        '
        Me.PdfTextUnderlineBarItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.CheckDropDown
        Me.PdfTextUnderlineBarItem1.Id = 27
        Me.PdfTextUnderlineBarItem1.Name = "PdfTextUnderlineBarItem1"
        '
        'PdfStickyNoteBarItem1
        '
        Me.PdfStickyNoteBarItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.CheckDropDown
        Me.PdfStickyNoteBarItem1.Id = 28
        Me.PdfStickyNoteBarItem1.Name = "PdfStickyNoteBarItem1"
        '
        'PdfExportFormDataBarItem1
        '
        Me.PdfExportFormDataBarItem1.Id = 29
        Me.PdfExportFormDataBarItem1.Name = "PdfExportFormDataBarItem1"
        '
        'PdfImportFormDataBarItem1
        '
        Me.PdfImportFormDataBarItem1.Id = 30
        Me.PdfImportFormDataBarItem1.Name = "PdfImportFormDataBarItem1"
        '
        'PdfRibbonPage1
        '
        Me.PdfRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PdfFileRibbonPageGroup1, Me.PdfFindRibbonPageGroup1, Me.PdfNavigationRibbonPageGroup1, Me.PdfZoomRibbonPageGroup1})
        Me.PdfRibbonPage1.Name = "PdfRibbonPage1"
        '
        'PdfFileRibbonPageGroup1
        '
        Me.PdfFileRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.PdfFileRibbonPageGroup1.ItemLinks.Add(Me.PdfFileOpenBarItem1)
        Me.PdfFileRibbonPageGroup1.ItemLinks.Add(Me.PdfFileSaveAsBarItem1)
        Me.PdfFileRibbonPageGroup1.ItemLinks.Add(Me.PdfFilePrintBarItem1)
        Me.PdfFileRibbonPageGroup1.Name = "PdfFileRibbonPageGroup1"
        '
        'PdfFindRibbonPageGroup1
        '
        Me.PdfFindRibbonPageGroup1.AllowTextClipping = False
        Me.PdfFindRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.PdfFindRibbonPageGroup1.ItemLinks.Add(Me.PdfFindTextBarItem1)
        Me.PdfFindRibbonPageGroup1.Name = "PdfFindRibbonPageGroup1"
        '
        'PdfNavigationRibbonPageGroup1
        '
        Me.PdfNavigationRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.PdfNavigationRibbonPageGroup1.ItemLinks.Add(Me.PdfPreviousPageBarItem1)
        Me.PdfNavigationRibbonPageGroup1.ItemLinks.Add(Me.PdfNextPageBarItem1)
        Me.PdfNavigationRibbonPageGroup1.ItemLinks.Add(Me.PdfSetPageNumberBarItem1)
        Me.PdfNavigationRibbonPageGroup1.Name = "PdfNavigationRibbonPageGroup1"
        '
        'PdfZoomRibbonPageGroup1
        '
        Me.PdfZoomRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.PdfZoomRibbonPageGroup1.ItemLinks.Add(Me.PdfZoomOutBarItem1)
        Me.PdfZoomRibbonPageGroup1.ItemLinks.Add(Me.PdfZoomInBarItem1)
        Me.PdfZoomRibbonPageGroup1.ItemLinks.Add(Me.PdfExactZoomListBarSubItem1)
        Me.PdfZoomRibbonPageGroup1.Name = "PdfZoomRibbonPageGroup1"
        '
        'PdfCommentRibbonPage1
        '
        Me.PdfCommentRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PdfTextCommentPageGroup1, Me.PdfNoteCommentPageGroup1})
        Me.PdfCommentRibbonPage1.Name = "PdfCommentRibbonPage1"
        '
        'PdfTextCommentPageGroup1
        '
        Me.PdfTextCommentPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.PdfTextCommentPageGroup1.ItemLinks.Add(Me.PdfTextHighlightBarItem1)
        Me.PdfTextCommentPageGroup1.ItemLinks.Add(Me.PdfTextStrikethroughBarItem1)
        Me.PdfTextCommentPageGroup1.ItemLinks.Add(Me.PdfTextUnderlineBarItem1)
        Me.PdfTextCommentPageGroup1.Name = "PdfTextCommentPageGroup1"
        '
        'PdfNoteCommentPageGroup1
        '
        Me.PdfNoteCommentPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.PdfNoteCommentPageGroup1.ItemLinks.Add(Me.PdfStickyNoteBarItem1)
        Me.PdfNoteCommentPageGroup1.Name = "PdfNoteCommentPageGroup1"
        '
        'PdfFormDataRibbonPage1
        '
        Me.PdfFormDataRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PdfFormDataBarPageGroup1})
        Me.PdfFormDataRibbonPage1.Name = "PdfFormDataRibbonPage1"
        Me.PdfFormDataRibbonPage1.Visible = False
        '
        'PdfFormDataBarPageGroup1
        '
        Me.PdfFormDataBarPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.PdfFormDataBarPageGroup1.ItemLinks.Add(Me.PdfExportFormDataBarItem1)
        Me.PdfFormDataBarPageGroup1.ItemLinks.Add(Me.PdfImportFormDataBarItem1)
        Me.PdfFormDataBarPageGroup1.Name = "PdfFormDataBarPageGroup1"
        '
        'SplitContainerControlPreviewNotificaciones_B
        '
        Me.SplitContainerControlPreviewNotificaciones_B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlPreviewNotificaciones_B.Horizontal = False
        Me.SplitContainerControlPreviewNotificaciones_B.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlPreviewNotificaciones_B.Name = "SplitContainerControlPreviewNotificaciones_B"
        '
        'SplitContainerControlPreviewNotificaciones_B.Panel1
        '
        Me.SplitContainerControlPreviewNotificaciones_B.Panel1.Controls.Add(Me.CheckButtonOnlyGERs)
        Me.SplitContainerControlPreviewNotificaciones_B.Panel1.Controls.Add(Me.ToggleSwitchSelectUnSelect)
        Me.SplitContainerControlPreviewNotificaciones_B.Panel1.Controls.Add(Me.ButtonRefresh)
        Me.SplitContainerControlPreviewNotificaciones_B.Panel1.Controls.Add(Me.CheckButtonOnlySUPs)
        Me.SplitContainerControlPreviewNotificaciones_B.Panel1.Controls.Add(Me.CheckButtonOnlyREPs)
        Me.SplitContainerControlPreviewNotificaciones_B.Panel1.Controls.Add(Me.ListBox_ColaboradoresContactosNotificaciones)
        Me.SplitContainerControlPreviewNotificaciones_B.Panel1.Text = "Panel1"
        '
        'SplitContainerControlPreviewNotificaciones_B.Panel2
        '
        Me.SplitContainerControlPreviewNotificaciones_B.Panel2.Controls.Add(Me.ToggleSwitchTipoAdjunto)
        Me.SplitContainerControlPreviewNotificaciones_B.Panel2.Controls.Add(Me.btnSeleccionaContactosEmail)
        Me.SplitContainerControlPreviewNotificaciones_B.Panel2.Text = "Panel2"
        Me.SplitContainerControlPreviewNotificaciones_B.Size = New System.Drawing.Size(391, 785)
        Me.SplitContainerControlPreviewNotificaciones_B.SplitterPosition = 552
        Me.SplitContainerControlPreviewNotificaciones_B.TabIndex = 129
        '
        'CheckButtonOnlyGERs
        '
        Me.CheckButtonOnlyGERs.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CheckButtonOnlyGERs.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckButtonOnlyGERs.Appearance.Options.UseBackColor = True
        Me.CheckButtonOnlyGERs.Appearance.Options.UseFont = True
        Me.CheckButtonOnlyGERs.ImageOptions.Image = CType(resources.GetObject("CheckButtonOnlyGERs.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButtonOnlyGERs.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.CheckButtonOnlyGERs.Location = New System.Drawing.Point(320, 6)
        Me.CheckButtonOnlyGERs.Name = "CheckButtonOnlyGERs"
        Me.CheckButtonOnlyGERs.Size = New System.Drawing.Size(61, 53)
        SuperToolTip4.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem5.ImageOptions.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        ToolTipTitleItem5.Text = "Niveles gerenciales"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Selecciona a todos los contactos de los niveles gerenciales con el objetivo de en" &
    "viar la notificación de P360°"
        ToolTipTitleItem6.LeftIndent = 6
        ToolTipTitleItem6.Text = "Distribución de información cubo analítico P360°."
        SuperToolTip4.Items.Add(ToolTipTitleItem5)
        SuperToolTip4.Items.Add(ToolTipItem2)
        SuperToolTip4.Items.Add(ToolTipSeparatorItem2)
        SuperToolTip4.Items.Add(ToolTipTitleItem6)
        Me.CheckButtonOnlyGERs.SuperTip = SuperToolTip4
        Me.CheckButtonOnlyGERs.TabIndex = 135
        Me.CheckButtonOnlyGERs.Text = "GER's"
        '
        'ToggleSwitchSelectUnSelect
        '
        Me.ToggleSwitchSelectUnSelect.Location = New System.Drawing.Point(2, 37)
        Me.ToggleSwitchSelectUnSelect.Margin = New System.Windows.Forms.Padding(2)
        Me.ToggleSwitchSelectUnSelect.Name = "ToggleSwitchSelectUnSelect"
        Me.ToggleSwitchSelectUnSelect.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ToggleSwitchSelectUnSelect.Properties.Appearance.Options.UseFont = True
        Me.ToggleSwitchSelectUnSelect.Properties.OffText = "Ninguno"
        Me.ToggleSwitchSelectUnSelect.Properties.OnText = "Todos"
        Me.ToggleSwitchSelectUnSelect.Size = New System.Drawing.Size(121, 22)
        Me.ToggleSwitchSelectUnSelect.TabIndex = 134
        '
        'ButtonRefresh
        '
        Me.ButtonRefresh.Image = CType(resources.GetObject("ButtonRefresh.Image"), System.Drawing.Image)
        Me.ButtonRefresh.Location = New System.Drawing.Point(128, 27)
        Me.ButtonRefresh.Name = "ButtonRefresh"
        Me.ButtonRefresh.Size = New System.Drawing.Size(34, 32)
        Me.ButtonRefresh.TabIndex = 133
        Me.ButtonRefresh.UseVisualStyleBackColor = True
        '
        'CheckButtonOnlySUPs
        '
        Me.CheckButtonOnlySUPs.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CheckButtonOnlySUPs.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckButtonOnlySUPs.Appearance.Options.UseBackColor = True
        Me.CheckButtonOnlySUPs.Appearance.Options.UseFont = True
        Me.CheckButtonOnlySUPs.ImageOptions.Image = CType(resources.GetObject("CheckButtonOnlySUPs.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButtonOnlySUPs.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.CheckButtonOnlySUPs.Location = New System.Drawing.Point(249, 6)
        Me.CheckButtonOnlySUPs.Name = "CheckButtonOnlySUPs"
        Me.CheckButtonOnlySUPs.Size = New System.Drawing.Size(61, 53)
        SuperToolTip5.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem7.ImageOptions.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        ToolTipTitleItem7.Text = "Supervisores"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Selecciona a todos los contactos de los niveles de supervisión de FFVV con el obj" &
    "etivo de enviar la notificación de P360°"
        ToolTipTitleItem8.LeftIndent = 6
        ToolTipTitleItem8.Text = "Distribución de información cubo analítico P360°."
        SuperToolTip5.Items.Add(ToolTipTitleItem7)
        SuperToolTip5.Items.Add(ToolTipItem3)
        SuperToolTip5.Items.Add(ToolTipSeparatorItem3)
        SuperToolTip5.Items.Add(ToolTipTitleItem8)
        Me.CheckButtonOnlySUPs.SuperTip = SuperToolTip5
        Me.CheckButtonOnlySUPs.TabIndex = 132
        Me.CheckButtonOnlySUPs.Text = "SUP's"
        '
        'CheckButtonOnlyREPs
        '
        Me.CheckButtonOnlyREPs.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CheckButtonOnlyREPs.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckButtonOnlyREPs.Appearance.Options.UseBackColor = True
        Me.CheckButtonOnlyREPs.Appearance.Options.UseFont = True
        Me.CheckButtonOnlyREPs.ImageOptions.Image = CType(resources.GetObject("CheckButtonOnlyREPs.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButtonOnlyREPs.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.CheckButtonOnlyREPs.Location = New System.Drawing.Point(178, 6)
        Me.CheckButtonOnlyREPs.Name = "CheckButtonOnlyREPs"
        Me.CheckButtonOnlyREPs.Size = New System.Drawing.Size(61, 53)
        SuperToolTip6.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem9.ImageOptions.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        ToolTipTitleItem9.Text = "Colaboradores fuerza de ventas"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Selecciona a todos los contactos de los niveles de fuerza de ventas con el objeti" &
    "vo de enviar la notificación de P360"
        ToolTipTitleItem10.LeftIndent = 6
        ToolTipTitleItem10.Text = "Distribución de información cubo analítico P360°."
        SuperToolTip6.Items.Add(ToolTipTitleItem9)
        SuperToolTip6.Items.Add(ToolTipItem4)
        SuperToolTip6.Items.Add(ToolTipSeparatorItem4)
        SuperToolTip6.Items.Add(ToolTipTitleItem10)
        Me.CheckButtonOnlyREPs.SuperTip = SuperToolTip6
        Me.CheckButtonOnlyREPs.TabIndex = 131
        Me.CheckButtonOnlyREPs.Text = "REP's"
        '
        'ToggleSwitchTipoAdjunto
        '
        Me.ToggleSwitchTipoAdjunto.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToggleSwitchTipoAdjunto.EditValue = True
        Me.ToggleSwitchTipoAdjunto.Location = New System.Drawing.Point(159, 182)
        Me.ToggleSwitchTipoAdjunto.Margin = New System.Windows.Forms.Padding(2)
        Me.ToggleSwitchTipoAdjunto.Name = "ToggleSwitchTipoAdjunto"
        Me.ToggleSwitchTipoAdjunto.Properties.OffText = "Envió en formato PDF"
        Me.ToggleSwitchTipoAdjunto.Properties.OnText = "Envió en formato Excel"
        Me.ToggleSwitchTipoAdjunto.Size = New System.Drawing.Size(232, 43)
        Me.ToggleSwitchTipoAdjunto.TabIndex = 128
        '
        'prn_ImpresionInformes
        '
        Me.prn_ImpresionInformes.Links.AddRange(New Object() {Me.PrintableComponentLinkPreviewReporteEnvioEmail})
        '
        'PrintableComponentLinkPreviewReporteEnvioEmail
        '
        Me.PrintableComponentLinkPreviewReporteEnvioEmail.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLinkPreviewReporteEnvioEmail.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLinkPreviewReporteEnvioEmail.ImageCollection.Images.SetKeyName(0, "p360_logoIcono50X50.png")
        Me.PrintableComponentLinkPreviewReporteEnvioEmail.Landscape = True
        Me.PrintableComponentLinkPreviewReporteEnvioEmail.Margins = New System.Drawing.Printing.Margins(10, 10, 10, 10)
        Me.PrintableComponentLinkPreviewReporteEnvioEmail.MinMargins = New System.Drawing.Printing.Margins(10, 10, 10, 10)
        Me.PrintableComponentLinkPreviewReporteEnvioEmail.PageHeaderFooter = New DevExpress.XtraPrinting.PageHeaderFooter(New DevExpress.XtraPrinting.PageHeaderArea(New String() {"[Image 0] Reporte generado por P360°", "", ""}, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.XtraPrinting.BrickAlignment.Near), Nothing)
        Me.PrintableComponentLinkPreviewReporteEnvioEmail.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.PrintableComponentLinkPreviewReporteEnvioEmail.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'V_INTERFASE_COLABORADORTableAdapter
        '
        Me.V_INTERFASE_COLABORADORTableAdapter.ClearBeforeFill = True
        '
        'PdfBarController1
        '
        Me.PdfBarController1.BarItems.Add(Me.PdfFileOpenBarItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfFileSaveAsBarItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfFilePrintBarItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfFindTextBarItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfPreviousPageBarItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfNextPageBarItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfSetPageNumberBarItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfZoomOutBarItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfZoomInBarItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfZoom10CheckItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfZoom25CheckItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfZoom50CheckItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfZoom75CheckItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfZoom100CheckItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfZoom125CheckItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfZoom150CheckItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfZoom200CheckItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfZoom400CheckItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfZoom500CheckItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfSetActualSizeZoomModeCheckItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfSetPageLevelZoomModeCheckItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfSetFitWidthZoomModeCheckItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfSetFitVisibleZoomModeCheckItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfExactZoomListBarSubItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfTextHighlightBarItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfTextStrikethroughBarItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfTextUnderlineBarItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfStickyNoteBarItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfExportFormDataBarItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfImportFormDataBarItem1)
        Me.PdfBarController1.Control = Me.PdfViewerCubooReporteP360
        '
        'frmListadoContactosNotificaciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1292, 785)
        Me.Controls.Add(Me.SplitContainerControlPreviewNotificaciones)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmListadoContactosNotificaciones"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Contactos para envió de notificaciones P360°"
        CType(Me.ListBox_ColaboradoresContactosNotificaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VINTERFASECOLABORADORBindingSourceFinal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSVINTERFASECOLABORADOR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_INTERFASE_COLABORADOR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControlPreviewNotificaciones.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPreviewNotificaciones.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControlPreviewNotificaciones.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPreviewNotificaciones.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlPreviewNotificaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPreviewNotificaciones.ResumeLayout(False)
        CType(Me.SplitContainerControlPreviewNotificaciones_A.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPreviewNotificaciones_A.Panel1.ResumeLayout(False)
        Me.SplitContainerControlPreviewNotificaciones_A.Panel1.PerformLayout()
        CType(Me.SplitContainerControlPreviewNotificaciones_A.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPreviewNotificaciones_A.Panel2.ResumeLayout(False)
        Me.SplitContainerControlPreviewNotificaciones_A.Panel2.PerformLayout()
        CType(Me.SplitContainerControlPreviewNotificaciones_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPreviewNotificaciones_A.ResumeLayout(False)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPageNumberEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControlPreviewNotificaciones_B.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPreviewNotificaciones_B.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControlPreviewNotificaciones_B.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPreviewNotificaciones_B.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlPreviewNotificaciones_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPreviewNotificaciones_B.ResumeLayout(False)
        CType(Me.ToggleSwitchSelectUnSelect.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToggleSwitchTipoAdjunto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintableComponentLinkPreviewReporteEnvioEmail.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PdfBarController1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ListBox_ColaboradoresContactosNotificaciones As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents DS_V_INTERFASE_COLABORADOR As Pharma360.DS_V_INTERFASE_COLABORADOR
    Friend WithEvents DSVINTERFASECOLABORADOR As BindingSource
    Friend WithEvents V_INTERFASE_COLABORADORTableAdapter As DS_V_INTERFASE_COLABORADORTableAdapters.V_INTERFASE_COLABORADORTableAdapter
    Friend WithEvents btnSeleccionaContactosEmail As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PdfViewerCubooReporteP360 As DevExpress.XtraPdfViewer.PdfViewer
    Friend WithEvents SplitContainerControlPreviewNotificaciones As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControlPreviewNotificaciones_B As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControlPreviewNotificaciones_A As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents ToggleSwitchTipoAdjunto As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents prn_ImpresionInformes As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLinkPreviewReporteEnvioEmail As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents LabelControlNombrePivotoReporteVisualizacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents VINTERFASECOLABORADORBindingSourceFinal As BindingSource
    Friend WithEvents CheckButtonOnlySUPs As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButtonOnlyREPs As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ButtonRefresh As Button
    Friend WithEvents ToggleSwitchSelectUnSelect As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents CheckButtonOnlyGERs As DevExpress.XtraEditors.CheckButton
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents PdfFileOpenBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfFileOpenBarItem
    Friend WithEvents PdfFileSaveAsBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfFileSaveAsBarItem
    Friend WithEvents PdfFilePrintBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfFilePrintBarItem
    Friend WithEvents PdfFindTextBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfFindTextBarItem
    Friend WithEvents PdfPreviousPageBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfPreviousPageBarItem
    Friend WithEvents PdfNextPageBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfNextPageBarItem
    Friend WithEvents PdfSetPageNumberBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfSetPageNumberBarItem
    Friend WithEvents RepositoryItemPageNumberEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPageNumberEdit
    Friend WithEvents PdfZoomOutBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoomOutBarItem
    Friend WithEvents PdfZoomInBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoomInBarItem
    Friend WithEvents PdfExactZoomListBarSubItem1 As DevExpress.XtraPdfViewer.Bars.PdfExactZoomListBarSubItem
    Friend WithEvents PdfZoom10CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom10CheckItem
    Friend WithEvents PdfZoom25CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom25CheckItem
    Friend WithEvents PdfZoom50CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom50CheckItem
    Friend WithEvents PdfZoom75CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom75CheckItem
    Friend WithEvents PdfZoom100CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom100CheckItem
    Friend WithEvents PdfZoom125CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom125CheckItem
    Friend WithEvents PdfZoom150CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom150CheckItem
    Friend WithEvents PdfZoom200CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom200CheckItem
    Friend WithEvents PdfZoom400CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom400CheckItem
    Friend WithEvents PdfZoom500CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom500CheckItem
    Friend WithEvents PdfSetActualSizeZoomModeCheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfSetActualSizeZoomModeCheckItem
    Friend WithEvents PdfSetPageLevelZoomModeCheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfSetPageLevelZoomModeCheckItem
    Friend WithEvents PdfSetFitWidthZoomModeCheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfSetFitWidthZoomModeCheckItem
    Friend WithEvents PdfSetFitVisibleZoomModeCheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfSetFitVisibleZoomModeCheckItem
    Friend WithEvents PdfTextHighlightBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfTextHighlightBarItem
    Friend WithEvents PdfTextStrikethroughBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfTextStrikethroughBarItem
    Friend WithEvents PdfTextUnderlineBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfTextUnderlineBarItem
    Friend WithEvents PdfStickyNoteBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfStickyNoteBarItem
    Friend WithEvents PdfExportFormDataBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfExportFormDataBarItem
    Friend WithEvents PdfImportFormDataBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfImportFormDataBarItem
    Friend WithEvents PdfRibbonPage1 As DevExpress.XtraPdfViewer.Bars.PdfRibbonPage
    Friend WithEvents PdfFileRibbonPageGroup1 As DevExpress.XtraPdfViewer.Bars.PdfFileRibbonPageGroup
    Friend WithEvents PdfFindRibbonPageGroup1 As DevExpress.XtraPdfViewer.Bars.PdfFindRibbonPageGroup
    Friend WithEvents PdfNavigationRibbonPageGroup1 As DevExpress.XtraPdfViewer.Bars.PdfNavigationRibbonPageGroup
    Friend WithEvents PdfZoomRibbonPageGroup1 As DevExpress.XtraPdfViewer.Bars.PdfZoomRibbonPageGroup
    Friend WithEvents PdfCommentRibbonPage1 As DevExpress.XtraPdfViewer.Bars.PdfCommentRibbonPage
    Friend WithEvents PdfTextCommentPageGroup1 As DevExpress.XtraPdfViewer.Bars.PdfTextCommentPageGroup
    Friend WithEvents PdfNoteCommentPageGroup1 As DevExpress.XtraPdfViewer.Bars.PdfNoteCommentPageGroup
    Friend WithEvents PdfFormDataRibbonPage1 As DevExpress.XtraPdfViewer.Bars.PdfFormDataRibbonPage
    Friend WithEvents PdfFormDataBarPageGroup1 As DevExpress.XtraPdfViewer.Bars.PdfFormDataBarPageGroup
    Friend WithEvents PdfBarController1 As DevExpress.XtraPdfViewer.Bars.PdfBarController
End Class
