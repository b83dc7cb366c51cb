Imports System.Windows.Forms

' Trabajos de las pantallas de ficheros, perfiles, pesos, planes, sectores, validación integral, campos
' analíticos, apariencia y visor Crystal, ejecutados desde su propio código con el usuario admin conectado
' (frmLogin) contra el sustituto de SQL Server (catálogo de My.Settings), sobre filas propias de cada prueba.
<Collection("VariablesGlobalesP360")>
Public Class JobsFormulariosBTests

    ''' <summary>
    ''' Shared across all instances, so the administrator login runs once per test process even
    ''' though xUnit builds a new instance of the class for every test; it is set only after the
    ''' login returns, so a login that throws is tried again by the next test.
    ''' </summary>
    Private Shared conectado As Boolean
    ''' <summary>
    ''' Each test instance gets its own value, used both as a name suffix ("CICLO" &amp; n, "SEG"
    ''' &amp; n) and as a numeric code (collaborator n, segments n, n+1, n+2), so every test works
    ''' on rows it created itself.
    ''' </summary>
    Private ReadOnly n As Integer = NumeroUnico()

    ''' <summary>
    ''' Runs before every test: the login happens only the first time, but the connection and user
    ''' globals are reset each time, after the login, so whatever the login left in them is
    ''' overwritten before the form under test is created.
    ''' </summary>
    Sub New()
        If Not conectado Then EntrarComoAdministrador()
        conectado = True
        Dim cadena As String = Pharma360.My.MySettings.Default.Pharma360ConnectionStringEntornoP360Produccion
        ' Copies the environment connection string into the production setting, so code that reads
        ' either setting reaches the same catalog.
        Pharma360.My.MySettings.Default("Pharma360ConnectionStringProduccion") = cadena
        Pharma360.vg_connectionStringP360 = cadena
        ' Forms stamp saved rows with this user, which is why several tests filter their checks on
        ' usuario = 'admin'.
        Pharma360.vg_usuario = "admin"
    End Sub

    ' Vuelve a entrar (al ambiente de pruebas y al productivo): al cambiar de ambiente se recarga la configuración global
    ' (fichero vigente) con las filas de la prueba.
    Private Shared Sub Reconecta()
        ' Used after a test has inserted a row marked vigente, before opening a form that depends
        ' on the reloaded global configuration; the False call must come first so the session ends
        ' in the environment passed True.
        EntrarComoAdministrador(False)
        EntrarComoAdministrador(True)
    End Sub

    Private Shared Function Sql(texto As String, ParamArray valores As Object()) As Object
        Return Ejecutar(texto, valores)
    End Function

    ''' <summary>
    ''' Ejecuta la acción del usuario respondiendo a cada cuadro de mensaje modal que abra con la respuesta
    ''' de su orden (la última se repite; Sí si no se indica); devuelve los títulos y textos de los cuadros.
    ''' </summary>
    Private Shared Function Responde(accion As Action, ParamArray respuestas As DialogResult()) As List(Of String)
        ' Holds the boxes in the order they were answered; its count is also the index into
        ' respuestas for the next box.
        Dim vistos As New List(Of String)
        ' The inspection routine is handed to ConReloj with 200 and the action; a modal box blocks
        ' the action until it closes, so the inspection must run while the action is still in
        ' progress.
        ConReloj(200, Sub()
                          ' The snapshot with ToList is needed because clicking a button closes
                          ' the box and changes Application.OpenForms while it is being
                          ' enumerated.
                          For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                              ' Only modal forms whose type name contains "MessageBox" are
                              ' answered; other modal dialogs and the non-modal alerts counted by
                              ' Alertas are left alone.
                              If Not f.Modal OrElse Not f.GetType().Name.Contains("MessageBox") Then Continue For
                              ' The box text lives in a private field read by reflection; when the
                              ' field is not found the entry is recorded as just the title
                              ' followed by ": ".
                              Dim campo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                              ' Computed before the box is added to vistos. With respuestas (Yes,
                              ' No), the first box gets index Min(0,1)=0 → Yes, the second
                              ' Min(1,1)=1 → No, and a third Min(2,1)=1 → No again; with no
                              ' respuestas every box gets Yes.
                              Dim respuesta As DialogResult = If(respuestas.Length = 0, DialogResult.Yes, respuestas(Math.Min(vistos.Count, respuestas.Length - 1)))
                              vistos.Add(f.Text & ": " & If(campo Is Nothing, "", CStr(campo.GetValue(f))))
                              Dim botones = f.Controls.OfType(Of Button)().ToList()
                              ' When the box has no button for the chosen answer, for example an
                              ' information box with only OK, its OK button is clicked instead.
                              Dim boton = If(botones.FirstOrDefault(Function(b) b.DialogResult = respuesta), botones.FirstOrDefault(Function(b) b.DialogResult = DialogResult.OK))
                              ' When no button matches, setting DialogResult on the modal form
                              ' closes it with that result.
                              If boton IsNot Nothing Then boton.PerformClick() Else f.DialogResult = respuesta
                          Next
                      End Sub, accion)
        Return vistos
    End Function

    ' La fila de la grilla de ciclos que muestra el ciclo cod.
    Private Shared Function FilaDelCiclo(v As DevExpress.XtraGrid.Views.Grid.GridView, cod As Integer) As Integer
        ' Scans visible row handles 0 to RowCount-1 and compares the cod_fichero cell; First
        ' throws when the cycle is not in the grid, so the test fails at this point rather than
        ' acting on the wrong row.
        Return Enumerable.Range(0, v.RowCount).First(Function(h) CInt(v.GetRowCellValue(h, "cod_fichero")) = cod)
    End Function

    ' Pulsa el botón "Copiar Bloques Territoriales" de la fila del sector cod, respondiendo a sus mensajes como Responde.
    Private Shared Sub CopiaBloques(f As Pharma360.frmSectoresLogicosBricks, cod As Integer, ParamArray respuestas As DialogResult())
        ' Moving the binding source to the sector's row makes the copy button act on that sector.
        Dim bs = f.TSECTORBRICKBindingSource
        bs.Position = bs.Find("cod_sector", cod)
        Dim boton = f.RepositoryItemButtonEditCopiaBloquesTerrotorialesDesdeZonaLogica
        ' The repository item's non-public RaiseButtonClick is invoked with the editor as sender
        ' and its first button, which fires the same click handler as pressing the button in the
        ' grid.
        Dim lanza = boton.GetType().GetMethod("RaiseButtonClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Responde(Sub() lanza.Invoke(boton, {boton, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(boton.Buttons(0))}), respuestas)
    End Sub

    ''' <summary>Títulos de las alertas P360° (no modales) abiertas.</summary>
    Private Shared Function Alertas() As List(Of String)
        ' An alert is recognised only by its FixedToolWindow border style.
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) f.FormBorderStyle = FormBorderStyle.FixedToolWindow).Select(Function(f) f.Text).ToList()
    End Function

