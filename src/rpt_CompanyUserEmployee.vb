' Before data binding, the report takes its connection string from a helper object it creates.
' Unless the helper's language flag is "T", it also relabels "lbl" textboxes in three sections,
' shows the group header and passes the name field to the helper.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rpt_CompanyUserEmployee
    Inherits Telerik.Reporting.Report
    Public ConfigReport As VELSANIA_Function
    Public Sub New()
        ConfigReport = New VELSANIA_Function
        InitializeComponent()
    End Sub

    Private Sub rpt_Lang_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        ' This runs on ItemDataBinding, so the connection is set before the report reads its data.
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        Lang()
    End Sub

    Sub Lang()
        ' Option Compare Text makes this comparison case-insensitive, so "t" also skips
        ' relabeling.
        If ConfigReport.ShowLang <> "T" Then
            SetLabel(Me.pageFooterSection1)
            SetLabel(Me.groupHeaderSection)
            SetLabel(Me.detail)
            Me.groupHeaderSection.Visible = True
            ConfigReport.ChangNamePerson(txt_Name)

        End If
    End Sub
    Private Sub SetLabel(ByVal x As Telerik.Reporting.ReportItemBase)
        ' Only the section's direct child items are checked; items nested inside containers are
        ' not visited.
        For Each reportItem As Telerik.Reporting.ReportItemBase In x.Items
            If TypeOf reportItem Is TextBox AndAlso reportItem.Name.ToLower.StartsWith("lbl") Then
                ' An error on one label is swallowed, so the remaining labels are still processed.
                Try
                    CType(reportItem, TextBox).Value = ConfigReport.Label_Text(CType(reportItem, TextBox))
                Catch ex As Exception
                End Try
            End If
        Next
    End Sub
End Class
