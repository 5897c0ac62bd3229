-- The database the reports and VELSANIA_Function read. Plain SQL that SQLite and SQL Server both take.
-- PNM_ tables hold master data; SYS_ tables hold users, rights and settings.

-- Labels: a label is found by its Thai text (LabelT) and shown in English (LabelE) or the other language (LabelO).
CREATE TABLE SYS_Label (
    LabelT NVARCHAR(200) NOT NULL PRIMARY KEY,
    LabelE NVARCHAR(200),
    LabelO NVARCHAR(200)
);

-- Reports, with their ISO document number (GET_ISO) and, for the reports of the Person, Time and
-- Payroll modules, their module (the report list of rpt_CompanyUserSystemConfig*Report).
CREATE TABLE SYS_Report (
    Report_Code NVARCHAR(20) NOT NULL PRIMARY KEY,
    Report_NameT NVARCHAR(200),
    Report_NameE NVARCHAR(200),
    Report_NameO NVARCHAR(200),
    ISO NVARCHAR(50),
    Module NVARCHAR(20)
);

-- The company profile: one row, the company's name in T/E/O and its logo.
CREATE TABLE SYS_CompanyProfile (
    Company_NameT NVARCHAR(200),
    Company_NameE NVARCHAR(200),
    Company_NameO NVARCHAR(200),
    Logo IMAGE
);

-- The captions of the ten organisation levels Cmb1 to Cmb10.
CREATE TABLE SYS_CmbCaption (
    Cmb_No INTEGER NOT NULL PRIMARY KEY,
    CaptionT NVARCHAR(100),
    CaptionE NVARCHAR(100),
    CaptionO NVARCHAR(100)
);

