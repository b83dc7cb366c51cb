<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnalyticBI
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
        Me.UserControlAnaliticsBIP360Reportes = New Pharma360.UserControlAnaliticsBIP360()
        Me.SuspendLayout()
        '
        'UserControlAnaliticsBIP360Reportes
        '
        Me.UserControlAnaliticsBIP360Reportes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControlAnaliticsBIP360Reportes.Location = New System.Drawing.Point(0, 0)
        Me.UserControlAnaliticsBIP360Reportes.Name = "UserControlAnaliticsBIP360Reportes"
        Me.UserControlAnaliticsBIP360Reportes.Size = New System.Drawing.Size(1184, 761)
        Me.UserControlAnaliticsBIP360Reportes.TabIndex = 0
        '
        'frmAnalyticBI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 761)
        Me.Controls.Add(Me.UserControlAnaliticsBIP360Reportes)
        Me.Name = "frmAnalyticBI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Analítica BI Pharma360°"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UserControlAnaliticsBIP360Reportes As Pharma360.UserControlAnaliticsBIP360
End Class
