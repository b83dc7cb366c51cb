' Pesos de distribución y auditoría de zonas de visita: la grabación de pesos corregida tras una rechazada y
' la auditoría de zonas tras duplicar un plan de exclusión, por las pantallas del programa con el administrador
' conectado, contra el sustituto de SQL Server (catálogo de My.Settings), sobre filas propias de cada prueba.
<Collection("VariablesGlobalesP360")>
Public Class JobsPesosAuditoriaTests

    Private ReadOnly n As Integer = NumeroUnico()
    Private Shared conectado As Boolean

    Sub New()
        ConectarAdministrador(conectado)
    End Sub

    ' Un peso (100 %, válido) del colaborador n en enero de un año propio, y la ventana de pesos abierta en esa versión.
    Private Function PesosDeEnero() As Pharma360.frmPesosPorcentualesDistribucionColaboradoresxPoblacion
        Dim anio = 9000 + n Mod 900
        Ejecutar("INSERT INTO dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION (ANIO, MES, COD_LINEA, COD_SEG, COD_POBL, COD_COLAB, COD_SUP, COD_LINEA_QUEAPOYA, COD_SEG_QUEAPOYA, TIPO, PORCENTAJE_AJUSTADO, VALIDACION, USUARIO) VALUES (@p0, 'Enero', 'L', @p1, 'P', @p1, @p1, 'L', @p1, 'SEDE', 100, 1, 'admin')", anio, n)
        Dim f = Abrir(New Pharma360.frmPesosPorcentualesDistribucionColaboradoresxPoblacion())
        Responder(Sub() f.cmbVersionPesosPorcentualesRedistribucion.SelectedIndex = f.cmbVersionPesosPorcentualesRedistribucion.FindStringExact("Enero-" & anio))
        Return f
    End Function

    ' Pesos de distribución: tras una grabación rechazada ("no suman 100", un solo peso de 50), el peso corregido se graba
    ' con el mismo botón, sin error de concurrencia.
    <Fact>
    Public Sub PesosDistribucion_LaCorreccionTrasUnRechazoSeGraba()
        Using f = PesosDeEnero()
            Dim v = f.DataGridView_Porcentajes_tabla
            v.SetRowCellValue(0, "PORCENTAJE_AJUSTADO", 50D)
            Dim vistos = Responder(Sub() f.btnGrabapesosporcentualesLineasApoyo.PerformClick())
            Assert.True(vistos.Any(Function(m) m.Contains("no suman 100")), String.Join(" | ", vistos))
            v.SetRowCellValue(0, "PORCENTAJE_AJUSTADO", 100D)
            vistos = Responder(Sub() f.btnGrabapesosporcentualesLineasApoyo.PerformClick())
            Assert.False(vistos.Any(Function(m) m.Contains("Concurrency")), String.Join(" | ", vistos))
        End Using
        Assert.Equal(100D, CDec(Ejecutar("SELECT PORCENTAJE_AJUSTADO FROM dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION WHERE COD_COLAB = @p0", n)))
    End Sub

    ' Pesos de distribución: la sincronización da a las filas de dos representantes que visitan la población con un
    ' segmento y de uno con otro su línea y segmento de apoyo (los propios), su número de representantes y su parte (50 %, 50 %,
    ' 100 %); 70 + 50 se graba y la validación lo rechaza con su mensaje, sin otro cuadro; 50 + 50 se graba sin más cuadro que la pregunta.
    <Fact>
    Public Sub PesosDistribucion_LasFilasSincronizadasSeGrabanYValidan()
        Dim anio = 9000 + n Mod 900, lin = n.ToString("X5"), pob = "P" & n
        For Each s In {n, n + 1}
            Ejecutar("INSERT INTO ddd.T_SEGMENTOS (COD_SEG, DES_SEGMENTO, COD_LINEA) VALUES (@p0, 'SEG', @p1)", s, lin)
        Next
        For Each r In {({n, n}), ({n + 1, n}), ({n + 2, n + 1})}
            Ejecutar("INSERT INTO dbo.T_POBLACIONXREPRESXVISITA (ANIO, MES, COD_SUP, COD_COLAB, COD_POB, TIPO) VALUES (@p0, 'Enero', 1, @p1, @p2, 'SEDE')", anio, r(0), pob)
            Ejecutar("INSERT INTO ddd.T_SEGMENTOSXCOLABORADOR (COD_SEG, COD_COLAB, ANIO, MES) VALUES (@p0, @p1, @p2, 'Enero')", r(1), r(0), anio)
        Next
        Ejecutar("INSERT INTO dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION (ANIO, MES, COD_LINEA, COD_SEG, COD_POBL, COD_COLAB, COD_SUP, COD_LINEA_QUEAPOYA, COD_SEG_QUEAPOYA, TIPO, USUARIO) VALUES (@p0, 'Enero', @p1, @p2, @p3, @p2, 1, @p1, @p2, 'SEDE', 'admin')", anio, lin, n, pob)
        Using f = Abrir(New Pharma360.frmPesosPorcentualesDistribucionColaboradoresxPoblacion())
            Dim cmb = f.cmbVersionPesosPorcentualesRedistribucion, v = f.DataGridView_Porcentajes_tabla
            Responder(Sub() cmb.SelectedIndex = cmb.FindStringExact("Enero-" & anio))
            Responder(Sub() f.btnValidacionDistribucionPorcentual.PerformClick())
            Dim fila = Function(r As Integer) Enumerable.Range(0, v.RowCount).Single(Function(h) CInt(v.GetRowCellValue(h, "COD_COLAB")) = r)
            Dim reps = {n, n + 1, n + 2}
            Assert.Equal({lin & n, lin & n, lin & (n + 1)}, reps.Select(Function(r) String.Concat(v.GetRowCellValue(fila(r), "COD_LINEA_QUEAPOYA"), v.GetRowCellValue(fila(r), "COD_SEG_QUEAPOYA"))))
            Assert.Equal({0.5D, 0.5D, 1D}, reps.Select(Function(r) CDec(v.GetRowCellValue(fila(r), "PORCENTAJE_ORIGINAL"))))
            Assert.Equal({2, 2, 1}, reps.Select(Function(r) CInt(v.GetRowCellValue(fila(r), "FACTOR_ORIGINAL"))))
            For Each peso In {"70", "50"}
                v.FocusedRowHandle = fila(n)
                Escribir(v, "PORCENTAJE_AJUSTADO", peso)
                Dim vistos = Responder(Sub() f.btnGrabapesosporcentualesLineasApoyo.PerformClick())
                Assert.True(vistos.Count = If(peso = "70", 2, 1) AndAlso vistos.Last().Contains(If(peso = "70", "no suman 100", "Desea Grabar")), String.Join(" | ", vistos))
                Assert.Equal(CDec(peso) / 100, CDec(Ejecutar("SELECT PORCENTAJE_AJUSTADO FROM dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION WHERE ANIO = @p0 AND COD_COLAB = @p1", anio, n)))
            Next
        End Using
    End Sub

    ' Pesos de distribución: el navegador, el botón de refrescar y "Mostrar solo los registros con inconsistencias"
    ' quedan en el panel de agrupación de la grilla, sobre sus encabezados: la primera fila de datos empieza debajo de ellos.
    <Fact>
    Public Sub PesosDistribucion_LaPrimeraFilaQuedaDebajoDelPanelDeAgrupacion()
        Using f = PesosDeEnero()
            Dim g = Celdas(f.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos)
            Dim fila = g.RectangleToScreen(g.GetRowDisplayRectangle(0, False))
            Assert.True(fila.Height > 0, "la primera fila no se ve")
            For Each c As System.Windows.Forms.Control In {f.chk_RegistrosProblemasValidacion, f.btnRefreshPesosPorcentuales, f.BindingPesosPorcentuales}
                Assert.True(c.RectangleToScreen(c.ClientRectangle).Bottom <= fila.Top, c.Name & " cubre la primera fila")
            Next
        End Using
    End Sub

    ' Tras duplicar un plan de exclusión, el cambio de zonas de visita del colaborador aparece en la ventana de auditoría.
    <Fact>
    Public Sub PlanExclusionDuplicado_ElCambioDeZonasQuedaEnLaAuditoria()
        Dim anio = 9000 + n Mod 900
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, NOMBRE, COD_TIPO, ESTADO, T_C_COD_COLAB) VALUES (@p0, @p1, 1, 1, 1)", n, "Colaborador " & n)
        Ejecutar("INSERT INTO dbo.T_POBLACIONXREPRESXVISITA (ANIO, MES, COD_SUP, COD_COLAB, COD_POB, TIPO) VALUES (@p0, 'Marzo', 1, @p1, 'P1', 'SEDE')", anio, n)
        Ejecutar("INSERT INTO dbo.T_PLANEXCLUSION_ITEMS (COD_EXCLUSION, VERSION, DESCRIPCION) VALUES (@p0, 'V', 'Origen')", n)
        Using f = Abrir(New Pharma360.frmAdministracionPlanExclusion())
            f.txb_copiaplanExclusionOrigen.Text = n.ToString()
            f.txb_copiaplanExclusionDestino.Text = "Copia " & n
            Responder(Sub() f.btnCopiar.PerformClick())
        End Using
        Using f = Abrir(New Pharma360.frmColaboradoresxPoblacion())
            Responder(Sub() f.cmbVersionRegionesVisita.SelectedIndex = f.cmbVersionRegionesVisita.FindStringExact("Marzo-" & anio))
            Responder(Sub() f.paramColaborador.SelectedValue = n)
            Dim v = f.GridViewAsignacionPoblacionesFuerzaVentas
            v.FocusedRowHandle = 0
            v.SetRowCellValue(0, "TIPO", "GIRA")
            Responder(Sub() v.UpdateCurrentRow())
            Responder(Sub() f.bnGrabarPoblacionesxColaborador.PerformClick())
        End Using
        Using f = Abrir(New Pharma360.frmColaboradoresxPoblacionAuditoria())
            Dim fila = f.RepsxPoblacAuditDataSet.V_APP_POBLACIONXREPRESXVISITA_AUDIT.Select("COD_COLAB = " & n).Single()
            Assert.Equal("GIRA", fila("TIPO"))
        End Using
    End Sub

End Class
