' Plain stand-in for DevExpress (DataAccess.Sql): not the vendor's product.
' An SQL data source whose queries (stored procedures or SQL text) run through SqlClient.
Imports System.Data.SqlClient
Imports DevExpress.DataAccess.ConnectionParameters

Namespace DevExpress.DataAccess.Sql

    Public Class QueryParameter
        Public Sub New()
        End Sub
        Public Sub New(name As String, type As Type, value As Object)
            Me.Name = name
            Me.Type = type
            Me.Value = value
        End Sub
        Public Property Name As String
        Public Property Type As Type
        Public Property Value As Object
    End Class

    Public MustInherit Class SqlQuery
        Public Property Name As String
        Public ReadOnly Property Parameters As New List(Of QueryParameter)
        Friend MustOverride Function CreateCommand(cn As SqlConnection, parameterValue As Func(Of String, Object)) As SqlCommand

        Protected Sub AddParameters(cmd As SqlCommand, parameterValue As Func(Of String, Object))
            For Each p In Parameters
                Dim v As Object = p.Value
                Dim ex = TryCast(v, Expression)
                ' Only a value that is an expression of the form ?name is resolved, by calling the
                ' given callback with the name after the question mark; DevExpress evaluates the
                ' whole expression text, but here any other expression value is passed on as the
                ' object itself.
                If ex IsNot Nothing AndAlso ex.ExpressionString.StartsWith("?") AndAlso parameterValue IsNot Nothing Then v = parameterValue(ex.ExpressionString.Substring(1))
                Dim name As String = If(p.Name.StartsWith("@"), p.Name, "@" & p.Name)
                cmd.Parameters.AddWithValue(name, If(v, DBNull.Value))
            Next
        End Sub
    End Class

    Public Class StoredProcQuery
        Inherits SqlQuery
        Public Sub New()
        End Sub
        Public Sub New(name As String, storedProcName As String)
            Me.Name = name
            Me.StoredProcName = storedProcName
        End Sub
        Public Property StoredProcName As String
        Friend Overrides Function CreateCommand(cn As SqlConnection, parameterValue As Func(Of String, Object)) As SqlCommand
            Dim cmd As New SqlCommand(StoredProcName, cn) With {.CommandType = CommandType.StoredProcedure}
            AddParameters(cmd, parameterValue)
            Return cmd
        End Function
    End Class

    Public Class CustomSqlQuery
        Inherits SqlQuery
        Public Sub New()
        End Sub
        Public Sub New(name As String, sql As String)
            Me.Name = name
            Me.Sql = sql
        End Sub
        Public Property Sql As String
        Friend Overrides Function CreateCommand(cn As SqlConnection, parameterValue As Func(Of String, Object)) As SqlCommand
            Dim cmd As New SqlCommand(Sql, cn)
            AddParameters(cmd, parameterValue)
            Return cmd
        End Function
    End Class

    Public Class SqlDataSource
        Inherits System.ComponentModel.Component
        Public Property Name As String
        Public Property ComponentName As String
        Public Property ConnectionName As String
        Public Property ConnectionParameters As DataConnectionParametersBase
        Public ReadOnly Property Queries As New List(Of SqlQuery)
        ''' <summary>The tables the last Fill read, one per query name.</summary>
        Public ReadOnly Property Result As New DataSet()

        Public Sub Fill()
            Fill(Nothing)
        End Sub

        Public Sub Fill(parameterValue As Func(Of String, Object))
            Result.Tables.Clear()
            If ConnectionParameters Is Nothing Then Return
            Using cn As New SqlConnection(ConnectionParameters.ToConnectionString())
                cn.Open()
                For Each q In Queries
                    Using cmd = q.CreateCommand(cn, parameterValue), da As New SqlDataAdapter(cmd)
                        Dim t As New DataTable(If(q.Name, "Query" & Result.Tables.Count))
                        da.Fill(t)
                        Result.Tables.Add(t)
                    End Using
                Next
            End Using
        End Sub
    End Class

End Namespace
