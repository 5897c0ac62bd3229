Partial Class rpt_CompanyUserCmb2

    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents lbl_Code As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents CheckBox1 As Telerik.Reporting.CheckBox
    Friend WithEvents lbl_Cmb2NameT As Telerik.Reporting.TextBox
    Friend WithEvents txt_Cmb2NameT As Telerik.Reporting.TextBox
    Friend WithEvents txt_Cmb2Code As Telerik.Reporting.TextBox
    Public ConfigReport As New VELSANIA_Function
    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_CompanyUserCmb2))
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim reportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.lbl_Code = New Telerik.Reporting.TextBox()
        Me.lbl_Cmb2NameT = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.CheckBox1 = New Telerik.Reporting.CheckBox()
        Me.txt_Cmb2NameT = New Telerik.Reporting.TextBox()
        Me.txt_Cmb2Code = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.052083332091569901R)
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.26800635457038879R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lbl_Code, Me.lbl_Cmb2NameT})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'lbl_Code
        '
        Me.lbl_Code.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.76200008392333984R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.10406951606273651R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lbl_Code.Name = "lbl_Code"
        Me.lbl_Code.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.3019998073577881R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5766666531562805R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lbl_Code.Style.Font.Bold = true
        Me.lbl_Code.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Code.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.lbl_Code.Style.Font.Underline = true
        Me.lbl_Code.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Code.Value = "รหัส"
        '
        'lbl_Cmb2NameT
        '
        Me.lbl_Cmb2NameT.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.3180003166198731R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.1040695384144783R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lbl_Cmb2NameT.Name = "lbl_Cmb2NameT"
        Me.lbl_Cmb2NameT.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.87399959564209R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5766666531562805R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.lbl_Cmb2NameT.Style.Font.Bold = true
        Me.lbl_Cmb2NameT.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Cmb2NameT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.lbl_Cmb2NameT.Style.Font.Underline = true
        Me.lbl_Cmb2NameT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Cmb2NameT.Value = "CMB2"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.05208332836627960R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.24534471333026886R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.CheckBox1, Me.txt_Cmb2NameT, Me.txt_Cmb2Code})
        Me.detail.Name = "detail"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5R), Telerik.Reporting.Drawing.Unit.Inch(0.018310546875R))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.39999994635581970R), New Telerik.Reporting.Drawing.Unit(0.5766666531562805R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Value = "= true"
        '
        'txt_Cmb2NameT
        '
        Me.txt_Cmb2NameT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.7000001668930054R), Telerik.Reporting.Drawing.Unit.Inch(0.018310546875R))
        Me.txt_Cmb2NameT.Name = "txt_Cmb2NameT"
        Me.txt_Cmb2NameT.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.87399959564209R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5766666531562805R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txt_Cmb2NameT.Style.Font.Name = "BrowalliaUPC"
        Me.txt_Cmb2NameT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.txt_Cmb2NameT.Value = "= Fields.Cmb2NameT"
        '
        'txt_Cmb2Code
        '
        Me.txt_Cmb2Code.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.30000007152557373R), Telerik.Reporting.Drawing.Unit.Inch(1.6556845894299954E-09R))
        Me.txt_Cmb2Code.Name = "txt_Cmb2Code"
        Me.txt_Cmb2Code.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.3019998073577881R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5766666531562805R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txt_Cmb2Code.Style.Font.Name = "BrowalliaUPC"
        Me.txt_Cmb2Code.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.txt_Cmb2Code.Value = "= Fields.Cmb2Code"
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
        'group1
        '
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Name = "group"
        '
        'rpt_Lang
        '
        Me.DataSource = Me.SqlDataSource1
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rpt_Lang"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Inch(1R), Telerik.Reporting.Drawing.Unit.Inch(1R), Telerik.Reporting.Drawing.Unit.Inch(1R), Telerik.Reporting.Drawing.Unit.Inch(1R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
        reportParameter1.Name = "Id_user"
        Me.ReportParameters.Add(reportParameter1)
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(5.5000004768371582R)
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit

    End Sub
End Class
