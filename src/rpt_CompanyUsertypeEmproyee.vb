' When items bind, sets the data source to the configured SQL connection; unless the language
' setting is T, it then relabels the footer, group header and detail sections and shows the group
' header.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rpt_CompanyUsertypeEmproyee
    Public ConfigReport As New VELSANIA_Function

    Sub New()
        InitializeComponent()

    End Sub

    Private Sub rpt_Lang_ItemDataBinding(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ItemDataBinding

        DataSource.ConnectionString = ConfigReport.SQL_Connection

        Lang()

    End Sub

    Sub Lang()

        ' Option Compare Text makes this match lowercase t too, which skips all relabelling.
        If ConfigReport.ShowLang = "T" Then

            Exit Sub

        End If

        SetLabel(Me.pageFooterSection1)
        SetLabel(Me.groupHeaderSection)
        SetLabel(Me.detail)

        groupHeaderSection.Visible = True

        ConfigReport.ChangNameCompany(txt_EmpTypeNameT)

    End Sub

    Private Sub SetLabel(ByVal x As ReportItemBase)

        For Each Item As Telerik.Reporting.ReportItemBase In x.Items

            If TypeOf Item Is TextBox Then

                ' Only direct child text boxes named lbl..., in any case, get new text; a failing
                ' lookup keeps the designed text.
                If Item.Name.ToLower.StartsWith("lbl") Then

                    Try
                        DirectCast(Item, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(DirectCast(Item, Telerik.Reporting.TextBox))

                    Catch ex As Exception

                    End Try

                End If

            End If

        Next

    End Sub

End Class
