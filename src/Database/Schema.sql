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