#Region "frmGestionCiclosFichero"
    <Fact>
    Public Sub CiclosFichero_GrabaUnCicloNuevoConSuVigenciaCalculada()
        ' The validity runs from yesterday to tomorrow, so today falls inside it; the final query
        ' expects the form to have stored the cycle with vigente = 1 and the user set in the
        ' constructor.
        Dim nombre As String = "CICLO" & n
        Using f As New Pharma360.frmGestionCiclosFichero()
            f.Show()
            f.BarButtonItemCrearNuevoCiclo.PerformClick()
            Dim v = f.GridViewGestionarCiclosFichero, h = v.FocusedRowHandle
            v.SetRowCellValue(h, "nombre", nombre)
            v.SetRowCellValue(h, "descripcion", "Ciclo de prueba")
            v.SetRowCellValue(h, "valido_desde", Date.Today.AddDays(-1))
            v.SetRowCellValue(h, "valido_hasta", Date.Today.AddDays(1))
            ' No answers are passed, so any confirmation is answered Yes; exactly one box is
            ' expected on saving.
            Dim msj = Responde(Sub() f.BarButtonItemGrabarInformacion.PerformClick())
            Assert.Single(msj)
        End Using
        ' Checked after the Using block, so the form has been disposed and only what reached the
        ' database counts.
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM prescr.T_FICHERO WHERE nombre = @p0 AND vigente = 1 AND usuario = 'admin'", nombre)))
    End Sub
    <Fact>
    Public Sub CiclosFichero_EliminaUnCicloFuturoConSusAsignaciones()
        Dim nombre As String = "FUTURO" & n
        ' A cycle five to six years ahead, not current; SCOPE_IDENTITY returns the key generated
        ' by this insert, converted to Integer.
        Dim cod = CInt(Sql("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente) VALUES (@p0, 'd', @p1, @p2, 0); SELECT SCOPE_IDENTITY()", nombre, Date.Today.AddYears(5), Date.Today.AddYears(6)))
        ' One assignment makes the delete raise the "Ciclo con asignaciones activas" box; the
        ' default Yes answer confirms it, and both the cycle and its assignment must then be gone.
        Sql("INSERT INTO prescr.T_CRUCE_FICHERO (cod_fichero, cod_visitado, tipo_visitado, cod_colab) VALUES (@p0, 'M1', 'MEDICO', 1)", cod)
        Using f As New Pharma360.frmGestionCiclosFichero()
            f.Show()
            Dim v = f.GridViewGestionarCiclosFichero
            v.FocusedRowHandle = FilaDelCiclo(v, cod)
            Dim msj = Responde(Sub() f.BarButtonItemEliminarCiclo.PerformClick())
            Assert.Contains(msj, Function(m) m.Contains("Ciclo con asignaciones activas"))
        End Using
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM prescr.T_FICHERO WHERE cod_fichero = @p0", cod)))
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM prescr.T_CRUCE_FICHERO WHERE cod_fichero = @p0", cod)))
    End Sub

    ' Un ciclo futuro con asignaciones se elimina mientras otro ciclo tiene un cambio sin grabar que la base rechaza
    ' (otro usuario cambió ese ciclo entretanto): el ciclo a eliminar y sus asignaciones quedan, también en la grilla.
    <Fact>
    Public Sub CiclosFichero_UnCambioRechazadoNoBorraLasAsignacionesDelCicloAEliminar()
        ' The other cycle starts three years ahead and the target five years ahead, so neither is
        ' in force today and the target passes the date check for deletion.
        Dim otro = CInt(Sql("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente) VALUES (@p0, 'd', @p1, @p2, 0); SELECT SCOPE_IDENTITY()", "OTRO" & n, Date.Today.AddYears(3), Date.Today.AddYears(4)))
        Dim cod = CInt(Sql("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente) VALUES (@p0, 'd', @p1, @p2, 0); SELECT SCOPE_IDENTITY()", "FUTURO" & n, Date.Today.AddYears(5), Date.Today.AddYears(6)))
        Sql("INSERT INTO prescr.T_CRUCE_FICHERO (cod_fichero, cod_visitado, tipo_visitado, cod_colab) VALUES (@p0, 'M1', 'MEDICO', 1)", cod)
        Using f As New Pharma360.frmGestionCiclosFichero()
            f.Show()
            Dim v = f.GridViewGestionarCiclosFichero
            ' The grid edit must come before the direct UPDATE, so the pending row holds an
            ' original value that no longer matches the database when the form saves.
            v.SetRowCellValue(FilaDelCiclo(v, otro), "descripcion", "Editado")
            Sql("UPDATE prescr.T_FICHERO SET descripcion = 'Cambiado' WHERE cod_fichero = @p0", otro)
            v.FocusedRowHandle = FilaDelCiclo(v, cod)
            Dim msj = Responde(Sub() f.BarButtonItemEliminarCiclo.PerformClick())
            ' Both conditions sit in one assertion whose message joins every box seen, so a
            ' failure shows what the form reported; the cycle must remain in the database's
            ' assignment table and in the grid's dataset.
            Assert.True(1 = CInt(Sql("SELECT COUNT(*) FROM prescr.T_CRUCE_FICHERO WHERE cod_fichero = @p0", cod)) AndAlso
                        1 = f.DS_T_FICHERO.T_FICHERO.Select("cod_fichero = " & cod).Length, String.Join(" | ", msj))
            ' Reverts the rejected edit and anything else pending in the form's dataset before the
            ' form is disposed.
            f.DS_T_FICHERO.RejectChanges()
        End Using
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM prescr.T_FICHERO WHERE cod_fichero = @p0", cod)))
    End Sub

    <Fact>
    Public Sub CiclosFichero_UnCicloEnCursoNoSeElimina()
        ' Validity from three days ago to three days ahead covers today, so the delete is refused
        ' with the "está activo en este momento" box and the row stays.
        Dim cod = CInt(Sql("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente) VALUES (@p0, 'd', @p1, @p2, 0); SELECT SCOPE_IDENTITY()", "ENCURSO" & n, Date.Today.AddDays(-3), Date.Today.AddDays(3)))
        Using f As New Pharma360.frmGestionCiclosFichero()
            f.Show()
            Dim v = f.GridViewGestionarCiclosFichero
            v.FocusedRowHandle = FilaDelCiclo(v, cod)
            Dim msj = Responde(Sub() f.BarButtonItemEliminarCiclo.PerformClick())
            Assert.Contains(msj, Function(m) m.Contains("está activo en este momento"))
        End Using
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM prescr.T_FICHERO WHERE cod_fichero = @p0", cod)))
    End Sub
    <Fact>
    Public Sub CiclosFichero_GrabarNoReescribeLosCiclosSinCambios()
        ' A cycle wholly in the past, stamped with a different user; saving a new cycle must leave
        ' it untouched, so if the save rewrote every row its usuario would become 'admin'.
        Dim cod = CInt(Sql("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente, usuario) VALUES (@p0, 'd', '2019-01-01', '2019-06-30', 0, 'otro'); SELECT SCOPE_IDENTITY()", "CERRADO" & n))
        Using f As New Pharma360.frmGestionCiclosFichero()
            f.Show()
            f.BarButtonItemCrearNuevoCiclo.PerformClick()
            Dim v = f.GridViewGestionarCiclosFichero, h = v.FocusedRowHandle
            v.SetRowCellValue(h, "nombre", "NUEVO" & n)
            v.SetRowCellValue(h, "descripcion", "Ciclo de prueba")
            ' The new cycle lies seven to eight years ahead, clear of the validity of other rows.
            v.SetRowCellValue(h, "valido_desde", Date.Today.AddYears(7))
            v.SetRowCellValue(h, "valido_hasta", Date.Today.AddYears(8))
            Responde(Sub() f.BarButtonItemGrabarInformacion.PerformClick())
        End Using
        Assert.Equal("otro", Sql("SELECT usuario FROM prescr.T_FICHERO WHERE cod_fichero = @p0", cod))
    End Sub
    <Fact>
    Public Sub CiclosFichero_UnCicloSinFechasNoDescartaLosCambios()
        ' An existing future cycle is edited, then a new cycle with a name and no dates is added,
        ' so the save meets one valid pending edit and one incomplete row.
        Dim cod = CInt(Sql("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente) VALUES (@p0, 'd', @p1, @p2, 0); SELECT SCOPE_IDENTITY()", "EDITADO" & n, Date.Today.AddYears(5), Date.Today.AddYears(6)))
        Using f As New Pharma360.frmGestionCiclosFichero()
            f.Show()
            Dim v = f.GridViewGestionarCiclosFichero
            v.SetRowCellValue(FilaDelCiclo(v, cod), "descripcion", "Editado")
            f.BarButtonItemCrearNuevoCiclo.PerformClick()
            v.SetRowCellValue(v.FocusedRowHandle, "nombre", "SINFECHAS" & n)
            Dim msj = Responde(Sub() f.BarButtonItemGrabarInformacion.PerformClick())
            ' The edited description must still be in the dataset after the save attempt, so the
            ' incomplete new row does not make the form drop the other pending change; the boxes
            ' seen are the failure message.
            Assert.True("Editado" = CStr(f.DS_T_FICHERO.T_FICHERO.Select("cod_fichero = " & cod)(0)("descripcion")), String.Join(" | ", msj))
            f.DS_T_FICHERO.RejectChanges()
        End Using
    End Sub
