' Builds a Telerik report whose ItemDataBinding handler points the data source at ConfigReport's
' connection and fills the header with company name, logo, ISO text, print date and report name.
' It then applies grouping and visibility from the public fields through ShowGroupReport. Last, it
' swaps label text when the language setting is not "T". Callers must set the public fields before
' binding, because they are read then.
Option Compare Text

Imports Microsoft.VisualBasic
Imports System
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Partial Public Class rpt_CompanyAppoveOT
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Key passed to GET_ISO to fetch this report's ISO header text.
    ''' </summary>
    Const  CodeReport As String = "COMR_007"
    Public ShowDetail As Boolean = True
    Public ShowGroupCm1 As Boolean = True
    Public ShowTxtReport As String = ""
    Public ConfigReport As New VELSANIA_Function()

    Public GroupNameTree As String = " "
    Public GroupCm1_NewPageAfter As Boolean = False


    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub ShowGroupReport()
        If ShowGroupCm1 = False Then
            Me.groupHeaderSection.Visible = False
            ' Zeroing the height as well as hiding the section keeps it from leaving blank space.
            Me.groupHeaderSection.Height = New Telerik.Reporting.Drawing.Unit(0)
            Me.groupFooterSection.Height = New Telerik.Reporting.Drawing.Unit(0)
        Else
            Me.groupHeaderSection.Visible = True
        End If
        If GroupCm1_NewPageAfter = True Then
            groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.After
        End If

        ' Swaps the outer group's first grouping for the GroupNameTree expression and reuses that
        ' expression for the document map and header text; Groups(0) must already hold a grouping
        ' or RemoveAt throws.
        Groups(0).Groupings.RemoveAt(0)
        Groups(0).Groupings.Add(GroupNameTree)
        Groups(0).DocumentMapText = GroupNameTree
        Me.Txt_GroupCM1.Value = GroupNameTree

        ConfigReport.groupcodeCompany_DocumentMapText(Groups(1))

        If ShowDetail = False Then
            Me.detail.Visible = False
            Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0)
        Else
            Me.detail.Visible = True
        End If
    End Sub

    Private Sub rpt_CompanyAppoveOT_ItemDataBinding(sender As System.Object, e As System.EventArgs) Handles Me.ItemDataBinding
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        Me.Txt_CompanyName.Value = ConfigReport.LoadCompanyName
        ' A logo that fails to load is ignored so binding still finishes.
        Try
            Me.pic_Logo.Value = ConfigReport.LogoCompany
        Catch ex As Exception

        End Try
        ShowGroupReport()

        Me.Txt_ISO.Value = ConfigReport.GET_ISO(CodeReport)
        Me.TxtDatePrint.Value = ConfigReport.GET_DatePrint()
        Me.Txt_ReportName.Value = ConfigReport.ReportName & " " & ShowTxtReport

        Lang()
    End Sub
    Sub Lang()
        ' Text is replaced only when ShowLang differs from "T"; otherwise the design-time text
        ' stays.
        If ConfigReport.ShowLang <> "T" Then
            SetLabel(pageFooterSection1)
            SetLabel(pageHeaderSection1)
            SetLabel(groupHeaderSection)
            SetLabel(groupFooterSection)
            SetLabel(detail)

            ConfigReport.ChangNameCompany(txt_P1)
            ConfigReport.ChangNameCompany(txt_P2)
            ConfigReport.ChangNameCompany(txt_P3)
            ConfigReport.ChangNameCompany(txt_P4)
            ConfigReport.ChangNameCompany(txt_P5)
            ConfigReport.ChangNameCompany(txt_P6)
            ConfigReport.ChangNameCompany(txt_CmbName)
        End If
    End Sub
    Private Sub SetLabel(ByVal x As Telerik.Reporting.ReportItemBase)
        ' Only the direct items of the given section are scanned, not items nested inside
        ' containers.
        For Each itm As Telerik.Reporting.ReportItemBase In x.Items
            ' The "lbl" prefix check ignores case, and a failing Label_Text call leaves the
            ' textbox's existing value.
            If TypeOf itm Is Telerik.Reporting.TextBox AndAlso itm.Name.ToLower.StartsWith("lbl") Then
                Try
                    CType(itm, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(itm)
                Catch ex As Exception

                End Try

            End If
        Next
    End Sub
End Class
