Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' Landscape A4 log of company user account changes, grouped through GroupCM1 and filled from
''' SqlDataSource1.
''' </summary>
Public Class rpt_CompanyUserLog
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Renders the company user change log with Telerik Reporting. The designer-built layout is
    ''' adjusted at run time by the ItemDataBinding handler. That handler points SqlDataSource1 at
    ''' ConfigReport's connection, regroups GroupCM1 through ShowGroupReport, fills the header and
    ''' footer boxes, and then calls Lang to relabel column headings. ShowDetail, ShowTxtReport and
    ''' GroupNameTree are read during that event, so callers set them before rendering. Each
    ''' ItemDataBinding on the same instance edits GroupCM1 again, because ShowGroupReport changes
    ''' the group in place.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents Txt_ReportName As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ISO As Telerik.Reporting.TextBox
    Friend WithEvents Txt_CompanyName As Telerik.Reporting.TextBox
    Friend WithEvents TxtDatePrint As Telerik.Reporting.TextBox
    Friend WithEvents pic_Logo As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents lbl_LogRemark As Telerik.Reporting.TextBox
    Friend WithEvents lbl_LogDateTime As Telerik.Reporting.TextBox
    Friend WithEvents lbl_No As Telerik.Reporting.TextBox
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    Friend WithEvents lbl_UserName As Telerik.Reporting.TextBox
    Friend WithEvents lbl_GroupName As Telerik.Reporting.TextBox
    Friend WithEvents lbl_LogStatus As Telerik.Reporting.TextBox
    Friend WithEvents lbl_CkCom1 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_CkWeb1 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_CkUserID1 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Lock1 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_User_1 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_CkCom2 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_CkWeb2 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_CkUserID2 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Lock2 As Telerik.Reporting.TextBox
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents txt_LogRemark As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents txt_GroupName As Telerik.Reporting.TextBox
    Friend WithEvents txt_UserName As Telerik.Reporting.TextBox
    Friend WithEvents txt_LogStatus As Telerik.Reporting.TextBox
    Friend WithEvents txt_User_1 As Telerik.Reporting.TextBox
    Friend WithEvents CheckBox1 As Telerik.Reporting.CheckBox
    Friend WithEvents CheckBox2 As Telerik.Reporting.CheckBox
    Friend WithEvents CheckBox3 As Telerik.Reporting.CheckBox
    Friend WithEvents CheckBox4 As Telerik.Reporting.CheckBox
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Passed to GET_ISO to get the ISO text printed in the footer.
    ''' </summary>
    Const CodeReport As String = "COMR_010"
    ''' <summary>
    ''' Read by ShowGroupReport. False hides the detail rows and collapses their height, leaving
    ''' only the group sections and page header and footer.
    ''' </summary>
    Public ShowDetail As Boolean = True
    Public ShowGroupCm1 As Boolean = True
    ''' <summary>
    ''' Copied into Txt_ReportName during ItemDataBinding, replacing the design-time title text.
    ''' </summary>
    Public ShowTxtReport As String = ""
    ''' <summary>
    ''' Provides the connection string, ISO text, print date, company name, language code and
    ''' translated label text used by this report.
    ''' </summary>
    Public ConfigReport As New VELSANIA_Function
    ''' <summary>
    ''' Appended to GroupCM1 as a grouping and reused as that group's document map text.
    ''' </summary>
    Public GroupNameTree As String = " "
    Public GroupCm1_NewPageAfter As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each call removes the first grouping and appends GroupNameTree, so the group always keeps
    ''' two groupings. The first call drops the Company_Code grouping.
    ''' </summary>
    Public Sub ShowGroupReport()
        ' Groups(0) is GroupCM1, the only group added in InitializeComponent. Its design-time
        ' groupings are Company_Code and Nothing, which become Nothing and GroupNameTree after the
        ' first call. A second call on the same instance gives GroupNameTree twice.
        Groups(0).Groupings.RemoveAt(0)
        Groups(0).Groupings.Add(GroupNameTree)
        ' Keeps document map entries in step with the new grouping expression.
        Groups(0).DocumentMapText = GroupNameTree
        If ShowDetail = False Then
            detail.Visible = False
            ' The height is zeroed as well as hidden. The Else branch does not restore it, so it
            ' stays zero once ShowDetail was False for this instance.
            detail.Height = New Unit(0)
        Else
            ' Restores visibility when ShowDetail is True again; the height is not restored here.
            detail.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Runs before data is bound, so the connection and grouping changes take effect for this run.
    ''' </summary>
    Private Sub rpt_CompanyUserLog_ItemDataBinding(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ItemDataBinding
        ' Replaces the design-time connection on SqlDataSource1 before any query is sent.
        DataSource.ConnectionString = ConfigReport.SQL_Connection
        ShowGroupReport()
        ' The design-time "ISO Number" text is always overwritten with the value looked up for
        ' CodeReport.
        Txt_ISO.Value = ConfigReport.GET_ISO(CodeReport)
        ' Replaces the design-time "= Now()" expression, so the printed time comes from
        ' ConfigReport. The box's dd/MMM/yyyy HH:mm:ss format still applies to the value.
        TxtDatePrint.Value = ConfigReport.GET_DatePrint()
        Txt_CompanyName.Value = ConfigReport.ReportName
        Txt_ReportName.Value = ShowTxtReport
        ' Runs after the data-driven boxes are filled. SetLabel only touches lbl items, so these
        ' values are not overwritten.
        Lang()
    End Sub

    ''' <summary>
    ''' The design-time labels are Thai. Any language code other than T sends the page header, page
    ''' footer and detail sections through SetLabel; the group sections hold no items and are not
    ''' visited.
    ''' </summary>
    Sub Lang()
        ' Option Compare Text makes this test ignore case, so "t" also keeps the Thai labels.
        If ConfigReport.ShowLang <> "T" Then
            SetLabel(Me.pageFooterSection1)
            SetLabel(Me.pageHeaderSection1)
            SetLabel(Me.detail)
        End If
    End Sub

    ''' <summary>
    ''' Label_Text receives the whole TextBox rather than its name, and its result becomes the box's
    ''' new value.
    ''' </summary>
    Private Sub SetLabel(ByVal x As ReportItemBase)
        ' Only direct children of the section are visited. Nested items are not translated.
        For Each MyItem As ReportItemBase In x.Items
            ' Only items whose names start with lbl are relabelled. The txt_ and Txt_ boxes keep
            ' their bound values.
            If TypeOf MyItem Is TextBox AndAlso MyItem.Name.ToLower.StartsWith("lbl") Then
                ' If Label_Text throws for one item, that label keeps its design-time text and the
                ' loop moves on to the next item.
                Try
                    DirectCast(MyItem, TextBox).Value = ConfigReport.Label_Text(DirectCast(MyItem, TextBox))
                Catch ex As Exception

                End Try
            End If
        Next
    End Sub

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_CompanyUserLog))
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.lbl_No = New Telerik.Reporting.TextBox()
        Me.lbl_LogDateTime = New Telerik.Reporting.TextBox()
        Me.lbl_LogRemark = New Telerik.Reporting.TextBox()
        Me.lbl_GroupName = New Telerik.Reporting.TextBox()
        Me.lbl_UserName = New Telerik.Reporting.TextBox()
        Me.lbl_LogStatus = New Telerik.Reporting.TextBox()
        Me.lbl_CkCom1 = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.lbl_CkWeb1 = New Telerik.Reporting.TextBox()
        Me.lbl_CkUserID1 = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.lbl_Lock1 = New Telerik.Reporting.TextBox()
        Me.lbl_User_1 = New Telerik.Reporting.TextBox()
        Me.lbl_CkCom2 = New Telerik.Reporting.TextBox()
        Me.lbl_CkWeb2 = New Telerik.Reporting.TextBox()
        Me.lbl_CkUserID2 = New Telerik.Reporting.TextBox()
        Me.lbl_Lock2 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Txt_ReportName = New Telerik.Reporting.TextBox()
        Me.Txt_CompanyName = New Telerik.Reporting.TextBox()
        Me.pic_Logo = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txt_LogRemark = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txt_GroupName = New Telerik.Reporting.TextBox()
        Me.txt_UserName = New Telerik.Reporting.TextBox()
        Me.txt_LogStatus = New Telerik.Reporting.TextBox()
        Me.txt_User_1 = New Telerik.Reporting.TextBox()
        Me.CheckBox1 = New Telerik.Reporting.CheckBox()
        Me.CheckBox2 = New Telerik.Reporting.CheckBox()
        Me.CheckBox3 = New Telerik.Reporting.CheckBox()
        Me.CheckBox4 = New Telerik.Reporting.CheckBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.Txt_ISO = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TxtDatePrint = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229167461395264R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.None
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.0520833320915699R)
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.Style.Visible = False
        '
        'lbl_No
        '
        Me.lbl_No.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.12347275763750076R), Telerik.Reporting.Drawing.Unit.Cm(2.068159341812134R))
        Me.lbl_No.Name = "lbl_No"
        Me.lbl_No.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0464930534362793R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_No.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_No.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_No.Value = "ลำดับ"
        '
        'lbl_LogDateTime
        '
        Me.lbl_LogDateTime.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2964599132537842R), Telerik.Reporting.Drawing.Unit.Cm(2.068159341812134R))
        Me.lbl_LogDateTime.Name = "lbl_LogDateTime"
        Me.lbl_LogDateTime.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2580220699310303R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_LogDateTime.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_LogDateTime.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_LogDateTime.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_LogDateTime.Value = "แก้ไขเมื่อเวลา"
        '
        'lbl_LogRemark
        '
        Me.lbl_LogRemark.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.661092758178711R), Telerik.Reporting.Drawing.Unit.Cm(2.068159341812134R))
        Me.lbl_LogRemark.Name = "lbl_LogRemark"
        Me.lbl_LogRemark.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0992722511291504R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_LogRemark.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_LogRemark.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_LogRemark.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_LogRemark.Value = "ผู้แก้ไข"
        '
        'lbl_GroupName
        '
        Me.lbl_GroupName.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.875772476196289R), Telerik.Reporting.Drawing.Unit.Cm(2.085798501968384R))
        Me.lbl_GroupName.Name = "lbl_GroupName"
        Me.lbl_GroupName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0992722511291504R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_GroupName.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_GroupName.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_GroupName.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_GroupName.Value = "กลุ่มผู้ใช้"
        '
        'lbl_UserName
        '
        Me.lbl_UserName.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.083428382873535R), Telerik.Reporting.Drawing.Unit.Cm(2.085798501968384R))
        Me.lbl_UserName.Name = "lbl_UserName"
        Me.lbl_UserName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0992722511291504R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_UserName.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_UserName.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_UserName.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_UserName.Value = "ชื่อผู้ใช้"
        '
        'lbl_LogStatus
        '
        Me.lbl_LogStatus.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.269871711730957R), Telerik.Reporting.Drawing.Unit.Cm(2.085798501968384R))
        Me.lbl_LogStatus.Name = "lbl_LogStatus"
        Me.lbl_LogStatus.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0992722511291504R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_LogStatus.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_LogStatus.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_LogStatus.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_LogStatus.Value = "ACTION"
        '
        'lbl_CkCom1
        '
        Me.lbl_CkCom1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.493356704711914R), Telerik.Reporting.Drawing.Unit.Cm(1.821215033531189R))
        Me.lbl_CkCom1.Name = "lbl_CkCom1"
        Me.lbl_CkCom1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6837514638900757R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_CkCom1.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_CkCom1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_CkCom1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lbl_CkCom1.Value = "ตั้งค่า"
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.83003306388855R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.860000610351562R), Telerik.Reporting.Drawing.Unit.Cm(0.029999999329447746R))
        Me.Shape3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape3.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'lbl_CkWeb1
        '
        Me.lbl_CkWeb1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.38072967529297R), Telerik.Reporting.Drawing.Unit.Cm(1.821215033531189R))
        Me.lbl_CkWeb1.Name = "lbl_CkWeb1"
        Me.lbl_CkWeb1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6837514638900757R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_CkWeb1.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_CkWeb1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_CkWeb1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lbl_CkWeb1.Value = "ตั้งค่า"
        '
        'lbl_CkUserID1
        '
        Me.lbl_CkUserID1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.184322357177734R), Telerik.Reporting.Drawing.Unit.Cm(1.821215033531189R))
        Me.lbl_CkUserID1.Name = "lbl_CkUserID1"
        Me.lbl_CkUserID1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6837514638900757R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_CkUserID1.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_CkUserID1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_CkUserID1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lbl_CkUserID1.Value = "ตั้งค่า"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R), Telerik.Reporting.Drawing.Unit.Cm(1.632569432258606R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.863819122314453R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'lbl_Lock1
        '
        Me.lbl_Lock1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.992290496826172R), Telerik.Reporting.Drawing.Unit.Cm(1.8212146759033203R))
        Me.lbl_Lock1.Name = "lbl_Lock1"
        Me.lbl_Lock1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6837514638900757R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_Lock1.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Lock1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Lock1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lbl_Lock1.Value = "Lock"
        '
        'lbl_User_1
        '
        Me.lbl_User_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.84437370300293R), Telerik.Reporting.Drawing.Unit.Cm(2.085798501968384R))
        Me.lbl_User_1.Name = "lbl_User_1"
        Me.lbl_User_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.808230400085449R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_User_1.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_User_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_User_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lbl_User_1.Value = "แม่แบบ"
        '
        'lbl_CkCom2
        '
        Me.lbl_CkCom2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.493356704711914R), Telerik.Reporting.Drawing.Unit.Cm(2.3106937408447266R))
        Me.lbl_CkCom2.Name = "lbl_CkCom2"
        Me.lbl_CkCom2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6837514638900757R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_CkCom2.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_CkCom2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_CkCom2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lbl_CkCom2.Value = "บริษัทได้"
        '
        'lbl_CkWeb2
        '
        Me.lbl_CkWeb2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.38072967529297R), Telerik.Reporting.Drawing.Unit.Cm(2.3106937408447266R))
        Me.lbl_CkWeb2.Name = "lbl_CkWeb2"
        Me.lbl_CkWeb2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6837514638900757R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_CkWeb2.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_CkWeb2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_CkWeb2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lbl_CkWeb2.Value = "Webได้"
        '
        'lbl_CkUserID2
        '
        Me.lbl_CkUserID2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.184322357177734R), Telerik.Reporting.Drawing.Unit.Cm(2.3106937408447266R))
        Me.lbl_CkUserID2.Name = "lbl_CkUserID2"
        Me.lbl_CkUserID2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6837514638900757R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_CkUserID2.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_CkUserID2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_CkUserID2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lbl_CkUserID2.Value = "ระบบได้"
        '
        'lbl_Lock2
        '
        Me.lbl_Lock2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.992290496826172R), Telerik.Reporting.Drawing.Unit.Cm(2.3106937408447266R))
        Me.lbl_Lock2.Name = "lbl_Lock2"
        Me.lbl_Lock2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6837514638900757R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_Lock2.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Lock2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Lock2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lbl_Lock2.Value = "User"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.9931938648223877R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_ReportName, Me.Txt_CompanyName, Me.pic_Logo, Me.lbl_CkCom2, Me.lbl_LogDateTime, Me.lbl_LogRemark, Me.lbl_GroupName, Me.lbl_UserName, Me.lbl_LogStatus, Me.lbl_CkCom1, Me.lbl_CkWeb1, Me.lbl_CkUserID1, Me.Shape1, Me.lbl_Lock1, Me.lbl_User_1, Me.lbl_No, Me.lbl_CkWeb2, Me.lbl_CkUserID2, Me.lbl_Lock2, Me.Shape3})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Txt_ReportName
        '
        Me.Txt_ReportName.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.563097538185957E-09R), Telerik.Reporting.Drawing.Unit.Cm(0.7677083015441895R))
        Me.Txt_ReportName.Name = "Txt_ReportName"
        Me.Txt_ReportName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.906356811523438R), Telerik.Reporting.Drawing.Unit.Cm(0.6560415625572205R))
        Me.Txt_ReportName.Style.Font.Bold = False
        Me.Txt_ReportName.Style.Font.Name = "BrowalliaUPC"
        Me.Txt_ReportName.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.Txt_ReportName.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_ReportName.Value = "รายงาน สรุปวันทำงาน ระหว่างวันที่ 1/2/2558 ถึง 31/2/2558"
        '
        'Txt_CompanyName
        '
        Me.Txt_CompanyName.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_CompanyName.Name = "Txt_CompanyName"
        Me.Txt_CompanyName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.93865203857422R), Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R))
        Me.Txt_CompanyName.Style.Font.Bold = True
        Me.Txt_CompanyName.Style.Font.Name = "BrowalliaUPC"
        Me.Txt_CompanyName.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        Me.Txt_CompanyName.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_CompanyName.Style.Visible = True
        Me.Txt_CompanyName.Value = "EXAMPLE TRADING CO., LTD."
        '
        'pic_Logo
        '
        Me.pic_Logo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0.1354166716337204R))
        Me.pic_Logo.MimeType = "image/png"
        Me.pic_Logo.Name = "pic_Logo"
        Me.pic_Logo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.2058333158493042R))
        Me.pic_Logo.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.pic_Logo.Style.BackgroundImage.MimeType = ""
        Me.pic_Logo.Style.Visible = False
        Me.pic_Logo.Value = resources.GetObject("pic_Logo.Value")
        '
        'detail
        '
        Me.detail.DocumentMapText = ""
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.5590280294418335R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape2, Me.TextBox8, Me.txt_LogRemark, Me.TextBox10, Me.txt_GroupName, Me.txt_UserName, Me.txt_LogStatus, Me.txt_User_1, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.TextBox1})
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = True
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10583333671092987R), Telerik.Reporting.Drawing.Unit.Cm(1.2964582443237305R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.860000610351562R), Telerik.Reporting.Drawing.Unit.Cm(0.029999999329447746R))
        Me.Shape2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.0694444477558136R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0464930534362793R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.TextBox8.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox8.Value = "= Fields.ID_User_Log"
        '
        'txt_LogRemark
        '
        Me.txt_LogRemark.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.8559093475341797R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.txt_LogRemark.Name = "txt_LogRemark"
        Me.txt_LogRemark.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0992722511291504R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.txt_LogRemark.Style.Font.Name = "BrowalliaUPC"
        Me.txt_LogRemark.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_LogRemark.Value = "= Fields.LogRemark"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.531250536441803R), Telerik.Reporting.Drawing.Unit.Inch(0.2590770721435547R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(26.334096908569336R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.TextBox10.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox10.Value = "= Fields.WH_Person"
        '
        'txt_GroupName
        '
        Me.txt_GroupName.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.1215310096740723R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.txt_GroupName.Name = "txt_GroupName"
        Me.txt_GroupName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0992722511291504R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.txt_GroupName.Style.Font.Name = "BrowalliaUPC"
        Me.txt_GroupName.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_GroupName.Value = "= Fields.GroupName"
        '
        'txt_UserName
        '
        Me.txt_UserName.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.384387969970703R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.txt_UserName.Name = "txt_UserName"
        Me.txt_UserName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0992722511291504R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.txt_UserName.Style.Font.Name = "BrowalliaUPC"
        Me.txt_UserName.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_UserName.Value = "= Fields.UserName"
        '
        'txt_LogStatus
        '
        Me.txt_LogStatus.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.638893127441406R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.txt_LogStatus.Name = "txt_LogStatus"
        Me.txt_LogStatus.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0992722511291504R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.txt_LogStatus.Style.Font.Name = "BrowalliaUPC"
        Me.txt_LogStatus.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_LogStatus.Value = "= Fields.LogStatus"
        '
        'txt_User_1
        '
        Me.txt_User_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.802083015441895R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.txt_User_1.Name = "txt_User_1"
        Me.txt_User_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.808230400085449R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.txt_User_1.Style.Font.Name = "BrowalliaUPC"
        Me.txt_User_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_User_1.Value = "= Fields.User_1"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.095481872558594R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6254181861877441R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.CheckBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Value = "= Fields.CkConfigCompany"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.833333492279053R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6254181861877441R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.CheckBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Value = "=Fields.CkConfigWeb"
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(8.546875R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6254181861877441R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.CheckBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Value = "= Fields.CkConfigbyUserID"
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.229166984558105R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6254181861877441R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.CheckBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Value = "= Fields.PasswordLock"
        '
        'TextBox1
        '
        Me.TextBox1.Format = "{0:dd/MM/yyyy HH:mm}"
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.5104172825813293R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.284480571746826R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.TextBox1.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox1.Value = "= Fields.LogDateTime"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.559027910232544R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_ISO, Me.TextBox4, Me.TxtDatePrint})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'Txt_ISO
        '
        Me.Txt_ISO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.06770823895931244R), Telerik.Reporting.Drawing.Unit.Cm(0.49999934434890747R))
        Me.Txt_ISO.Name = "Txt_ISO"
        Me.Txt_ISO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.Txt_ISO.Style.Font.Bold = False
        Me.Txt_ISO.Style.Font.Name = "BrowalliaUPC"
        Me.Txt_ISO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.Txt_ISO.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_ISO.Value = "ISO Number"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.48999786376953R), Telerik.Reporting.Drawing.Unit.Cm(0.49999934434890747R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999990463256836R), Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R))
        Me.TextBox4.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Value = "= PageNumber + '/' + PageCount"
        '
        'TxtDatePrint
        '
        Me.TxtDatePrint.Format = "{0:dd/MMM/yyyy HH:mm:ss}"
        Me.TxtDatePrint.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.640209197998047R), Telerik.Reporting.Drawing.Unit.Cm(0.49999934434890747R))
        Me.TxtDatePrint.Name = "TxtDatePrint"
        Me.TxtDatePrint.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.711665630340576R), Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R))
        Me.TxtDatePrint.Style.Font.Name = "BrowalliaUPC"
        Me.TxtDatePrint.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TxtDatePrint.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TxtDatePrint.Value = "= Now()"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "AllaDex.My.MySettings.DBWeb"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'rpt_CompanyUserLog
        '
        Me.DataSource = Me.SqlDataSource1
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Company_Code"))
        group1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group1.Name = "GroupCM1"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rpt_CompanyUserLog"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(28.101943969726562R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
