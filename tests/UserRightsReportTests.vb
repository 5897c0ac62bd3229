''' <summary>
''' Renders the user-rights report, which groups users by user group and embeds sixteen sub-reports,
''' one per kind of right, and compares its whole text output in Thai and English. Each seeded user
''' holds exactly one row in every sub-report. HeadersT and the two row arrays therefore give, index
''' by index, each sub-report's expected block, and UserLines expands them into one user's lines. A
''' third user with no rights shows empty sub-reports still printing headers, and the theory renders
''' each sub-report alone for user 2.
''' </summary>
Public Class UserRightsReportTests
    Implements IDisposable

    ' bob (ID 1) is in Staff, anna (ID 2) in Admin: the report must sort them by group, then name.
    ' Each unit code is in every level's table, so only the Cmb_No filter keeps the levels apart.
    Private ReadOnly db As New TestDatabase("
INSERT INTO SYS_Label VALUES ('กลุ่มผู้ใช้ :', 'User group:', NULL), ('ชื่อผู้ใช้ : ', 'User name:', NULL), ('ผู้มีสิทธิ์', 'Rights', NULL),
    ('โปรแกรม/เงินเดือน', 'Programs', NULL), ('รหัส', 'Code', NULL), ('บริษัท', 'Company', NULL), ('ประเภทพนักงาน', 'Employee type', NULL),
    ('ระดับพนักงาน (ที่มองเห็น)', 'Employee level', NULL), ('ชื่อพนักงาน', 'Employee', NULL), ('Master', 'Master files', NULL);
INSERT INTO SYS_Report (Report_Code, ISO) VALUES ('COMR_001', 'FM-COMR-001');
INSERT INTO SYS_CmbCaption VALUES (1, 'สำนักงาน', 'Office', NULL), (2, 'ฝ่าย', 'Division', NULL), (3, 'แผนก', 'Department', NULL),
    (4, 'ส่วน', 'Section', NULL), (5, 'หน่วย', 'Unit', NULL), (6, 'กลุ่มงาน', 'Work group', NULL), (7, 'ทีม', 'Team', NULL),
    (8, 'สายงาน', 'Line', NULL), (9, 'โครงการ', 'Project', NULL), (10, 'ศูนย์ต้นทุน', 'Cost centre', NULL);
INSERT INTO SYS_UserGroup VALUES (1, 'Admin'), (2, 'Staff');
INSERT INTO SYS_User VALUES (1, 'bob', 2), (2, 'anna', 1);
INSERT INTO SYS_Program VALUES (1, 'Person'), (2, 'Payroll');
INSERT INTO SYS_UserProgram VALUES (1, 1), (2, 2);
INSERT INTO PNM_Company (ID_Company, Company_NameT, Company_NameE) VALUES (1, 'บริษัท ก', 'Company A'), (2, 'บริษัท ข', 'Company B');
INSERT INTO SYS_UserCompany VALUES (1, 2), (2, 1);
INSERT INTO PNM_EmpType VALUES ('D', 'รายวัน', 'Daily', NULL), ('M', 'รายเดือน', 'Monthly', NULL);
INSERT INTO SYS_UserEmpType VALUES (1, 'D'), (2, 'M');
INSERT INTO PNM_Level VALUES ('L1', 'พนักงาน', 'Staff', NULL), ('L2', 'ผู้จัดการ', 'Manager', NULL);
INSERT INTO SYS_UserLevel VALUES (1, 'L1'), (2, 'L2');
INSERT INTO PNM_Cmb1 VALUES ('A', 'สำนักงาน ก', 'Office A', NULL), ('B', 'สำนักงาน ข', 'Office B', NULL);
INSERT INTO PNM_Cmb2 VALUES ('A', 'ฝ่าย ก', 'Division A', NULL), ('B', 'ฝ่าย ข', 'Division B', NULL);
INSERT INTO PNM_Cmb3 VALUES ('A', 'แผนก ก', 'Department A', NULL), ('B', 'แผนก ข', 'Department B', NULL);
INSERT INTO PNM_Cmb4 VALUES ('A', 'ส่วน ก', 'Section A', NULL), ('B', 'ส่วน ข', 'Section B', NULL);
INSERT INTO PNM_Cmb5 VALUES ('A', 'หน่วย ก', 'Unit A', NULL), ('B', 'หน่วย ข', 'Unit B', NULL);
INSERT INTO PNM_Cmb6 VALUES ('A', 'กลุ่มงาน ก', 'Work group A', NULL), ('B', 'กลุ่มงาน ข', 'Work group B', NULL);
INSERT INTO PNM_Cmb7 VALUES ('A', 'ทีม ก', 'Team A', NULL), ('B', 'ทีม ข', 'Team B', NULL);
INSERT INTO PNM_Cmb8 VALUES ('A', 'สายงาน ก', 'Line A', NULL), ('B', 'สายงาน ข', 'Line B', NULL);
INSERT INTO PNM_Cmb9 VALUES ('A', 'โครงการ ก', 'Project A', NULL), ('B', 'โครงการ ข', 'Project B', NULL);
INSERT INTO PNM_Cmb10 VALUES ('A', 'ศูนย์ต้นทุน ก', 'Cost centre A', NULL), ('B', 'ศูนย์ต้นทุน ข', 'Cost centre B', NULL);
INSERT INTO SYS_UserCmb SELECT 2, Cmb_No, 'A' FROM SYS_CmbCaption UNION ALL SELECT 1, Cmb_No, 'B' FROM SYS_CmbCaption;
INSERT INTO PNM_Person (PersonCode, InitialT, InitialE, FnameT, FnameE, LnameT, LnameE) VALUES
    ('E01', 'นาย', 'Mr.', 'สมชาย', 'Somchai', 'ใจดี', 'Jaidee'), ('E02', 'นาง', 'Mrs.', 'สมศรี', 'Somsri', 'มีสุข', 'Meesuk');
INSERT INTO SYS_UserPerson VALUES (1, 'E02'), (2, 'E01');
INSERT INTO SYS_MasterFile VALUES (1, 'ข้อมูลบริษัท', 'Companies', NULL), (2, 'ข้อมูลพนักงาน', 'Employees', NULL);
INSERT INTO SYS_UserMaster VALUES (1, 2), (2, 1);
")

    ' The sub-reports' headers and each user's one row in them, in the order HUser shows them.
    Private Shared ReadOnly HeadersT As String() = {"โปรแกรม/เงินเดือน", "รหัส | บริษัท", "รหัส | ประเภทพนักงาน", "รหัส | ระดับพนักงาน (ที่มองเห็น)",
        "รหัส | สำนักงาน", "รหัส | ฝ่าย", "รหัส | แผนก", "รหัส | ส่วน", "รหัส | หน่วย", "รหัส | กลุ่มงาน", "รหัส | ทีม", "รหัส | สายงาน",
        "รหัส | โครงการ", "รหัส | ศูนย์ต้นทุน", "รหัส | ชื่อพนักงาน", "Master"}
    ''' <summary>
    ''' User 2's rows, aligned by index with HeadersT: index 1 is company 1 and index 4 is unit A of
    ''' the first level. The person line shows initial and first name joined, then two spaces before
    ''' the last name.
    ''' </summary>
    Private Shared ReadOnly AnnaT As String() = {"Payroll | [x]", "[x] | บริษัท ก | 1", "[x] | รายเดือน | M", "[x] | ผู้จัดการ | L2",
        "[x] | สำนักงาน ก | A", "[x] | ฝ่าย ก | A", "[x] | แผนก ก | A", "[x] | ส่วน ก | A", "[x] | หน่วย ก | A", "[x] | กลุ่มงาน ก | A",
        "[x] | ทีม ก | A", "[x] | สายงาน ก | A", "[x] | โครงการ ก | A", "[x] | ศูนย์ต้นทุน ก | A", "[x] | นายสมชาย  ใจดี | E01", "[x] | ข้อมูลบริษัท"}
    ''' <summary>
    ''' User 1's rows use the other company, type, level, person, master file and the B unit codes.
    ''' A row showing up under the wrong user would change the text.
    ''' </summary>
    Private Shared ReadOnly BobT As String() = {"Person | [x]", "[x] | บริษัท ข | 2", "[x] | รายวัน | D", "[x] | พนักงาน | L1",
        "[x] | สำนักงาน ข | B", "[x] | ฝ่าย ข | B", "[x] | แผนก ข | B", "[x] | ส่วน ข | B", "[x] | หน่วย ข | B", "[x] | กลุ่มงาน ข | B",
        "[x] | ทีม ข | B", "[x] | สายงาน ข | B", "[x] | โครงการ ข | B", "[x] | ศูนย์ต้นทุน ข | B", "[x] | นางสมศรี  มีสุข | E02", "[x] | ข้อมูลพนักงาน"}

    ''' <summary>
    ''' xUnit creates a new instance per test, so each test deletes only its own database file.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub

    Private Function Render(lang As String) As String()
        ' Grouping by GroupName produces the "» Admin" and "» Staff" lines, and each user appears
        ' inside their group.
        Return TestDatabase.Render(New rpt_CompanyUserHUser With {.ConfigReport = db.Config(lang), .GroupNameTree = "= Fields.GroupName"})
    End Function

    ''' <summary>A user's map line and detail line, then each sub-report's header, its row if any and its empty footer.</summary>
    Private Shared Function UserLines(user As String, detail As String, headers As String(), Optional rows As String() = Nothing) As IEnumerable(Of String)
        ' With rows, sub-report i adds three lines: the indented header, the indented rows(i) and
        ' "  ". Without rows it adds two. A user with rights therefore takes 2 + 16×3 = 50 lines,
        ' and one without takes 2 + 16×2 = 34.
        Return {"» " & user, detail & user}.Concat(headers.SelectMany(Function(h, i) If(rows Is Nothing, {"  " & h, "  "}, {"  " & h, "  " & rows(i), "  "})))
    End Function

    <Fact>
    Public Sub Lists_each_user_under_their_group_with_exactly_their_own_rights()
        Dim lines = Render("T")
        ' The detail line ends with the user's name, which UserLines appends to this prefix.
        Dim detail = "ชื่อผู้ใช้ :  | ผู้มีสิทธิ์ | "
        ' Admin comes before Staff, and an empty line closes each group. SkipLast(1) leaves out
        ' the footer, which is matched below.
        Assert.Equal({"Test report", "» Admin", "Admin | กลุ่มผู้ใช้ :"}.Concat(UserLines("anna", detail, HeadersT, AnnaT)).
                     Concat({"", "» Staff", "Staff | กลุ่มผู้ใช้ :"}).Concat(UserLines("bob", detail, HeadersT, BobT)).Append(""), lines.SkipLast(1))
        ' Here too the timestamp comes first and the ISO number of COMR_001 last.
        Assert.Matches("^\d\d/\w{3}/\d{4} \d\d:\d\d:\d\d \| 1/1 \| FM-COMR-001$", lines.Last())
    End Sub

    <Fact>
    Public Sub ShowLang_E_shows_English_labels_captions_and_names()
        ' The ten unit-level headers take the English SYS_CmbCaption column. The other headers
        ' come from the LabelE of SYS_Label.
        Dim headers = {"Programs", "Code | Company", "Code | Employee type", "Code | Employee level", "Code | Office", "Code | Division",
            "Code | Department", "Code | Section", "Code | Unit", "Code | Work group", "Code | Team", "Code | Line", "Code | Project",
            "Code | Cost centre", "Code | Employee", "Master files"}
        ' Names of companies, types, levels, units, people and master files switch to their E
        ' columns, while codes such as M, L2 and A stay the same.
        Dim anna = {"Payroll | [x]", "[x] | Company A | 1", "[x] | Monthly | M", "[x] | Manager | L2", "[x] | Office A | A",
            "[x] | Division A | A", "[x] | Department A | A", "[x] | Section A | A", "[x] | Unit A | A", "[x] | Work group A | A",
            "[x] | Team A | A", "[x] | Line A | A", "[x] | Project A | A", "[x] | Cost centre A | A", "[x] | Mr.Somchai  Jaidee | E01", "[x] | Companies"}
        Dim bob = {"Person | [x]", "[x] | Company B | 2", "[x] | Daily | D", "[x] | Staff | L1", "[x] | Office B | B",
            "[x] | Division B | B", "[x] | Department B | B", "[x] | Section B | B", "[x] | Unit B | B", "[x] | Work group B | B",
            "[x] | Team B | B", "[x] | Line B | B", "[x] | Project B | B", "[x] | Cost centre B | B", "[x] | Mrs.Somsri  Meesuk | E02", "[x] | Employees"}
        ' Same structure as the Thai test, with the English group caption and user-name prefix
        ' built into each line.
        Assert.Equal({"Test report", "» Admin", "Admin | User group:"}.Concat(UserLines("anna", "User name: | Rights | ", headers, anna)).
                     Concat({"", "» Staff", "Staff | User group:"}).Concat(UserLines("bob", "User name: | Rights | ", headers, bob)).Append(""),
                     Render("E").SkipLast(1))
    End Sub

    <Fact>
    Public Sub A_user_without_rights_shows_only_the_sub_reports_headers()
        ' The new user in group 2 has no row in any rights table. The expected block runs to the
        ' end of the output, so this user is listed last in Staff, after user 1.
        db.Execute("INSERT INTO SYS_User VALUES (3, 'carl', 2)")
        Dim lines = Render("T")
        ' Array.IndexOf finds this user's "»" line. Everything from there up to the footer must be
        ' headers and blank lines only, ending with the group's closing empty line.
        Assert.Equal(UserLines("carl", "ชื่อผู้ใช้ :  | ผู้มีสิทธิ์ | ", HeadersT).Append(""), lines.Skip(Array.IndexOf(lines, "» carl")).SkipLast(1))
    End Sub

    ''' <summary>
    ''' Each index gives a sub-report's position in HeadersT and in user 2's row array, which is
    ''' also its position within a user's block in the parent report.
    ''' </summary>
    <Theory>
    <InlineData(GetType(rpt_CompanyUserProgram), 0)>
    <InlineData(GetType(rpt_CompanyUserCompany), 1)>
    <InlineData(GetType(rpt_CompanyUsertypeEmproyee), 2)>
    <InlineData(GetType(rpt_CompanyUserLevelSee), 3)>
    <InlineData(GetType(rpt_CompanyUserCmb1), 4)>
    <InlineData(GetType(rpt_CompanyUserCmb2), 5)>
    <InlineData(GetType(rpt_CompanyUserCmb3), 6)>
    <InlineData(GetType(rpt_CompanyUserCmb4), 7)>
    <InlineData(GetType(rpt_CompanyUserCmb5), 8)>
    <InlineData(GetType(rpt_CompanyUserCmb6), 9)>
    <InlineData(GetType(rpt_CompanyUserCmb7), 10)>
    <InlineData(GetType(rpt_CompanyUserCmb8), 11)>
    <InlineData(GetType(rpt_CompanyUserCmb9), 12)>
    <InlineData(GetType(rpt_CompanyUserCmb10), 13)>
    <InlineData(GetType(rpt_CompanyUserEmployee), 14)>
    <InlineData(GetType(rpt_CompanyUserMaster), 15)>
    Public Sub Each_sub_report_on_its_own_lists_the_rows_of_its_Id_user(type As Type, index As Integer)
        ' One theory drives sixteen report types, so the report is Object and its members are
        ' reached by late binding.
        Dim report As Object = Activator.CreateInstance(type)
        report.ConfigReport = db.Config("T")
        ' User 2 owns exactly one row per table, so alone each sub-report shows an empty page
        ' header, its column header and that single row.
        report.ReportParameters("Id_user").Value = 2
        Assert.Equal({"", HeadersT(index), AnnaT(index)}, TestDatabase.Render(report)) ' the empty footers end it, trimmed by Render
    End Sub
End Class
