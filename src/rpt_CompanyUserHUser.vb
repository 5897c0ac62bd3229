' Builds a per-user Telerik report that hosts sixteen subreports. Each subreport gets the shared
' configuration object and an Id_user parameter bound to the current row. When data binding
' starts, the handler wires the subreports and reshapes grouping and detail from the public flags.
' It then sets the connection string and header text, and translates the label text boxes last.
' Option Compare Text makes string comparisons here case-insensitive.
Option Compare Text
Partial Public Class rpt_CompanyUserHUser
    ''' <summary>
    ''' Passed to GET_ISO to fetch the ISO text shown in the header.
    ''' </summary>
    Const CodeReport As String = "COMR_001"
#Region "Config Report"
    ''' <summary>
    ''' These flags and GroupNameTree are read only during ItemDataBinding, so callers must set them
    ''' before the report binds.
    ''' </summary>
    Public ShowDetail As Boolean = True
    Public ShowGroupCm1 As Boolean = True
    Public ShowTxtReport As String = ""
    Public ConfigReport As New VELSANIA_Function
    ''' <summary>
    ''' Used both as the group's grouping expression and as its document map text.
    ''' </summary>
    Public GroupNameTree As String = " "
    Public GroupCm1_NewPageAfter As Boolean = False
    Sub New()

        ' This call is required by the report designer.
        InitializeComponent()

        ' Add any initialization after the report.
    End Sub
