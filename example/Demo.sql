-- Demo data for a small company; run after src/Database/Schema.sql (SQLite).
-- Users: admin (all rights), somsri (some rights), guest (no rights at all).

-- The company profile (no logo stored: the reports keep their designer logo).
INSERT INTO SYS_CompanyProfile (Company_NameT, Company_NameE, Company_NameO, Logo) VALUES
('บริษัท ตัวอย่าง จำกัด', 'Sample Co., Ltd.', 'サンプル株式会社', NULL);

-- The captions of the ten organisation levels.
INSERT INTO SYS_CmbCaption (Cmb_No, CaptionT, CaptionE, CaptionO) VALUES
(1, 'สำนักงาน', 'Office', '事業所'),
(2, 'ฝ่าย', 'Division', '部門'),
(3, 'แผนก', 'Department', '部'),
(4, 'ส่วน', 'Section', '課'),
(5, 'หน่วย', 'Unit', '係'),
(6, 'กลุ่มงาน', 'Work group', '班'),
(7, 'ทีม', 'Team', 'チーム'),
(8, 'สายงาน', 'Line', 'ライン'),
(9, 'โครงการ', 'Project', 'プロジェクト'),
(10, 'ศูนย์ต้นทุน', 'Cost center', 'コストセンター');

-- Organisation units of each level.
INSERT INTO PNM_Cmb1 (Cmb1Code, Cmb1NameT, Cmb1NameE, Cmb1NameO) VALUES
('H01', 'สำนักงานใหญ่', 'Head Office', '本社'),
('H02', 'สำนักงานสาขา', 'Branch Office', '支社');
INSERT INTO PNM_Cmb2 (Cmb2Code, Cmb2NameT, Cmb2NameE, Cmb2NameO) VALUES
('D01', 'ฝ่ายบุคคล', 'Human Resources Division', '人事部門'),
('D02', 'ฝ่ายบัญชี', 'Accounting Division', '経理部門'),
('D03', 'ฝ่ายผลิต', 'Production Division', '製造部門'),
('D04', 'ฝ่ายขาย', 'Sales Division', '営業部門');
INSERT INTO PNM_Cmb3 (Cmb3Code, Cmb3NameT, Cmb3NameE, Cmb3NameO) VALUES
('P01', 'แผนกสรรหา', 'Recruitment Department', '採用部'),
('P02', 'แผนกเงินเดือน', 'Payroll Department', '給与部');
INSERT INTO PNM_Cmb4 (Cmb4Code, Cmb4NameT, Cmb4NameE, Cmb4NameO) VALUES
('S01', 'ส่วนงานบริการ', 'Service Section', 'サービス課'),
('S02', 'ส่วนงานเอกสาร', 'Document Section', '文書課');
INSERT INTO PNM_Cmb5 (Cmb5Code, Cmb5NameT, Cmb5NameE, Cmb5NameO) VALUES
('U01', 'หน่วยที่ 1', 'Unit 1', '第1係'),
('U02', 'หน่วยที่ 2', 'Unit 2', '第2係');
INSERT INTO PNM_Cmb6 (Cmb6Code, Cmb6NameT, Cmb6NameE, Cmb6NameO) VALUES
('G01', 'กลุ่มงาน A', 'Work group A', 'A班'),
('G02', 'กลุ่มงาน B', 'Work group B', 'B班');
INSERT INTO PNM_Cmb7 (Cmb7Code, Cmb7NameT, Cmb7NameE, Cmb7NameO) VALUES
('T01', 'ทีมเช้า', 'Morning team', '早番チーム'),
('T02', 'ทีมบ่าย', 'Afternoon team', '遅番チーム');
INSERT INTO PNM_Cmb8 (Cmb8Code, Cmb8NameT, Cmb8NameE, Cmb8NameO) VALUES
('L01', 'สายงานสนับสนุน', 'Support line', 'サポートライン'),
('L02', 'สายงานปฏิบัติการ', 'Operations line', '業務ライン');
INSERT INTO PNM_Cmb9 (Cmb9Code, Cmb9NameT, Cmb9NameE, Cmb9NameO) VALUES
('J01', 'โครงการพัฒนาระบบ', 'System development project', 'システム開発プロジェクト'),
('J02', 'โครงการฝึกอบรม', 'Training project', '研修プロジェクト');
INSERT INTO PNM_Cmb10 (Cmb10Code, Cmb10NameT, Cmb10NameE, Cmb10NameO) VALUES
('C100', 'ศูนย์ต้นทุน 100', 'Cost center 100', 'コストセンター100'),
('C200', 'ศูนย์ต้นทุน 200', 'Cost center 200', 'コストセンター200');

