Imports System.Windows.Forms

' Trabajos de las pantallas que se apoyan en casos del sustituto de DevExpress (issue 34): la fila nueva del navegador
' es la enfocada en InitNewRow, el historial de ausencias se recarga tras un clic derecho, el aviso de grabado no se
' lleva el foco, el combo de casillas sin ninguna marcada; hechos como el usuario con el administrador conectado,
' contra el sustituto de SQL Server, sobre filas propias de cada prueba.
<Collection("VariablesGlobalesP360")>
Public Class JobsStandInCasosTests
    Implements IClassFixture(Of JobsVentanaPrincipal2Tests.VentanaPrincipal)

    Private ReadOnly principal As JobsVentanaPrincipal2Tests.VentanaPrincipal
    Private ReadOnly n As Integer = NumeroUnico()
    Private Shared conectado As Boolean

    Sub New(principal As JobsVentanaPrincipal2Tests.VentanaPrincipal)
        Me.principal = principal
        ConectarAdministrador(conectado)
    End Sub

    Private ReadOnly Property P As Pharma360.frmPharma360
        Get
            Return principal.Ventana
        End Get
    End Property

    ' La grilla que el usuario ve dentro del control de DevExpress.
    Private Shared Function Celdas(g As DevExpress.XtraGrid.GridControl) As DataGridView
        Return g.Controls.OfType(Of DataGridView)().Single()
    End Function

    ' Usuarios (Settings › Seguridad), con las licencias agotadas: el aviso del límite queda en la fila que agrega
    ' "Add new" del navegador, no en la que estaba enfocada.
    <Fact>
    Public Sub Usuarios_ElLimiteDeLicenciasQuedaEnLaFilaNueva()
        Dim seguridad = CStr(Pharma360.My.MySettings.Default("Pharma360SeguridadConnectionString"))
        For i = CInt(EjecutarEn(seguridad, "SELECT COUNT(*) FROM dbo.Users")) To 29
            EjecutarEn(seguridad, "INSERT INTO dbo.Users (UserName, Password, FirstName, LastName, CodigoEmpresa) VALUES (@p0, 'x', 'L', 'L', 'LOCAL')", "l" & n & "_" & i)
        Next
        MostrarPagina(P.GridControl_Seguridad_Usuarios)
        Try
            Responder(Sub() P.btnrefrescar_Seguridad_Usuarios.PerformClick())
            Responder(Sub() P.ToolStripButton147.PerformClick())
            Dim celda = Celdas(P.GridControl_Seguridad_Usuarios).CurrentRow.Cells.Cast(Of DataGridViewCell)().Single(Function(c) c.OwningColumn.DataPropertyName = "UserName")
            Assert.Equal("No es posible crear nuevo usuario", CStr(celda.Value))
            Assert.Contains("licencias", celda.ErrorText)
        Finally
            P.UsersBindingSource.CancelEdit()
            P.DS_Users.Users.RejectChanges()
            EjecutarEn(seguridad, "DELETE FROM dbo.Users WHERE UserName LIKE @p0", "l" & n & "_%")
        End Try
    End Sub

End Class
