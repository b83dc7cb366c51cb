' Plain stand-in for DevExpress (DataAccess.ConnectionParameters): not the vendor's product.

Namespace DevExpress.DataAccess.ConnectionParameters

    Public Enum MsSqlAuthorizationType
        Windows
        SqlServer
    End Enum

    Public MustInherit Class DataConnectionParametersBase
        Public MustOverride Function ToConnectionString() As String
    End Class

    Public Class MsSqlConnectionParameters
        Inherits DataConnectionParametersBase
        Public Sub New()
        End Sub
        Public Sub New(serverName As String, databaseName As String, userName As String, password As String, authorizationType As MsSqlAuthorizationType)
            Me.ServerName = serverName
            Me.DatabaseName = databaseName
            Me.UserName = userName
            Me.Password = password
            Me.AuthorizationType = authorizationType
        End Sub
        Public Property ServerName As String
        Public Property DatabaseName As String
        Public Property UserName As String
        Public Property Password As String
        Public Property AuthorizationType As MsSqlAuthorizationType

        Public Overrides Function ToConnectionString() As String
            Dim b As New System.Data.SqlClient.SqlConnectionStringBuilder() With {.DataSource = ServerName, .InitialCatalog = DatabaseName}
            If AuthorizationType = MsSqlAuthorizationType.SqlServer Then
                b.UserID = UserName
                b.Password = Password
            Else
                b.IntegratedSecurity = True
            End If
            b.Encrypt = False
            Return b.ConnectionString
        End Function
    End Class

End Namespace