-- Two companies, each with its level-1 unit.
INSERT INTO PNM_Company (ID_Company, Company_Code, Company_NameT, Company_NameE, Company_NameO, Cmb1Code) VALUES
(1, 'COM01', 'บริษัท ตัวอย่าง จำกัด', 'Sample Co., Ltd.', 'サンプル株式会社', 'H01'),
(2, 'COM02', 'บริษัท ตัวอย่าง สาขา จำกัด', 'Sample Branch Co., Ltd.', 'サンプル支社株式会社', 'H02');

-- Employee types and levels.
INSERT INTO PNM_EmpType (EmpTypeCode, EmpTypeNameT, EmpTypeNameE, EmpTypeNameO) VALUES
('M', 'พนักงานรายเดือน', 'Monthly', '月給社員'),
('D', 'พนักงานรายวัน', 'Daily', '日給社員');
INSERT INTO PNM_Level (LevelCode, LevelT, LevelE, LevelO) VALUES
('L1', 'พนักงาน', 'Staff', '社員'),
('L2', 'หัวหน้างาน', 'Supervisor', '主任'),
('L3', 'ผู้จัดการ', 'Manager', '部長');

-- Employees.
INSERT INTO PNM_Person (PersonCode, InitialT, InitialE, InitialO, FnameT, FnameE, FnameO, LnameT, LnameE, LnameO) VALUES
('E0001', 'นาย', 'Mr.', '', 'สมชาย', 'Somchai', 'ソムチャイ', 'ใจดี', 'Jaidee', 'ジャイディー'),
('E0002', 'นางสาว', 'Ms.', '', 'สมศรี', 'Somsri', 'ソムシー', 'มีสุข', 'Meesuk', 'ミースック'),
('E0003', 'นาง', 'Mrs.', '', 'วิไล', 'Wilai', 'ウィライ', 'รักงาน', 'Rakngan', 'ラックガーン'),
('E0004', 'นาย', 'Mr.', '', 'ประเสริฐ', 'Prasert', 'プラスート', 'ศรีสวัสดิ์', 'Srisawat', 'シーサワット'),
('E0005', 'นางสาว', 'Ms.', '', 'กมลา', 'Kamala', 'カマラー', 'แก้วใส', 'Kaewsai', 'ケーオサイ'),
('E0006', 'นาย', 'Mr.', '', 'อนันต์', 'Anan', 'アナン', 'ทองดี', 'Thongdee', 'トーンディー'),
('E0007', 'นาง', 'Mrs.', '', 'สุดา', 'Suda', 'スダー', 'พรหมมา', 'Phromma', 'プロームマー'),
('E0008', 'นาย', 'Mr.', '', 'วีระ', 'Weera', 'ウィーラ', 'บุญมา', 'Boonma', 'ブンマー');

-- User groups and users.
INSERT INTO SYS_UserGroup (ID_Group, GroupName) VALUES
(1, 'Administrators'),
(2, 'HR Officers');
INSERT INTO SYS_User (ID_User, UserName, ID_Group) VALUES
(1, 'admin', 1),
(2, 'somsri', 2),
(3, 'guest', 2);

-- Programs and who may use them.
INSERT INTO SYS_Program (ID_Program, ProName) VALUES
(1, 'Person'),
(2, 'Time Attendance'),
(3, 'Payroll');
INSERT INTO SYS_UserProgram (ID_User, ID_Program) VALUES
(1, 1), (1, 2), (1, 3),
(2, 1), (2, 2);

