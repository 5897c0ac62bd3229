' Prepares a Telerik report just before data binding. It sets the data source connection, company
' name, logo, ISO code, print date and title from the shared ConfigReport object, then reshapes
' the groups and relabels text boxes. Callers should set the public fields before binding, because
' the ItemDataBinding handler reads them through ShowGroupReport and Lang. Lang runs last, after
' all other values are set.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rpt_CompanyAppoveTraining
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Report code passed to GET_ISO to fetch this report's ISO text.
    ''' </summary>
    Const CodeReport As String = "COMR_008"
    Public ShowDetail As Boolean = True
    Public ShowGroupCm1 As Boolean = True
    Public ShowTxtReport As String = ""
    Public ConfigReport As New VELSANIA_Function
    ''' <summary>
    ''' Used both as the outer group's grouping expression and as its shown text.
    ''' </summary>
    Public GroupNameTree As String = " "
    Public GroupCm1_NewPageAfter As Boolean = False
    Public Sub ShowGroupReport()
        If ShowGroupCm1 = False Then
            groupHeaderSection.Visible = False
            ' Zero heights make the hidden group take no vertical space; the footer is shrunk but
            ' stays visible.
            groupHeaderSection.Height = New Unit(0)
            groupFooterSection.Height = New Unit(0)
        Else
            groupHeaderSection.Visible = True
        End If
        If GroupCm1_NewPageAfter = True Then
            groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.After
        End If
        ' RemoveAt(0) needs at least one existing grouping on group 0, which is then replaced by
        ' GroupNameTree.
        Groups(0).Groupings.RemoveAt(0)
        Groups(0).Groupings.Add(GroupNameTree)
        Groups(0).DocumentMapText = GroupNameTree
        Txt_GroupCM1.Value = GroupNameTree
        ConfigReport.groupcodeCompany_DocumentMapText(Groups(1))
        If ShowDetail = False Then
            detail.Visible = False
            detail.Height = New Unit(0)
        Else
            detail.Visible = True
        End If
    End Sub

    Private Sub rpt_CompanyAppoveTraining_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        DataSource.ConnectionString = ConfigReport.SQL_Connection
        'Config Connection
        Txt_CompanyName.Value = ConfigReport.LoadCompanyName()

        Try
            pic_Logo.Value = ConfigReport.LogoCompany
        Catch ex As Exception
        End Try
        Call ShowGroupReport()
        Txt_ISO.Value = ConfigReport.GET_ISO(CodeReport)

        TxtDatePrint.Value = ConfigReport.GET_DatePrint()
        ' For example, ReportName "A" and ShowTxtReport "B" give "A B"; an empty ShowTxtReport
        ' leaves a trailing space.
        Txt_ReportName.Value = ConfigReport.ReportName & " " & ShowTxtReport
        Call Lang()
    End Sub

    Public Sub Lang()
        ' Any value other than "T" triggers relabeling; "T" keeps the designed text.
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
    Private Sub SetLabel(x As ReportItemBase)
        ' Only direct children of the section are visited, so text boxes nested inside containers
        ' are skipped.
        For Each item As ReportItemBase In x.Items
            ' Lowercasing the name lets both "Lbl" and "lbl" prefixes match.
            If TypeOf item Is TextBox AndAlso item.Name.ToLower.StartsWith("lbl") Then
                ' A failed lookup leaves that label's designed text and moves on to the next item.
                Try
                    CType(item, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(CType(item, Telerik.Reporting.TextBox))
                Catch ex As Exception

                End Try
            End If
        Next
    End Sub
End Class
