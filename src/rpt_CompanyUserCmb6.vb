Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
''' <summary>
''' Lists the Cmb6 code and name rows that SqlDataSource1 returns for the Id_user report parameter,
''' under one group header of column titles, with labels translated at bind time.
''' </summary>
Public Class rpt_CompanyUserCmb6
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Created once per report instance; it supplies the connection string, the language flag, the
    ''' label texts and the Cmb6 category title that are read during binding.
    ''' </summary>
    Public ConfigReport As New VELSANIA_Function

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    Private Sub rpt_Lang_ItemDataBinding(sender As Object, e As System.EventArgs) Handles Me.ItemDataBinding
        ' Runs on every binding, so the report always reads from the connection in
        ' ConfigReport.SQL_Connection rather than the one set in the designer.
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        Lang()
    End Sub
    Public Sub Lang()
        ' Option Compare Text makes this test case-insensitive, so "t" also keeps the designer
        ' labels.
        If ConfigReport.ShowLang <> "T" Then
            SetLabel(Me.pageFooterSection1)
            SetLabel(Me.groupHeaderSection)
            ' The footer and detail sections are passed too, so a lbl-prefixed box added to either
            ' of them is translated without any code change.
            SetLabel(Me.detail)

            groupHeaderSection.Visible = True
            ConfigReport.ChangNameCompany(Me.txt_Cmb6NameT)
        End If
        ' Set after the label pass so the category title always wins over any translated text,
        ' whichever language is chosen.
        lbl_Cmb6NameT.Value = ConfigReport.Cmb6Name
    End Sub
    Private Sub SetLabel(ByVal x As Telerik.Reporting.ReportItemBase)
        For Each item As Telerik.Reporting.ReportItemBase In x.Items
            ' Only direct TextBox children whose names start with "lbl" get translated; data
            ' fields and the checkbox keep their values.
            If TypeOf item Is Telerik.Reporting.TextBox AndAlso item.Name.ToLower.StartsWith("lbl") Then
                ' A label whose lookup throws keeps its designer text.
                Try
                    CType(item, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(CType(item, Telerik.Reporting.TextBox))
                Catch ex As Exception

                End Try
            End If
        Next
    End Sub

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_CompanyUserCmb6))
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim reportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.lbl_Code = New Telerik.Reporting.TextBox()
        Me.lbl_Cmb6NameT = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.CheckBox1 = New Telerik.Reporting.CheckBox()
        Me.txt_Cmb6NameT = New Telerik.Reporting.TextBox()
        Me.txt_Cmb6Code = New Telerik.Reporting.TextBox()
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
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lbl_Code, Me.lbl_Cmb6NameT})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'lbl_Code
        '
        Me.lbl_Code.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.76200008392333984R), Telerik.Reporting.Drawing.Unit.Cm(0.10406951606273651R))
        Me.lbl_Code.Name = "lbl_Code"
        Me.lbl_Code.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3019998073577881R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.lbl_Code.Style.Font.Bold = True
        Me.lbl_Code.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Code.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Code.Style.Font.Underline = True
        Me.lbl_Code.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Code.Value = "รหัส"
        '
        'lbl_Cmb6NameT
        '
        Me.lbl_Cmb6NameT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.3180003166198727R), Telerik.Reporting.Drawing.Unit.Cm(0.10406953841447829R))
        Me.lbl_Cmb6NameT.Name = "lbl_Cmb6NameT"
        Me.lbl_Cmb6NameT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.1280002593994141R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.lbl_Cmb6NameT.Style.Font.Bold = True
        Me.lbl_Cmb6NameT.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Cmb6NameT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Cmb6NameT.Style.Font.Underline = True
        Me.lbl_Cmb6NameT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Cmb6NameT.Value = "CMB6"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.052083328366279602R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.24534471333026886R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.CheckBox1, Me.txt_Cmb6NameT, Me.txt_Cmb6Code})
        Me.detail.Name = "detail"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.0R), Telerik.Reporting.Drawing.Unit.Inch(0.018310546875R))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.3999999463558197R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Value = "= true"
        '
        'txt_Cmb6NameT
        '
        Me.txt_Cmb6NameT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.7000001668930054R), Telerik.Reporting.Drawing.Unit.Inch(0.018310546875R))
        Me.txt_Cmb6NameT.Name = "txt_Cmb6NameT"
        Me.txt_Cmb6NameT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.1280002593994141R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.txt_Cmb6NameT.Style.Font.Name = "BrowalliaUPC"
        Me.txt_Cmb6NameT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_Cmb6NameT.Value = "= Fields.Cmb6NameT"
        '
        'txt_Cmb6Code
        '
        Me.txt_Cmb6Code.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.30000007152557373R), Telerik.Reporting.Drawing.Unit.Inch(0.0000000016556845894299954R))
        Me.txt_Cmb6Code.Name = "txt_Cmb6Code"
        Me.txt_Cmb6Code.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3019998073577881R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.txt_Cmb6Code.Style.Font.Name = "BrowalliaUPC"
        Me.txt_Cmb6Code.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_Cmb6Code.Value = "= Fields.Cmb6Code"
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
        Me.SqlDataSource1.Parameters.AddRange(New Telerik.Reporting.SqlDataSourceParameter() {New Telerik.Reporting.SqlDataSourceParameter("@Id_user", System.Data.DbType.[String], "= Parameters.Id_user.Value")})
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
    ''' Bound to the constant expression true, so every detail row shows a ticked box.
    ''' </summary>
    Friend WithEvents CheckBox1 As Telerik.Reporting.CheckBox
    ''' <summary>
    ''' Lang overwrites its designer text on each binding.
    ''' </summary>
    Friend WithEvents lbl_Cmb6NameT As Telerik.Reporting.TextBox
    Friend WithEvents txt_Cmb6NameT As Telerik.Reporting.TextBox
    Friend WithEvents txt_Cmb6Code As Telerik.Reporting.TextBox

End Class