#End Region

#Region "frmGestionFicherosPanelyCiclos"
    ' Un fichero con un médico asignado a un colaborador; devuelve su código.
    Private Function FicheroConPanel(vigente As Boolean) As Integer
        ' Builds a fichero named "PANEL" & n with a fixed half-year validity, one doctor whose
        ' audit and fichero codes are both "MF" & n, and an assignment of that doctor to
        ' collaborator n with frecuencia 2. The name depends only on n, so each test calls it at
        ' most once.
        Dim cod = CInt(Sql("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente) VALUES (@p0, 'd', '2020-01-01', '2020-06-30', @p1); SELECT SCOPE_IDENTITY()", "PANEL" & n, vigente))
        Sql("INSERT INTO dbo.T_PANEL_MEDICO (cod_medico_auditoria, cod_medico_fichero, nombre_medico) VALUES (@p0, @p0, @p1)", "MF" & n, "Dra. Prueba " & n)
        Sql("INSERT INTO prescr.T_CRUCE_FICHERO (cod_fichero, cod_visitado, tipo_visitado, cod_colab, frecuencia) VALUES (@p0, @p1, 'MEDICO', @p2, 2)", cod, "MF" & n, n)
        Return cod
    End Function

    Private Function BotonFichero(f As Pharma360.frmGestionFicherosPanelyCiclos, cod As Integer) As DevExpress.XtraBars.Navigation.AccordionControlElement
        ' Matches the accordion element by its exact text, for example n = 42 and cod = 7 give
        ' "PANEL42 [7]"; Single throws when there are none or several.
        Return f.AccordionControlElementListadoFichero.Elements.OfType(Of DevExpress.XtraBars.Navigation.AccordionControlElement)().Single(Function(b) b.Text = "PANEL" & n & " [" & cod & "]")
    End Function

    <Fact>
    Public Sub FicherosPanel_MuestraElPanelDeLaVersionElegida()
        Dim cod = FicheroConPanel(False)
        Using f As New Pharma360.frmGestionFicherosPanelyCiclos()
            f.Show()
            ' Clicking the element selects that version and loads its panel into the form's
            ' dataset.
            BotonFichero(f, cod).PerformClick()
            Dim panel = f.DS_V_APP_FICHERO_MEDICO.V_APP_FICHERO_MEDICO
            Assert.Equal(1, panel.Rows.Count)
            Assert.Equal("Dra. Prueba " & n, panel.Rows(0)("nombre_medico"))
            ' The frecuencia of 2 comes from the assignment inserted by FicheroConPanel.
            Assert.Equal(2, CInt(panel.Rows(0)("frecuencia")))
        End Using
    End Sub

    <Fact>
    Public Sub FicherosPanel_EstableceLaVersionVigente()
        ' A current version named 'ANT' exists before the test, and Reconecta makes the global
        ' configuration see it, so the form has a version to replace.
        Dim anterior = CInt(Sql("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente) VALUES ('ANT', 'd', '2019-01-01', '2019-06-30', 1); SELECT SCOPE_IDENTITY()"))
        Dim cod = FicheroConPanel(False)
        Reconecta()
        Using f As New Pharma360.frmGestionFicherosPanelyCiclos()
            f.Show()
            BotonFichero(f, cod).PerformClick()
            Dim msj = Responde(Sub() f.BarButtonItemSetearPeriodoVigente.PerformClick())
            Assert.Single(msj)
            ' The element of the version just set must be painted Tomato, the colour the test
            ' expects for the current one.
            Assert.Equal(Drawing.Color.Tomato, BotonFichero(f, cod).Appearance.Normal.BackColor)
        End Using
        Assert.True(CBool(Sql("SELECT vigente FROM prescr.T_FICHERO WHERE cod_fichero = @p0", cod)))
        ' Clears vigente on both rows so neither remains current for the tests that run after this
        ' one.
        Sql("UPDATE prescr.T_FICHERO SET vigente = 0 WHERE cod_fichero IN (@p0, @p1)", cod, anterior)
    End Sub
    <Fact>
    Public Sub FicherosPanel_SinVersionElegidaNoEstableceNinguna()
        ' Without clicking any element, setting the current version must give exactly one box
        ' asking for a valid date and leave 'ANT' current.
        Dim anterior = CInt(Sql("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente) VALUES ('ANT', 'd', '2019-01-01', '2019-06-30', 1); SELECT SCOPE_IDENTITY()"))
        Reconecta()
        Using f As New Pharma360.frmGestionFicherosPanelyCiclos()
            f.Show()
            Dim msj = Responde(Sub() f.BarButtonItemSetearPeriodoVigente.PerformClick())
            Assert.True(msj.Count = 1 AndAlso msj(0).Contains("seleccione una fecha válida"), String.Join(" | ", msj))
        End Using
        Assert.True(CBool(Sql("SELECT vigente FROM prescr.T_FICHERO WHERE cod_fichero = @p0", anterior)))
        Sql("UPDATE prescr.T_FICHERO SET vigente = 0 WHERE cod_fichero = @p0", anterior)
    End Sub
