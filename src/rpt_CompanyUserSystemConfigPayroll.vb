' On each data binding, points the report's data source at ConfigReport's connection string, then,
' unless ShowLang is "T", rewrites lbl-named text boxes in three sections and shows the group
' header.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rpt_CompanyUserSystemConfigPayroll
    Inherits Telerik.Reporting.Report
    Public ConfigReport As New VELSANIA_Function

    Public Sub New()
        InitializeComponent()

    End Sub

    Sub Lang()
        ' Under Option Compare Text this comparison ignores case, so "t" also skips relabeling.
        If Not ConfigReport.ShowLang = "T" Then
            SetLabel(Me.pageFooterSection1)
            SetLabel(Me.groupHeaderSection)
            SetLabel(Me.detail)
            Me.groupHeaderSection.Visible = True
            ConfigReport.ChangNamePerson(txt_MenuNameT)
        End If
    End Sub

    Private Sub SetLabel(ByVal x As Telerik.Reporting.ReportItemBase)
        For Each item In x.Items
            If TypeOf (item) Is Telerik.Reporting.TextBox Then
                If item.Name.ToLower().StartsWith("lbl") Then
                    Try
                        ' A failure fetching one label's text is swallowed, leaving that box's
                        ' design-time value while the loop continues.
                        CType(item, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(CType(item, Telerik.Reporting.TextBox))
                    Catch e As Exception
                    End Try
                End If
            End If
        Next
    End Sub
    Private Sub rpt_CompanyUserSystemConfigPayroll_ItemDataBinding(sender As System.Object, e As System.EventArgs) Handles Me.ItemDataBinding
        ' The connection string is assigned on every binding, before Lang runs.
        DataSource.ConnectionString = ConfigReport.SQL_Connection

        Lang()
    End Sub
End Class
