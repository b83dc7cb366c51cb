' Dashboards del programa (src/Dashboards, filas de dashboards.T_DASHBOARDS_P360 del seed) abiertos por frmDashboardsP360
' contra el sustituto de SQL Server (catálogo de My.Settings), sobre filas propias de cada prueba.
Imports System.Windows.Forms

<Collection("VariablesGlobalesP360")>
Public Class DashboardsTests

    Private ReadOnly n As Integer = NumeroUnico()

    Sub New()
        TrabajarComo("pruebasDashboards")
    End Sub

    ' Abre el dashboard en frmDashboardsP360 (ruta relativa a la carpeta del programa) y espera a que termine la carga o
    ' aparezca la alerta de error del programa.
    Private Shared Function Abre(uri As String) As Pharma360.frmDashboardsP360
        Dim frm As New Pharma360.frmDashboardsP360()
        frm.Show(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, uri))
        Dim fin = DateTime.Now.AddSeconds(20)
        While Not frm.UserControlDashboardViewerP360.DashboardCargado AndAlso Alertas().Count = 0 AndAlso DateTime.Now < fin
            Application.DoEvents() : Threading.Thread.Sleep(20)
        End While
        Application.DoEvents()
        Return frm
    End Function

    <Fact>
    Public Sub DashboardDeLineasMuestraLaVentaDeLaLineaDesdeLaBase()
        Dim linea As String = "Línea " & n
        Ejecutar("INSERT INTO dbo.T_LINEAS (COD_LINEA, NOMBRE) VALUES (@p0, @p1)", n.ToString("X5"), linea)
        Ejecutar("INSERT INTO ddd.T_SEGMENTOS (COD_SEG, DES_SEGMENTO, COD_LINEA) VALUES (@p0, 'SEG', @p1)", n, n.ToString("X5"))
        Ejecutar("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD, COD_PRODUCTO) VALUES (@p0, @p0, 'ITEM', 'D', @p1)", "I" & n, n)
        Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, UNIDADES, VALOR_VENTA_NETO) VALUES ('2026-03-01', 2026, 'Marzo', @p0, 'C', 7, 1234.5)", "I" & n)
        Dim uri = CStr(Pharma360.ObtieneValorEscalarPorFiltro("DASHBOARDS.V_DASHBOARDS_P360", "DASHBOARD_URI", "DASHBOARD_NOMBRE", "Ventas por Línea"))
        Dim frm = Abre(uri)
        Try
            Assert.True(frm.UserControlDashboardViewerP360.DashboardCargado, "el dashboard no se cargó: " & uri)
            Dim filas = TodosLosControles(frm).OfType(Of DataGridView)().
                Select(Function(g) TryCast(g.DataSource, DataTable)).Where(Function(t) t IsNot Nothing AndAlso t.Columns.Contains("LINEA")).
                SelectMany(Function(t) t.Rows.Cast(Of DataRow)()).Where(Function(r) r("LINEA").ToString() = linea).ToList()
            Assert.Single(filas)
            Assert.Equal(1234.5D, Convert.ToDecimal(filas(0)("VALOR_VENTA_NETO")))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DashboardInexistenteNoSeCargaYNoRompeElFormulario()
        Dim frm = Abre("Dashboards/noExiste" & n & ".xml")
        Try
            Assert.False(frm.UserControlDashboardViewerP360.DashboardCargado)
            Assert.NotEmpty(Alertas())
            Assert.Null(frm.UserControlDashboardViewerP360.DashboardViewerP360.Dashboard)
        Finally
            frm.Close()
            For Each f In Alertas()
                f.Close()
            Next
        End Try
    End Sub

    ' Colores de series de un dashboard de líneas cuyo gráfico aún no tiene argumentos: se devuelve el mismo dashboard.
    <Fact>
    Public Sub ColoresDeSeries_GraficoSinArgumentosDevuelveElDashboard()
        Dim dashboard As New DevExpress.DashboardCommon.Dashboard()
        dashboard.Items.Add(New DevExpress.DashboardCommon.ChartDashboardItem() With {.ComponentName = "chartDashboardGraficaSerialTiempo_Valores"})
        Assert.Same(dashboard, Pharma360.estableceConfiguracionColoresDashboard(dashboard, "Dashboards/dashboardLineas.xml"))
    End Sub

    ''' <summary>Alertas P360° (no modales) abiertas.</summary>
    Private Shared Function Alertas() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) f.FormBorderStyle = FormBorderStyle.FixedToolWindow).ToList()
    End Function

End Class