#End Region

#Region "frmValidaConsistenciaIntegralInformacion"
    <Fact>
    Public Sub ValidacionIntegral_ReejecutaYListaElClienteSinPoblacion()
        Dim cli As String = "C" & n
        ' The client points at the population code 'NOEXISTE', and its distributor is built in SQL
        ' as 'D' followed by the client code.
        Sql("INSERT INTO dbo.T_CLIDISTRIB (COD_CLIDISTRIB, CODIGO, NOMBRE, TIPO, COD_NEGOCIO, POBL_COD, DISTRIBUIDOR) VALUES (@p0, @p0, 'CLI', 'F', 1, 'NOEXISTE', 'D' + @p0)", cli)
        Using f As New Pharma360.frmValidaConsistenciaIntegralInformacion()
            f.Show()
            Responde(Sub() f.btnRefrescar.PerformClick())
            Dim filas = f.DS_t_validaciones_Integrales_procesos.t_validaciones_Integrales_procesos
            ' After the refresh the validation list must name this client exactly once, and the
            ' grid title turns red.
            Assert.Equal(1, filas.Select("valor_descriptivo = '" & cli & "'").Length)
            Assert.Equal(Drawing.Color.Red, f.Label_TituloGridenForm.ForeColor)
        End Using
        ' Removes the client afterwards so later validation runs do not list it.
        Sql("DELETE FROM dbo.T_CLIDISTRIB WHERE COD_CLIDISTRIB = @p0", cli)
    End Sub
#End Region

#Region "frmPlanesComercialesApoyo"
    ''' <summary>
    ''' Adds one grid row with the supporting segment, the supported segment and the weight, then
    ''' saves and returns the boxes, each answered Yes.
    ''' </summary>
    Private Function NuevoPlan(f As Pharma360.frmPlanesComercialesApoyo, queApoya As Integer, apoyado As Integer, peso As Decimal) As List(Of String)
        Dim v = f.DataGridView_planescomerciales_tabla
        v.AddNewRow()
        Dim h = v.FocusedRowHandle
        v.SetRowCellValue(h, "COD_SEG_QUEAPOYA", queApoya)
        v.SetRowCellValue(h, "COD_SEG_APOYADO", apoyado)
        v.SetRowCellValue(h, "PESO_APOYO", peso)
        Return Responde(Sub() f.btnGrabaPlanescomercialesapoyo.PerformClick())
    End Function

    <Fact>
    Public Sub PlanesApoyo_GrabaElPesoDeUnSegmentoDeApoyo()
        Using f As New Pharma360.frmPlanesComercialesApoyo()
            f.Show()
            ' Segment n supports segment n + 1 with weight 0.4, stored under the user set in the
            ' constructor.
            NuevoPlan(f, n, n + 1, 0.4D)
        End Using
        Assert.Equal(0.4D, CDec(Sql("SELECT PESO_APOYO FROM dbo.T_CONFIGURACION_SEGMENTOS_APOYO WHERE COD_SEG_QUEAPOYA = @p0 AND COD_SEG_APOYADO = @p1 AND USUARIO = 'admin'", n, n + 1)))
    End Sub

    <Fact>
    Public Sub PlanesApoyo_AvisaCuandoLosPesosSumanMasDeCien()
        Dim msj As List(Of String)
        ' Segment n already gives 0.7 to n + 1; the new row adds 0.5 to n + 2, so its weights
        ' total 0.7 + 0.5 = 1.2, that is 120%, which must trigger the "suman más de 100%" box.
        Sql("INSERT INTO dbo.T_CONFIGURACION_SEGMENTOS_APOYO (COD_SEG_QUEAPOYA, COD_SEG_APOYADO, PESO_APOYO) VALUES (@p0, @p1, 0.7)", n, n + 1)
        Using f As New Pharma360.frmPlanesComercialesApoyo()
            f.Show()
            msj = NuevoPlan(f, n, n + 2, 0.5D)
        End Using
        ' Runs before the assertion, so the rows for segment n are deleted whether or not the
        ' warning appeared.
        Sql("DELETE FROM dbo.T_CONFIGURACION_SEGMENTOS_APOYO WHERE COD_SEG_QUEAPOYA = @p0", n)
        Assert.Contains(msj, Function(m) m.Contains("suman más de 100%"))
    End Sub
#End Region

#Region "frmSectoresLogicosBricks"
    <Fact>
    Public Sub SectoresLogicos_GrabaUnSectorNuevo()
        Using f As New Pharma360.frmSectoresLogicosBricks()
            f.Show()
            Dim v = f.GridViewSectoresLogicosBricks
            v.AddNewRow()
            ' The new sector is filled with its population and name, then saved; the final query
            ' finds it by name and checks the population.
            v.SetRowCellValue(v.FocusedRowHandle, "pobl_cod", "P" & n)
            v.SetRowCellValue(v.FocusedRowHandle, "sector", "SECTOR" & n)
            Responde(Sub() f.ToolStripButtonGrabarSectoresLogicosBricks.PerformClick())
        End Using
        Assert.Equal("P" & n, Sql("SELECT pobl_cod FROM ddd.T_SECTOR_BRICK WHERE sector = @p0", "SECTOR" & n))
    End Sub
    <Fact>
    Public Sub SectoresLogicos_CopiaLosBricksDeLaPoblacionCentralAlSector()
        Dim pobl As String = "P" & n
        ' A sector in population "P" & n plus two bricks of that population, "B" & n and "C" & n;
        ' copying must put both into the sector.
        Dim cod = CInt(Sql("INSERT INTO ddd.T_SECTOR_BRICK (pobl_cod, sector) VALUES (@p0, @p1); SELECT SCOPE_IDENTITY()", pobl, "SECTOR" & n))
        For Each b In {"B" & n, "C" & n}
            Sql("INSERT INTO ddd.T_BRICK_DDD (cod_brick, brick, pobl_cod) VALUES (@p0, 'BRICK', @p1)", b, pobl)
        Next
        Using f As New Pharma360.frmSectoresLogicosBricks()
            f.Show()
            ' No answers are passed, so every box from the copy is answered Yes; the two rows must
            ' then appear in the form's dataset and in the database.
            CopiaBloques(f, cod)
            Assert.Equal(2, f.DS_T_BRICKSXSECTOR.T_BRICKSXSECTOR.Select("cod_sector = " & cod).Length)
        End Using
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM ddd.T_BRICKSXSECTOR WHERE cod_sector = @p0", cod)))
    End Sub
    <Fact>
    Public Sub SectoresLogicos_NoCopiarLosBricksConservaLoQueFaltaGrabar()
        Dim pobl As String = "P" & n
        Dim cod = CInt(Sql("INSERT INTO ddd.T_SECTOR_BRICK (pobl_cod, sector) VALUES (@p0, @p1); SELECT SCOPE_IDENTITY()", pobl, "SECTOR" & n))
        ' A single brick of the population, added to the sector by hand in the grid before the
        ' copy is launched.
        Sql("INSERT INTO ddd.T_BRICK_DDD (cod_brick, brick, pobl_cod) VALUES (@p0, 'BRICK', @p1)", "B" & n, pobl)
        Using f As New Pharma360.frmSectoresLogicosBricks()
            f.Show()
            Dim v = f.GridViewBricksxSectoresLogicos
            v.AddNewRow()
            v.SetRowCellValue(v.FocusedRowHandle, "cod_sector", cod)
            v.SetRowCellValue(v.FocusedRowHandle, "cod_brick", "B" & n)
            ' Commits the grid edit into the dataset without saving it to the database; it must
            ' return True.
            Assert.True(v.UpdateCurrentRow())
            ' Every box from the copy is answered No, so the copy is declined.
            CopiaBloques(f, cod, DialogResult.No)
            ' el brick agregado sin grabar sigue pendiente de grabar
            Assert.Single(f.DS_T_BRICKSXSECTOR.T_BRICKSXSECTOR.Select("cod_sector = " & cod))
            Assert.True(f.DS_T_BRICKSXSECTOR.HasChanges())
        End Using
        ' Nothing was saved, so the database has no rows for the sector.
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM ddd.T_BRICKSXSECTOR WHERE cod_sector = @p0", cod)))
    End Sub
