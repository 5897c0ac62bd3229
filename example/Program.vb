Imports System.Data.Common
Imports System.IO
Imports System.Text
Imports Microsoft.Data.Sqlite
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing

''' <summary>
''' The short host: renders one report of the library as text from a SQLite database file, which it first
''' makes from Schema.sql and Demo.sql where the file does not exist.
''' Usage: dotnet run --project example -- &lt;report class&gt; [&lt;ShowLang&gt;] [&lt;database file&gt;]
''' </summary>
Public Module Program
    Function Main(args As String()) As Integer
        Dim reports = GetType(VELSANIA_Function).Assembly.GetTypes().Where(Function(t) t.IsSubclassOf(GetType(Report))).OrderBy(Function(t) t.Name).ToList()
        Dim type = reports.FirstOrDefault(Function(t) args.Length > 0 AndAlso t.Name.Equals(args(0), StringComparison.OrdinalIgnoreCase))
        If type Is Nothing Then
            Console.Error.WriteLine("Usage: dotnet run --project example -- <report class> [<ShowLang>] [<database file>]")
            Console.Error.WriteLine("Reports: " & String.Join(", ", reports.Select(Function(t) t.Name)))
            Return 1
        End If
        Dim file = If(args.Length > 2, args(2), "demo.db")
        Dim connectionString = "Data Source=" & file

        ' SQLite stands in for SQL Server under the provider name the reports use.
        DbProviderFactories.RegisterFactory("System.Data.SqlClient", SqliteFactory.Instance)
        If Not IO.File.Exists(file) Then
            Using connection As New SqliteConnection(connectionString)
                connection.Open()
                Using command = connection.CreateCommand()
                    command.CommandText = IO.File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "Database", "Schema.sql")) &
                                          IO.File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "Demo.sql"))
                    command.ExecuteNonQuery()
                End Using
            End Using
        End If

        Dim report As Object = Activator.CreateInstance(type)
        report.ConfigReport.SQL_Connection = connectionString
        report.ConfigReport.ShowLang = If(args.Length > 1, args(1), "T")
        report.ConfigReport.ReportName = type.Name
        Dim result = New ReportProcessor().RenderReport("TXT", New InstanceReportSource With {.ReportDocument = report}, Nothing)
        Console.Write(Encoding.UTF8.GetString(result.DocumentBytes))
        Return 0
    End Function
End Module
