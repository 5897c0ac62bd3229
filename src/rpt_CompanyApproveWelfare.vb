' Sets up a Telerik report when it binds data. The connection string, company name, logo, ISO
' code, print date and title all come from the shared ConfigReport helper. The caller sets the
' public flags before binding, and ShowGroupReport reads them to hide sections, add a page break
' and swap the first group's expression. Lang then relabels every "lbl" text box and renames the
' company fields when ShowLang is not "T".
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rpt_CompanyApproveWelfare
    Private Const CodeReport As String = "COMR_009"
    Public ShowDetail As Boolean = True
    Public ShowGroupCm1 As Boolean = True
    Public ShowTxtReport As String = ""
    Public ConfigReport As New VELSANIA_Function
    Public GroupNameTree As String = " "
    Public GroupCm1_NewPageAfter As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub ShowGroupReport()

        If ShowGroupCm1 = False Then 'ไม่แสดง Cm1
            groupHeaderSection.Visible = False
            ' The height is zeroed as well as hidden, and the footer is shrunk too, so a hidden
            ' group level takes no room.
            groupHeaderSection.Height = New Unit(0)

            groupFooterSection.Height = New Unit(0)

        Else
            groupHeaderSection.Visible = True


        End If
        If GroupCm1_NewPageAfter = True Then
            groupFooterSection.PageBreak = PageBreak.After
        End If


        'Add CmText
        Groups(0).Groupings.RemoveAt(0)
        ' The first group's single grouping is replaced by the GroupNameTree expression, which
        ' also becomes its document map text and header caption.
        Groups(0).Groupings.Add(GroupNameTree)
        Groups(0).DocumentMapText = GroupNameTree

        Txt_GroupCM1.Value = GroupNameTree

        ConfigReport.groupcodeCompany_DocumentMapText(Groups(1))


        If ShowDetail = False Then 'ไม่แสดง Detail
            detail.Visible = False
            detail.Height = New Unit(0)
        Else
            detail.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Flags set after construction take effect here, because ShowGroupReport runs only at binding
    ''' time.
    ''' </summary>
    Private Sub rpt_CompanyApproveWelfare_ItemDataBinding(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ItemDataBinding
        '//////////////โหลดค่าโปรแกรมทั่วไป
        'Set ข้อมูลของ Report
        DataSource.ConnectionString = ConfigReport.SQL_Connection 'เลือกใช้ SQL ตัวไหน 1 หรือ 2
        Txt_CompanyName.Value = ConfigReport.LoadCompanyName 'ชื่อบริษัท
        Try
            ' If loading the logo throws, the exception is swallowed, so the report still renders
            ' with the picture unchanged.
            pic_Logo.Value = ConfigReport.LogoCompany
        Catch ex As Exception
        End Try

        ShowGroupReport()

        Txt_ISO.Value = ConfigReport.GET_ISO(CodeReport)
        TxtDatePrint.Value = ConfigReport.GET_DatePrint

        Txt_ReportName.Value = ConfigReport.ReportName & " " & ShowTxtReport

        '//////////////////////////////////
        Lang()

    End Sub

    Public Sub Lang()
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
    ''' <summary>
    ''' Only the direct children of the section are visited. If Label_Text fails, the box keeps its
    ''' designer text.
    ''' </summary>
    Private Sub SetLabel(ByVal x As ReportItemBase)
        For Each item As ReportItemBase In x.Items
            If TypeOf item Is TextBox AndAlso item.Name.ToLower.StartsWith("lbl") Then
                Try
                    DirectCast(item, TextBox).Value = ConfigReport.Label_Text(DirectCast(item, TextBox))
                Catch ex As Exception
                End Try

            End If
        Next
    End Sub

End Class
