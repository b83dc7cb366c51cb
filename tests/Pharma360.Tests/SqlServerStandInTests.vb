' El sustituto de SQL Server (stubs/SqlServer) a través del código de datos del programa y el SqlClient de Mono.
' tests/run.sh lo arranca en 127.0.0.1,14330; el catálogo Pharma360_Tests_Sql es propio de estas pruebas.
Imports System.Data.SqlClient

Public Class SqlServerStandInTests

    ''' <summary>
    ''' Fixed catalog of these tests on the local port. The tables in it persist between runs, so
    ''' every write below is keyed by a fresh Lote value.
    ''' </summary>
    Private Const Cadena As String = "Data Source=127.0.0.1,14330;Initial Catalog=Pharma360_Tests_Sql;User ID=pharma360;Password=pharma360;Encrypt=False"

    Private Shared Function Ejecutar(sql As String, ParamArray valores As Object()) As Object
        Return EjecutarEn(Cadena, sql, valores)
    End Function

    Private Shared Function Lote() As String
        ' A GUID in "N" format is 32 hex digits without hyphens; its first 12 separate the rows of
        ' one run from earlier ones.
        Return Guid.NewGuid().ToString("N").Substring(0, 12)
    End Function

    <Fact>
    Public Sub TableAdapterLlenaActualizaYDetectaConflictoDeConcurrencia()
        Ejecutar("IF SCHEMA_ID('prescr') IS NULL EXEC('CREATE SCHEMA prescr')")
        ' Created only when missing, so repeated runs reuse the table.
        Ejecutar("IF OBJECT_ID('prescr.T_FICHERO') IS NULL CREATE TABLE [prescr].[T_FICHERO] ([cod_fichero] int IDENTITY(1,1) NOT NULL, [nombre] varchar(50) NOT NULL, " &
                 "[descripcion] varchar(120) NOT NULL, [observacion] varchar(250), [valido_desde] date NOT NULL, [valido_hasta] date NOT NULL, [vigente] bit NOT NULL, " &
                 "[fechaTransaccion] datetime, [usuario] varchar(50), PRIMARY KEY ([cod_fichero]))")
        Dim adaptador As New Pharma360.DS_T_FICHEROTableAdapters.T_FICHEROTableAdapter()
        adaptador.Connection = New SqlConnection(Cadena)
        Dim nombre = Lote()
        Dim nuevos As New Pharma360.DS_T_FICHERO.T_FICHERODataTable()
        nuevos.AddT_FICHERORow(nombre, "ciclo 1", "obs", #1/1/2025#, #12/31/2025#, True, #3/4/2025 10:11:12 AM#, "prueba")
        ' Update inserts the new row and refreshes the identity into it, which the assertion then
        ' checks is positive.
        Assert.Equal(1, adaptador.Update(nuevos))
        Assert.True(nuevos(0).cod_fichero > 0)

        Dim leidos As New Pharma360.DS_T_FICHERO.T_FICHERODataTable()
        adaptador.Fill(leidos)
        ' The generated name is unique, so Single finds exactly this run's row among earlier ones.
        Dim fila = leidos.Single(Function(f) f.nombre = nombre)
        Assert.Equal(nuevos(0).cod_fichero, fila.cod_fichero)
        Assert.Equal(#12/31/2025#, fila.valido_hasta)
        fila.descripcion = "ciclo 2"
        Assert.Equal(1, adaptador.Update(fila))

        Ejecutar("UPDATE prescr.T_FICHERO SET descripcion = 'otro usuario' WHERE cod_fichero = @p0", fila.cod_fichero)
        fila.descripcion = "ciclo 3"
        ' The other write changed descripcion after the fill. The adapter's update matches no row
        ' and ADO.NET raises DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Sub() adaptador.Update(fila))
    End Sub

    <Fact>
    Public Sub ProcedimientoRecibeTablaYDevuelveSalidaYRetorno()
        Ejecutar("IF TYPE_ID('dbo.TipoPruebaStandIn') IS NULL CREATE TYPE dbo.TipoPruebaStandIn AS TABLE (codigo int, monto decimal(18,2))")
        ' CREATE OR ALTER rewrites the procedure on each run, while the table type is created only
        ' once because it cannot be altered.
        Ejecutar("CREATE OR ALTER PROCEDURE dbo.SP_PruebaStandIn @Lista dbo.TipoPruebaStandIn READONLY, @p_total decimal(18,2) OUTPUT, @accion varchar(200) OUTPUT AS" & vbCrLf &
                 "BEGIN" & vbCrLf & "SET NOCOUNT ON" & vbCrLf & "SELECT @p_total = SUM(monto) FROM @Lista" & vbCrLf &
                 "SET @accion = 'Filas: ' + CAST((SELECT COUNT(*) FROM @Lista) AS varchar(10))" & vbCrLf &
                 "SELECT codigo FROM @Lista WHERE monto > 1 ORDER BY codigo" & vbCrLf & "RETURN 3" & vbCrLf & "END")
        Dim lista As New DataTable()
        lista.Columns.Add("codigo", GetType(Integer))
        lista.Columns.Add("monto", GetType(Decimal))
        ' Amounts above 1 belong to codes 3 and 2, read in order as {2, 3}. The total is 2.5 + 0.5
        ' + 1.5 = 4.5 and the count is 3.
        lista.Rows.Add(3, 2.5D) : lista.Rows.Add(1, 0.5D) : lista.Rows.Add(2, 1.5D)
        Using cn As New SqlConnection(Cadena), cmd As New SqlCommand("dbo.SP_PruebaStandIn", cn)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("@Lista", lista).SqlDbType = SqlDbType.Structured
            Dim total = cmd.Parameters.Add("@p_total", SqlDbType.Decimal)
            ' Precision and scale must be set so the decimal output keeps its two decimals.
            total.Precision = 18 : total.Scale = 2 : total.Direction = ParameterDirection.Output
            cmd.Parameters.Add("@accion", SqlDbType.VarChar, 200).Direction = ParameterDirection.Output
            cmd.Parameters.Add("@RETURN_VALUE", SqlDbType.Int).Direction = ParameterDirection.ReturnValue
            Dim codigos As New List(Of Integer)
            cn.Open()
            ' SqlClient fills output and return parameters only after the reader is closed, which
            ' is why the assertions follow this block.
            Using lector = cmd.ExecuteReader()
                While lector.Read() : codigos.Add(lector.GetInt32(0)) : End While
            End Using
            Assert.Equal({2, 3}, codigos.ToArray())
            Assert.Equal(4.5D, CDec(total.Value))
            Assert.Equal("Filas: 3", cmd.Parameters("@accion").Value)
            Assert.Equal(3, cmd.Parameters("@RETURN_VALUE").Value)
        End Using
    End Sub

    <Fact>
    Public Sub CargaMasivaInsertaTodasLasFilasPorLotes()
        Ejecutar("IF OBJECT_ID('dbo.T_PRUEBA_CARGA_STANDIN') IS NULL CREATE TABLE dbo.T_PRUEBA_CARGA_STANDIN (id int IDENTITY(1,1) PRIMARY KEY, lote varchar(40) NOT NULL, monto decimal(18,2) NULL, fecha datetime NULL)")
        Dim clave = Lote()
        Dim datos As New DataTable()
        datos.Columns.Add("LOTE", GetType(String))
        datos.Columns.Add("MONTO", GetType(Decimal))
        datos.Columns.Add("FECHA", GetType(DateTime))
        For i = 1 To 12
            ' Amounts 1.25 × 1..12 add up to 1.25 × 78 = 97.5. Dates run from 2 January to 13
            ' January 2025, the asserted maximum.
            datos.Rows.Add(clave, i * 1.25D, #1/1/2025#.AddDays(i))
        Next
        Using cn As New SqlConnection(Cadena)
            cn.Open()
            Dim columnas As New List(Of String)
            Using cmd As New SqlCommand("SELECT COLUMN_NAME FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_SCHEMA=@schema AND TABLE_NAME=@tabla", cn)
                cmd.Parameters.AddWithValue("@schema", "dbo") : cmd.Parameters.AddWithValue("@tabla", "T_PRUEBA_CARGA_STANDIN")
                Using lector = cmd.ExecuteReader()
                    While lector.Read() : columnas.Add(lector.GetString(0)) : End While
                End Using
            End Using
            ' The catalog must list the columns in their declared order.
            Assert.Equal({"id", "lote", "monto", "fecha"}, columnas.ToArray())
            Using copia As New SqlBulkCopy(cn, SqlBulkCopyOptions.TableLock, Nothing)
                copia.DestinationTableName = "dbo.T_PRUEBA_CARGA_STANDIN"
                ' Twelve rows in batches of 5 are sent as 5, 5 and 2.
                copia.BatchSize = 5
                For Each c In {"lote", "monto", "fecha"}
                    ' Upper-case source columns map to lower-case destination columns. id is left
                    ' out, so the identity is generated.
                    copia.ColumnMappings.Add(c.ToUpperInvariant(), c)
                Next
                copia.WriteToServer(datos)
            End Using
        End Using
        Assert.Equal(12, Ejecutar("SELECT COUNT(*) FROM dbo.T_PRUEBA_CARGA_STANDIN WHERE lote = @p0", clave))
        Assert.Equal(97.5D, Convert.ToDecimal(Ejecutar("SELECT SUM(monto) FROM dbo.T_PRUEBA_CARGA_STANDIN WHERE lote = @p0", clave)))
        Assert.Equal(#1/13/2025#, Ejecutar("SELECT MAX(fecha) FROM dbo.T_PRUEBA_CARGA_STANDIN WHERE lote = @p0", clave))
    End Sub

    <Fact>
    Public Sub LosValoresGuardadosSeComparanYTipificanComoEnSqlServer()
        Ejecutar("IF OBJECT_ID('dbo.T_PRUEBA_TIPOS_STANDIN') IS NULL CREATE TABLE dbo.T_PRUEBA_TIPOS_STANDIN (id int IDENTITY(1,1) PRIMARY KEY, lote varchar(40), monto decimal(18,2), fecha date)")
        Ejecutar("IF OBJECT_ID('dbo.V_PRUEBA_TIPOS_STANDIN') IS NULL EXEC('CREATE VIEW dbo.V_PRUEBA_TIPOS_STANDIN AS SELECT id, lote, monto FROM dbo.T_PRUEBA_TIPOS_STANDIN')")
        Ejecutar("IF TYPE_ID('dbo.TipoPruebaStandIn') IS NULL CREATE TYPE dbo.TipoPruebaStandIn AS TABLE (codigo int, monto decimal(18,2))")
        Dim clave = Lote()
        Dim vacia As New DataTable()
        Using da As New SqlDataAdapter("SELECT id, monto FROM dbo.V_PRUEBA_TIPOS_STANDIN WHERE lote = @lote", Cadena)
            da.SelectCommand.Parameters.AddWithValue("@lote", clave)
            ' Filling with no matching row must still type the columns from the view.
            da.Fill(vacia)
        End Using
        Assert.Equal(GetType(Integer), vacia.Columns("id").DataType)
        Assert.Equal(GetType(Decimal), vacia.Columns("monto").DataType)
        Ejecutar("INSERT INTO dbo.T_PRUEBA_TIPOS_STANDIN (lote, monto, fecha) VALUES (@p0, @p1, @p2)", clave, 1.23456D, #12/31/2025#)
        ' The inserted value 1.23456 is stored in decimal(18,2) as 1.23, so it equals 1.23. The
        ' date is compared against a string literal.
        Assert.Equal(1, Ejecutar("SELECT COUNT(*) FROM dbo.T_PRUEBA_TIPOS_STANDIN WHERE lote = @p0 AND monto = @p1 AND fecha <= '2025-12-31'", clave, 1.23D))
        Assert.Equal(2.5D, Convert.ToDecimal(Ejecutar("DECLARE @t dbo.TipoPruebaStandIn" & vbCrLf & "INSERT INTO @t (codigo, monto) VALUES (1, 2.5)" & vbCrLf & "SELECT SUM(monto) FROM @t")))
    End Sub

    <Fact>
    Public Sub LosErroresLleganComoLosDeSqlServer()
        Ejecutar("IF OBJECT_ID('dbo.T_PRUEBA_CLAVE_STANDIN') IS NULL CREATE TABLE dbo.T_PRUEBA_CLAVE_STANDIN (clave varchar(40) PRIMARY KEY)")
        Dim clave = Lote()
        Ejecutar("INSERT INTO dbo.T_PRUEBA_CLAVE_STANDIN (clave) VALUES (@p0)", clave)
        ' The expected SQL Server numbers are 2627 for a duplicate primary key, 208 for an unknown
        ' object and 207 for an unknown column.
        Assert.Equal(2627, Assert.Throws(Of SqlException)(Sub() Ejecutar("INSERT INTO dbo.T_PRUEBA_CLAVE_STANDIN (clave) VALUES (@p0)", clave)).Number)
        Assert.Equal(208, Assert.Throws(Of SqlException)(Sub() Ejecutar("SELECT * FROM dbo.T_NO_EXISTE")).Number)
        Assert.Equal(207, Assert.Throws(Of SqlException)(Sub() Ejecutar("SELECT [no_existe] FROM dbo.T_PRUEBA_CLAVE_STANDIN WHERE clave = @p0", clave)).Number)
        Dim ex = Assert.Throws(Of SqlException)(Sub() Ejecutar("RAISERROR('Falla %s', 16, 1, 'controlada')"))
        Assert.Equal(50000, ex.Number)
        ' RAISERROR without a message number reports 50000, with %s replaced by the argument.
        Assert.Equal("Falla controlada", ex.Errors(0).Message)
    End Sub

End Class
