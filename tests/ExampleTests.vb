Imports System.IO
Imports AllaDex.Example

Public Class ExampleTests

    <Fact>
    Public Sub Prints_a_named_report_from_a_new_demo_database_and_refuses_an_unknown_name()
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".db")
        Dim output As New StringWriter
        Dim standardOutput = Console.Out
        Console.SetOut(output)
        Try
            ' Main receives the report name, language E and a new file path. The sample company in
            ' its output shows that it builds a demo database in that file.
            Assert.Equal(0, Program.Main({"rpt_Master", "E", file}))
        Finally
            Console.SetOut(standardOutput)
            ' Pooled SQLite connections can keep the file open, so the pools are cleared before
            ' the file is deleted.
            Microsoft.Data.Sqlite.SqliteConnection.ClearAllPools()
            IO.File.Delete(file)
        End Try
        Dim lines = output.ToString().Split(ChrW(10))
        Assert.StartsWith("rpt_Master  | Sample Co., Ltd. | [image 70 bytes] | Name (English) | Name (other) | Name (Thai) | Code", lines(0))
        Assert.Contains("H01 | สำนักงานใหญ่ |  | Head Office", lines)

        ' A name with no matching report makes Main return 1 rather than throw.
        Assert.Equal(1, Program.Main({"rpt_Unknown"}))
    End Sub

    <Fact>
    Public Sub Every_report_names_its_designer_connection_by_setting_and_holds_no_database_login()
        ' Every Telerik Report subclass in the assembly is created with its designer defaults. Its
        ' connection string must be a settings name, so no server or login is kept in the
        ' designer.
        For Each type In GetType(VELSANIA_Function).Assembly.GetTypes().Where(Function(t) t.IsSubclassOf(GetType(Telerik.Reporting.Report)))
            Dim report As Object = Activator.CreateInstance(type)
            Dim connection As String = report.DataSource.ConnectionString
            Assert.True(connection.StartsWith("AllaDex.My.MySettings."), type.Name & ": " & connection)
        Next
    End Sub
End Class
