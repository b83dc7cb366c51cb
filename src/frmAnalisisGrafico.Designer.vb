<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnalisisGrafico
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
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItemLimpiar = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ComboBoxGraficoTipo = New System.Windows.Forms.ComboBox()
        Me.ComboBoxTipoBarra = New System.Windows.Forms.ComboBox()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.PictureBoxGrafico2 = New System.Windows.Forms.PictureBox()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGrafico2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarButtonItemLimpiar})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 2
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.Size = New System.Drawing.Size(1100, 148)
        '
        'BarButtonItemLimpiar
        '
        Me.BarButtonItemLimpiar.Caption = "Limpiar"
        Me.BarButtonItemLimpiar.Id = 1
        Me.BarButtonItemLimpiar.Name = "BarButtonItemLimpiar"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Opciones"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItemLimpiar)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'ComboBoxGraficoTipo
        '
        Me.ComboBoxGraficoTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGraficoTipo.Location = New System.Drawing.Point(12, 160)
        Me.ComboBoxGraficoTipo.Name = "ComboBoxGraficoTipo"
        Me.ComboBoxGraficoTipo.Size = New System.Drawing.Size(200, 21)
        Me.ComboBoxGraficoTipo.TabIndex = 1
        '
        'ComboBoxTipoBarra
        '
        Me.ComboBoxTipoBarra.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipoBarra.Location = New System.Drawing.Point(224, 160)
        Me.ComboBoxTipoBarra.Name = "ComboBoxTipoBarra"
        Me.ComboBoxTipoBarra.Size = New System.Drawing.Size(200, 21)
        Me.ComboBoxTipoBarra.TabIndex = 2
        '
        'ChartControl1
        '
        Me.ChartControl1.Location = New System.Drawing.Point(12, 193)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.Size = New System.Drawing.Size(530, 400)
        Me.ChartControl1.TabIndex = 3
        '
        'PictureBoxGrafico2
        '
        Me.PictureBoxGrafico2.Location = New System.Drawing.Point(558, 193)
        Me.PictureBoxGrafico2.Name = "PictureBoxGrafico2"
        Me.PictureBoxGrafico2.Size = New System.Drawing.Size(530, 400)
        Me.PictureBoxGrafico2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxGrafico2.TabIndex = 4
        Me.PictureBoxGrafico2.TabStop = False
        '
        'frmAnalisisGrafico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 610)
        Me.Controls.Add(Me.PictureBoxGrafico2)
        Me.Controls.Add(Me.ChartControl1)
        Me.Controls.Add(Me.ComboBoxTipoBarra)
        Me.Controls.Add(Me.ComboBoxGraficoTipo)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "frmAnalisisGrafico"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Análisis gráfico"
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxGrafico2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItemLimpiar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ComboBoxGraficoTipo As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTipoBarra As System.Windows.Forms.ComboBox
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents PictureBoxGrafico2 As System.Windows.Forms.PictureBox
End Class