-- What each user may see.
INSERT INTO SYS_UserCompany (ID_User, ID_Company) VALUES
(1, 1), (1, 2),
(2, 1);
INSERT INTO SYS_UserEmpType (ID_User, EmpTypeCode) VALUES
(1, 'D'), (1, 'M'),
(2, 'M');
INSERT INTO SYS_UserLevel (ID_User, LevelCode) VALUES
(1, 'L1'), (1, 'L2'), (1, 'L3'),
(2, 'L1'), (2, 'L2');
INSERT INTO SYS_UserCmb (ID_User, Cmb_No, CmbCode) VALUES
(1, 1, 'H01'), (1, 1, 'H02'),
(1, 2, 'D01'), (1, 2, 'D02'), (1, 2, 'D03'), (1, 2, 'D04'),
(1, 3, 'P01'), (1, 3, 'P02'),
(1, 4, 'S01'), (1, 4, 'S02'),
(1, 5, 'U01'), (1, 5, 'U02'),
(1, 6, 'G01'), (1, 6, 'G02'),
(1, 7, 'T01'), (1, 7, 'T02'),
(1, 8, 'L01'), (1, 8, 'L02'),
(1, 9, 'J01'), (1, 9, 'J02'),
(1, 10, 'C100'), (1, 10, 'C200'),
(2, 1, 'H01'),
(2, 2, 'D01'), (2, 2, 'D02'),
(2, 3, 'P01'),
(2, 4, 'S01'),
(2, 5, 'U01'),
(2, 6, 'G01'),
(2, 7, 'T01'),
(2, 8, 'L01'),
(2, 9, 'J01'),
(2, 10, 'C100');
INSERT INTO SYS_UserPerson (ID_User, PersonCode) VALUES
(1, 'E0001'), (1, 'E0002'), (1, 'E0003'), (1, 'E0004'),
(1, 'E0005'), (1, 'E0006'), (1, 'E0007'), (1, 'E0008'),
(2, 'E0002'), (2, 'E0003'), (2, 'E0005');

-- Master-data files and who may edit them.
INSERT INTO SYS_MasterFile (ID_Master, ProNameT, ProNameE, ProNameO) VALUES
(1, 'ข้อมูลบริษัท', 'Companies', '会社'),
(2, 'ข้อมูลพนักงาน', 'Employees', '社員'),
(3, 'ตำแหน่งงาน', 'Positions', '役職'),
(4, 'วันหยุด', 'Holidays', '休日');
INSERT INTO SYS_UserMaster (ID_User, ID_Master) VALUES
(1, 1), (1, 2), (1, 3), (1, 4),
(2, 2), (2, 4);

-- Menus of the three modules and the rights on them.
INSERT INTO SYS_Menu (Menu_Code, Menu_NameT, Menu_NameE, Menu_NameO, Module) VALUES
('P01', 'ทะเบียนพนักงาน', 'Employee register', '社員台帳', 'Person'),
('P02', 'ประวัติการทำงาน', 'Work history', '職歴', 'Person'),
('T01', 'กะการทำงาน', 'Work shifts', '勤務シフト', 'Time'),
('T02', 'บันทึกการลา', 'Leave records', '休暇記録', 'Time'),
('Y01', 'คำนวณเงินเดือน', 'Payroll calculation', '給与計算', 'Payroll'),
('Y02', 'สลิปเงินเดือน', 'Pay slips', '給与明細', 'Payroll');
INSERT INTO SYS_UserMenu (ID_User, Menu_Code, ckView, ckAdd, ckEdit, CkDel) VALUES
(1, 'P01', 1, 1, 1, 1), (1, 'P02', 1, 1, 1, 1),
(1, 'T01', 1, 1, 1, 1), (1, 'T02', 1, 1, 1, 1),
(1, 'Y01', 1, 1, 1, 1), (1, 'Y02', 1, 1, 1, 1),
(2, 'P01', 1, 1, 1, 0), (2, 'P02', 1, 0, 0, 0),
(2, 'T02', 1, 1, 0, 0);

