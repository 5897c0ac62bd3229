' Stand-in for Telerik Reporting: SqlDataSource runs its SQL through the ADO.NET provider factory
' registered under its ProviderName.
Namespace Telerik.Reporting

    Public Class SqlDataSource
        Public Property Name As String
        Public Property ConnectionString As String
        ''' <summary>The invariant name of a registered DbProviderFactory; empty means System.Data.SqlClient.</summary>
        Public Property ProviderName As String
        Public Property SelectCommand As String
        Public ReadOnly Property Parameters As New List(Of SqlDataSourceParameter)

        ''' <summary>
        ''' The rows of SelectCommand, each a map from column name (case ignored) to value. The parameters'
        ''' values are evaluated against the report's parameters; a column declared DATETIME comes back as a Date.
        ''' </summary>
        Friend Function Fetch(scope As Scope) As List(Of Dictionary(Of String, Object))
            Dim factory = DbProviderFactories.GetFactory(If(String.IsNullOrEmpty(ProviderName), "System.Data.SqlClient", ProviderName))
            Dim rows As New List(Of Dictionary(Of String, Object))
            Using connection = factory.CreateConnection()
                connection.ConnectionString = ConnectionString
                connection.Open()
                Using command = connection.CreateCommand()
                    command.CommandText = SelectCommand
                    For Each p In Parameters
                        Dim dbParameter = command.CreateParameter()
                        dbParameter.ParameterName = p.Name
                        dbParameter.DbType = p.DbType
                        dbParameter.Value = If(scope.Evaluate(p.Value), DBNull.Value)
                        command.Parameters.Add(dbParameter)
                    Next
                    Using reader = command.ExecuteReader()
                        While reader.Read()
                            Dim row As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                            For i = 0 To reader.FieldCount - 1
                                Dim value = reader.GetValue(i)
                                If TypeOf value Is String AndAlso String.Equals(reader.GetDataTypeName(i), "DATETIME", StringComparison.OrdinalIgnoreCase) Then
                                    value = reader.GetDateTime(i)
                                End If
                                row(reader.GetName(i)) = value
                            Next
                            rows.Add(row)
                        End While
                    End Using
                End Using
            End Using
            Return rows
        End Function
    End Class

    Public Class SqlDataSourceParameter
        Public Property Name As String
        Public Property DbType As DbType
        ''' <summary>A literal or an expression such as "= Parameters.Id_user.Value".</summary>
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(name As String, dbType As DbType, value As Object)
            Me.Name = name
            Me.DbType = dbType
            Me.Value = value
        End Sub
    End Class

End Namespace
