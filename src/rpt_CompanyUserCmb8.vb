Option Compare Text

Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
''' <summary>
''' Lists each Cmb8 code and name for a user as a Telerik report, with a checkbox on every detail
''' row, from a SQL query filtered by the Id_user report parameter. When data binding starts, the
''' designer connection string is replaced with the one from ConfigReport, and then Lang adjusts the
''' headings. For any language other than Thai, the "lbl" text boxes in the page footer, group
''' header and detail sections are translated.
''' </summary>
Public Class rpt_CompanyUserCmb8
    Inherits Telerik.Reporting.Report

    '----------- What --------------- When -------------------- Who ---------------- Why ----------------------------------
    '           Declare Object        at begin report            Configreport         Config Label And laguage
    Public ConfigReport As New VELSANIA_Function
    Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "Label"
    ''' <summary>
    ''' The swap must happen here, before the data source runs its query; otherwise the designer's
    ''' connection string would be used.
    ''' </summary>
    Private Sub rpt_Lang_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        'SET Database from setofbook
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        Lang()
    End Sub

    Public Sub Lang()
        ' Option Compare Text makes this check case-insensitive, so "t" also counts as Thai.
        If ConfigReport.ShowLang <> "T" Then 'Another Language must set label
            SetLabel(Me.pageFooterSection1)
            SetLabel(Me.groupHeaderSection)
            SetLabel(Me.detail)
            ' The group header is forced visible only on this non-Thai path; for Thai it keeps its
            ' designer setting.
            Me.groupHeaderSection.Visible = True
            ConfigReport.ChangNameCompany(Me.txt_Cmb8NameT)
        End If
        ' Set after the SetLabel calls so this heading keeps the category name even when labels
        ' are translated.
        lbl_Cmb8NameT.Value = ConfigReport.Cmb8Name
    End Sub

    ''' <summary>
    ''' Only the section's direct items are scanned, so text boxes nested inside other containers
    ''' are not translated.
    ''' </summary>
    Private Sub SetLabel(x As ReportItemBase)
        For Each item As ReportItemBase In x.Items
            ' Only text boxes named "lbl..." are translated; data fields named "txt_" keep their
            ' bindings.
            If TypeOf (item) Is TextBox AndAlso item.Name.ToLower.StartsWith("lbl") Then
                Try
                    ' If the lookup throws, the label keeps its designer text.
                    CType(item, TextBox).Value = ConfigReport.Label_Text(CType(item, TextBox))
                Catch ex As Exception

                End Try
            End If
        Next
    End Sub
#End Region

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_CompanyUserCmb8))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim ReportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.lbl_Code = New Telerik.Reporting.TextBox()
        Me.lbl_Cmb8NameT = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.CheckBox1 = New Telerik.Reporting.CheckBox()
        Me.txt_Cmb8NameT = New Telerik.Reporting.TextBox()
        Me.txt_Cmb8Code = New Telerik.Reporting.TextBox()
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
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lbl_Code, Me.lbl_Cmb8NameT})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'lbl_Code
        '
        Me.lbl_Code.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7620000839233398R), Telerik.Reporting.Drawing.Unit.Cm(0.10406951606273651R))
        Me.lbl_Code.Name = "lbl_Code"
        Me.lbl_Code.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.301999807357788R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.lbl_Code.Style.Font.Bold = True
        Me.lbl_Code.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Code.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Code.Style.Font.Underline = True
        Me.lbl_Code.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Code.Value = "รหัส"
        '
        'lbl_Cmb8NameT
        '
        Me.lbl_Cmb8NameT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.318000316619873R), Telerik.Reporting.Drawing.Unit.Cm(0.1040695384144783R))
        Me.lbl_Cmb8NameT.Name = "lbl_Cmb8NameT"
        Me.lbl_Cmb8NameT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.128000259399414R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.lbl_Cmb8NameT.Style.Font.Bold = True
        Me.lbl_Cmb8NameT.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Cmb8NameT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Cmb8NameT.Style.Font.Underline = True
        Me.lbl_Cmb8NameT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Cmb8NameT.Value = "CMB8"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.052083328366279602R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.24534471333026886R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.CheckBox1, Me.txt_Cmb8NameT, Me.txt_Cmb8Code})
        Me.detail.Name = "detail"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5R), Telerik.Reporting.Drawing.Unit.Inch(0.018310546875R))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.3999999463558197R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Value = "= true"
        '
        'txt_Cmb8NameT
        '
        Me.txt_Cmb8NameT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.7000001668930054R), Telerik.Reporting.Drawing.Unit.Inch(0.018310546875R))
        Me.txt_Cmb8NameT.Name = "txt_Cmb8NameT"
        Me.txt_Cmb8NameT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.128000259399414R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.txt_Cmb8NameT.Style.Font.Name = "BrowalliaUPC"
        Me.txt_Cmb8NameT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_Cmb8NameT.Value = "= Fields.Cmb8NameT"
        '
        'txt_Cmb8Code
        '
        Me.txt_Cmb8Code.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.30000007152557373R), Telerik.Reporting.Drawing.Unit.Inch(0.018310546875R))
        Me.txt_Cmb8Code.Name = "txt_Cmb8Code"
        Me.txt_Cmb8Code.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.301999807357788R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.txt_Cmb8Code.Style.Font.Name = "BrowalliaUPC"
        Me.txt_Cmb8Code.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_Cmb8Code.Value = "= Fields.Cmb8Code"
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
        Me.SqlDataSource1.Parameters.AddRange(New Telerik.Reporting.SqlDataSourceParameter() {New Telerik.Reporting.SqlDataSourceParameter("@Id_user", System.Data.DbType.[String], "= Parameters.Id_user.Value")})
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'DataSource
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rpt_Lang"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Inch(1R), Telerik.Reporting.Drawing.Unit.Inch(1R), Telerik.Reporting.Drawing.Unit.Inch(1R), Telerik.Reporting.Drawing.Unit.Inch(1R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
        ReportParameter1.Name = "Id_user"
        Me.ReportParameters.Add(ReportParameter1)
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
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
    ''' Its value expression is "= true", so every row renders checked whatever the data.
    ''' </summary>
    Friend WithEvents CheckBox1 As Telerik.Reporting.CheckBox
    Friend WithEvents lbl_Cmb8NameT As Telerik.Reporting.TextBox
    Friend WithEvents txt_Cmb8Code As Telerik.Reporting.TextBox
    Friend WithEvents txt_Cmb8NameT As Telerik.Reporting.TextBox
End Class