-- Reports: those of the three modules, and the ISO numbers of this library's reports.
INSERT INTO SYS_Report (Report_Code, Report_NameT, Report_NameE, Report_NameO, ISO, Module) VALUES
('PR01', 'รายงานข้อมูลพนักงาน', 'Employee list', '社員一覧', NULL, 'Person'),
('PR02', 'รายงานพนักงานเข้าใหม่', 'New employees', '新入社員一覧', NULL, 'Person'),
('TR01', 'รายงานการมาทำงาน', 'Attendance report', '出勤報告', NULL, 'Time'),
('TR02', 'รายงานการลา', 'Leave report', '休暇報告', NULL, 'Time'),
('YR01', 'รายงานเงินเดือน', 'Payroll register', '給与台帳', NULL, 'Payroll'),
('YR02', 'รายงานภาษี', 'Tax report', '税金報告', NULL, 'Payroll'),
('R42', 'รายงานหน่วยงานระดับ 1', 'Level-1 units', '第1階層組織一覧', 'FM-R42-00', NULL),
('COMR_001', 'รายงานสิทธิ์ผู้ใช้', 'User rights', 'ユーザー権限一覧', 'FM-COMR-001-00', NULL),
('COMR_002', 'รายงานสิทธิ์การตั้งค่าระบบ', 'System configuration rights', 'システム設定権限一覧', 'FM-COMR-002-00', NULL),
('COMR_005', 'รายงานสายอนุมัติการลา', 'Leave approval chains', '休暇承認経路', 'FM-COMR-005-00', NULL),
('COMR_006', 'รายงานสายอนุมัติการทำงาน', 'Work approval chains', '勤務承認経路', 'FM-COMR-006-00', NULL),
('COMR_007', 'รายงานสายอนุมัติโอที', 'OT approval chains', '残業承認経路', 'FM-COMR-007-00', NULL),
('COMR_008', 'รายงานสายอนุมัติการฝึกอบรม', 'Training approval chains', '研修承認経路', 'FM-COMR-008-00', NULL),
('COMR_009', 'รายงานสายอนุมัติสวัสดิการ', 'Welfare approval chains', '福利厚生承認経路', 'FM-COMR-009-00', NULL),
('COMR_010', 'รายงานประวัติการแก้ไขผู้ใช้', 'User change log', 'ユーザー変更履歴', 'FM-COMR-010-00', NULL);
INSERT INTO SYS_UserReport (ID_User, Report_Code, View_Report, Print_Report, Export_Report) VALUES
(1, 'PR01', 1, 1, 1), (1, 'PR02', 1, 1, 1),
(1, 'TR01', 1, 1, 1), (1, 'TR02', 1, 1, 1),
(1, 'YR01', 1, 1, 1), (1, 'YR02', 1, 1, 1),
(2, 'PR01', 1, 1, 0), (2, 'TR02', 1, 0, 0);

-- Approval groups of each kind (1 to 6 approvers) and the level-2 units they cover.
INSERT INTO PNM_ApproveGroup (groupcode, Approve_Type, Company_Code, Person_1, Person_2, Person_3, Person_4, Person_5, Person_6) VALUES
('LV01', 'Leave', 'COM01', 'E0003', 'E0006', 'E0001', NULL, NULL, NULL),
('LV02', 'Leave', 'COM02', 'E0004', NULL, NULL, NULL, NULL, NULL),
('WK01', 'Work', 'COM01', 'E0002', 'E0003', 'E0004', 'E0005', 'E0006', 'E0001'),
('OT01', 'OT', 'COM01', 'E0007', 'E0001', NULL, NULL, NULL, NULL),
('TR01', 'Training', 'COM02', 'E0005', 'E0008', 'E0004', 'E0001', NULL, NULL),
('WF01', 'Welfare', 'COM01', 'E0002', 'E0003', 'E0007', 'E0006', 'E0001', NULL);
INSERT INTO PNM_ApproveGroupCmb (groupcode, CmbCode) VALUES
('LV01', 'D01'), ('LV01', 'D02'),
('LV02', 'D03'),
('WK01', 'D01'),
('OT01', 'D03'), ('OT01', 'D04'),
('TR01', 'D02'),
('WF01', 'D04');

-- Changes of user accounts.
INSERT INTO SYS_UserLog (ID_User_Log, LogDateTime, LogRemark, LogStatus, ID_User, User_1, CkConfigCompany, CkConfigWeb, CkConfigbyUserID, PasswordLock, WH_Person, Company_Code) VALUES
(1, '2024-01-15 09:30:00', 'สร้างผู้ใช้ใหม่', 'ADD', 2, 'admin', 1, 0, 1, 0, 'admin', 'COM01'),
(2, '2024-01-15 10:05:00', 'สร้างผู้ใช้ใหม่', 'ADD', 3, 'somsri', 0, 0, 0, 0, 'admin', 'COM01'),
(3, '2024-02-01 14:20:00', 'แก้ไขสิทธิ์', 'EDIT', 2, NULL, 1, 1, 1, 0, 'admin', 'COM01'),
(4, '2024-03-10 08:45:00', 'ล็อกรหัสผ่าน', 'EDIT', 3, NULL, 0, 0, 0, 1, 'admin', 'COM02');

