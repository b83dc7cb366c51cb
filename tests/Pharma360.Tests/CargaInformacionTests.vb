' Carga masiva por contrato de archivo (frmCargaInformacionProcesos): el archivo se lee con el contrato de
' src/EstructuraContratoServiciosETL.json, se copia a la tabla destino de la fuente y se procesa, contra el sustituto de
' SQL Server en 127.0.0.1,14330 (catálogo de My.Settings).

<Collection("VariablesGlobalesP360")>
Public Class CargaInformacionTests
    Implements IDisposable

    Private ReadOnly n As Integer = NumeroUnico()
    Private ReadOnly anio As Integer = 6000 + n Mod 2300
    Private ReadOnly item As String = "EI" & n, cli As String = "EC" & n, pob As String = "EP" & n
    Private ReadOnly carpeta As String = Path.Combine(Path.GetTempPath(), "carga-etl-" & n)

    Sub New()
        TrabajarComo("pruebaetl")
        Pharma360.GestorConfigETL.Inicializar(Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "src", "EstructuraContratoServiciosETL.json")))
        Directory.CreateDirectory(carpeta)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Pharma360.GestorConfigETL.Inicializar(Nothing)
        Directory.Delete(carpeta, True)
    End Sub

    ' Lo que hace la pantalla al previsualizar: leer el archivo con el contrato de la fuente.
    Private Function Leer(codigo As String, archivo As String, contenido As String) As DataTable
        File.WriteAllText(Path.Combine(carpeta, archivo), contenido)
        Dim fuente = Pharma360.GestorConfigETL.ObtenerPorCodigo(codigo)
        Return Pharma360.leeInformacionycreatablaDesdeArchivo(fuente.NombreFuente, "", "", "", archivo, carpeta, True, "CSVDelimited")
    End Function

    ' Lo que hace la pantalla: previsualizar el archivo con el contrato y grabar (preparar, copia masiva, procesar).
    Private Sub Cargar(codigo As String, archivo As String, contenido As String)
        Dim tabla = Leer(codigo, archivo, contenido)
        Pharma360.DB_SP_PrepararCargaInformacion(codigo, "")
        Pharma360.DB_Copybulk(codigo, "", tabla)
        Pharma360.DB_SP_ProcesarCargaInformacion(codigo, "", 0, "")
    End Sub

    <Fact>
    Public Sub CargaContratoSellInMensual_LlegaAVentasReales()
        Ejecutar("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD, COD_PRODUCTO, MARCA) VALUES (@p0, @p0, 'ITEM', 'D', 1, 'MARCA' + @p0)", item)
        Ejecutar("INSERT INTO dbo.T_POBLACION (POBL_COD, POBLACION, PROVINCIA, CIUDAD) VALUES (@p0, 'POB', 'PROV', 'CIU')", pob)
        Ejecutar("INSERT INTO dbo.T_CLIDISTRIB (COD_CLIDISTRIB, CODIGO, NOMBRE, TIPO, COD_NEGOCIO, POBL_COD, DISTRIBUIDOR) VALUES (@p0, @p0, 'CLI', 'F', 1, @p1, 'D')", cli, pob)

        Cargar("SELLIN_MENSUAL", "sellin.csv", "FECHA,CODIGO_ITEM,CODIGO_CLIENTE,UNIDADES,VALOR_VENTA_NETO" & vbLf &
               $"{anio}-03-04,{item},{cli},4,40.5" & vbLf & $"{anio}-04-09,{item},{cli},6,60" & vbLf)

        Assert.Equal(2, CInt(Ejecutar("SELECT COUNT(*) FROM dbo.T_VENTASREAL WHERE COD_ITEM = @p0 AND POBL_COD = @p1", item, pob)))
        Assert.Equal(100.5D, Convert.ToDecimal(Ejecutar("SELECT SUM(VALOR_VENTA_NETO) FROM dbo.T_VENTASREAL WHERE COD_ITEM = @p0", item)))
        Assert.Equal(0, CInt(Ejecutar("SELECT COUNT(*) FROM dbo.T_CARGA_SELLIN WHERE cod_item = @p0", item)))
    End Sub

    ' Un archivo con una primera columna sin encabezado (número de fila): cada campo se lee de su propia columna.
    <Fact>
    Public Sub CargaContrato_ColumnaSinEncabezadoNoCorreLosCampos()
        Dim tabla = Leer("SELLIN_MENSUAL", "sellin.csv", ",FECHA,CODIGO_ITEM,CODIGO_CLIENTE,UNIDADES,VALOR_VENTA_NETO" & vbLf &
                         $"1,{anio}-03-04,{item},{cli},4,40.5" & vbLf)
        Assert.Equal(item, CStr(tabla.Rows(0)("cod_item")))
        Assert.Equal(cli, CStr(tabla.Rows(0)("cod_clidistrib")))
        Assert.Equal("40.5", CStr(tabla.Rows(0)("valor_venta_neto")))
    End Sub

    ' Copia masiva de una tabla cuyas columnas difieren de las de la tabla destino solo en mayúsculas: las filas llegan.
    <Fact>
    Public Sub CopiaMasiva_ColumnasEnMayusculasLleganALaTablaDestino()
        Pharma360.DB_SP_PrepararCargaInformacion("SELLIN_MENSUAL", "")
        Dim t As New DataTable()
        t.Columns.Add("FECHA_ORD", GetType(Date)) : t.Columns.Add("COD_ITEM") : t.Columns.Add("COD_CLIDISTRIB")
        t.Rows.Add(New Date(anio, 3, 4), item, cli)
        Pharma360.vg_NombreTablaDestino = "dbo.T_CARGA_SELLIN"
        Pharma360.DB_Copybulk("SELLIN_MENSUAL", "", t)
        Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM dbo.T_CARGA_SELLIN WHERE cod_item = @p0 AND cod_clidistrib = @p1", item, cli)))
        Pharma360.DB_SP_PrepararCargaInformacion("SELLIN_MENSUAL", "")
    End Sub

    <Fact>
    Public Sub CargaContrato_ArchivoSinContratoConocidoNoSeLee()
        Dim ex = Assert.ThrowsAny(Of Exception)(Sub() Cargar("SELLIN_MENSUAL", "otro.csv", "A,B,C" & vbLf & "1,2,3" & vbLf))
        Assert.Contains("No se reconoce el contrato", ex.Message)
    End Sub

End Class
