Imports System.Windows.Forms

' Trabajos de las pantallas que se apoyan en casos del sustituto de DevExpress: la fila nueva del navegador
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

    ' Ausencias: la solicitud aprobada, elegida con el botón derecho en el historial, se deniega; el historial recargado
    ' la lista, denegada.
    <Fact>
    Public Sub Ausencias_ElHistorialListaLaSolicitudDenegada()
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, CODIGO, NOMBRE) VALUES (@p0, @p1, @p2)", n, "H" & n, "Ausente " & n)
        Dim id = CInt(Ejecutar("INSERT INTO calendarsP360.T_DIAS_VACACIONES_AUSENCIAS (cod_colab, fecha_inicio_vacacion_ausencia, fecha_fin_vacacion_ausencia, tipo_vacacion_ausencia, motivo_vacacion_ausencia, estado_vacacion_ausencia, comentario_estado_vacacion_ausencia) VALUES (@p0, @p1, @p2, 'VACACION', @p3, 'aprobada', 'Visto'); SELECT SCOPE_IDENTITY()", n, #3/2/2031#, #3/6/2031#, "Viaje " & n))
        Using f = Abrir(New Pharma360.frmGestionTiempoNoPromocional(), aceptarDialogos:=True)
            Dim v = f.GridViewHistorialTiempoNoPromocional, grilla = Celdas(f.GridControlHistorialTiempoNoPromocional)
            Dim fila = Function() Enumerable.Range(0, v.RowCount).Single(Function(h) CInt(v.GetRowCellValue(h, "id_vacacion_ausencia")) = id)
            grilla.FirstDisplayedScrollingRowIndex = fila()
            Dim celda = grilla.GetCellDisplayRectangle(1, fila(), False)
            Dim vistos = Responder(Sub()
                                       For Each clic In {"OnMouseDown", "OnMouseUp"}
                                           Llamar(grilla, clic, New MouseEventArgs(MouseButtons.Right, 1, celda.X + 5, celda.Y + 5, 0))
                                       Next
                                       Llamar(f, "CambiarEstado_Click", Nothing, EventArgs.Empty)
                                       Application.DoEvents()
                                   End Sub, preparar:=Sub(dlg) TodosLosControles(dlg).OfType(Of DevExpress.XtraEditors.MemoEdit)().Single().Text = "Motivo " & n)
            Assert.True(grilla.Rows.Count = v.RowCount AndAlso "denegada" = CStr(v.GetRowCellValue(fila(), "estado_vacacion_ausencia")), String.Join(" | ", vistos))
        End Using
    End Sub

    ' Ítems (Settings): justo después de "Grabar", Ctrl+V tecleado sobre la grilla pega las filas copiadas (el aviso de
    ' información grabada no se lleva el foco).
    <Fact>
    Public Sub Items_CtrlVTrasGrabarPegaLasFilas()
        MostrarPagina(P.GridControl_Items)
        Dim grilla = Celdas(P.GridControl_Items), t = P.DS_t_items_ADMIN.T_ITEMS
        grilla.Focus()
        Responder(Sub() P.btnGrabarPresentacionesItems.PerformClick())
        Clipboard.SetText(String.Join(vbCrLf, {"G1" & n, "G2" & n}.Select(Function(c) c & vbTab & c & vbTab & "Item " & c)))
        Dim vistos = Responder(Sub() JobsGrillasTests.TeclearCtrl(grilla, "v"c))
        Try
            Assert.True(t.Select("ITEM_ID IN ('G1" & n & "', 'G2" & n & "')").Length = 2, String.Join(" | ", vistos))
        Finally
            t.RejectChanges()
        End Try
    End Sub

    ' Colaboradores (Settings): el colaborador al que se le desmarca el único tipo se graba sin tipo (no con un error de
    ' conversión de "Tipo").
    <Fact>
    Public Sub Colaboradores_SinTipoMarcadoSeGraba()
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, CODIGO, NOMBRE, COD_TIPO) VALUES (@p0, @p1, @p2, 1)", n, "T" & n, "Tipo " & n)
        MostrarPagina(P.COD_TIPOSpinEdit)
        Responder(Sub() P.btnRefreshColaboradores.PerformClick())
        P.BindingSource_DS_Colaborador_admin.Position = P.BindingSource_DS_Colaborador_admin.Find("COD_COLAB", n)
        Dim tipo = P.COD_TIPOSpinEdit
        tipo.Focus()
        tipo.ShowPopup()
        Application.OpenForms.Cast(Of Form)().SelectMany(Function(f) TodosLosControles(f)).OfType(Of CheckedListBox)().Last().SetItemChecked(0, False)
        tipo.ClosePopup()
        Dim vistos = Responder(Sub() P.btnGrabarColaboradores.PerformClick())
        Assert.True(Ejecutar("SELECT COD_TIPO FROM dbo.T_COLABORADOR WHERE COD_COLAB = @p0", n) Is DBNull.Value, String.Join(" | ", vistos))
    End Sub

    ' Usuarios por grupo (Settings › Seguridad): las columnas de usuario y grupo, combos de casillas ligados a sus listas,
    ' muestran el usuario y el nombre del grupo, no sus códigos.
    <Fact>
    Public Sub UsuariosxGrupo_LaGrillaMuestraUsuarioYGrupo()
        ConUsuarioYGrupo(True, Sub(seguridad, usuario, grupo)
                                   Dim v = P.GridView_Seguridad_UsuariosxGrupo
                                   Dim h = Enumerable.Range(0, v.RowCount).Single(Function(i) CInt(v.GetRowCellValue(i, "UserId")) = usuario)
                                   Dim textos = Celdas(P.GridControl_Seguridad_UsuariosxGrupo).Rows(h).Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.FormattedValue))
                                   Assert.Equal({"g" & n & " - Ana Grupo", "Grupo " & n}, textos)
                               End Sub)
    End Sub

    ' Usuarios por grupo: el nombre del grupo escrito en la fila nueva, dejada con un clic en otra grilla (sin Enter), se
    ' graba con el código del grupo.
    <Fact>
    Public Sub UsuariosxGrupo_GrupoEscritoYDejadoSeGraba()
        ConUsuarioYGrupo(False, Sub(seguridad, usuario, grupo)
                                    Dim v = P.GridView_Seguridad_UsuariosxGrupo
                                    Celdas(P.GridControl_Seguridad_UsuariosxGrupo).Focus()
                                    Responder(Sub() P.ToolStripButton149.PerformClick())
                                    Escribir(v, "UserId", "g" & n & " - Ana Grupo")
                                    Escribir(v, "SecurityGroupId", "Grupo " & n)
                                    Celdas(P.GridControl_Seguridad_Grupos).Focus()
                                    Dim vistos = Responder(Sub() P.btnGrabarSeguridad_UsuariosxGrupo.PerformClick())
                                    Assert.True(1 = CInt(EjecutarEn(seguridad, "SELECT COUNT(*) FROM dbo.SecurityGroupAssigns WHERE UserId = @p0 AND SecurityGroupId = @p1", usuario, grupo)), String.Join(" | ", vistos))
                                End Sub)
    End Sub

    ' Un usuario y un grupo propios en la base de seguridad (el usuario en el grupo si se pide), con la pantalla de usuarios
    ' por grupo refrescada; la prueba recibe la conexión de seguridad y sus códigos, y después se borran.
    Private Sub ConUsuarioYGrupo(asignar As Boolean, prueba As Action(Of String, Integer, Integer))
        Dim seguridad = CStr(Pharma360.My.MySettings.Default("Pharma360SeguridadConnectionString"))
        Dim usuario = CInt(EjecutarEn(seguridad, "INSERT INTO dbo.Users (UserName, Password, FirstName, LastName, CodigoEmpresa) VALUES (@p0, 'x', 'Ana', 'Grupo', 'LOCAL'); SELECT SCOPE_IDENTITY()", "g" & n))
        Dim grupo = CInt(EjecutarEn(seguridad, "INSERT INTO dbo.SecurityGroups (Name, DisplayName) VALUES (@p0, @p0); SELECT SCOPE_IDENTITY()", "Grupo " & n))
        If asignar Then EjecutarEn(seguridad, "INSERT INTO dbo.SecurityGroupAssigns (UserId, SecurityGroupId) VALUES (@p0, @p1)", usuario, grupo)
        Try
            MostrarPagina(P.GridControl_Seguridad_UsuariosxGrupo)
            Responder(Sub() P.btnrefrescar_Seguridad_Usuarios.PerformClick())
            prueba(seguridad, usuario, grupo)
        Finally
            P.DS_SecurityGroupAssigns.RejectChanges()
            EjecutarEn(seguridad, "DELETE FROM dbo.SecurityGroupAssigns WHERE UserId = @p0", usuario)
            EjecutarEn(seguridad, "DELETE FROM dbo.SecurityGroups WHERE SecurityGroupID = @p0", grupo)
            EjecutarEn(seguridad, "DELETE FROM dbo.Users WHERE UserId = @p0", usuario)
        End Try
    End Sub

    ' Panel médico (RX): tras abrir el editor de una celda y cerrarlo con Esc, Ctrl+V tecleado pega los médicos copiados
    ' (la grilla conserva el teclado).
    <Fact>
    Public Sub PanelMedico_CtrlVTrasEscPegaLosMedicos()
        Ejecutar("INSERT INTO dbo.T_PANEL_MEDICO (cod_medico_auditoria, cod_medico_fichero, nombre_medico) VALUES (@p0, @p0, @p1)", "E" & n, "Dra. " & n)
        Dim v = P.GridView_PanelMedico, grilla = PanelMedicoRefrescado(), t = P.DS_panel_medico.T_PANEL_MEDICO
        v.FocusedColumn = v.Columns("nombre_medico")
        v.ShowEditor()
        v.ActiveEditor.Focus()
        Dim esc = Message.Create(v.ActiveEditor.Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero)
        v.ActiveEditor.PreProcessMessage(esc)
        Clipboard.SetText("V" & n & vbTab & "V" & n & vbTab & "Dr. " & n)
        Dim vistos = Responder(Sub() JobsGrillasTests.TeclearCtrl(grilla, "v"c))
        Try
            Assert.True(t.Select("cod_medico_auditoria = 'V" & n & "'").Length = 1, String.Join(" | ", vistos))
        Finally
            t.RejectChanges()
        End Try
    End Sub

    ' RX › panel médico: un segundo Ctrl+V justo después del primero (sin clic entre ellos; Ctrl se suelta antes que la V,
    ' como suele teclearse) también pega sus médicos, y ninguna celda de nombre se queda con la línea del portapapeles.
    <Fact>
    Public Sub PanelMedico_DosCtrlVSeguidosPeganAmbos()
        Dim v = P.GridView_PanelMedico, grilla = PanelMedicoRefrescado(), t = P.DS_panel_medico.T_PANEL_MEDICO
        v.FocusedColumn = v.Columns("nombre_medico")
        Dim vistos As New List(Of String)
        Try
            For Each c In {"W", "X"}
                Clipboard.SetText(c & n & vbTab & c & n & vbTab & "Dr. " & c & n)
                vistos.AddRange(Responder(Sub() JobsGrillasTests.TeclearCtrl(grilla, "v"c)))
            Next
            Assert.True(t.Select("cod_medico_auditoria IN ('W" & n & "', 'X" & n & "')").Length = 2, String.Join(" | ", vistos))
            Assert.DoesNotContain(grilla.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells(v.Columns("nombre_medico").AbsoluteIndex).EditedFormattedValue).Contains(vbTab))
        Finally
            t.RejectChanges()
        End Try
    End Sub

    ' RX › panel médico: un Ctrl+V tecleado rápido (la V pocos ms después del Ctrl) pega su médico; el formulario de espera
    ' que abre la tecla Ctrl no se queda con la V.
    <Fact>
    Public Sub PanelMedico_CtrlVRapidoPega()
        Dim grilla = PanelMedicoRefrescado(), t = P.DS_panel_medico.T_PANEL_MEDICO
        Try
            Clipboard.SetText("R" & n & vbTab & "R" & n & vbTab & "Dr. R" & n)
            Dim vistos = Responder(Sub() JobsGrillasTests.TeclearCtrl(grilla, "v"c, True))
            Assert.True(t.Select("cod_medico_auditoria = 'R" & n & "'").Length = 1, String.Join(" | ", vistos))
        Finally
            t.RejectChanges()
        End Try
    End Sub

    ' RX › panel médico abierto y refrescado, con el teclado en su grilla.
    Private Function PanelMedicoRefrescado() As DataGridView
        MostrarPagina(P.GridControl_PanelMedico)
        Responder(Sub() P.btnRefreshPanelMedico.PerformClick())
        Dim grilla = Celdas(P.GridControl_PanelMedico)
        grilla.Focus()
        Return grilla
    End Function

    ' Presupuesto › ajuste por ciudad: la grilla, agrupada por año, ítem, perspectiva y distrito, deja esas columnas a la
    ' vista como las primeras, en ese orden, con las filas ordenadas por ellas.
    <Fact>
    Public Sub AjustePorCiudad_MuestraLasColumnasAgrupadas()
        For Each d In {("D2", "Ambato"), ("D1", "Babahoyo")}
            Ejecutar("INSERT INTO distrib.T_porcentajes_distribucion_region_ciudad (anio, cod_item, ciudad, porcentaje_unidades, tipo, dis_cod, [PLAN]) VALUES (2027, @p0, @p1, 0.5, 'CIUDAD', @p2, 'ROTACION')", "I" & n, d.Item2, d.Item1)
        Next
        MostrarPagina(P.PivotGridControl_SP_DistribuirPresupuesto_Ajuste)
        ElegirPlan(P)
        Dim grilla = Celdas(P.PivotGridControl_SP_DistribuirPresupuesto_Ajuste)
        Assert.Equal({"Año", "Item", "Perspectiva", "Distrito", "Ciudad"}, grilla.Columns.Cast(Of DataGridViewColumn)().Take(5).Select(Function(c) c.HeaderText))
        Dim mias = grilla.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Convert.ToString(r.Cells(1).FormattedValue) = "I" & n)
        Assert.Equal({"D1", "D2"}, mias.Select(Function(r) Convert.ToString(r.Cells(3).FormattedValue)))
    End Sub

End Class
