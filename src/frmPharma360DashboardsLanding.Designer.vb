<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPharma360DashboardsLanding
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360DashboardsLanding))
        Me.UserControlSliderDashboards1 = New Pharma360.UserControlSliderDashboards()
        Me.SuspendLayout()
        '
        'UserControlSliderDashboards1
        '
        Me.UserControlSliderDashboards1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControlSliderDashboards1.Location = New System.Drawing.Point(0, 0)
        Me.UserControlSliderDashboards1.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControlSliderDashboards1.myNombreDashboardaEjecutar = "Dashboards\dashboardLineas.xml"
        Me.UserControlSliderDashboards1.myTipoDashboard = "P360_DASHBOARD"
        Me.UserControlSliderDashboards1.myURIDashboardaEjecutar = "Dashboards\dashboardGeografico.xml"
        Me.UserControlSliderDashboards1.Name = "UserControlSliderDashboards1"
        Me.UserControlSliderDashboards1.Size = New System.Drawing.Size(1442, 766)
        Me.UserControlSliderDashboards1.TabIndex = 0
        '
        'frmPharma360DashboardsLanding
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1442, 766)
        Me.Controls.Add(Me.UserControlSliderDashboards1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Glow
        Me.IconOptions.Icon = CType(resources.GetObject("frmPharma360DashboardsLanding.IconOptions.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "frmPharma360DashboardsLanding"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dashboards de la Plataforma de Inteligencia de Negocios P360°"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

End Sub
    Friend WithEvents UserControlSliderDashboards1 As UserControlSliderDashboards
End Class
