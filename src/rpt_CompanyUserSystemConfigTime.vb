Option Compare Text

Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' Prints a per-user menu rights list: one detail row per record from SqlDataSource1, showing the
''' menu code, the menu name and four checkboxes bound to ckView, ckAdd, ckEdit and CkDel. The
''' column headings sit in the group header, since that is the only section holding lbl TextBoxes.
''' When ItemDataBinding fires, the handler points the data source at ConfigReport's connection and
''' then calls Lang. Lang relabels the headings through ConfigReport unless ShowLang is "T".
''' ConfigReport is the one state shared by all of these steps.
''' </summary>
Public Class rpt_CompanyUserSystemConfigTime
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents lbl_Time As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents ckdel As Telerik.Reporting.CheckBox
    Friend WithEvents lbl_Menu As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Menu_Code As Telerik.Reporting.TextBox
    Friend WithEvents lbl_MenuNameT As Telerik.Reporting.TextBox
    Friend WithEvents lbl_View As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Add As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Edit As Telerik.Reporting.TextBox
    Friend WithEvents lbl_del As Telerik.Reporting.TextBox
    Friend WithEvents txt__Menu_Code As Telerik.Reporting.TextBox
    Friend WithEvents txt_MenuNameT As Telerik.Reporting.TextBox
    Friend WithEvents ckEdit As Telerik.Reporting.CheckBox
    Friend WithEvents ckAdd As Telerik.Reporting.CheckBox
    Friend WithEvents ckView As Telerik.Reporting.CheckBox

    ''' <summary>
    ''' Created with each report instance; it supplies the connection string, the language flag and
    ''' the heading texts used at binding time.
    ''' </summary>
    Public ConfigReport As New VELSANIA_Function

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_CompanyUserSystemConfigTime))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim ReportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.lbl_Time = New Telerik.Reporting.TextBox()
        Me.lbl_Menu = New Telerik.Reporting.TextBox()
        Me.lbl_Menu_Code = New Telerik.Reporting.TextBox()
        Me.lbl_MenuNameT = New Telerik.Reporting.TextBox()
        Me.lbl_View = New Telerik.Reporting.TextBox()
        Me.lbl_Add = New Telerik.Reporting.TextBox()
        Me.lbl_Edit = New Telerik.Reporting.TextBox()
        Me.lbl_del = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ckdel = New Telerik.Reporting.CheckBox()
        Me.txt__Menu_Code = New Telerik.Reporting.TextBox()
        Me.txt_MenuNameT = New Telerik.Reporting.TextBox()
        Me.ckEdit = New Telerik.Reporting.CheckBox()
        Me.ckAdd = New Telerik.Reporting.CheckBox()
        Me.ckView = New Telerik.Reporting.CheckBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.0520833320915699R)
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.7222321629524231R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lbl_Time, Me.lbl_Menu, Me.lbl_Menu_Code, Me.lbl_MenuNameT, Me.lbl_View, Me.lbl_Add, Me.lbl_Edit, Me.lbl_del})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'lbl_Time
        '
        Me.lbl_Time.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7620000839233398R), Telerik.Reporting.Drawing.Unit.Cm(0.10406951606273651R))
        Me.lbl_Time.Name = "lbl_Time"
        Me.lbl_Time.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.301999807357788R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_Time.Style.Font.Bold = True
        Me.lbl_Time.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Time.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Time.Style.Font.Underline = True
        Me.lbl_Time.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Time.Value = "ระบบเวลา"
        '
        'lbl_Menu
        '
        Me.lbl_Menu.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7780001163482666R), Telerik.Reporting.Drawing.Unit.Cm(0.6809360384941101R))
        Me.lbl_Menu.Name = "lbl_Menu"
        Me.lbl_Menu.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.301999807357788R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_Menu.Style.Font.Bold = True
        Me.lbl_Menu.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Menu.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Menu.Style.Font.Underline = True
        Me.lbl_Menu.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Menu.Value = "เมนูการใช้งาน"
        '
        'lbl_Menu_Code
        '
        Me.lbl_Menu_Code.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.777999997138977R), Telerik.Reporting.Drawing.Unit.Cm(1.257802963256836R))
        Me.lbl_Menu_Code.Name = "lbl_Menu_Code"
        Me.lbl_Menu_Code.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.021416425704956R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_Menu_Code.Style.Font.Bold = False
        Me.lbl_Menu_Code.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Menu_Code.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Menu_Code.Style.Font.Underline = False
        Me.lbl_Menu_Code.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Menu_Code.Value = "รหัสเมนู"
        '
        'lbl_MenuNameT
        '
        Me.lbl_MenuNameT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.799616813659668R), Telerik.Reporting.Drawing.Unit.Cm(1.257802963256836R))
        Me.lbl_MenuNameT.Name = "lbl_MenuNameT"
        Me.lbl_MenuNameT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.105581283569336R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_MenuNameT.Style.Font.Bold = False
        Me.lbl_MenuNameT.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_MenuNameT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_MenuNameT.Style.Font.Underline = False
        Me.lbl_MenuNameT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_MenuNameT.Value = "ชื่อเมนู"
        '
        'lbl_View
        '
        Me.lbl_View.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.905397415161133R), Telerik.Reporting.Drawing.Unit.Cm(1.257802963256836R))
        Me.lbl_View.Name = "lbl_View"
        Me.lbl_View.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0160008668899536R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_View.Style.Font.Bold = False
        Me.lbl_View.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_View.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_View.Style.Font.Underline = False
        Me.lbl_View.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_View.Value = "View"
        '
        'lbl_Add
        '
        Me.lbl_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.921598434448242R), Telerik.Reporting.Drawing.Unit.Cm(1.257802963256836R))
        Me.lbl_Add.Name = "lbl_Add"
        Me.lbl_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0160008668899536R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_Add.Style.Font.Bold = False
        Me.lbl_Add.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Add.Style.Font.Underline = False
        Me.lbl_Add.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Add.Value = "เพิ่ม"
        '
        'lbl_Edit
        '
        Me.lbl_Edit.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.937799453735352R), Telerik.Reporting.Drawing.Unit.Cm(1.257802963256836R))
        Me.lbl_Edit.Name = "lbl_Edit"
        Me.lbl_Edit.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0160008668899536R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_Edit.Style.Font.Bold = False
        Me.lbl_Edit.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Edit.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Edit.Style.Font.Underline = False
        Me.lbl_Edit.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Edit.Value = "แก้ไข"
        '
        'lbl_del
        '
        Me.lbl_del.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.954000473022461R), Telerik.Reporting.Drawing.Unit.Cm(1.257802963256836R))
        Me.lbl_del.Name = "lbl_del"
        Me.lbl_del.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0160008668899536R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_del.Style.Font.Bold = False
        Me.lbl_del.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_del.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_del.Style.Font.Underline = False
        Me.lbl_del.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_del.Value = "ลบ"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.0520833283662796R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.24534469842910767R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ckdel, Me.txt__Menu_Code, Me.txt_MenuNameT, Me.ckEdit, Me.ckAdd, Me.ckView})
        Me.detail.Name = "detail"
        '
        'ckdel
        '
        Me.ckdel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.100000381469727R), Telerik.Reporting.Drawing.Unit.Inch(0.018310546875R))
        Me.ckdel.Name = "ckdel"
        Me.ckdel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.3999999463558197R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.ckdel.Text = ""
        Me.ckdel.Value = "= Fields.CkDel"
        '
        'txt__Menu_Code
        '
        Me.txt__Menu_Code.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Inch(0.000000004139211640108442R))
        Me.txt__Menu_Code.Name = "txt__Menu_Code"
        Me.txt__Menu_Code.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.021416425704956R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.txt__Menu_Code.Style.Font.Name = "Browallia New"
        Me.txt__Menu_Code.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt__Menu_Code.Value = "= Fields.Menu_Code"
        '
        'txt_MenuNameT
        '
        Me.txt_MenuNameT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.4959120750427246R), Telerik.Reporting.Drawing.Unit.Inch(0.000000004139211640108442R))
        Me.txt_MenuNameT.Name = "txt_MenuNameT"
        Me.txt_MenuNameT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.105581283569336R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.txt_MenuNameT.Style.Font.Name = "Browallia New"
        Me.txt_MenuNameT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_MenuNameT.Value = "= Fields.Menu_NameT"
        '
        'ckEdit
        '
        Me.ckEdit.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.699921131134033R), Telerik.Reporting.Drawing.Unit.Inch(0.000000004139211640108442R))
        Me.ckEdit.Name = "ckEdit"
        Me.ckEdit.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.3999999463558197R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.ckEdit.Text = ""
        Me.ckEdit.Value = "= Fields.ckEdit"
        '
        'ckAdd
        '
        Me.ckAdd.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.29984188079834R), Telerik.Reporting.Drawing.Unit.Inch(0.000000004139211640108442R))
        Me.ckAdd.Name = "ckAdd"
        Me.ckAdd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.3999999463558197R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.ckAdd.Text = ""
        Me.ckAdd.Value = "= Fields.ckAdd"
        '
        'ckView
        '
        Me.ckView.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.8997628688812256R), Telerik.Reporting.Drawing.Unit.Inch(0.000000004139211640108442R))
        Me.ckView.Name = "ckView"
        Me.ckView.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.3999999463558197R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.ckView.Text = ""
        Me.ckView.Value = "= Fields.ckView"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.052083324640989304R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "AllaDex.My.MySettings.DBTG"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.Parameters.AddRange(New Telerik.Reporting.SqlDataSourceParameter() {New Telerik.Reporting.SqlDataSourceParameter("@Id_user", System.Data.DbType.String, "= Parameters.Id_user.Value")})
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'rpt_CompanyUserSystemConfigTime
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rpt_Lang"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
        ReportParameter1.Name = "Id_user"
        Me.ReportParameters.Add(ReportParameter1)
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(5.500000476837158R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ''' <summary>
    ''' Option Compare Text makes the "T" test case-insensitive, so "t" also keeps the designer
    ''' headings. Any other value relabels them.
    ''' </summary>
    Sub Lang()
        'Label
        If ConfigReport.ShowLang <> "T" Then
            ' As built here, the footer has no items and the detail holds only txt_ and ck items,
            ' so only the group header actually gets relabelled.
            SetLabel(Me.pageFooterSection1)
            SetLabel(Me.groupHeaderSection)
            SetLabel(Me.detail)
            Me.groupHeaderSection.Visible = True

            ' The menu-name cell is handed over separately because SetLabel skips it, as its name
            ' starts with "txt".
            ConfigReport.ChangNamePerson(Me.txt_MenuNameT)
        End If
    End Sub

    ''' <summary>
    ''' Visits only the section's direct children.
    ''' </summary>
    Private Sub SetLabel(ByVal x As Telerik.Reporting.ReportItemBase)
        For Each item As Telerik.Reporting.ReportItemBase In x.Items
            ' Only TextBoxes whose names start with "lbl", in any case, are relabelled. The txt_
            ' boxes keep their field bindings.
            If TypeOf (item) Is Telerik.Reporting.TextBox AndAlso item.Name.ToLower.StartsWith("lbl") Then
                ' If Label_Text throws, that heading keeps its designer text and the loop goes on.
                Try
                    DirectCast(item, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(DirectCast(item, Telerik.Reporting.TextBox))
                Catch ex As Exception
                End Try
            End If
        Next
    End Sub

    ''' <summary>
    ''' Replaces the designer's connection string with ConfigReport.SQL_Connection before the query
    ''' runs, then relabels the headings.
    ''' </summary>
    Private Sub rpt_CompanyUserSystemConfigTime_ItemDataBinding(sender As Object, e As System.EventArgs) Handles Me.ItemDataBinding
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        Lang()
    End Sub
End Class
