' Stand-in for SQL Server: catalogues (one SQLite file each) and the interpreter of T-SQL batches and procedures.
Imports System.IO
Imports System.Text
Imports System.Data
Imports Microsoft.Data.Sqlite

''' <summary>A catalogue (Initial Catalog): its SQLite file and the objects SQLite cannot keep itself.</summary>
Public Class Catalogo
    Private Shared ReadOnly Todos As New Dictionary(Of String, Catalogo)(StringComparer.OrdinalIgnoreCase)
    Public Nombre As String, Ruta As String
    Public Esquemas As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {"dbo", "INFORMATION_SCHEMA", "sys"}
    Public Procs As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Public Funciones As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Public Tipos As New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase)
    Public Disparadores As New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase)

    Public Shared Function Abrir(nombre As String) As Catalogo
        SyncLock Todos
            Dim c As Catalogo = Nothing
            If Todos.TryGetValue(nombre, c) AndAlso File.Exists(c.Ruta) Then Return c
            c = New Catalogo With {.Nombre = nombre, .Ruta = Path.Combine(CarpetaDatos, nombre.ToLowerInvariant() & ".sqlite")}
            Dim nuevo = Not File.Exists(c.Ruta) OrElse New FileInfo(c.Ruta).Length = 0
            Dim m As New Motor(Nothing, c)
            If nuevo Then
                Try
                    m.Crear()
                Catch
                    m.Cerrar() : SqliteConnection.ClearAllPools() : File.Delete(c.Ruta)
                    Throw
                End Try
            Else
                c.Cargar(m.Cn)
            End If
            m.Cerrar()
            Todos(nombre) = c
            Return c
        End SyncLock
    End Function

    Private Sub Cargar(cn As SqliteConnection)
        Using cmd = cn.CreateCommand()
            cmd.CommandText = "SELECT nombre FROM __esquemas"
            Using r = cmd.ExecuteReader() : While r.Read() : Esquemas.Add(r.GetString(0)) : End While : End Using
            cmd.CommandText = "SELECT nombre, tipo, texto FROM __procs"
            Using r = cmd.ExecuteReader()
                While r.Read()
                    Select Case r.GetString(1)
                        Case "F" : Funciones(r.GetString(0)) = r.GetString(2)
                        Case "TR" : RegistrarDisparador(r.GetString(0), r.GetString(2))
                        Case Else : Procs(r.GetString(0)) = r.GetString(2)
                    End Select
                End While
            End Using
            cmd.CommandText = "SELECT nombre, definicion, columnas FROM __tipos"
            Using r = cmd.ExecuteReader() : While r.Read() : Tipos(r.GetString(0)) = {r.GetString(1), r.GetString(2)} : End While : End Using
        End Using
    End Sub

    ''' <summary>schema.name in T-SQL to "dbo.name" form.</summary>
    Public Shared Function Normal(n As String) As String
        Dim p = TSql.Tokenizar(n).Where(Function(k) k.Tipo <> TT.Simbolo).Select(Function(k) k.Texto).ToList()
        If p.Count = 0 Then Return n
        If p.Count = 1 Then Return "dbo." & p(0)
        Return p(p.Count - 2) & "." & p(p.Count - 1)
    End Function

    Public Function NombreTabla(esq As String, nom As String) As String
        If esq.Equals("dbo", StringComparison.OrdinalIgnoreCase) OrElse esq = "" Then Return Q(nom)
        Return Q(esq & "." & nom)
    End Function
    Public Function EsFuncion(n As String) As Boolean
        Return Funciones.ContainsKey(Normal(n))
    End Function
    Public Function NombreFuncion(n As String) As String
        Return "udf_" & Normal(n).Replace(".", "_").ToLowerInvariant()
    End Function
    ''' <summary>A CREATE TRIGGER text under its name: {table as SQLite names it, text, " events "}.</summary>
    Public Sub RegistrarDisparador(nombre As String, texto As String)
        Dim toks = TSql.Tokenizar(texto)
        Dim i = toks.FindIndex(Function(k) k.Es("ON")) + 1, fin = toks.FindIndex(Function(k) k.Es("AS"))
        Dim partes As New List(Of String) From {toks(i).Texto}
        While toks(i + 1).Tipo = TT.Simbolo AndAlso toks(i + 1).Texto = "." : i += 2 : partes.Add(toks(i).Texto) : End While
        Disparadores(nombre) = {NombreTabla(If(partes.Count > 1, partes(partes.Count - 2), "dbo"), partes.Last()), texto,
                                " " & String.Join(" ", toks.Skip(i + 1).Take(fin - i - 1).Select(Function(k) k.Up)) & " "}
    End Sub
    Public Function TipoTabla(n As String) As String()
        Dim r As String() = Nothing
        Tipos.TryGetValue(Normal(n), r)
        Return r
    End Function
End Class

Public Class Variable
    Public Tipo As TipoSql
    Public Valor As Object = DBNull.Value
End Class

''' <summary>Variables of one batch, procedure or function call.</summary>
Public Class Marco
    Public Vars As New Dictionary(Of String, Variable)(StringComparer.OrdinalIgnoreCase)
    Public TablasVar As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Public NoCount As Boolean
    Public Retorno As Object = 0L
    Public Proc As String = ""
    Public RowCount As Long
    Public ErrorCapturado As ErrorSql
    Public Function TablaVariable(v As String) As String
        Dim t As String = Nothing
        TablasVar.TryGetValue(v, t)
        Return t
    End Function
End Class

Public Enum Flujo
    Normal
    Salir
    Continuar
    Retornar
End Enum

