Imports System.Security.Principal
Imports System.Threading

Namespace Global.Seguridad.RetrieveSecurity

    ''' <summary>
    ''' Identidad del usuario conectado con sus grupos (roles) y permisos.
    ''' </summary>
    Public Class SecurityPrincipal
        Implements IPrincipal

        Private ReadOnly _identidad As IIdentity
        Private ReadOnly _grupos As Hashtable
        Private ReadOnly _permisos As Hashtable

        ''' <summary>
        ''' Principal del usuario conectado (Nothing antes del login).
        ''' </summary>
        Public Shared Property PrincipalActual As SecurityPrincipal

        Public Sub New(ByVal p_usuario As String, ByVal p_grupos As Hashtable, ByVal p_permisos As Hashtable)
            _identidad = New GenericIdentity(If(p_usuario, String.Empty), "P360")
            _grupos = If(p_grupos, New Hashtable())
            _permisos = If(p_permisos, New Hashtable())
        End Sub

        Public ReadOnly Property Identity As IIdentity Implements IPrincipal.Identity
            Get
                Return _identidad
            End Get
        End Property

        Public Function IsInRole(ByVal role As String) As Boolean Implements IPrincipal.IsInRole
            Return role IsNot Nothing AndAlso _grupos.ContainsKey(role)
        End Function

        Public Function TienePermiso(ByVal p_permiso As String) As Boolean
            Return _permisos.ContainsKey(p_permiso)
        End Function

        ''' <summary>
        ''' Instala el principal del usuario conectado en el hilo actual y para CheckSecurityPermission2;
        ''' devuelve el principal que había antes.
        ''' </summary>
        Public Shared Function SetSecurityPrincipal(ByVal htInstancias As Hashtable, ByVal securityInformation As Hashtable, ByVal userInformation As Hashtable) As IPrincipal
            Dim v_usuario As String = String.Empty
            If userInformation IsNot Nothing AndAlso userInformation("UserName") IsNot Nothing Then v_usuario = userInformation("UserName").ToString()
            Dim anterior As IPrincipal = Thread.CurrentPrincipal
            PrincipalActual = New SecurityPrincipal(v_usuario, htInstancias, securityInformation)
            Thread.CurrentPrincipal = PrincipalActual
            Return anterior
        End Function

    End Class

End Namespace
