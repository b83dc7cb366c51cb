<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVisualizadorReportesCrystalReports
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
        Me.rpt_IncentivoPreviewResumen5 = New Pharma360.rpt_IncentivoPreviewResumen()
        Me.rpt_IncentivoPreviewResumen4 = New Pharma360.rpt_IncentivoPreviewResumen()
        Me.IncentivoPreviewResumen1 = New Pharma360.rpt_IncentivoPreviewResumen()
        Me.rpt_IncentivoPreviewResumen2 = New Pharma360.rpt_IncentivoPreviewResumen()
        Me.rpt_IncentivoPreviewResumen1 = New Pharma360.rpt_IncentivoPreviewResumen()
        Me.rpt_IncentivoPreviewResumen3 = New Pharma360.rpt_IncentivoPreviewResumen()
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.ReportSource = Me.rpt_IncentivoPreviewResumen1
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(1184, 584)
        Me.CrystalReportViewer1.TabIndex = 0
        '
        'frmvisualizadorReportesCrystalReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1184, 584)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Name = "frmvisualizadorReportesCrystalReports"
        Me.Text = "P360° Report preview"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents IncentivoPreviewResumen1 As rpt_IncentivoPreviewResumen
    Friend WithEvents rpt_IncentivoPreviewResumen1 As rpt_IncentivoPreviewResumen
    Friend WithEvents rpt_IncentivoPreviewResumen2 As rpt_IncentivoPreviewResumen
    Friend WithEvents rpt_IncentivoPreviewResumen4 As rpt_IncentivoPreviewResumen
    Friend WithEvents rpt_IncentivoPreviewResumen3 As rpt_IncentivoPreviewResumen
    Friend WithEvents rpt_IncentivoPreviewResumen5 As rpt_IncentivoPreviewResumen
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
