Partial Class frmAdministracionPlanExclusion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdministracionPlanExclusion))
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition4 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.MasterDetailExclusionesDataSet = New Pharma360.MasterDetailExclusionesDataSet()
        Me.T_PLANEXCLUSION_ITEMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_PLANEXCLUSION_ITEMSTableAdapter = New Pharma360.MasterDetailExclusionesDataSetTableAdapters.T_PLANEXCLUSION_ITEMSTableAdapter()
        Me.TableAdapterManager = New Pharma360.MasterDetailExclusionesDataSetTableAdapters.TableAdapterManager()
        Me.T_PLANEXCLUSION_ITEMS_DETTableAdapter = New Pharma360.MasterDetailExclusionesDataSetTableAdapters.T_PLANEXCLUSION_ITEMS_DETTableAdapter()
        Me.T_PLANEXCLUSION_ITEMS_DETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TITEMSBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemsDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemsDataSet = New Pharma360.ItemsDataSet()
        Me.TITEMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_ITEMSTableAdapter = New Pharma360.ItemsDataSetTableAdapters.T_ITEMSTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnCopiar = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txb_copiaplanExclusionOrigen = New System.Windows.Forms.TextBox()
        Me.txb_copiaplanExclusionDestino = New System.Windows.Forms.TextBox()
        Me.BindingPesosPorcentuales = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.btnGrabaCabeceraPlanExclusion = New System.Windows.Forms.ToolStripButton()
        Me.GridControlControlPlanesExclusionItemsaExcluir = New DevExpress.XtraGrid.GridControl()
        Me.FKTPLANEXCCODE5555A4F4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView_planescomerciales_tabla = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCOD_EXCLUSION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colITEM_COD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckedComboBoxEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.colMOTIVO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox14 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemPopupContainerEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.RepositoryItemCheckedComboBoxEdit11 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit10 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemPopupContainerEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.RepositoryItemCheckedComboBoxEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemGridLookUpEdit_linea = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.RepositoryItemGridLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemGridLookUpEditColaborador = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemGridLookUpEdit_Poblacion = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemCheckedComboBoxEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BindingNavigator8 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton50 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel8 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton51 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton52 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton53 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox8 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton54 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton55 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton56 = New System.Windows.Forms.ToolStripButton()
        Me.btngrabarDetallePlanExclusion = New System.Windows.Forms.ToolStripButton()
        Me.GridControlPlanesExclusion = New DevExpress.XtraGrid.GridControl()
        Me.GridViewControlPlanesExclusion = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCOD_EXCLUSION1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVERSION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDESCRIPCION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox3 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemPopupContainerEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.RepositoryItemCheckedComboBoxEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit8 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemPopupContainerEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.RepositoryItemCheckedComboBoxEdit9 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit12 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemGridLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemGridLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemComboBox4 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemGridLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemGridLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemTextEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemCheckedComboBoxEdit13 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit14 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemGridLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GridView9 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemComboBox5 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemCheckedComboBoxEdit15 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemTextEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemCheckedComboBoxEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.SplitContainerControlPlanesExclusion = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControlPlanesExclusion_A = New DevExpress.XtraEditors.SplitContainerControl()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CType(Me.MasterDetailExclusionesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_PLANEXCLUSION_ITEMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_PLANEXCLUSION_ITEMS_DETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TITEMSBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TITEMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.BindingPesosPorcentuales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingPesosPorcentuales.SuspendLayout()
        CType(Me.GridControlControlPlanesExclusionItemsaExcluir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKTPLANEXCCODE5555A4F4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_planescomerciales_tabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit_linea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEditColaborador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit_Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator8.SuspendLayout()
        CType(Me.GridControlPlanesExclusion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewControlPlanesExclusion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPlanesExclusion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPlanesExclusion.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPlanesExclusion.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlPlanesExclusion.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPlanesExclusion.Panel2.SuspendLayout()
        Me.SplitContainerControlPlanesExclusion.SuspendLayout()
        CType(Me.SplitContainerControlPlanesExclusion_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPlanesExclusion_A.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPlanesExclusion_A.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlPlanesExclusion_A.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPlanesExclusion_A.Panel2.SuspendLayout()
        Me.SplitContainerControlPlanesExclusion_A.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(575, 15)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(146, 13)
        Label3.TabIndex = 15
        Label3.Text = "Nuevo código plan exclusión:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(342, 15)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(162, 13)
        Label4.TabIndex = 18
        Label4.Text = "Código plan exclusión existente:"
        '
        'MasterDetailExclusionesDataSet
        '
        Me.MasterDetailExclusionesDataSet.DataSetName = "MasterDetailExclusionesDataSet"
        Me.MasterDetailExclusionesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_PLANEXCLUSION_ITEMSBindingSource
        '
        Me.T_PLANEXCLUSION_ITEMSBindingSource.DataMember = "T_PLANEXCLUSION_ITEMS"
        Me.T_PLANEXCLUSION_ITEMSBindingSource.DataSource = Me.MasterDetailExclusionesDataSet
        '
        'T_PLANEXCLUSION_ITEMSTableAdapter
        '
        Me.T_PLANEXCLUSION_ITEMSTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.T_PLANEXCLUSION_ITEMS_DETTableAdapter = Me.T_PLANEXCLUSION_ITEMS_DETTableAdapter
        Me.TableAdapterManager.T_PLANEXCLUSION_ITEMSTableAdapter = Me.T_PLANEXCLUSION_ITEMSTableAdapter
        Me.TableAdapterManager.UpdateOrder = Pharma360.MasterDetailExclusionesDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'T_PLANEXCLUSION_ITEMS_DETTableAdapter
        '
        Me.T_PLANEXCLUSION_ITEMS_DETTableAdapter.ClearBeforeFill = True
        '
        'T_PLANEXCLUSION_ITEMS_DETBindingSource
        '
        Me.T_PLANEXCLUSION_ITEMS_DETBindingSource.DataMember = "FK__T_PLANEXC__COD_E__5555A4F4"
        Me.T_PLANEXCLUSION_ITEMS_DETBindingSource.DataSource = Me.T_PLANEXCLUSION_ITEMSBindingSource
        '
        'TITEMSBindingSource1
        '
        Me.TITEMSBindingSource1.DataMember = "T_ITEMS"
        Me.TITEMSBindingSource1.DataSource = Me.ItemsDataSetBindingSource
        '
        'ItemsDataSetBindingSource
        '
        Me.ItemsDataSetBindingSource.DataSource = Me.ItemsDataSet
        Me.ItemsDataSetBindingSource.Position = 0
        '
        'ItemsDataSet
        '
        Me.ItemsDataSet.DataSetName = "ItemsDataSet"
        Me.ItemsDataSet.EnforceConstraints = False
        Me.ItemsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TITEMSBindingSource
        '
        Me.TITEMSBindingSource.DataMember = "T_ITEMS"
        Me.TITEMSBindingSource.DataSource = Me.ItemsDataSetBindingSource
        '
        'T_ITEMSTableAdapter
        '
        Me.T_ITEMSTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label1.Location = New System.Drawing.Point(511, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(165, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "PLANES DE EXCLUSION"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label2.Location = New System.Drawing.Point(531, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "ITEMS A EXCLUIR"
        '
        'btnCopiar
        '
        Me.btnCopiar.Image = My.Resources.Resources.duplicarplan
        Me.btnCopiar.Location = New System.Drawing.Point(823, 11)
        Me.btnCopiar.Name = "btnCopiar"
        Me.btnCopiar.Size = New System.Drawing.Size(55, 54)
        Me.btnCopiar.TabIndex = 13
        Me.btnCopiar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCopiar.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Me.txb_copiaplanExclusionOrigen)
        Me.GroupBox1.Controls.Add(Me.txb_copiaplanExclusionDestino)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.btnCopiar)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1188, 73)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Duplicar Plan Exclusión"
        '
        'txb_copiaplanExclusionOrigen
        '
        Me.txb_copiaplanExclusionOrigen.Location = New System.Drawing.Point(373, 32)
        Me.txb_copiaplanExclusionOrigen.Name = "txb_copiaplanExclusionOrigen"
        Me.txb_copiaplanExclusionOrigen.Size = New System.Drawing.Size(101, 21)
        Me.txb_copiaplanExclusionOrigen.TabIndex = 17
        '
        'txb_copiaplanExclusionDestino
        '
        Me.txb_copiaplanExclusionDestino.Location = New System.Drawing.Point(598, 32)
        Me.txb_copiaplanExclusionDestino.Name = "txb_copiaplanExclusionDestino"
        Me.txb_copiaplanExclusionDestino.Size = New System.Drawing.Size(101, 21)
        Me.txb_copiaplanExclusionDestino.TabIndex = 16
        '
        'BindingPesosPorcentuales
        '
        Me.BindingPesosPorcentuales.AddNewItem = Me.ToolStripButton1
        Me.BindingPesosPorcentuales.BindingSource = Me.T_PLANEXCLUSION_ITEMSBindingSource
        Me.BindingPesosPorcentuales.CountItem = Me.ToolStripLabel1
        Me.BindingPesosPorcentuales.DeleteItem = Me.ToolStripButton2
        Me.BindingPesosPorcentuales.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingPesosPorcentuales.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton7, Me.btnGrabaCabeceraPlanExclusion})
        Me.BindingPesosPorcentuales.Location = New System.Drawing.Point(19, 3)
        Me.BindingPesosPorcentuales.MoveFirstItem = Me.ToolStripButton3
        Me.BindingPesosPorcentuales.MoveLastItem = Me.ToolStripButton6
        Me.BindingPesosPorcentuales.MoveNextItem = Me.ToolStripButton5
        Me.BindingPesosPorcentuales.MovePreviousItem = Me.ToolStripButton4
        Me.BindingPesosPorcentuales.Name = "BindingPesosPorcentuales"
        Me.BindingPesosPorcentuales.PositionItem = Me.ToolStripTextBox1
        Me.BindingPesosPorcentuales.Size = New System.Drawing.Size(280, 25)
        Me.BindingPesosPorcentuales.TabIndex = 78
        Me.BindingPesosPorcentuales.Text = "BindingNavigator1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Add new"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(37, 22)
        Me.ToolStripLabel1.Text = "de {0}"
        Me.ToolStripLabel1.ToolTipText = "Total number of items"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Delete"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Move first"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Move previous"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Current position"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Move next"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Move last"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "ToolStripButton1"
        '
        'btnGrabaCabeceraPlanExclusion
        '
        Me.btnGrabaCabeceraPlanExclusion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabaCabeceraPlanExclusion.Image = CType(resources.GetObject("btnGrabaCabeceraPlanExclusion.Image"), System.Drawing.Image)
        Me.btnGrabaCabeceraPlanExclusion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabaCabeceraPlanExclusion.Name = "btnGrabaCabeceraPlanExclusion"
        Me.btnGrabaCabeceraPlanExclusion.Size = New System.Drawing.Size(23, 22)
        Me.btnGrabaCabeceraPlanExclusion.Text = "Grabar Información"
        Me.btnGrabaCabeceraPlanExclusion.Visible = False
        '
        'GridControlControlPlanesExclusionItemsaExcluir
        '
        Me.GridControlControlPlanesExclusionItemsaExcluir.DataSource = Me.FKTPLANEXCCODE5555A4F4BindingSource
        Me.GridControlControlPlanesExclusionItemsaExcluir.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlControlPlanesExclusionItemsaExcluir.Location = New System.Drawing.Point(0, 0)
        Me.GridControlControlPlanesExclusionItemsaExcluir.MainView = Me.DataGridView_planescomerciales_tabla
        Me.GridControlControlPlanesExclusionItemsaExcluir.Name = "GridControlControlPlanesExclusionItemsaExcluir"
        Me.GridControlControlPlanesExclusionItemsaExcluir.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox14, Me.RepositoryItemPopupContainerEdit5, Me.RepositoryItemCheckedComboBoxEdit11, Me.RepositoryItemCheckedComboBoxEdit10, Me.RepositoryItemPopupContainerEdit1, Me.RepositoryItemCheckedComboBoxEdit1, Me.RepositoryItemCheckedComboBoxEdit2, Me.RepositoryItemGridLookUpEdit_linea, Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo, Me.RepositoryItemComboBox1, Me.RepositoryItemGridLookUpEditColaborador, Me.RepositoryItemGridLookUpEdit_Poblacion, Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemCheckedComboBoxEdit3, Me.RepositoryItemCheckedComboBoxEdit4, Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo, Me.RepositoryItemComboBox2, Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo, Me.RepositoryItemTextEdit3, Me.RepositoryItemCheckedComboBoxEdit5, Me.RepositoryItemTextEdit7})
        Me.GridControlControlPlanesExclusionItemsaExcluir.Size = New System.Drawing.Size(1188, 395)
        Me.GridControlControlPlanesExclusionItemsaExcluir.TabIndex = 77
        Me.GridControlControlPlanesExclusionItemsaExcluir.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.DataGridView_planescomerciales_tabla})
        '
        'FKTPLANEXCCODE5555A4F4BindingSource
        '
        Me.FKTPLANEXCCODE5555A4F4BindingSource.DataMember = "FK__T_PLANEXC__COD_E__5555A4F4"
        Me.FKTPLANEXCCODE5555A4F4BindingSource.DataSource = Me.T_PLANEXCLUSION_ITEMSBindingSource
        '
        'DataGridView_planescomerciales_tabla
        '
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.Empty.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.DataGridView_planescomerciales_tabla.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_planescomerciales_tabla.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.DataGridView_planescomerciales_tabla.Appearance.EvenRow.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.EvenRow.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterPanel.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterPanel.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FixedLine.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.DataGridView_planescomerciales_tabla.Appearance.FocusedRow.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FocusedRow.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_planescomerciales_tabla.Appearance.FooterPanel.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FooterPanel.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupButton.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupButton.Options.UseBorderColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupButton.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupFooter.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupFooter.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupPanel.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupPanel.Options.UseFont = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupPanel.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupRow.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupRow.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DataGridView_planescomerciales_tabla.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_planescomerciales_tabla.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.HeaderPanel.Options.UseFont = True
        Me.DataGridView_planescomerciales_tabla.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.DataGridView_planescomerciales_tabla.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.HorzLine.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.DataGridView_planescomerciales_tabla.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_planescomerciales_tabla.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.DataGridView_planescomerciales_tabla.Appearance.OddRow.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.OddRow.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.DataGridView_planescomerciales_tabla.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.Preview.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.Preview.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.DataGridView_planescomerciales_tabla.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_planescomerciales_tabla.Appearance.Row.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.Row.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.DataGridView_planescomerciales_tabla.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.RowSeparator.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.DataGridView_planescomerciales_tabla.Appearance.SelectedRow.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.SelectedRow.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.VertLine.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCOD_EXCLUSION, Me.colITEM_COD, Me.colMOTIVO})
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.Red
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition1.Expression = "[PORCENTAJE_AJUSTADO]>1  Or [PORCENTAJE_AJUSTADO]<=0"
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.Aqua
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition2.Expression = "[PORCENTAJE_ORIGINAL] != [PORCENTAJE_AJUSTADO]"
        Me.DataGridView_planescomerciales_tabla.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2})
        Me.DataGridView_planescomerciales_tabla.GridControl = Me.GridControlControlPlanesExclusionItemsaExcluir
        Me.DataGridView_planescomerciales_tabla.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PORCENTAJE_ORIGINAL", Nothing, "Suma={0:p}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Average, "PORCENTAJE_ORIGINAL", Nothing, "Promedio={0:p}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PORCENTAJE_AJUSTADO", Nothing, "Suma={0:p}")})
        Me.DataGridView_planescomerciales_tabla.Name = "DataGridView_planescomerciales_tabla"
        Me.DataGridView_planescomerciales_tabla.OptionsView.EnableAppearanceEvenRow = True
        Me.DataGridView_planescomerciales_tabla.OptionsView.EnableAppearanceOddRow = True
        '
        'colCOD_EXCLUSION
        '
        Me.colCOD_EXCLUSION.Caption = "Código plan exclusión"
        Me.colCOD_EXCLUSION.ColumnEdit = Me.RepositoryItemTextEdit7
        Me.colCOD_EXCLUSION.FieldName = "COD_EXCLUSION"
        Me.colCOD_EXCLUSION.Name = "colCOD_EXCLUSION"
        Me.colCOD_EXCLUSION.Visible = True
        Me.colCOD_EXCLUSION.VisibleIndex = 0
        Me.colCOD_EXCLUSION.Width = 215
        '
        'RepositoryItemTextEdit7
        '
        Me.RepositoryItemTextEdit7.AutoHeight = False
        Me.RepositoryItemTextEdit7.Name = "RepositoryItemTextEdit7"
        Me.RepositoryItemTextEdit7.ReadOnly = True
        '
        'colITEM_COD
        '
        Me.colITEM_COD.Caption = "Ítem a excluir"
        Me.colITEM_COD.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit5
        Me.colITEM_COD.FieldName = "ITEM_COD"
        Me.colITEM_COD.Name = "colITEM_COD"
        Me.colITEM_COD.Visible = True
        Me.colITEM_COD.VisibleIndex = 1
        Me.colITEM_COD.Width = 334
        '
        'RepositoryItemCheckedComboBoxEdit5
        '
        Me.RepositoryItemCheckedComboBoxEdit5.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit5.DataSource = Me.TITEMSBindingSource1
        Me.RepositoryItemCheckedComboBoxEdit5.DisplayMember = "DESCRIPCION_COMPLETA"
        Me.RepositoryItemCheckedComboBoxEdit5.Name = "RepositoryItemCheckedComboBoxEdit5"
        Me.RepositoryItemCheckedComboBoxEdit5.ValueMember = "ITEM_COD"
        '
        'colMOTIVO
        '
        Me.colMOTIVO.Caption = "Detalle el motivo de la exclusión del Item"
        Me.colMOTIVO.FieldName = "MOTIVO"
        Me.colMOTIVO.Name = "colMOTIVO"
        Me.colMOTIVO.Visible = True
        Me.colMOTIVO.VisibleIndex = 2
        Me.colMOTIVO.Width = 619
        '
        'RepositoryItemComboBox14
        '
        Me.RepositoryItemComboBox14.AutoHeight = False
        Me.RepositoryItemComboBox14.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox14.Name = "RepositoryItemComboBox14"
        '
        'RepositoryItemPopupContainerEdit5
        '
        Me.RepositoryItemPopupContainerEdit5.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit5.Name = "RepositoryItemPopupContainerEdit5"
        '
        'RepositoryItemCheckedComboBoxEdit11
        '
        Me.RepositoryItemCheckedComboBoxEdit11.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit11.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit11.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit11.Name = "RepositoryItemCheckedComboBoxEdit11"
        Me.RepositoryItemCheckedComboBoxEdit11.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit10
        '
        Me.RepositoryItemCheckedComboBoxEdit10.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit10.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit10.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit10.Name = "RepositoryItemCheckedComboBoxEdit10"
        Me.RepositoryItemCheckedComboBoxEdit10.ValueMember = "distribuidor"
        '
        'RepositoryItemPopupContainerEdit1
        '
        Me.RepositoryItemPopupContainerEdit1.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit1.Name = "RepositoryItemPopupContainerEdit1"
        '
        'RepositoryItemCheckedComboBoxEdit1
        '
        Me.RepositoryItemCheckedComboBoxEdit1.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit1.DisplayMember = "empleado"
        Me.RepositoryItemCheckedComboBoxEdit1.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem(Nothing)})
        Me.RepositoryItemCheckedComboBoxEdit1.Name = "RepositoryItemCheckedComboBoxEdit1"
        Me.RepositoryItemCheckedComboBoxEdit1.ValueMember = "codigo"
        '
        'RepositoryItemCheckedComboBoxEdit2
        '
        Me.RepositoryItemCheckedComboBoxEdit2.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit2.DisplayMember = "DES_COMPLETA_SEGMENTO"
        Me.RepositoryItemCheckedComboBoxEdit2.Name = "RepositoryItemCheckedComboBoxEdit2"
        Me.RepositoryItemCheckedComboBoxEdit2.ValueMember = "COD_SEG"
        '
        'RepositoryItemGridLookUpEdit_linea
        '
        Me.RepositoryItemGridLookUpEdit_linea.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit_linea.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit_linea.DisplayMember = "NOMBRE"
        Me.RepositoryItemGridLookUpEdit_linea.Name = "RepositoryItemGridLookUpEdit_linea"
        Me.RepositoryItemGridLookUpEdit_linea.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.Contains
        Me.RepositoryItemGridLookUpEdit_linea.PopupView = Me.RepositoryItemGridLookUpEdit1View
        Me.RepositoryItemGridLookUpEdit_linea.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit_linea.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit_linea.ValueMember = "COD_LINEA"
        '
        'RepositoryItemGridLookUpEdit1View
        '
        Me.RepositoryItemGridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        Me.RepositoryItemGridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemGridLookUpEdit_segmentoCompetitivo
        '
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.DisplayMember = "DES_COMPLETA_PRODUCTO"
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.Name = "RepositoryItemGridLookUpEdit_segmentoCompetitivo"
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.Contains
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.PopupView = Me.RepositoryItemGridLookUpEdit2View
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.ValueMember = "COD_SEG"
        '
        'RepositoryItemGridLookUpEdit2View
        '
        Me.RepositoryItemGridLookUpEdit2View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit2View.Name = "RepositoryItemGridLookUpEdit2View"
        Me.RepositoryItemGridLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit2View.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'RepositoryItemGridLookUpEditColaborador
        '
        Me.RepositoryItemGridLookUpEditColaborador.AutoHeight = False
        Me.RepositoryItemGridLookUpEditColaborador.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEditColaborador.DisplayMember = "NOMBRE"
        Me.RepositoryItemGridLookUpEditColaborador.Name = "RepositoryItemGridLookUpEditColaborador"
        Me.RepositoryItemGridLookUpEditColaborador.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.Contains
        Me.RepositoryItemGridLookUpEditColaborador.PopupView = Me.GridView1
        Me.RepositoryItemGridLookUpEditColaborador.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEditColaborador.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEditColaborador.ValueMember = "CODIGO"
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemGridLookUpEdit_Poblacion
        '
        Me.RepositoryItemGridLookUpEdit_Poblacion.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit_Poblacion.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit_Poblacion.DisplayMember = "POBLACION"
        Me.RepositoryItemGridLookUpEdit_Poblacion.Name = "RepositoryItemGridLookUpEdit_Poblacion"
        Me.RepositoryItemGridLookUpEdit_Poblacion.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.Contains
        Me.RepositoryItemGridLookUpEdit_Poblacion.PopupView = Me.GridView2
        Me.RepositoryItemGridLookUpEdit_Poblacion.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit_Poblacion.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit_Poblacion.ValueMember = "POBL_COD"
        '
        'GridView2
        '
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatString = "p"
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEdit1.EditFormat.FormatString = "p"
        Me.RepositoryItemTextEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.DisplayFormat.FormatString = "p"
        Me.RepositoryItemTextEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEdit2.EditFormat.FormatString = "p"
        Me.RepositoryItemTextEdit2.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'RepositoryItemCheckedComboBoxEdit3
        '
        Me.RepositoryItemCheckedComboBoxEdit3.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit3.Name = "RepositoryItemCheckedComboBoxEdit3"
        '
        'RepositoryItemCheckedComboBoxEdit4
        '
        Me.RepositoryItemCheckedComboBoxEdit4.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit4.Name = "RepositoryItemCheckedComboBoxEdit4"
        '
        'RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo
        '
        Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo.DisplayMember = "DES_COMPLETA_PRODUCTO"
        Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo.Name = "RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo"
        Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo.PopupView = Me.GridView3
        Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo.ValueMember = "COD_SEG"
        '
        'GridView3
        '
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        '
        'RepositoryItemCheckedComboBoxEditSegmentoCompetitivo
        '
        Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo.DisplayMember = "DES_COMPLETA_SEGMENTO"
        Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo.Name = "RepositoryItemCheckedComboBoxEditSegmentoCompetitivo"
        Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo.ValueMember = "COD_SEG"
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.DisplayFormat.FormatString = "p2"
        Me.RepositoryItemTextEdit3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEdit3.EditFormat.FormatString = "p2"
        Me.RepositoryItemTextEdit3.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        '
        'BindingNavigator8
        '
        Me.BindingNavigator8.AddNewItem = Me.ToolStripButton50
        Me.BindingNavigator8.BindingSource = Me.FKTPLANEXCCODE5555A4F4BindingSource
        Me.BindingNavigator8.CountItem = Me.ToolStripLabel8
        Me.BindingNavigator8.DeleteItem = Me.ToolStripButton51
        Me.BindingNavigator8.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton52, Me.ToolStripButton53, Me.ToolStripSeparator22, Me.ToolStripTextBox8, Me.ToolStripLabel8, Me.ToolStripSeparator23, Me.ToolStripButton54, Me.ToolStripButton55, Me.ToolStripSeparator24, Me.ToolStripButton50, Me.ToolStripButton51, Me.ToolStripButton56, Me.btngrabarDetallePlanExclusion})
        Me.BindingNavigator8.Location = New System.Drawing.Point(20, 4)
        Me.BindingNavigator8.MoveFirstItem = Me.ToolStripButton52
        Me.BindingNavigator8.MoveLastItem = Me.ToolStripButton55
        Me.BindingNavigator8.MoveNextItem = Me.ToolStripButton54
        Me.BindingNavigator8.MovePreviousItem = Me.ToolStripButton53
        Me.BindingNavigator8.Name = "BindingNavigator8"
        Me.BindingNavigator8.PositionItem = Me.ToolStripTextBox8
        Me.BindingNavigator8.Size = New System.Drawing.Size(303, 25)
        Me.BindingNavigator8.TabIndex = 79
        Me.BindingNavigator8.Text = "BindingNavigator1"
        '
        'ToolStripButton50
        '
        Me.ToolStripButton50.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton50.Image = CType(resources.GetObject("ToolStripButton50.Image"), System.Drawing.Image)
        Me.ToolStripButton50.Name = "ToolStripButton50"
        Me.ToolStripButton50.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton50.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton50.Text = "Add new"
        '
        'ToolStripLabel8
        '
        Me.ToolStripLabel8.Name = "ToolStripLabel8"
        Me.ToolStripLabel8.Size = New System.Drawing.Size(37, 22)
        Me.ToolStripLabel8.Text = "de {0}"
        Me.ToolStripLabel8.ToolTipText = "Total number of items"
        '
        'ToolStripButton51
        '
        Me.ToolStripButton51.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton51.Image = CType(resources.GetObject("ToolStripButton51.Image"), System.Drawing.Image)
        Me.ToolStripButton51.Name = "ToolStripButton51"
        Me.ToolStripButton51.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton51.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton51.Text = "Delete"
        '
        'ToolStripButton52
        '
        Me.ToolStripButton52.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton52.Image = CType(resources.GetObject("ToolStripButton52.Image"), System.Drawing.Image)
        Me.ToolStripButton52.Name = "ToolStripButton52"
        Me.ToolStripButton52.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton52.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton52.Text = "Move first"
        '
        'ToolStripButton53
        '
        Me.ToolStripButton53.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton53.Image = CType(resources.GetObject("ToolStripButton53.Image"), System.Drawing.Image)
        Me.ToolStripButton53.Name = "ToolStripButton53"
        Me.ToolStripButton53.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton53.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton53.Text = "Move previous"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox8
        '
        Me.ToolStripTextBox8.AccessibleName = "Position"
        Me.ToolStripTextBox8.AutoSize = False
        Me.ToolStripTextBox8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox8.Name = "ToolStripTextBox8"
        Me.ToolStripTextBox8.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox8.Text = "0"
        Me.ToolStripTextBox8.ToolTipText = "Current position"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton54
        '
        Me.ToolStripButton54.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton54.Image = CType(resources.GetObject("ToolStripButton54.Image"), System.Drawing.Image)
        Me.ToolStripButton54.Name = "ToolStripButton54"
        Me.ToolStripButton54.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton54.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton54.Text = "Move next"
        '
        'ToolStripButton55
        '
        Me.ToolStripButton55.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton55.Image = CType(resources.GetObject("ToolStripButton55.Image"), System.Drawing.Image)
        Me.ToolStripButton55.Name = "ToolStripButton55"
        Me.ToolStripButton55.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton55.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton55.Text = "Move last"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton56
        '
        Me.ToolStripButton56.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton56.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton56.Name = "ToolStripButton56"
        Me.ToolStripButton56.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton56.Text = "ToolStripButton1"
        '
        'btngrabarDetallePlanExclusion
        '
        Me.btngrabarDetallePlanExclusion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btngrabarDetallePlanExclusion.Image = CType(resources.GetObject("btngrabarDetallePlanExclusion.Image"), System.Drawing.Image)
        Me.btngrabarDetallePlanExclusion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btngrabarDetallePlanExclusion.Name = "btngrabarDetallePlanExclusion"
        Me.btngrabarDetallePlanExclusion.Size = New System.Drawing.Size(23, 22)
        Me.btngrabarDetallePlanExclusion.Text = "Grabar Información"
        '
        'GridControlPlanesExclusion
        '
        Me.GridControlPlanesExclusion.DataSource = Me.T_PLANEXCLUSION_ITEMSBindingSource
        Me.GridControlPlanesExclusion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlPlanesExclusion.Location = New System.Drawing.Point(0, 0)
        Me.GridControlPlanesExclusion.MainView = Me.GridViewControlPlanesExclusion
        Me.GridControlPlanesExclusion.Name = "GridControlPlanesExclusion"
        Me.GridControlPlanesExclusion.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox3, Me.RepositoryItemPopupContainerEdit2, Me.RepositoryItemCheckedComboBoxEdit7, Me.RepositoryItemCheckedComboBoxEdit8, Me.RepositoryItemPopupContainerEdit3, Me.RepositoryItemCheckedComboBoxEdit9, Me.RepositoryItemCheckedComboBoxEdit12, Me.RepositoryItemGridLookUpEdit1, Me.RepositoryItemGridLookUpEdit2, Me.RepositoryItemComboBox4, Me.RepositoryItemGridLookUpEdit3, Me.RepositoryItemGridLookUpEdit4, Me.RepositoryItemTextEdit4, Me.RepositoryItemTextEdit5, Me.RepositoryItemCheckedComboBoxEdit13, Me.RepositoryItemCheckedComboBoxEdit14, Me.RepositoryItemGridLookUpEdit5, Me.RepositoryItemComboBox5, Me.RepositoryItemCheckedComboBoxEdit15, Me.RepositoryItemTextEdit6, Me.RepositoryItemCheckedComboBoxEdit6})
        Me.GridControlPlanesExclusion.Size = New System.Drawing.Size(1188, 286)
        Me.GridControlPlanesExclusion.TabIndex = 80
        Me.GridControlPlanesExclusion.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewControlPlanesExclusion})
        '
        'GridViewControlPlanesExclusion
        '
        Me.GridViewControlPlanesExclusion.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewControlPlanesExclusion.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewControlPlanesExclusion.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewControlPlanesExclusion.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewControlPlanesExclusion.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewControlPlanesExclusion.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewControlPlanesExclusion.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewControlPlanesExclusion.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewControlPlanesExclusion.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewControlPlanesExclusion.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewControlPlanesExclusion.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewControlPlanesExclusion.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewControlPlanesExclusion.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewControlPlanesExclusion.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewControlPlanesExclusion.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewControlPlanesExclusion.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewControlPlanesExclusion.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewControlPlanesExclusion.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewControlPlanesExclusion.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewControlPlanesExclusion.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewControlPlanesExclusion.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewControlPlanesExclusion.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewControlPlanesExclusion.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewControlPlanesExclusion.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewControlPlanesExclusion.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewControlPlanesExclusion.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewControlPlanesExclusion.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewControlPlanesExclusion.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewControlPlanesExclusion.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewControlPlanesExclusion.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewControlPlanesExclusion.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewControlPlanesExclusion.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewControlPlanesExclusion.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewControlPlanesExclusion.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewControlPlanesExclusion.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewControlPlanesExclusion.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewControlPlanesExclusion.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewControlPlanesExclusion.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewControlPlanesExclusion.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewControlPlanesExclusion.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewControlPlanesExclusion.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewControlPlanesExclusion.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewControlPlanesExclusion.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewControlPlanesExclusion.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewControlPlanesExclusion.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewControlPlanesExclusion.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewControlPlanesExclusion.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridViewControlPlanesExclusion.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewControlPlanesExclusion.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewControlPlanesExclusion.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewControlPlanesExclusion.Appearance.Row.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.Row.Options.UseForeColor = True
        Me.GridViewControlPlanesExclusion.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewControlPlanesExclusion.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewControlPlanesExclusion.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewControlPlanesExclusion.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewControlPlanesExclusion.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewControlPlanesExclusion.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCOD_EXCLUSION1, Me.colVERSION, Me.colDESCRIPCION})
        StyleFormatCondition3.Appearance.ForeColor = System.Drawing.Color.Red
        StyleFormatCondition3.Appearance.Options.UseForeColor = True
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition3.Expression = "[PORCENTAJE_AJUSTADO]>1  Or [PORCENTAJE_AJUSTADO]<=0"
        StyleFormatCondition4.Appearance.BackColor = System.Drawing.Color.Aqua
        StyleFormatCondition4.Appearance.Options.UseBackColor = True
        StyleFormatCondition4.ApplyToRow = True
        StyleFormatCondition4.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition4.Expression = "[PORCENTAJE_ORIGINAL] != [PORCENTAJE_AJUSTADO]"
        Me.GridViewControlPlanesExclusion.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition3, StyleFormatCondition4})
        Me.GridViewControlPlanesExclusion.GridControl = Me.GridControlPlanesExclusion
        Me.GridViewControlPlanesExclusion.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PORCENTAJE_ORIGINAL", Nothing, "Suma={0:p}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Average, "PORCENTAJE_ORIGINAL", Nothing, "Promedio={0:p}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PORCENTAJE_AJUSTADO", Nothing, "Suma={0:p}")})
        Me.GridViewControlPlanesExclusion.Name = "GridViewControlPlanesExclusion"
        Me.GridViewControlPlanesExclusion.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewControlPlanesExclusion.OptionsView.EnableAppearanceOddRow = True
        '
        'colCOD_EXCLUSION1
        '
        Me.colCOD_EXCLUSION1.Caption = "Código plan exclusión"
        Me.colCOD_EXCLUSION1.FieldName = "COD_EXCLUSION"
        Me.colCOD_EXCLUSION1.Name = "colCOD_EXCLUSION1"
        Me.colCOD_EXCLUSION1.Visible = True
        Me.colCOD_EXCLUSION1.VisibleIndex = 0
        Me.colCOD_EXCLUSION1.Width = 217
        '
        'colVERSION
        '
        Me.colVERSION.Caption = "Definición plan de exclusión"
        Me.colVERSION.FieldName = "VERSION"
        Me.colVERSION.Name = "colVERSION"
        Me.colVERSION.Visible = True
        Me.colVERSION.VisibleIndex = 1
        Me.colVERSION.Width = 330
        '
        'colDESCRIPCION
        '
        Me.colDESCRIPCION.Caption = "Detalle plan de exclusión"
        Me.colDESCRIPCION.FieldName = "DESCRIPCION"
        Me.colDESCRIPCION.Name = "colDESCRIPCION"
        Me.colDESCRIPCION.Visible = True
        Me.colDESCRIPCION.VisibleIndex = 2
        Me.colDESCRIPCION.Width = 621
        '
        'RepositoryItemComboBox3
        '
        Me.RepositoryItemComboBox3.AutoHeight = False
        Me.RepositoryItemComboBox3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox3.Name = "RepositoryItemComboBox3"
        '
        'RepositoryItemPopupContainerEdit2
        '
        Me.RepositoryItemPopupContainerEdit2.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit2.Name = "RepositoryItemPopupContainerEdit2"
        '
        'RepositoryItemCheckedComboBoxEdit7
        '
        Me.RepositoryItemCheckedComboBoxEdit7.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit7.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit7.Name = "RepositoryItemCheckedComboBoxEdit7"
        Me.RepositoryItemCheckedComboBoxEdit7.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit8
        '
        Me.RepositoryItemCheckedComboBoxEdit8.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit8.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit8.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit8.Name = "RepositoryItemCheckedComboBoxEdit8"
        Me.RepositoryItemCheckedComboBoxEdit8.ValueMember = "distribuidor"
        '
        'RepositoryItemPopupContainerEdit3
        '
        Me.RepositoryItemPopupContainerEdit3.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit3.Name = "RepositoryItemPopupContainerEdit3"
        '
        'RepositoryItemCheckedComboBoxEdit9
        '
        Me.RepositoryItemCheckedComboBoxEdit9.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit9.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit9.DisplayMember = "empleado"
        Me.RepositoryItemCheckedComboBoxEdit9.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem(Nothing)})
        Me.RepositoryItemCheckedComboBoxEdit9.Name = "RepositoryItemCheckedComboBoxEdit9"
        Me.RepositoryItemCheckedComboBoxEdit9.ValueMember = "codigo"
        '
        'RepositoryItemCheckedComboBoxEdit12
        '
        Me.RepositoryItemCheckedComboBoxEdit12.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit12.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit12.DisplayMember = "DES_COMPLETA_SEGMENTO"
        Me.RepositoryItemCheckedComboBoxEdit12.Name = "RepositoryItemCheckedComboBoxEdit12"
        Me.RepositoryItemCheckedComboBoxEdit12.ValueMember = "COD_SEG"
        '
        'RepositoryItemGridLookUpEdit1
        '
        Me.RepositoryItemGridLookUpEdit1.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit1.DisplayMember = "NOMBRE"
        Me.RepositoryItemGridLookUpEdit1.Name = "RepositoryItemGridLookUpEdit1"
        Me.RepositoryItemGridLookUpEdit1.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.Contains
        Me.RepositoryItemGridLookUpEdit1.PopupView = Me.GridView6
        Me.RepositoryItemGridLookUpEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit1.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit1.ValueMember = "COD_LINEA"
        '
        'GridView6
        '
        Me.GridView6.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView6.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemGridLookUpEdit2
        '
        Me.RepositoryItemGridLookUpEdit2.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit2.DisplayMember = "DES_COMPLETA_PRODUCTO"
        Me.RepositoryItemGridLookUpEdit2.Name = "RepositoryItemGridLookUpEdit2"
        Me.RepositoryItemGridLookUpEdit2.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.Contains
        Me.RepositoryItemGridLookUpEdit2.PopupView = Me.GridView7
        Me.RepositoryItemGridLookUpEdit2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit2.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit2.ValueMember = "COD_SEG"
        '
        'GridView7
        '
        Me.GridView7.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView7.Name = "GridView7"
        Me.GridView7.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView7.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemComboBox4
        '
        Me.RepositoryItemComboBox4.AutoHeight = False
        Me.RepositoryItemComboBox4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox4.Name = "RepositoryItemComboBox4"
        '
        'RepositoryItemGridLookUpEdit3
        '
        Me.RepositoryItemGridLookUpEdit3.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit3.DisplayMember = "NOMBRE"
        Me.RepositoryItemGridLookUpEdit3.Name = "RepositoryItemGridLookUpEdit3"
        Me.RepositoryItemGridLookUpEdit3.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.Contains
        Me.RepositoryItemGridLookUpEdit3.PopupView = Me.GridView5
        Me.RepositoryItemGridLookUpEdit3.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit3.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit3.ValueMember = "CODIGO"
        '
        'GridView5
        '
        Me.GridView5.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView5.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemGridLookUpEdit4
        '
        Me.RepositoryItemGridLookUpEdit4.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit4.DisplayMember = "POBLACION"
        Me.RepositoryItemGridLookUpEdit4.Name = "RepositoryItemGridLookUpEdit4"
        Me.RepositoryItemGridLookUpEdit4.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.Contains
        Me.RepositoryItemGridLookUpEdit4.PopupView = Me.GridView8
        Me.RepositoryItemGridLookUpEdit4.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit4.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit4.ValueMember = "POBL_COD"
        '
        'GridView8
        '
        Me.GridView8.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView8.Name = "GridView8"
        Me.GridView8.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView8.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemTextEdit4
        '
        Me.RepositoryItemTextEdit4.AutoHeight = False
        Me.RepositoryItemTextEdit4.DisplayFormat.FormatString = "p"
        Me.RepositoryItemTextEdit4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEdit4.EditFormat.FormatString = "p"
        Me.RepositoryItemTextEdit4.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEdit4.Name = "RepositoryItemTextEdit4"
        '
        'RepositoryItemTextEdit5
        '
        Me.RepositoryItemTextEdit5.AutoHeight = False
        Me.RepositoryItemTextEdit5.DisplayFormat.FormatString = "p"
        Me.RepositoryItemTextEdit5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEdit5.EditFormat.FormatString = "p"
        Me.RepositoryItemTextEdit5.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEdit5.Name = "RepositoryItemTextEdit5"
        '
        'RepositoryItemCheckedComboBoxEdit13
        '
        Me.RepositoryItemCheckedComboBoxEdit13.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit13.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit13.Name = "RepositoryItemCheckedComboBoxEdit13"
        '
        'RepositoryItemCheckedComboBoxEdit14
        '
        Me.RepositoryItemCheckedComboBoxEdit14.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit14.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit14.Name = "RepositoryItemCheckedComboBoxEdit14"
        '
        'RepositoryItemGridLookUpEdit5
        '
        Me.RepositoryItemGridLookUpEdit5.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit5.DisplayMember = "DES_COMPLETA_PRODUCTO"
        Me.RepositoryItemGridLookUpEdit5.Name = "RepositoryItemGridLookUpEdit5"
        Me.RepositoryItemGridLookUpEdit5.PopupView = Me.GridView9
        Me.RepositoryItemGridLookUpEdit5.ValueMember = "COD_SEG"
        '
        'GridView9
        '
        Me.GridView9.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView9.Name = "GridView9"
        Me.GridView9.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView9.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemComboBox5
        '
        Me.RepositoryItemComboBox5.AutoHeight = False
        Me.RepositoryItemComboBox5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox5.Name = "RepositoryItemComboBox5"
        '
        'RepositoryItemCheckedComboBoxEdit15
        '
        Me.RepositoryItemCheckedComboBoxEdit15.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit15.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit15.DisplayMember = "DES_COMPLETA_SEGMENTO"
        Me.RepositoryItemCheckedComboBoxEdit15.Name = "RepositoryItemCheckedComboBoxEdit15"
        Me.RepositoryItemCheckedComboBoxEdit15.ValueMember = "COD_SEG"
        '
        'RepositoryItemTextEdit6
        '
        Me.RepositoryItemTextEdit6.AutoHeight = False
        Me.RepositoryItemTextEdit6.DisplayFormat.FormatString = "p2"
        Me.RepositoryItemTextEdit6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEdit6.EditFormat.FormatString = "p2"
        Me.RepositoryItemTextEdit6.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit6.Name = "RepositoryItemTextEdit6"
        '
        'RepositoryItemCheckedComboBoxEdit6
        '
        Me.RepositoryItemCheckedComboBoxEdit6.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit6.DataSource = Me.TITEMSBindingSource1
        Me.RepositoryItemCheckedComboBoxEdit6.DisplayMember = "DESCRIPCION_COMPLETA"
        Me.RepositoryItemCheckedComboBoxEdit6.Name = "RepositoryItemCheckedComboBoxEdit6"
        Me.RepositoryItemCheckedComboBoxEdit6.ValueMember = "ITEM_COD"
        '
        'SplitContainerControlPlanesExclusion
        '
        Me.SplitContainerControlPlanesExclusion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlPlanesExclusion.Horizontal = False
        Me.SplitContainerControlPlanesExclusion.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlPlanesExclusion.Name = "SplitContainerControlPlanesExclusion"
        '
        'SplitContainerControlPlanesExclusion.Panel1
        '
        Me.SplitContainerControlPlanesExclusion.Panel1.Controls.Add(Me.SplitContainerControlPlanesExclusion_A)
        Me.SplitContainerControlPlanesExclusion.Panel1.Text = "Panel1"
        '
        'SplitContainerControlPlanesExclusion.Panel2
        '
        Me.SplitContainerControlPlanesExclusion.Panel2.Controls.Add(Me.BindingNavigator8)
        Me.SplitContainerControlPlanesExclusion.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainerControlPlanesExclusion.Panel2.Controls.Add(Me.GridControlControlPlanesExclusionItemsaExcluir)
        Me.SplitContainerControlPlanesExclusion.Panel2.Text = "Panel2"
        Me.SplitContainerControlPlanesExclusion.Size = New System.Drawing.Size(1188, 766)
        Me.SplitContainerControlPlanesExclusion.SplitterPosition = 365
        Me.SplitContainerControlPlanesExclusion.TabIndex = 81
        '
        'SplitContainerControlPlanesExclusion_A
        '
        Me.SplitContainerControlPlanesExclusion_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlPlanesExclusion_A.Horizontal = False
        Me.SplitContainerControlPlanesExclusion_A.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlPlanesExclusion_A.Name = "SplitContainerControlPlanesExclusion_A"
        '
        'SplitContainerControlPlanesExclusion_A.Panel1
        '
        Me.SplitContainerControlPlanesExclusion_A.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainerControlPlanesExclusion_A.Panel1.Text = "Panel1"
        '
        'SplitContainerControlPlanesExclusion_A.Panel2
        '
        Me.SplitContainerControlPlanesExclusion_A.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainerControlPlanesExclusion_A.Panel2.Controls.Add(Me.BindingPesosPorcentuales)
        Me.SplitContainerControlPlanesExclusion_A.Panel2.Controls.Add(Me.GridControlPlanesExclusion)
        Me.SplitContainerControlPlanesExclusion_A.Panel2.Text = "Panel2"
        Me.SplitContainerControlPlanesExclusion_A.Size = New System.Drawing.Size(1188, 365)
        Me.SplitContainerControlPlanesExclusion_A.SplitterPosition = 73
        Me.SplitContainerControlPlanesExclusion_A.TabIndex = 0
        '
        'frmAdministracionPlanExclusion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1188, 766)
        Me.Controls.Add(Me.SplitContainerControlPlanesExclusion)
        Me.MaximizeBox = False
        Me.Name = "frmAdministracionPlanExclusion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Planes Exclusión Items"
        CType(Me.MasterDetailExclusionesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_PLANEXCLUSION_ITEMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_PLANEXCLUSION_ITEMS_DETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TITEMSBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TITEMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.BindingPesosPorcentuales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingPesosPorcentuales.ResumeLayout(False)
        Me.BindingPesosPorcentuales.PerformLayout()
        CType(Me.GridControlControlPlanesExclusionItemsaExcluir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKTPLANEXCCODE5555A4F4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_planescomerciales_tabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit_linea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEditColaborador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit_Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator8.ResumeLayout(False)
        Me.BindingNavigator8.PerformLayout()
        CType(Me.GridControlPlanesExclusion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewControlPlanesExclusion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControlPlanesExclusion.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPlanesExclusion.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControlPlanesExclusion.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPlanesExclusion.Panel2.ResumeLayout(False)
        Me.SplitContainerControlPlanesExclusion.Panel2.PerformLayout()
        CType(Me.SplitContainerControlPlanesExclusion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPlanesExclusion.ResumeLayout(False)
        CType(Me.SplitContainerControlPlanesExclusion_A.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPlanesExclusion_A.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControlPlanesExclusion_A.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPlanesExclusion_A.Panel2.ResumeLayout(False)
        Me.SplitContainerControlPlanesExclusion_A.Panel2.PerformLayout()
        CType(Me.SplitContainerControlPlanesExclusion_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPlanesExclusion_A.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
