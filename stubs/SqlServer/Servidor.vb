' Stand-in for SQL Server: listens on 127.0.0.1 and speaks TDS 7.4 to SqlClient; every catalogue is a SQLite file (see Motor.vb).
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module Servidor
    Public CarpetaDatos As String
    Public CarpetaScripts As String

    Sub Main(args As String())
        Dim puerto = If(args.Length > 0, CInt(args(0)), 14330)
        CarpetaDatos = Path.GetFullPath(If(args.Length > 1, args(1), "data"))
        CarpetaScripts = Path.GetFullPath(If(args.Length > 2, args(2), "."))
        Directory.CreateDirectory(CarpetaDatos)
        ' The server binds only the loopback address, on port 14330 unless the first argument
        ' gives another. SQL Server's default instance listens on port 1433 and can accept remote
        ' connections.
        Dim oyente As New TcpListener(IPAddress.Loopback, puerto)
        oyente.Start()
        Console.WriteLine("SQL Server stand-in on 127.0.0.1," & puerto & " data " & CarpetaDatos)
        Do
            Dim cli = oyente.AcceptTcpClient()
            Dim t As New Thread(Sub() Call New Sesion(cli).Atender()) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub
End Module

''' <summary>A SQL Server column or parameter type (lower-case name, length -1 = max).</summary>
Public Class TipoSql
    Public Nombre As String = "nvarchar"
    Public Largo As Integer = 4000
    Public Prec As Integer = 18
    Public Escala As Integer = 0
    Public Shared Function Desde(texto As String) As TipoSql
        Dim t As New TipoSql
        Dim s = texto.Trim().ToLowerInvariant().Replace("[", "").Replace("]", "")
        Dim p = s.IndexOf("("c)
        Dim nom = If(p >= 0, s.Substring(0, p), s).Trim()
        If nom.Contains("."c) Then nom = nom.Substring(nom.LastIndexOf("."c) + 1)
        t.Nombre = nom
        If p >= 0 Then
            Dim a = s.Substring(p + 1).TrimEnd(")"c, " "c).Split(","c)
            If a(0).Trim() = "max" Then
                t.Largo = -1
            ElseIf IsNumeric(a(0)) Then
                t.Largo = CInt(a(0)) : t.Prec = CInt(a(0))
                If a.Length > 1 AndAlso IsNumeric(a(1)) Then t.Escala = CInt(a(1))
            End If
        End If
        Select Case nom
            Case "money" : t.Prec = 19 : t.Escala = 4
            Case "smallmoney" : t.Prec = 10 : t.Escala = 4
            Case "decimal", "numeric" : If p < 0 Then t.Prec = 18 : t.Escala = 0
        End Select
        Return t
    End Function
    Public Function EsTexto() As Boolean
        Return Nombre.Contains("char") OrElse Nombre.Contains("text") OrElse Nombre = "xml" OrElse Nombre = "sysname"
    End Function
    Public Function EsFecha() As Boolean
        Return Nombre.Contains("date") OrElse Nombre = "time"
    End Function
    Public Overrides Function ToString() As String
        Select Case Nombre
            Case "decimal", "numeric" : Return Nombre & "(" & Prec & "," & Escala & ")"
            Case "varchar", "nvarchar", "char", "nchar", "varbinary", "binary" : Return Nombre & "(" & Largo & ")"
        End Select
        Return Nombre
    End Function
End Class

Public Class ColumnaRes
    Public Nombre As String
    Public Tipo As TipoSql
End Class

''' <summary>One TDS connection.</summary>
Public Class Sesion
    Private ReadOnly cli As TcpClient
    Private ReadOnly red As NetworkStream
    Private tamPaquete As Integer = 4096
    Private sal As New MemoryStream
    Private w As BinaryWriter
    Public Motor As Motor
    Private catalogoLogin As String = "master"
    Public EnRpc As Boolean
    Public Profundidad As Integer
    Private bulkTabla As String
    Private bulkCols As List(Of String)
    Private descriptor As Long = 0

    Sub New(c As TcpClient)
        cli = c : red = c.GetStream()
        w = New BinaryWriter(sal, Encoding.Unicode)
    End Sub

    Sub Atender()
        Try
            Do
                Dim tipo As Byte, estado As Byte
                Dim datos = LeerMensaje(tipo, estado)
                If datos Is Nothing Then Exit Do
                If (estado And 8) <> 0 AndAlso Motor IsNot Nothing Then Motor.Reiniciar(catalogoLogin)
                Try
                    Atender(tipo, datos)
                Catch ex As IOException
                    Throw
                Catch ex As Exception
                    Console.Error.WriteLine("request: " & ex.ToString())
                    sal.SetLength(0)
                    ' An exception that escapes the request handlers goes to the client as error
                    ' 50000, class 16, carrying the .NET exception message. SQL Server would
                    ' report its own error number for the fault.
                    ErrorTds(50000, 16, ex.Message, "", 0) : Hecho(&HFD, 2, 0, 0) : Enviar()
                End Try
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine("session: " & ex.ToString())
        Finally
            If Motor IsNot Nothing Then Motor.Cerrar()
            cli.Close()
        End Try
    End Sub

    Private Sub Atender(tipo As Byte, datos As Byte())
                Select Case tipo
                    Case &H12 : Prelogin()
                    Case &H10 : Login(datos)
                    Case &H1 : Lote(datos)
                    Case &H3 : Rpc(datos)
                    Case &HE : Tm(datos)
                    Case &H6 : Hecho(&HFD, &H20, 0, 0) : Enviar()
                    Case &H7 : CargaMasiva(datos)
                End Select
    End Sub

    Private Function LeerMensaje(ByRef tipo As Byte, ByRef estado As Byte) As Byte()
        Dim ms As New MemoryStream
        Dim primero = True
        Do
            Dim h = LeerN(8)
            If h Is Nothing Then Return Nothing
            If primero Then tipo = h(0) : estado = h(1) : primero = False
            Dim largo = h(2) * 256 + h(3)
            Dim cuerpo = LeerN(largo - 8)
            If cuerpo Is Nothing Then Return Nothing
            ms.Write(cuerpo, 0, cuerpo.Length)
            If (h(1) And 1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Private Function LeerN(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim i = 0
        While i < n
            Dim r = red.Read(b, i, n - i)
            If r <= 0 Then Return Nothing
            i += r
        End While
        Return b
    End Function

    Private Sub Enviar()
        Dim datos = sal.ToArray()
        sal.SetLength(0)
        Dim max = tamPaquete - 8
        Dim pos = 0, id = 1
        Do
            Dim n = Math.Min(max, datos.Length - pos)
            Dim ultimo = pos + n >= datos.Length
            Dim h As Byte() = {4, CByte(If(ultimo, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 51, CByte(id And 255), 0}
            red.Write(h, 0, 8)
            red.Write(datos, pos, n)
            pos += n : id += 1
            If ultimo Then Exit Do
        Loop
        red.Flush()
    End Sub

    Private Sub Prelogin()
        Dim r As Byte() = {0, 0, &H1A, 0, 6, 1, 0, &H20, 0, 1, 2, 0, &H21, 0, 1, 3, 0, &H22, 0, 0, 4, 0, &H22, 0, 1, &HFF,
                           &H10, 0, &H10, 0, 0, 0, 2, 0, 0}
        sal.Write(r, 0, r.Length)
        Enviar()
    End Sub

    Private Shared Function Cadena(d As Byte(), posDesc As Integer) As String
        Dim off = BitConverter.ToUInt16(d, posDesc), n = BitConverter.ToUInt16(d, posDesc + 2)
        Return Encoding.Unicode.GetString(d, off, n * 2)
    End Function

    ''' <summary>
    ''' The login's user name and password are never read, so any credentials succeed in this stub.
    ''' SQL Server checks them and rejects a failed login with error 18456. Only the packet size and
    ''' the database name are taken from the login record.
    ''' </summary>
    Private Sub Login(d As Byte())
        tamPaquete = CInt(BitConverter.ToUInt32(d, 8))
        If tamPaquete < 512 OrElse tamPaquete > 32767 Then tamPaquete = 4096
        Dim db = Cadena(d, 68)
        If db = "" Then db = "master"
        catalogoLogin = db
        Try
            Motor = New Motor(Me, db)
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString())
            ErrorTds(4060, 11, "Cannot open database """ & db & """ requested by the login. The login failed.", "", 0)
            Hecho(&HFD, 2, 0, 0) : Enviar() : Return
        End Try
        EnvChange(1, db, "master")
        sal.Write({&HE3, 8, 0, 7, 5, 9, 4, &HD0, 0, &H34, 0}, 0, 11)
        Dim prog = "Microsoft SQL Server"
        w.Write(CByte(&HAD)) : w.Write(CUShort(1 + 4 + 1 + prog.Length * 2 + 4))
        w.Write(CByte(1)) : w.Write(New Byte() {&H74, 0, 0, 4}) : BVarchar(prog) : w.Write(New Byte() {16, 0, 16, 0})
        EnvChange(4, tamPaquete.ToString(), "4096")
        Hecho(&HFD, 0, 0, 0)
        Enviar()
    End Sub

    Private Sub BVarchar(s As String)
        w.Write(CByte(s.Length)) : w.Write(Encoding.Unicode.GetBytes(s))
    End Sub
    Private Sub UsVarchar(s As String)
        w.Write(CUShort(s.Length)) : w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub EnvChange(tipo As Byte, nuevo As String, viejo As String)
        w.Write(CByte(&HE3)) : w.Write(CUShort(3 + (nuevo.Length + viejo.Length) * 2))
        w.Write(tipo) : BVarchar(nuevo) : BVarchar(viejo)
    End Sub

    Public Sub Hecho(token As Integer, estado As Integer, cmd As Integer, cuenta As Long)
        w.Write(CByte(token)) : w.Write(CUShort(estado)) : w.Write(CUShort(cmd)) : w.Write(cuenta)
    End Sub

    ''' <summary>DONE/DONEINPROC after one statement (curcmd C1 select, C3 insert, C4 delete, C5 update).</summary>
    Public Sub FinSentencia(cmd As Integer, cuenta As Long, conCuenta As Boolean)
        Hecho(If(EnRpc OrElse Profundidad > 0, &HFF, &HFD), &H1 Or If(conCuenta, &H10, 0), cmd, If(conCuenta, cuenta, 0))
    End Sub

    Public Sub ErrorTds(numero As Integer, clase As Integer, mensaje As String, proc As String, linea As Integer)
        w.Write(CByte(If(clase <= 10, &HAB, &HAA)))
        w.Write(CUShort(4 + 1 + 1 + 2 + mensaje.Length * 2 + 1 + 2 + 1 + proc.Length * 2 + 4))
        w.Write(numero) : w.Write(CByte(1)) : w.Write(CByte(clase)) : UsVarchar(mensaje) : BVarchar("") : BVarchar(proc) : w.Write(linea)
    End Sub

    Private Shared Function LeerTexto(d As Byte()) As String
        Dim off = CInt(BitConverter.ToUInt32(d, 0))
        Return Encoding.Unicode.GetString(d, off, d.Length - off)
    End Function

    Private Sub Lote(d As Byte())
        Dim sql = LeerTexto(d)
        EnRpc = False : Profundidad = 0
        Dim m = RegularExpressions.Regex.Match(sql, "^\s*select @@trancount; SET FMTONLY ON select \* from (.+?) SET FMTONLY OFF exec \.\.sp_tablecollations_100", RegularExpressions.RegexOptions.IgnoreCase)
        If m.Success Then
            MetadatosBulk(m.Groups(1).Value) : Enviar() : Return
        End If
        ' From INSERT BULK, only the bracketed column names are kept. The type names and any WITH
        ' options in the statement are ignored, whereas SQL Server applies them. The values' types
        ' come instead from the column metadata that CargaMasiva reads.
        m = RegularExpressions.Regex.Match(sql, "^\s*insert bulk (\S+)\s*\((.*)\)\s*(with.*)?$", RegularExpressions.RegexOptions.IgnoreCase Or RegularExpressions.RegexOptions.Singleline)
        If m.Success Then
            bulkTabla = m.Groups(1).Value
            bulkCols = New List(Of String)
            For Each c As RegularExpressions.Match In RegularExpressions.Regex.Matches(m.Groups(2).Value, "\[((?:[^\]]|\]\])+)\]\s+\w+")
                bulkCols.Add(c.Groups(1).Value.Replace("]]", "]"))
            Next
            Hecho(&HFD, 0, 0, 0) : Enviar() : Return
        End If
        If Motor.EjecutarLote(sql) Then Hecho(&HFD, 0, 0, 0)
        Enviar()
    End Sub

    Private Sub MetadatosBulk(tabla As String)
        Resultado({New ColumnaRes With {.Nombre = "", .Tipo = TipoSql.Desde("int")}}, {New Object() {0L}})
        Hecho(&HFD, &H11, &HC1, 1)
        Dim cols = Motor.ColumnasDe(tabla)
        Resultado(cols, New List(Of Object())) : Hecho(&HFD, 1, &HC1, 0)
        Dim filas As New List(Of Object())
        For i = 0 To cols.Count - 1
            ' Every text column is reported with the same collation bytes and name, whatever the
            ' table defines. SQL Server returns each column's own collation to the bulk-copy
            ' client.
            filas.Add(New Object() {CLng(i + 1), cols(i).Nombre, If(cols(i).Tipo.EsTexto(), CType(New Byte() {9, 4, &HD0, 0, &H34}, Object), DBNull.Value),
                                    If(cols(i).Tipo.EsTexto(), CType("SQL_Latin1_General_CP1_CI_AS", Object), DBNull.Value)})
        Next
        Resultado({New ColumnaRes With {.Nombre = "colid", .Tipo = TipoSql.Desde("int")}, New ColumnaRes With {.Nombre = "name", .Tipo = TipoSql.Desde("nvarchar(128)")},
                   New ColumnaRes With {.Nombre = "tds_collation", .Tipo = TipoSql.Desde("varbinary(5)")}, New ColumnaRes With {.Nombre = "collation_name", .Tipo = TipoSql.Desde("nvarchar(128)")}}, filas)
        Hecho(&HFF, &H11, &HC1, filas.Count)
        w.Write(CByte(&H79)) : w.Write(0)
        Hecho(&HFE, 0, &HE0, 0)
    End Sub

    Private Sub CargaMasiva(d As Byte())
        Dim r As New LectorTds(d, 0)
        Dim tipos As New List(Of TipoTds)
        Dim filas As New List(Of Object())
        Do While r.Pos < d.Length
            Dim tok = r.U8()
            If tok = &H81 Then
                Dim n = r.U16()
                For i = 1 To n
                    r.U32() : r.U16()
                    tipos.Add(r.TipoInfo()) : r.BVarchar()
                Next
            ElseIf tok = &HD1 Then
                Dim fila(tipos.Count - 1) As Object
                For i = 0 To tipos.Count - 1 : fila(i) = r.Valor(tipos(i)) : Next
                filas.Add(fila)
            Else
                Exit Do
            End If
        Loop
        Try
            Motor.InsertarMasivo(bulkTabla, bulkCols, filas)
            Hecho(&HFD, &H10, 0, filas.Count)
        Catch ex As ErrorSql
            ErrorTds(ex.Numero, ex.Clase, ex.Message, ex.Proc, 0) : Hecho(&HFD, 2, 0, 0)
        End Try
        Enviar()
    End Sub

    Private Sub Tm(d As Byte())
        Dim r As New LectorTds(d, CInt(BitConverter.ToUInt32(d, 0)))
        Dim tipo = r.U16()
        ' Only begin (5), commit (7) and rollback (8) requests act. Any other transaction-manager
        ' request, such as a save point, gets a bare DONE and changes nothing, whereas SQL Server
        ' carries it out. The descriptor handed back is a per-session counter starting at 1.
        Select Case tipo
            Case 5
                Motor.Transaccion("BEGIN")
                descriptor += 1
                w.Write(CByte(&HE3)) : w.Write(CUShort(11)) : w.Write(CByte(8)) : w.Write(CByte(8)) : w.Write(descriptor) : w.Write(CByte(0))
            Case 7, 8
                Motor.Transaccion(If(tipo = 7, "COMMIT", "ROLLBACK"))
                w.Write(CByte(&HE3)) : w.Write(CUShort(11)) : w.Write(CByte(If(tipo = 7, 9, 10))) : w.Write(CByte(0)) : w.Write(CByte(8)) : w.Write(descriptor)
        End Select
        Hecho(&HFD, 0, 0, 0)
        Enviar()
    End Sub

    Private Sub Rpc(d As Byte())
        Dim r As New LectorTds(d, CInt(BitConverter.ToUInt32(d, 0)))
        EnRpc = True : Profundidad = 0
        Do While r.Pos < d.Length
            Dim nl = r.U16()
            Dim nombre As String, procId = 0
            If nl = &HFFFF Then procId = r.U16() : nombre = "" Else nombre = r.Texto(nl)
            r.U16()
            Dim pars As New List(Of ParamRpc)
            Do While r.Pos < d.Length AndAlso d(r.Pos) <> &HFF
                Dim p As New ParamRpc With {.Nombre = r.BVarchar(), .Salida = (r.U8() And 1) <> 0}
                p.TipoTds = r.TipoInfo()
                p.Valor = r.Valor(p.TipoTds)
                pars.Add(p)
            Loop
            If r.Pos < d.Length Then r.Pos += 1
            Dim estado = 0
            Try
                Select Case procId
                    Case 10 ' sp_executesql
                        estado = Motor.EjecutarConParametros(CStr(pars(0).Valor), If(pars.Count > 1, CStr(pars(1).Valor), ""), pars.Skip(2).ToList())
                    Case 13 ' sp_prepexec
                        Motor.Preparados.Add({CStr(pars(2).Valor), CStr(pars(1).Valor)})
                        pars(0).Valor = CLng(Motor.Preparados.Count)
                        estado = Motor.EjecutarConParametros(CStr(pars(2).Valor), CStr(pars(1).Valor), pars.Skip(3).ToList())
                        pars(0).Valor = CLng(Motor.Preparados.Count)
                    Case 12 ' sp_execute
                        Dim pr = Motor.Preparados(CInt(pars(0).Valor) - 1)
                        estado = Motor.EjecutarConParametros(pr(0), pr(1), pars.Skip(1).ToList())
                    ' sp_unprepare (procedure id 15) frees nothing, so prepared handles, which are
                    ' just positions in Motor.Preparados, keep accumulating for the session. Any
                    ' other numbered system procedure, sp_prepare included, is skipped and returns
                    ' status 0, where SQL Server would run it.
                    Case 15
                    Case 0
                        estado = Motor.EjecutarProcedimiento(nombre, pars)
                End Select
            Catch ex As ErrorSql
                ErrorTds(ex.Numero, ex.Clase, ex.Message, ex.Proc, ex.Linea)
                Hecho(&HFF, 2, 0, 0)
                estado = -6
            End Try
            w.Write(CByte(&H79)) : w.Write(estado)
            For i = 0 To pars.Count - 1
                If pars(i).Salida Then ValorRetorno(i, pars(i))
            Next
            Hecho(&HFE, If(r.Pos < d.Length, 1, 0), &HE0, 0)
        Loop
        EnRpc = False
        Enviar()
    End Sub

    Private Sub ValorRetorno(ordinal As Integer, p As ParamRpc)
        Dim t = p.TipoTds.ComoTipoSql()
        w.Write(CByte(&HAC)) : w.Write(CUShort(ordinal)) : BVarchar(p.Nombre) : w.Write(CByte(1)) : w.Write(0) : w.Write(CUShort(1))
        If t.Largo = -1 AndAlso Not t.EsTexto() AndAlso t.Nombre <> "varbinary" Then t.Largo = 4000
        EscribirTipo(t, False) : EscribirValor(t, False, p.Valor)
    End Sub

    ''' <summary>COLMETADATA and rows; long texts go as MAX (PLP).</summary>
    Public Sub Resultado(cols As IList(Of ColumnaRes), filas As IList(Of Object()), Optional sinFilas As Boolean = False)
        Dim plp(cols.Count - 1) As Boolean
        For i = 0 To cols.Count - 1
            Dim t = cols(i).Tipo
            If t.Largo = -1 AndAlso (t.EsTexto() OrElse t.Nombre.Contains("binary")) Then plp(i) = True
            If t.Nombre.Contains("text") OrElse t.Nombre = "xml" OrElse t.Nombre = "image" Then plp(i) = True
            For Each f In filas
                Dim v = f(i)
                If TypeOf v Is String AndAlso CStr(v).Length > 4000 Then plp(i) = True
                If TypeOf v Is Byte() AndAlso CType(v, Byte()).Length > 8000 Then plp(i) = True
            Next
        Next
        w.Write(CByte(&H81)) : w.Write(CUShort(cols.Count))
        For i = 0 To cols.Count - 1
            w.Write(0) : w.Write(CUShort(&H9)) : EscribirTipo(cols(i).Tipo, plp(i)) : BVarchar(cols(i).Nombre)
        Next
        If sinFilas Then Return
        For Each f In filas
            w.Write(CByte(&HD1))
            For i = 0 To cols.Count - 1 : EscribirValor(cols(i).Tipo, plp(i), f(i)) : Next
        Next
    End Sub

    Private Shared ReadOnly Colacion As Byte() = {9, 4, &HD0, 0, &H34}

    Private Sub EscribirTipo(t As TipoSql, plp As Boolean)
        Select Case t.Nombre
            Case "int" : w.Write(New Byte() {&H26, 4})
            Case "bigint" : w.Write(New Byte() {&H26, 8})
            Case "smallint" : w.Write(New Byte() {&H26, 2})
            Case "tinyint" : w.Write(New Byte() {&H26, 1})
            Case "bit" : w.Write(New Byte() {&H68, 1})
            Case "float" : w.Write(New Byte() {&H6D, 8})
            Case "real" : w.Write(New Byte() {&H6D, 4})
            ' money and smallmoney are described as decimal with the scale 4 set in TipoSql, not
            ' as the money type SQL Server sends. The client therefore sees the column's data type
            ' name as decimal.
            Case "decimal", "numeric", "money", "smallmoney" : w.Write(New Byte() {&H6C, 17, CByte(Math.Max(1, Math.Min(38, t.Prec))), CByte(Math.Min(t.Escala, 38))})
            Case "datetime", "smalldatetime" : w.Write(New Byte() {&H6F, 8})
            Case "date" : w.Write(CByte(&H28))
            ' time and datetimeoffset are sent as datetime2 with scale 7, so the date part is
            ' always written and no time-zone offset is carried. SQL Server sends each of these
            ' types in its own format.
            Case "datetime2", "datetimeoffset", "time" : w.Write(New Byte() {&H2A, 7})
            Case "uniqueidentifier" : w.Write(New Byte() {&H24, 16})
            Case "varbinary", "binary", "image", "timestamp", "rowversion"
                w.Write(CByte(&HA5)) : w.Write(CUShort(If(plp, &HFFFF, 8000)))
            Case Else
                ' Every type not listed above, including varchar, char, text and xml, is described
                ' as nvarchar with the fixed collation, so the client always sees Unicode text.
                ' SQL Server keeps varchar and char as single-byte types with their column's
                ' collation.
                w.Write(CByte(&HE7)) : w.Write(CUShort(If(plp, &HFFFF, 8000))) : w.Write(Colacion)
        End Select
    End Sub

    Private Sub EscribirValor(t As TipoSql, plp As Boolean, v As Object)
        Dim nulo = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case t.Nombre
            Case "int", "bigint", "smallint", "tinyint"
                If nulo Then w.Write(CByte(0)) : Return
                Dim n = Valores.ALong(v)
                Select Case t.Nombre
                    Case "int" : w.Write(CByte(4)) : w.Write(CInt(n))
                    Case "bigint" : w.Write(CByte(8)) : w.Write(n)
                    Case "smallint" : w.Write(CByte(2)) : w.Write(CShort(n))
                    Case Else : w.Write(CByte(1)) : w.Write(CByte(n And 255))
                End Select
            Case "bit"
                If nulo Then w.Write(CByte(0)) : Return
                w.Write(CByte(1)) : w.Write(CByte(If(Valores.ALong(v) <> 0, 1, 0)))
            Case "float"
                If nulo Then w.Write(CByte(0)) : Return
                w.Write(CByte(8)) : w.Write(Valores.ADouble(v))
            Case "real"
                If nulo Then w.Write(CByte(0)) : Return
                w.Write(CByte(4)) : w.Write(CSng(Valores.ADouble(v)))
            Case "decimal", "numeric", "money", "smallmoney"
                If nulo Then w.Write(CByte(0)) : Return
                Dim dv = Math.Round(Valores.ADecimal(v), Math.Min(t.Escala, 28), MidpointRounding.AwayFromZero)
                Dim mag = Numerics.BigInteger.Abs(New Numerics.BigInteger(dv * CDec(Math.Pow(10, t.Escala))))
                Dim b(15) As Byte
                Dim mb = mag.ToByteArray()
                Array.Copy(mb, b, Math.Min(16, mb.Length))
                w.Write(CByte(17)) : w.Write(CByte(If(dv < 0, 0, 1))) : w.Write(b)
            Case "datetime", "smalldatetime"
                If nulo Then w.Write(CByte(0)) : Return
                Dim f = Valores.AFecha(v)
                w.Write(CByte(8)) : w.Write(CInt((f.Date - New DateTime(1900, 1, 1)).TotalDays)) : w.Write(CUInt(Math.Round(f.TimeOfDay.TotalMilliseconds * 0.3)))
            Case "date"
                If nulo Then w.Write(CByte(0)) : Return
                Dim dias = CInt((Valores.AFecha(v).Date - DateTime.MinValue).TotalDays)
                w.Write(CByte(3)) : w.Write(CByte(dias And 255)) : w.Write(CByte((dias >> 8) And 255)) : w.Write(CByte((dias >> 16) And 255))
            Case "datetime2", "datetimeoffset", "time"
                If nulo Then w.Write(CByte(0)) : Return
                Dim f = Valores.AFecha(v)
                Dim tk = f.TimeOfDay.Ticks, dias = CInt((f.Date - DateTime.MinValue).TotalDays)
                w.Write(CByte(8))
                For k = 0 To 4 : w.Write(CByte((tk >> (8 * k)) And 255)) : Next
                w.Write(CByte(dias And 255)) : w.Write(CByte((dias >> 8) And 255)) : w.Write(CByte((dias >> 16) And 255))
            Case "uniqueidentifier"
                If nulo Then w.Write(CByte(0)) : Return
                Dim g = If(TypeOf v Is Guid, CType(v, Guid), If(TypeOf v Is Byte(), New Guid(CType(v, Byte())), Guid.Parse(CStr(v))))
                w.Write(CByte(16)) : w.Write(g.ToByteArray())
            Case Else
                Dim b As Byte() = Nothing
                Dim bin = t.Nombre.Contains("binary") OrElse t.Nombre = "image" OrElse t.Nombre = "timestamp" OrElse t.Nombre = "rowversion"
                If Not nulo Then b = If(TypeOf v Is Byte(), CType(v, Byte()), If(bin, Encoding.UTF8.GetBytes(Valores.ATexto(v)), Encoding.Unicode.GetBytes(Valores.ATexto(v))))
                If plp Then
                    If b Is Nothing Then w.Write(&HFFFFFFFFFFFFFFFFUL) : Return
                    w.Write(CULng(b.Length))
                    If b.Length > 0 Then w.Write(b.Length) : w.Write(b)
                    w.Write(0)
                Else
                    If b Is Nothing Then w.Write(CUShort(&HFFFF)) : Return
                    w.Write(CUShort(b.Length)) : w.Write(b)
                End If
        End Select
    End Sub
End Class

Public Class ParamRpc
    Public Nombre As String
    Public Salida As Boolean
    Public TipoTds As TipoTds
    Public Valor As Object
End Class

''' <summary>TYPE_INFO as the client sends it.</summary>
Public Class TipoTds
    Public Codigo As Byte
    Public Largo As Integer
    Public Prec As Byte, Escala As Byte
    Public Plp As Boolean
    Public NombreTvp As String
    Public ColumnasTvp As List(Of TipoTds)
    Public Function ComoTipoSql() As TipoSql
        Dim t As New TipoSql
        Select Case Codigo
            Case &H26, &H30, &H34, &H38, &H7F
                Dim n = If(Codigo = &H26, Largo, If(Codigo = &H30, 1, If(Codigo = &H34, 2, If(Codigo = &H38, 4, 8))))
                t.Nombre = If(n = 1, "tinyint", If(n = 2, "smallint", If(n = 4, "int", "bigint")))
            Case &H68, &H32 : t.Nombre = "bit"
            Case &H6D, &H3E, &H3B : t.Nombre = If(Largo = 4 OrElse Codigo = &H3B, "real", "float")
            Case &H6E, &H3C, &H7A : t.Nombre = "money" : t.Prec = 19 : t.Escala = 4
            Case &H6A, &H6C, &H37, &H3F : t.Nombre = "decimal" : t.Prec = Prec : t.Escala = Escala
            Case &H6F, &H3D, &H3A : t.Nombre = "datetime"
            Case &H28 : t.Nombre = "date"
            Case &H29, &H2A, &H2B : t.Nombre = "datetime2"
            Case &H24 : t.Nombre = "uniqueidentifier"
            Case &HA5, &HAD, &H22 : t.Nombre = "varbinary" : t.Largo = If(Plp, -1, Largo)
            Case Else : t.Nombre = "nvarchar" : t.Largo = If(Plp OrElse Largo > 8000, -1, Math.Max(1, Largo \ 2))
        End Select
        Return t
    End Function
End Class

''' <summary>Reads the client's request payloads.</summary>
Public Class LectorTds
    Private ReadOnly d As Byte()
    Public Pos As Integer
    Sub New(datos As Byte(), inicio As Integer)
        d = datos : Pos = inicio
    End Sub
    Public Function U8() As Byte
        Pos += 1 : Return d(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2 : Return BitConverter.ToUInt16(d, Pos - 2)
    End Function
    Public Function U32() As Long
        Pos += 4 : Return BitConverter.ToUInt32(d, Pos - 4)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(d, Pos, b, 0, n) : Pos += n : Return b
    End Function
    Public Function Texto(n As Integer) As String
        Pos += n * 2 : Return Encoding.Unicode.GetString(d, Pos - n * 2, n * 2)
    End Function
    Public Function BVarchar() As String
        Return Texto(U8())
    End Function

    Public Function TipoInfo() As TipoTds
        Dim t As New TipoTds With {.Codigo = U8()}
        Select Case t.Codigo
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24 : t.Largo = U8()
            Case &H6A, &H6C : t.Largo = U8() : t.Prec = U8() : t.Escala = U8()
            Case &H29, &H2A, &H2B : t.Escala = U8()
            Case &HE7, &HEF, &HA7, &HAF : t.Largo = U16() : t.Plp = t.Largo = &HFFFF : Pos += 5
            Case &HA5, &HAD : t.Largo = U16() : t.Plp = t.Largo = &HFFFF
            Case &H23, &H63 : t.Largo = CInt(U32()) : Pos += 5
            Case &H22 : t.Largo = CInt(U32())
            Case &HF1 : U8() : t.Plp = True
            Case &H30 : t.Largo = 1
            Case &H34 : t.Largo = 2
            Case &H38, &H3B, &H3A, &H7A : t.Largo = 4
            Case &H7F, &H3E, &H3D, &H3C : t.Largo = 8
            Case &H32 : t.Largo = 1
            Case &HF3
                BVarchar() : Dim esq = BVarchar() : Dim nom = BVarchar()
                t.NombreTvp = If(esq = "", nom, esq & "." & nom)
                t.ColumnasTvp = New List(Of TipoTds)
                Dim n = U16()
                If n <> &HFFFF Then
                    For i = 1 To n
                        U32() : U16() : t.ColumnasTvp.Add(TipoInfo()) : BVarchar()
                    Next
                End If
                Do
                    Dim k = U8()
                    If k = 0 Then Exit Do
                    If k = &H10 Then Dim c = U16() : Pos += c * 2
                    If k = &H11 Then Dim c = U8() : Pos += c * 3
                Loop
        End Select
        Return t
    End Function

    Private Function LeerPlp() As Byte()
        Dim total = BitConverter.ToUInt64(d, Pos) : Pos += 8
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = CInt(U32())
            If n = 0 Then Exit Do
            ms.Write(d, Pos, n) : Pos += n
        Loop
        Return ms.ToArray()
    End Function

    Private Function Entero(b As Byte(), n As Integer) As Long
        Dim r As Long = 0
        For i = n - 1 To 0 Step -1 : r = (r << 8) Or b(i) : Next
        Return r
    End Function

    Public Function Valor(t As TipoTds) As Object
        Select Case t.Codigo
            Case &H30 : Return CLng(U8())
            Case &H34 : Return CLng(BitConverter.ToInt16(Bytes(2), 0))
            Case &H38 : Return CLng(BitConverter.ToInt32(Bytes(4), 0))
            Case &H7F : Return BitConverter.ToInt64(Bytes(8), 0)
            Case &H32 : Return CLng(U8())
            Case &H3E : Return BitConverter.ToDouble(Bytes(8), 0)
            Case &H3B : Return CDbl(BitConverter.ToSingle(Bytes(4), 0))
            Case &H3D, &H3A, &H3C, &H7A : Return ValorLargo(t, t.Largo)
            Case &H28
                Dim n = U8()
                If n = 0 Then Return DBNull.Value
                Return Valores.TextoFecha(DateTime.MinValue.AddDays(Entero(Bytes(3), 3)))
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD, &HF1
                Dim b As Byte()
                If t.Plp Then
                    b = LeerPlp()
                Else
                    Dim n = U16()
                    If n = &HFFFF Then Return DBNull.Value
                    b = Bytes(n)
                End If
                If b Is Nothing Then Return DBNull.Value
                If t.Codigo = &HA5 OrElse t.Codigo = &HAD Then Return b
                If t.Codigo = &HA7 OrElse t.Codigo = &HAF Then Return Encoding.Latin1.GetString(b)
                Dim s = Encoding.Unicode.GetString(b)
                Return If(t.Codigo = &HF1, s.TrimStart(ChrW(&HFEFF)), s)
            Case &H23, &H63, &H22
                Dim n = U32()
                If n = &HFFFFFFFFL Then Return DBNull.Value
                Dim b = Bytes(CInt(n))
                Return If(t.Codigo = &H22, CType(b, Object), If(t.Codigo = &H63, Encoding.Unicode.GetString(b), Encoding.Latin1.GetString(b)))
            Case &HF3
                Dim filas As New List(Of Object())
                Do While U8() = 1
                    Dim f(t.ColumnasTvp.Count - 1) As Object
                    For i = 0 To f.Length - 1 : f(i) = Valor(t.ColumnasTvp(i)) : Next
                    filas.Add(f)
                Loop
                Return filas
            Case Else
                Dim n = U8()
                If n = 0 Then Return DBNull.Value
                Return ValorLargo(t, n)
        End Select
    End Function

    Private Function ValorLargo(t As TipoTds, n As Integer) As Object
        Dim b = Bytes(n)
        Select Case t.Codigo
            Case &H26 : Return If(n = 1, CLng(b(0)), Entero(b, n) << (64 - 8 * n) >> (64 - 8 * n))
            Case &H68 : Return CLng(b(0))
            Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
            Case &H6E, &H3C, &H7A
                If n = 4 Then Return BitConverter.ToInt32(b, 0) / 10000.0
                Return ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000.0
            Case &H6F, &H3D, &H3A
                If n = 4 Then Return Valores.TextoFecha(New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2)))
                Return Valores.TextoFecha(New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) / 0.3)))
            Case &H6A, &H6C
                Dim m As New Numerics.BigInteger(b.Skip(1).Concat({CByte(0)}).ToArray())
                Dim dv = CDec(m) / CDec(Math.Pow(10, t.Escala))
                Return CDbl(If(b(0) = 0, -dv, dv))
            Case &H24 : Return New Guid(b).ToString()
            Case &H29, &H2A, &H2B
                Dim tb = If(t.Escala <= 2, 3, If(t.Escala <= 4, 4, 5))
                Dim tk = Entero(b, tb) * CLng(Math.Pow(10, 7 - t.Escala))
                If t.Codigo = &H29 Then Return Valores.TextoFecha(New DateTime(1900, 1, 1).AddTicks(tk))
                Dim dias = Entero(b.Skip(tb).ToArray(), 3)
                Return Valores.TextoFecha(DateTime.MinValue.AddDays(dias).AddTicks(tk))
        End Select
        Return b
    End Function
End Class
