Option Compare Text

Imports Telerik.Reporting.Drawing
''' <summary>
''' Renders a report of employee levels for one user: SqlDataSource1 runs a stored query filtered by
''' the Id_user report parameter, and each row shows LevelCode, LevelT and a checkbox bound to true,
''' so every listed level appears ticked. InitializeComponent builds the layout, and ItemDataBinding
''' then swaps in ConfigReport's connection string and, unless ShowLang is "T", re-captions the
''' "lbl" text boxes.
''' </summary>
Public Class rpt_CompanyUserLevelSee
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents lbl_Code As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents CheckBox1 As Telerik.Reporting.CheckBox
    Friend WithEvents lbl_LevelT As Telerik.Reporting.TextBox
    Friend WithEvents txt_LevelT As Telerik.Reporting.TextBox
    Friend WithEvents txt_LevelCode As Telerik.Reporting.TextBox
    ''' <summary>
    ''' One settings object per report instance, supplying the connection string, the language flag
    ''' and the label lookups used during binding.
    ''' </summary>
    Public ConfigReport As New VELSANIA_Function

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_CompanyUserLevelSee))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim ReportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim StyleRule1 As StyleRule = New StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.lbl_Code = New Telerik.Reporting.TextBox()
        Me.lbl_LevelT = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.CheckBox1 = New Telerik.Reporting.CheckBox()
        Me.txt_LevelT = New Telerik.Reporting.TextBox()
        Me.txt_LevelCode = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Unit.Inch(0.0520833320915699R)
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Unit.Inch(0.2680063545703888R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lbl_Code, Me.lbl_LevelT})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'lbl_Code
        '
        Me.lbl_Code.Location = New PointU(Unit.Cm(0.7620000839233398R), Unit.Cm(0.10406951606273651R))
        Me.lbl_Code.Name = "lbl_Code"
        Me.lbl_Code.Size = New SizeU(Unit.Cm(3.301999807357788R), Unit.Cm(0.5766666531562805R))
        Me.lbl_Code.Style.Font.Bold = True
        Me.lbl_Code.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Code.Style.Font.Size = Unit.Point(12.0R)
        Me.lbl_Code.Style.Font.Underline = True
        Me.lbl_Code.Style.TextAlign = HorizontalAlign.Left
        Me.lbl_Code.Value = "รหัส"
        '
        'lbl_LevelT
        '
        Me.lbl_LevelT.Location = New PointU(Unit.Cm(4.318000316619873R), Unit.Cm(0.1040695384144783R))
        Me.lbl_LevelT.Name = "lbl_LevelT"
        Me.lbl_LevelT.Size = New SizeU(Unit.Cm(7.87399959564209R), Unit.Cm(0.5766666531562805R))
        Me.lbl_LevelT.Style.Font.Bold = True
        Me.lbl_LevelT.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_LevelT.Style.Font.Size = Unit.Point(12.0R)
        Me.lbl_LevelT.Style.Font.Underline = True
        Me.lbl_LevelT.Style.TextAlign = HorizontalAlign.Left
        Me.lbl_LevelT.Value = "ระดับพนักงาน (ที่มองเห็น)"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Unit.Inch(0.0520833283662796R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Unit.Inch(0.2800668776035309R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.CheckBox1, Me.txt_LevelT, Me.txt_LevelCode})
        Me.detail.Name = "detail"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New PointU(Unit.Inch(5.0R), Unit.Inch(0.018310546875R))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New SizeU(Unit.Inch(0.3999999463558197R), Unit.Cm(0.5766666531562805R))
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Value = "= true"
        '
        'txt_LevelT
        '
        Me.txt_LevelT.Location = New PointU(Unit.Inch(1.7000001668930054R), Unit.Inch(0.0530327707529068R))
        Me.txt_LevelT.Name = "txt_LevelT"
        Me.txt_LevelT.Size = New SizeU(Unit.Cm(7.87399959564209R), Unit.Cm(0.5766666531562805R))
        Me.txt_LevelT.Style.Font.Name = "BrowalliaUPC"
        Me.txt_LevelT.Style.Font.Size = Unit.Point(12.0R)
        Me.txt_LevelT.Value = "= Fields.LevelT"
        '
        'txt_LevelCode
        '
        Me.txt_LevelCode.Location = New PointU(Unit.Inch(0.30000007152557373R), Unit.Inch(0.0530327707529068R))
        Me.txt_LevelCode.Name = "txt_LevelCode"
        Me.txt_LevelCode.Size = New SizeU(Unit.Cm(3.301999807357788R), Unit.Cm(0.5766666531562805R))
        Me.txt_LevelCode.Style.Font.Name = "BrowalliaUPC"
        Me.txt_LevelCode.Style.Font.Size = Unit.Point(12.0R)
        Me.txt_LevelCode.Value = "= Fields.LevelCode"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Unit.Inch(0.052083324640989304R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "AllaDex.My.MySettings.Cyberhrmtest2"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.Parameters.AddRange(New Telerik.Reporting.SqlDataSourceParameter() {New Telerik.Reporting.SqlDataSourceParameter("@Id_user", System.Data.DbType.String, "= Parameters.Id_user.Value")})
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'rpt_CompanyUserLevelSee
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rpt_Lang"
        Me.PageSettings.Margins = New MarginsU(Unit.Inch(1.0R), Unit.Inch(1.0R), Unit.Inch(1.0R), Unit.Inch(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
        ReportParameter1.Name = "Id_user"
        Me.ReportParameters.Add(ReportParameter1)
        StyleRule1.Selectors.AddRange(New ISelector() {New TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New StyleRule() {StyleRule1})
        Me.Width = Unit.Inch(5.500000476837158R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ''' <summary>
    ''' The layout is fixed here, while the connection and captions are applied only later, in
    ''' ItemDataBinding.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub rpt_Lang_ItemDataBinding(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ItemDataBinding
        ' Replaces the designer connection string before the data binds, so rows come from the
        ' system's own database.
        DataSource.ConnectionString = ConfigReport.SQL_Connection
        ' Runs after the connection swap, so captions change before any section renders.
        Lang()
    End Sub


    Sub Lang()
        ' When ShowLang is "T", the designed captions are left unchanged.
        If ConfigReport.ShowLang <> "T" Then
            SetLabel(pageFooterSection1)
            SetLabel(groupHeaderSection)
            SetLabel(detail)
            groupHeaderSection.Visible = True
            ' Passes the bound level text box itself, so ChangNameCompany can alter its value or
            ' style.
            ConfigReport.ChangNameCompany(txt_LevelT)
        End If
    End Sub

    ''' <summary>
    ''' Label_Text receives the whole text box, not just its name, to look up the caption.
    ''' </summary>
    Private Sub SetLabel(ByVal x As Telerik.Reporting.ReportItemBase)


        ' Only the section's direct items are visited.
        For Each item As Telerik.Reporting.ReportItemBase In x.Items
            ' Only text boxes whose names start with "lbl", in any case, are translated. Bound
            ' fields such as txt_LevelCode keep their expressions.
            If TypeOf item Is Telerik.Reporting.TextBox AndAlso item.Name.ToLower.StartsWith("lbl") Then
                Try
                    ' If the lookup throws, the label keeps its designed caption.
                    CType(item, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(CType(item, Telerik.Reporting.TextBox))

                Catch ex As Exception

                End Try
            End If
        Next

    End Sub
End Class
