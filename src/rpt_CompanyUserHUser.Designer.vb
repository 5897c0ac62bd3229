Partial Class rpt_CompanyUserHUser
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim TypeReportSource1 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
        Dim TypeReportSource2 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
        Dim TypeReportSource3 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
        Dim TypeReportSource4 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
        Dim TypeReportSource5 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
        Dim TypeReportSource6 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
        Dim TypeReportSource7 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
        Dim TypeReportSource8 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
        Dim TypeReportSource9 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
        Dim TypeReportSource10 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
        Dim TypeReportSource11 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
        Dim TypeReportSource12 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
        Dim TypeReportSource13 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
        Dim TypeReportSource14 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
        Dim TypeReportSource15 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
        Dim TypeReportSource16 As Telerik.Reporting.TypeReportSource = New Telerik.Reporting.TypeReportSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_CompanyUserHUser))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.Txt_GroupCM1 = New Telerik.Reporting.TextBox()
        Me.lblGroupName = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.lbl_Company_NameT = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Txt_ReportName = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.lblUsername = New Telerik.Reporting.TextBox()
        Me.txt_Username = New Telerik.Reporting.TextBox()
        Me.SubReport1 = New Telerik.Reporting.SubReport()
        Me.SubReport2 = New Telerik.Reporting.SubReport()
        Me.SubReport3 = New Telerik.Reporting.SubReport()
        Me.SubReport4 = New Telerik.Reporting.SubReport()
        Me.SubReport5 = New Telerik.Reporting.SubReport()
        Me.SubReport6 = New Telerik.Reporting.SubReport()
        Me.SubReport7 = New Telerik.Reporting.SubReport()
        Me.SubReport8 = New Telerik.Reporting.SubReport()
        Me.SubReport9 = New Telerik.Reporting.SubReport()
        Me.SubReport10 = New Telerik.Reporting.SubReport()
        Me.SubReport11 = New Telerik.Reporting.SubReport()
        Me.SubReport12 = New Telerik.Reporting.SubReport()
        Me.SubReport13 = New Telerik.Reporting.SubReport()
        Me.SubReport14 = New Telerik.Reporting.SubReport()
        Me.SubReport15 = New Telerik.Reporting.SubReport()
        Me.SubReport16 = New Telerik.Reporting.SubReport()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TxtDatePrint = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.Txt_ISO = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.0520833320915699R)
        Me.groupFooterSection1.Name = "groupFooterSection1"
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.5000000596046448R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_GroupCM1, Me.lblGroupName, Me.Shape1, Me.Shape2})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        '
        'Txt_GroupCM1
        '
        Me.Txt_GroupCM1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(0.20000001788139343R))
        Me.Txt_GroupCM1.Name = "Txt_GroupCM1"
        Me.Txt_GroupCM1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.500000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.Txt_GroupCM1.Style.Font.Name = "BrowalliaUPC"
        Me.Txt_GroupCM1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.Txt_GroupCM1.Value = "= Fields.GroupName"
        '
        'lblGroupName
        '
        Me.lblGroupName.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2537996470928192R), Telerik.Reporting.Drawing.Unit.Cm(0.5080000758171082R))
        Me.lblGroupName.Name = "lblGroupName"
        Me.lblGroupName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7780002355575562R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lblGroupName.Style.Font.Bold = True
        Me.lblGroupName.Style.Font.Name = "BrowalliaUPC"
        Me.lblGroupName.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lblGroupName.Style.Font.Underline = False
        Me.lblGroupName.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblGroupName.Value = "กลุ่มผู้ใช้ :"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.311369178859991E-09R), Telerik.Reporting.Drawing.Unit.Inch(0.1000000610947609R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(6.4999213218688965R), Telerik.Reporting.Drawing.Unit.Inch(0.0520833320915699R))
        Me.Shape1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.0R), Telerik.Reporting.Drawing.Unit.Inch(0.40000006556510925R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(6.4999213218688965R), Telerik.Reporting.Drawing.Unit.Inch(0.0520833320915699R))
        Me.Shape2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'lbl_Company_NameT
        '
        Me.lbl_Company_NameT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.208000183105469R), Telerik.Reporting.Drawing.Unit.Cm(0.25399988889694214R))
        Me.lbl_Company_NameT.Name = "lbl_Company_NameT"
        Me.lbl_Company_NameT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.777999758720398R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_Company_NameT.Style.Font.Bold = True
        Me.lbl_Company_NameT.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Company_NameT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Company_NameT.Style.Font.Underline = False
        Me.lbl_Company_NameT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Company_NameT.Value = "ผู้มีสิทธิ์"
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
        Me.Txt_ReportName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.509798049926758R), Telerik.Reporting.Drawing.Unit.Cm(0.7619000673294067R))
        Me.Txt_ReportName.Style.Font.Bold = False
        Me.Txt_ReportName.Style.Font.Name = "BrowalliaUPC"
        Me.Txt_ReportName.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.Txt_ReportName.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_ReportName.Value = "รายงาน สรุปวันทำงาน ระหว่างวันที่ 1/2/2558 ถึง 31/2/2558"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(5.152044296264648R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lblUsername, Me.lbl_Company_NameT, Me.txt_Username, Me.SubReport1, Me.SubReport2, Me.SubReport3, Me.SubReport4, Me.SubReport5, Me.SubReport6, Me.SubReport7, Me.SubReport8, Me.SubReport9, Me.SubReport10, Me.SubReport11, Me.SubReport12, Me.SubReport13, Me.SubReport14, Me.SubReport15, Me.SubReport16})
        Me.detail.Name = "detail"
        '
        'lblUsername
        '
        Me.lblUsername.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0320000648498535R), Telerik.Reporting.Drawing.Unit.Cm(0.25399988889694214R))
        Me.lblUsername.Name = "lblUsername"
        Me.lblUsername.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7780002355575562R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lblUsername.Style.Font.Bold = True
        Me.lblUsername.Style.Font.Name = "BrowalliaUPC"
        Me.lblUsername.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lblUsername.Style.Font.Underline = False
        Me.lblUsername.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblUsername.Value = "ชื่อผู้ใช้ : "
        '
        'txt_Username
        '
        Me.txt_Username.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.6000001430511475R), Telerik.Reporting.Drawing.Unit.Inch(0.09999994933605194R))
        Me.txt_Username.Name = "txt_Username"
        Me.txt_Username.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.700000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.txt_Username.Style.Font.Name = "BrowalliaUPC"
        Me.txt_Username.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_Username.Value = "= Fields.UserName"
        '
        'SubReport1
        '
        Me.SubReport1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(0.3604167699813843R))
        Me.SubReport1.Name = "SubReport1"
        TypeReportSource1.Parameters.Add(New Telerik.Reporting.Parameter("ID_User", "= Fields.ID_User"))
        TypeReportSource1.TypeName = "AllaDex.rpt_CompanyUserProgram, AllaDex, Version=1.0.0.0, Culture=neutral, PublicKeyToken=null"
        Me.SubReport1.ReportSource = TypeReportSource1
        Me.SubReport1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(4.500000476837158R), Telerik.Reporting.Drawing.Unit.Inch(0.19999989867210388R))
        Me.SubReport1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'SubReport2
        '
        Me.SubReport2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(0.6604167819023132R))
        Me.SubReport2.Name = "SubReport2"
        TypeReportSource2.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
        TypeReportSource2.TypeName = "AllaDex.rpt_CompanyUserCompany, AllaDex, Version=1.0.0.0, Culture=neutral, PublicKeyToken=null"
        Me.SubReport2.ReportSource = TypeReportSource2
        Me.SubReport2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(4.500000476837158R), Telerik.Reporting.Drawing.Unit.Inch(0.19999989867210388R))
        Me.SubReport2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'SubReport3
        '
        Me.SubReport3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(0.9604165554046631R))
        Me.SubReport3.Name = "SubReport3"
        TypeReportSource3.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
        TypeReportSource3.TypeName = "AllaDex.rpt_CompanyUsertypeEmproyee, AllaDex, Version=1.0.0.0, Culture=neutral, PublicKeyToken=null"
        Me.SubReport3.ReportSource = TypeReportSource3
        Me.SubReport3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(4.500000476837158R), Telerik.Reporting.Drawing.Unit.Inch(0.19999989867210388R))
        Me.SubReport3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'SubReport4
        '
        Me.SubReport4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(1.2604166269302368R))
        Me.SubReport4.Name = "SubReport4"
        TypeReportSource4.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
        TypeReportSource4.TypeName = "AllaDex.rpt_CompanyUserLevelSee, AllaDex, Version=1.0.0.0, Culture=neutral, PublicKeyToken=null"
        Me.SubReport4.ReportSource = TypeReportSource4
        Me.SubReport4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(4.500000476837158R), Telerik.Reporting.Drawing.Unit.Inch(0.19999989867210388R))
        Me.SubReport4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'SubReport5
        '
        Me.SubReport5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(1.5604166984558105R))
        Me.SubReport5.Name = "SubReport5"
        TypeReportSource5.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
        TypeReportSource5.TypeName = "AllaDex.rpt_CompanyUserCmb1, AllaDex, Version=1.0.0.0, Culture=neutral, PublicKeyToken=null"
        Me.SubReport5.ReportSource = TypeReportSource5
        Me.SubReport5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(4.500000476837158R), Telerik.Reporting.Drawing.Unit.Inch(0.19999989867210388R))
        Me.SubReport5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'SubReport6
        '
        Me.SubReport6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(1.8604170083999634R))
        Me.SubReport6.Name = "SubReport6"
        TypeReportSource6.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
        TypeReportSource6.TypeName = "AllaDex.rpt_CompanyUserCmb2, AllaDex, Version=1.0.0.0, Culture=neutral, PublicKeyToken=null"
        Me.SubReport6.ReportSource = TypeReportSource6
        Me.SubReport6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(4.500000476837158R), Telerik.Reporting.Drawing.Unit.Inch(0.19999989867210388R))
        Me.SubReport6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'SubReport7
        '
        Me.SubReport7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(2.160416603088379R))
        Me.SubReport7.Name = "SubReport7"
        TypeReportSource7.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
        TypeReportSource7.TypeName = "AllaDex.rpt_CompanyUserCmb3, AllaDex, Version=1.0.0.0, Culture=neutral, PublicKeyToken=null"
        Me.SubReport7.ReportSource = TypeReportSource7
        Me.SubReport7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(4.500000476837158R), Telerik.Reporting.Drawing.Unit.Inch(0.19999989867210388R))
        Me.SubReport7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'SubReport8
        '
        Me.SubReport8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(2.460416555404663R))
        Me.SubReport8.Name = "SubReport8"
        TypeReportSource8.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
        TypeReportSource8.TypeName = "AllaDex.rpt_CompanyUserCmb4, AllaDex, Version=1.0.0.0, Culture=neutral, PublicKeyToken=null"
        Me.SubReport8.ReportSource = TypeReportSource8
        Me.SubReport8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(4.500000476837158R), Telerik.Reporting.Drawing.Unit.Inch(0.19999989867210388R))
        Me.SubReport8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'SubReport9
        '
        Me.SubReport9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(2.7604167461395264R))
        Me.SubReport9.Name = "SubReport9"
        TypeReportSource9.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
        TypeReportSource9.TypeName = "AllaDex.rpt_CompanyUserCmb5, AllaDex, Version=1.0.0.0, Culture=neutral, PublicKeyToken=null"
        Me.SubReport9.ReportSource = TypeReportSource9
        Me.SubReport9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(4.500000476837158R), Telerik.Reporting.Drawing.Unit.Inch(0.19999989867210388R))
        Me.SubReport9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'SubReport10
        '
        Me.SubReport10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(3.0604169368743896R))
        Me.SubReport10.Name = "SubReport10"
        TypeReportSource10.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
        TypeReportSource10.TypeName = "AllaDex.rpt_CompanyUserCmb6, AllaDex, Version=1.0.0.0, Culture=neutral, PublicKeyToken=null"
        Me.SubReport10.ReportSource = TypeReportSource10
        Me.SubReport10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(4.500000476837158R), Telerik.Reporting.Drawing.Unit.Inch(0.19999989867210388R))
        Me.SubReport10.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.SubReport10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'SubReport11
        '
        Me.SubReport11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(3.360417127609253R))
        Me.SubReport11.Name = "SubReport11"
        TypeReportSource11.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
        TypeReportSource11.TypeName = "AllaDex.rpt_CompanyUserCmb7, AllaDex, Version=1.0.0.0, Culture=neutral, PublicKeyToken=null"
        Me.SubReport11.ReportSource = TypeReportSource11
        Me.SubReport11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(4.500000476837158R), Telerik.Reporting.Drawing.Unit.Inch(0.19999989867210388R))
        Me.SubReport11.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.SubReport11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'SubReport12
        '
        Me.SubReport12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(3.660416603088379R))
        Me.SubReport12.Name = "SubReport12"
        TypeReportSource12.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
        TypeReportSource12.TypeName = "AllaDex.rpt_CompanyUserCmb8, AllaDex, Version=1.0.0.0, Culture=neutral, PublicKeyToken=null"
        Me.SubReport12.ReportSource = TypeReportSource12
        Me.SubReport12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(4.500000476837158R), Telerik.Reporting.Drawing.Unit.Inch(0.19999989867210388R))
        Me.SubReport12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'SubReport13
        '
        Me.SubReport13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(3.960416793823242R))
        Me.SubReport13.Name = "SubReport13"
        TypeReportSource13.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
        TypeReportSource13.TypeName = "AllaDex.rpt_CompanyUserCmb9, AllaDex, Version=1.0.0.0, Culture=neutral, PublicKeyToken=null"
        Me.SubReport13.ReportSource = TypeReportSource13
        Me.SubReport13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(4.500000476837158R), Telerik.Reporting.Drawing.Unit.Inch(0.19999989867210388R))
        Me.SubReport13.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.SubReport13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'SubReport14
        '
        Me.SubReport14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(4.260417461395264R))
        Me.SubReport14.Name = "SubReport14"
        TypeReportSource14.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
        TypeReportSource14.TypeName = "AllaDex.rpt_CompanyUserCmb10, AllaDex, Version=1.0.0.0, Culture=neutral, PublicKeyToken=null"
        Me.SubReport14.ReportSource = TypeReportSource14
        Me.SubReport14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(4.500000476837158R), Telerik.Reporting.Drawing.Unit.Inch(0.19999989867210388R))
        Me.SubReport14.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.SubReport14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'SubReport15
        '
        Me.SubReport15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(4.5604166984558105R))
        Me.SubReport15.Name = "SubReport15"
        TypeReportSource15.Parameters.Add(New Telerik.Reporting.Parameter("Id_user", "= Fields.ID_User"))
        TypeReportSource15.TypeName = "AllaDex.rpt_CompanyUserEmployee, AllaDex, Version=1.0.0.0, Culture=neutral, PublicKeyToken=null"
        Me.SubReport15.ReportSource = TypeReportSource15
        Me.SubReport15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(4.500000476837158R), Telerik.Reporting.Drawing.Unit.Inch(0.19999989867210388R))
        Me.SubReport15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'SubReport16
        '
        Me.SubReport16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Inch(4.860416889190674R))
        Me.SubReport16.Name = "SubReport16"
        TypeReportSource16.Parameters.Add(New Telerik.Reporting.Parameter("ID_User", "= Fields.ID_User"))
        TypeReportSource16.TypeName = "AllaDex.rpt_CompanyUserMaster, AllaDex, Version=1.0.0.0, Culture=neutral, PublicKeyToken=null"
        Me.SubReport16.ReportSource = TypeReportSource16
        Me.SubReport16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(4.500000476837158R), Telerik.Reporting.Drawing.Unit.Inch(0.19999989867210388R))
        Me.SubReport16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.3924705982208252R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TxtDatePrint, Me.TextBox5, Me.Txt_ISO})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TxtDatePrint
        '
        Me.TxtDatePrint.Format = "{0:dd/MMM/yyyy HH:mm:ss}"
        Me.TxtDatePrint.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.874125480651855R), Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R))
        Me.TxtDatePrint.Name = "TxtDatePrint"
        Me.TxtDatePrint.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.711665630340576R), Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R))
        Me.TxtDatePrint.Style.Font.Name = "BrowalliaUPC"
        Me.TxtDatePrint.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TxtDatePrint.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TxtDatePrint.Value = "= Now()"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.7160005569458R), Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999990463256836R), Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R))
        Me.TextBox5.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.Value = "= PageNumber + '/' + PageCount"
        '
        'Txt_ISO
        '
        Me.Txt_ISO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2540000081062317R), Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R))
        Me.Txt_ISO.Name = "Txt_ISO"
        Me.Txt_ISO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.112000465393066R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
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
        '
        'rpt_CompanyUserHUser
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.groupFooterSection1
        Group1.GroupHeader = Me.groupHeaderSection1
        Group1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.GroupName"))
        Group1.Name = "group1"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection1, Me.groupFooterSection1, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rpt_CompanyUserHUser"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(6.4999213218688965R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents lbl_Company_NameT As Telerik.Reporting.TextBox
    Friend WithEvents lblUsername As Telerik.Reporting.TextBox
    Friend WithEvents txt_Username As Telerik.Reporting.TextBox
    Friend WithEvents lblGroupName As Telerik.Reporting.TextBox
    Friend WithEvents Txt_GroupCM1 As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents Txt_ReportName As Telerik.Reporting.TextBox
    Friend WithEvents SubReport1 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport2 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport3 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport4 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport5 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport6 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport7 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport8 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport9 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport10 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport11 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport12 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport13 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport14 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport15 As Telerik.Reporting.SubReport
    Friend WithEvents SubReport16 As Telerik.Reporting.SubReport
    Friend WithEvents TxtDatePrint As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ISO As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
End Class
