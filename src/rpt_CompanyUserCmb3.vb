' Each time the report binds data, it points its source at the configured SQL connection and,
' unless the language setting is "T", relabels "lbl" text boxes in three sections and shows the
' group header.
Option Compare Text
Imports AllaDex.VELSANIA_Function
Partial Public Class rpt_CompanyUserCmb3
    Public ConfigReport As New VELSANIA_Function

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub rpt_Lang_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        Lang()
    End Sub
    Sub Lang()
        ' Option Compare Text makes this comparison case-insensitive, so "t" also skips
        ' relabeling.
        If ConfigReport.ShowLang <> "T" Then
            SetLabel(pageFooterSection1)
            SetLabel(groupHeaderSection)
            SetLabel(detail)
            groupHeaderSection.Visible = True
            ConfigReport.ChangNameCompany(txt_Cmb3NameT)
        End If
        lbl_Cmb3NameT.Value = ConfigReport.Cmb3Name
    End Sub

    Private Sub SetLabel(ByVal x As Telerik.Reporting.ReportItemBase)
        For Each item In x.Items
            If TypeOf item Is Telerik.Reporting.TextBox AndAlso item.Name.ToLower().StartsWith("lbl") Then
                ' If Label_Text throws, the text box keeps its design-time value.
                Try
                    DirectCast(item, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(item)
                Catch ex As Exception
                End Try
            End If
        Next
    End Sub
End Class