#End Region

#Region "frmCreacionCampoAnaliticoBIPivots"
    <Fact>
    Public Sub CampoAnalitico_DevuelveLaDefinicionDelCampo()
        Using f As New Pharma360.frmCreacionCampoAnaliticoBIPivots()
            f.Show()
            ' The accept button starts disabled and is pressed only after a name, type and
            ' precision are set.
            Assert.False(f.SimpleButtonAceptar.Enabled)
            f.TextEditNombreCampo.Text = "Margen"
            ' The indices are positions in the form's lists: the test expects type index 2 to give
            ' "porcentual" and precision index 1 to give 1, with the sample label mentioning "32".
            f.ComboBoxEditTipoDatos.SelectedIndex = 2
            f.ComboBoxEditPrecision.SelectedIndex = 1
            Assert.Contains("32", f.LabelControlMuestraTipoDatos.Text)
            f.SimpleButtonAceptar.PerformClick()
            ' Accepting closes the dialog with OK and exposes the name, type and precision through
            ' the form's properties.
            Assert.Equal(DialogResult.OK, f.DialogResult)
            Assert.Equal("Margen", f.NombreCampo)
            Assert.Equal("porcentual", f.TipoDatos)
            Assert.Equal(1, f.Precision)
        End Using
    End Sub
#End Region

#Region "frmPesosPorcentualesRubrosModeloComisionesFFVV"
    <Fact>
    Public Sub PesosComisiones_CargaLaVersionElegidaYGrabaElPesoEditado()
        ' Mod binds tighter than +, so the year is 7000 + (n Mod 2000), from 7000 to 8999; for
        ' example n = 2345 gives 7345 and the version "Enero-7345".
        Dim anio As Integer = 7000 + n Mod 2000
        Sql("INSERT INTO incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO (ANIO, MES, COD_COLAB, COD_PRODUCTO, PESO_RELATIVO_VENTA_BASE, USUARIO) VALUES (@p0, 'Enero', @p1, 1, 0.5, 'x')", anio, n)
        Using f As New Pharma360.frmPesosPorcentualesRubrosModeloComisionesFFVV()
            f.Show()
            Dim cmb = f.cmbVersionPesosRubrosComisionesFFVV
            ' Locates the version by its displayed text "Enero-" & anio; First throws if the form
            ' did not list it.
            Dim i = Enumerable.Range(0, cmb.Items.Count).First(Function(k) cmb.GetItemText(cmb.Items(k)) = "Enero-" & anio)
            ' Selecting the version loads its rows and may raise boxes, hence Responde.
            Responde(Sub() cmb.SelectedIndex = i)
            Dim v = f.GridViewPesosRubrosModeloComisiones
            Assert.Equal(1, v.RowCount)
            Assert.Equal(n, CInt(v.GetRowCellValue(0, "COD_COLAB")))
            ' The weight goes from the inserted 0.5 to 0.75 and must be in the database after the
            ' save.
            v.SetRowCellValue(0, "PESO_RELATIVO_VENTA_BASE", 0.75D)
            Responde(Sub() f.ToolStripBtnGrabarSegmentosxColaborador.PerformClick())
        End Using
        Assert.Equal(0.75D, CDec(Sql("SELECT PESO_RELATIVO_VENTA_BASE FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO WHERE ANIO = @p0 AND COD_COLAB = @p1", anio, n)))
    End Sub
    <Fact>
    Public Sub PesosComisiones_DuplicaLaVersionCargadaEnOtroMes()
        ' Same year formula as the previous test, 7000 to 8999.
        Dim anio As Integer = 7000 + n Mod 2000
        Sql("INSERT INTO incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO (ANIO, MES, COD_COLAB, COD_PRODUCTO, PESO_RELATIVO_VENTA_BASE, USUARIO) VALUES (@p0, 'Enero', @p1, 1, 0.5, 'x')", anio, n)
        Using f As New Pharma360.frmPesosPorcentualesRubrosModeloComisionesFFVV()
            f.Show()
            Dim cmb = f.cmbVersionPesosRubrosComisionesFFVV
            Dim i = Enumerable.Range(0, cmb.Items.Count).First(Function(k) cmb.GetItemText(cmb.Items(k)) = "Enero-" & anio)
            Responde(Sub() cmb.SelectedIndex = i)
            ' Destination is the same year and the month Febrero, so the copy must produce a
            ' Febrero row with the source weight 0.5.
            f.cmbAnioDes.Text = anio.ToString()
            f.cmbMesDes.Text = "Febrero"
            Dim msj = Responde(Sub() f.btnCopiar.PerformClick())
            Assert.Contains(msj, Function(m) m.Contains("Copia Finalizada"))
        End Using
        Assert.Equal(0.5D, CDec(Sql("SELECT PESO_RELATIVO_VENTA_BASE FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO WHERE ANIO = @p0 AND MES = 'Febrero' AND COD_COLAB = @p1", anio, n)))
    End Sub
    <Fact>
    Public Sub PesosComisiones_EstableceLaVersionCargadaComoVigente()
        Dim anio As Integer = 7000 + n Mod 2000
        ' Keeps the current year and month parameters so the Finally block puts them back whatever
        ' happens in the test.
        Dim anterior = {Sql("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_PESOS_TABLA_COMISIONES_VIGENTE'"), Sql("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_PESOS_TABLA_COMISIONES_VIGENTE'")}
        Sql("INSERT INTO incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO (ANIO, MES, COD_COLAB, COD_PRODUCTO, PESO_RELATIVO_VENTA_BASE, USUARIO) VALUES (@p0, 'Marzo', @p1, 1, 0.5, 'x')", anio, n)
        Try
            Using f As New Pharma360.frmPesosPorcentualesRubrosModeloComisionesFFVV()
                f.Show()
                Dim cmb = f.cmbVersionPesosRubrosComisionesFFVV
                ' Loads the Marzo version of the test year, then promotes it to current with the
                ' parameter button.
                Responde(Sub() cmb.SelectedIndex = Enumerable.Range(0, cmb.Items.Count).First(Function(k) cmb.GetItemText(cmb.Items(k)) = "Marzo-" & anio))
                Responde(Sub() f.btnActualizarParametro.PerformClick())
                ' The label and both parameters must reflect the promoted version, the year stored
                ' as text.
                Assert.Equal("Versión vigente: Marzo-" & anio, f.lblAnioMesVigente.Text)
            End Using
            Assert.Equal(anio.ToString(), Sql("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_PESOS_TABLA_COMISIONES_VIGENTE'"))
            Assert.Equal("Marzo", Sql("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_PESOS_TABLA_COMISIONES_VIGENTE'"))
        Finally
            Sql("UPDATE dbo.T_PARAMETROS SET valor = @p0 WHERE parametro = 'ANIO_PESOS_TABLA_COMISIONES_VIGENTE'", anterior(0))
            Sql("UPDATE dbo.T_PARAMETROS SET valor = @p0 WHERE parametro = 'MES_PESOS_TABLA_COMISIONES_VIGENTE'", anterior(1))
        End Try
    End Sub