-- Organisation level 1 (read by rpt_Master's given SQL).
CREATE TABLE PNM_Cmb1 (
    Cmb1Code NVARCHAR(20) NOT NULL PRIMARY KEY,
    Cmb1NameT NVARCHAR(200),
    Cmb1NameE NVARCHAR(200),
    Cmb1NameO NVARCHAR(200)
);

-- User groups.
CREATE TABLE SYS_UserGroup (
    ID_Group INTEGER NOT NULL PRIMARY KEY,
    GroupName NVARCHAR(100)
);

-- Users, each in one user group.
CREATE TABLE SYS_User (
    ID_User INTEGER NOT NULL PRIMARY KEY,
    UserName NVARCHAR(50),
    ID_Group INTEGER
);

-- Programs (modules) of the HR system.
CREATE TABLE SYS_Program (
    ID_Program INTEGER NOT NULL PRIMARY KEY,
    ProName NVARCHAR(100)
);

-- The programs a user may use.
CREATE TABLE SYS_UserProgram (
    ID_User INTEGER NOT NULL,
    ID_Program INTEGER NOT NULL,
    PRIMARY KEY (ID_User, ID_Program)
);

-- Companies; Cmb1Code is the company's organisation unit of level 1 (PNM_Cmb1).
CREATE TABLE PNM_Company (
    ID_Company INTEGER NOT NULL PRIMARY KEY,
    Company_Code NVARCHAR(20),
    Company_NameT NVARCHAR(200),
    Company_NameE NVARCHAR(200),
    Company_NameO NVARCHAR(200),
    Cmb1Code NVARCHAR(20)
);

-- The companies a user may see.
CREATE TABLE SYS_UserCompany (
    ID_User INTEGER NOT NULL,
    ID_Company INTEGER NOT NULL,
    PRIMARY KEY (ID_User, ID_Company)
);

-- Employee types.
CREATE TABLE PNM_EmpType (
    EmpTypeCode NVARCHAR(20) NOT NULL PRIMARY KEY,
    EmpTypeNameT NVARCHAR(200),
    EmpTypeNameE NVARCHAR(200),
    EmpTypeNameO NVARCHAR(200)
);

-- The employee types a user may see.
CREATE TABLE SYS_UserEmpType (
    ID_User INTEGER NOT NULL,
    EmpTypeCode NVARCHAR(20) NOT NULL,
    PRIMARY KEY (ID_User, EmpTypeCode)
);

-- Employee levels.
CREATE TABLE PNM_Level (
    LevelCode NVARCHAR(20) NOT NULL PRIMARY KEY,
    LevelT NVARCHAR(200),
    LevelE NVARCHAR(200),
    LevelO NVARCHAR(200)
);

-- The employee levels a user may see.
CREATE TABLE SYS_UserLevel (
    ID_User INTEGER NOT NULL,
    LevelCode NVARCHAR(20) NOT NULL,
    PRIMARY KEY (ID_User, LevelCode)
);

-- Organisation level 2.
CREATE TABLE PNM_Cmb2 (
    Cmb2Code NVARCHAR(20) NOT NULL PRIMARY KEY,
    Cmb2NameT NVARCHAR(200),
    Cmb2NameE NVARCHAR(200),
    Cmb2NameO NVARCHAR(200)
);

-- Organisation level 3.
CREATE TABLE PNM_Cmb3 (
    Cmb3Code NVARCHAR(20) NOT NULL PRIMARY KEY,
    Cmb3NameT NVARCHAR(200),
    Cmb3NameE NVARCHAR(200),
    Cmb3NameO NVARCHAR(200)
);

-- Organisation level 4.
CREATE TABLE PNM_Cmb4 (
    Cmb4Code NVARCHAR(20) NOT NULL PRIMARY KEY,
    Cmb4NameT NVARCHAR(200),
    Cmb4NameE NVARCHAR(200),
    Cmb4NameO NVARCHAR(200)
);

-- Organisation level 5.
CREATE TABLE PNM_Cmb5 (
    Cmb5Code NVARCHAR(20) NOT NULL PRIMARY KEY,
    Cmb5NameT NVARCHAR(200),
    Cmb5NameE NVARCHAR(200),
    Cmb5NameO NVARCHAR(200)
);

-- Organisation level 6.
CREATE TABLE PNM_Cmb6 (
    Cmb6Code NVARCHAR(20) NOT NULL PRIMARY KEY,
    Cmb6NameT NVARCHAR(200),
    Cmb6NameE NVARCHAR(200),
    Cmb6NameO NVARCHAR(200)
);

-- Organisation level 7.
CREATE TABLE PNM_Cmb7 (
    Cmb7Code NVARCHAR(20) NOT NULL PRIMARY KEY,
    Cmb7NameT NVARCHAR(200),
    Cmb7NameE NVARCHAR(200),
    Cmb7NameO NVARCHAR(200)
);

-- Organisation level 8.
CREATE TABLE PNM_Cmb8 (
    Cmb8Code NVARCHAR(20) NOT NULL PRIMARY KEY,
    Cmb8NameT NVARCHAR(200),
    Cmb8NameE NVARCHAR(200),
    Cmb8NameO NVARCHAR(200)
);

-- Organisation level 9.
CREATE TABLE PNM_Cmb9 (
    Cmb9Code NVARCHAR(20) NOT NULL PRIMARY KEY,
    Cmb9NameT NVARCHAR(200),
    Cmb9NameE NVARCHAR(200),
    Cmb9NameO NVARCHAR(200)
);

-- Organisation level 10.
CREATE TABLE PNM_Cmb10 (
    Cmb10Code NVARCHAR(20) NOT NULL PRIMARY KEY,
    Cmb10NameT NVARCHAR(200),
    Cmb10NameE NVARCHAR(200),
    Cmb10NameO NVARCHAR(200)
);

-- The organisation units a user may see: CmbCode is a unit of level Cmb_No (1 to 10, PNM_Cmb1 to PNM_Cmb10).
CREATE TABLE SYS_UserCmb (
    ID_User INTEGER NOT NULL,
    Cmb_No INTEGER NOT NULL,
    CmbCode NVARCHAR(20) NOT NULL,
    PRIMARY KEY (ID_User, Cmb_No, CmbCode)
);

-- Employees: title (Initial), first and last name in T/E/O.
CREATE TABLE PNM_Person (
    PersonCode NVARCHAR(20) NOT NULL PRIMARY KEY,
    InitialT NVARCHAR(50),
    InitialE NVARCHAR(50),
    InitialO NVARCHAR(50),
    FnameT NVARCHAR(100),
    FnameE NVARCHAR(100),
    FnameO NVARCHAR(100),
    LnameT NVARCHAR(100),
    LnameE NVARCHAR(100),
    LnameO NVARCHAR(100)
);

-- The employees a user may see.
CREATE TABLE SYS_UserPerson (
    ID_User INTEGER NOT NULL,
    PersonCode NVARCHAR(20) NOT NULL,
    PRIMARY KEY (ID_User, PersonCode)
);

-- Master-data files.
CREATE TABLE SYS_MasterFile (
    ID_Master INTEGER NOT NULL PRIMARY KEY,
    ProNameT NVARCHAR(200),
    ProNameE NVARCHAR(200),
    ProNameO NVARCHAR(200)
);

-- The master-data files a user may edit.
CREATE TABLE SYS_UserMaster (
    ID_User INTEGER NOT NULL,
    ID_Master INTEGER NOT NULL,
    PRIMARY KEY (ID_User, ID_Master)
);

-- Menus of the modules; Module is 'Person', 'Time' or 'Payroll'.
CREATE TABLE SYS_Menu (
    Menu_Code NVARCHAR(20) NOT NULL PRIMARY KEY,
    Menu_NameT NVARCHAR(200),
    Menu_NameE NVARCHAR(200),
    Menu_NameO NVARCHAR(200),
    Module NVARCHAR(20)
);

-- A user's rights on a menu (0/1).
CREATE TABLE SYS_UserMenu (
    ID_User INTEGER NOT NULL,
    Menu_Code NVARCHAR(20) NOT NULL,
    ckView INTEGER NOT NULL DEFAULT 0,
    ckAdd INTEGER NOT NULL DEFAULT 0,
    ckEdit INTEGER NOT NULL DEFAULT 0,
    CkDel INTEGER NOT NULL DEFAULT 0,
    PRIMARY KEY (ID_User, Menu_Code)
);

-- A user's rights on a report of SYS_Report (0/1).
CREATE TABLE SYS_UserReport (
    ID_User INTEGER NOT NULL,
    Report_Code NVARCHAR(20) NOT NULL,
    View_Report INTEGER NOT NULL DEFAULT 0,
    Print_Report INTEGER NOT NULL DEFAULT 0,
    Export_Report INTEGER NOT NULL DEFAULT 0,
    PRIMARY KEY (ID_User, Report_Code)
);

-- Approval groups: Approve_Type is 'Leave', 'Work', 'OT', 'Training' or 'Welfare'; Person_1 to
-- Person_6 are the approvers in order (PersonCode), NULL past the last.
CREATE TABLE PNM_ApproveGroup (
    groupcode NVARCHAR(20) NOT NULL PRIMARY KEY,
    Approve_Type NVARCHAR(20) NOT NULL,
    Company_Code NVARCHAR(20),
    Person_1 NVARCHAR(20),
    Person_2 NVARCHAR(20),
    Person_3 NVARCHAR(20),
    Person_4 NVARCHAR(20),
    Person_5 NVARCHAR(20),
    Person_6 NVARCHAR(20)
);

-- The organisation units (level 2, PNM_Cmb2) that an approval group covers.
CREATE TABLE PNM_ApproveGroupCmb (
    groupcode NVARCHAR(20) NOT NULL,
    CmbCode NVARCHAR(20) NOT NULL,
    PRIMARY KEY (groupcode, CmbCode)
);

-- Changes of user accounts: User_1 is the template user, WH_Person who made the change, the Ck
-- columns and PasswordLock are flags (0/1).
CREATE TABLE SYS_UserLog (
    ID_User_Log INTEGER NOT NULL PRIMARY KEY,
    LogDateTime DATETIME,
    LogRemark NVARCHAR(200),
    LogStatus NVARCHAR(20),
    ID_User INTEGER,
    User_1 NVARCHAR(50),
    CkConfigCompany INTEGER NOT NULL DEFAULT 0,
    CkConfigWeb INTEGER NOT NULL DEFAULT 0,
    CkConfigbyUserID INTEGER NOT NULL DEFAULT 0,
    PasswordLock INTEGER NOT NULL DEFAULT 0,
    WH_Person NVARCHAR(50),
    Company_Code NVARCHAR(20)
);
