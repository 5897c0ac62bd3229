''' <summary>
''' Renders the system-configuration rights report and checks every line in Thai and English. The
''' parent report lists each user and embeds a menu sub-report and a report sub-report for each of
''' three modules. The two seeded users' rights differ per module, so a swapped sub-report, box
''' column or user changes the expected text. The last theory renders each sub-report alone with its
''' Id_user parameter and matches the block it shows when embedded.
''' </summary>
Public Class SystemConfigReportTests
    Implements IDisposable

    ' Two users. Each module's sub-reports list ALL of its menus/reports (SYS_Menu, SYS_Report LEFT JOIN the
    ' user's rights, COALESCE(…, 0)): admin has no Payroll rights and somchai no Person rights, so those
    ' modules show their rows with empty boxes. The boxes of each report differ within a row or between rows,
    ' so a swapped column fails. COMR_002 has no Module, so it is listed nowhere (it only gives the ISO number).
    ' "View" has no SYS_Label row, so it keeps its designer text in English as well.
    Private ReadOnly db As New TestDatabase("
INSERT INTO SYS_Label (LabelT, LabelE) VALUES
('ระบบทะเบียน', 'Personnel'), ('ระบบเวลา', 'Time attendance'), ('ระบบเงินเดือน', 'Payroll'),
('เมนูการใช้งาน', 'Menus'), ('รหัสเมนู', 'Menu code'), ('ชื่อเมนู', 'Menu name'),
('เพิ่ม', 'Add'), ('แก้ไข', 'Edit'), ('ลบ', 'Delete'),
('รายงาน', 'Reports'), ('รหัสรายงาน', 'Report code'), ('ชื่อรายงาน', 'Report name'), ('พิมพ์', 'Print'), ('ส่งออกข้อมูล', 'Export');
INSERT INTO SYS_UserGroup VALUES (1, 'Admins'), (2, 'Staff');
INSERT INTO SYS_User VALUES (1, 'somchai', 2), (2, 'admin', 1);
INSERT INTO SYS_Menu (Menu_Code, Menu_NameT, Menu_NameE, Module) VALUES
('P01', 'ทะเบียนพนักงาน', 'Employee register', 'Person'), ('P02', 'ประวัติการทำงาน', 'Work history', 'Person'),
('T01', 'กะการทำงาน', 'Work shifts', 'Time'),
('Y01', 'คำนวณเงินเดือน', 'Payroll calculation', 'Payroll'), ('Y02', 'สลิปเงินเดือน', 'Pay slips', 'Payroll');
INSERT INTO SYS_Report (Report_Code, Report_NameT, Report_NameE, ISO, Module) VALUES
('PR01', 'รายงานข้อมูลพนักงาน', 'Employee list', NULL, 'Person'), ('PR02', 'รายงานพนักงานเข้าใหม่', 'New employees', NULL, 'Person'),
('TR01', 'รายงานการลา', 'Leave report', NULL, 'Time'),
('YR01', 'รายงานเงินเดือน', 'Payroll register', NULL, 'Payroll'), ('YR02', 'รายงานภาษี', 'Tax report', NULL, 'Payroll'),
('COMR_002', 'รายงานสิทธิ์การตั้งค่าระบบ', 'System configuration rights', 'FM-COMR-002', NULL);
INSERT INTO SYS_UserMenu (ID_User, Menu_Code, ckView, ckAdd, ckEdit, CkDel) VALUES
(2, 'P01', 1, 1, 0, 0), (2, 'P02', 1, 0, 1, 0), (2, 'T01', 0, 1, 0, 1),
(1, 'T01', 0, 0, 1, 1), (1, 'Y01', 0, 0, 1, 1), (1, 'Y02', 0, 1, 0, 1);
INSERT INTO SYS_UserReport (ID_User, Report_Code, View_Report, Print_Report, Export_Report) VALUES
(2, 'PR01', 1, 0, 0), (2, 'PR02', 0, 1, 0), (2, 'TR01', 0, 1, 1),
(1, 'TR01', 1, 1, 0), (1, 'YR01', 1, 1, 0), (1, 'YR02', 0, 1, 1);
")

    ''' <summary>
    ''' xUnit creates a new instance for each test, so each test gets and deletes its own database
    ''' file.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub

    ' A rendered row: menus "[Del] | code | name | [Edit] | [Add] | [View]",
    ' reports "code | name | [Export] | [Print] | [View]" (the detail items' order).

    <Fact>
    Public Sub Lists_each_users_rights_per_module_and_a_module_without_rights_with_all_its_rows_unchecked()
        ' The user with ID 2 is listed before ID 1, so the parent's order does not follow the user
        ' ID. Each user's block is a "»" line, a user-name line, then the six module blocks.
        Dim lines = TestDatabase.Render(New rpt_CompanyUserSystemConfig With {.ConfigReport = db.Config("T")})
        ' Worked example for ID 2 and P01, with ckView 1, ckAdd 1, ckEdit 0 and CkDel 0: the line
        ' reads "[ ] | P01 | name | [ ] | [x] | [x]". For TR01, with View 0, Print 1 and Export 1,
        ' it reads "TR01 | name | [x] | [x] | [ ]". Every module block ends with an indented empty
        ' line.
        Assert.Equal({
            "Test report",
            "  | กลุ่มผู้ใช้ :",
            "» admin",
            "ชื่อผู้ใช้ :  | admin",
            "  ระบบทะเบียน | เมนูการใช้งาน | รหัสเมนู | ชื่อเมนู | View | เพิ่ม | แก้ไข | ลบ",
            "  [ ] | P01 | ทะเบียนพนักงาน | [ ] | [x] | [x]",
            "  [ ] | P02 | ประวัติการทำงาน | [x] | [ ] | [x]",
            "  ",
            "  รายงาน | รหัสรายงาน | ชื่อรายงาน | View | พิมพ์ | ส่งออกข้อมูล",
            "  PR01 | รายงานข้อมูลพนักงาน | [ ] | [ ] | [x]",
            "  PR02 | รายงานพนักงานเข้าใหม่ | [ ] | [x] | [ ]",
            "  ",
            "  ระบบเวลา | เมนูการใช้งาน | รหัสเมนู | ชื่อเมนู | View | เพิ่ม | แก้ไข | ลบ",
            "  [x] | T01 | กะการทำงาน | [ ] | [x] | [ ]",
            "  ",
            "  รายงาน | รหัสรายงาน | ชื่อรายงาน | View | พิมพ์ | ส่งออกข้อมูล",
            "  TR01 | รายงานการลา | [x] | [x] | [ ]",
            "  ",
            "  ระบบเงินเดือน | เมนูการใช้งาน | รหัสเมนู | ชื่อเมนู | View | เพิ่ม | แก้ไข | ลบ",
            "  [ ] | Y01 | คำนวณเงินเดือน | [ ] | [ ] | [ ]",
            "  [ ] | Y02 | สลิปเงินเดือน | [ ] | [ ] | [ ]",
            "  ",
            "  รายงาน | รหัสรายงาน | ชื่อรายงาน | View | พิมพ์ | ส่งออกข้อมูล",
            "  YR01 | รายงานเงินเดือน | [ ] | [ ] | [ ]",
            "  YR02 | รายงานภาษี | [ ] | [ ] | [ ]",
            "  ",
            "» somchai",
            "ชื่อผู้ใช้ :  | somchai",
            "  ระบบทะเบียน | เมนูการใช้งาน | รหัสเมนู | ชื่อเมนู | View | เพิ่ม | แก้ไข | ลบ",
            "  [ ] | P01 | ทะเบียนพนักงาน | [ ] | [ ] | [ ]",
            "  [ ] | P02 | ประวัติการทำงาน | [ ] | [ ] | [ ]",
            "  ",
            "  รายงาน | รหัสรายงาน | ชื่อรายงาน | View | พิมพ์ | ส่งออกข้อมูล",
            "  PR01 | รายงานข้อมูลพนักงาน | [ ] | [ ] | [ ]",
            "  PR02 | รายงานพนักงานเข้าใหม่ | [ ] | [ ] | [ ]",
            "  ",
            "  ระบบเวลา | เมนูการใช้งาน | รหัสเมนู | ชื่อเมนู | View | เพิ่ม | แก้ไข | ลบ",
            "  [x] | T01 | กะการทำงาน | [x] | [ ] | [ ]",
            "  ",
            "  รายงาน | รหัสรายงาน | ชื่อรายงาน | View | พิมพ์ | ส่งออกข้อมูล",
            "  TR01 | รายงานการลา | [ ] | [x] | [x]",
            "  ",
            "  ระบบเงินเดือน | เมนูการใช้งาน | รหัสเมนู | ชื่อเมนู | View | เพิ่ม | แก้ไข | ลบ",
            "  [x] | Y01 | คำนวณเงินเดือน | [x] | [ ] | [ ]",
            "  [x] | Y02 | สลิปเงินเดือน | [ ] | [x] | [ ]",
            "  ",
            "  รายงาน | รหัสรายงาน | ชื่อรายงาน | View | พิมพ์ | ส่งออกข้อมูล",
            "  YR01 | รายงานเงินเดือน | [ ] | [x] | [x]",
            "  YR02 | รายงานภาษี | [x] | [x] | [ ]",
            "  ",
            ""}, lines.Take(lines.Length - 1))
        ' This footer runs timestamp, page count, then ISO number, the reverse of the approval and
        ' master reports' footers.
        Assert.Matches("^\d\d/\w{3}/\d{4} \d\d:\d\d:\d\d \| 1/1 \| FM-COMR-002$", lines.Last())
    End Sub

    ' The sub-reports share the parent's ConfigReport, so they switch to English labels and names; the
    ' parent's own captions are not "lbl" boxes and stay Thai.
    <Fact>
    Public Sub In_English_the_subreports_show_English_labels_and_names_with_the_same_boxes()
        ' Line for line, this output matches the Thai test except for texts. Together the two
        ' tests show that the language picks label and name columns and leaves every check box
        ' unchanged.
        Dim lines = TestDatabase.Render(New rpt_CompanyUserSystemConfig With {.ConfigReport = db.Config("E")})
        ' Menu and report names come from the English columns, for example P01 as Employee
        ' register and YR02 as Tax report. Module and column headers come from LabelE.
        Assert.Equal({
            "Test report",
            "  | กลุ่มผู้ใช้ :",
            "» admin",
            "ชื่อผู้ใช้ :  | admin",
            "  Personnel | Menus | Menu code | Menu name | View | Add | Edit | Delete",
            "  [ ] | P01 | Employee register | [ ] | [x] | [x]",
            "  [ ] | P02 | Work history | [x] | [ ] | [x]",
            "  ",
            "  Reports | Report code | Report name | View | Print | Export",
            "  PR01 | Employee list | [ ] | [ ] | [x]",
            "  PR02 | New employees | [ ] | [x] | [ ]",
            "  ",
            "  Time attendance | Menus | Menu code | Menu name | View | Add | Edit | Delete",
            "  [x] | T01 | Work shifts | [ ] | [x] | [ ]",
            "  ",
            "  Reports | Report code | Report name | View | Print | Export",
            "  TR01 | Leave report | [x] | [x] | [ ]",
            "  ",
            "  Payroll | Menus | Menu code | Menu name | View | Add | Edit | Delete",
            "  [ ] | Y01 | Payroll calculation | [ ] | [ ] | [ ]",
            "  [ ] | Y02 | Pay slips | [ ] | [ ] | [ ]",
            "  ",
            "  Reports | Report code | Report name | View | Print | Export",
            "  YR01 | Payroll register | [ ] | [ ] | [ ]",
            "  YR02 | Tax report | [ ] | [ ] | [ ]",
            "  ",
            "» somchai",
            "ชื่อผู้ใช้ :  | somchai",
            "  Personnel | Menus | Menu code | Menu name | View | Add | Edit | Delete",
            "  [ ] | P01 | Employee register | [ ] | [ ] | [ ]",
            "  [ ] | P02 | Work history | [ ] | [ ] | [ ]",
            "  ",
            "  Reports | Report code | Report name | View | Print | Export",
            "  PR01 | Employee list | [ ] | [ ] | [ ]",
            "  PR02 | New employees | [ ] | [ ] | [ ]",
            "  ",
            "  Time attendance | Menus | Menu code | Menu name | View | Add | Edit | Delete",
            "  [x] | T01 | Work shifts | [x] | [ ] | [ ]",
            "  ",
            "  Reports | Report code | Report name | View | Print | Export",
            "  TR01 | Leave report | [ ] | [x] | [x]",
            "  ",
            "  Payroll | Menus | Menu code | Menu name | View | Add | Edit | Delete",
            "  [x] | Y01 | Payroll calculation | [x] | [ ] | [ ]",
            "  [x] | Y02 | Pay slips | [ ] | [x] | [ ]",
            "  ",
            "  Reports | Report code | Report name | View | Print | Export",
            "  YR01 | Payroll register | [ ] | [x] | [x]",
            "  YR02 | Tax report | [x] | [x] | [ ]",
            "  ",
            ""}, lines.Take(lines.Length - 1))
    End Sub

    ' Rendered on its own, a sub-report reads the user set in ReportParameters("Id_user").
    <Theory>
    <InlineData(GetType(rpt_CompanyUserSystemConfigPerson), 2, New String() {
        "ระบบทะเบียน | เมนูการใช้งาน | รหัสเมนู | ชื่อเมนู | View | เพิ่ม | แก้ไข | ลบ",
        "[ ] | P01 | ทะเบียนพนักงาน | [ ] | [x] | [x]",
        "[ ] | P02 | ประวัติการทำงาน | [x] | [ ] | [x]"})>
    <InlineData(GetType(rpt_CompanyUserSystemConfigPersonReport), 2, New String() {
        "รายงาน | รหัสรายงาน | ชื่อรายงาน | View | พิมพ์ | ส่งออกข้อมูล",
        "PR01 | รายงานข้อมูลพนักงาน | [ ] | [ ] | [x]",
        "PR02 | รายงานพนักงานเข้าใหม่ | [ ] | [x] | [ ]"})>
    <InlineData(GetType(rpt_CompanyUserSystemConfigTime), 1, New String() {
        "ระบบเวลา | เมนูการใช้งาน | รหัสเมนู | ชื่อเมนู | View | เพิ่ม | แก้ไข | ลบ",
        "[x] | T01 | กะการทำงาน | [x] | [ ] | [ ]"})>
    <InlineData(GetType(rpt_CompanyUserSystemConfigTimeReport), 2, New String() {
        "รายงาน | รหัสรายงาน | ชื่อรายงาน | View | พิมพ์ | ส่งออกข้อมูล",
        "TR01 | รายงานการลา | [x] | [x] | [ ]"})>
    <InlineData(GetType(rpt_CompanyUserSystemConfigPayroll), 1, New String() {
        "ระบบเงินเดือน | เมนูการใช้งาน | รหัสเมนู | ชื่อเมนู | View | เพิ่ม | แก้ไข | ลบ",
        "[x] | Y01 | คำนวณเงินเดือน | [x] | [ ] | [ ]",
        "[x] | Y02 | สลิปเงินเดือน | [ ] | [x] | [ ]"})>
    <InlineData(GetType(rpt_CompanyUserSystemConfigPayrollReport), 1, New String() {
        "รายงาน | รหัสรายงาน | ชื่อรายงาน | View | พิมพ์ | ส่งออกข้อมูล",
        "YR01 | รายงานเงินเดือน | [ ] | [x] | [x]",
        "YR02 | รายงานภาษี | [x] | [x] | [ ]"})>
    Public Sub A_subreport_rendered_alone_lists_the_rights_of_the_user_in_its_Id_user_parameter(type As Type, idUser As Integer, expected As String())
        ' One theory drives six sub-report types through Object and late binding, so a type
        ' lacking ConfigReport or the Id_user parameter fails only at run time.
        Dim report As Object = Activator.CreateInstance(type)
        ' Alone, a sub-report still needs its own ConfigReport for the connection and labels that
        ' the parent otherwise passes down.
        report.ConfigReport = db.Config("T")
        ' ID 2 is used for the Person blocks and the Time report block, and ID 1 for the Time
        ' menus and both Payroll blocks. Each expected block then equals lines of the full report
        ' without their two-space indent, for example the Time menu line "[x] | T01 | name | [x] |
        ' [ ] | [ ]" from ID 1's Del 1 and Edit 1.
        report.ReportParameters("Id_user").Value = idUser
        ' The empty page header, then the group header and the rows (the empty footers are trimmed).
        Assert.Equal({""}.Concat(expected), TestDatabase.Render(report))
    End Sub
End Class
