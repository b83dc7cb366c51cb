Imports DevExpress.XtraSpreadsheet.Model
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraEditors.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmGestionFicherosPanelyCiclos
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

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
        Dim GridLevelNode4 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode5 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleIconSet1 As DevExpress.XtraEditors.FormatConditionRuleIconSet = New DevExpress.XtraEditors.FormatConditionRuleIconSet()
        Dim FormatConditionIconSet1 As DevExpress.XtraEditors.FormatConditionIconSet = New DevExpress.XtraEditors.FormatConditionIconSet()
        Dim FormatConditionIconSetIcon1 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon2 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon3 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon4 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon5 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleIconSet2 As DevExpress.XtraEditors.FormatConditionRuleIconSet = New DevExpress.XtraEditors.FormatConditionRuleIconSet()
        Dim FormatConditionIconSet2 As DevExpress.XtraEditors.FormatConditionIconSet = New DevExpress.XtraEditors.FormatConditionIconSet()
        Dim FormatConditionIconSetIcon6 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon7 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon8 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon9 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Me.colFicheroQuintil = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFicheroCuartil = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.GridControl_FicheroPanelMedico = New DevExpress.XtraGrid.GridControl()
        Me.VAPPFICHEROMEDICOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_APP_FICHERO_MEDICO = New Global.Pharma360.DS_V_APP_FICHERO_MEDICO()
        Me.GridView_FicheroPanelMedico = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFicheroVersionFichero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.VFICHEROBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_FICHEROS = New Global.Pharma360.DS_V_FICHEROS()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_fichero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnombre_completo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalido_desde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalido_hasta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvigente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFicheroNombremedico = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFicheroEspecialidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFicheroCorreo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFicheroDireccion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFicheroPoblacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcolaborador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfuncion_colaborador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsupervisor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFicheroDecil = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFicheroTipovisitado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFicheroFrecuencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemPopupContainerEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.RepositoryItemCheckedComboBoxEdit91 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit92 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit93 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit121 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit122 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemComboBox3 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemCheckedComboBoxEdit123 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit124 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit125 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemGridLookUpEdit11 = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckedComboBoxEdit10 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit11 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.VFICHEROBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FluentFormDefaultManager1 = New DevExpress.XtraBars.FluentDesignSystem.FluentFormDefaultManager(Me.components)
        Me.AccordionControlFichero = New DevExpress.XtraBars.Navigation.AccordionControl()
        Me.AccordionControlElement1 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElementListadoFichero = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.prn_ImpresionInformes = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLinkGridControl_FicheroPanelMedico = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.V_APP_FICHERO_MEDICOTableAdapter = New Global.Pharma360.DS_V_APP_FICHERO_MEDICOTableAdapters.V_APP_FICHERO_MEDICOTableAdapter()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItemRefreshData = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemSetearPeriodoVigente = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemSaveData = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemImprimir = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemGestionCiclosFichero = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.V_FICHEROTableAdapter = New Global.Pharma360.DS_V_FICHEROSTableAdapters.V_FICHEROTableAdapter()
        Me.FluentDesignFormContainer1.SuspendLayout()
        CType(Me.GridControl_FicheroPanelMedico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPFICHEROMEDICOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_APP_FICHERO_MEDICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView_FicheroPanelMedico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VFICHEROBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_FICHEROS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VFICHEROBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FluentFormDefaultManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccordionControlFichero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colFicheroQuintil
        '
        Me.colFicheroQuintil.AppearanceCell.BackColor = System.Drawing.Color.Snow
        Me.colFicheroQuintil.AppearanceCell.Options.UseBackColor = True
        Me.colFicheroQuintil.Caption = "Potencial (Quintil) [RX/Ventas]"
        Me.colFicheroQuintil.DisplayFormat.FormatString = "p2"
        Me.colFicheroQuintil.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFicheroQuintil.FieldName = "ranking_quintil"
        Me.colFicheroQuintil.GroupFormat.FormatString = "p2"
        Me.colFicheroQuintil.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFicheroQuintil.Name = "colFicheroQuintil"
        Me.colFicheroQuintil.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colFicheroQuintil.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colFicheroQuintil.Visible = True
        Me.colFicheroQuintil.VisibleIndex = 4
        Me.colFicheroQuintil.Width = 208
        '
        'colFicheroCuartil
        '
        Me.colFicheroCuartil.AppearanceCell.BackColor = System.Drawing.Color.Ivory
        Me.colFicheroCuartil.AppearanceCell.Options.UseBackColor = True
        Me.colFicheroCuartil.Caption = "Potencial Prescriptivo o ventas (Cuartil)"
        Me.colFicheroCuartil.DisplayFormat.FormatString = "p2"
        Me.colFicheroCuartil.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFicheroCuartil.FieldName = "ranking_quartil"
        Me.colFicheroCuartil.GroupFormat.FormatString = "p2"
        Me.colFicheroCuartil.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFicheroCuartil.Name = "colFicheroCuartil"
        Me.colFicheroCuartil.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colFicheroCuartil.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colFicheroCuartil.Width = 156
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Controls.Add(Me.GridControl_FicheroPanelMedico)
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(203, 148)
        Me.FluentDesignFormContainer1.Margin = New System.Windows.Forms.Padding(2)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(1490, 673)
        Me.FluentDesignFormContainer1.TabIndex = 0
        '
        'GridControl_FicheroPanelMedico
        '
        Me.GridControl_FicheroPanelMedico.DataSource = Me.VAPPFICHEROMEDICOBindingSource
        Me.GridControl_FicheroPanelMedico.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode4.RelationName = "Level1"
        GridLevelNode5.RelationName = "Level2"
        Me.GridControl_FicheroPanelMedico.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode4, GridLevelNode5})
        Me.GridControl_FicheroPanelMedico.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_FicheroPanelMedico.MainView = Me.GridView_FicheroPanelMedico
        Me.GridControl_FicheroPanelMedico.Name = "GridControl_FicheroPanelMedico"
        Me.GridControl_FicheroPanelMedico.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox2, Me.RepositoryItemPopupContainerEdit1, Me.RepositoryItemCheckedComboBoxEdit91, Me.RepositoryItemCheckedComboBoxEdit92, Me.RepositoryItemCheckedComboBoxEdit93, Me.RepositoryItemCheckedComboBoxEdit121, Me.RepositoryItemCheckedComboBoxEdit122, Me.RepositoryItemComboBox3, Me.RepositoryItemCheckedComboBoxEdit123, Me.RepositoryItemCheckedComboBoxEdit124, Me.RepositoryItemCheckedComboBoxEdit125, Me.RepositoryItemGridLookUpEdit11, Me.RepositoryItemCheckedComboBoxEdit10, Me.RepositoryItemCheckedComboBoxEdit11, Me.RepositoryItemSearchLookUpEdit1})
        Me.GridControl_FicheroPanelMedico.Size = New System.Drawing.Size(1490, 673)
        Me.GridControl_FicheroPanelMedico.TabIndex = 77
        Me.GridControl_FicheroPanelMedico.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_FicheroPanelMedico})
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
        'GridView_FicheroPanelMedico
        '
        Me.GridView_FicheroPanelMedico.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView_FicheroPanelMedico.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView_FicheroPanelMedico.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView_FicheroPanelMedico.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView_FicheroPanelMedico.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView_FicheroPanelMedico.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView_FicheroPanelMedico.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.Empty.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView_FicheroPanelMedico.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_FicheroPanelMedico.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_FicheroPanelMedico.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView_FicheroPanelMedico.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_FicheroPanelMedico.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_FicheroPanelMedico.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView_FicheroPanelMedico.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView_FicheroPanelMedico.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_FicheroPanelMedico.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_FicheroPanelMedico.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView_FicheroPanelMedico.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_FicheroPanelMedico.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView_FicheroPanelMedico.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_FicheroPanelMedico.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView_FicheroPanelMedico.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView_FicheroPanelMedico.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_FicheroPanelMedico.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView_FicheroPanelMedico.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView_FicheroPanelMedico.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView_FicheroPanelMedico.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView_FicheroPanelMedico.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView_FicheroPanelMedico.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView_FicheroPanelMedico.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_FicheroPanelMedico.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_FicheroPanelMedico.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView_FicheroPanelMedico.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView_FicheroPanelMedico.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView_FicheroPanelMedico.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView_FicheroPanelMedico.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_FicheroPanelMedico.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_FicheroPanelMedico.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView_FicheroPanelMedico.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_FicheroPanelMedico.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView_FicheroPanelMedico.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView_FicheroPanelMedico.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView_FicheroPanelMedico.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView_FicheroPanelMedico.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_FicheroPanelMedico.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView_FicheroPanelMedico.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView_FicheroPanelMedico.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView_FicheroPanelMedico.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.Preview.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.Preview.Options.UseForeColor = True
        Me.GridView_FicheroPanelMedico.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView_FicheroPanelMedico.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView_FicheroPanelMedico.Appearance.Row.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.Row.Options.UseForeColor = True
        Me.GridView_FicheroPanelMedico.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView_FicheroPanelMedico.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_FicheroPanelMedico.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView_FicheroPanelMedico.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_FicheroPanelMedico.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView_FicheroPanelMedico.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFicheroVersionFichero, Me.colFicheroNombremedico, Me.colFicheroEspecialidad, Me.colFicheroCorreo, Me.colFicheroDireccion, Me.colFicheroPoblacion, Me.colcolaborador, Me.colfuncion_colaborador, Me.colsupervisor, Me.colFicheroDecil, Me.colFicheroQuintil, Me.colFicheroCuartil, Me.colFicheroTipovisitado, Me.colFicheroFrecuencia})
        Me.GridView_FicheroPanelMedico.CustomizationFormBounds = New System.Drawing.Rectangle(1662, 699, 258, 229)
        GridFormatRule1.Column = Me.colFicheroQuintil
        GridFormatRule1.ColumnApplyTo = Me.colFicheroQuintil
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleIconSet1.AllowAnimation = DevExpress.Utils.DefaultBoolean.[True]
        FormatConditionIconSet1.CategoryName = "Ratings"
        FormatConditionIconSetIcon1.PredefinedName = "Rating5_1.png"
        FormatConditionIconSetIcon1.Value = New Decimal(New Integer() {80, 0, 0, 0})
        FormatConditionIconSetIcon1.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon2.PredefinedName = "Rating5_2.png"
        FormatConditionIconSetIcon2.Value = New Decimal(New Integer() {60, 0, 0, 0})
        FormatConditionIconSetIcon2.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon3.PredefinedName = "Rating5_3.png"
        FormatConditionIconSetIcon3.Value = New Decimal(New Integer() {40, 0, 0, 0})
        FormatConditionIconSetIcon3.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon4.PredefinedName = "Rating5_4.png"
        FormatConditionIconSetIcon4.Value = New Decimal(New Integer() {20, 0, 0, 0})
        FormatConditionIconSetIcon4.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon5.PredefinedName = "Rating5_5.png"
        FormatConditionIconSetIcon5.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon1)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon2)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon3)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon4)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon5)
        FormatConditionIconSet1.Name = "Ratings5"
        FormatConditionIconSet1.ValueType = DevExpress.XtraEditors.FormatConditionValueType.Percent
        FormatConditionRuleIconSet1.IconSet = FormatConditionIconSet1
        GridFormatRule1.Rule = FormatConditionRuleIconSet1
        GridFormatRule2.Column = Me.colFicheroCuartil
        GridFormatRule2.ColumnApplyTo = Me.colFicheroCuartil
        GridFormatRule2.Name = "Format1"
        FormatConditionIconSet2.CategoryName = "Ratings"
        FormatConditionIconSetIcon6.PredefinedName = "Rating4_1.png"
        FormatConditionIconSetIcon6.Value = New Decimal(New Integer() {75, 0, 0, 0})
        FormatConditionIconSetIcon6.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon7.PredefinedName = "Rating4_2.png"
        FormatConditionIconSetIcon7.Value = New Decimal(New Integer() {50, 0, 0, 0})
        FormatConditionIconSetIcon7.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon8.PredefinedName = "Rating4_3.png"
        FormatConditionIconSetIcon8.Value = New Decimal(New Integer() {25, 0, 0, 0})
        FormatConditionIconSetIcon8.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon9.PredefinedName = "Rating4_4.png"
        FormatConditionIconSetIcon9.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSet2.Icons.Add(FormatConditionIconSetIcon6)
        FormatConditionIconSet2.Icons.Add(FormatConditionIconSetIcon7)
        FormatConditionIconSet2.Icons.Add(FormatConditionIconSetIcon8)
        FormatConditionIconSet2.Icons.Add(FormatConditionIconSetIcon9)
        FormatConditionIconSet2.Name = "Ratings4"
        FormatConditionIconSet2.ValueType = DevExpress.XtraEditors.FormatConditionValueType.Percent
        FormatConditionRuleIconSet2.IconSet = FormatConditionIconSet2
        GridFormatRule2.Rule = FormatConditionRuleIconSet2
        Me.GridView_FicheroPanelMedico.FormatRules.Add(GridFormatRule1)
        Me.GridView_FicheroPanelMedico.FormatRules.Add(GridFormatRule2)
        Me.GridView_FicheroPanelMedico.GridControl = Me.GridControl_FicheroPanelMedico
        Me.GridView_FicheroPanelMedico.GroupCount = 4
        Me.GridView_FicheroPanelMedico.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "nombre_medico", Nothing, " (tiene {0} contactos asignados)")})
        Me.GridView_FicheroPanelMedico.Name = "GridView_FicheroPanelMedico"
        Me.GridView_FicheroPanelMedico.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView_FicheroPanelMedico.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView_FicheroPanelMedico.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView_FicheroPanelMedico.OptionsView.EnableAppearanceOddRow = True
        Me.GridView_FicheroPanelMedico.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFicheroVersionFichero, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colsupervisor, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colcolaborador, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFicheroTipovisitado, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFicheroQuintil, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFicheroCuartil, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colFicheroVersionFichero
        '
        Me.colFicheroVersionFichero.Caption = "Versión fichero"
        Me.colFicheroVersionFichero.ColumnEdit = Me.RepositoryItemSearchLookUpEdit1
        Me.colFicheroVersionFichero.FieldName = "cod_fichero"
        Me.colFicheroVersionFichero.Name = "colFicheroVersionFichero"
        '
        'RepositoryItemSearchLookUpEdit1
        '
        Me.RepositoryItemSearchLookUpEdit1.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit1.DataSource = Me.VFICHEROBindingSource1
        Me.RepositoryItemSearchLookUpEdit1.DisplayMember = "nombre_completo"
        Me.RepositoryItemSearchLookUpEdit1.Name = "RepositoryItemSearchLookUpEdit1"
        Me.RepositoryItemSearchLookUpEdit1.PopupView = Me.RepositoryItemSearchLookUpEdit1View
        Me.RepositoryItemSearchLookUpEdit1.ValueMember = "cod_fichero"
        '
        'VFICHEROBindingSource1
        '
        Me.VFICHEROBindingSource1.DataMember = "V_FICHERO"
        Me.VFICHEROBindingSource1.DataSource = Me.DS_V_FICHEROS
        '
        'DS_V_FICHEROS
        '
        Me.DS_V_FICHEROS.DataSetName = "DS_V_FICHEROS"
        Me.DS_V_FICHEROS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_fichero, Me.coldescripcion, Me.colnombre_completo, Me.colvalido_desde, Me.colvalido_hasta, Me.colvigente})
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colcod_fichero
        '
        Me.colcod_fichero.FieldName = "cod_fichero"
        Me.colcod_fichero.Name = "colcod_fichero"
        Me.colcod_fichero.Visible = True
        Me.colcod_fichero.VisibleIndex = 0
        '
        'coldescripcion
        '
        Me.coldescripcion.FieldName = "descripcion"
        Me.coldescripcion.Name = "coldescripcion"
        Me.coldescripcion.Visible = True
        Me.coldescripcion.VisibleIndex = 1
        '
        'colnombre_completo
        '
        Me.colnombre_completo.FieldName = "nombre_completo"
        Me.colnombre_completo.Name = "colnombre_completo"
        Me.colnombre_completo.Visible = True
        Me.colnombre_completo.VisibleIndex = 2
        '
        'colvalido_desde
        '
        Me.colvalido_desde.FieldName = "valido_desde"
        Me.colvalido_desde.Name = "colvalido_desde"
        Me.colvalido_desde.Visible = True
        Me.colvalido_desde.VisibleIndex = 3
        '
        'colvalido_hasta
        '
        Me.colvalido_hasta.FieldName = "valido_hasta"
        Me.colvalido_hasta.Name = "colvalido_hasta"
        Me.colvalido_hasta.Visible = True
        Me.colvalido_hasta.VisibleIndex = 4
        '
        'colvigente
        '
        Me.colvigente.FieldName = "vigente"
        Me.colvigente.Name = "colvigente"
        Me.colvigente.Visible = True
        Me.colvigente.VisibleIndex = 5
        '
        'colFicheroNombremedico
        '
        Me.colFicheroNombremedico.Caption = "Médico/Farm./PV/PDC"
        Me.colFicheroNombremedico.CustomizationCaption = "Médico/Farm./PV/PDC"
        Me.colFicheroNombremedico.FieldName = "nombre_medico"
        Me.colFicheroNombremedico.Name = "colFicheroNombremedico"
        Me.colFicheroNombremedico.Visible = True
        Me.colFicheroNombremedico.VisibleIndex = 0
        Me.colFicheroNombremedico.Width = 490
        '
        'colFicheroEspecialidad
        '
        Me.colFicheroEspecialidad.Caption = "Especialidad"
        Me.colFicheroEspecialidad.CustomizationCaption = "Especialidad"
        Me.colFicheroEspecialidad.FieldName = "especialidad"
        Me.colFicheroEspecialidad.Name = "colFicheroEspecialidad"
        Me.colFicheroEspecialidad.Visible = True
        Me.colFicheroEspecialidad.VisibleIndex = 1
        Me.colFicheroEspecialidad.Width = 173
        '
        'colFicheroCorreo
        '
        Me.colFicheroCorreo.Caption = "Email"
        Me.colFicheroCorreo.FieldName = "correo"
        Me.colFicheroCorreo.Name = "colFicheroCorreo"
        Me.colFicheroCorreo.Width = 46
        '
        'colFicheroDireccion
        '
        Me.colFicheroDireccion.Caption = "Dirección"
        Me.colFicheroDireccion.FieldName = "direccion"
        Me.colFicheroDireccion.Name = "colFicheroDireccion"
        Me.colFicheroDireccion.Width = 89
        '
        'colFicheroPoblacion
        '
        Me.colFicheroPoblacion.Caption = "Población"
        Me.colFicheroPoblacion.FieldName = "poblacion"
        Me.colFicheroPoblacion.Name = "colFicheroPoblacion"
        Me.colFicheroPoblacion.Visible = True
        Me.colFicheroPoblacion.VisibleIndex = 2
        Me.colFicheroPoblacion.Width = 312
        '
        'colcolaborador
        '
        Me.colcolaborador.Caption = "Colaborador"
        Me.colcolaborador.CustomizationCaption = "Colaborador"
        Me.colcolaborador.FieldName = "colaborador"
        Me.colcolaborador.Name = "colcolaborador"
        Me.colcolaborador.Visible = True
        Me.colcolaborador.VisibleIndex = 1
        Me.colcolaborador.Width = 162
        '
        'colfuncion_colaborador
        '
        Me.colfuncion_colaborador.Caption = "Función colaborador"
        Me.colfuncion_colaborador.CustomizationCaption = "Función colaborador"
        Me.colfuncion_colaborador.FieldName = "funcion_colaborador"
        Me.colfuncion_colaborador.Name = "colfuncion_colaborador"
        Me.colfuncion_colaborador.Width = 201
        '
        'colsupervisor
        '
        Me.colsupervisor.Caption = "Supervisor"
        Me.colsupervisor.FieldName = "supervisor"
        Me.colsupervisor.Name = "colsupervisor"
        Me.colsupervisor.Width = 160
        '
        'colFicheroDecil
        '
        Me.colFicheroDecil.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colFicheroDecil.AppearanceCell.Options.UseBackColor = True
        Me.colFicheroDecil.Caption = "Potencial (Decil) [RX/Ventas]"
        Me.colFicheroDecil.DisplayFormat.FormatString = "p2"
        Me.colFicheroDecil.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFicheroDecil.FieldName = "ranking_decil"
        Me.colFicheroDecil.GroupFormat.FormatString = "p2"
        Me.colFicheroDecil.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFicheroDecil.Name = "colFicheroDecil"
        Me.colFicheroDecil.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colFicheroDecil.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colFicheroDecil.Visible = True
        Me.colFicheroDecil.VisibleIndex = 5
        Me.colFicheroDecil.Width = 183
        '
        'colFicheroTipovisitado
        '
        Me.colFicheroTipovisitado.Caption = "Tipo Visitado"
        Me.colFicheroTipovisitado.FieldName = "tipo_visitado"
        Me.colFicheroTipovisitado.Name = "colFicheroTipovisitado"
        Me.colFicheroTipovisitado.Visible = True
        Me.colFicheroTipovisitado.VisibleIndex = 7
        Me.colFicheroTipovisitado.Width = 71
        '
        'colFicheroFrecuencia
        '
        Me.colFicheroFrecuencia.Caption = "Frecuencia"
        Me.colFicheroFrecuencia.DisplayFormat.FormatString = "n0"
        Me.colFicheroFrecuencia.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colFicheroFrecuencia.FieldName = "frecuencia"
        Me.colFicheroFrecuencia.GroupFormat.FormatString = "n0"
        Me.colFicheroFrecuencia.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colFicheroFrecuencia.Name = "colFicheroFrecuencia"
        Me.colFicheroFrecuencia.ToolTip = "Esta es la frecuencia con la que se deberá visitar a al contacto asignado al cola" &
    "borador en cada uno de los periodos o ciclos de visita."
        Me.colFicheroFrecuencia.Visible = True
        Me.colFicheroFrecuencia.VisibleIndex = 3
        Me.colFicheroFrecuencia.Width = 99
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        '
        'RepositoryItemPopupContainerEdit1
        '
        Me.RepositoryItemPopupContainerEdit1.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit1.Name = "RepositoryItemPopupContainerEdit1"
        '
        'RepositoryItemCheckedComboBoxEdit91
        '
        Me.RepositoryItemCheckedComboBoxEdit91.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit91.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit91.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit91.Name = "RepositoryItemCheckedComboBoxEdit91"
        Me.RepositoryItemCheckedComboBoxEdit91.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit92
        '
        Me.RepositoryItemCheckedComboBoxEdit92.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit92.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit92.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit92.Name = "RepositoryItemCheckedComboBoxEdit92"
        Me.RepositoryItemCheckedComboBoxEdit92.ValueMember = "distribuidor"
        '
        'RepositoryItemCheckedComboBoxEdit93
        '
        Me.RepositoryItemCheckedComboBoxEdit93.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit93.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit93.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit93.Name = "RepositoryItemCheckedComboBoxEdit93"
        Me.RepositoryItemCheckedComboBoxEdit93.ValueMember = "POBL_COD"
        '
        'RepositoryItemCheckedComboBoxEdit121
        '
        Me.RepositoryItemCheckedComboBoxEdit121.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit121.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit121.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit121.Name = "RepositoryItemCheckedComboBoxEdit121"
        Me.RepositoryItemCheckedComboBoxEdit121.ValueMember = "COD_LINEA"
        '
        'RepositoryItemCheckedComboBoxEdit122
        '
        Me.RepositoryItemCheckedComboBoxEdit122.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit122.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit122.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit122.Name = "RepositoryItemCheckedComboBoxEdit122"
        Me.RepositoryItemCheckedComboBoxEdit122.ValueMember = "CODIGO"
        '
        'RepositoryItemComboBox3
        '
        Me.RepositoryItemComboBox3.AutoHeight = False
        Me.RepositoryItemComboBox3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox3.Items.AddRange(New Object() {"2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
        Me.RepositoryItemComboBox3.Name = "RepositoryItemComboBox3"
        '
        'RepositoryItemCheckedComboBoxEdit123
        '
        Me.RepositoryItemCheckedComboBoxEdit123.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit123.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit123.DisplayMember = "presentacion"
        Me.RepositoryItemCheckedComboBoxEdit123.Name = "RepositoryItemCheckedComboBoxEdit123"
        Me.RepositoryItemCheckedComboBoxEdit123.ValueMember = "cod_presentacion"
        '
        'RepositoryItemCheckedComboBoxEdit124
        '
        Me.RepositoryItemCheckedComboBoxEdit124.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit124.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit124.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit124.Name = "RepositoryItemCheckedComboBoxEdit124"
        Me.RepositoryItemCheckedComboBoxEdit124.ValueMember = "COD_LINEA"
        '
        'RepositoryItemCheckedComboBoxEdit125
        '
        Me.RepositoryItemCheckedComboBoxEdit125.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit125.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit125.DisplayMember = "COD_SEG_AUDITORIA_MDO"
        Me.RepositoryItemCheckedComboBoxEdit125.Name = "RepositoryItemCheckedComboBoxEdit125"
        Me.RepositoryItemCheckedComboBoxEdit125.ValueMember = "COD_SEG"
        '
        'RepositoryItemGridLookUpEdit11
        '
        Me.RepositoryItemGridLookUpEdit11.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit11.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit11.DisplayMember = "presentacion"
        Me.RepositoryItemGridLookUpEdit11.Name = "RepositoryItemGridLookUpEdit11"
        Me.RepositoryItemGridLookUpEdit11.PopupView = Me.GridView5
        Me.RepositoryItemGridLookUpEdit11.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit11.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit11.ValueMember = "cod_presentacion"
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn32})
        Me.GridView5.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView5.OptionsView.ShowGroupPanel = False
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Presentación"
        Me.GridColumn32.FieldName = "presentacion"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.ReadOnly = True
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 0
        '
        'RepositoryItemCheckedComboBoxEdit10
        '
        Me.RepositoryItemCheckedComboBoxEdit10.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit10.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit10.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit10.Name = "RepositoryItemCheckedComboBoxEdit10"
        Me.RepositoryItemCheckedComboBoxEdit10.ValueMember = "POBL_COD"
        '
        'RepositoryItemCheckedComboBoxEdit11
        '
        Me.RepositoryItemCheckedComboBoxEdit11.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit11.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit11.DisplayMember = "brick"
        Me.RepositoryItemCheckedComboBoxEdit11.Name = "RepositoryItemCheckedComboBoxEdit11"
        Me.RepositoryItemCheckedComboBoxEdit11.ValueMember = "cod_brick"
        '
        'FluentFormDefaultManager1
        '
        Me.FluentFormDefaultManager1.Form = Me
        '
        'AccordionControlFichero
        '
        Me.AccordionControlFichero.Dock = System.Windows.Forms.DockStyle.Left
        Me.AccordionControlFichero.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElement1})
        Me.AccordionControlFichero.Location = New System.Drawing.Point(0, 0)
        Me.AccordionControlFichero.Margin = New System.Windows.Forms.Padding(2)
        Me.AccordionControlFichero.Name = "AccordionControlFichero"
        Me.AccordionControlFichero.ScrollBarMode = DevExpress.XtraBars.Navigation.ScrollBarMode.Touch
        Me.AccordionControlFichero.Size = New System.Drawing.Size(203, 844)
        Me.AccordionControlFichero.TabIndex = 1
        Me.AccordionControlFichero.ViewType = DevExpress.XtraBars.Navigation.AccordionControlViewType.HamburgerMenu
        '
        'AccordionControlElement1
        '
        Me.AccordionControlElement1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElementListadoFichero})
        Me.AccordionControlElement1.Expanded = True
        Me.AccordionControlElement1.Name = "AccordionControlElement1"
        Me.AccordionControlElement1.Text = "Versiones de fichero"
        '
        'AccordionControlElementListadoFichero
        '
        Me.AccordionControlElementListadoFichero.Expanded = True
        Me.AccordionControlElementListadoFichero.ImageOptions.SvgImage = My.Resources.Resources.reviewers
        Me.AccordionControlElementListadoFichero.Name = "AccordionControlElementListadoFichero"
        Me.AccordionControlElementListadoFichero.Text = "Ficheros históricos"
        '
        'prn_ImpresionInformes
        '
        Me.prn_ImpresionInformes.Links.AddRange(New Object() {Me.PrintableComponentLinkGridControl_FicheroPanelMedico})
        '
        'PrintableComponentLinkGridControl_FicheroPanelMedico
        '
        Me.PrintableComponentLinkGridControl_FicheroPanelMedico.Component = Me.GridControl_FicheroPanelMedico
        Me.PrintableComponentLinkGridControl_FicheroPanelMedico.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.PrintableComponentLinkGridControl_FicheroPanelMedico.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'V_APP_FICHERO_MEDICOTableAdapter
        '
        Me.V_APP_FICHERO_MEDICOTableAdapter.ClearBeforeFill = True
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarButtonItemRefreshData, Me.BarButtonItemSetearPeriodoVigente, Me.BarButtonItemSaveData, Me.BarButtonItemImprimir, Me.BarButtonItemGestionCiclosFichero})
        Me.RibbonControl1.Location = New System.Drawing.Point(203, 0)
        Me.RibbonControl1.MaxItemId = 6
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.Size = New System.Drawing.Size(1490, 148)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'BarButtonItemRefreshData
        '
        Me.BarButtonItemRefreshData.Caption = "Refrescar Información"
        Me.BarButtonItemRefreshData.Id = 1
        Me.BarButtonItemRefreshData.ImageOptions.SvgImage = My.Resources.Resources.refreshallpivottable
        Me.BarButtonItemRefreshData.Name = "BarButtonItemRefreshData"
        '
        'BarButtonItemSetearPeriodoVigente
        '
        Me.BarButtonItemSetearPeriodoVigente.Caption = "Establecer periodo vigente"
        Me.BarButtonItemSetearPeriodoVigente.Id = 2
        Me.BarButtonItemSetearPeriodoVigente.ImageOptions.SvgImage = My.Resources.Resources.insertdatafield
        Me.BarButtonItemSetearPeriodoVigente.Name = "BarButtonItemSetearPeriodoVigente"
        '
        'BarButtonItemSaveData
        '
        Me.BarButtonItemSaveData.Caption = "Grabar Información"
        Me.BarButtonItemSaveData.Id = 3
        Me.BarButtonItemSaveData.ImageOptions.SvgImage = My.Resources.Resources.save2
        Me.BarButtonItemSaveData.Name = "BarButtonItemSaveData"
        '
        'BarButtonItemImprimir
        '
        Me.BarButtonItemImprimir.Caption = "Imprimir"
        Me.BarButtonItemImprimir.Id = 4
        Me.BarButtonItemImprimir.ImageOptions.SvgImage = My.Resources.Resources.print
        Me.BarButtonItemImprimir.Name = "BarButtonItemImprimir"
        '
        'BarButtonItemGestionCiclosFichero
        '
        Me.BarButtonItemGestionCiclosFichero.Caption = "Gestionar ciclos fichero"
        Me.BarButtonItemGestionCiclosFichero.Id = 5
        Me.BarButtonItemGestionCiclosFichero.ImageOptions.Image = My.Resources.Resources.adateoccurring_16x16
        Me.BarButtonItemGestionCiclosFichero.ImageOptions.LargeImage = My.Resources.Resources.adateoccurring_32x32
        Me.BarButtonItemGestionCiclosFichero.Name = "BarButtonItemGestionCiclosFichero"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Opciones"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItemRefreshData)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItemGestionCiclosFichero)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItemSetearPeriodoVigente)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItemImprimir, True)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Opciones"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(203, 821)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1490, 23)
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'V_FICHEROTableAdapter
        '
        Me.V_FICHEROTableAdapter.ClearBeforeFill = True
        '
        'frmGestionFicherosPanelyCiclos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1693, 844)
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.AccordionControlFichero)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmGestionFicherosPanelyCiclos"
        Me.NavigationControl = Me.AccordionControlFichero
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Gestión de paneles de ficheros de visita para la FFVV"
        Me.FluentDesignFormContainer1.ResumeLayout(False)
        CType(Me.GridControl_FicheroPanelMedico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPFICHEROMEDICOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_APP_FICHERO_MEDICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView_FicheroPanelMedico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VFICHEROBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_FICHEROS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VFICHEROBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FluentFormDefaultManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccordionControlFichero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FluentDesignFormContainer1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer
    Friend WithEvents AccordionControlFichero As DevExpress.XtraBars.Navigation.AccordionControl
    Friend WithEvents AccordionControlElement1 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents FluentFormDefaultManager1 As DevExpress.XtraBars.FluentDesignSystem.FluentFormDefaultManager
    Friend WithEvents GridControl_FicheroPanelMedico As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView_FicheroPanelMedico As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colFicheroVersionFichero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFicheroNombremedico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFicheroEspecialidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFicheroCorreo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFicheroDireccion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFicheroPoblacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcolaborador As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfuncion_colaborador As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsupervisor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFicheroDecil As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFicheroQuintil As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFicheroCuartil As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFicheroTipovisitado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFicheroFrecuencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemPopupContainerEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit91 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit92 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit93 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit121 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit122 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemComboBox3 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemCheckedComboBoxEdit123 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit124 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit125 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemGridLookUpEdit11 As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckedComboBoxEdit10 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit11 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents prn_ImpresionInformes As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLinkGridControl_FicheroPanelMedico As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents VAPPFICHEROMEDICOBindingSource As BindingSource
    Friend WithEvents DS_V_APP_FICHERO_MEDICO As Global.Pharma360.DS_V_APP_FICHERO_MEDICO
    Friend WithEvents V_APP_FICHERO_MEDICOTableAdapter As Global.Pharma360.DS_V_APP_FICHERO_MEDICOTableAdapters.V_APP_FICHERO_MEDICOTableAdapter
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents AccordionControlElementListadoFichero As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents RepositoryItemSearchLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents VFICHEROBindingSource As BindingSource
    Friend WithEvents BarButtonItemRefreshData As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemSetearPeriodoVigente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemSaveData As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemImprimir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DS_V_FICHEROS As Global.Pharma360.DS_V_FICHEROS
    Friend WithEvents VFICHEROBindingSource1 As BindingSource
    Friend WithEvents V_FICHEROTableAdapter As Global.Pharma360.DS_V_FICHEROSTableAdapters.V_FICHEROTableAdapter
    Friend WithEvents colcod_fichero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnombre_completo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalido_desde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalido_hasta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvigente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItemGestionCiclosFichero As DevExpress.XtraBars.BarButtonItem
End Class
