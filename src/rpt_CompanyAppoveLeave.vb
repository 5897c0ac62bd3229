' Fills a company leave-approval report when Telerik binds it. The ItemDataBinding handler sets
' the connection and header values, ShowGroupReport reshapes the groups and detail from the public
' flags, and Lang swaps label texts. Callers must set the public fields before binding, because
' only that handler reads them.
Option Compare Text


Partial Public Class rpt_CompanyAppoveLeave
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Key passed to GET_ISO to fetch this report's ISO text.
    ''' </summary>
    Const CodeReport As String = "COMR_005"
    Public ShowDetail As Boolean = True
    Public ShowGroupCm1 As Boolean = True
    Public ShowTxtReport As String = ""
    Public ConfigReport As New VELSANIA_Function
    ''' <summary>
    ''' Grouping expression for the first group; it also becomes that group's document map text and
    ''' header caption.
    ''' </summary>
    Public GroupNameTree As String = " "
    Public GroupCm1_NewPageAfter As Boolean = False

    Public Sub New()

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub ShowGroupReport()
        If Not ShowGroupCm1 Then
            groupHeaderSection.Visible = False

            ' Zero heights keep the hidden bands from leaving blank space; the footer shrinks but
            ' stays visible.
            groupHeaderSection.Height = New Telerik.Reporting.Drawing.Unit(0)
            groupFooterSection.Height = New Telerik.Reporting.Drawing.Unit(0)
        Else
            groupHeaderSection.Visible = True

        End If
        If GroupCm1_NewPageAfter Then
            groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.After
        End If

        ' Replaces the first grouping set in the designer, so group 0 must already hold at least
        ' one grouping or RemoveAt throws.
        Me.Groups(0).Groupings.RemoveAt(0)
        Me.Groups(0).Groupings.Add(GroupNameTree)
        Me.Groups(0).DocumentMapText = GroupNameTree
        Txt_GroupCM1.Value = GroupNameTree
        ConfigReport.groupcodeCompany_DocumentMapText(Me.Groups(1))

        If Not ShowDetail Then
            detail.Visible = False
            detail.Height = New Telerik.Reporting.Drawing.Unit(0)
        Else
            detail.Visible = True
        End If

    End Sub

    Private Sub rpt_CompanyAppoveLeave_ItemDataBinding(sender As Object, e As System.EventArgs) Handles Me.ItemDataBinding
        DataSource.ConnectionString = ConfigReport.SQL_Connection
        Txt_CompanyName.Value = ConfigReport.LoadCompanyName
        ' Logo errors are swallowed so the report still renders without a picture.
        Try
            pic_Logo.Value = ConfigReport.LogoCompany
        Catch ex As Exception
        End Try
        ShowGroupReport()
        Txt_ISO.Value = ConfigReport.GET_ISO(CodeReport)
        TxtDatePrint.Value = ConfigReport.GET_DatePrint
        Txt_ReportName.Value = ConfigReport.ReportName & " " & ShowTxtReport
        Lang()
    End Sub

    Public Sub Lang()
        ' Option Compare Text makes this comparison case-insensitive, so "t" also keeps the
        ' default labels.
        If ConfigReport.ShowLang <> "T" Then
            SetLabel(pageFooterSection1)
            SetLabel(pageHeaderSection1)
            SetLabel(groupHeaderSection)
            SetLabel(groupFooterSection)
            SetLabel(detail)

            ConfigReport.ChangNameCompany(txt_P1)
            ConfigReport.ChangNameCompany(txt_P2)
            ConfigReport.ChangNameCompany(txt_P3)
            ConfigReport.ChangNameCompany(txt_P4)
            ConfigReport.ChangNameCompany(txt_P5)
            ConfigReport.ChangNameCompany(txt_P6)
            ConfigReport.ChangNameCompany(txt_CmbName)
        End If

    End Sub

    Private Sub SetLabel(ByVal x As Telerik.Reporting.ReportItemBase)
        For Each item As Telerik.Reporting.ReportItemBase In x.Items
            ' The prefix check ignores case through ToLower; only the section's direct Items are
            ' visited.
            If TypeOf (item) Is Telerik.Reporting.TextBox AndAlso item.Name.ToLower.StartsWith("lbl") Then
                Try
                    DirectCast(item, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(DirectCast(item, Telerik.Reporting.TextBox))
                Catch ex As Exception
                End Try

            End If
        Next
    End Sub

End Class
