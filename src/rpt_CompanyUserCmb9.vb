' Sets the report's SQL connection during data binding, then, unless ShowLang is "T", fills
' "lbl"-prefixed text boxes in three sections with ConfigReport text; the Cmb9 caption is set
' either way.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Public Partial Class rpt_CompanyUserCmb9
    Inherits Telerik.Reporting.Report
    Public ConfigReport As New VELSANIA_Function
    Sub New()
        InitializeComponent()
    End Sub


    Private Sub rpt_Lang_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        ' Assigned before Lang runs, so the data source uses ConfigReport's connection.
        DataSource.ConnectionString = ConfigReport.SQL_Connection
        Lang()
    End Sub

    Sub Lang()
        If ConfigReport.ShowLang <> "T" Then
            SetLabel(pageFooterSection1)
            SetLabel(groupHeaderSection)
            SetLabel(detail)
            groupHeaderSection.Visible = True
            'Chang Name Company
            ConfigReport.ChangNameCompany(txt_Cmb9NameT)
        End If

        lbl_Cmb9NameT.Value = ConfigReport.Cmb9Name
    End Sub


    Private Sub SetLabel(x As ReportItemBase)
        For Each item In x.Items
            ' ToLower makes the prefix test case-insensitive, so "LblName" matches.
            If TypeOf item Is Telerik.Reporting.TextBox AndAlso item.Name.ToLower.StartsWith("lbl") Then
                Try
                    ' If the lookup throws, the text box keeps its designed value.
                    CType(item, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(CType(item, Telerik.Reporting.TextBox))
                Catch ex As Exception

                End Try

            End If

        Next
    End Sub

End Class
