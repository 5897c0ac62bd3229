' Each time the report binds data, it points the data source at the configured SQL connection and
' then applies language settings. Unless ShowLang is "T", Label_Text fills every "lbl" TextBox in
' three sections, the group header is shown, and the company-name box is passed to
' ChangNameCompany.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Public Class rpt_CompanyUserCmb7
    Public ConfigReport As New VELSANIA_Function
    Public Sub New()
        InitializeComponent()


    End Sub
    Private Sub rpt_Lang_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        Call Lang()
    End Sub
    Sub Lang()
        If ConfigReport.ShowLang <> "T" Then
            Call SetLabel(Me.pageFooterSection1)
            Call SetLabel(Me.groupHeaderSection)
            Call SetLabel(Me.detail)

            Me.groupHeaderSection.Visible = True
            Call ConfigReport.ChangNameCompany(Me.txt_Cmb7NameT)
        End If



        ' This runs whatever ShowLang holds.
        Me.lbl_Cmb7NameT.Value = ConfigReport.Cmb7Name
    End Sub
    Private Sub SetLabel(ByVal x As ReportItemBase)
        For Each itm In x.Items
            ' ToLower makes the prefix match case-insensitive, so "LBL_Name" and "lbl_Name" both
            ' qualify; only direct children of the section are checked.
            If TypeOf (itm) Is TextBox AndAlso itm.Name.ToLower.StartsWith("lbl") Then
                Try
                    ' If the lookup throws, that label keeps its designed text.
                    CType(itm, TextBox).Value = ConfigReport.Label_Text(itm)
                Catch ex As Exception

                End Try
            End If
        Next
    End Sub
End Class
