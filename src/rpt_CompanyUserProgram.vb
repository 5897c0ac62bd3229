Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Public Partial Class rpt_CompanyUserProgram
    Inherits Telerik.Reporting.Report
    Public ConfigReport As New VELSANIA_Function
    Public Sub New()
        InitializeComponent()
    End Sub
 
    Private Sub rpt_Lang_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        ' Sets the connection string on each item binding, before the report's data source reads
        ' any rows.
        DataSource.ConnectionString = ConfigReport.SQL_Connection
        Lang()

    End Sub
   
    Sub Lang()
        ' Option Compare Text makes this comparison case-insensitive, so "t" also skips
        ' relabelling.
        If Not ConfigReport.ShowLang = "T" Then
            SetLabel(pageFooterSection1)
            SetLabel(groupHeaderSection)
            SetLabel(detail)
            ' The group header is made visible only on this relabelling path.
            groupHeaderSection.Visible = True
            ConfigReport.ChangNameCompany(txt_ProName)
        End If
    End Sub
        Private Sub SetLabel(x As ReportItemBase)
            For Each item As ReportItemBase In x.Items
                ' Only direct children are scanned, not nested items; the "lbl" prefix check
                ' ignores case.
                If TypeOf item Is TextBox AndAlso item.Name.ToLower().StartsWith("lbl") Then
                    Try
                        ' If Label_Text throws, the label keeps its existing text.
                        CType(item, TextBox).Value = ConfigReport.Label_Text(CType(item, TextBox))
                    Catch ex As Exception

                    End Try
                End If
            Next
        End Sub

End Class
