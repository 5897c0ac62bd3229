Option Compare Text

Imports Telerik.Reporting

''' <summary>
''' A Telerik report that prints one row per record from a SQL query filtered by the Id_user report
''' parameter, showing the ProNameT field beside a checkbox. When the report binds, the handler
''' swaps in the connection string from ConfigReport and calls Lang. Unless the language is "T",
''' Lang translates the "lbl" text boxes section by section through SetLabel and passes txt_Master
''' to ConfigReport.ChangNameCompany.
''' </summary>
Public Class rpt_CompanyUserMaster
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' ConfigReport supplies the connection string, the language code, the label text and the
    ''' company-name handling.
    ''' </summary>
    Public ConfigReport As New VELSANIA_Function
    Public Sub New()
        InitializeComponent()
    End Sub

    '''<summary>
    '''Required method for Telerik Reporting designer support - do not change
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_CompanyUserMaster))
        Dim group As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim reportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.lbl_Code = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.CheckBox1 = New Telerik.Reporting.CheckBox()
        Me.txt_Master = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.052083332091569901R)
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.26800635457038879R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lbl_Code})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'lbl_Code
        '
        Me.lbl_Code.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.76200008392333984R), Telerik.Reporting.Drawing.Unit.Cm(0.10406951606273651R))
        Me.lbl_Code.Name = "lbl_Code"
        Me.lbl_Code.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.683999061584473R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_Code.Style.Font.Bold = True
        Me.lbl_Code.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Code.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Code.Style.Font.Underline = True
        Me.lbl_Code.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Code.Value = "Master"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.0520833283662796R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.27991041541099548R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.CheckBox1, Me.txt_Master})
        Me.detail.Name = "detail"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.0R), Telerik.Reporting.Drawing.Unit.Inch(0.018310546875R))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.3999999463558197R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Value = "= true"
        '
        'txt_Master
        '
        Me.txt_Master.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.30000004172325134R), Telerik.Reporting.Drawing.Unit.Inch(0.018310546875R))
        Me.txt_Master.Name = "txt_Master"
        Me.txt_Master.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.683999061584473R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.txt_Master.Style.Font.Name = "BrowalliaUPC"
        Me.txt_Master.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_Master.Value = "= Fields.ProNameT"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.052083324640989304R)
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
        'group
        '
        group.GroupFooter = Me.groupFooterSection
        group.GroupHeader = Me.groupHeaderSection
        group.Name = "group"
        '
        'rpt_Lang
        '
        Me.DataSource = Me.SqlDataSource1
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rpt_Lang"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
        reportParameter1.Name = "Id_user"
        Me.ReportParameters.Add(reportParameter1)
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(5.5000004768371582R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents lbl_Code As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' The value is the constant expression true, so every row shows a checked box.
    ''' </summary>
    Friend WithEvents CheckBox1 As Telerik.Reporting.CheckBox
    Friend WithEvents txt_Master As Telerik.Reporting.TextBox

    Private Sub rpt_Lang_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding

        ' Runs at binding time, so the connection string from the app's settings replaces the
        ' designer one before any rows are read.
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        Lang()

    End Sub

    Sub Lang()
        ' Thai ("T") keeps the designer text; any other language gets translated labels and
        ' company names.
        If ConfigReport.ShowLang = "T" Then Exit Sub
        ' SetLabel visits only the section it is given, so each section must be passed here.
        ' pageFooterSection1 holds no items, so this call changes nothing.
        SetLabel(pageFooterSection1)
        SetLabel(groupHeaderSection)
        SetLabel(detail)
        groupHeaderSection.Visible = True
        ' txt_Master goes here by itself because its name doesn't start with "lbl", so SetLabel
        ' skips it.
        ConfigReport.ChangNameCompany(txt_Master)

    End Sub
    Private Sub SetLabel(ByVal x As ReportItemBase)

        ' Only direct children of the section are visited.
        For Each item As ReportItemBase In x.Items

            ' Only "lbl" text boxes are translated, so data fields like txt_Master keep their
            ' bindings.
            If TypeOf item Is TextBox AndAlso item.Name.ToLower.StartsWith("lbl") Then
                ' If a lookup throws, that label keeps its designer text.
                Try
                    CType(item, TextBox).Value = ConfigReport.Label_Text(CType(item, TextBox))
                Catch ex As Exception

                End Try
            End If

        Next
    End Sub


End Class
