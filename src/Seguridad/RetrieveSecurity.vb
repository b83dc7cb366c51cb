Namespace Global.Seguridad.RetrieveSecurity

    ''' <summary>
    ''' Consulta de permisos del usuario conectado. Un permiso (SecurityRight) lo tiene el usuario
    ''' cuando alguno de sus grupos de seguridad lo tiene asignado; los grupos y permisos se cargan
    ''' al conectarse (DataLayer.RetrieveSecurityInformation + SecurityPrincipal.SetSecurityPrincipal).
    ''' </summary>
    Public Class RetrieveSecurity

        ''' <summary>
        ''' Acceso a la capa de datos de seguridad desde la instancia o desde la clase.
        ''' </summary>
        Public Shared ReadOnly Property DataLayer As New DataLayer()

        Public Function CheckSecurityPermission2(ByVal p_permiso As String) As Boolean
            Dim principal As SecurityPrincipal = SecurityPrincipal.PrincipalActual
            If principal Is Nothing OrElse String.IsNullOrEmpty(p_permiso) Then Return False
            Return principal.TienePermiso(p_permiso)
        End Function

    End Class

End Namespace
