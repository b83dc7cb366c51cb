Imports System.Data.SqlClient

Namespace Global.Seguridad.RetrieveSecurity

    ''' <summary>
    ''' Acceso a la base de seguridad (dbo.Users, SecurityGroups, SecurityGroupAssigns, SecurityRight,
    ''' SecurityRightAssign). Las claves se guardan como hash SHA-512 (GenerateSHA512String).
    ''' lError queda en 0 cuando la operación se realizó; en otro caso lleva el número del error.
    ''' </summary>
    Public Class DataLayer

        ' Usuario validado por CheckUserNameAndPassword; las consultas siguientes son las suyas.
        Private Shared _usuarioId As Integer = -1
        ''' <summary>
        ''' Together with _usuarioId this is shared state for the whole process: every caller sees
        ''' the one user last validated, and the retrieval methods below read only _usuarioId.
        ''' </summary>
        Private Shared _usuarioNombre As String = String.Empty

        ''' <summary>
        ''' Catálogo de mensajes: los textos del programa ya están en español y se muestran tal cual.
        ''' </summary>
        Public Shared Function GetString(ByVal p_texto As String) As String
            ' Returns the argument unchanged, so Nothing comes back as Nothing.
            Return p_texto
        End Function

        Private Shared Function conexionSeguridad() As SqlConnection
            ' A new connection is created for each call; the caller opens it and disposes of it
            ' through its Using block.
            Return New SqlConnection(Pharma360.GetConnectionStringSeguridad())
        End Function

        Public Shared Function CheckUserNameAndPassword(ByVal p_usuario As String, ByVal p_clave As String, ByRef lError As Integer) As Boolean
            ' The session is cleared before validating, so a failed attempt leaves no earlier user
            ' for RetrieveSecurityInformation or RetrieveUserInformation to read.
            lError = 1
            _usuarioId = -1
            _usuarioNombre = String.Empty
            ' Empty or missing input returns False without querying, and lError stays at 1.
            If String.IsNullOrEmpty(p_usuario) OrElse String.IsNullOrEmpty(p_clave) Then Return False
            Try
                Using cn As SqlConnection = conexionSeguridad()
                    Using cmd As New SqlCommand("SELECT UserId, UserName FROM dbo.Users WHERE UserName = @UserName AND Password = @Password", cn)
                        cmd.Parameters.Add("@UserName", SqlDbType.VarChar, 50).Value = p_usuario
                        cmd.Parameters.Add("@Password", SqlDbType.VarChar, 200).Value = Pharma360.GenerateSHA512String(p_clave)
                        cn.Open()
                        Using dr As SqlDataReader = cmd.ExecuteReader()
                            ' When no row matches, the method returns False and lError is still 1;
                            ' leaving through Return inside the Using blocks still disposes of the
                            ' reader, command and connection.
                            If Not dr.Read() Then Return False
                            ' If several rows match, only the first one is read.
                            _usuarioId = CInt(dr("UserId"))
                            _usuarioNombre = dr("UserName").ToString()
                        End Using
                    End Using
                End Using
                lError = 0
                Return True
            Catch ex As SqlException
                ' Only a SqlException sets lError to the server error number before it is
                ' rethrown; any other exception propagates with lError still at 1.
                lError = ex.Number
                Throw
            End Try
        End Function

        ''' <summary>
        ''' htInstancias: grupos del usuario (nombre -> SecurityGroupID); securityInformation: permisos
        ''' que le dan esos grupos (SecurityRight -> SecurityRightID).
        ''' </summary>
        Public Shared Sub RetrieveSecurityInformation(ByRef lError As Integer, ByRef htInstancias As Hashtable, ByRef securityInformation As Hashtable)
            ' Fresh case-insensitive tables replace whatever the caller passed, so a lookup for
            ' "ventas" finds a group stored as "Ventas".
            htInstancias = New Hashtable(StringComparer.OrdinalIgnoreCase)
            securityInformation = New Hashtable(StringComparer.OrdinalIgnoreCase)
            lError = 1
            ' Before a successful CheckUserNameAndPassword, both tables come back empty and lError
            ' stays at 1.
            If _usuarioId < 0 Then Return
            Try
                Using cn As SqlConnection = conexionSeguridad()
                    ' Both queries share this connection one after the other; the first reader is
                    ' disposed of before the second command runs, because SqlClient allows only
                    ' one open reader per connection unless multiple active result sets are
                    ' enabled.
                    cn.Open()
                    Using cmd As New SqlCommand("SELECT g.SecurityGroupID, g.Name FROM dbo.SecurityGroups g " &
                                                "INNER JOIN dbo.SecurityGroupAssigns ga ON ga.SecurityGroupId = g.SecurityGroupID " &
                                                "WHERE ga.UserId = @UserId", cn)
                        cmd.Parameters.Add("@UserId", SqlDbType.Int).Value = _usuarioId
                        Using dr As SqlDataReader = cmd.ExecuteReader()
                            While dr.Read()
                                ' Group names that differ only in case share one key, so the later
                                ' row overwrites the earlier ID.
                                htInstancias(dr("Name").ToString()) = CInt(dr("SecurityGroupID"))
                            End While
                        End Using
                    End Using
                    ' DISTINCT collapses a right granted through several of the user's groups into
                    ' a single row.
                    Using cmd As New SqlCommand("SELECT DISTINCT r.SecurityRightID, r.SecurityRight FROM dbo.SecurityRight r " &
                                                "INNER JOIN dbo.SecurityRightAssign ra ON ra.SecurityRightID = r.SecurityRightID " &
                                                "INNER JOIN dbo.SecurityGroupAssigns ga ON ga.SecurityGroupId = ra.SecurityGroupID " &
                                                "WHERE ga.UserId = @UserId", cn)
                        cmd.Parameters.Add("@UserId", SqlDbType.Int).Value = _usuarioId
                        Using dr As SqlDataReader = cmd.ExecuteReader()
                            While dr.Read()
                                securityInformation(dr("SecurityRight").ToString()) = CInt(dr("SecurityRightID"))
                            End While
                        End Using
                    End Using
                End Using
                ' Success is reported even when the user has no groups or rights, which leaves
                ' both tables empty.
                lError = 0
            Catch ex As SqlException
                lError = ex.Number
                Throw
            End Try
        End Sub

        ''' <summary>
        ''' Datos del usuario validado: UserId, UserName, FirstName, LastName, Citizenship, CodigoEmpresa.
        ''' </summary>
        Public Shared Sub RetrieveUserInformation(ByRef lError As Integer, ByRef userInformation As Hashtable)
            userInformation = New Hashtable(StringComparer.OrdinalIgnoreCase)
            lError = 1
            ' This uses the same session guard as RetrieveSecurityInformation: with no validated
            ' user, the table is empty and lError stays at 1.
            If _usuarioId < 0 Then Return
            Try
                Using cn As SqlConnection = conexionSeguridad()
                    Using cmd As New SqlCommand("SELECT UserId, UserName, FirstName, LastName, Citizenship, CodigoEmpresa FROM dbo.Users WHERE UserId = @UserId", cn)
                        cmd.Parameters.Add("@UserId", SqlDbType.Int).Value = _usuarioId
                        cn.Open()
                        Using dr As SqlDataReader = cmd.ExecuteReader()
                            If dr.Read() Then
                                ' Every selected column is copied under its own name, and a
                                ' database NULL becomes Nothing, which SetSecurityPrincipal treats
                                ' as having no user name.
                                For i As Integer = 0 To dr.FieldCount - 1
                                    userInformation(dr.GetName(i)) = If(dr.IsDBNull(i), Nothing, dr.GetValue(i))
                                Next
                                ' lError becomes 0 only when the row exists; if the user was
                                ' removed after login, the table stays empty and lError stays at
                                ' 1.
                                lError = 0
                            End If
                        End Using
                    End Using
                End Using
            Catch ex As SqlException
                lError = ex.Number
                Throw
            End Try
        End Sub

        ''' <summary>
        ''' Works on any user name and neither reads nor changes the validated session.
        ''' </summary>
        Public Shared Sub UpdateUserNamePassword(ByVal p_usuario As String, ByVal p_claveNueva As String, ByRef lError As Integer)
            lError = 1
            Try
                Using cn As SqlConnection = conexionSeguridad()
                    Using cmd As New SqlCommand("UPDATE dbo.Users SET Password = @Password WHERE UserName = @UserName", cn)
                        ' The new password is hashed the same way as in CheckUserNameAndPassword,
                        ' so the next login with it matches the stored value.
                        cmd.Parameters.Add("@Password", SqlDbType.VarChar, 200).Value = Pharma360.GenerateSHA512String(p_claveNueva)
                        cmd.Parameters.Add("@UserName", SqlDbType.VarChar, 50).Value = p_usuario
                        cn.Open()
                        ' An unknown user name updates no rows and leaves lError at 1.
                        If cmd.ExecuteNonQuery() > 0 Then lError = 0
                    End Using
                End Using
            Catch ex As SqlException
                lError = ex.Number
                Throw
            End Try
        End Sub

    End Class

End Namespace
