' Cada Fill* de cada TableAdapter del programa contra el sustituto de SQL Server en 127.0.0.1,14330 (catálogos
' creados desde src/Database): una columna u objeto en que el esquema y un adaptador no coinciden hace fallar la prueba.
Imports System.Data.SqlClient
Imports System.Reflection

Public Class TableAdaptersTests

    ' Valor típico de un parámetro según su tipo y su nombre (tabla de filtros, año, código, tipo de informe B2B).
    Private Shared Function ValorTipico(p As ParameterInfo) As Object
        Dim t = If(Nullable.GetUnderlyingType(p.ParameterType), p.ParameterType)
        If p.Name.ToLower().Contains("tablafiltro") Then Return Pharma360.Module_FiltrosReportes.crearTablaFiltroReportes()
        If GetType(DataTable).IsAssignableFrom(t) Then Return Activator.CreateInstance(t)
        If t Is GetType(String) Then
            Dim n = p.Name.ToLower()
            If n = "p_tipoinforme" Then Return "PRODUCTOS"
            If n.Contains("anio") Then Return Date.Today.Year.ToString()
            If n.Contains("cod_") Then Return "0"
            Return ""
        End If
        If t Is GetType(Date) Then Return Date.Today
        If t Is GetType(Boolean) Then Return False
        If t Is GetType(Integer) AndAlso (p.Name.ToLower().Contains("anio") OrElse p.Name.ToLower().Contains("year")) Then Return Date.Today.Year
        If t.IsValueType Then Return Convert.ChangeType(0, t)
        Return Nothing
    End Function

    ' Columnas que el adaptador lee (sus TableMappings) y que su procedimiento (o SELECT *), ejecutado de nuevo, no devuelve.
    Private Shared Function ColumnasQueFaltan(adaptador As Object) As String
        Dim da = CType(adaptador.GetType().GetProperty("Adapter", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(adaptador), SqlDataAdapter)
        If da.TableMappings.Count = 0 OrElse Not (da.SelectCommand.CommandType = CommandType.StoredProcedure OrElse da.SelectCommand.CommandText.Contains("SELECT *")) Then Return ""
        Dim cmd = CType(CType(da.SelectCommand, ICloneable).Clone(), SqlCommand)
        Using cn As New SqlConnection(da.SelectCommand.Connection.ConnectionString)
            cmd.Connection = cn
            cn.Open()
            Using r = cmd.ExecuteReader()
                While r.FieldCount = 0 AndAlso r.NextResult()
                End While
                Dim nombres = Enumerable.Range(0, r.FieldCount).Select(Function(i) r.GetName(i).ToLower()).ToList()
                Return String.Join(", ", da.TableMappings(0).ColumnMappings.Cast(Of Common.DataColumnMapping)().Select(Function(c) c.SourceColumn).Where(Function(c) Not nombres.Contains(c.ToLower())))
            End Using
        End Using
    End Function

    ' Filas propias que las vistas deben leer sin romper las restricciones de sus DataSets: un supervisor sin supervisor
    ' y un colaborador con él, ambos sin CODIGO; una población asignada al colaborador, auditada dos veces (meses largos).
    Private Shared Sub FilasPropias()
        Dim n = NumeroUnico(), anio = 3000 + n Mod 6000, pob = "TA" & n
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, NOMBRE, COD_TIPO) VALUES (@p0, 'SUP TA', 2)", n)
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, NOMBRE, COD_TIPO) VALUES (@p0, @p1, 'REP TA', 1)", n + 1, n)
        Ejecutar("INSERT INTO dbo.T_POBLACION (POBL_COD, POBLACION) VALUES (@p0, 'POB TA')", pob)
        Ejecutar("INSERT INTO dbo.T_POBLACIONXREPRESXVISITA (ANIO, MES, COD_SUP, COD_COLAB, COD_POB, TIPO) VALUES (@p0, 'Septiembre', @p1, @p2, @p3, 'SEDE')", anio, n, n + 1, pob)
        For Each operacion In {"ASIGNACION", "COPIA VERSION"}
            Ejecutar("INSERT INTO dbo.T_POBLACIONXREPRESXVISITA_AUDIT (ANIO, MES, COD_COLAB, COD_POB, TIPO, OPERACION, FECHA, USUARIO) " &
                     "SELECT ANIO, MES, COD_COLAB, COD_POB, TIPO, @p0, GETDATE(), 'pruebas' FROM dbo.T_POBLACIONXREPRESXVISITA WHERE COD_COLAB = @p1", operacion, n + 1)
        Next
    End Sub

    <Fact>
    Sub CadaFillDeCadaTableAdapterLeeDelEsquema()
        FilasPropias()
        Dim fallos As New List(Of String), llamadas = 0
        Dim adaptadores = GetType(Pharma360.My.MySettings).Assembly.GetTypes().Where(
            Function(t) t.IsClass AndAlso Not t.IsAbstract AndAlso t.Namespace IsNot Nothing AndAlso t.Namespace.EndsWith("TableAdapters") AndAlso
                        GetType(System.ComponentModel.Component).IsAssignableFrom(t) AndAlso t.GetMethods().Any(Function(x) x.Name.StartsWith("Fill")))
        For Each t In adaptadores.OrderBy(Function(x) x.FullName)
            For Each m In t.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).Where(Function(x) x.Name.StartsWith("Fill"))
                llamadas += 1
                Try
                    Dim adaptador = Activator.CreateInstance(t)
                    m.Invoke(adaptador, m.GetParameters().Select(AddressOf ValorTipico).ToArray())
                    Dim faltan = ColumnasQueFaltan(adaptador)
                    If faltan <> "" Then fallos.Add(t.FullName & "." & m.Name & ": no devuelve " & faltan)
                Catch ex As Exception
                    fallos.Add(t.FullName & "." & m.Name & ": " & If(TypeOf ex Is TargetInvocationException, ex.InnerException, ex).Message.Replace(vbLf, " "))
                End Try
            Next
        Next
        Assert.True(fallos.Count = 0, fallos.Count & " fallos en " & llamadas & " Fill:" & vbLf & String.Join(vbLf, fallos))
    End Sub

End Class
