Option Compare Text
Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Public Class rpt_Master
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Key passed to GET_ISO to select this report's ISO number.
    ''' </summary>
    Private Const CodeReport As String = "R42"
    ''' <summary>
    ''' Read only when ShowGroupReport runs during ItemDataBinding, so it must be set before the
    ''' report is bound; False hides the detail rows and zeroes their height.
    ''' </summary>
    Public ShowDetail As Boolean = True
    ''' <summary>
    ''' Like ShowDetail, this is only read during ItemDataBinding; False hides the group header and
    ''' collapses both group sections.
    ''' </summary>
    Public ShowGroupCm1 As Boolean = True
    ''' <summary>
    ''' Appended to ConfigReport.ReportName after one space, so the default empty value still leaves
    ''' a trailing space, e.g. "Summary" becomes "Summary ".
    ''' </summary>
    Public ShowTxtReport As String = ""
    ''' <summary>
    ''' Supplies every runtime value the report shows: connection string, company name, logo, ISO
    ''' number, print date, language and label texts.
    ''' </summary>
    Public ConfigReport As New VELSANIA_Function()
    ''' <summary>
    ''' Used both as the grouping expression added in ShowGroupReport and as the group's document
    ''' map text.
    ''' </summary>
    Public GroupNameTree As String = " "
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub
    Public Sub ShowGroupReport()
        ' Zeroing the heights keeps hidden sections from leaving blank space; the footer gets no
        ' height here when the header is shown.
        If Not ShowGroupCm1 Then
            Me.groupHeaderSection.Visible = False
            Me.groupHeaderSection.Height = New Unit(0)
            Me.groupFooterSection.Height = New Unit(0)
        Else
            Me.groupHeaderSection.Visible = True
        End If
        ' Each call drops whatever grouping sits at index 0 and appends GroupNameTree, so only the
        ' first call replaces the designer's Company_Code grouping.
        Groups(0).Groupings.RemoveAt(0)
        ' Tracing the designer's list [Company_Code, Nothing]: the first call gives [Nothing,
        ' GroupNameTree] and a second call gives [GroupNameTree, GroupNameTree].
        Groups(0).Groupings.Add(GroupNameTree)
        Groups(0).DocumentMapText = GroupNameTree
        If Not ShowDetail Then
            Me.detail.Visible = False
            Me.detail.Height = New Unit(0)
        Else
            Me.detail.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Runs at bind time, so values set here replace the designer's literals, such as the sample
    ''' company name and "= Now()".
    ''' </summary>
    Private Sub rpt_Master_ItemDataBinding(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ItemDataBinding
        ' Replaces the designer connection string before any data is read.
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        'กำหนดข้อมูลเกี่ยวกับบริษัท 
        Txt_CompanyName.Value = ConfigReport.LoadCompanyName

        'กำหนดสัญลักษณ์บริษัท 
        Try
            ' If loading fails, the logo embedded at design time stays.
            pic_Logo.Value = ConfigReport.LogoCompany
        Catch ex As Exception

        End Try
        ' Grouping and section visibility are changed only after the connection string has been
        ' replaced.
        ShowGroupReport()

        'เลขที่ ISO และวันที่ในการปริ้น
        Txt_ISO.Value = ConfigReport.GET_ISO(CodeReport)
        ' The designer's Format "{0:dd/MMM/yyyy HH:mm:ss}" still applies to whatever value is
        ' returned here.
        TxtDatePrint.Value = ConfigReport.GET_DatePrint


        'ชื่อรายงาน
        Txt_ReportName.Value = ConfigReport.ReportName + " " + ShowTxtReport

        'กำหนดภาษา
        Lang()

    End Sub
    Public Sub Lang()
        ' Option Compare Text makes this test ignore case, so "t" also keeps the designer's Thai
        ' labels.
        If ConfigReport.ShowLang <> "T" Then
            ' Any value other than "T" takes this path, including an empty one, and each listed
            ' section is scanned in turn.
            SetLabel(pageFooterSection1)
            SetLabel(pageHeaderSection1)
            SetLabel(groupHeaderSection)
            SetLabel(groupFooterSection)
            SetLabel(detail)
        End If
    End Sub
    ''' <summary>
    ''' Only the section's direct items are scanned, not items nested inside them.
    ''' </summary>
    Private Sub SetLabel(ByVal x As Telerik.Reporting.ReportItemBase)
        ' In the designer layout, only the page header holds items named LBL, so the detail, group
        ' and footer scans change nothing unless items are added there.
        For Each item In x.Items
            ' ToLower lets the upper-case LBL1 to LBL4 names match "lbl".
            If TypeOf item Is TextBox AndAlso item.Name.ToLower.StartsWith("lbl") Then
                Try
                    ' A failed lookup leaves the designer's label text in place.
                    DirectCast(item, TextBox).Value = ConfigReport.Label_Text(DirectCast(item, TextBox))
                Catch ex As Exception

                End Try

            End If
        Next
    End Sub

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_Master))
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Txt_ReportName = New Telerik.Reporting.TextBox()
        Me.Txt_CompanyName = New Telerik.Reporting.TextBox()
        Me.pic_Logo = New Telerik.Reporting.PictureBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.LBL3 = New Telerik.Reporting.TextBox()
        Me.LBL4 = New Telerik.Reporting.TextBox()
        Me.LBL2 = New Telerik.Reporting.TextBox()
        Me.LBL1 = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txt_Code = New Telerik.Reporting.TextBox()
        Me.Txt_NameT = New Telerik.Reporting.TextBox()
        Me.Txt_NameO = New Telerik.Reporting.TextBox()
        Me.Txt_NameE = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Txt_ISO = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TxtDatePrint = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.24708364903926849R)
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.33756923675537109R)
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.Style.Visible = True
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.3636107444763184R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_ReportName, Me.Txt_CompanyName, Me.pic_Logo, Me.Shape1, Me.LBL3, Me.LBL4, Me.LBL2, Me.LBL1, Me.Shape3})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Txt_ReportName
        '
        Me.Txt_ReportName.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5630975381859573E-09R), Telerik.Reporting.Drawing.Unit.Cm(0.76770830154418945R))
        Me.Txt_ReportName.Name = "Txt_ReportName"
        Me.Txt_ReportName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.426460266113281R), Telerik.Reporting.Drawing.Unit.Cm(0.65604156255722046R))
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
        Me.Txt_CompanyName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.405836105346681R), Telerik.Reporting.Drawing.Unit.Cm(0.79999995231628418R))
        Me.Txt_CompanyName.Style.Font.Bold = True
        Me.Txt_CompanyName.Style.Font.Name = "BrowalliaUPC"
        Me.Txt_CompanyName.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        Me.Txt_CompanyName.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_CompanyName.Value = "NORTHWIND SYSTEMS CO., LTD."
        '
        'pic_Logo
        '
        Me.pic_Logo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(0.1354166716337204R))
        Me.pic_Logo.MimeType = "image/png"
        Me.pic_Logo.Name = "pic_Logo"
        Me.pic_Logo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(1.2058333158493042R))
        Me.pic_Logo.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pic_Logo.Style.BackgroundImage.MimeType = ""
        Me.pic_Logo.Style.Visible = True
        Me.pic_Logo.Value = resources.GetObject("pic_Logo.Value")
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.052916664630174637R), Telerik.Reporting.Drawing.Unit.Cm(1.4650001525878906R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.414791107177734R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'LBL3
        '
        Me.LBL3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.6002779006958008R), Telerik.Reporting.Drawing.Unit.Cm(1.5786805152893066R))
        Me.LBL3.Name = "LBL3"
        Me.LBL3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3879170417785645R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.LBL3.Style.Font.Name = "BrowalliaUPC"
        Me.LBL3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.LBL3.Value = "= ""ชื่อ (Eng)"""
        '
        'LBL4
        '
        Me.LBL4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.040973663330078R), Telerik.Reporting.Drawing.Unit.Cm(1.5786805152893066R))
        Me.LBL4.Name = "LBL4"
        Me.LBL4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3879170417785645R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.LBL4.Style.Font.Name = "BrowalliaUPC"
        Me.LBL4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.LBL4.Value = "= ""ชื่อ (Other)"""
        '
        'LBL2
        '
        Me.LBL2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1884722709655762R), Telerik.Reporting.Drawing.Unit.Cm(1.5786805152893066R))
        Me.LBL2.Name = "LBL2"
        Me.LBL2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3879170417785645R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.LBL2.Style.Font.Name = "BrowalliaUPC"
        Me.LBL2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.LBL2.Value = "= ""ชือ (TH)"""
        '
        'LBL1
        '
        Me.LBL1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.158749997615814R), Telerik.Reporting.Drawing.Unit.Cm(1.5786805152893066R))
        Me.LBL1.Name = "LBL1"
        Me.LBL1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9735414981842041R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.LBL1.Style.Font.Name = "BrowalliaUPC"
        Me.LBL1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.LBL1.Value = "= ""รหัส"""
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.052916664630174637R), Telerik.Reporting.Drawing.Unit.Cm(2.1431243419647217R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.414791107177734R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape3.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.30828964710235596R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_Code, Me.Txt_NameT, Me.Txt_NameO, Me.Txt_NameE})
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = True
        '
        'txt_Code
        '
        Me.txt_Code.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.158749997615814R), Telerik.Reporting.Drawing.Unit.Cm(0.079374998807907104R))
        Me.txt_Code.Name = "txt_Code"
        Me.txt_Code.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9735414981842041R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.txt_Code.Style.Font.Name = "BrowalliaUPC"
        Me.txt_Code.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_Code.Value = "= Fields.Code"
        '
        'Txt_NameT
        '
        Me.Txt_NameT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1884722709655762R), Telerik.Reporting.Drawing.Unit.Cm(0.079374998807907104R))
        Me.Txt_NameT.Name = "Txt_NameT"
        Me.Txt_NameT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3879170417785645R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.Txt_NameT.Style.Font.Name = "BrowalliaUPC"
        Me.Txt_NameT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.Txt_NameT.Value = "= Fields.NameT"
        '
        'Txt_NameO
        '
        Me.Txt_NameO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.040973663330078R), Telerik.Reporting.Drawing.Unit.Cm(0.079374998807907104R))
        Me.Txt_NameO.Name = "Txt_NameO"
        Me.Txt_NameO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3879170417785645R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.Txt_NameO.Style.Font.Name = "BrowalliaUPC"
        Me.Txt_NameO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.Txt_NameO.Value = "= Fields.NameO"
        '
        'Txt_NameE
        '
        Me.Txt_NameE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.6002779006958008R), Telerik.Reporting.Drawing.Unit.Cm(0.079374998807907104R))
        Me.Txt_NameE.Name = "Txt_NameE"
        Me.Txt_NameE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3879170417785645R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.Txt_NameE.Style.Font.Name = "BrowalliaUPC"
        Me.Txt_NameE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.Txt_NameE.Value = "= Fields.NameE"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.188332200050354R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape2, Me.Txt_ISO, Me.TextBox4, Me.TxtDatePrint})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.052916664630174637R), Telerik.Reporting.Drawing.Unit.Cm(0.26458331942558289R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.388332366943359R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Txt_ISO
        '
        Me.Txt_ISO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.067708238959312439R), Telerik.Reporting.Drawing.Unit.Cm(0.49999934434890747R))
        Me.Txt_ISO.Name = "Txt_ISO"
        Me.Txt_ISO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.Txt_ISO.Style.Font.Bold = False
        Me.Txt_ISO.Style.Font.Name = "BrowalliaUPC"
        Me.Txt_ISO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.Txt_ISO.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_ISO.Value = "ISO Number"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.891042709350586R), Telerik.Reporting.Drawing.Unit.Cm(0.49999934434890747R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999990463256836R), Telerik.Reporting.Drawing.Unit.Cm(0.60000032186508179R))
        Me.TextBox4.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Value = "= PageNumber + '/' + PageCount"
        '
        'TxtDatePrint
        '
        Me.TxtDatePrint.Format = "{0:dd/MMM/yyyy HH:mm:ss}"
        Me.TxtDatePrint.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.14708423614502R), Telerik.Reporting.Drawing.Unit.Cm(0.49999934434890747R))
        Me.TxtDatePrint.Name = "TxtDatePrint"
        Me.TxtDatePrint.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.711665630340576R), Telerik.Reporting.Drawing.Unit.Cm(0.60000032186508179R))
        Me.TxtDatePrint.Style.Font.Name = "BrowalliaUPC"
        Me.TxtDatePrint.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TxtDatePrint.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TxtDatePrint.Value = "= Now()"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "AllaDex.My.MySettings.Casino"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = "SELECT        Cmb1Code AS Code, Cmb1NameT AS NameT, Cmb1NameE AS NameE, '' AS " &
    "NameO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            PNM_Cmb1"
        '
        'rpt_Master
        '
        Me.DataSource = Me.SqlDataSource1
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Company_Code"))
        group1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group1.Name = "GroupCM1"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rpt_Master"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.5170841217041R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Set as the report's DataSource in InitializeComponent; its designer connection string is
    ''' overwritten during ItemDataBinding.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents Txt_ReportName As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ISO As Telerik.Reporting.TextBox
    Friend WithEvents Txt_CompanyName As Telerik.Reporting.TextBox
    Friend WithEvents TxtDatePrint As Telerik.Reporting.TextBox
    Friend WithEvents pic_Logo As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents txt_Code As Telerik.Reporting.TextBox
    Friend WithEvents Txt_NameT As Telerik.Reporting.TextBox
    Friend WithEvents Txt_NameO As Telerik.Reporting.TextBox
    Friend WithEvents Txt_NameE As Telerik.Reporting.TextBox
    Friend WithEvents LBL3 As Telerik.Reporting.TextBox
    Friend WithEvents LBL4 As Telerik.Reporting.TextBox
    Friend WithEvents LBL2 As Telerik.Reporting.TextBox
    Friend WithEvents LBL1 As Telerik.Reporting.TextBox
    Friend WithEvents Shape3 As Telerik.Reporting.Shape

End Class