#End Region
    Public Sub Lang()
        ' Labels are replaced only when ShowLang is not "T", compared case-insensitively;
        ' otherwise the designer text stays.
        If Not ConfigReport.ShowLang = "T" Then
            SetLabel(pageFooterSection1)
            SetLabel(groupHeaderSection1)
            SetLabel(detail)
        End If
    End Sub
    ''' <summary>
    ''' Only direct children of the section are visited, and only text boxes whose names start with
    ''' "lbl" in any case. A failed lookup leaves that label unchanged and moves on to the next one.
    ''' </summary>
    Private Sub SetLabel(ByVal x As Telerik.Reporting.ReportItemBase)
        For Each item In x.Items
            If TypeOf item Is Telerik.Reporting.TextBox AndAlso item.Name.ToLower.StartsWith("lbl") Then
                Try
                    CType(item, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(CType(item, Telerik.Reporting.TextBox))
                Catch ex As Exception

                End Try
            End If
        Next


    End Sub

    Private Sub rpt_CompanyUserHUser_ItemDataBinding(sender As Object, e As EventArgs) Handles MyBase.ItemDataBinding
        ' One Parameter instance is added to all sixteen subreports. Its value is an expression,
        ' so each subreport receives the Id_user of the row being bound.
        Dim idUserParameter As New Telerik.Reporting.Parameter
        Dim sb1 As New rpt_CompanyUserProgram
        ' Every subreport shares this same configuration instance rather than a separate one.
        sb1.ConfigReport = ConfigReport
        SubReport1.ReportSource = sb1
        idUserParameter.Name = "Id_user"
        idUserParameter.Value = "= Fields.Id_user"
        SubReport1.Parameters.Add(idUserParameter)

        Dim sb2 As New rpt_CompanyUserCompany
        sb2.ConfigReport = ConfigReport
        SubReport2.ReportSource = sb2
        SubReport2.Parameters.Add(idUserParameter)

        Dim sb3 As New rpt_CompanyUsertypeEmproyee
        sb3.ConfigReport = ConfigReport
        SubReport3.ReportSource = sb3
        SubReport3.Parameters.Add(idUserParameter)

        Dim sb4 As New rpt_CompanyUserLevelSee
        sb4.ConfigReport = ConfigReport
        SubReport4.ReportSource = sb4
        SubReport4.Parameters.Add(idUserParameter)

        Dim sb5 As New rpt_CompanyUserCmb1
        sb5.ConfigReport = ConfigReport
        SubReport5.ReportSource = sb5
        SubReport5.Parameters.Add(idUserParameter)

        Dim sb6 As New rpt_CompanyUserCmb2
        sb6.ConfigReport = ConfigReport
        SubReport6.ReportSource = sb6
        SubReport6.Parameters.Add(idUserParameter)

        Dim sb7 As New rpt_CompanyUserCmb3
        sb7.ConfigReport = ConfigReport
        SubReport7.ReportSource = sb7
        SubReport7.Parameters.Add(idUserParameter)

        Dim sb8 As New rpt_CompanyUserCmb4
        sb8.ConfigReport = ConfigReport
        SubReport8.ReportSource = sb8
        SubReport8.Parameters.Add(idUserParameter)

        Dim sb9 As New rpt_CompanyUserCmb5
        sb9.ConfigReport = ConfigReport
        SubReport9.ReportSource = sb9
        SubReport9.Parameters.Add(idUserParameter)

        Dim sb10 As New rpt_CompanyUserCmb6
        sb10.ConfigReport = ConfigReport
        SubReport10.ReportSource = sb10
        SubReport10.Parameters.Add(idUserParameter)

        Dim sb11 As New rpt_CompanyUserCmb7
        sb11.ConfigReport = ConfigReport
        SubReport11.ReportSource = sb11
        SubReport11.Parameters.Add(idUserParameter)

        Dim sb12 As New rpt_CompanyUserCmb8
        sb12.ConfigReport = ConfigReport
        SubReport12.ReportSource = sb12
        SubReport12.Parameters.Add(idUserParameter)

        Dim sb13 As New rpt_CompanyUserCmb9
        sb13.ConfigReport = ConfigReport
        SubReport13.ReportSource = sb13
        SubReport13.Parameters.Add(idUserParameter)

        Dim sb14 As New rpt_CompanyUserCmb10
        sb14.ConfigReport = ConfigReport
        SubReport14.ReportSource = sb14
        SubReport14.Parameters.Add(idUserParameter)

        Dim sb15 As New rpt_CompanyUserEmployee
        sb15.ConfigReport = ConfigReport
        SubReport15.ReportSource = sb15
        SubReport15.Parameters.Add(idUserParameter)

        Dim sb16 As New rpt_CompanyUserMaster
        sb16.ConfigReport = ConfigReport
        SubReport16.ReportSource = sb16
        SubReport16.Parameters.Add(idUserParameter)

        ' Runs before Lang, so Txt_GroupCM1 holds GroupNameTree; Lang does not overwrite it
        ' because its name lacks the "lbl" prefix.
        ShowGroupReport()
        DataSource.ConnectionString = ConfigReport.SQL_Connection
        Txt_ISO.Value = ConfigReport.GET_ISO(CodeReport)
        Txt_ReportName.Value = ConfigReport.ReportName
        Lang()
    End Sub
    Public Sub ShowGroupReport()
        If Not ShowGroupCm1 Then

            ' Heights are set to zero so the hidden group leaves no blank space. The footer is
            ' collapsed but not hidden.
            groupHeaderSection1.Visible = False
            groupHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(0)
            groupFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0)

        Else
            groupHeaderSection1.Visible = True

        End If

        ' Replaces the designer's first grouping with GroupNameTree. This needs at least one
        ' existing grouping, or RemoveAt throws.
        Groups(0).Groupings.RemoveAt(0)
        Groups(0).Groupings.Add(GroupNameTree)
        Groups(0).DocumentMapText = GroupNameTree
        Txt_GroupCM1.Value = GroupNameTree
        ConfigReport.detailCompany_DocumentMapText(detail)

        ' The detail section is collapsed the same way when detail rows are turned off.
        If Not ShowDetail Then
            detail.Visible = False
            detail.Height = New Telerik.Reporting.Drawing.Unit(0)
        Else
            detail.Visible = True
        End If
    End Sub
End Class
