''' <summary>
''' Checks the rpt_Master listing against a database with three PNM_Cmb1 rows, two of which share
''' the English name North. Each test gets its own database, which Dispose deletes. Master builds a
''' report bound to it in the given language. The tests render that report to text and compare lines
''' while they switch the language, grouping and section visibility.
''' </summary>
Public Class MasterReportTests
    Implements IDisposable

    ''' <summary>
    ''' Only the code and Thai-name labels have SYS_Label rows. The branch rows are inserted as B01,
    ''' A02, C03, so the output shows the report keeps that order rather than sorting by code.
    ''' </summary>
    Private ReadOnly db As New TestDatabase("
INSERT INTO SYS_Label VALUES ('รหัส', 'Code', 'ລະຫັດ');
INSERT INTO SYS_Label VALUES ('ชือ (TH)', 'Name (TH)', 'ຊື່ (TH)');
INSERT INTO SYS_Report (Report_Code, ISO) VALUES ('R42', 'FM-HR-042');
INSERT INTO SYS_CompanyProfile (Company_NameT, Company_NameE) VALUES ('บริษัท ทดสอบ', 'Test Co.');
INSERT INTO PNM_Cmb1 VALUES ('B01', 'สาขาเหนือ', 'North', 'ເໜືອ');
INSERT INTO PNM_Cmb1 VALUES ('A02', 'สาขาใต้', 'South', 'ໃຕ້');
INSERT INTO PNM_Cmb1 VALUES ('C03', 'สาขาตะวันออก', 'North', 'ຕາເວັນອອກ');
")

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub

    Private Function Master(Optional lang As String = "T") As rpt_Master
        Return New rpt_Master With {.ConfigReport = db.Config(lang)}
    End Function

    <Fact>
    Public Sub Renders_the_rows_in_query_order_between_page_header_and_footer()
        Dim lines = TestDatabase.Render(Master())
        Assert.Equal(7, lines.Length)
        ' The two captions without SYS_Label rows keep their designer text, even in Thai.
        Assert.Equal("Test report  | บริษัท ทดสอบ | [image 70 bytes] | ชื่อ (Eng) | ชื่อ (Other) | ชือ (TH) | รหัส", lines(0))
        Assert.Equal({"", "B01 | สาขาเหนือ |  | North", "A02 | สาขาใต้ |  | South", "C03 | สาขาตะวันออก |  | North", ""}, lines.Skip(1).Take(5))
        Assert.Matches("^FM-HR-042 \| 1/1 \| \d\d/\w{3}/\d{4} \d\d:\d\d:\d\d$", lines(6))
    End Sub

    <Theory>
    <InlineData("E", "Test report  | Test Co. | [image 70 bytes] | ชื่อ (Eng) | ชื่อ (Other) | Name (TH) | Code")>
    <InlineData("T", "Test report  | บริษัท ทดสอบ | [image 70 bytes] | ชื่อ (Eng) | ชื่อ (Other) | ชือ (TH) | รหัส")>
    <InlineData("t", "Test report  | บริษัท ทดสอบ | [image 70 bytes] | ชื่อ (Eng) | ชื่อ (Other) | ชือ (TH) | รหัส")>
    Public Sub ShowLang_switches_the_labels_unless_Thai(lang As String, header As String)
        ' Only E switches the labels and company name; the lowercase t case expects the same Thai
        ' header as T.
        Assert.Equal(header, TestDatabase.Render(Master(lang))(0))
    End Sub

    <Fact>
    Public Sub GroupNameTree_groups_the_rows()
        Dim oneGroup = TestDatabase.Render(Master())
        ' Ungrouped, all rows fall in one group, giving one pair of empty lines (indexes 1 and 5)
        ' and no "»" line.
        Assert.Equal(2, oneGroup.Count(Function(l) l = ""))
        Assert.DoesNotContain(oneGroup, Function(l) l.StartsWith("»"))

        Dim report = Master()
        ' Grouping by NameE puts B01 and C03 together under North, followed by South with A02.
        ' Each group has its own empty header and footer lines.
        report.GroupNameTree = "= Fields.NameE"
        Assert.Equal({"» North", "", "B01 | สาขาเหนือ |  | North", "C03 | สาขาตะวันออก |  | North", "",
                      "» South", "", "A02 | สาขาใต้ |  | South", ""}, TestDatabase.Render(report).Skip(1).Take(9))
    End Sub

    <Fact>
    Public Sub ShowDetail_and_ShowGroupCm1_hide_their_sections()
        Dim noDetail = Master()
        ' Without the detail section only the page header, the two empty group lines and the
        ' footer remain: four lines.
        noDetail.ShowDetail = False
        Dim lines = TestDatabase.Render(noDetail)
        Assert.Equal(4, lines.Length)
        Assert.Equal({"", ""}, lines.Skip(1).Take(2))

        Dim noGroupHeader = Master()
        ' Hiding the group header removes the empty line before the rows. The rows then follow the
        ' page header directly, and the empty group footer stays.
        noGroupHeader.ShowGroupCm1 = False
        Assert.Equal({"B01 | สาขาเหนือ |  | North", "A02 | สาขาใต้ |  | South", "C03 | สาขาตะวันออก |  | North", ""},
                     TestDatabase.Render(noGroupHeader).Skip(1).Take(4))
    End Sub

    <Fact>
    Public Sub A_GroupNameTree_field_the_query_lacks_fails_with_its_name()
        Dim report = Master()
        ' rpt_Master's query has no Company_Code column, so rendering must fail with a message
        ' that names the field.
        report.GroupNameTree = "= Fields.Company_Code"
        Dim failure = Assert.ThrowsAny(Of Exception)(Function() TestDatabase.Render(report))
        Assert.Contains("Company_Code", failure.Message)
    End Sub
End Class
