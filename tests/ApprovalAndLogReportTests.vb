''' <summary>
''' Renders the five approval-group reports and the user-log report from a seeded SQLite database
''' and compares their text output line by line. Each instance builds its own database from the
''' inline data. The constructor then stores a ten-byte logo in the company profile, and Dispose
''' deletes the file. Approval inserts the approval groups for the requested kind before it creates
''' the report, so each theory case sees its own kind's groups plus G9, which belongs to another
''' kind. GroupLine builds the expected group-code line in the column order each report uses.
''' </summary>
Public Class ApprovalAndLogReportTests
    Implements IDisposable

    ''' <summary>
    ''' Units reach a group only through PNM_ApproveGroupCmb. G9 also carries D3, so a report that
    ''' ignored the kind would print it under company A. The log rows are inserted with IDs out of
    ''' time order, so the listing order shows the sort by change time.
    ''' </summary>
    Private ReadOnly db As New TestDatabase("
INSERT INTO SYS_Label VALUES ('รหัสกลุ่มการอนุมัติ', 'Group', NULL), ('ผู้อนุมัติคนที่ 1', 'Approver 1', NULL),
  ('ผู้อนุมัติคนที่ 2', 'Approver 2', NULL), ('ผู้อนุมัติคนที่ 3', 'Approver 3', NULL), ('ผู้อนุมัติคนที่ 4', 'Approver 4', NULL),
  ('ผู้อนุมัติคนที่ 5', 'Approver 5', NULL), ('ผู้อนุมัติคนที่ 6', 'Approver 6', NULL), ('รหัสฝ่าย', 'Unit code', NULL), ('ชื่อฝ่าย', 'Unit name', NULL);
INSERT INTO SYS_Report (Report_Code, ISO) VALUES ('COMR_005', 'ISO-Leave'), ('COMR_006', 'ISO-Work'), ('COMR_007', 'ISO-OT'),
  ('COMR_008', 'ISO-Training'), ('COMR_009', 'ISO-Welfare'), ('COMR_010', 'ISO-Log');
INSERT INTO SYS_CompanyProfile (Company_NameT, Company_NameE) VALUES ('บริษัท ทดสอบ', 'Test Co.');
INSERT INTO PNM_Person (PersonCode, InitialT, InitialE, FnameT, FnameE, LnameT, LnameE) VALUES
  ('P1', 'นาย', 'Mr.', 'หนึ่ง', 'One', 'ก', 'A'), ('P2', 'นาง', 'Mrs.', 'สอง', 'Two', 'ข', 'B'), ('P3', 'นาย', 'Mr.', 'สาม', 'Three', 'ค', 'C'),
  ('P4', 'นาง', 'Mrs.', 'สี่', 'Four', 'ง', 'D'), ('P5', 'นาย', 'Mr.', 'ห้า', 'Five', 'จ', 'E'), ('P6', 'นาง', 'Mrs.', 'หก', 'Six', 'ฉ', 'F');
INSERT INTO PNM_Cmb2 VALUES ('D1', 'บัญชี', 'Accounts', NULL), ('D2', 'บุคคล', 'Personnel', NULL), ('D3', 'ผลิต', 'Production', NULL);
INSERT INTO PNM_ApproveGroupCmb VALUES ('G1', 'D1'), ('G1', 'D2'), ('G2', 'D3'), ('G9', 'D3');
INSERT INTO SYS_UserGroup VALUES (1, 'Admins'), (2, 'Staff');
INSERT INTO SYS_User VALUES (1, 'anna', 1), (2, 'ben', 2);
INSERT INTO SYS_UserLog VALUES (1, '2024-03-05 09:15:00', 'new user', 'ADD', 2, 'anna', 1, 0, 1, 0, 'boss', 'B'),
  (2, '2024-01-09 08:30:00', 'reset', 'EDIT', 1, NULL, 0, 1, 0, 1, 'boss', 'A'),
  (3, '2024-03-05 14:07:00', 'locked', 'LOCK', 2, NULL, 0, 0, 0, 1, 'root', 'A');
")

    Public Sub New()
        ' The ten-byte logo differs in length from the 70-byte designer image, so the header's
        ' "[image N bytes]" shows which logo the report used.
        db.Execute("UPDATE SYS_CompanyProfile SET Logo = @p0", New Byte(9) {})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub

    ''' <summary>Each approval report with the kind of group it lists (PNM_ApproveGroup.Approve_Type).</summary>
    Public Shared ReadOnly Reports As New TheoryData(Of Type, String) From {
        {GetType(rpt_CompanyAppoveLeave), "Leave"}, {GetType(rpt_CompanyAppoveWork), "Work"}, {GetType(rpt_CompanyAppoveOT), "OT"},
        {GetType(rpt_CompanyAppoveTraining), "Training"}, {GetType(rpt_CompanyApproveWelfare), "Welfare"}}

    ''' <summary>
    ''' The report of type grouped per company, on two groups of kind (G1 of company A with six approvers and
    ''' units D1, D2; G2 of company B with two, unit D3) and G9 of another kind.
    ''' </summary>
    Private Function Approval(type As Type, kind As String, Optional lang As String = "T") As Object
        ' @p1 is Work when kind is Leave and Leave otherwise, so G9 is always of a different kind
        ' from the one under test. G2 names only two approvers, which leaves approver columns 3 to
        ' 6 empty.
        db.Execute("INSERT INTO PNM_ApproveGroup VALUES ('G1', @p0, 'A', 'P1', 'P2', 'P3', 'P4', 'P5', 'P6'),
                    ('G2', @p0, 'B', 'P6', 'P5', NULL, NULL, NULL, NULL), ('G9', @p1, 'A', 'P1', NULL, NULL, NULL, NULL, NULL)",
                   kind, If(kind = "Leave", "Work", "Leave"))
        Dim report As Object = Activator.CreateInstance(type)
        ' report is typed Object, so ConfigReport and GroupNameTree are set by late binding, and a
        ' report type without them fails only at run time.
        report.ConfigReport = db.Config(lang)
        report.GroupNameTree = "= Fields.Company_Code"
        Return report
    End Function

    ''' <summary>A group-code header: the code, then approvers 1 to 6 in the order the report's designer lists them.</summary>
    Private Shared Function GroupLine(type As Type, code As String, ParamArray approvers() As String) As String
        ' Welfare lists txt_P1 first; the other four list it after txt_P6.
        Dim cells = If(type Is GetType(rpt_CompanyApproveWelfare), approvers, approvers.Skip(1).Append(approvers(0)))
        ' For the four non-Welfare reports the first approver moves to the end. G2's list "นางหก
        ' ฉ", "นายห้า จ" and four empties becomes "G2 | นายห้า จ |  |  |  |  | นางหก ฉ".
        Return code & " | " & String.Join(" | ", cells)
    End Function

    <Theory>
    <MemberData(NameOf(Reports))>
    Public Sub An_approval_report_lists_its_kinds_groups_with_approvers_and_units_per_company(type As Type, kind As String)
        ' Render trims trailing line feeds, so the last element is the page footer, which is
        ' checked separately by pattern.
        Dim lines = TestDatabase.Render(Approval(type, kind))
        Dim labels = " | รหัสกลุ่มการอนุมัติ | ผู้อนุมัติคนที่ 1 | ผู้อนุมัติคนที่ 2 | ผู้อนุมัติคนที่ 3 | ผู้อนุมัติคนที่ 4 | ผู้อนุมัติคนที่ 5 | ผู้อนุมัติคนที่ 6 | รหัสฝ่าย | ชื่อฝ่าย"
        ' Per company the output is a "»" group line, the label row led by the company code, each
        ' group's "»" line, its approver line and its units, then two empty lines. G9 is absent
        ' because its kind differs.
        Assert.Equal({"Test report  | บริษัท ทดสอบ | [image 10 bytes]",
                      "» A", "A" & labels,
                      "» G1", GroupLine(type, "G1", "นายหนึ่ง ก", "นางสอง ข", "นายสาม ค", "นางสี่ ง", "นายห้า จ", "นางหก ฉ"),
                      "D1 | บัญชี", "D2 | บุคคล", "", "",
                      "» B", "B" & labels,
                      "» G2", GroupLine(type, "G2", "นางหก ฉ", "นายห้า จ", "", "", "", ""),
                      "D3 | ผลิต", "", ""}, lines.Take(lines.Length - 1))
        ' Only COMR_005 to COMR_009 carry ISO-Leave to ISO-Welfare, so each report must read its
        ' own SYS_Report row. The timestamp changes on every run, hence the pattern.
        Assert.Matches($"^ISO-{kind} \| 1/1 \| \d\d/\w{{3}}/\d{{4}} \d\d:\d\d:\d\d$", lines.Last())
    End Sub

    <Theory>
    <MemberData(NameOf(Reports))>
    Public Sub ShowLang_E_switches_the_company_labels_approvers_and_units(type As Type, kind As String)
        Dim lines = TestDatabase.Render(Approval(type, kind, "E"))
        ' In English, names are InitialE, FnameE and LnameE, and company and unit names come from
        ' their English columns.
        Assert.Equal({"Test report  | Test Co. | [image 10 bytes]",
                      "» A", "A | Group | Approver 1 | Approver 2 | Approver 3 | Approver 4 | Approver 5 | Approver 6 | Unit code | Unit name",
                      "» G1", GroupLine(type, "G1", "Mr.One A", "Mrs.Two B", "Mr.Three C", "Mrs.Four D", "Mr.Five E", "Mrs.Six F"),
                      "D1 | Accounts", "D2 | Personnel"}, lines.Take(7))
        ' Indexes 7 to 11 hold the empty lines and company B's group and label lines, so only G2's
        ' approver line and its unit are compared here.
        Assert.Equal({GroupLine(type, "G2", "Mrs.Six F", "Mr.Five E", "", "", "", ""), "D3 | Production"}, lines.Skip(12).Take(2))
    End Sub

    <Theory>
    <MemberData(NameOf(Reports))>
    Public Sub GroupCm1_NewPageAfter_puts_each_company_on_its_own_page(type As Type, kind As String)
        Dim report = Approval(type, kind)
        ' A page break after each company gives two pages of ten lines. The footer sits at index 9
        ' and at index 19. The second page opens with a form feed and repeats the page header.
        report.GroupCm1_NewPageAfter = True
        Dim lines = TestDatabase.Render(report)
        Assert.Equal(20, lines.Length)
        Assert.Equal("» A", lines(1))
        Assert.StartsWith($"ISO-{kind} | 1/2 | ", lines(9))
        Assert.Equal({vbFormFeed, "Test report  | บริษัท ทดสอบ | [image 10 bytes]", "» B"}, lines.Skip(10).Take(3))
        Assert.StartsWith($"ISO-{kind} | 2/2 | ", lines(19))
    End Sub

    <Theory>
    <MemberData(NameOf(Reports))>
    Public Sub A_company_profile_without_a_logo_keeps_the_designers_logo(type As Type, kind As String)
        ' Clearing the ten-byte logo stored in New must bring back the 70-byte image.
        db.Execute("UPDATE SYS_CompanyProfile SET Logo = NULL")
        Assert.Equal("Test report  | บริษัท ทดสอบ | [image 70 bytes]", TestDatabase.Render(Approval(type, kind))(0))
    End Sub

    <Fact>
    Public Sub The_user_log_lists_each_change_by_date_with_its_flags_as_check_boxes()
        ' With no grouping, the three log rows are sorted by change time: ID 2, then ID 1, then ID
        ' 3, which has a later time than ID 1 on the same day. The four flag columns print as
        ' check boxes, and a NULL name prints as an empty cell.
        Dim lines = TestDatabase.Render(New rpt_CompanyUserLog With {.ConfigReport = db.Config()})
        Assert.Equal({" | Test report | บริษัทได้ | แก้ไขเมื่อเวลา | ผู้แก้ไข | กลุ่มผู้ใช้ | ชื่อผู้ใช้ | ACTION | ตั้งค่า | ตั้งค่า | ตั้งค่า | Lock | แม่แบบ | ลำดับ | Webได้ | ระบบได้ | User",
                      "2 | reset | boss | Admins | anna | EDIT |  | [ ] | [x] | [ ] | [x] | 09/01/2024 08:30",
                      "1 | new user | boss | Staff | ben | ADD | anna | [x] | [ ] | [x] | [ ] | 05/03/2024 09:15",
                      "3 | locked | root | Staff | ben | LOCK |  | [ ] | [ ] | [ ] | [x] | 05/03/2024 14:07",
                      ""}, lines.Take(5))
        Assert.Matches("^ISO-Log \| 1/1 \| \d\d/\w{3}/\d{4} \d\d:\d\d:\d\d$", lines(5))
        ' Exactly six lines: header, three rows, one empty line and the footer, with no "»" group
        ' line.
        Assert.Equal(6, lines.Length)
    End Sub

    <Fact>
    Public Sub GroupNameTree_groups_the_user_log()
        ' Grouped by company, IDs 2 and 3 of company A come before ID 1 of company B, still in
        ' time order within A. Skip(1) and Length - 2 drop the page header and footer.
        Dim lines = TestDatabase.Render(New rpt_CompanyUserLog With {.ConfigReport = db.Config(), .GroupNameTree = "= Fields.Company_Code"})
        Assert.Equal({"» A", "2 | reset | boss | Admins | anna | EDIT |  | [ ] | [x] | [ ] | [x] | 09/01/2024 08:30",
                      "3 | locked | root | Staff | ben | LOCK |  | [ ] | [ ] | [ ] | [x] | 05/03/2024 14:07", "",
                      "» B", "1 | new user | boss | Staff | ben | ADD | anna | [x] | [ ] | [x] | [ ] | 05/03/2024 09:15", ""},
                     lines.Skip(1).Take(lines.Length - 2))
    End Sub
End Class
