Option Compare Text
Partial Public Class rpt_CompanyUserHUser
    ''' <summary>
    ''' This code is the key passed to the ISO lookup for the footer.
    ''' </summary>
    Const CodeReport As String = "COMR_001"
#Region "Config Report"
    ''' <summary>
    ''' These are read in ItemDataBinding, so they must be set before the report renders.
    ''' </summary>
    Public ShowDetail As Boolean = True
    Public ShowGroupCm1 As Boolean = True
    Public ShowTxtReport As String = ""
    Public ConfigReport As New VELSANIA_Function
    Public GroupNameTree As String = " "
    Public GroupCm1_NewPageAfter As Boolean = False
    Sub New()

        ' This call is required by the report designer.
        InitializeComponent()

        ' Add any initialization after the report.
    End Sub
#End Region
    Public Sub Lang()
        ' The designer text is kept when ShowLang is "T". Any other value relabels the footer,
        ' group header and detail sections.
        If Not ConfigReport.ShowLang = "T" Then
            SetLabel(pageFooterSection1)
            SetLabel(groupHeaderSection1)
            SetLabel(detail)
        End If
    End Sub
    ''' <summary>
    ''' Only direct TextBox children whose names start with "lbl" are relabelled. The check ignores
    ''' case, and a failed lookup leaves the designer text in place.
    ''' </summary>
    Private Sub SetLabel(ByVal x As Telerik.Reporting.ReportItemBase)
        For Each xc In x.Items
            If TypeOf xc Is Telerik.Reporting.TextBox AndAlso xc.Name.ToLower.StartsWith("lbl") Then
                Try
                    CType(xc, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(CType(xc, Telerik.Reporting.TextBox))
                Catch ex As Exception

                End Try
            End If
        Next


    End Sub

    ''' <summary>
    ''' The designer's type-based sources are replaced with instances here so every subreport shares
    ''' this report's ConfigReport. The same Id_user parameter object is added to all sixteen.
    ''' </summary>
    Private Sub rpt_CompanyUserHUser_ItemDataBinding(sender As Object, e As EventArgs) Handles MyBase.ItemDataBinding
        Dim pram1 As New Telerik.Reporting.Parameter
        Dim sb1 As New Rpt_CompanyUserProgram
        sb1.ConfigReport = ConfigReport
        SubReport1.ReportSource = sb1
        pram1.Name = "Id_user"
        pram1.Value = "= Fields.Id_user"
        SubReport1.Parameters.Add(pram1)

        Dim sb2 As New Rpt_CompanyUserCompany
        sb2.ConfigReport = ConfigReport
        SubReport2.ReportSource = sb2
        SubReport2.Parameters.Add(pram1)

        Dim sb3 As New Rpt_CompanyUsertypeEmproyee
        sb3.ConfigReport = ConfigReport
        SubReport3.ReportSource = sb3
        SubReport3.Parameters.Add(pram1)

        Dim sb4 As New Rpt_CompanyUserLevelSee
        sb4.ConfigReport = ConfigReport
        SubReport4.ReportSource = sb4
        SubReport4.Parameters.Add(pram1)

        Dim sb5 As New Rpt_CompanyUserCmb1
        sb5.ConfigReport = ConfigReport
        SubReport5.ReportSource = sb5
        SubReport5.Parameters.Add(pram1)

        Dim sb6 As New Rpt_CompanyUserCmb2
        sb6.ConfigReport = ConfigReport
        SubReport6.ReportSource = sb6
        SubReport6.Parameters.Add(pram1)

        Dim sb7 As New Rpt_CompanyUserCmb3
        sb7.ConfigReport = ConfigReport
        SubReport7.ReportSource = sb7
        SubReport7.Parameters.Add(pram1)

        Dim sb8 As New Rpt_CompanyUserCmb4
        sb8.ConfigReport = ConfigReport
        SubReport8.ReportSource = sb8
        SubReport8.Parameters.Add(pram1)

        Dim sb9 As New Rpt_CompanyUserCmb5
        sb9.ConfigReport = ConfigReport
        SubReport9.ReportSource = sb9
        SubReport9.Parameters.Add(pram1)

        Dim sb10 As New Rpt_CompanyUserCmb6
        sb10.ConfigReport = ConfigReport
        SubReport10.ReportSource = sb10
        SubReport10.Parameters.Add(pram1)

        Dim sb11 As New Rpt_CompanyUserCmb7
        sb11.ConfigReport = ConfigReport
        SubReport11.ReportSource = sb11
        SubReport11.Parameters.Add(pram1)

        Dim sb12 As New Rpt_CompanyUserCmb8
        sb12.ConfigReport = ConfigReport
        SubReport12.ReportSource = sb12
        SubReport12.Parameters.Add(pram1)

        Dim sb13 As New Rpt_CompanyUserCmb9
        sb13.ConfigReport = ConfigReport
        SubReport13.ReportSource = sb13
        SubReport13.Parameters.Add(pram1)

        Dim sb14 As New Rpt_CompanyUserCmb10
        sb14.ConfigReport = ConfigReport
        SubReport14.ReportSource = sb14
        SubReport14.Parameters.Add(pram1)

        Dim sb15 As New Rpt_CompanyUserEmployee
        sb15.ConfigReport = ConfigReport
        SubReport15.ReportSource = sb15
        SubReport15.Parameters.Add(pram1)

        Dim sb16 As New Rpt_CompanyUserMaster
        sb16.ConfigReport = ConfigReport
        SubReport16.ReportSource = sb16
        SubReport16.Parameters.Add(pram1)

        ShowGroupReport()
        ' Set during ItemDataBinding, before the data source is read, so the designer's connection
        ' string is never used.
        DataSource.ConnectionString = ConfigReport.SQL_Connection
        Txt_ISO.Value = ConfigReport.GET_ISO(CodeReport)
        Txt_ReportName.Value = ConfigReport.ReportName
        Lang()
    End Sub
    Public Sub ShowGroupReport()
        ' Setting the height to zero stops the hidden header from leaving a gap. The footer is
        ' also shrunk to zero but stays visible.
        If Not ShowGroupCm1 Then

            groupHeaderSection1.Visible = False
            groupHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(0)
            groupFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0)

        Else
            groupHeaderSection1.Visible = True

        End If

        ' Swaps the designer's GroupName grouping for GroupNameTree. RemoveAt(0) expects exactly
        ' one grouping, and removing before adding keeps the count at one.
        Groups(0).Groupings.RemoveAt(0)
        Groups(0).Groupings.Add(GroupNameTree)
        Groups(0).DocumentMapText = GroupNameTree
        Txt_GroupCM1.Value = GroupNameTree
        ConfigReport.detailCompany_DocumentMapText(detail)

        ' The detail height is zeroed for the same reason.
        If Not ShowDetail Then
            detail.Visible = False
            detail.Height = New Telerik.Reporting.Drawing.Unit(0)
        Else
            detail.Visible = True
        End If
    End Sub
End Class
