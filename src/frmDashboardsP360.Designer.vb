<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDashboardsP360
    Inherits DevExpress.XtraEditors.XtraForm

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
        Me.UserControlDashboardViewerP360 = New Pharma360.UserControlDashboardViewer()
        Me.SuspendLayout()
        '
        'UserControlDashboardViewerP360
        '
        Me.UserControlDashboardViewerP360.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControlDashboardViewerP360.Location = New System.Drawing.Point(0, 0)
        Me.UserControlDashboardViewerP360.Name = "UserControlDashboardViewerP360"
        Me.UserControlDashboardViewerP360.Size = New System.Drawing.Size(1184, 761)
        Me.UserControlDashboardViewerP360.TabIndex = 0
        '
        'frmDashboardsP360
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 761)
        Me.Controls.Add(Me.UserControlDashboardViewerP360)
        Me.Name = "frmDashboardsP360"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dashboards Pharma360°"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UserControlDashboardViewerP360 As Pharma360.UserControlDashboardViewer
End Class