-- Labels: the Thai designer text of every lbl… text box, in English (E) and Japanese (O).
INSERT INTO SYS_Label (LabelT, LabelE, LabelO) VALUES
('รหัสกลุ่มการอนุมัติ', 'Approval group', '承認グループ'),
('ผู้อนุมัติคนที่ 1', 'Approver 1', '第1承認者'),
('ผู้อนุมัติคนที่ 2', 'Approver 2', '第2承認者'),
('ผู้อนุมัติคนที่ 3', 'Approver 3', '第3承認者'),
('ผู้อนุมัติคนที่ 4', 'Approver 4', '第4承認者'),
('ผู้อนุมัติคนที่ 5', 'Approver 5', '第5承認者'),
('ผู้อนุมัติคนที่ 6', 'Approver 6', '第6承認者'),
('รหัสฝ่าย', 'Division code', '部門コード'),
('ชื่อฝ่าย', 'Division name', '部門名'),
('รหัส', 'Code', 'コード'),
('CMB1', 'Level 1', '第1階層'),
('CMB2', 'Level 2', '第2階層'),
('CMB3', 'Level 3', '第3階層'),
('CMB4', 'Level 4', '第4階層'),
('CMB5', 'Level 5', '第5階層'),
('CMB6', 'Level 6', '第6階層'),
('CMB7', 'Level 7', '第7階層'),
('CMB8', 'Level 8', '第8階層'),
('CMB9', 'Level 9', '第9階層'),
('CMB10', 'Level 10', '第10階層'),
('บริษัท', 'Company', '会社'),
('ชื่อพนักงาน', 'Employee name', '社員名'),
('กลุ่มผู้ใช้ :', 'User group :', 'ユーザーグループ：'),
('ผู้มีสิทธิ์', 'Rights', '権限'),
('ชื่อผู้ใช้ : ', 'User name : ', 'ユーザー名：'),
('ระดับพนักงาน (ที่มองเห็น)', 'Employee levels (visible)', '社員レベル（閲覧可）'),
('ลำดับ', 'No.', '番号'),
('แก้ไขเมื่อเวลา', 'Changed at', '変更日時'),
('ผู้แก้ไข', 'Changed by', '変更者'),
('กลุ่มผู้ใช้', 'User group', 'ユーザーグループ'),
('ชื่อผู้ใช้', 'User name', 'ユーザー名'),
('ACTION', 'Action', '操作'),
('ตั้งค่า', 'Set', '設定'),
('Lock', 'Lock', 'ロック'),
('แม่แบบ', 'Template', 'テンプレート'),
('บริษัทได้', 'Company', '会社'),
('Webได้', 'Web', 'Web'),
('ระบบได้', 'System', 'システム'),
('User', 'User', 'ユーザー'),
('Master', 'Master files', 'マスター'),
('โปรแกรม/เงินเดือน', 'Programs', 'プログラム'),
('ระบบเงินเดือน', 'Payroll', '給与システム'),
('ระบบทะเบียน', 'Personnel', '人事システム'),
('ระบบเวลา', 'Time attendance', '勤怠システム'),
('เมนูการใช้งาน', 'Menus', 'メニュー'),
('รหัสเมนู', 'Menu code', 'メニューコード'),
('ชื่อเมนู', 'Menu name', 'メニュー名'),
('View', 'View', '閲覧'),
('เพิ่ม', 'Add', '追加'),
('แก้ไข', 'Edit', '編集'),
('ลบ', 'Delete', '削除'),
('รายงาน', 'Reports', '帳票'),
('รหัสรายงาน', 'Report code', '帳票コード'),
('ชื่อรายงาน', 'Report name', '帳票名'),
('พิมพ์', 'Print', '印刷'),
('ส่งออกข้อมูล', 'Export', 'エクスポート'),
('ประเภทพนักงาน', 'Employee type', '社員区分'),
('ชือ (TH)', 'Name (Thai)', '名称（タイ語）'),
('ชื่อ (Eng)', 'Name (English)', '名称（英語）'),
('ชื่อ (Other)', 'Name (other)', '名称（その他）');
