Option Compare Text
''' <summary>
''' A Telerik report that lists report codes and names, with view, print and export check boxes,
''' from a SQL query filtered by the Id_user report parameter. When data binding starts, the handler
''' sets the data source's connection string from the configuration object and then calls Lang. For
''' any language other than "T", Lang replaces the text of "lbl" boxes through SetLabel, makes the
''' group header visible, and passes the detail name box to ChangNamePerson.
''' </summary>
Public Class rpt_CompanyUserSystemConfigPersonReport
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Each report instance creates its own VELSANIA_Function. Lang, SetLabel and the binding
    ''' handler read the language, the label text and the connection string through it.
    ''' </summary>
    Public ConfigReport As New VELSANIA_Function
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub Lang()
        ' Any language code other than "T" triggers the label swap.
        If (ConfigReport.ShowLang <> "T") Then
            ' As designed, the page footer has no items and the detail section holds only txt and
            ' ck items, so of these three calls only the group header one actually relabels
            ' anything.
            SetLabel(Me.pageFooterSection1)
            SetLabel(Me.groupHeaderSection)
            SetLabel(Me.detail)
            groupHeaderSection.Visible = True
            ' It receives the detail box bound to Fields.Report_NameT, not the header label
            ' lbl_Report_NameT.
            ConfigReport.ChangNamePerson(txt_Report_NameT)

        End If
    End Sub
    Private Sub SetLabel(x As Telerik.Reporting.ReportItemBase)

        ' Only the section's direct children are visited.
        For Each item As Telerik.Reporting.ReportItemBase In x.Items
            ' Only text boxes whose names start with "lbl", in any case, are relabelled.
            ' Data-bound "txt" boxes keep their field expressions.
            If (TypeOf item Is Telerik.Reporting.TextBox) AndAlso item.Name.ToLower.StartsWith("lbl") Then


                Try
                    ' If the lookup fails, the error is ignored and the label keeps its designer
                    ' text.
                    CType(item, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(CType(item, Telerik.Reporting.TextBox))
                Catch ex As Exception

                End Try
            End If
        Next
    End Sub
    Private Sub rpt_CompanyUserSystemConfigPersonReport_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        ' Runs on every binding, before any rows are fetched, so the configured connection always
        ' replaces the designer's connection string.
        DataSource.ConnectionString = ConfigReport.SQL_Connection
        ' Lang runs on every binding after the connection is set, so the labels are applied again
        ' on each rendering.
        Lang()
    End Sub

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_CompanyUserSystemConfigPersonReport))
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim reportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.lbl_Report = New Telerik.Reporting.TextBox()
        Me.lbl_Report_Code = New Telerik.Reporting.TextBox()
        Me.lbl_Report_NameT = New Telerik.Reporting.TextBox()
        Me.lbl_View = New Telerik.Reporting.TextBox()
        Me.lbl_Print = New Telerik.Reporting.TextBox()
        Me.lbl_Export = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txt__Report_Code = New Telerik.Reporting.TextBox()
        Me.txt_Report_NameT = New Telerik.Reporting.TextBox()
        Me.ckExport = New Telerik.Reporting.CheckBox()
        Me.ckPrint = New Telerik.Reporting.CheckBox()
        Me.ckView = New Telerik.Reporting.CheckBox()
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
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.4749508798122406R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lbl_Report, Me.lbl_Report_Code, Me.lbl_Report_NameT, Me.lbl_View, Me.lbl_Print, Me.lbl_Export})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'lbl_Report
        '
        Me.lbl_Report.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7779999971389771R), Telerik.Reporting.Drawing.Unit.Cm(0.000000046259824415528783R))
        Me.lbl_Report.Name = "lbl_Report"
        Me.lbl_Report.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3019998073577881R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.lbl_Report.Style.Font.Bold = True
        Me.lbl_Report.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Report.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Report.Style.Font.Underline = True
        Me.lbl_Report.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Report.Value = "รายงาน"
        '
        'lbl_Report_Code
        '
        Me.lbl_Report_Code.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7779999971389771R), Telerik.Reporting.Drawing.Unit.Cm(0.62970852851867676R))
        Me.lbl_Report_Code.Name = "lbl_Report_Code"
        Me.lbl_Report_Code.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0214164257049561R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.lbl_Report_Code.Style.Font.Bold = False
        Me.lbl_Report_Code.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Report_Code.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Report_Code.Style.Font.Underline = False
        Me.lbl_Report_Code.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Report_Code.Value = "รหัสรายงาน"
        '
        'lbl_Report_NameT
        '
        Me.lbl_Report_NameT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.799616813659668R), Telerik.Reporting.Drawing.Unit.Cm(0.62970852851867676R))
        Me.lbl_Report_NameT.Name = "lbl_Report_NameT"
        Me.lbl_Report_NameT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.1055812835693359R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.lbl_Report_NameT.Style.Font.Bold = False
        Me.lbl_Report_NameT.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Report_NameT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Report_NameT.Style.Font.Underline = False
        Me.lbl_Report_NameT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Report_NameT.Value = "ชื่อรายงาน"
        '
        'lbl_View
        '
        Me.lbl_View.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.9053974151611328R), Telerik.Reporting.Drawing.Unit.Cm(0.62970852851867676R))
        Me.lbl_View.Name = "lbl_View"
        Me.lbl_View.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0160008668899536R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.lbl_View.Style.Font.Bold = False
        Me.lbl_View.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_View.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_View.Style.Font.Underline = False
        Me.lbl_View.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_View.Value = "View"
        '
        'lbl_Print
        '
        Me.lbl_Print.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.921598434448242R), Telerik.Reporting.Drawing.Unit.Cm(0.62970852851867676R))
        Me.lbl_Print.Name = "lbl_Print"
        Me.lbl_Print.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0160008668899536R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.lbl_Print.Style.Font.Bold = False
        Me.lbl_Print.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Print.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Print.Style.Font.Underline = False
        Me.lbl_Print.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Print.Value = "พิมพ์"
        '
        'lbl_Export
        '
        Me.lbl_Export.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.937799453735352R), Telerik.Reporting.Drawing.Unit.Cm(0.62970852851867676R))
        Me.lbl_Export.Name = "lbl_Export"
        Me.lbl_Export.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7782002687454224R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.lbl_Export.Style.Font.Bold = False
        Me.lbl_Export.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_Export.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_Export.Style.Font.Underline = False
        Me.lbl_Export.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_Export.Value = "ส่งออกข้อมูล"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.052083328366279602R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.24534469842910767R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt__Report_Code, Me.txt_Report_NameT, Me.ckExport, Me.ckPrint, Me.ckView})
        Me.detail.Name = "detail"
        '
        'txt__Report_Code
        '
        Me.txt__Report_Code.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Inch(0.000000004139211640108442R))
        Me.txt__Report_Code.Name = "txt__Report_Code"
        Me.txt__Report_Code.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0214164257049561R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.txt__Report_Code.Style.Font.Name = "Browallia New"
        Me.txt__Report_Code.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt__Report_Code.Value = "= Fields.Report_Code"
        '
        'txt_Report_NameT
        '
        Me.txt_Report_NameT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.4959120750427246R), Telerik.Reporting.Drawing.Unit.Inch(0.000000004139211640108442R))
        Me.txt_Report_NameT.Name = "txt_Report_NameT"
        Me.txt_Report_NameT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.1055812835693359R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.txt_Report_NameT.Style.Font.Name = "Browallia New"
        Me.txt_Report_NameT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_Report_NameT.Value = "= Fields.Report_NameT"
        '
        'ckExport
        '
        Me.ckExport.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.6999211311340332R), Telerik.Reporting.Drawing.Unit.Inch(0.000000004139211640108442R))
        Me.ckExport.Name = "ckExport"
        Me.ckExport.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7782002687454224R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.ckExport.Text = ""
        Me.ckExport.Value = "= Fields.Export_Report"
        '
        'ckPrint
        '
        Me.ckPrint.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.2998418807983398R), Telerik.Reporting.Drawing.Unit.Inch(0.000000004139211640108442R))
        Me.ckPrint.Name = "ckPrint"
        Me.ckPrint.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.3999999463558197R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.ckPrint.Text = ""
        Me.ckPrint.Value = "= Fields.Print_Report"
        '
        'ckView
        '
        Me.ckView.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.8997628688812256R), Telerik.Reporting.Drawing.Unit.Inch(0.000000004139211640108442R))
        Me.ckView.Name = "ckView"
        Me.ckView.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.3999999463558197R), Telerik.Reporting.Drawing.Unit.Cm(0.57666665315628052R))
        Me.ckView.Text = ""
        Me.ckView.Value = "= Fields.View_Report"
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
        Me.DataSource = Me.SqlDataSource1
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Name = "group"
        '
        'rpt_CompanyUserSystemConfigPersonReport
        '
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(5.500000476837158R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents lbl_Report As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents lbl_Report_Code As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Report_NameT As Telerik.Reporting.TextBox
    Friend WithEvents lbl_View As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Print As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Export As Telerik.Reporting.TextBox
    Friend WithEvents txt__Report_Code As Telerik.Reporting.TextBox
    Friend WithEvents txt_Report_NameT As Telerik.Reporting.TextBox
    Friend WithEvents ckExport As Telerik.Reporting.CheckBox
    Friend WithEvents ckPrint As Telerik.Reporting.CheckBox
    Friend WithEvents ckView As Telerik.Reporting.CheckBox

End Class
