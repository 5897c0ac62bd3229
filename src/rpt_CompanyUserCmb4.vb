' Before each data-binding pass, the report takes its connection string from a shared
' configuration object and, unless ShowLang is "T", fills label text boxes in three sections with
' configured text.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Public Partial Class rpt_CompanyUserCmb4

    Public ConfigReport As New VELSANIA_Function


    Public Sub New()
        MyBase.New()

        'This call is required by the Telerik Reporting Designer.
        InitializeComponent()

    End Sub
    Private Sub rpt_Lang_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding

        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection

        Call Lang()

    End Sub

    Sub Lang()
        If ConfigReport.ShowLang <> "T" Then

            Call SetLabel(pageFooterSection1)

            Call SetLabel(groupHeaderSection)


            Call SetLabel(detail)

            Me.groupHeaderSection.Visible = True

            Call ConfigReport.ChangNameCompany(txt_Cmb4NameT)

        End If
        ' This is set whether or not the language branch ran.
        lbl_Cmb4NameT.Value = ConfigReport.Cmb4Name
    End Sub
    Private Sub SetLabel(ByVal x As ReportItemBase)

        For Each item As ReportItemBase In x.Items
            ' Only direct children are scanned, and the "lbl" prefix match ignores case.
            If TypeOf item Is TextBox AndAlso item.Name.ToLower().StartsWith("lbl") Then

                ' If the lookup fails, the text box keeps its designed value.
                Try
                    CType(item, TextBox).Value = ConfigReport.Label_Text(CType(item, TextBox))
                Catch ex As Exception

                End Try


            End If
        Next
    End Sub


End Class
