' Telerik report that, just before binding data, points its data source at the connection string
' from ConfigReport and, unless ShowLang is "T", relabels its captions through ConfigReport.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rpt_CompanyUserSystemConfigPerson
    Inherits Telerik.Reporting.Report
    Public ConfigReport As New VELSANIA_Function
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub Lang()
        ' Under Option Compare Text a ShowLang of "t" also counts as "T" and skips relabelling.
        If ConfigReport.ShowLang <> "T" Then
            SetLabel(pageFooterSection1)
            SetLabel(groupHeaderSection)
            SetLabel(detail)



            groupHeaderSection.Visible = True

            ConfigReport.ChangNamePerson(txt_MenuNameT)

        End If

    End Sub

    Private Sub SetLabel(ByVal x As Telerik.Reporting.ReportItemBase)
        ' Only direct children of the section are visited; a failed Label_Text lookup keeps the
        ' designed caption.
        For Each item In x.Items
            If TypeOf (item) Is Telerik.Reporting.TextBox AndAlso item.Name.ToLower.StartsWith("lbl") Then
                Try
                    CType(item, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(item)
                Catch ex As Exception
                End Try
            End If
        Next
    End Sub

  
    Private Sub rpt_CompanyUserSystemConfigPerson_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        Lang()
    End Sub
End Class
