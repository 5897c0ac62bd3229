Option Compare Text

''' <summary>
''' Lists the code and name rows returned for the Id_user report parameter, with header labels
''' relabelled from ConfigReport at binding time.
''' </summary>
Public Class rpt_CompanyUserCmb1
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents lbl_Code As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Group1 is given no grouping expression, so these header labels appear once above all detail
    ''' rows.
    ''' </summary>
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Its value is the constant expression "= true", so every detail row renders checked.
    ''' </summary>
    Friend WithEvents CheckBox1 As Telerik.Reporting.CheckBox
    Friend WithEvents lbl_Cmb1NameT As Telerik.Reporting.TextBox
    Friend WithEvents txt_Cmb1NameT As Telerik.Reporting.TextBox
    Friend WithEvents txt_Cmb1Code As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Supplies the connection string, the ShowLang flag, the label texts and Cmb1Name, all read
    ''' during binding.
    ''' </summary>
    Public ConfigReport As New VELSANIA_Function
    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim Group1 As New Telerik.Reporting.Group
        Dim ReportParameter2 As New Telerik.Reporting.ReportParameter
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_CompanyUserCmb1))
        Dim StyleRule4 As New Telerik.Reporting.Drawing.StyleRule
        Dim SqlDataSourceParameter1 As New Telerik.Reporting.SqlDataSourceParameter
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.lbl_Code = New Telerik.Reporting.TextBox()
        Me.lbl_Cmb1NameT = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.CheckBox1 = New Telerik.Reporting.CheckBox()
        Me.txt_Cmb1NameT = New Telerik.Reporting.TextBox()
        Me.txt_Cmb1Code = New Telerik.Reporting.TextBox()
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
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.26800635457038879R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lbl_Code, Me.lbl_Cmb1NameT})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'lbl_Code
        '
        Me.lbl_Code.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7620000839233398R), Telerik.Reporting.Drawing.Unit.Cm(0.10406951606273651R))
        Me.lbl_Code.Name = "lbl_Code"
        Me.lbl_Code.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3019998073577881R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.lbl_Code.Style.Font.Bold = True
        Me.lbl_Code.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Code.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Code.Style.Font.Underline = True
        Me.lbl_Code.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Code.Value = "รหัส"
        '
        'lbl_Cmb1NameT
        '
        Me.lbl_Cmb1NameT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.3180003166198731R), Telerik.Reporting.Drawing.Unit.Cm(0.10406953841447831R))
        Me.lbl_Cmb1NameT.Name = "lbl_Cmb1NameT"
        Me.lbl_Cmb1NameT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.1280002593994141R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.lbl_Cmb1NameT.Style.Font.Bold = True
        Me.lbl_Cmb1NameT.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Cmb1NameT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Cmb1NameT.Style.Font.Underline = True
        Me.lbl_Cmb1NameT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Cmb1NameT.Value = "CMB1"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.052083328366279602R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.24534471333026886R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.CheckBox1, Me.txt_Cmb1NameT, Me.txt_Cmb1Code})
        Me.detail.Name = "detail"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5R), Telerik.Reporting.Drawing.Unit.Inch(0.018310546875R))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.39999994635581969R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Value = "= true"
        '
        'txt_Cmb1NameT
        '
        Me.txt_Cmb1NameT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.7000001668930054R), Telerik.Reporting.Drawing.Unit.Inch(0.018310546875R))
        Me.txt_Cmb1NameT.Name = "txt_Cmb1NameT"
        Me.txt_Cmb1NameT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.1280002593994141R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.txt_Cmb1NameT.Style.Font.Name = "BrowalliaUPC"
        Me.txt_Cmb1NameT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_Cmb1NameT.Value = "= Fields.Cmb1NameT"
        '
        'txt_Cmb1Code
        '
        Me.txt_Cmb1Code.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.30000007152557373R), Telerik.Reporting.Drawing.Unit.Inch(0.018310546875R))
        Me.txt_Cmb1Code.Name = "txt_Cmb1Code"
        Me.txt_Cmb1Code.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3019998073577881R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.txt_Cmb1Code.Style.Font.Name = "BrowalliaUPC"
        Me.txt_Cmb1Code.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_Cmb1Code.Value = "= Fields.Cmb1Code"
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
        SqlDataSourceParameter1.DbType = System.Data.DbType.[String]
        SqlDataSourceParameter1.Name = "@Id_user"
        SqlDataSourceParameter1.Value = "= Parameters.Id_user.Value"
        Me.SqlDataSource1.Parameters.AddRange(New Telerik.Reporting.SqlDataSourceParameter() {SqlDataSourceParameter1})
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        Me.DataSource = Me.SqlDataSource1
        '
        'Group1
        '
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rpt_Lang"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(1.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
        ReportParameter2.Name = "Id_user"
        Me.ReportParameters.Add(ReportParameter2)
        StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule4})
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(5.5000004768371582R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Builds the designer layout, and ConfigReport already exists here because its field
    ''' initializer runs first.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub
    Sub Lang()
        ' Option Compare Text makes this test case-insensitive, so "t" also skips relabelling.
        If ConfigReport.ShowLang <> "T" Then
            SetLabel(pageFooterSection1)
            SetLabel(groupHeaderSection)
            SetLabel(detail)
            Me.groupHeaderSection.Visible = True
            ConfigReport.ChangNameCompany(txt_Cmb1NameT)

        End If
        ' Runs after SetLabel, so this heading always comes from Cmb1Name in every language.
        lbl_Cmb1NameT.Value = ConfigReport.Cmb1Name
    End Sub
    ''' <summary>
    ''' Walks only x.Items, so text boxes nested inside other containers are not reached.
    ''' </summary>
    Private Sub SetLabel(ByVal x As Telerik.Reporting.ReportItemBase)
        For Each itm As Telerik.Reporting.ReportItemBase In x.Items
            ' Only direct-child text boxes whose name starts with lbl, in any case, are
            ' translated; the bound txt_ fields keep their values.
            If TypeOf itm Is Telerik.Reporting.TextBox AndAlso itm.Name.ToLower.StartsWith("lbl") Then
                Try
                    ' A failed lookup leaves the designed label text.
                    DirectCast(itm, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(DirectCast(itm, Telerik.Reporting.TextBox))
                Catch ex As Exception

                End Try
            End If
        Next
    End Sub
    Private Sub rpt_CompanyUserCmb1_ItemDataBinding(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ItemDataBinding
        ' Swaps in the configured connection string each time binding starts, before any rows are
        ' read.
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        ' Relabelling runs on every binding, so the labels are recomputed from ConfigReport each
        ' time the report binds.
        Lang()
    End Sub
End Class
