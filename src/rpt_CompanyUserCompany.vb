' Before each data binding, the report sets its data source's connection string from ConfigReport
' and, unless ShowLang is "T" (case-insensitive under Option Compare Text), relabels "lbl" text
' boxes in three sections.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Partial Public Class rpt_CompanyUserCompany
    Inherits Telerik.Reporting.Report
    Public ConfigReport As VELSANIA_Function

    Public Sub New()
        ConfigReport = New VELSANIA_Function
        InitializeComponent()
    End Sub

    Private Sub rpt_Lang_ItemDataBinding(sender As Object, e As EventArgs) Handles MyBase.ItemDataBinding
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        Lang()
    End Sub

    Public Sub Lang()
        If Not ConfigReport.ShowLang = "T" Then
            SetLabel(Me.pageFooterSection1)
            SetLabel(Me.groupHeaderSection)
            SetLabel(Me.detail)
            ' The group header is made visible only in this branch.
            Me.groupHeaderSection.Visible = True
            ConfigReport.ChangNameCompany(Me.txt_Company_NameT)
        End If
    End Sub

    Private Sub SetLabel(ByVal x As Telerik.Reporting.ReportItemBase)
        For Each Item In x.Items
            ' Names are lowered first, so "LBL_Name" also matches.
            If TypeOf (Item) Is TextBox AndAlso Item.Name.ToLower.StartsWith("lbl") Then
                Try
                    ' If Label_Text throws, that text box keeps its value and the loop continues.
                    CType(Item, TextBox).Value = ConfigReport.Label_Text(CType(Item, TextBox))
                Catch ex As Exception

                End Try
            End If
        Next
    End Sub
End Class