#End Region

#Region "frmDataFactMultidimensional_P360"
    <Fact>
    Public Sub DataFact_LlenaElCuboConLasMedidasMultiperiodoDelCorte()
        ' The year is 2400 + (n Mod 500), from 2400 to 2899; for example n = 2345 gives 2745.
        Dim anio As Integer = 2400 + n Mod 500
        ' Both the item's product code and the segment code are n; the assertions expect the sales
        ' to appear under the segment's description "SEG" & n.
        Sql("INSERT INTO ddd.T_SEGMENTOS (COD_SEG, CORE, APOYO, DES_SEGMENTO) VALUES (@p0, 1, 0, @p1)", n, "SEG" & n)
        Sql("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD, COD_PRODUCTO) VALUES (@p0, @p0, 'ITEM', 'D', @p1)", "I" & n, n)
        ' Each pair is (month, net value): March 100, February 40, March 5, one unit each.
        For Each fila In {({3, 100}), ({2, 40}), ({3, 5})}
            Sql("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, COD_COLAB, UNIDADES, VALOR_VENTA_NETO) VALUES (DATEFROMPARTS(@p0, @p1, 1), @p0, 'M', @p2, 'C', 'P', 0, 1, @p3)", anio, fila(0), "I" & n, fila(1))
        Next
        Using f As New Pharma360.frmDataFactMultidimensional_P360()
            ' Opening the form may itself raise boxes, so Show goes through Responde.
            Responde(Sub() f.Show())
            f.TextEdit_fechaCorte.Text = New Date(anio, 3, 1).ToString()
            ' With a cut-off on March 1 of the test year and two months, Mes_0 is March = 100 + 5
            ' = 105, Mes_1 is February = 40, and Trim_0 = 105 + 40 = 145.
            f.TextEdit_numeromeses.Text = "2"
            Dim msj = Responde(Sub() f.SimpleButton1.PerformClick())
            ' A successful fill raises no box at all.
            Assert.Empty(msj)
            Dim fila = DirectCast(f.PivotGridControl1.DataSource, DataTable).Select("PRODUCTO = 'SEG" & n & "'").Single()
            Assert.Equal(105D, CDec(fila("Mes_0")))
            Assert.Equal(40D, CDec(fila("Mes_1")))
            Assert.Equal(145D, CDec(fila("Trim_0")))
            ' Only two months were requested, so there is no Mes_2 column.
            Assert.False(f.PivotGridControl1.DataSource.Columns.Contains("Mes_2"))
        End Using
    End Sub
#End Region

#Region "frmPerfilPrescriptivoMedico"
    <Fact>
    Public Sub PerfilPrescriptivo_AsignaElMedicoAlColaboradorEnElFicheroVigente()
        ' Adds a current fichero and collaborator n; Reconecta reloads the global current version
        ' before it is read.
        Sql("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente) VALUES ('VIG', 'd', '2020-01-01', '2020-06-30', 1)")
        Sql("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, NOMBRE, COD_TIPO) VALUES (@p0, @p0, 'REP PRUEBA', 1)", n)
        Reconecta()
        ' The fichero is taken from the reloaded global, not from the inserted row, so the check
        ' holds whichever current row the reload picked.
        Dim fichero As Integer = Pharma360.vg_codigo_fichero_medico_version_vigente
        Dim medico As String = "MP" & n
        Using f As New Pharma360.frmPerfilPrescriptivoMedico()
            Responde(Sub() f.Show(medico, "Dr. Prueba"))
            Dim lista = f.CheckedListBoxControlListadoColaboradores
            ' Exactly one list entry must carry collaborator n; it starts unchecked and is checked
            ' before assigning.
            Dim i = Enumerable.Range(0, lista.ItemCount).Single(Function(k) CInt(lista.GetItemValue(k)) = n)
            Assert.False(lista.GetItemChecked(i))
            lista.SetItemChecked(i, True)
            Responde(Sub() f.BarButtonItemAsignarMedicosFicheroVigente.PerformClick())
        End Using
        ' One assignment of the doctor to collaborator n in the current fichero must exist.
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM prescr.T_CRUCE_FICHERO WHERE cod_fichero = @p0 AND cod_visitado = @p1 AND cod_colab = @p2", fichero, medico, n)))
    End Sub
#End Region

