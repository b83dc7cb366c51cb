<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPerfilPrescriptivoMedico
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItemAsignarMedicosFicheroVigente = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarStaticItemMedicoNombre = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItemMedicoEspecialidad = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItemMedicoDireccion = New DevExpress.XtraBars.BarStaticItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemHypertextLabel1 = New DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.SplitContainerControlPerfilPresscriptivoPrincipal = New DevExpress.XtraEditors.SplitContainerControl()
        Me.CheckedListBoxControlListadoColaboradores = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.VPanelFuerzaVentasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_PanelFuerzaVentas = New Pharma360.DS_V_PanelFuerzaVentas()
        Me.MyDashboardViewer = New Pharma360.UserControlDashboardViewer()
        Me.V_PanelFuerzaVentasTableAdapter = New Pharma360.DS_V_PanelFuerzaVentasTableAdapters.V_PanelFuerzaVentasTableAdapter()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPerfilPresscriptivoPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel2.SuspendLayout()
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.SuspendLayout()
        CType(Me.CheckedListBoxControlListadoColaboradores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VPanelFuerzaVentasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_PanelFuerzaVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarButtonItemAsignarMedicosFicheroVigente, Me.BarCheckItem1, Me.BarStaticItemMedicoNombre, Me.BarStaticItemMedicoEspecialidad, Me.BarStaticItemMedicoDireccion})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 8
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemHypertextLabel1})
        Me.RibbonControl1.Size = New System.Drawing.Size(1501, 148)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'BarButtonItemAsignarMedicosFicheroVigente
        '
        Me.BarButtonItemAsignarMedicosFicheroVigente.Caption = "Grabar"
        Me.BarButtonItemAsignarMedicosFicheroVigente.Id = 1
        Me.BarButtonItemAsignarMedicosFicheroVigente.ImageOptions.Image = Global.Pharma360.My.Resources.Resources.saveto_16x16
        Me.BarButtonItemAsignarMedicosFicheroVigente.ImageOptions.LargeImage = Global.Pharma360.My.Resources.Resources.saveto_32x32
        Me.BarButtonItemAsignarMedicosFicheroVigente.Name = "BarButtonItemAsignarMedicosFicheroVigente"
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "BarCheckItem1"
        Me.BarCheckItem1.Id = 2
        Me.BarCheckItem1.Name = "BarCheckItem1"
        '
        'BarStaticItemMedicoNombre
        '
        Me.BarStaticItemMedicoNombre.Caption = "BarStaticItemMedicoNombre"
        Me.BarStaticItemMedicoNombre.Id = 4
        Me.BarStaticItemMedicoNombre.Name = "BarStaticItemMedicoNombre"
        '
        'BarStaticItemMedicoEspecialidad
        '
        Me.BarStaticItemMedicoEspecialidad.Caption = "BarStaticItemMedicoEspecialidad"
        Me.BarStaticItemMedicoEspecialidad.Id = 6
        Me.BarStaticItemMedicoEspecialidad.Name = "BarStaticItemMedicoEspecialidad"
        '
        'BarStaticItemMedicoDireccion
        '
        Me.BarStaticItemMedicoDireccion.Caption = "BarStaticItemMedicoDireccion"
        Me.BarStaticItemMedicoDireccion.Id = 7
        Me.BarStaticItemMedicoDireccion.Name = "BarStaticItemMedicoDireccion"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Opciones"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItemAsignarMedicosFicheroVigente)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarStaticItemMedicoNombre)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarStaticItemMedicoEspecialidad)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarStaticItemMedicoDireccion)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Información general del médico"
        '
        'RepositoryItemHypertextLabel1
        '
        Me.RepositoryItemHypertextLabel1.Name = "RepositoryItemHypertextLabel1"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 810)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1501, 23)
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'SplitContainerControlPerfilPresscriptivoPrincipal
        '
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Location = New System.Drawing.Point(0, 148)
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Name = "SplitContainerControlPerfilPresscriptivoPrincipal"
        '
        'SplitContainerControlPerfilPresscriptivoPrincipal.Panel1
        '
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel1.Controls.Add(Me.CheckedListBoxControlListadoColaboradores)
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel1.Text = "Panel1"
        '
        'SplitContainerControlPerfilPresscriptivoPrincipal.Panel2
        '
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel2.Controls.Add(Me.MyDashboardViewer)
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel2.Text = "Panel2"
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Size = New System.Drawing.Size(1501, 662)
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.SplitterPosition = 362
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.TabIndex = 2
        '
        'CheckedListBoxControlListadoColaboradores
        '
        Me.CheckedListBoxControlListadoColaboradores.DataSource = Me.VPanelFuerzaVentasBindingSource
        Me.CheckedListBoxControlListadoColaboradores.DisplayMember = "colaborador"
        Me.CheckedListBoxControlListadoColaboradores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckedListBoxControlListadoColaboradores.Location = New System.Drawing.Point(0, 0)
        Me.CheckedListBoxControlListadoColaboradores.Name = "CheckedListBoxControlListadoColaboradores"
        Me.CheckedListBoxControlListadoColaboradores.Size = New System.Drawing.Size(362, 662)
        Me.CheckedListBoxControlListadoColaboradores.TabIndex = 1
        Me.CheckedListBoxControlListadoColaboradores.ValueMember = "cod_colab"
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
        'MyDashboardViewer
        '
        Me.MyDashboardViewer.AutoSize = True
        Me.MyDashboardViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyDashboardViewer.Location = New System.Drawing.Point(0, 0)
        Me.MyDashboardViewer.Name = "MyDashboardViewer"
        Me.MyDashboardViewer.Size = New System.Drawing.Size(1131, 662)
        Me.MyDashboardViewer.TabIndex = 0
        '
        'V_PanelFuerzaVentasTableAdapter
        '
        Me.V_PanelFuerzaVentasTableAdapter.ClearBeforeFill = True
        '
        'frmPerfilPrescriptivoMedico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1501, 833)
        Me.Controls.Add(Me.SplitContainerControlPerfilPresscriptivoPrincipal)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Name = "frmPerfilPrescriptivoMedico"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "frmPerfilPresciptivoMedico"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel2.ResumeLayout(False)
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel2.PerformLayout()
        CType(Me.SplitContainerControlPerfilPresscriptivoPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.ResumeLayout(False)
        CType(Me.CheckedListBoxControlListadoColaboradores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VPanelFuerzaVentasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_PanelFuerzaVentas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents SplitContainerControlPerfilPresscriptivoPrincipal As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents CheckedListBoxControlListadoColaboradores As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents DS_V_PanelFuerzaVentas As Pharma360.DS_V_PanelFuerzaVentas
    Friend WithEvents VPanelFuerzaVentasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_PanelFuerzaVentasTableAdapter As Pharma360.DS_V_PanelFuerzaVentasTableAdapters.V_PanelFuerzaVentasTableAdapter
    Friend WithEvents BarButtonItemAsignarMedicosFicheroVigente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCheckItem1 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents MyDashboardViewer As Pharma360.UserControlDashboardViewer
    Friend WithEvents RepositoryItemHypertextLabel1 As DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel
    Friend WithEvents BarStaticItemMedicoNombre As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarStaticItemMedicoEspecialidad As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItemMedicoDireccion As DevExpress.XtraBars.BarStaticItem
End Class
