<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UserControlDashboardViewer
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.DashboardViewerP360 = New DevExpress.DashboardWin.DashboardViewer(Me.components)
        CType(Me.DashboardViewerP360, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DashboardViewerP360
        '
        Me.DashboardViewerP360.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.DashboardViewerP360.Appearance.Options.UseBackColor = True
        Me.DashboardViewerP360.AsyncMode = True
        Me.DashboardViewerP360.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DashboardViewerP360.Location = New System.Drawing.Point(0, 0)
        Me.DashboardViewerP360.Name = "DashboardViewerP360"
        Me.DashboardViewerP360.Size = New System.Drawing.Size(795, 677)
        Me.DashboardViewerP360.TabIndex = 0
        '
        'UserControlDashboardViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DashboardViewerP360)
        Me.Name = "UserControlDashboardViewer"
        Me.Size = New System.Drawing.Size(795, 677)
        CType(Me.DashboardViewerP360, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DashboardViewerP360 As DevExpress.DashboardWin.DashboardViewer

End Class
