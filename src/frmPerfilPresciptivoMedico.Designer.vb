<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPerfilPresciptivoMedico
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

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
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItemAsignarMedicosFicheroVigente = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.SplitContainerControlPerfilPresscriptivoPrincipal = New DevExpress.XtraEditors.SplitContainerControl()
        Me.CheckedListBoxControlListadoColaboradores = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.VPanelFuerzaVentasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_PanelFuerzaVentas = New Pharma360.DS_V_PanelFuerzaVentas()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.LabelControlMedicoSeleccionado = New DevExpress.XtraEditors.LabelControl()
        Me.MyDashboardViewer = New Pharma360.UserControlDashboardViewer()
        Me.V_PanelFuerzaVentasTableAdapter = New Pharma360.DS_V_PanelFuerzaVentasTableAdapters.V_PanelFuerzaVentasTableAdapter()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPerfilPresscriptivoPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel2.SuspendLayout()
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.SuspendLayout()
        CType(Me.CheckedListBoxControlListadoColaboradores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VPanelFuerzaVentasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_PanelFuerzaVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        '
        '
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarButtonItemAsignarMedicosFicheroVigente, Me.BarCheckItem1})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 3
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.Size = New System.Drawing.Size(1501, 142)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'BarButtonItemAsignarMedicosFicheroVigente
        '
        Me.BarButtonItemAsignarMedicosFicheroVigente.Id = 1
        Me.BarButtonItemAsignarMedicosFicheroVigente.ImageOptions.SvgImage = My.Resources.Resources.bo_customer
        Me.BarButtonItemAsignarMedicosFicheroVigente.Name = "BarButtonItemAsignarMedicosFicheroVigente"
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "BarCheckItem1"
        Me.BarCheckItem1.Id = 2
        Me.BarCheckItem1.Name = "BarCheckItem1"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItemAsignarMedicosFicheroVigente)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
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
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Location = New System.Drawing.Point(0, 142)
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Name = "SplitContainerControlPerfilPresscriptivoPrincipal"
        '
        'SplitContainerControlPerfilPresscriptivoPrincipal.Panel1
        '
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel1.Controls.Add(Me.CheckedListBoxControlListadoColaboradores)
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel1.Text = "Panel1"
        '
        'SplitContainerControlPerfilPresscriptivoPrincipal.Panel2
        '
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel2.Controls.Add(Me.SplitContainer1)
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel2.Text = "Panel2"
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Size = New System.Drawing.Size(1501, 668)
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
        Me.CheckedListBoxControlListadoColaboradores.Size = New System.Drawing.Size(362, 668)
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
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.LabelControlMedicoSeleccionado)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.MyDashboardViewer)
        Me.SplitContainer1.Size = New System.Drawing.Size(1133, 668)
        Me.SplitContainer1.SplitterDistance = 32
        Me.SplitContainer1.TabIndex = 1
        '
        'LabelControlMedicoSeleccionado
        '
        Me.LabelControlMedicoSeleccionado.Location = New System.Drawing.Point(496, 6)
        Me.LabelControlMedicoSeleccionado.Name = "LabelControlMedicoSeleccionado"
        Me.LabelControlMedicoSeleccionado.Size = New System.Drawing.Size(193, 13)
        Me.LabelControlMedicoSeleccionado.TabIndex = 0
        Me.LabelControlMedicoSeleccionado.Text = "<< LabelControlMedicoSeleccionado >>"
        '
        'MyDashboardViewer
        '
        Me.MyDashboardViewer.AutoSize = True
        Me.MyDashboardViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyDashboardViewer.Location = New System.Drawing.Point(0, 0)
        Me.MyDashboardViewer.Name = "MyDashboardViewer"
        Me.MyDashboardViewer.Size = New System.Drawing.Size(1133, 632)
        Me.MyDashboardViewer.TabIndex = 0
        '
        'V_PanelFuerzaVentasTableAdapter
        '
        Me.V_PanelFuerzaVentasTableAdapter.ClearBeforeFill = True
        '
        'frmPerfilPresciptivoMedico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1501, 833)
        Me.Controls.Add(Me.SplitContainerControlPerfilPresscriptivoPrincipal)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Name = "frmPerfilPresciptivoMedico"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "frmPerfilPresciptivoMedico"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlPerfilPresscriptivoPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPerfilPresscriptivoPrincipal.ResumeLayout(False)
        CType(Me.CheckedListBoxControlListadoColaboradores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VPanelFuerzaVentasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_PanelFuerzaVentas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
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
    Friend WithEvents DS_V_PanelFuerzaVentas As DS_V_PanelFuerzaVentas
    Friend WithEvents VPanelFuerzaVentasBindingSource As BindingSource
    Friend WithEvents V_PanelFuerzaVentasTableAdapter As DS_V_PanelFuerzaVentasTableAdapters.V_PanelFuerzaVentasTableAdapter
    Friend WithEvents BarButtonItemAsignarMedicosFicheroVigente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCheckItem1 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents LabelControlMedicoSeleccionado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MyDashboardViewer As UserControlDashboardViewer
End Class
