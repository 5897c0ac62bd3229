' Builds a per-user configuration report that fills its own data and six subreports. Callers set
' the public fields before data binding. When the report binds, each subreport gets a fresh
' instance that shares ConfigReport and receives an Id_user parameter taken from the current row.
' Grouping, section visibility, the connection string and header texts are then applied, and
' labels are translated last. With Option Compare Text, string comparisons here ignore case.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rpt_CompanyUserSystemConfig
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Key passed to GET_ISO to fetch the ISO text shown in the header.
    ''' </summary>
    Const CodeReport As String = "COMR_002"
    Public ShowDetail As Boolean = True
    Public ShowGroupCm1 As Boolean = True
    Public ShowTxtReport As String = ""
    Public ConfigReport As New VELSANIA_Function
    Public GroupNameTree As String = " "
    Public GroupCm1_NewPageAfter As Boolean = False
    Public Sub New()
        InitializeComponent()
    End Sub
    Sub Lang()
        ' Any case of "T" skips translation, so the designer's label texts stay as they are.
        If ConfigReport.ShowLang = "T" Then Exit Sub
        SetLabel(pageFooterSection1)
        SetLabel(detail)
    End Sub
    Private Sub SetLabel(ByVal x As ReportItemBase)
        For Each item As ReportItemBase In x.Items
            ' Only text boxes whose names start with "lbl" are translated. If Label_Text fails for
            ' one, that box keeps its designer text and the loop goes on.
            If TypeOf item Is TextBox AndAlso item.Name.ToLower.StartsWith("lbl") Then
                Try
                    CType(item, TextBox).Value = ConfigReport.Label_Text(CType(item, TextBox))
                Catch ex As Exception
                End Try
            End If
        Next
    End Sub
    Private Sub rpt_CompanyUserSystemConfig_ItemDataBinding(sender As Object, e As System.EventArgs) Handles Me.ItemDataBinding
        Dim subitem1 As New rpt_CompanyUserSystemConfigPerson
        subitem1.ConfigReport = ConfigReport
        Me.SubReport1.ReportSource = subitem1
        ' One parameter object is shared by all six subreports, so each of them filters on the
        ' same row's Id_user.
        Dim idUserParameter As New Telerik.Reporting.Parameter
        idUserParameter.Name = "Id_user"
        idUserParameter.Value = "= Fields.Id_user"
        Me.SubReport1.Parameters.Add(idUserParameter)
        Dim subitem2 As New rpt_CompanyUserSystemConfigPersonReport
        subitem2.ConfigReport = ConfigReport
        Me.SubReport2.ReportSource = subitem2
        Me.SubReport2.Parameters.Add(idUserParameter)

        Dim subitem3 As New rpt_CompanyUserSystemConfigTime
        subitem3.ConfigReport = ConfigReport
        Me.SubReport3.ReportSource = subitem3
        Me.SubReport3.Parameters.Add(idUserParameter)

        Dim subitem4 As New rpt_CompanyUserSystemConfigTimeReport
        subitem4.ConfigReport = ConfigReport
        Me.SubReport4.ReportSource = subitem4
        Me.SubReport4.Parameters.Add(idUserParameter)

        Dim subitem5 As New rpt_CompanyUserSystemConfigPayroll
        subitem5.ConfigReport = ConfigReport
        Me.SubReport5.ReportSource = subitem5
        Me.SubReport5.Parameters.Add(idUserParameter)

        Dim subitem6 As New rpt_CompanyUserSystemConfigPayrollReport
        subitem6.ConfigReport = ConfigReport
        Me.SubReport6.ReportSource = subitem6
        Me.SubReport6.Parameters.Add(idUserParameter)

        ShowGroupReport()
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        Me.Txt_ISO.Value = ConfigReport.GET_ISO(CodeReport)
        Me.Txt_ReportName.Value = ConfigReport.ReportName
        Lang()
    End Sub
    Sub ShowGroupReport()

        If ShowGroupCm1 = False Then
            Me.groupHeaderSection1.Visible = False
            ' Zero height removes the hidden sections' blank space as well.
            Me.groupHeaderSection1.Height = New Unit(0D)
            Me.groupFooterSection1.Height = New Unit(0D)
        Else
            Me.groupHeaderSection1.Visible = True
        End If
        ' Replaces the first grouping with the GroupNameTree expression. This throws if Groups(0)
        ' has no grouping.
        Me.Groups(0).Groupings.RemoveAt(0)
        Me.Groups(0).Groupings.Add(Me.GroupNameTree)
        Me.Groups(0).DocumentMapText = Me.GroupNameTree
        Me.Txt_GroupCM1.Value = Me.GroupNameTree

        ConfigReport.detailCompany_DocumentMapText(Me.detail)

        ' When the detail is hidden, only the group bands remain visible.
        If ShowDetail = False Then
            detail.Visible = False
            detail.Height = New Unit(0D)
        Else
            detail.Visible = True
        End If

    End Sub
End Class
