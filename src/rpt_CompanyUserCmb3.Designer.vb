Partial Class rpt_CompanyUserCmb3
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_CompanyUserCmb3))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim ReportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.lbl_Code = New Telerik.Reporting.TextBox()
        Me.lbl_Cmb3NameT = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.CheckBox1 = New Telerik.Reporting.CheckBox()
        Me.txt_Cmb3NameT = New Telerik.Reporting.TextBox()
        Me.txt_Cmb3Code = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.0520833320915699)
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.2680063545703888)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lbl_Code, Me.lbl_Cmb3NameT})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'lbl_Code
        '
        Me.lbl_Code.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7620000839233398), Telerik.Reporting.Drawing.Unit.Cm(0.10406951606273651))
        Me.lbl_Code.Name = "lbl_Code"
        Me.lbl_Code.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.301999807357788), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805))
        Me.lbl_Code.Style.Font.Bold = True
        Me.lbl_Code.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Code.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Code.Style.Font.Underline = True
        Me.lbl_Code.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Code.Value = "รหัส"
        '
        'lbl_Cmb3NameT
        '
        Me.lbl_Cmb3NameT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.318000316619873), Telerik.Reporting.Drawing.Unit.Cm(0.1040695384144783))
        Me.lbl_Cmb3NameT.Name = "lbl_Cmb3NameT"
        Me.lbl_Cmb3NameT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.87399959564209), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805))
        Me.lbl_Cmb3NameT.Style.Font.Bold = True
        Me.lbl_Cmb3NameT.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Cmb3NameT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Cmb3NameT.Style.Font.Underline = True
        Me.lbl_Cmb3NameT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Cmb3NameT.Value = "CMB3"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.0520833283662796)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.24534471333026886)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.CheckBox1, Me.txt_Cmb3NameT, Me.txt_Cmb3Code})
        Me.detail.Name = "detail"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.0R), Telerik.Reporting.Drawing.Unit.Inch(0.018310546875))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.3999999463558197), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805))
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Value = "= true"
        '
        'txt_Cmb3NameT
        '
        Me.txt_Cmb3NameT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.7000001668930054), Telerik.Reporting.Drawing.Unit.Inch(0.018310546875))
        Me.txt_Cmb3NameT.Name = "txt_Cmb3NameT"
        Me.txt_Cmb3NameT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.87399959564209), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805))
        Me.txt_Cmb3NameT.Style.Font.Name = "BrowalliaUPC"
        Me.txt_Cmb3NameT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_Cmb3NameT.Value = "= Fields.Cmb3NameT"
        '
        'txt_Cmb3Code
        '
        Me.txt_Cmb3Code.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.30000007152557373), Telerik.Reporting.Drawing.Unit.Inch(1.6556845894299954E-09))
        Me.txt_Cmb3Code.Name = "txt_Cmb3Code"
        Me.txt_Cmb3Code.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.301999807357788), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805))
        Me.txt_Cmb3Code.Style.Font.Name = "BrowalliaUPC"
        Me.txt_Cmb3Code.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_Cmb3Code.Value = "= Fields.Cmb3Code"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.052083324640989304)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "AllaDex.My.MySettings.DBTG"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.Parameters.AddRange(New Telerik.Reporting.SqlDataSourceParameter() {New Telerik.Reporting.SqlDataSourceParameter("@Id_user", System.Data.DbType.[String], "= Parameters.Id_user.Value")})
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'rpt_CompanyUserCmb3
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(5.500000476837158)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents lbl_Code As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents CheckBox1 As Telerik.Reporting.CheckBox
    Friend WithEvents lbl_Cmb3NameT As Telerik.Reporting.TextBox
    Friend WithEvents txt_Cmb3NameT As Telerik.Reporting.TextBox
    Friend WithEvents txt_Cmb3Code As Telerik.Reporting.TextBox
End Class
