' Rebinds the report to the configured SQL connection on each data binding, then relabels it:
' unless the language setting is "T", the "lbl"-named text boxes in three sections get their text
' from the configuration object.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rpt_CompanyUserCmb10
    Inherits Telerik.Reporting.Report

    Public ConfigReport As New VELSANIA_Function
    Sub New()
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

            ConfigReport.ChangNamePerson(txt_Cmb10NameT)
        End If

        lbl_Cmb10NameT.Value = ConfigReport.Cmb10Name

    End Sub

    Private Sub SetLabel(x As Telerik.Reporting.ReportItemBase)
        ' Only direct children are scanned; a failed lookup leaves the box's designed text.
        For Each item As Telerik.Reporting.ReportItemBase In x.Items
            If TypeOf (item) Is Telerik.Reporting.TextBox AndAlso item.Name.ToLower.StartsWith("lbl") = True Then
                Try
                    CType(item, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(CType(item, Telerik.Reporting.TextBox))
                Catch ex As Exception

                End Try
            End If
        Next
    End Sub

End Class
