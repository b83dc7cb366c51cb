Imports System.Reflection

''' <summary>
''' Datos del ensamblado de la plataforma (título para la barra del formulario).
''' </summary>
Public Class AssemblyInfo
    Public ReadOnly Property Title As String
        Get
            Dim atributo = CType(Attribute.GetCustomAttribute(Assembly.GetExecutingAssembly(), GetType(AssemblyTitleAttribute)), AssemblyTitleAttribute)
            If atributo IsNot Nothing AndAlso Not String.IsNullOrEmpty(atributo.Title) Then Return atributo.Title
            Return My.Application.Info.Title
        End Get
    End Property
End Class
