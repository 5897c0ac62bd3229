Partial Class rpt_CompanyUserSystemConfig
	''' <summary>
	''' Required method for telerik Reporting designer support - do not change
	''' the contents of this method with the code editor.
	''' </summary>
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_CompanyUserSystemConfig))
		Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
		Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
		Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
		Me.Txt_GroupCM1 = New Telerik.Reporting.TextBox()
		Me.TextBox3 = New Telerik.Reporting.TextBox()
		Me.Shape1 = New Telerik.Reporting.Shape()
		Me.Shape2 = New Telerik.Reporting.Shape()
		Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
		Me.Txt_ReportName = New Telerik.Reporting.TextBox()
		Me.detail = New Telerik.Reporting.DetailSection()
		Me.TextBox1 = New Telerik.Reporting.TextBox()
		Me.txt_Username = New Telerik.Reporting.TextBox()
		Me.SubReport1 = New Telerik.Reporting.SubReport()
		Me.SubReport2 = New Telerik.Reporting.SubReport()
		Me.SubReport3 = New Telerik.Reporting.SubReport()
		Me.SubReport4 = New Telerik.Reporting.SubReport()
		Me.SubReport5 = New Telerik.Reporting.SubReport()
		Me.SubReport6 = New Telerik.Reporting.SubReport()
		Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
		Me.TxtDatePrint = New Telerik.Reporting.TextBox()
		Me.TextBox5 = New Telerik.Reporting.TextBox()
		Me.Txt_ISO = New Telerik.Reporting.TextBox()
		Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'groupFooterSection1
		'
		Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.052083332091569901R)
		Me.groupFooterSection1.Name = "groupFooterSection1"
		'
		'groupHeaderSection1
		'
		Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.50000005960464478R)
		Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_GroupCM1, Me.TextBox3, Me.Shape1, Me.Shape2})
		Me.groupHeaderSection1.Name = "groupHeaderSection1"
		'
		'Txt_GroupCM1
		'
		Me.Txt_GroupCM1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.80000007152557373R), Telerik.Reporting.Drawing.Unit.Inch(0.20000001788139343R))
		Me.Txt_GroupCM1.Name = "Txt_GroupCM1"
		Me.Txt_GroupCM1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.5000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
		Me.Txt_GroupCM1.Style.Font.Name = "BrowalliaUPC"
		Me.Txt_GroupCM1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
		Me.Txt_GroupCM1.Value = "= Fields.GroupName"
		'
		'TextBox3
		'
		Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.25379964709281921R), Telerik.Reporting.Drawing.Unit.Cm(0.50800007581710815R))
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7780002355575562R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
		Me.TextBox3.Style.Font.Bold = True
		Me.TextBox3.Style.Font.Name = "BrowalliaUPC"
		Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
		Me.TextBox3.Style.Font.Underline = False
		Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox3.Value = "กลุ่มผู้ใช้ :"
		'
		'Shape1
		'
		Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.3113691788599908E-09R), Telerik.Reporting.Drawing.Unit.Inch(0.10000006109476089R))
		Me.Shape1.Name = "Shape1"
		Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
		Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(6.4999213218688965R), Telerik.Reporting.Drawing.Unit.Inch(0.0520833320915699R))
		Me.Shape1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		'
		'Shape2
		'
		Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.0R), Telerik.Reporting.Drawing.Unit.Inch(0.40000006556510925R))
		Me.Shape2.Name = "Shape2"
		Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
		Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(6.4999213218688965R), Telerik.Reporting.Drawing.Unit.Inch(0.0520833320915699R))
		Me.Shape2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		'
		'pageHeaderSection1
		'
		Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.30000001192092896R)
		Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_ReportName})
		Me.pageHeaderSection1.Name = "pageHeaderSection1"
		'
		'Txt_ReportName
		'
		Me.Txt_ReportName.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.998850873671472E-05R))
		Me.Txt_ReportName.Name = "Txt_ReportName"
		Me.Txt_ReportName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.509798049926758R), Telerik.Reporting.Drawing.Unit.Cm(0.76190006732940674R))
		Me.Txt_ReportName.Style.Font.Bold = False
		Me.Txt_ReportName.Style.Font.Name = "BrowalliaUPC"
		Me.Txt_ReportName.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
		Me.Txt_ReportName.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.Txt_ReportName.Value = "รายงาน สรุปวันทำงาน ระหว่างวันที่ 1/2/2558 ถึง 31/2/2558"
		'
		'detail
		'
		Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(5.152044296264648R)
		Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.txt_Username, Me.SubReport1, Me.SubReport2, Me.SubReport3, Me.SubReport4, Me.SubReport5, Me.SubReport6})
		Me.detail.Name = "detail"
		'
		'TextBox1
		'
		Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0320000648498535R), Telerik.Reporting.Drawing.Unit.Cm(0.25399988889694214R))
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7780002355575562R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
		Me.TextBox1.Style.Font.Bold = True
		Me.TextBox1.Style.Font.Name = "BrowalliaUPC"
		Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
		Me.TextBox1.Style.Font.Underline = False
		Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox1.Value = "ชื่อผู้ใช้ : "
		'
		'txt_Username
		'
		Me.txt_Username.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.6000001430511475R), Telerik.Reporting.Drawing.Unit.Inch(0.099999949336051941R))
		Me.txt_Username.Name = "txt_Username"
		Me.txt_Username.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.700000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
		Me.txt_Username.Style.Font.Name = "BrowalliaUPC"
		Me.txt_Username.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
		Me.txt_Username.Value = "= Fields.UserName"
		'
		'SubReport1
		'
		Me.SubReport1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Inch(0.40000009536743164R))
		Me.SubReport1.Name = "SubReport1"
		Dim TypeReportSource1 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
		TypeReportSource1.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
		TypeReportSource1.TypeName = "AllaDex.rpt_CompanyUserSystemConfigPerson, AllaDex, Version=1.0.0.0, Cultu" &
    "re=neutral, PublicKeyToken=null"
		Me.SubReport1.ReportSource = TypeReportSource1
		Me.SubReport1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(5.200000286102295R), Telerik.Reporting.Drawing.Unit.Inch(0.299999862909317R))
		Me.SubReport1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.SubReport1.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
		'
		'SubReport2
		'
		Me.SubReport2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.7999998927116394R), Telerik.Reporting.Drawing.Unit.Inch(0.800000011920929R))
		Me.SubReport2.Name = "SubReport2"
		Dim TypeReportSource2 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
		TypeReportSource2.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
		TypeReportSource2.TypeName = "AllaDex.rpt_CompanyUserSystemConfigPersonReport, AllaDex, Version=1.0.0.0" &
    ", Culture=neutral, PublicKeyToken=null"
		Me.SubReport2.ReportSource = TypeReportSource2
		Me.SubReport2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(5.200000286102295R), Telerik.Reporting.Drawing.Unit.Inch(0.299999862909317R))
		Me.SubReport2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.SubReport2.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
		'
		'SubReport3
		'
		Me.SubReport3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Inch(1.1999999284744263R))
		Me.SubReport3.Name = "SubReport3"
		Dim TypeReportSource3 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
		TypeReportSource3.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
		TypeReportSource3.TypeName = "AllaDex.rpt_CompanyUserSystemConfigTime, AllaDex, Version=1.0.0.0, Cultur" &
    "e=neutral, PublicKeyToken=null"
		Me.SubReport3.ReportSource = TypeReportSource3
		Me.SubReport3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(5.200000286102295R), Telerik.Reporting.Drawing.Unit.Inch(0.299999862909317R))
		Me.SubReport3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.SubReport3.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
		'
		'SubReport4
		'
		Me.SubReport4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.7999996542930603R), Telerik.Reporting.Drawing.Unit.Inch(1.5999999046325684R))
		Me.SubReport4.Name = "SubReport4"
		Dim TypeReportSource4 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
		TypeReportSource4.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
		TypeReportSource4.TypeName = "AllaDex.rpt_CompanyUserSystemConfigTimeReport, AllaDex, Version=1.0.0.0, " &
    "Culture=neutral, PublicKeyToken=null"
		Me.SubReport4.ReportSource = TypeReportSource4
		Me.SubReport4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(5.200000286102295R), Telerik.Reporting.Drawing.Unit.Inch(0.299999862909317R))
		Me.SubReport4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.SubReport4.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
		'
		'SubReport5
		'
		Me.SubReport5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(2.0R))
		Me.SubReport5.Name = "SubReport5"
		Dim TypeReportSource5 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
		TypeReportSource5.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
		TypeReportSource5.TypeName = "AllaDex.rpt_CompanyUserSystemConfigPayroll, AllaDex, Version=1.0.0.0, Cul" &
    "ture=neutral, PublicKeyToken=null"
		Me.SubReport5.ReportSource = TypeReportSource5
		Me.SubReport5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(5.200000286102295R), Telerik.Reporting.Drawing.Unit.Inch(0.299999862909317R))
		Me.SubReport5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.SubReport5.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
		'
		'SubReport6
		'
		Me.SubReport6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(2.3999998569488525R))
		Me.SubReport6.Name = "SubReport6"
		Dim TypeReportSource6 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
		TypeReportSource6.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
		TypeReportSource6.TypeName = "AllaDex.rpt_CompanyUserSystemConfigPayrollReport, AllaDex, Version=1.0.0." &
    "0, Culture=neutral, PublicKeyToken=null"
		Me.SubReport6.ReportSource = TypeReportSource6
		Me.SubReport6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(5.200000286102295R), Telerik.Reporting.Drawing.Unit.Inch(0.299999862909317R))
		Me.SubReport6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.SubReport6.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
		'
		'pageFooterSection1
		'
		Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.39247059822082520R)
		Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TxtDatePrint, Me.TextBox5, Me.Txt_ISO})
		Me.pageFooterSection1.Name = "pageFooterSection1"
		'
		'TxtDatePrint
		'
		Me.TxtDatePrint.Format = "{0:dd/MMM/yyyy HH:mm:ss}"
		Me.TxtDatePrint.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8741254806518555R), Telerik.Reporting.Drawing.Unit.Cm(0.39687499403953552R))
		Me.TxtDatePrint.Name = "TxtDatePrint"
		Me.TxtDatePrint.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7116656303405762R), Telerik.Reporting.Drawing.Unit.Cm(0.60000032186508179R))
		Me.TxtDatePrint.Style.Font.Name = "BrowalliaUPC"
		Me.TxtDatePrint.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
		Me.TxtDatePrint.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TxtDatePrint.Value = "= Now()"
		'
		'TextBox5
		'
		Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.7160005569458R), Telerik.Reporting.Drawing.Unit.Cm(0.39687499403953552R))
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999990463256836R), Telerik.Reporting.Drawing.Unit.Cm(0.60000032186508179R))
		Me.TextBox5.Style.Font.Name = "BrowalliaUPC"
		Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
		Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
		Me.TextBox5.Value = "= PageNumber + '/' + PageCount"
		'
		'Txt_ISO
		'
		Me.Txt_ISO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.25400000810623169R), Telerik.Reporting.Drawing.Unit.Cm(0.39687499403953552R))
		Me.Txt_ISO.Name = "Txt_ISO"
		Me.Txt_ISO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1120004653930664R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
		Me.Txt_ISO.Style.Font.Bold = False
		Me.Txt_ISO.Style.Font.Name = "BrowalliaUPC"
		Me.Txt_ISO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
		Me.Txt_ISO.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.Txt_ISO.Value = "ISO Number"
		'
		'SqlDataSource1
		'
		Me.SqlDataSource1.ConnectionString = "AllaDex.My.MySettings.Cyberhrmtest2"
		Me.SqlDataSource1.Name = "SqlDataSource1"
		Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
		Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
		Me.DataSource = Me.SqlDataSource1
		Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
		group1.GroupFooter = Me.groupFooterSection1
		group1.GroupHeader = Me.groupHeaderSection1
		group1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.GroupName"))
		group1.Name = "group1"
		Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
		Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection1, Me.groupFooterSection1, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
		Me.Name = "rpt_CompanyUserSystemConfig"
		Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(1.0R))
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
		StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
		StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
		Me.Width = Telerik.Reporting.Drawing.Unit.Inch(6.3842520713806152R)
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
	Friend WithEvents detail As Telerik.Reporting.DetailSection
	Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
	Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
	Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
	Friend WithEvents txt_Username As Telerik.Reporting.TextBox
	Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
	Friend WithEvents Txt_GroupCM1 As Telerik.Reporting.TextBox
	Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
	Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
	Friend WithEvents Txt_ReportName As Telerik.Reporting.TextBox
	Friend WithEvents TxtDatePrint As Telerik.Reporting.TextBox
	Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
	Friend WithEvents Txt_ISO As Telerik.Reporting.TextBox
	Friend WithEvents Shape1 As Telerik.Reporting.Shape
	Friend WithEvents Shape2 As Telerik.Reporting.Shape
	Friend WithEvents SubReport1 As Telerik.Reporting.SubReport
	Friend WithEvents SubReport2 As Telerik.Reporting.SubReport
	Friend WithEvents SubReport3 As Telerik.Reporting.SubReport
	Friend WithEvents SubReport4 As Telerik.Reporting.SubReport
	Friend WithEvents SubReport5 As Telerik.Reporting.SubReport
	Friend WithEvents SubReport6 As Telerik.Reporting.SubReport
End Class
