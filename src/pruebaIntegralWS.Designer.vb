<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class pruebaIntegralWS
    Inherits System.Windows.Forms.Form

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
        Me.PostCrearLicencia = New DevExpress.XtraEditors.SimpleButton()
        Me.PutEnviarNotificacion = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonInsightNotifications = New DevExpress.XtraEditors.SimpleButton()
        Me.GETListarItems = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonInsightNotificationsVarios = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'PostCrearLicencia
        '
        Me.PostCrearLicencia.Location = New System.Drawing.Point(664, 28)
        Me.PostCrearLicencia.Name = "PostCrearLicencia"
        Me.PostCrearLicencia.Size = New System.Drawing.Size(281, 91)
        Me.PostCrearLicencia.TabIndex = 0
        Me.PostCrearLicencia.Text = "POST CREAR LICENCIA"
        '
        'PutEnviarNotificacion
        '
        Me.PutEnviarNotificacion.Location = New System.Drawing.Point(664, 148)
        Me.PutEnviarNotificacion.Name = "PutEnviarNotificacion"
        Me.PutEnviarNotificacion.Size = New System.Drawing.Size(281, 91)
        Me.PutEnviarNotificacion.TabIndex = 1
        Me.PutEnviarNotificacion.Text = "PUT ENVIAR NOTIFICACION"
        '
        'SimpleButtonInsightNotifications
        '
        Me.SimpleButtonInsightNotifications.Location = New System.Drawing.Point(664, 281)
        Me.SimpleButtonInsightNotifications.Name = "SimpleButtonInsightNotifications"
        Me.SimpleButtonInsightNotifications.Size = New System.Drawing.Size(281, 91)
        Me.SimpleButtonInsightNotifications.TabIndex = 2
        Me.SimpleButtonInsightNotifications.Text = "Insight Notifications"
        '
        'GETListarItems
        '
        Me.GETListarItems.Location = New System.Drawing.Point(154, 29)
        Me.GETListarItems.Name = "GETListarItems"
        Me.GETListarItems.Size = New System.Drawing.Size(281, 91)
        Me.GETListarItems.TabIndex = 3
        Me.GETListarItems.Text = "getListarItems"
        '
        'SimpleButtonInsightNotificationsVarios
        '
        Me.SimpleButtonInsightNotificationsVarios.Location = New System.Drawing.Point(664, 395)
        Me.SimpleButtonInsightNotificationsVarios.Name = "SimpleButtonInsightNotificationsVarios"
        Me.SimpleButtonInsightNotificationsVarios.Size = New System.Drawing.Size(281, 91)
        Me.SimpleButtonInsightNotificationsVarios.TabIndex = 4
        Me.SimpleButtonInsightNotificationsVarios.Text = "Insight Notifications varios a la vez"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(214, 367)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(281, 91)
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "Probar xxxyyyy"
        '
        'pruebaIntegralWS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1085, 604)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.SimpleButtonInsightNotificationsVarios)
        Me.Controls.Add(Me.GETListarItems)
        Me.Controls.Add(Me.SimpleButtonInsightNotifications)
        Me.Controls.Add(Me.PutEnviarNotificacion)
        Me.Controls.Add(Me.PostCrearLicencia)
        Me.Name = "pruebaIntegralWS"
        Me.Text = "FormTestWS"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PostCrearLicencia As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PutEnviarNotificacion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButtonInsightNotifications As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GETListarItems As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButtonInsightNotificationsVarios As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
