Imports System.Text.RegularExpressions

''' <summary>
''' Every report's ConfigReport: the connection, the language and the title, and the lookups of company name,
''' logo, ISO number, labels and Cmb captions in that language. Each lookup is parameterised SQL on
''' SQL_Connection through the provider factory registered as System.Data.SqlClient.
''' </summary>
Public Class VELSANIA_Function
    Public SQL_Connection As String = My.MySettings.Default.Cyberhrmtest2
    ''' <summary>"T" Thai (the designer text), "E" English, "O" the other language.</summary>
    Public ShowLang As String = "T"
    Public ReportName As String

    Private Const InLang As String = "CASE UPPER(@Lang) WHEN 'E' THEN {0}E WHEN 'O' THEN {0}O ELSE {0}T END"

    Private Function Lookup(sql As String, ParamArray parameters() As Object) As Object
        Dim factory = DbProviderFactories.GetFactory("System.Data.SqlClient")
        Using connection = factory.CreateConnection()
            connection.ConnectionString = SQL_Connection
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = sql
                For i = 0 To parameters.Length - 1 Step 2
                    Dim parameter = command.CreateParameter()
                    parameter.ParameterName = parameters(i)
                    parameter.Value = parameters(i + 1)
                    command.Parameters.Add(parameter)
                Next
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>The company's name in ShowLang, from the company-profile row.</summary>
    Public Function LoadCompanyName() As String
        Return Convert.ToString(Lookup("SELECT " & String.Format(InLang, "Company_Name") & " FROM SYS_CompanyProfile", "@Lang", ShowLang))
    End Function

    ''' <summary>The company's logo; throws where none is stored, so the report keeps its designer logo.</summary>
    Public Function LogoCompany() As Byte()
        Dim logo = Lookup("SELECT Logo FROM SYS_CompanyProfile")
        If logo Is Nothing OrElse IsDBNull(logo) Then Throw New InvalidOperationException("The company profile holds no logo.")
        Return logo
    End Function

    ''' <summary>The ISO document number of report code, "" if it has none.</summary>
    Public Function GET_ISO(code As String) As String
        Return Convert.ToString(Lookup("SELECT ISO FROM SYS_Report WHERE Report_Code = @Code", "@Code", code))
    End Function

    Public Function GET_DatePrint() As String
        Return Now.ToString("dd/MMM/yyyy HH:mm:ss")
    End Function

    ''' <summary>
    ''' The label in ShowLang, found by its Thai text: lbl's Value, or the text inside the quotes of a Value
    ''' that is one quoted literal. Throws where the table has no such text, so the caller keeps the designer text.
    ''' </summary>
    Public Function Label_Text(lbl As Telerik.Reporting.TextBox) As String
        Dim text = lbl.Value
        Dim literal = Regex.Match(text, "^\s*=\s*""(.*)""\s*$")
        If literal.Success Then text = literal.Groups(1).Value
        Dim label = Lookup("SELECT " & String.Format(InLang, "Label") & " FROM SYS_Label WHERE LabelT = @Text", "@Lang", ShowLang, "@Text", text)
        If label Is Nothing Then Throw New KeyNotFoundException($"No label has the Thai text '{text}'.")
        Return Convert.ToString(label)
    End Function

    ''' <summary>Turns each Fields.xxxT in txt's Value into Fields.xxx followed by ShowLang.</summary>
    Public Sub ChangNameCompany(txt As Telerik.Reporting.TextBox)
        txt.Value = Regex.Replace(txt.Value, "(Fields\.\w*)T\b", "${1}" & ShowLang)
    End Sub

    Public Sub ChangNamePerson(txt As Telerik.Reporting.TextBox)
        ChangNameCompany(txt)
    End Sub

    ''' <summary>The caption of organisation level number (Cmb1 … Cmb10) in ShowLang.</summary>
    Private Function CmbName(number As Integer) As String
        Return Convert.ToString(Lookup("SELECT " & String.Format(InLang, "Caption") & " FROM SYS_CmbCaption WHERE Cmb_No = @No", "@Lang", ShowLang, "@No", number))
    End Function

    Public Function Cmb1Name() As String
        Return CmbName(1)
    End Function

    Public Function Cmb2Name() As String
        Return CmbName(2)
    End Function

    Public Function Cmb3Name() As String
        Return CmbName(3)
    End Function

    Public Function Cmb4Name() As String
        Return CmbName(4)
    End Function

    Public Function Cmb5Name() As String
        Return CmbName(5)
    End Function

    Public Function Cmb6Name() As String
        Return CmbName(6)
    End Function

    Public Function Cmb7Name() As String
        Return CmbName(7)
    End Function

    Public Function Cmb8Name() As String
        Return CmbName(8)
    End Function

    Public Function Cmb9Name() As String
        Return CmbName(9)
    End Function

    Public Function Cmb10Name() As String
        Return CmbName(10)
    End Function

    Public Sub groupcodeCompany_DocumentMapText(g As Telerik.Reporting.Group)
        g.DocumentMapText = "= Fields.groupcode"
    End Sub

    Public Sub detailCompany_DocumentMapText(d As Telerik.Reporting.DetailSection)
        d.DocumentMapText = "= Fields.UserName"
    End Sub
End Class
