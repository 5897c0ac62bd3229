Imports Telerik.Reporting

''' <summary>
''' xUnit tests of the report configuration helpers, each run against the seeded in-memory
''' TestDatabase; xUnit builds a fresh instance per test, so every test gets its own database,
''' released in Dispose.
''' </summary>
Public Class VELSANIA_FunctionTests
    Implements IDisposable

    ''' <summary>
    ''' Labels are keyed by their Thai text, with English and Lao columns after it; the company row
    ''' deliberately leaves Logo unset, which the logo test relies on.
    ''' </summary>
    Private ReadOnly db As New TestDatabase("
INSERT INTO SYS_Label VALUES ('รหัส', 'Code', 'ລະຫັດ');
INSERT INTO SYS_Label VALUES ('ชื่อผู้ใช้ : ', 'User name : ', 'ຊື່ຜູ້ໃຊ້ : ');
INSERT INTO SYS_Report (Report_Code, ISO) VALUES ('R42', 'FM-HR-042');
INSERT INTO SYS_CompanyProfile (Company_NameT, Company_NameE, Company_NameO) VALUES ('บริษัท ทดสอบ', 'Test Co.', 'ບໍລິສັດ ທົດສອບ');
INSERT INTO SYS_CmbCaption VALUES (3, 'แผนก', 'Section', 'ພະແນກ');
")

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub

    <Theory>
    <InlineData("E", "User name : ")>
    <InlineData("O", "ຊື່ຜູ້ໃຊ້ : ")>
    Public Sub Label_Text_finds_the_label_by_its_Thai_text(lang As String, expected As String)
        ' The Thai text is the lookup key, and the language code picks the column returned.
        Assert.Equal(expected, db.Config(lang).Label_Text(New TextBox With {.Value = "ชื่อผู้ใช้ : "}))
    End Sub

    <Fact>
    Public Sub Label_Text_takes_the_text_inside_a_quoted_literal()
        ' The VB literal yields = "รหัส"; the leading equals sign and quotes are stripped before
        ' the lookup.
        Assert.Equal("Code", db.Config("E").Label_Text(New TextBox With {.Value = "= ""รหัส"""}))
    End Sub

    <Fact>
    Public Sub Label_Text_throws_for_a_text_the_table_lacks()
        ' No SYS_Label row has this Thai text, so the lookup fails instead of echoing it back.
        Assert.ThrowsAny(Of Exception)(Function() db.Config("E").Label_Text(New TextBox With {.Value = "ไม่มี"}))
    End Sub

    <Fact>
    Public Sub ChangName_switches_every_T_field_to_ShowLang()
        Dim config = db.Config("E")
        Dim unit As New TextBox With {.Value = "= Fields.Cmb2NameT"}
        config.ChangNameCompany(unit)
        Assert.Equal("= Fields.Cmb2NameE", unit.Value)

        Dim person As New TextBox With {.Value = "= Fields.InitialT+ Fields.FnameT+'  '+ Fields.LnameT"}
        ' Every T-suffixed field becomes O, while the quoted spacer between fields is left
        ' untouched.
        db.Config("O").ChangNamePerson(person)
        Assert.Equal("= Fields.InitialO+ Fields.FnameO+'  '+ Fields.LnameO", person.Value)
    End Sub

    <Fact>
    Public Sub Cmb_caption_comes_in_ShowLang()
        Assert.Equal("Section", db.Config("E").Cmb3Name)
        Assert.Equal("แผนก", db.Config("T").Cmb3Name)
    End Sub

    <Fact>
    Public Sub GET_ISO_gives_the_number_or_blank()
        Dim config = db.Config()
        Assert.Equal("FM-HR-042", config.GET_ISO("R42"))
        ' An unknown report code gives an empty string, not an exception.
        Assert.Equal("", config.GET_ISO("COMR_404"))
    End Sub

    <Fact>
    Public Sub LoadCompanyName_comes_in_ShowLang()
        Assert.Equal("Test Co.", db.Config("E").LoadCompanyName)
        Assert.Equal("ບໍລິສັດ ທົດສອບ", db.Config("O").LoadCompanyName)
    End Sub

    <Fact>
    Public Sub LogoCompany_gives_the_stored_logo_and_throws_without_one()
        Dim config = db.Config()
        ' Logo is still empty here, so reading it throws; the same config then sees the update, so
        ' the logo is read on each access.
        Assert.ThrowsAny(Of Exception)(Function() config.LogoCompany)
        db.Execute("UPDATE SYS_CompanyProfile SET Logo = @p0", New Byte() {1, 2, 3})
        Assert.Equal(New Byte() {1, 2, 3}, config.LogoCompany)
    End Sub
End Class
