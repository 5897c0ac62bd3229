Imports System.Data.Common
Imports System.IO
Imports System.Text
Imports Microsoft.Data.Sqlite
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing

''' <summary>
''' A new SQLite database file made from Schema.sql and a test's own data, with SQLite registered as
''' System.Data.SqlClient, as a host registers its provider.
''' </summary>
Public NotInheritable Class TestDatabase
    Implements IDisposable

    Private ReadOnly file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".db")

    Public Sub New(data As String)
        DbProviderFactories.RegisterFactory("System.Data.SqlClient", SqliteFactory.Instance)
        Execute(IO.File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "Database", "Schema.sql")) & data)
    End Sub

    Public ReadOnly Property ConnectionString As String
        Get
            Return "Data Source=" & file
        End Get
    End Property

    ''' <summary>Runs sql with @p0, @p1 … bound to values.</summary>
    Public Sub Execute(sql As String, ParamArray values() As Object)
        Using connection As New SqliteConnection(ConnectionString)
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = sql
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Function Config(Optional lang As String = "T") As VELSANIA_Function
        Return New VELSANIA_Function With {.SQL_Connection = ConnectionString, .ShowLang = lang, .ReportName = "Test report"}
    End Function

    ''' <summary>The report rendered as text by the report processor, split into lines.</summary>
    Public Shared Function Render(report As Report) As String()
        Dim result = New ReportProcessor().RenderReport("TXT", New InstanceReportSource With {.ReportDocument = report}, Nothing)
        Return Encoding.UTF8.GetString(result.DocumentBytes).TrimEnd(ChrW(10)).Split(ChrW(10))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SqliteConnection.ClearAllPools()
        IO.File.Delete(file)
    End Sub
End Class
