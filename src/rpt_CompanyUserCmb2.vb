' On each data binding, the report points its data source at the configured SQL connection, then,
' unless ShowLang is "T" (case-insensitive under Option Compare Text), relabels the "lbl" text
' boxes in three sections and shows the group header.
Option Compare Text
Partial Public Class rpt_CompanyUserCmb2
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub rpt_Lang_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        Lang()
    End Sub
    Public Sub Lang()
        If ConfigReport.ShowLang <> "T" Then
            SetLabel(Me.pageFooterSection1)
            SetLabel(Me.groupHeaderSection)
            SetLabel(Me.detail)

            Me.groupHeaderSection.Visible = True
            ConfigReport.ChangNameCompany(Me.txt_Cmb2NameT)
        End If
        Me.lbl_Cmb2NameT.Value = ConfigReport.Cmb2Name
    End Sub
    Private Sub SetLabel(x As Telerik.Reporting.ReportItemBase)
        ' Only direct children are visited, so text boxes nested deeper are not relabeled.
        For Each item As Telerik.Reporting.ReportItemBase In x.Items
            If TypeOf item Is Telerik.Reporting.TextBox AndAlso item.Name.ToLower.StartsWith("lbl") Then
                Try
                    ' A failed lookup is ignored, leaving the box's existing text.
                    CType(item, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(CType(item, Telerik.Reporting.TextBox))
                Catch ex As Exception

                End Try
            End If
        Next
    End Sub
End Class