#Region "frmListadoContactosNotificaciones"
    <Fact>
    Public Sub ListadoContactos_EnviaElCuboAlContactoMarcado()
        ' Collaborator n is a contact with an email address built from n.
        Sql("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, NOMBRE, COD_TIPO, email) VALUES (@p0, @p0, 'CONTACTO', 1, @p1)", n, "c" & n & "@localhost")
        Dim ventas As New DataTable("Ventas")
        ventas.Columns.Add("Producto") : ventas.Columns.Add("Unidades", GetType(Integer))
        ventas.Rows.Add("Amoxicilina 500", 120)
        ' A minimal cube: one product row and one data field, handed to the form with a title.
        Using cubo As New DevExpress.XtraPivotGrid.PivotGridControl() With {.DataSource = ventas}, f As New Pharma360.frmListadoContactosNotificaciones()
            cubo.Fields.Add(New DevExpress.XtraPivotGrid.PivotGridField("Producto", DevExpress.XtraPivotGrid.PivotArea.RowArea))
            cubo.Fields.Add(New DevExpress.XtraPivotGrid.PivotGridField("Unidades", DevExpress.XtraPivotGrid.PivotArea.DataArea))
            f.Show(cubo, "Ventas " & n)
            Dim lista = f.ListBox_ColaboradoresContactosNotificaciones
            lista.SetItemChecked(Enumerable.Range(0, lista.ItemCount).Single(Function(k) CInt(lista.GetItemValue(k)) = n), True)
            ' Checking the toggle triggers the send; the only box expected is the success one,
            ' compared as "title: text" from the resources, the format Responde records.
            Dim msj = Responde(Sub() f.btnSeleccionaContactosEmail.Checked = True)
            Assert.Equal({Pharma360.My.Resources.mensaje_informacionGeneradaexitosamente & ": " & Pharma360.My.Resources.mensaje_mensaje_informacionEnviadaexitosamenteDetalle}, msj.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ListadoContactos_SinContactosMarcadosNoEnvia()
        ' An empty cube and no contact checked: the only box must be the incomplete-information
        ' one, and nothing is sent.
        Using cubo As New DevExpress.XtraPivotGrid.PivotGridControl() With {.DataSource = New DataTable()}, f As New Pharma360.frmListadoContactosNotificaciones()
            f.Show(cubo, "Vacío")
            Dim msj = Responde(Sub() f.btnSeleccionaContactosEmail.Checked = True)
            Assert.Equal({Pharma360.My.Resources.mensaje_informacionIncompleta & ": " & Pharma360.My.Resources.mensaje_ContactosNoSeleccionados}, msj.ToArray())
        End Using
    End Sub
#End Region

#Region "frmPerfil360Colaborador"
    <Fact>
    Public Sub Perfil360_MuestraLosSegmentosDeLaVersionVigenteDelColaborador()
        ' Reads the current segment version from the parameters and places segment n for
        ' collaborator n in it, so the profile shows it on opening.
        Dim mes = CStr(Sql("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_SEGMENTOS_X_COLABORADOR_VIGENTE'"))
        Dim anio = CInt(Sql("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_SEGMENTOS_X_COLABORADOR_VIGENTE'"))
        Sql("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, NOMBRE, COD_TIPO) VALUES (@p0, @p0, 'REP 360', 1)", n)
        Sql("INSERT INTO ddd.T_SEGMENTOS (COD_SEG, CORE, APOYO, DES_SEGMENTO) VALUES (@p0, 1, 0, @p1)", n, "SEG" & n)
        Sql("INSERT INTO ddd.T_SEGMENTOSXCOLABORADOR (COD_SEG, COD_COLAB, ANIO, MES) VALUES (@p0, @p0, @p1, @p2)", n, anio, mes)
        Dim colaboradores As New DataTable()
        ' Columns are added without a type, so they hold text; the row passed to Show carries
        ' code, function and name.
        For Each c In {"COD_COLAB", "COD_FUNCION", "NOMBRE"} : colaboradores.Columns.Add(c) : Next
        colaboradores.Rows.Add(n, 1, "REP 360")
        Using f As New Pharma360.frmPerfil360Colaborador()
            Dim msj = Responde(Sub() f.Show(colaboradores.Rows(0), "VISUALIZAR PERFIL"))
            ' Opening the profile must not raise any box that starts with the process error
            ' message.
            Assert.DoesNotContain(msj, Function(m) m.StartsWith(Pharma360.My.Resources.mensaje_errorEjecucionProceso))
            Assert.Equal("REP 360", f.DS_V_APP_COLABORADOR360_PERFIL.V_APP_COLABORADOR360_PERFIL.Single()("COLABORADOR"))
            Assert.Equal("SEG" & n, f.DS_V_APP_COLABORADOR360_SEGMENTOS.V_APP_COLABORADOR360_SEGMENTOS.Single()("SEGMENTO"))
        End Using
    End Sub
    ' Otra versión en el combo recarga la grilla según el tipo (colaborador o supervisor), sea cual sea la función del colaborador.
    <Fact>
    Public Sub Perfil360_OtraVersionDeSegmentosRecargaLaGrillaConCualquierFuncion()
        ' The year is 5000 + (n Mod 2000), from 5000 to 6999, so the "Marzo" version is not the
        ' current one and the grid starts empty.
        Dim anio As Integer = 5000 + n Mod 2000
        Sql("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, NOMBRE, COD_TIPO, COD_FUNCION) VALUES (@p0, @p0, 'GERENTE 360', 1, 7)", n)
        Sql("INSERT INTO ddd.T_SEGMENTOS (COD_SEG, CORE, APOYO, DES_SEGMENTO) VALUES (@p0, 1, 0, @p1)", n, "SEG" & n)
        Sql("INSERT INTO ddd.T_SEGMENTOSXCOLABORADOR (COD_SEG, COD_COLAB, ANIO, MES) VALUES (@p0, @p0, @p1, 'Marzo')", n, anio)
        Dim colaboradores As New DataTable()
        For Each c In {"COD_COLAB", "COD_FUNCION", "NOMBRE"} : colaboradores.Columns.Add(c) : Next
        colaboradores.Rows.Add(n, 7, "GERENTE 360")
        Using f As New Pharma360.frmPerfil360Colaborador()
            Responde(Sub() f.Show(colaboradores.Rows(0), "VISUALIZAR PERFIL"))
            Dim segmentos = f.DS_V_APP_COLABORADOR360_SEGMENTOS.V_APP_COLABORADOR360_SEGMENTOS
            Assert.Empty(segmentos)
            Dim cmb = f.cmbversionSegmentosCompetitivos
            Dim i = Enumerable.Range(0, cmb.Items.Count).First(Function(k) cmb.GetItemText(cmb.Items(k)) = "Marzo-" & anio)
            ' Choosing the version must raise no box and load exactly the segment n.
            Assert.Empty(Responde(Sub() cmb.SelectedIndex = i))
            Assert.Equal("SEG" & n, segmentos.Single()("SEGMENTO"))
        End Using
    End Sub
    ' Al heredar, un origen con colaboradores a cargo muestra los segmentos de su equipo, sea cual sea su función,
    ' y no los del origen elegido antes.
    <Fact>
    Public Sub Perfil360_OrigenSupervisorMuestraLosSegmentosDeSuEquipo()
        Dim mes = CStr(Sql("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_SEGMENTOS_X_COLABORADOR_VIGENTE'"))
        Dim anio = CInt(Sql("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_SEGMENTOS_X_COLABORADOR_VIGENTE'"))
        ' Columns: code, superior code (T_C_COD_COLAB), name, type and function.
        Const colaborador = "INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, NOMBRE, COD_TIPO, COD_FUNCION) VALUES (@p0, @p1, @p2, 1, @p3)"
        ' n reports to itself; n + 1 has function 5 and reports to itself; n + 2 reports to n + 1,
        ' so n + 1's team is n + 2.
        Sql(colaborador, n, n, "REP " & n, 1)
        Sql(colaborador, n + 1, n + 1, "JEFE " & n, 5)
        Sql(colaborador, n + 2, n + 1, "REP " & (n + 2), 1)
        For Each c In {n, n + 2}
            Sql("INSERT INTO ddd.T_SEGMENTOS (COD_SEG, CORE, APOYO, DES_SEGMENTO) VALUES (@p0, 1, 0, @p1)", c, "SEG" & c)
            Sql("INSERT INTO ddd.T_SEGMENTOSXCOLABORADOR (COD_SEG, COD_COLAB, ANIO, MES) VALUES (@p0, @p0, @p1, @p2)", c, anio, mes)
        Next
        Using f As New Pharma360.frmPerfil360Colaborador()
            Responde(Sub() f.Show("HEREDAR CONFIGURACION"))
            Dim segmentos = f.DS_V_APP_COLABORADOR360_SEGMENTOS.V_APP_COLABORADOR360_SEGMENTOS
            ' Origin n shows its own segment, SEG n.
            Responde(Sub() f.GridLookUpEditColaboradorOrigen.EditValue = n)
            Assert.Equal("SEG" & n, segmentos.Single()("SEGMENTO"))
            ' Switching the origin to n + 1 must raise no box and replace the list with the team's
            ' SEG (n + 2) only; Single fails if SEG n was left behind.
            Assert.Empty(Responde(Sub() f.GridLookUpEditColaboradorOrigen.EditValue = n + 1))
            Assert.Equal("SEG" & (n + 2), segmentos.Single()("SEGMENTO"))
        End Using
    End Sub
    <Fact>
    Public Sub Perfil360_HeredaLosSegmentosDelColaboradorBaseAlDestino()
        Dim mes = CStr(Sql("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_SEGMENTOS_X_COLABORADOR_VIGENTE'"))
        Dim anio = CInt(Sql("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_SEGMENTOS_X_COLABORADOR_VIGENTE'"))
        For Each c In {n, n + 1}
            Sql("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, NOMBRE, COD_TIPO, COD_FUNCION) VALUES (@p0, @p0, @p1, 1, 1)", c, "REP " & c)
        Next
        Sql("INSERT INTO ddd.T_SEGMENTOS (COD_SEG, CORE, APOYO, DES_SEGMENTO) VALUES (@p0, 1, 0, @p1)", n, "SEG" & n)
        Sql("INSERT INTO ddd.T_SEGMENTOSXCOLABORADOR (COD_SEG, COD_COLAB, ANIO, MES) VALUES (@p0, @p0, @p1, @p2)", n, anio, mes)
        Using f As New Pharma360.frmPerfil360Colaborador()
            Responde(Sub() f.Show("HEREDAR CONFIGURACION"))
            Responde(Sub() f.GridLookUpEditColaboradorOrigen.EditValue = n)
            ' Turning the segments switch on makes segments part of what is inherited from origin
            ' n by destination n + 1.
            f.ToggleSwitchSegmentosCompetitivos.IsOn = True
            Responde(Sub() f.GridLookUpEditColaboradorDestino.EditValue = n + 1)
            ' la última página del asistente, donde están las acciones
            Responde(Sub() f.WizardControlPerfil360.SelectedPage = f.CompletionWizardPageHeredarP360)
            ' The first box is answered Yes and the second and any later ones No; exactly two
            ' boxes must appear, none of them the error message.
            Dim msj = Responde(Sub() f.btnCopiarConfiguracionyMantenerConfRepFuente.PerformClick(), DialogResult.Yes, DialogResult.No)
            Assert.Equal(2, msj.Count)
            Assert.DoesNotContain(msj, Function(m) m.StartsWith(Pharma360.My.Resources.mensaje_errorEjecucionProceso))
        End Using
        Const segmentos = "SELECT COUNT(*) FROM ddd.T_SEGMENTOSXCOLABORADOR WHERE COD_SEG = @p0 AND COD_COLAB = @p1 AND ANIO = @p2 AND MES = @p3"
        ' The destination gains segment n in the current version, and the origin keeps its own
        ' row, so each has exactly one.
        Assert.Equal(1, CInt(Sql(segmentos, n, n + 1, anio, mes)))
        Assert.Equal(1, CInt(Sql(segmentos, n, n, anio, mes)))
    End Sub
#End Region

#Region "frmPesosPorcentualesDistribucionColaboradoresxPoblacion"
    <Fact>
    Public Sub PesosDistribucion_CargaLaVersionElegidaYGrabaElPorcentajeAjustado()
        ' The year is 5000 + (n Mod 2000), from 5000 to 6999; the single row starts at
        ' PORCENTAJE_AJUSTADO 1.
        Dim anio As Integer = 5000 + n Mod 2000
        Sql("INSERT INTO dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION (ANIO, MES, COD_LINEA, COD_SEG, COD_POBL, COD_COLAB, COD_SUP, TIPO, PORCENTAJE_AJUSTADO) VALUES (@p0, 'Enero', 'L', @p1, 'P', @p1, @p1, 'SEDE', 1)", anio, n)
        Using f As New Pharma360.frmPesosPorcentualesDistribucionColaboradoresxPoblacion()
            Responde(Sub() f.Show())
            Dim cmb = f.cmbVersionPesosPorcentualesRedistribucion
            Dim i = Enumerable.Range(0, cmb.Items.Count).First(Function(k) cmb.GetItemText(cmb.Items(k)) = "Enero-" & anio)
            Responde(Sub() cmb.SelectedIndex = i)
            Dim v = f.DataGridView_Porcentajes_tabla
            Assert.Equal(1, v.RowCount)
            ' The only grid row is adjusted to 0.6, which must reach the database after saving.
            v.SetRowCellValue(0, "PORCENTAJE_AJUSTADO", 0.6D)
            Responde(Sub() f.btnGrabapesosporcentualesLineasApoyo.PerformClick())
        End Using
        Assert.Equal(0.6D, CDec(Sql("SELECT PORCENTAJE_AJUSTADO FROM dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION WHERE ANIO = @p0 AND COD_COLAB = @p1", anio, n)))
    End Sub
#End Region

#Region "frmVisualizadorReportesCrystalReports"
    <Fact>
    Public Sub VisorCrystal_AvisaCuandoFaltaElArchivoDelReporte()
        Using f As New Pharma360.frmVisualizadorReportesCrystalReports()
            ' The report file name is built from n, so no such file exists.
            Dim msj = Responde(Sub() f.Show("rpt_noexiste" & n & ".rpt", 2026, "Enero"))
            ' Un solo visor carga el reporte, así que avisa una sola vez.
            Assert.Equal({"Error en Reporte: Error: El archivo del reporte no fue encontrado."}, msj)
        End Using
    End Sub

    ' Dos visores abiertos: cerrar el primero no cierra el reporte del segundo, que sigue con sus parámetros.
    <Fact>
    Public Sub VisorCrystal_CerrarUnVisorNoCierraElReporteDelOtro()
        ' The report is named by a resource, so the working directory is set to the application's
        ' base folder while the viewers load it and restored in Finally.
        Dim directorio = Environment.CurrentDirectory
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Try
            ' The second viewer is created first and disposed last, so it outlives the first.
            Using segundo As New Pharma360.frmVisualizadorReportesCrystalReports()
                Using primero As New Pharma360.frmVisualizadorReportesCrystalReports()
                    Responde(Sub() primero.Show(Pharma360.My.Resources.recurso_reporte_ParametrosRankingMensual_nombre, 2026, "Enero"))
                    Responde(Sub() segundo.Show(Pharma360.My.Resources.recurso_reporte_ParametrosRankingMensual_nombre, 2026, "Febrero"))
                End Using
                segundo.CrystalReportViewer1.RefreshReport()
                ' After a refresh, the one TextBox inside the surviving viewer must still show its
                ' own month parameter, Febrero.
                Assert.Contains("p_mes: Febrero", segundo.CrystalReportViewer1.Controls.OfType(Of TextBox)().Single().Text)
            End Using
        Finally
            Environment.CurrentDirectory = directorio
        End Try
    End Sub
#End Region

End Class