Public Class Motor
    Public Cat As Catalogo
    Public Cn As SqliteConnection
    ' GETDATE de la sentencia en curso: SQL Server la evalúa una vez por sentencia, no por fila.
    Friend Ahora As Object
    Private ReadOnly ses As Sesion
    Private silencio As Integer
    Private ReadOnly Property Salida As Sesion
        Get
            Return If(silencio > 0, Nothing, ses)
        End Get
    End Property
    Public Preparados As New List(Of String())
    Private fmtOnly As Boolean
    Private tranNivel As Integer
    Private ReadOnly registradas As New HashSet(Of String)
    Private Shared contador As Integer
    Private Shared ReadOnly Definiciones As New Dictionary(Of String, Object())

    Sub New(s As Sesion, nombreCat As String)
        Me.New(s, Catalogo.Abrir(nombreCat))
    End Sub

    Sub New(s As Sesion, c As Catalogo)
        ses = s : Cat = c
        Cn = New SqliteConnection("Data Source=" & c.Ruta & ";Pooling=False")
        Valores.Registrar(Cn, Me)
        AbrirCn()
    End Sub

    Private Sub AbrirCn()
        Cn.Open()
        Dim r As Integer
        SQLitePCL.raw.sqlite3_db_config(Cn.Handle, SQLitePCL.raw.SQLITE_DBCONFIG_DQS_DML, 0, r)
        SQLitePCL.raw.sqlite3_db_config(Cn.Handle, SQLitePCL.raw.SQLITE_DBCONFIG_DQS_DDL, 0, r)
        Dim cmd = Cn.CreateCommand()
        cmd.CommandText = "PRAGMA foreign_keys=ON; PRAGMA busy_timeout=20000;"
        cmd.ExecuteNonQuery()
        RegistrarFunciones()
    End Sub

    Public Sub Cerrar()
        Cn.Close()
    End Sub

    Public Sub Reiniciar(catalogo As String)
        Cn.Close() : AbrirCn()
        tranNivel = 0 : fmtOnly = False : Preparados.Clear()
    End Sub

    Private Sub RegistrarFunciones()
        For Each f In Cat.Funciones.Keys.ToList()
            If registradas.Add(f) Then
                Dim nombre = f
                Cn.CreateFunction(Of Object)(Cat.NombreFuncion(f), New Func(Of Object(), Object)(Function(a) LlamarFuncion(nombre, a)))
            End If
        Next
    End Sub

    ''' <summary>Builds a new catalogue: side tables, catalogue views, then the scripts of src/Database.</summary>
    Public Sub Crear()
        Dim cmd = Cn.CreateCommand()
        ' The catalogue views carry only a few of SQL Server's columns. sys.objects has just name
        ' and type, with no object_id. sys.schemas numbers dbo 0, where SQL Server gives it
        ' schema_id 1. INFORMATION_SCHEMA.TABLES lists only base tables and never views.
        cmd.CommandText = "PRAGMA journal_mode=WAL;
CREATE TABLE __esquemas (nombre nvarchar(128) PRIMARY KEY COLLATE NOCASE);
CREATE TABLE __procs (nombre nvarchar(256) PRIMARY KEY COLLATE NOCASE, tipo nvarchar(2), texto ntext);
CREATE TABLE __tipos (nombre nvarchar(256) PRIMARY KEY COLLATE NOCASE, definicion ntext, columnas ntext);
CREATE TABLE __columnas (tabla nvarchar(256) COLLATE NOCASE, esquema nvarchar(128) COLLATE NOCASE, nombre nvarchar(128) COLLATE NOCASE, columna nvarchar(128) COLLATE NOCASE, orden int, tipo nvarchar(128), largo int, nulo bit, identidad bit);
CREATE VIEW ""INFORMATION_SCHEMA.COLUMNS"" AS SELECT '" & Cat.Nombre.Replace("'", "''") & "' AS TABLE_CATALOG, esquema AS TABLE_SCHEMA, nombre AS TABLE_NAME, columna AS COLUMN_NAME, orden AS ORDINAL_POSITION, CASE nulo WHEN 1 THEN 'YES' ELSE 'NO' END AS IS_NULLABLE, CASE WHEN instr(tipo, '(') > 0 THEN substr(tipo, 1, instr(tipo, '(') - 1) ELSE tipo END AS DATA_TYPE, largo AS CHARACTER_MAXIMUM_LENGTH FROM __columnas;
CREATE VIEW ""INFORMATION_SCHEMA.TABLES"" AS SELECT DISTINCT '" & Cat.Nombre.Replace("'", "''") & "' AS TABLE_CATALOG, esquema AS TABLE_SCHEMA, nombre AS TABLE_NAME, 'BASE TABLE' AS TABLE_TYPE FROM __columnas;
CREATE VIEW ""sys.schemas"" AS SELECT nombre AS name, rowid AS schema_id FROM __esquemas UNION ALL SELECT 'dbo', 0;
CREATE VIEW ""sys.tables"" AS SELECT DISTINCT nombre AS name, (SELECT rowid FROM __esquemas e WHERE e.nombre = c.esquema) AS schema_id, 'U' AS type FROM __columnas c;
CREATE VIEW ""sys.procedures"" AS SELECT substr(nombre, instr(nombre, '.') + 1) AS name, 'P' AS type FROM __procs WHERE tipo = 'P';
CREATE VIEW ""sys.objects"" AS SELECT name, type FROM ""sys.tables"" UNION ALL SELECT substr(nombre, instr(nombre, '.') + 1), tipo FROM __procs;
CREATE VIEW ""sys.types"" AS SELECT substr(nombre, instr(nombre, '.') + 1) AS name, 1 AS is_table_type, 1 AS is_user_defined FROM __tipos;"
        cmd.ExecuteNonQuery()
        Dim nom = Cat.Nombre.ToLowerInvariant()
        If nom = "master" Then Return
        Dim carpeta = Path.Combine(CarpetaScripts, If(nom.EndsWith("seguridad") OrElse nom.EndsWith("security"), "Seguridad", "Principal"))
        If Not Directory.Exists(carpeta) Then Return
        For Each f In Directory.GetFiles(carpeta, "*.sql").OrderBy(Function(x) Path.GetFileName(x), StringComparer.Ordinal)
            For Each lote In RegularExpressions.Regex.Split(File.ReadAllText(f), "^\s*GO\s*;?\s*$", RegularExpressions.RegexOptions.Multiline Or RegularExpressions.RegexOptions.IgnoreCase)
                Try
                    EjecutarTexto(lote, New Marco)
                Catch ex As ErrorSql
                    Console.Error.WriteLine(Path.GetFileName(f) & ": " & ex.Message)
                Catch ex As Exception
                    Console.Error.WriteLine(Path.GetFileName(f) & ": " & ex.Message)
                End Try
            Next
        Next
    End Sub

    ' ---------- entry points from the session ----------

    ''' <summary>Runs a SQL batch; False when it ended with an error (already sent with its DONE).</summary>
    Public Function EjecutarLote(sql As String) As Boolean
        Try
            EjecutarTexto(sql, New Marco)
            Return True
        Catch ex As ErrorSql
            ses.ErrorTds(ex.Numero, ex.Clase, ex.Message, ex.Proc, ex.Linea)
            ses.Hecho(&HFD, 2, 0, 0)
            Return False
        End Try
    End Function

    Public Sub EjecutarTexto(sql As String, m As Marco)
        For Each s In TSql.Analizar(TSql.Tokenizar(sql))
            If Ejecutar(s, m) = Flujo.Retornar Then Exit For
        Next
    End Sub

    Public Function EjecutarConParametros(sql As String, decl As String, pars As List(Of ParamRpc)) As Integer
        Dim m As New Marco
        Declarar(decl, m, pars)
        Try
            EjecutarTexto(sql, m)
        Finally
            For Each p In pars
                If p.Salida AndAlso m.Vars.ContainsKey(p.Nombre) Then p.Valor = m.Vars(p.Nombre).Valor
            Next
            BorrarTablasVar(m)
        End Try
        Return 0
    End Function

    ''' <summary>Declares the parameters of sp_executesql ("@a int,@b nvarchar(10) OUTPUT,@L dbo.T READONLY").</summary>
    Private Sub Declarar(decl As String, m As Marco, pars As List(Of ParamRpc))
        If String.IsNullOrWhiteSpace(decl) Then Return
        Dim porNombre = pars.Where(Function(p) p.Nombre <> "").ToDictionary(Function(p) p.Nombre.ToLowerInvariant(), Function(p) p)
        Dim pos = 0
        For Each parte In PartirComas(TSql.Tokenizar(decl))
            If parte.Count < 2 Then Continue For
            Dim nombre = parte(0).Texto
            Dim tipoToks = parte.Skip(1).TakeWhile(Function(k) Not k.Es("OUTPUT", "OUT", "READONLY", "=")).ToList()
            Dim p As ParamRpc = Nothing
            If Not porNombre.TryGetValue(nombre, p) AndAlso pos < pars.Count AndAlso pars(pos).Nombre = "" Then p = pars(pos)
            pos += 1
            DeclararParametro(m, nombre, Texto(tipoToks), If(p Is Nothing, DBNull.Value, p.Valor))
        Next
    End Sub

    Private Sub DeclararParametro(m As Marco, nombre As String, tipo As String, valor As Object)
        Dim tt = Cat.TipoTabla(tipo)
        If tt IsNot Nothing OrElse TypeOf valor Is List(Of Object()) Then
            Dim tabla = CrearTablaVar(m, nombre, If(tt Is Nothing, Nothing, tt(0)), If(TypeOf valor Is List(Of Object()), CType(valor, List(Of Object())), Nothing))
            If TypeOf valor Is List(Of Object()) Then
                Dim cols = If(tt Is Nothing, Nothing, tt(1).Split(ChrW(9)).ToList())
                Insertar(tabla, cols, CType(valor, List(Of Object())))
            End If
        Else
            Dim t = TipoSql.Desde(tipo)
            m.Vars(nombre) = New Variable With {.Tipo = t, .Valor = Coaccionar(valor, t)}
        End If
    End Sub

    Private Function CrearTablaVar(m As Marco, nombre As String, defs As String, filas As List(Of Object())) As String
        contador += 1
        Dim tabla = "@" & nombre.TrimStart("@"c) & "_" & contador
        If defs Is Nothing Then
            Dim n = If(filas IsNot Nothing AndAlso filas.Count > 0, filas(0).Length, 1)
            defs = String.Join(", ", Enumerable.Range(1, n).Select(Function(x) "c" & x))
        End If
        ' A table variable is a SQLite temporary table, so a ROLLBACK also undoes its rows,
        ' whereas SQL Server table variables keep their rows through a rollback.
        Sql("CREATE TEMP TABLE " & Q(tabla) & " (" & defs & ")")
        m.TablasVar(nombre) = tabla
        Return tabla
    End Function

    Private Sub BorrarTablasVar(m As Marco)
        For Each t In m.TablasVar.Values
            Try : Sql("DROP TABLE IF EXISTS temp." & Q(t)) : Catch : End Try
        Next
        m.TablasVar.Clear()
    End Sub

    Private Function Sql(texto As String) As Integer
        Using cmd = Cn.CreateCommand()
            cmd.CommandText = texto
            Try
                Return cmd.ExecuteNonQuery()
            Catch ex As SqliteException
                Throw Mapear(ex)
            End Try
        End Using
    End Function

    Private Sub Insertar(tabla As String, cols As List(Of String), filas As List(Of Object()))
        If filas.Count = 0 Then Return
        Dim n = filas(0).Length
        Dim lista = If(cols Is Nothing, "", "(" & String.Join(", ", cols.Take(n).Select(Function(c) Q(c))) & ")")
        Using cmd = Cn.CreateCommand()
            cmd.CommandText = "INSERT INTO " & Q(tabla) & lista & " VALUES (" & String.Join(", ", Enumerable.Range(0, n).Select(Function(x) "@p" & x)) & ")"
            For Each f In filas
                cmd.Parameters.Clear()
                For x = 0 To n - 1 : cmd.Parameters.AddWithValue("@p" & x, Interno(f(x))) : Next
                Try
                    cmd.ExecuteNonQuery()
                Catch ex As SqliteException
                    Throw Mapear(ex)
                End Try
            Next
        End Using
    End Sub

    Public Sub InsertarMasivo(tabla As String, cols As List(Of String), filas As List(Of Object()))
        Dim nombre = New Traductor With {.Motor = Me}.Traducir(TSql.Tokenizar(tabla))
        Dim propia = tranNivel = 0
        If propia Then Sql("BEGIN")
        Try
            Using cmd = Cn.CreateCommand()
                cmd.CommandText = "INSERT INTO " & nombre & " (" & String.Join(", ", cols.Select(Function(c) Q(c))) & ") VALUES (" & String.Join(", ", Enumerable.Range(0, cols.Count).Select(Function(x) "@p" & x)) & ")"
                For Each f In filas
                    cmd.Parameters.Clear()
                    For x = 0 To cols.Count - 1 : cmd.Parameters.AddWithValue("@p" & x, Interno(f(x))) : Next
                    cmd.ExecuteNonQuery()
                Next
            End Using
            If propia Then Sql("COMMIT")
        Catch ex As SqliteException
            If propia Then Sql("ROLLBACK")
            Throw Mapear(ex)
        End Try
    End Sub

    Public Function ColumnasDe(tabla As String) As List(Of ColumnaRes)
        Dim sql = "SELECT * FROM " & New Traductor With {.Motor = Me}.Traducir(TSql.Tokenizar(tabla)) & " LIMIT 0"
        Using cmd = Cn.CreateCommand()
            cmd.CommandText = sql
            Using rd = cmd.ExecuteReader()
                Return Columnas(rd, Declarados(rd), New List(Of Object()))
            End Using
        End Using
    End Function

    Public Sub Transaccion(que As String)
        Select Case que
            Case "BEGIN"
                If tranNivel = 0 Then Sql("BEGIN")
                tranNivel += 1
            Case "COMMIT"
                ' A COMMIT with no open transaction is ignored here, where SQL Server raises error
                ' 3902.
                If tranNivel = 1 Then Sql("COMMIT")
                tranNivel = Math.Max(0, tranNivel - 1)
            Case Else
                ' A ROLLBACK with no open transaction is likewise ignored, where SQL Server raises
                ' error 3903.
                If tranNivel > 0 Then Sql("ROLLBACK")
                tranNivel = 0
        End Select
    End Sub

    ' ---------- procedures and functions ----------

    ''' <summary>Parameters ({name, type, default tokens, output}) and body of a CREATE PROCEDURE/FUNCTION text.</summary>
    Private Function Definicion(texto As String) As Object()
        SyncLock Definiciones
            Dim d As Object() = Nothing
            If Definiciones.TryGetValue(texto, d) Then Return d
        End SyncLock
        Dim toks = TSql.Tokenizar(texto)
        Dim i = 0
        While i < toks.Count AndAlso Not toks(i).Es("PROC", "PROCEDURE", "FUNCTION") : i += 1 : End While
        i += 1
        While i + 1 < toks.Count AndAlso toks(i + 1).Texto = "." AndAlso toks(i + 1).Tipo = TT.Simbolo : i += 2 : End While
        i += 1
        Dim parToks As New List(Of Tok)
        Dim prof = 0
        While i < toks.Count
            Dim k = toks(i)
            If prof = 0 AndAlso k.Es("AS", "RETURNS", "WITH") Then Exit While
            If k.Texto = "(" AndAlso k.Tipo = TT.Simbolo Then prof += 1
            If k.Texto = ")" AndAlso k.Tipo = TT.Simbolo Then prof -= 1
            parToks.Add(k) : i += 1
        End While
        If parToks.Count > 0 AndAlso parToks(0).Texto = "(" Then parToks = parToks.Skip(1).Take(parToks.Count - 2).ToList()
        Dim pars As New List(Of Object())
        For Each p In PartirComas(parToks)
            If p.Count < 2 Then Continue For
            Dim j = 1
            If p(j).Es("AS") Then j += 1
            Dim tipo = p.Skip(j).TakeWhile(Function(k) Not k.Es("=", "OUTPUT", "OUT", "READONLY")).ToList()
            Dim resto = p.Skip(j + tipo.Count).ToList()
            Dim def As List(Of Tok) = Nothing
            If resto.Count > 0 AndAlso resto(0).Es("=") Then def = resto.Skip(1).TakeWhile(Function(k) Not k.Es("OUTPUT", "OUT", "READONLY")).ToList()
            pars.Add({p(0).Texto, TSql.Texto(tipo), def, resto.Any(Function(k) k.Es("OUTPUT", "OUT"))})
        Next
        Dim retorno = ""
        If i < toks.Count AndAlso toks(i).Es("RETURNS") Then
            i += 1
            Dim rt = toks.Skip(i).TakeWhile(Function(k) Not k.Es("AS", "WITH", "BEGIN")).ToList()
            retorno = TSql.Texto(rt) : i += rt.Count
        End If
        While i < toks.Count AndAlso Not toks(i).Es("AS", "BEGIN") : i += 1 : End While
        If i < toks.Count AndAlso toks(i).Es("AS") Then i += 1
        Dim cuerpo = TSql.Analizar(toks.Skip(i).ToList())
        Dim r As Object() = {pars, cuerpo, retorno}
        SyncLock Definiciones : Definiciones(texto) = r : End SyncLock
        Return r
    End Function

    Private Sub Enlazar(nombre As String, pars As List(Of Object()), args As List(Of ParamRpc), m As Marco)
        Dim pos = 0
        For Each p In pars
            Dim pn = CStr(p(0))
            ' A named argument that matches no parameter, and any extra positional argument, are
            ' ignored here; SQL Server rejects the call with error 8145 or 8144.
            Dim a = args.FirstOrDefault(Function(x) x.Nombre.Equals(pn, StringComparison.OrdinalIgnoreCase))
            If a Is Nothing AndAlso pos < args.Count AndAlso args(pos).Nombre = "" Then a = args(pos)
            pos += 1
            Dim valor As Object
            If a IsNot Nothing Then
                valor = a.Valor
            ElseIf p(2) IsNot Nothing Then
                valor = Evaluar(CType(p(2), List(Of Tok)), m)
            ElseIf Cat.TipoTabla(CStr(p(1))) IsNot Nothing Then
                valor = New List(Of Object())
            Else
                Throw New ErrorSql(201, "Procedure or function '" & nombre & "' expects parameter '" & pn & "', which was not supplied.")
            End If
            DeclararParametro(m, pn, CStr(p(1)), valor)
        Next
    End Sub

    Public Function EjecutarProcedimiento(nombre As String, args As List(Of ParamRpc)) As Integer
        Dim texto As String = Nothing
        If Not Cat.Procs.TryGetValue(Catalogo.Normal(nombre), texto) Then
            Throw New ErrorSql(2812, "Could not find stored procedure '" & nombre & "'.")
        End If
        Dim d = Definicion(texto)
        Dim pars = CType(d(0), List(Of Object()))
        Dim m As New Marco With {.Proc = Catalogo.Normal(nombre)}
        Try
            Enlazar(nombre, pars, args, m)
            For Each s In CType(d(1), List(Of Sentencia))
                If Ejecutar(s, m) = Flujo.Retornar Then Exit For
            Next
            For Each a In args
                If a.Salida AndAlso m.Vars.ContainsKey(a.Nombre) Then a.Valor = m.Vars(a.Nombre).Valor
            Next
            For i = 0 To Math.Min(args.Count, pars.Count) - 1
                If args(i).Nombre = "" AndAlso args(i).Salida Then args(i).Valor = m.Vars(CStr(pars(i)(0))).Valor
            Next
        Catch ex As ErrorSql
            If ex.Proc = "" Then ex.Proc = m.Proc
            Throw
        Finally
            BorrarTablasVar(m)
        End Try
        Return CInt(ALong(If(EsNulo(m.Retorno), 0L, m.Retorno)))
    End Function

    Private Function LlamarFuncion(nombre As String, args As Object()) As Object
        Dim d = Definicion(Cat.Funciones(nombre))
        Dim m As New Marco With {.Proc = nombre, .Retorno = DBNull.Value}
        Dim lista = args.Select(Function(a) New ParamRpc With {.Nombre = "", .Valor = a}).ToList()
        Enlazar(nombre, CType(d(0), List(Of Object())), lista, m)
        silencio += 1
        Try
            For Each s In CType(d(1), List(Of Sentencia))
                If Ejecutar(s, m) = Flujo.Retornar Then Exit For
            Next
        Finally
            silencio -= 1
            BorrarTablasVar(m)
        End Try
        Dim t = CStr(d(2))
        Return If(t = "", m.Retorno, Coaccionar(m.Retorno, TipoSql.Desde(t)))
    End Function

    Public Function IdObjeto(n As String) As Object
        Dim nn = Catalogo.Normal(n)
        ' OBJECT_ID here is the absolute hash code of the normalized, lower-cased name, not an id
        ' kept in the catalogue as in SQL Server.
        If Cat.Procs.ContainsKey(nn) OrElse Cat.Funciones.ContainsKey(nn) OrElse Cat.Tipos.ContainsKey(nn) Then Return CLng(Math.Abs(nn.ToLowerInvariant().GetHashCode()))
        Dim partes = nn.Split("."c)
        Dim tabla = If(partes(0).Equals("dbo", StringComparison.OrdinalIgnoreCase), partes(1), nn)
        If n.TrimStart("["c).StartsWith("#") Then tabla = n.Split("."c).Last().Trim("["c, "]"c)
        Using cmd = Cn.CreateCommand()
            cmd.CommandText = "SELECT count(*) FROM (SELECT name FROM sqlite_master UNION ALL SELECT name FROM sqlite_temp_master) WHERE name = @n COLLATE NOCASE"
            cmd.Parameters.AddWithValue("@n", tabla)
            If CLng(cmd.ExecuteScalar()) > 0 Then Return CLng(Math.Abs(nn.ToLowerInvariant().GetHashCode()))
        End Using
        Return DBNull.Value
    End Function

    ' ---------- statements ----------

    Private Function Ejecutar(s As Sentencia, m As Marco) As Flujo
        Select Case s.Tipo
            Case "BLOQUE"
                For Each h In s.Hijos
                    Dim f = Ejecutar(h, m)
                    If f <> Flujo.Normal Then Return f
                Next
            Case "SQL" : EjecutarSql(s.Toks, m)
            Case "SELASIG" : SelectAsignar(s.Toks, m)
            Case "DECLARE" : DeclararVars(s.Toks, m)
            Case "SET" : Asignar(s.Toks, m)
            Case "IF"
                If Verdad(s.Cond, m) Then
                    Return Ejecutar(s.Hijos(0), m)
                ElseIf s.Hijos.Count > 1 Then
                    Return Ejecutar(s.Hijos(1), m)
                End If
            Case "WHILE"
                Dim vueltas = 0
                While Verdad(s.Cond, m)
                    Dim f = Ejecutar(s.Hijos(0), m)
                    If f = Flujo.Salir Then Exit While
                    If f = Flujo.Retornar Then Return f
                    vueltas += 1
                    ' The loop is stopped with error 50000 after one million passes; SQL Server
                    ' sets no such limit.
                    If vueltas > 1000000 Then Throw New ErrorSql(50000, "WHILE loop without end")
                End While
            Case "BREAK" : Return Flujo.Salir
            Case "CONTINUE" : Return Flujo.Continuar
            Case "RETURN"
                If s.Toks.Count > 1 Then m.Retorno = Evaluar(s.Toks.Skip(1).ToList(), m)
                Return Flujo.Retornar
            Case "EXEC", "EXECUTE" : Exec(s.Toks, m)
            Case "TRAN"
                Select Case s.Toks(0).Up
                    Case "BEGIN" : Transaccion("BEGIN")
                    Case "COMMIT" : Transaccion("COMMIT")
                    Case "ROLLBACK" : Transaccion("ROLLBACK")
                End Select
            Case "TRY"
                Try
                    Return Ejecutar(s.Hijos(0), m)
                Catch ex As ErrorSql
                    If ex.Proc = "" Then ex.Proc = m.Proc
                    ' The caught error stays in the frame after the CATCH block ends, so the
                    ' ERROR_ functions and a bare THROW still see it later in the batch; SQL
                    ' Server gives NULL outside CATCH and rejects a bare THROW there.
                    m.ErrorCapturado = ex
                    Return Ejecutar(s.Hijos(1), m)
                End Try
            Case "RAISERROR"
                Dim args = PartirComas(Grupo(s.Toks, 1))
                Dim msg = ATexto(Evaluar(args(0), m))
                Dim sev = If(args.Count > 1, CInt(ALong(Evaluar(args(1), m))), 16)
                Dim k = 3
                While msg.Contains("%") AndAlso k < args.Count
                    Dim rx = New RegularExpressions.Regex("%[-+ 0#]*\d*(\.\d+)?[sdiuxX]")
                    ' Each format specification is replaced by the argument's plain text, ignoring
                    ' its flags, width and precision, so RAISERROR('%05d', 16, 1, 7) gives '7'
                    ' here but '00007' in SQL Server.
                    msg = rx.Replace(msg, ATexto(Evaluar(args(k), m)), 1) : k += 1
                End While
                If sev <= 10 Then
                    Salida?.ErrorTds(50000, 0, msg, m.Proc, s.Linea)
                Else
                    ' A severity above 16 is sent as 16 here, while SQL Server reports the
                    ' severity that was given.
                    Throw New ErrorSql(50000, msg, Math.Min(sev, 16)) With {.Proc = m.Proc, .Linea = s.Linea}
                End If
            Case "THROW"
                If s.Toks.Count = 1 AndAlso m.ErrorCapturado IsNot Nothing Then Throw m.ErrorCapturado
                Dim args = PartirComas(s.Toks.Skip(1).ToList())
                Throw New ErrorSql(CInt(ALong(Evaluar(args(0), m))), ATexto(Evaluar(args(1), m))) With {.Proc = m.Proc, .Linea = s.Linea}
            Case "PRINT"
                Salida?.ErrorTds(0, 0, ATexto(Evaluar(s.Toks.Skip(1).ToList(), m)), m.Proc, s.Linea)
            Case "DDL" : Ddl(s.Toks, m)
            Case "DEF" : Definir(s.Toks)
        End Select
        Return Flujo.Normal
    End Function

    Private Shared Function Grupo(toks As List(Of Tok), i As Integer) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim prof = 0
        For j = i To toks.Count - 1
            Dim k = toks(j)
            If k.Tipo = TT.Simbolo AndAlso k.Texto = "(" Then
                prof += 1
                If prof = 1 Then Continue For
            End If
            If k.Tipo = TT.Simbolo AndAlso k.Texto = ")" Then
                prof -= 1
                If prof = 0 Then Exit For
            End If
            If prof > 0 Then r.Add(k)
        Next
        Return r
    End Function

    Private Function Traducir(toks As List(Of Tok), m As Marco, ByRef usadas As HashSet(Of String)) As String
        Dim tr As New Traductor With {.Motor = Me, .Marco = m}
        Dim r = tr.Traducir(toks)
        usadas = tr.Usadas
        Return r
    End Function

    Private Function Comando(sql As String, usadas As HashSet(Of String), m As Marco) As SqliteCommand
        RegistrarFunciones()
        Ahora = Nothing
        Dim cmd = Cn.CreateCommand()
        cmd.CommandText = sql
        For Each u In usadas
            Dim v As Object
            Select Case u
                ' @@ROWCOUNT changes only after queries, writes and SELECT assignments; SET @v =
                ' ... leaves it as it was, where SQL Server sets it to 1.
                Case "@__rowcount" : v = m.RowCount
                Case "@__trancount" : v = CLng(tranNivel)
                ' @@ERROR is always 0 here; SQL Server gives the number of the error raised by the
                ' previous statement.
                Case "@__error" : v = 0L
                Case "@__version" : v = "Microsoft SQL Server 2022 (stand-in)"
                Case "@__servername" : v = "127.0.0.1"
                ' @@SPID is 51 in every session and @@SERVERNAME is the loopback address, where
                ' SQL Server gives each session its own id and names the instance.
                Case "@__spid" : v = 51L
                Case "@__error_message" : v = If(m.ErrorCapturado Is Nothing, DBNull.Value, CObj(m.ErrorCapturado.Message))
                Case "@__error_number" : v = If(m.ErrorCapturado Is Nothing, DBNull.Value, CObj(CLng(m.ErrorCapturado.Numero)))
                Case "@__error_severity" : v = If(m.ErrorCapturado Is Nothing, DBNull.Value, CObj(CLng(m.ErrorCapturado.Clase)))
                ' ERROR_STATE() always gives 1 here, because the state argument of RAISERROR and
                ' THROW is never read; SQL Server returns the state that was given.
                Case "@__error_state" : v = If(m.ErrorCapturado Is Nothing, DBNull.Value, CObj(1L))
                Case "@__error_line" : v = If(m.ErrorCapturado Is Nothing, DBNull.Value, CObj(CLng(m.ErrorCapturado.Linea)))
                Case "@__error_procedure" : v = If(m.ErrorCapturado Is Nothing, DBNull.Value, CObj(m.ErrorCapturado.Proc))
                Case Else
                    Dim var As Variable = Nothing
                    If Not m.Vars.TryGetValue(u, var) Then Throw New ErrorSql(137, "Must declare the scalar variable """ & u & """.", 15)
                    v = var.Valor
            End Select
            cmd.Parameters.AddWithValue(u, Interno(v))
        Next
        Return cmd
    End Function

    Private Function Consultar(toks As List(Of Tok), m As Marco, ByRef cols As List(Of ColumnaRes)) As List(Of Object())
        Dim usadas As HashSet(Of String) = Nothing
        Dim sql = Traducir(toks, m, usadas)
        Using cmd = Comando(sql, usadas, m)
            Try
                Using rd = cmd.ExecuteReader()
                    Dim decl = Declarados(rd)
                    Dim filas As New List(Of Object())
                    While rd.Read()
                        Dim f(rd.FieldCount - 1) As Object
                        rd.GetValues(f)
                        filas.Add(f)
                    End While
                    cols = Columnas(rd, decl, filas)
                    Return filas
                End Using
            Catch ex As SqliteException
                Throw Mapear(ex)
            End Try
        End Using
    End Function

    Private Shared ReadOnly Conocidos As New HashSet(Of String) From {"int", "bigint", "smallint", "tinyint", "bit", "decimal", "numeric", "money", "smallmoney", "float", "real",
        "datetime", "datetime2", "smalldatetime", "date", "time", "datetimeoffset", "uniqueidentifier", "varbinary", "binary", "image", "varchar", "nvarchar", "char", "nchar",
        "text", "ntext", "xml", "sysname"}

    ''' <summary>Declared types of the result columns; decimals take precision and scale from the side catalogue.</summary>
    Private Function Declarados(rd As SqliteDataReader) As List(Of TipoSql)
        Dim r As New List(Of TipoSql)
        Dim esquema As DataTable = Nothing
        For i = 0 To rd.FieldCount - 1
            Dim decl = ""
            Try : decl = rd.GetDataTypeName(i) : Catch : End Try
            Dim t = TipoSql.Desde(If(decl, ""))
            If Not Conocidos.Contains(t.Nombre) OrElse {"INTEGER", "REAL", "TEXT", "BLOB"}.Contains(decl) Then t = Nothing
            If t IsNot Nothing AndAlso (t.Nombre = "decimal" OrElse t.Nombre = "numeric") Then
                t.Escala = -1
                Try
                    If esquema Is Nothing Then esquema = rd.GetSchemaTable()
                    Dim completo = TipoColumna(CStr(esquema.Rows(i)("BaseTableName")), CStr(esquema.Rows(i)("BaseColumnName")))
                    If completo IsNot Nothing Then t = TipoSql.Desde(completo)
                Catch
                End Try
            End If
            r.Add(t)
        Next
        Return r
    End Function

    Private Function TipoColumna(tabla As String, col As String) As String
        Using cmd = Cn.CreateCommand()
            cmd.CommandText = "SELECT tipo FROM __columnas WHERE tabla = @t AND columna = @c"
            cmd.Parameters.AddWithValue("@t", tabla) : cmd.Parameters.AddWithValue("@c", col)
            Return TryCast(cmd.ExecuteScalar(), String)
        End Using
    End Function

    Private Function Columnas(rd As SqliteDataReader, decl As List(Of TipoSql), filas As List(Of Object())) As List(Of ColumnaRes)
        Dim r As New List(Of ColumnaRes)
        Dim esquema As DataTable = Nothing
        For i = 0 To rd.FieldCount - 1
            Dim t = decl(i)
            If t Is Nothing AndAlso filas.Count = 0 Then
                ' no rows to infer from: the type of the table column it comes from (also through views)
                Try
                    If esquema Is Nothing Then esquema = rd.GetSchemaTable()
                    Dim base = TipoColumna(CStr(esquema.Rows(i)("BaseTableName")), CStr(esquema.Rows(i)("BaseColumnName")))
                    If base IsNot Nothing Then t = TipoSql.Desde(base)
                Catch
                End Try
            End If
            If t Is Nothing Then t = Inferir(filas, i)
            If t.Nombre = "sysname" Then t = TipoSql.Desde("nvarchar(128)")
            If t.Escala = -1 Then
                ' Precision is 38, and the scale is the most fraction digits found in the rows, at
                ' most 10. For values 1.5 and 2.25 the column goes out as decimal(38,2); SQL
                ' Server derives both from the expression, whatever the rows hold.
                t.Prec = 38 : t.Escala = 0
                For Each f In filas
                    If Not EsNulo(f(i)) Then t.Escala = Math.Max(t.Escala, Math.Min(10, (ADecimal(f(i)).ToString(Globalization.CultureInfo.InvariantCulture) & ".").Split("."c)(1).Length))
                Next
            End If
            Dim nombre = rd.GetName(i)
            ' A name holding '(', a space, a quote or '+' is sent empty, so an alias such as
            ' [Total amount] reaches the client without a name; SQL Server keeps every alias.
            If nombre.IndexOfAny("( '+".ToCharArray()) >= 0 Then nombre = ""
            r.Add(New ColumnaRes With {.Nombre = nombre, .Tipo = t})
        Next
        Return r
    End Function

    Private Shared Function Inferir(filas As List(Of Object()), i As Integer) As TipoSql
        Dim enteros = 0, grandes = 0, reales = 0, textos = 0, fechas = 0, bins = 0
        For Each f In filas
            Dim v = f(i)
            If TypeOf v Is Long Then
                enteros += 1
                If CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue Then grandes += 1
            ElseIf TypeOf v Is Double Then
                reales += 1
            ElseIf TypeOf v Is String Then
                textos += 1
                If RegularExpressions.Regex.IsMatch(CStr(v), "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d(\.\d+)?$") Then fechas += 1
            ElseIf TypeOf v Is Byte() Then
                bins += 1
            End If
        Next
        If bins > 0 Then Return TipoSql.Desde("varbinary(max)")
        ' Where SQLite names no type, the values decide it. Any string gives nvarchar(4000),
        ' unless every value is text of the form yyyy-mm-dd hh:mm:ss, which gives datetime.
        ' Integers give int, or bigint beyond the int range, and no rows give nvarchar(4000). SQL
        ' Server takes the type from the expression instead.
        If textos > 0 Then Return TipoSql.Desde(If(fechas = textos AndAlso reales + enteros = 0, "datetime", "nvarchar(4000)"))
        If reales > 0 Then Return TipoSql.Desde("float")
        If enteros > 0 Then Return TipoSql.Desde(If(grandes > 0, "bigint", "int"))
        Return TipoSql.Desde("nvarchar(4000)")
    End Function

    Private Sub EjecutarSql(toks As List(Of Tok), m As Marco)
        Dim u = toks(0).Up
        If u = "WITH" Then ' the statement after the common table expressions
            Dim p = 0
            For j = 1 To toks.Count - 1
                If toks(j).Tipo = TT.Simbolo Then p += If(toks(j).Texto = "(", 1, If(toks(j).Texto = ")", -1, 0))
                If p = 0 AndAlso toks(j).Es("SELECT", "INSERT", "UPDATE", "DELETE") AndAlso toks(j - 1).Texto = ")" Then u = toks(j).Up : Exit For
            Next
        End If
        If u = "SELECT" Then
            ' SELECT ... INTO #t FROM ...
            Dim into = -1, prof = 0
            For j = 1 To toks.Count - 2
                If toks(j).Tipo = TT.Simbolo AndAlso toks(j).Texto = "(" Then prof += 1
                If toks(j).Tipo = TT.Simbolo AndAlso toks(j).Texto = ")" Then prof -= 1
                If prof = 0 AndAlso toks(j).Es("INTO") Then into = j : Exit For
            Next
            If into > 0 Then
                Dim destino = toks(into + 1)
                Dim resto = toks.Take(into).Concat(toks.Skip(into + 2)).ToList()
                Dim usadas As HashSet(Of String) = Nothing
                ' SELECT INTO becomes SQLite's CREATE TABLE AS. The new table gets no IDENTITY,
                ' key or T-SQL column type, a permanent one is not listed in INFORMATION_SCHEMA,
                ' and no row count is sent; SQL Server copies types and IDENTITY and reports the
                ' rows.
                Dim sql = "CREATE " & If(destino.Texto.StartsWith("#"), "TEMP ", "") & "TABLE " & Q(destino.Texto) & " AS " & Traducir(resto, m, usadas)
                Using cmd = Comando(sql, usadas, m)
                    Try : cmd.ExecuteNonQuery() : Catch ex As SqliteException : Throw Mapear(ex) : End Try
                End Using
                Return
            End If
            Dim cols As List(Of ColumnaRes) = Nothing
            Dim filas = Consultar(toks, m, cols)
            m.RowCount = filas.Count
            If Salida IsNot Nothing Then
                Salida.Resultado(cols, filas, fmtOnly)
                Salida.FinSentencia(&HC1, If(fmtOnly, 0, filas.Count), True)
            End If
            Return
        End If
        If fmtOnly Then Return
        Dim usadas2 As HashSet(Of String) = Nothing
        Dim sql2 = Traducir(toks, m, usadas2)
        Using cmd = Comando(sql2, usadas2, m)
            Dim n As Integer
            Try
                ConDisparadores(toks, u, m, Sub() n = cmd.ExecuteNonQuery())
            Catch ex As SqliteException
                Throw Mapear(ex)
            End Try
            m.RowCount = n
            Salida?.FinSentencia(If(u = "INSERT", &HC3, If(u = "DELETE", &HC4, &HC5)), n, Not m.NoCount)
        End Using
    End Sub

    ''' <summary>Runs an INSERT, UPDATE or DELETE (escribir) and then the AFTER triggers of the table it writes, with the rows
    ''' it touched in the temporary tables inserted and deleted; trigger bodies send nothing to the client.</summary>
    Private Sub ConDisparadores(toks As List(Of Tok), u As String, m As Marco, escribir As Action)
        Dim i = If(toks.Count > 1 AndAlso toks(1).Es("INTO", "FROM"), 2, 1), i0 = i
        Dim esq As String = Nothing, tabla As String = Nothing
        ' Triggers are looked up only when the statement starts with its verb, so a WITH ...
        ' INSERT, UPDATE or DELETE fires none here, unlike SQL Server.
        If Cat.Disparadores.Count > 0 AndAlso toks(0).Up = u Then
            Dim n = NombreObjeto(toks, i, esq)
            tabla = Cat.NombreTabla(esq, n)
        End If
        Dim disp = Cat.Disparadores.Where(Function(d) d.Value(0).Equals(tabla, StringComparison.OrdinalIgnoreCase) AndAlso d.Value(2).Contains(" " & u & " ")).ToList()
        If disp.Count = 0 Then escribir() : Return
        For Each t In {"inserted", "deleted", "__filas"} : Sql("DROP TABLE IF EXISTS temp." & Q(t)) : Next
        If u = "INSERT" Then
            Sql("CREATE TEMP TABLE __filas AS SELECT ifnull(max(rowid), 0) AS r FROM " & tabla)
            Sql("CREATE TEMP TABLE deleted AS SELECT * FROM " & tabla & " WHERE 0")
        Else
            Dim w = toks.Count, prof = 0
            For j = i To toks.Count - 1
                If toks(j).Tipo = TT.Simbolo Then prof += If(toks(j).Texto = "(", 1, If(toks(j).Texto = ")", -1, 0))
                If prof = 0 AndAlso toks(j).Es("WHERE") Then w = j : Exit For
            Next
            Dim usadas As HashSet(Of String) = Nothing
            Dim sel = Traducir(TSql.Tokenizar("SELECT rowid AS r FROM").Concat(toks.Skip(i0).Take(i - i0)).Concat(toks.Skip(w)).ToList(), m, usadas)
            Using cmd = Comando("CREATE TEMP TABLE __filas AS " & sel, usadas, m) : cmd.ExecuteNonQuery() : End Using
            Sql("CREATE TEMP TABLE deleted AS SELECT * FROM " & tabla & " WHERE rowid IN (SELECT r FROM __filas)")
        End If
        escribir()
        Sql("CREATE TEMP TABLE inserted AS SELECT * FROM " & tabla & If(u = "DELETE", " WHERE 0", If(u = "INSERT", " WHERE rowid > (SELECT r FROM __filas)", " WHERE rowid IN (SELECT r FROM __filas)")))
        silencio += 1
        Try
            For Each d In disp
                Dim toksD = TSql.Tokenizar(d.Value(1))
                Dim md As New Marco With {.Proc = d.Key}
                For Each s In TSql.Analizar(toksD.Skip(toksD.FindIndex(Function(k) k.Es("AS")) + 1).ToList())
                    If Ejecutar(s, md) = Flujo.Retornar Then Exit For
                Next
            Next
        Finally
            silencio -= 1
            For Each t In {"inserted", "deleted", "__filas"} : Sql("DROP TABLE IF EXISTS temp." & Q(t)) : Next
        End Try
    End Sub

    Private Function Mapear(ex As SqliteException) As ErrorSql
        Dim msg = ex.Message
        Dim mt = RegularExpressions.Regex.Match(msg, "SQLite Error \d+: '(.*)'\.?$", RegularExpressions.RegexOptions.Singleline)
        If mt.Success Then msg = mt.Groups(1).Value
        Dim det = If(msg.Contains(": "), msg.Substring(msg.IndexOf(": ") + 2), "")
        Select Case True
            Case msg.StartsWith("UNIQUE constraint failed")
                Dim t = det.Split(","c)(0)
                t = t.Substring(0, Math.Max(0, t.LastIndexOf("."c)))
                If Not t.Contains("."c) Then t = "dbo." & t
                ' Every unique failure, whether a key or a unique index, becomes a primary key
                ' violation named after the table, with no duplicate value shown. For example,
                ' 'Clientes.Codigo' gives PK_Clientes in object dbo.Clientes; SQL Server names the
                ' real constraint, uses 2601 for a unique index and shows the duplicate key.
                Return New ErrorSql(2627, "Violation of PRIMARY KEY constraint 'PK_" & t.Substring(t.IndexOf("."c) + 1) & "'. Cannot insert duplicate key in object '" & t & "'.", 14)
            Case msg.StartsWith("FOREIGN KEY constraint failed")
                Return New ErrorSql(547, "The statement conflicted with the FOREIGN KEY constraint. The conflict occurred in database '" & Cat.Nombre & "'.")
            Case msg.StartsWith("CHECK constraint failed")
                Return New ErrorSql(547, "The statement conflicted with the CHECK constraint '" & det & "'. The conflict occurred in database '" & Cat.Nombre & "'.")
            Case msg.StartsWith("NOT NULL constraint failed")
                Dim p = det.LastIndexOf("."c)
                ' The table is given as catalogue.table with no schema, and the message says
                ' 'INSERT fails.' even for an update. For example, 'Pedidos.Fecha' in catalogue
                ' Ventas gives column 'Fecha', table 'Ventas.Pedidos', where SQL Server writes
                ' 'Ventas.dbo.Pedidos' and 'UPDATE fails.' for an update.
                Return New ErrorSql(515, "Cannot insert the value NULL into column '" & det.Substring(p + 1) & "', table '" & Cat.Nombre & "." & det.Substring(0, Math.Max(0, p)) & "'; column does not allow nulls. INSERT fails.")
            Case msg.StartsWith("no such table")
                Return New ErrorSql(208, "Invalid object name '" & det & "'.")
            Case msg.StartsWith("no such column")
                Dim col = det.Split({" - "}, StringSplitOptions.None)(0).Trim(""""c)
                Return New ErrorSql(207, "Invalid column name '" & col.Substring(col.LastIndexOf("."c) + 1) & "'.")
            Case msg.StartsWith("no such function")
                Return New ErrorSql(195, "'" & det & "' is not a recognized built-in function name.", 15)
            Case msg.Contains("syntax error")
                Dim nr = RegularExpressions.Regex.Match(msg, "near ""(.*?)""")
                Return New ErrorSql(102, "Incorrect syntax near '" & If(nr.Success, nr.Groups(1).Value, "") & "'.", 15)
            Case msg.Contains("already exists")
                Return New ErrorSql(2714, "There is already an object named '" & msg & "' in the database.")
        End Select
        ' Any other SQLite failure comes out as error 50000 with SQLite's own text, which is the
        ' number SQL Server uses for ad hoc RAISERROR messages.
        Return New ErrorSql(50000, msg)
    End Function

    Private Function Evaluar(toks As List(Of Tok), m As Marco) As Object
        If toks.Count = 0 Then Return DBNull.Value
        If toks.Count = 1 AndAlso toks(0).Tipo = TT.Variable AndAlso m.Vars.ContainsKey(toks(0).Texto) Then Return m.Vars(toks(0).Texto).Valor
        If toks.Count = 1 AndAlso toks(0).Tipo = TT.Cadena Then Return toks(0).Texto
        Dim cols As List(Of ColumnaRes) = Nothing
        Dim sel As New List(Of Tok) From {New Tok With {.Tipo = TT.Palabra, .Texto = "SELECT"}}
        sel.AddRange(toks)
        Dim f = Consultar(sel, m, cols)
        Return If(f.Count = 0, DBNull.Value, f(0)(0))
    End Function

    Private Function Verdad(cond As List(Of Tok), m As Marco) As Boolean
        Dim t As New List(Of Tok) From {New Tok With {.Tipo = TT.Palabra, .Texto = "CASE"}, New Tok With {.Tipo = TT.Palabra, .Texto = "WHEN"}}
        t.AddRange(cond)
        t.AddRange(TSql.Tokenizar("THEN 1 ELSE 0 END"))
        Return ALong(Evaluar(t, m)) = 1
    End Function

    Private Sub DeclararVars(toks As List(Of Tok), m As Marco)
        For Each parte In PartirComas(toks.Skip(1).ToList())
            Dim nombre = parte(0).Texto
            Dim j = 1
            If j < parte.Count AndAlso parte(j).Es("AS") Then j += 1
            If j < parte.Count AndAlso parte(j).Es("TABLE") Then
                CrearTablaVar(m, nombre, DefinicionColumnas(Grupo(parte, j + 1), Nothing, Nothing), Nothing)
                Continue For
            End If
            Dim tipo = parte.Skip(j).TakeWhile(Function(k) Not k.Es("=")).ToList()
            Dim valor As Object = DBNull.Value
            If j + tipo.Count < parte.Count Then valor = Evaluar(parte.Skip(j + tipo.Count + 1).ToList(), m)
            DeclararParametro(m, nombre, Texto(tipo), valor)
        Next
    End Sub

    Private Sub Asignar(toks As List(Of Tok), m As Marco)
        If toks.Count > 2 AndAlso toks(1).Tipo = TT.Variable Then
            Dim v As Variable = Nothing
            If Not m.Vars.TryGetValue(toks(1).Texto, v) Then Throw New ErrorSql(137, "Must declare the scalar variable """ & toks(1).Texto & """.", 15)
            Dim valor = Evaluar(toks.Skip(3).ToList(), m)
            Select Case toks(2).Texto
                Case "+=" : valor = Sumar(v.Valor, valor)
                ' Only += and -= combine with the old value, and -= is computed in Double. Other
                ' compound operators assign the right-hand side alone, so SET @n *= 3 with @n = 5
                ' leaves 3 here, where SQL Server gives 15.
                Case "-=" : valor = ADouble(v.Valor) - ADouble(valor)
            End Select
            v.Valor = Coaccionar(valor, v.Tipo)
            Return
        End If
        ' Apart from NOCOUNT and FMTONLY, SET options such as ANSI_NULLS, XACT_ABORT or DATEFORMAT
        ' are accepted but have no effect, where SQL Server applies them.
        If toks.Count < 3 Then Return
        Dim op = toks(1).Up, encendido = toks(toks.Count - 1).Up = "ON"
        ' NOCOUNT lives in the frame, so it lapses when the batch ends, and a called procedure
        ' starts without it; in SQL Server it holds for the session and procedures inherit it.
        ' FMTONLY, kept on the engine, does persist.
        If op = "NOCOUNT" Then m.NoCount = encendido
        If op = "FMTONLY" Then fmtOnly = encendido
    End Sub

    Private Sub SelectAsignar(toks As List(Of Tok), m As Marco)
        Dim prof = 0, fin = toks.Count
        For j = 1 To toks.Count - 1
            If toks(j).Tipo = TT.Simbolo AndAlso toks(j).Texto = "(" Then prof += 1
            If toks(j).Tipo = TT.Simbolo AndAlso toks(j).Texto = ")" Then prof -= 1
            If prof = 0 AndAlso toks(j).Es("FROM", "WHERE", "GROUP", "ORDER", "HAVING", "UNION") Then fin = j : Exit For
        Next
        Dim ini = InicioLista(toks)
        Dim items = PartirComas(toks.Skip(ini).Take(fin - ini).ToList())
        Dim sel As New List(Of Tok)(toks.Take(ini))
        Dim acumula(items.Count - 1) As Boolean
        For x = 0 To items.Count - 1
            If x > 0 Then sel.Add(New Tok With {.Tipo = TT.Simbolo, .Texto = ","})
            Dim it = items(x)
            acumula(x) = it(1).Texto = "+=" OrElse (it.Count > 4 AndAlso it(2).Tipo = TT.Variable AndAlso it(2).Texto = it(0).Texto AndAlso it(3).Texto = "+")
            sel.AddRange(it.Skip(If(acumula(x) AndAlso it(1).Texto <> "+=", 4, 2)))
        Next
        sel.AddRange(toks.Skip(fin))
        Dim cols As List(Of ColumnaRes) = Nothing
        Dim filas = Consultar(sel, m, cols)
        m.RowCount = filas.Count
        If filas.Count = 0 Then Return
        For x = 0 To items.Count - 1
            Dim v As Variable = Nothing
            If Not m.Vars.TryGetValue(items(x)(0).Texto, v) Then Throw New ErrorSql(137, "Must declare the scalar variable """ & items(x)(0).Texto & """.", 15)
            If acumula(x) Then
                For Each f In filas : v.Valor = Coaccionar(Sumar(v.Valor, f(x)), v.Tipo) : Next
            Else
                v.Valor = Coaccionar(filas(filas.Count - 1)(x), v.Tipo)
            End If
        Next
    End Sub

    ''' <summary>Index of the select list after SELECT [DISTINCT] [TOP n | TOP (n)].</summary>
    Public Shared Function InicioLista(toks As List(Of Tok)) As Integer
        Dim i = 1
        If toks.Count > 0 AndAlso toks(0).Es("WITH") Then ' after the common table expressions
            Dim p = 0
            While i < toks.Count AndAlso Not (p = 0 AndAlso toks(i).Es("SELECT") AndAlso toks(i - 1).Texto = ")")
                If toks(i).Tipo = TT.Simbolo Then p += If(toks(i).Texto = "(", 1, If(toks(i).Texto = ")", -1, 0))
                i += 1
            End While
            i += 1
        End If
        If i < toks.Count AndAlso toks(i).Es("DISTINCT") Then i += 1
        If i < toks.Count AndAlso toks(i).Es("TOP") Then
            i += 1
            If i < toks.Count AndAlso toks(i).Texto = "(" Then
                While i < toks.Count AndAlso toks(i).Texto <> ")" : i += 1 : End While
            End If
            i += 1
        End If
        Return i
    End Function

    Private Sub Exec(toks As List(Of Tok), m As Marco)
        Dim i = 1
        If i < toks.Count AndAlso toks(i).Texto = "(" Then
            ' Dynamic SQL in EXEC (...) runs in the caller's frame, so it sees and changes the
            ' caller's variables, while SQL Server runs it in a scope of its own.
            EjecutarTexto(ATexto(Evaluar(Grupo(toks, 1), m)), m)
            Return
        End If
        Dim retVar As String = Nothing
        If i + 1 < toks.Count AndAlso toks(i).Tipo = TT.Variable AndAlso toks(i + 1).Texto = "=" Then retVar = toks(i).Texto : i += 2
        Dim nombre = toks(i).Texto
        i += 1
        While i + 1 < toks.Count AndAlso toks(i).Texto = "." AndAlso toks(i).Tipo = TT.Simbolo
            nombre &= "." & toks(i + 1).Texto : i += 2
        End While
        Dim args As New List(Of ParamRpc)
        Dim destinos As New List(Of String)
        For Each a In PartirComas(toks.Skip(i).ToList())
            Dim p As New ParamRpc With {.Nombre = ""}
            Dim e = a
            If a.Count > 1 AndAlso a(0).Tipo = TT.Variable AndAlso a(1).Texto = "=" Then p.Nombre = a(0).Texto : e = a.Skip(2).ToList()
            If e.Count > 1 AndAlso e(e.Count - 1).Es("OUTPUT", "OUT") Then p.Salida = True : e = e.Take(e.Count - 1).ToList()
            If e.Count = 1 AndAlso e(0).Tipo = TT.Variable AndAlso m.TablaVariable(e(0).Texto) IsNot Nothing Then
                Dim tv = m.TablaVariable(e(0).Texto)
                Dim cols As List(Of ColumnaRes) = Nothing
                p.Valor = Consultar(TSql.Tokenizar("SELECT * FROM " & Q(tv)).Select(Function(k) If(k.Tipo = TT.Nombre, k, k)).ToList(), New Marco, cols)
            ElseIf e.Count = 1 AndAlso e(0).Tipo = TT.Palabra AndAlso Not e(0).Es("NULL", "DEFAULT") Then
                p.Valor = e(0).Texto
            Else
                p.Valor = Evaluar(e, m)
            End If
            args.Add(p)
            destinos.Add(If(p.Salida AndAlso e.Count = 1 AndAlso e(0).Tipo = TT.Variable, e(0).Texto, Nothing))
        Next
        Dim nn = Catalogo.Normal(nombre)
        If nn.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            EjecutarConParametros(ATexto(args(0).Valor), If(args.Count > 1, ATexto(args(1).Valor), ""), args.Skip(2).ToList())
            Return
        End If
        ' An unknown procedure named sp_... is skipped without error, where SQL Server runs its
        ' system procedure or raises error 2812.
        If Not Cat.Procs.ContainsKey(nn) AndAlso nn.Split("."c)(1).StartsWith("sp_", StringComparison.OrdinalIgnoreCase) Then Return
        If ses IsNot Nothing Then ses.Profundidad += 1
        Dim r As Integer
        Try
            r = EjecutarProcedimiento(nombre, args)
        Finally
            If ses IsNot Nothing Then ses.Profundidad -= 1
        End Try
        For x = 0 To args.Count - 1
            If destinos(x) IsNot Nothing AndAlso m.Vars.ContainsKey(destinos(x)) Then m.Vars(destinos(x)).Valor = Coaccionar(args(x).Valor, m.Vars(destinos(x)).Tipo)
        Next
        If retVar IsNot Nothing AndAlso m.Vars.ContainsKey(retVar) Then m.Vars(retVar).Valor = CLng(r)
    End Sub

    ' ---------- DDL ----------

    ''' <summary>Column definitions of CREATE TABLE / TYPE AS TABLE / DECLARE @t TABLE in SQLite; fills cols with (name, type, null, identity).</summary>
    Private Function DefinicionColumnas(defs As List(Of Tok), cols As List(Of Object()), tabla As String) As String
        Dim partes As New List(Of String)
        Dim pk As List(Of String) = Nothing
        Dim salida As New List(Of String)
        Dim identidad As String = Nothing
        For Each d In PartirComas(defs)
            If d.Count = 0 Then Continue For
            Dim i = 0
            If d(0).Es("CONSTRAINT") Then i = 2
            If i >= d.Count Then Continue For
            Dim u = d(i).Up
            If d(i).Tipo = TT.Palabra AndAlso {"PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX"}.Contains(u) Then
                Select Case u
                    Case "PRIMARY" : pk = Grupo(d, i).Where(Function(k) k.Tipo <> TT.Simbolo AndAlso Not k.Es("ASC", "DESC")).Select(Function(k) k.Texto).ToList()
                    Case "UNIQUE" : salida.Add("UNIQUE (" & String.Join(", ", Grupo(d, i).Where(Function(k) k.Tipo <> TT.Simbolo AndAlso Not k.Es("ASC", "DESC")).Select(Function(k) Q(k.Texto))) & ")")
                    Case "FOREIGN"
                        Dim r = d.FindIndex(Function(k) k.Es("REFERENCES"))
                        Dim j = r + 1
                        Dim nt As New List(Of Tok)
                        While j < d.Count AndAlso d(j).Texto <> "(" : nt.Add(d(j)) : j += 1 : End While
                        Dim acciones = d.Skip(j).SkipWhile(Function(k) k.Texto <> ")").Skip(1).ToList()
                        salida.Add("FOREIGN KEY (" & String.Join(", ", Grupo(d, i).Where(Function(k) k.Tipo <> TT.Simbolo).Select(Function(k) Q(k.Texto))) & ") REFERENCES " &
                                   New Traductor With {.Motor = Me}.Traducir(nt) & " (" & String.Join(", ", Grupo(d, j).Where(Function(k) k.Tipo <> TT.Simbolo).Select(Function(k) Q(k.Texto))) & ") " &
                                   String.Join(" ", acciones.Where(Function(k) k.Es("ON", "DELETE", "UPDATE", "CASCADE", "SET", "NULL", "NO", "ACTION")).Select(Function(k) k.Texto)))
                    Case "CHECK" : salida.Add("CHECK (" & New Traductor With {.Motor = Me}.Traducir(Grupo(d, i)) & ")")
                End Select
                Continue For
            End If
            Dim nombre = d(0).Texto
            If d.Count > 1 AndAlso d(1).Es("AS") Then
                partes.Add(Q(nombre) & " AS (" & New Traductor With {.Motor = Me}.Traducir(d.Skip(2).ToList()) & ")")
                cols?.Add({nombre, "nvarchar(4000)", True, False})
                Continue For
            End If
            Dim tipoTxt = d(1).Texto
            i = 2
            If i < d.Count AndAlso d(i).Texto = "(" Then
                Dim g = Grupo(d, i)
                tipoTxt &= "(" & String.Join("", g.Select(Function(k) k.Texto)) & ")"
                i += g.Count + 2
            End If
            Dim tipo = TipoSql.Desde(tipoTxt)
            Dim sb As New Text.StringBuilder
            Dim noNulo = False, esId = False, esPk = False, resto As New List(Of String)
            While i < d.Count
                Dim k = d(i)
                Select Case k.Up
                    Case "IDENTITY"
                        esId = True
                        ' The seed and increment in parentheses are skipped. The seed is applied
                        ' after the table is made, but the increment never is, so IDENTITY(1,10)
                        ' numbers rows 1, 2, 3 here and 1, 11, 21 in SQL Server.
                        If i + 1 < d.Count AndAlso d(i + 1).Texto = "(" Then i += Grupo(d, i + 1).Count + 2
                    Case "NOT" : noNulo = True : i += 1
                    Case "PRIMARY" : esPk = True : i += 1
                    Case "UNIQUE" : resto.Add("UNIQUE")
                    Case "CONSTRAINT", "COLLATE" : i += 1
                    Case "DEFAULT"
                        Dim e As New List(Of Tok)
                        Dim j = i + 1
                        If j < d.Count AndAlso d(j).Texto = "(" Then
                            e = Grupo(d, j) : i = j + e.Count + 1
                        Else
                            If d(j).Texto = "-" Then e.Add(d(j)) : j += 1
                            e.Add(d(j)) : i = j
                            If j + 1 < d.Count AndAlso d(j + 1).Texto = "(" Then e.AddRange(TSql.Tokenizar("()")) : i = j + 2
                        End If
                        Dim txt = New Traductor With {.Motor = Me}.Traducir(e)
                        ' GETDATE() as a default becomes SQLite's local datetime text, which holds
                        ' whole seconds only, while SQL Server's datetime keeps fractions of a
                        ' second.
                        resto.Add("DEFAULT (" & txt.Replace("tsql_getdate ( )", "datetime('now','localtime')").Replace("tsql_getdate()", "datetime('now','localtime')") & ")")
                    Case "REFERENCES"
                        Dim nt As New List(Of Tok)
                        Dim j = i + 1
                        While j < d.Count AndAlso d(j).Texto <> "(" : nt.Add(d(j)) : j += 1 : End While
                        Dim g = If(j < d.Count, Grupo(d, j), New List(Of Tok))
                        resto.Add("REFERENCES " & New Traductor With {.Motor = Me}.Traducir(nt) & If(g.Count > 0, " (" & String.Join(", ", g.Select(Function(x) Q(x.Texto))) & ")", ""))
                        i = j + g.Count + 1
                    Case "CHECK"
                        Dim g = Grupo(d, i + 1)
                        resto.Add("CHECK (" & New Traductor With {.Motor = Me}.Traducir(g) & ")")
                        i += g.Count + 2
                    Case "ON"
                        If i + 1 < d.Count AndAlso d(i + 1).Es("DELETE", "UPDATE") Then resto.Add("ON " & d(i + 1).Texto & " " & d(i + 2).Texto) : i += 2
                End Select
                i += 1
            End While
            If esId Then
                identidad = nombre
                ' An IDENTITY column becomes SQLite's INTEGER PRIMARY KEY whatever its declared
                ' type, and a different PRIMARY KEY is turned into UNIQUE below; in SQL Server,
                ' IDENTITY is not a key unless it is declared as one.
                partes.Add(Q(nombre) & " INTEGER PRIMARY KEY AUTOINCREMENT")
            Else
                ' Text and uniqueidentifier columns get SQLite's NOCASE, which folds only the
                ' ASCII letters, so 'Ñ' and 'ñ' differ here, though a case-insensitive SQL Server
                ' collation matches them.
                partes.Add(Q(nombre) & " " & tipo.ToString() & If(noNulo, " NOT NULL", "") & If(esPk, " PRIMARY KEY", "") & If(tipo.EsTexto() OrElse tipo.Nombre = "uniqueidentifier", " COLLATE NOCASE", If(TiposFecha.Contains(tipo.Nombre), " COLLATE FECHA", "")) &
                           If(resto.Count > 0, " " & String.Join(" ", resto), ""))
            End If
            cols?.Add({nombre, tipo.ToString(), Not noNulo AndAlso Not esPk AndAlso Not esId, esId})
        Next
        If pk IsNot Nothing Then
            If identidad IsNot Nothing AndAlso pk.Count = 1 AndAlso pk(0).Equals(identidad, StringComparison.OrdinalIgnoreCase) Then
            ElseIf identidad IsNot Nothing Then
                salida.Insert(0, "UNIQUE (" & String.Join(", ", pk.Select(Function(c) Q(c))) & ")")
            Else
                salida.Insert(0, "PRIMARY KEY (" & String.Join(", ", pk.Select(Function(c) Q(c))) & ")")
            End If
        End If
        Return String.Join(", ", partes.Concat(salida))
    End Function

    Private Function NombreObjeto(toks As List(Of Tok), ByRef i As Integer, ByRef esquema As String) As String
        Dim partes As New List(Of String) From {toks(i).Texto}
        i += 1
        While i + 1 < toks.Count AndAlso toks(i).Tipo = TT.Simbolo AndAlso toks(i).Texto = "."
            partes.Add(toks(i + 1).Texto) : i += 2
        End While
        esquema = If(partes.Count > 1, partes(partes.Count - 2), "dbo")
        Return partes(partes.Count - 1)
    End Function

    Private Sub Ddl(toks As List(Of Tok), m As Marco)
        Dim u = toks(0).Up
        Dim i = 1
        Dim esq As String = Nothing
        Select Case u
            Case "TRUNCATE"
                i = 2
                Dim n = NombreObjeto(toks, i, esq)
                ' TRUNCATE is a plain DELETE here, so the IDENTITY counter in sqlite_sequence is
                ' kept and numbering goes on, whereas SQL Server restarts it at the seed.
                Sql("DELETE FROM " & Cat.NombreTabla(esq, n))
                Return
            Case "DROP"
                Dim que = toks(1).Up
                i = 2
                If i + 1 < toks.Count AndAlso toks(i).Es("IF") AndAlso toks(i + 1).Es("EXISTS") Then i += 2
                Dim n = NombreObjeto(toks, i, esq)
                Dim normal = esq & "." & n
                Select Case que
                    Case "TABLE"
                        Dim t = If(n.StartsWith("#"), Q(n), Cat.NombreTabla(esq, n))
                        Sql("DROP TABLE IF EXISTS " & t)
                        Sql("DELETE FROM __columnas WHERE esquema = '" & esq.Replace("'", "''") & "' AND nombre = '" & n.Replace("'", "''") & "'")
                    Case "VIEW" : Sql("DROP VIEW IF EXISTS " & Cat.NombreTabla(esq, n))
                    Case "PROC", "PROCEDURE", "FUNCTION"
                        Cat.Procs.Remove(normal) : Cat.Funciones.Remove(normal)
                        Sql("DELETE FROM __procs WHERE nombre = '" & normal.Replace("'", "''") & "'")
                    Case "TYPE"
                        Cat.Tipos.Remove(normal)
                        Sql("DELETE FROM __tipos WHERE nombre = '" & normal.Replace("'", "''") & "'")
                End Select
                Return
        End Select
        ' CREATE / ALTER
        Dim obj = toks(1).Up
        If u = "CREATE" AndAlso (obj = "UNIQUE" OrElse obj = "CLUSTERED" OrElse obj = "NONCLUSTERED" OrElse obj = "INDEX") Then
            Dim unico = toks.Take(4).Any(Function(k) k.Es("UNIQUE"))
            Dim ix = toks.FindIndex(Function(k) k.Es("INDEX"))
            Dim posOn = toks.FindIndex(Function(k) k.Es("ON"))
            i = posOn + 1
            Dim n = NombreObjeto(toks, i, esq)
            Dim cols = Grupo(toks, i).Where(Function(k) k.Tipo <> TT.Simbolo AndAlso Not k.Es("ASC", "DESC")).Select(Function(k) Q(k.Texto))
            ' Only the key column list is kept. INCLUDE columns, a WHERE filter and WITH options
            ' are dropped, so a filtered UNIQUE index here rejects duplicates among all rows. An
            ' existing index name also passes silently, where SQL Server raises an error.
            Sql("CREATE " & If(unico, "UNIQUE ", "") & "INDEX IF NOT EXISTS " & Q(esq & "." & n & "." & toks(ix + 1).Texto) & " ON " & Cat.NombreTabla(esq, n) & " (" & String.Join(", ", cols) & ")")
            Return
        End If
        i = 2
        Select Case obj
            Case "SCHEMA"
                If u <> "CREATE" Then Return
                Dim n = toks(2).Texto
                Cat.Esquemas.Add(n)
                Sql("INSERT OR IGNORE INTO __esquemas (nombre) VALUES ('" & n.Replace("'", "''") & "')")
            Case "TABLE"
                Dim n = NombreObjeto(toks, i, esq)
                If u = "ALTER" Then
                    Dim t = Cat.NombreTabla(esq, n)
                    ' Only adding columns and DROP COLUMN take effect. ALTER COLUMN, adding a key,
                    ' check or default constraint, and other forms end without effect or error,
                    ' where SQL Server applies them.
                    If toks(i).Es("ADD") AndAlso Not toks(i + 1).Es("CONSTRAINT", "PRIMARY", "FOREIGN", "UNIQUE", "CHECK", "DEFAULT") Then
                        Dim cols As New List(Of Object())
                        For Each c In PartirComas(toks.Skip(i + 1).ToList())
                            Sql("ALTER TABLE " & t & " ADD COLUMN " & DefinicionColumnas(c, cols, t))
                        Next
                        Canonicos(t, cols)
                        GuardarColumnas(esq, n, cols, True)
                    ElseIf toks(i).Es("DROP") AndAlso toks(i + 1).Es("COLUMN") Then
                        For Each ev In {".i", ".u"} : Sql("DROP TRIGGER IF EXISTS " & Q("__" & t.Trim(""""c) & "." & toks(i + 2).Texto & ev)) : Next
                        Sql("ALTER TABLE " & t & " DROP COLUMN " & Q(toks(i + 2).Texto))
                        Sql("DELETE FROM __columnas WHERE tabla = '" & t.Trim(""""c).Replace("'", "''") & "' AND columna = '" & toks(i + 2).Texto.Replace("'", "''") & "'")
                    End If
                    Return
                End If
                Dim temporal = n.StartsWith("#")
                Dim nombreSql = If(temporal, Q(n), Cat.NombreTabla(esq, n))
                Dim lista As New List(Of Object())
                Dim defs = DefinicionColumnas(Grupo(toks, i), lista, nombreSql)
                Sql("CREATE " & If(temporal, "TEMP ", "") & "TABLE " & nombreSql & " (" & defs & ")")
                Canonicos(nombreSql, lista)
                If Not temporal Then GuardarColumnas(esq, n, lista, False)
                Dim sem = RegularExpressions.Regex.Match(Texto(toks), "IDENTITY \( (\d+)")
                If sem.Success AndAlso sem.Groups(1).Value <> "1" Then Sql("INSERT INTO sqlite_sequence (name, seq) VALUES ('" & (If(esq.ToLower() = "dbo", "", esq & ".") & n).Replace("'", "''") & "', " & (CLng(sem.Groups(1).Value) - 1) & ")")
            Case "TYPE"
                Dim n = NombreObjeto(toks, i, esq)
                ' Only CREATE TYPE ... AS TABLE is kept; an alias type created FROM a base type is
                ' dropped without error, unlike SQL Server.
                If Not (i + 1 < toks.Count AndAlso toks(i).Es("AS") AndAlso toks(i + 1).Es("TABLE")) Then Return
                Dim lista As New List(Of Object())
                Dim defs = DefinicionColumnas(Grupo(toks, i + 2), lista, Nothing)
                Dim cols = String.Join(ChrW(9), lista.Select(Function(c) CStr(c(0))))
                Cat.Tipos(esq & "." & n) = {defs, cols}
                Using cmd = Cn.CreateCommand()
                    cmd.CommandText = "INSERT OR REPLACE INTO __tipos (nombre, definicion, columnas) VALUES (@n, @d, @c)"
                    cmd.Parameters.AddWithValue("@n", esq & "." & n) : cmd.Parameters.AddWithValue("@d", defs) : cmd.Parameters.AddWithValue("@c", cols)
                    cmd.ExecuteNonQuery()
                End Using
        End Select
    End Sub

    ''' <summary>Triggers that keep decimals rounded to the column's scale and dates in one text form (as TextoFecha writes them).</summary>
    Private Sub Canonicos(tabla As String, cols As List(Of Object()))
        For Each c In cols
            Dim t = TipoSql.Desde(CStr(c(1)))
            If Not TiposFecha.Contains(t.Nombre) AndAlso Not {"decimal", "numeric", "money", "smallmoney"}.Contains(t.Nombre) Then Continue For
            Dim col = Q(CStr(c(0))), conv = "tsql_cast(NEW." & col & ", '" & t.ToString() & "')"
            For Each ev In {".i", ".u"}
                Sql("CREATE TRIGGER IF NOT EXISTS " & Q("__" & tabla.Trim(""""c) & "." & CStr(c(0)) & ev) & " AFTER " & If(ev = ".i", "INSERT", "UPDATE OF " & col) & " ON " & tabla &
                    " WHEN NEW." & col & " COLLATE BINARY <> " & conv & " BEGIN UPDATE " & tabla & " SET " & col & " = " & conv & " WHERE rowid = NEW.rowid; END")
            Next
        Next
    End Sub

    Private Sub GuardarColumnas(esq As String, n As String, cols As List(Of Object()), agregar As Boolean)
        Dim tabla = If(esq.Equals("dbo", StringComparison.OrdinalIgnoreCase), n, esq & "." & n)
        Using cmd = Cn.CreateCommand()
            If Not agregar Then
                cmd.CommandText = "DELETE FROM __columnas WHERE tabla = @t"
                cmd.Parameters.AddWithValue("@t", tabla) : cmd.ExecuteNonQuery()
            End If
            cmd.CommandText = "INSERT INTO __columnas (tabla, esquema, nombre, columna, orden, tipo, largo, nulo, identidad) VALUES (@t, @e, @n, @c, (SELECT count(*) + 1 FROM __columnas WHERE tabla = @t), @ti, @l, @nu, @id)"
            For Each c In cols
                Dim t = TipoSql.Desde(CStr(c(1)))
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@t", tabla) : cmd.Parameters.AddWithValue("@e", esq) : cmd.Parameters.AddWithValue("@n", n)
                cmd.Parameters.AddWithValue("@c", CStr(c(0))) : cmd.Parameters.AddWithValue("@ti", CStr(c(1)))
                cmd.Parameters.AddWithValue("@l", If(t.EsTexto(), CObj(t.Largo), DBNull.Value)) : cmd.Parameters.AddWithValue("@nu", If(CBool(c(2)), 1, 0)) : cmd.Parameters.AddWithValue("@id", If(CBool(c(3)), 1, 0))
                cmd.ExecuteNonQuery()
            Next
        End Using
    End Sub

    ''' <summary>CREATE/ALTER VIEW, PROCEDURE, FUNCTION (kept as text, run by this interpreter).</summary>
    Private Sub Definir(toks As List(Of Tok))
        Dim i = 1
        If toks(1).Es("OR") Then i = 3
        Dim obj = toks(i).Up
        i += 1
        Dim esq As String = Nothing
        Dim n = NombreObjeto(toks, i, esq)
        Dim normal = esq & "." & n
        Select Case obj
            Case "VIEW"
                While i < toks.Count AndAlso Not toks(i).Es("AS") : i += 1 : End While
                Dim sel = New Traductor With {.Motor = Me}.Traducir(toks.Skip(i + 1).ToList())
                ' Any existing view of that name is dropped first, so CREATE VIEW replaces it
                ' quietly, where SQL Server raises error 2714 unless CREATE OR ALTER or ALTER is
                ' used.
                Sql("DROP VIEW IF EXISTS " & Cat.NombreTabla(esq, n))
                Sql("CREATE VIEW " & Cat.NombreTabla(esq, n) & " AS " & sel)
            Case "PROC", "PROCEDURE", "FUNCTION", "TRIGGER"
                Dim texto = TSql.Texto(toks)
                Dim tipo = If(obj = "FUNCTION", "F", If(obj = "TRIGGER", "TR", "P"))
                If tipo = "F" AndAlso RegularExpressions.Regex.IsMatch(texto, "RETURNS\s+(@\w+\s+)?TABLE", RegularExpressions.RegexOptions.IgnoreCase) Then
                    Console.Error.WriteLine("table-valued function not supported: " & normal) : Return
                End If
                ' The new text replaces any earlier one of the same name, so CREATE PROCEDURE or
                ' CREATE FUNCTION over an existing object succeeds here, where SQL Server raises
                ' error 2714.
                If tipo = "TR" Then Cat.RegistrarDisparador(normal, texto) Else If tipo = "F" Then Cat.Funciones(normal) = texto Else Cat.Procs(normal) = texto
                Using cmd = Cn.CreateCommand()
                    cmd.CommandText = "INSERT OR REPLACE INTO __procs (nombre, tipo, texto) VALUES (@n, @t, @x)"
                    cmd.Parameters.AddWithValue("@n", normal) : cmd.Parameters.AddWithValue("@t", tipo) : cmd.Parameters.AddWithValue("@x", texto)
                    cmd.ExecuteNonQuery()
                End Using
                If tipo = "F" Then registradas.Remove(normal) : RegistrarFunciones()
                If tipo = "TR" Then Return
                TSql.Origen = normal & ": "
                Try : Definicion(texto) : Finally : TSql.Origen = Nothing : End Try
        End Select
    End Sub
End Class
