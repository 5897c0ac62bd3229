Option Compare Text

''' <summary>
''' Telerik report with two nested groups. The outer group breaks on a caller-chosen expression. The
''' inner group breaks on groupcode and shows six Person_NnameT columns, and each detail row shows
''' CmbCode and CmbName. All runtime setup happens in the ItemDataBinding handler, using the public
''' fields and ConfigReport.
''' </summary>
Public Class rpt_CompanyAppoveWork
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Read by ShowGroupReport during ItemDataBinding, so set these before rendering.
    ''' </summary>
    Public ShowDetail As Boolean = True
    ''' <summary>
    ''' When False, ShowGroupReport hides the outer group header and sets both its header and footer
    ''' heights to zero.
    ''' </summary>
    Public ShowGroupCm1 As Boolean = True
    ''' <summary>
    ''' Key passed to GET_ISO for this report's document number.
    ''' </summary>
    Private Const CodeReport As String = "COMR_006"
    ''' <summary>
    ''' Appended after ConfigReport.ReportName, with a separating space, to form Txt_ReportName.
    ''' </summary>
    Public ShowTxtReport As String = ""
    ''' <summary>
    ''' Each report instance creates its own helper. It supplies the connection string, company
    ''' name, logo, document number, print date, label text and language setting.
    ''' </summary>
    Public ConfigReport As New VELSANIA_Function
    ''' <summary>
    ''' One value drives three things: the outer group's break expression, its document-map text and
    ''' the header text box. The single-space default is what all three get if the caller never sets
    ''' it.
    ''' </summary>
    Public GroupNameTree As String = " "
    ''' <summary>
    ''' Only True has an effect. False leaves whatever PageBreak is already set, which is None from
    ''' the designer, or After if an earlier call on this instance set it.
    ''' </summary>
    Public GroupCm1_NewPageAfter As Boolean = False

    ''' <summary>
    ''' Only the layout is built here. Connection, texts, grouping and labels are all applied later,
    ''' during ItemDataBinding.
    ''' </summary>
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Reconfigures the designer layout from the public flags. It runs inside ItemDataBinding,
    ''' before Lang.
    ''' </summary>
    Public Sub ShowGroupReport()
        If ShowGroupCm1 = False Then
            groupHeaderSection.Visible = False
            ' Height is zeroed as well as hiding it, so the section leaves no blank gap.
            groupHeaderSection.Height = New Telerik.Reporting.Drawing.Unit(0)
            ' The footer's height is zeroed but its visibility is not changed.
            groupFooterSection.Height = New Telerik.Reporting.Drawing.Unit(0)
        Else
            groupHeaderSection.Visible = True
        End If
        If GroupCm1_NewPageAfter = True Then
            groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.After
        End If
        ' Groups(0) is GroupCM1 from InitializeComponent, whose groupings are Company_Code and
        ' then Nothing. This replaces the Company_Code grouping with GroupNameTree, which the
        ' caller must set before binding. The grouping list is changed again on every call.
        Me.Groups(0).Groupings.RemoveAt(0)
        ' The new grouping is appended, so it sorts after the Nothing grouping left at index 0.
        Me.Groups(0).Groupings.Add(GroupNameTree)
        ' The document map then lists outer groups by the same expression they break on.
        Me.Groups(0).DocumentMapText = GroupNameTree
        ' Replaces the designer expression so the header shows the same value the group breaks on.
        Txt_GroupCM1.Value = GroupNameTree
        ' Groups(1) is the groupcode group added second in InitializeComponent.
        ConfigReport.groupcodeCompany_DocumentMapText(Me.Groups(1))
        ' Hiding detail leaves the group headers and footers as a summary of groups only.
        If ShowDetail = False Then
            detail.Visible = False
            ' Zero height removes the detail rows' space as well as hiding them.
            detail.Height = New Telerik.Reporting.Drawing.Unit(0)
        Else
            detail.Visible = True
        End If


    End Sub


    ''' <summary>
    ''' Runs once per binding, in this order: connection string, header texts, logo, grouping,
    ''' footer texts, then translated labels. Changing the public fields after this has run has no
    ''' effect on that rendering.
    ''' </summary>
    Private Sub rpt_CompanyAppoveWork_ItemDataBinding(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ItemDataBinding

        ' Set before data binds so the query runs on ConfigReport's connection, not the one in
        ' InitializeComponent.
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        ' Replaces the designer placeholder company text.
        Txt_CompanyName.Value = ConfigReport.LoadCompanyName()
        ' A logo load failure is ignored, leaving the embedded designer image.
        Try

            ' Any exception from reading or assigning LogoCompany is swallowed here.
            pic_Logo.Value = ConfigReport.LogoCompany
        Catch ex As Exception

        End Try
        ' Runs before Lang so the group header's label changes apply to the final layout.
        ShowGroupReport()
        ' Replaces the "ISO Number" placeholder with the text looked up for CodeReport.
        Txt_ISO.Value = ConfigReport.GET_ISO(CodeReport)

        ' Overwrites the designer's "= Now()" expression with the value from ConfigReport.
        TxtDatePrint.Value = ConfigReport.GET_DatePrint()
        ' An empty ShowTxtReport still leaves a trailing space, e.g. "Title" gives "Title ".
        Txt_ReportName.Value = ConfigReport.ReportName & " " & ShowTxtReport
        ' Called last so translated labels overwrite the Thai designer values that are already in
        ' place.
        Lang()
    End Sub

    ''' <summary>
    ''' Under Option Compare Text this comparison ignores case, so "t" also keeps the Thai designer
    ''' labels.
    ''' </summary>
    Public Sub Lang()
        ' Any value other than "T" switches labels, not just one specific language code.
        If ConfigReport.ShowLang <> "T" Then
            ' Only these five sections are scanned. groupHeaderSection1 and groupFooterSection1
            ' are not. Of the five, only groupHeaderSection currently holds "lbl" text boxes
            ' (lbl_1 to lbl_9).
            SetLabel(pageFooterSection1)
            SetLabel(pageHeaderSection1)
            SetLabel(groupHeaderSection)
            SetLabel(groupFooterSection)
            SetLabel(detail)
            ' These data-bound boxes do not match the "lbl" prefix, so SetLabel never reaches
            ' them.
            ConfigReport.ChangNameCompany(txt_P1)
            ConfigReport.ChangNameCompany(txt_P2)
            ConfigReport.ChangNameCompany(txt_P3)
            ConfigReport.ChangNameCompany(txt_P4)
            ConfigReport.ChangNameCompany(txt_P5)
            ConfigReport.ChangNameCompany(txt_P6)
            ' txt_1 and txt_CmbCode are not passed, so the group code and CmbCode columns are
            ' never renamed.
            ConfigReport.ChangNameCompany(txt_CmbName)
        End If
    End Sub

    ''' <summary>
    ''' Replaces each matching label's Value with ConfigReport.Label_Text for that box. Boxes nested
    ''' inside panels or other containers are not reached.
    ''' </summary>
    Private Sub SetLabel(ByVal x As Telerik.Reporting.ReportItemBase)
        For Each item As Telerik.Reporting.ReportItemBase In x.Items
            ' Only direct children of the section are scanned, and only TextBoxes whose name
            ' starts with "lbl" in any case.
            If TypeOf (item) Is Telerik.Reporting.TextBox AndAlso item.Name.ToLower().StartsWith("lbl") Then
                ' The try is per item, so one failed lookup does not stop the remaining labels
                ' from being translated.
                Try
                    ' A failed lookup keeps the designer's Thai text.
                    DirectCast(item, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(DirectCast(item, Telerik.Reporting.TextBox))
                Catch ex As Exception

                End Try
            End If
        Next
    End Sub

	'''<summary>
	''' Required method for Designer support - do not modify
	''' the contents of this method with the code editor.
	'''</summary>
	<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_CompanyAppoveWork))
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Txt_GroupCM1 = New Telerik.Reporting.TextBox()
        Me.lbl_1 = New Telerik.Reporting.TextBox()
        Me.lbl_2 = New Telerik.Reporting.TextBox()
        Me.lbl_3 = New Telerik.Reporting.TextBox()
        Me.lbl_4 = New Telerik.Reporting.TextBox()
        Me.lbl_5 = New Telerik.Reporting.TextBox()
        Me.lbl_6 = New Telerik.Reporting.TextBox()
        Me.lbl_7 = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.lbl_8 = New Telerik.Reporting.TextBox()
        Me.lbl_9 = New Telerik.Reporting.TextBox()
        Me.Shape4 = New Telerik.Reporting.Shape()
        Me.Shape5 = New Telerik.Reporting.Shape()
        Me.Shape6 = New Telerik.Reporting.Shape()
        Me.Shape7 = New Telerik.Reporting.Shape()
        Me.Shape8 = New Telerik.Reporting.Shape()
        Me.Shape9 = New Telerik.Reporting.Shape()
        Me.Shape10 = New Telerik.Reporting.Shape()
        Me.Shape11 = New Telerik.Reporting.Shape()
        Me.Shape12 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape31 = New Telerik.Reporting.Shape()
        Me.Shape14 = New Telerik.Reporting.Shape()
        Me.Shape32 = New Telerik.Reporting.Shape()
        Me.Shape33 = New Telerik.Reporting.Shape()
        Me.Shape34 = New Telerik.Reporting.Shape()
        Me.Shape35 = New Telerik.Reporting.Shape()
        Me.Shape36 = New Telerik.Reporting.Shape()
        Me.Shape37 = New Telerik.Reporting.Shape()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.txt_1 = New Telerik.Reporting.TextBox()
        Me.Shape13 = New Telerik.Reporting.Shape()
        Me.Shape15 = New Telerik.Reporting.Shape()
        Me.Shape16 = New Telerik.Reporting.Shape()
        Me.Shape17 = New Telerik.Reporting.Shape()
        Me.Shape18 = New Telerik.Reporting.Shape()
        Me.Shape19 = New Telerik.Reporting.Shape()
        Me.Shape20 = New Telerik.Reporting.Shape()
        Me.Shape21 = New Telerik.Reporting.Shape()
        Me.Shape22 = New Telerik.Reporting.Shape()
        Me.txt_P2 = New Telerik.Reporting.TextBox()
        Me.txt_P3 = New Telerik.Reporting.TextBox()
        Me.txt_P4 = New Telerik.Reporting.TextBox()
        Me.txt_P5 = New Telerik.Reporting.TextBox()
        Me.txt_P6 = New Telerik.Reporting.TextBox()
        Me.txt_P1 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Txt_ReportName = New Telerik.Reporting.TextBox()
        Me.Txt_CompanyName = New Telerik.Reporting.TextBox()
        Me.pic_Logo = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Shape23 = New Telerik.Reporting.Shape()
        Me.Shape24 = New Telerik.Reporting.Shape()
        Me.Shape25 = New Telerik.Reporting.Shape()
        Me.Shape26 = New Telerik.Reporting.Shape()
        Me.Shape27 = New Telerik.Reporting.Shape()
        Me.Shape28 = New Telerik.Reporting.Shape()
        Me.Shape29 = New Telerik.Reporting.Shape()
        Me.Shape30 = New Telerik.Reporting.Shape()
        Me.txt_CmbCode = New Telerik.Reporting.TextBox()
        Me.txt_CmbName = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.Txt_ISO = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TxtDatePrint = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229167461395264R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.None
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.876393735408783R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_GroupCM1, Me.lbl_1, Me.lbl_2, Me.lbl_3, Me.lbl_4, Me.lbl_5, Me.lbl_6, Me.lbl_7, Me.Shape3, Me.lbl_8, Me.lbl_9, Me.Shape4, Me.Shape5, Me.Shape6, Me.Shape7, Me.Shape8, Me.Shape9, Me.Shape10, Me.Shape11, Me.Shape12, Me.Shape1})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.Style.Visible = True
        '
        'Txt_GroupCM1
        '
        Me.Txt_GroupCM1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Txt_GroupCM1.Name = "Txt_GroupCM1"
        Me.Txt_GroupCM1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.43062400817871R), Telerik.Reporting.Drawing.Unit.Cm(0.726597249507904R))
        Me.Txt_GroupCM1.Style.Font.Bold = True
        Me.Txt_GroupCM1.Style.Font.Name = "BrowalliaUPC"
        Me.Txt_GroupCM1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.Txt_GroupCM1.Value = "= Fields.Cmb1NameE"
        '
        'lbl_1
        '
        Me.lbl_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.17638888955116272R), Telerik.Reporting.Drawing.Unit.Cm(0.8246182799339294R))
        Me.lbl_1.Name = "lbl_1"
        Me.lbl_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.607534646987915R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_1.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_1.Value = "รหัสกลุ่มการอนุมัติ"
        '
        'lbl_2
        '
        Me.lbl_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0956263542175293R), Telerik.Reporting.Drawing.Unit.Cm(0.8246182799339294R))
        Me.lbl_2.Name = "lbl_2"
        Me.lbl_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9459388256073R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_2.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lbl_2.Value = "ผู้อนุมัติคนที่ 1"
        '
        'lbl_3
        '
        Me.lbl_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.267239093780518R), Telerik.Reporting.Drawing.Unit.Cm(0.8422572016716003R))
        Me.lbl_3.Name = "lbl_3"
        Me.lbl_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9459388256073R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_3.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lbl_3.Value = "ผู้อนุมัติคนที่ 2"
        '
        'lbl_4
        '
        Me.lbl_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.474105834960938R), Telerik.Reporting.Drawing.Unit.Cm(0.8598960638046265R))
        Me.lbl_4.Name = "lbl_4"
        Me.lbl_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9459388256073R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_4.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lbl_4.Value = "ผู้อนุมัติคนที่ 3"
        '
        'lbl_5
        '
        Me.lbl_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.647491455078125R), Telerik.Reporting.Drawing.Unit.Cm(0.8598960638046265R))
        Me.lbl_5.Name = "lbl_5"
        Me.lbl_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9459388256073R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_5.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lbl_5.Value = "ผู้อนุมัติคนที่ 4"
        '
        'lbl_6
        '
        Me.lbl_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.799663543701172R), Telerik.Reporting.Drawing.Unit.Cm(0.8598960638046265R))
        Me.lbl_6.Name = "lbl_6"
        Me.lbl_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9459388256073R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_6.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lbl_6.Value = "ผู้อนุมัติคนที่ 5"
        '
        'lbl_7
        '
        Me.lbl_7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.962421417236328R), Telerik.Reporting.Drawing.Unit.Cm(0.7981598377227783R))
        Me.lbl_7.Name = "lbl_7"
        Me.lbl_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9459388256073R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_7.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lbl_7.Value = "ผู้อนุมัติคนที่ 6"
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10583333671092987R), Telerik.Reporting.Drawing.Unit.Cm(2.196040153503418R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.860000610351562R), Telerik.Reporting.Drawing.Unit.Cm(0.029999999329447746R))
        Me.Shape3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape3.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'lbl_8
        '
        Me.lbl_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0956263542175293R), Telerik.Reporting.Drawing.Unit.Cm(1.534583568572998R))
        Me.lbl_8.Name = "lbl_8"
        Me.lbl_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9459388256073R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_8.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_8.Value = "รหัสฝ่าย"
        '
        'lbl_9
        '
        Me.lbl_9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.267239093780518R), Telerik.Reporting.Drawing.Unit.Cm(1.534583568572998R))
        Me.lbl_9.Name = "lbl_9"
        Me.lbl_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9459388256073R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.lbl_9.Style.Font.Name = "BrowalliaUPC"
        Me.lbl_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.lbl_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lbl_9.Value = "ชื่อฝ่าย"
        '
        'Shape4
        '
        Me.Shape4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.950103998184204R), Telerik.Reporting.Drawing.Unit.Cm(1.4287500381469727R))
        Me.Shape4.Name = "Shape4"
        Me.Shape4.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(25.037187576293945R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape4.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape4.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape5
        '
        Me.Shape5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.042880941182374954R), Telerik.Reporting.Drawing.Unit.Cm(0.7276041507720947R))
        Me.Shape5.Name = "Shape5"
        Me.Shape5.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(1.4948958158493042R))
        Me.Shape5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape5.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape5.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape6
        '
        Me.Shape6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.883958339691162R), Telerik.Reporting.Drawing.Unit.Cm(0.7276041507720947R))
        Me.Shape6.Name = "Shape6"
        Me.Shape6.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(1.4948958158493042R))
        Me.Shape6.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape6.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape6.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape7
        '
        Me.Shape7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.086426734924316R), Telerik.Reporting.Drawing.Unit.Cm(0.7276041507720947R))
        Me.Shape7.Name = "Shape7"
        Me.Shape7.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(1.4948958158493042R))
        Me.Shape7.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape7.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape7.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape8
        '
        Me.Shape8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.275665283203125R), Telerik.Reporting.Drawing.Unit.Cm(0.7276041507720947R))
        Me.Shape8.Name = "Shape8"
        Me.Shape8.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(1.4948958158493042R))
        Me.Shape8.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape8.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape8.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape9
        '
        Me.Shape9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.473703384399414R), Telerik.Reporting.Drawing.Unit.Cm(0.7276041507720947R))
        Me.Shape9.Name = "Shape9"
        Me.Shape9.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(1.4948958158493042R))
        Me.Shape9.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape9.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape9.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape10
        '
        Me.Shape10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.614444732666016R), Telerik.Reporting.Drawing.Unit.Cm(0.7276041507720947R))
        Me.Shape10.Name = "Shape10"
        Me.Shape10.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(1.4948958158493042R))
        Me.Shape10.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape10.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape10.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape11
        '
        Me.Shape11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.777217864990234R), Telerik.Reporting.Drawing.Unit.Cm(0.7276041507720947R))
        Me.Shape11.Name = "Shape11"
        Me.Shape11.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(1.4948958158493042R))
        Me.Shape11.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape11.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape11.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape12
        '
        Me.Shape12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.93998146057129R), Telerik.Reporting.Drawing.Unit.Cm(0.7276041507720947R))
        Me.Shape12.Name = "Shape12"
        Me.Shape12.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(1.4948958158493042R))
        Me.Shape12.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape12.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape12.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10583333671092987R), Telerik.Reporting.Drawing.Unit.Cm(0.6712504625320435R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.863819122314453R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.0899360254406929R)
        Me.groupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape2, Me.Shape31, Me.Shape14, Me.Shape32, Me.Shape33, Me.Shape34, Me.Shape35, Me.Shape36, Me.Shape37})
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection1.Style.Visible = True
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10583333671092987R), Telerik.Reporting.Drawing.Unit.Cm(0.19843749701976776R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.860000610351562R), Telerik.Reporting.Drawing.Unit.Cm(0.029999999329447746R))
        Me.Shape2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape31
        '
        Me.Shape31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.042880941182374954R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape31.Name = "Shape31"
        Me.Shape31.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.22489582002162933R))
        Me.Shape31.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape31.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape31.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape14
        '
        Me.Shape14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.883958339691162R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape14.Name = "Shape14"
        Me.Shape14.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.22489582002162933R))
        Me.Shape14.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape14.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape14.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape32
        '
        Me.Shape32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.473703384399414R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape32.Name = "Shape32"
        Me.Shape32.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.22489582002162933R))
        Me.Shape32.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape32.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape32.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape33
        '
        Me.Shape33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.086426734924316R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape33.Name = "Shape33"
        Me.Shape33.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.22489582002162933R))
        Me.Shape33.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape33.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape33.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape34
        '
        Me.Shape34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.275665283203125R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape34.Name = "Shape34"
        Me.Shape34.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.22489582002162933R))
        Me.Shape34.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape34.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape34.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape35
        '
        Me.Shape35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.614444732666016R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape35.Name = "Shape35"
        Me.Shape35.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.22489582002162933R))
        Me.Shape35.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape35.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape35.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape36
        '
        Me.Shape36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.777217864990234R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape36.Name = "Shape36"
        Me.Shape36.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.22489582002162933R))
        Me.Shape36.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape36.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape36.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape37
        '
        Me.Shape37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.93998146057129R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape37.Name = "Shape37"
        Me.Shape37.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.22489582002162933R))
        Me.Shape37.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape37.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape37.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.3038194477558136R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_1, Me.Shape13, Me.Shape15, Me.Shape16, Me.Shape17, Me.Shape18, Me.Shape19, Me.Shape20, Me.Shape21, Me.Shape22, Me.txt_P2, Me.txt_P3, Me.txt_P4, Me.txt_P5, Me.txt_P6, Me.txt_P1})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        '
        'txt_1
        '
        Me.txt_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.069444440305233R), Telerik.Reporting.Drawing.Unit.Inch(0.058508098125457764R))
        Me.txt_1.Name = "txt_1"
        Me.txt_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.607534646987915R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.txt_1.Style.Font.Name = "BrowalliaUPC"
        Me.txt_1.Value = "= Fields.groupcode"
        '
        'Shape13
        '
        Me.Shape13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.950103998184204R), Telerik.Reporting.Drawing.Unit.Cm(0.7385063171386719R))
        Me.Shape13.Name = "Shape13"
        Me.Shape13.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(25.040000915527344R), Telerik.Reporting.Drawing.Unit.Cm(0.029999999329447746R))
        Me.Shape13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape13.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape13.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape15
        '
        Me.Shape15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.883958339691162R), Telerik.Reporting.Drawing.Unit.Cm(-1.3141995935939121E-08R))
        Me.Shape15.Name = "Shape15"
        Me.Shape15.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.7717013955116272R))
        Me.Shape15.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape15.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape15.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape16
        '
        Me.Shape16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.086426734924316R), Telerik.Reporting.Drawing.Unit.Cm(-1.3141995935939121E-08R))
        Me.Shape16.Name = "Shape16"
        Me.Shape16.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.7717013955116272R))
        Me.Shape16.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape16.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape16.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape17
        '
        Me.Shape17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.275665283203125R), Telerik.Reporting.Drawing.Unit.Cm(-1.3141995935939121E-08R))
        Me.Shape17.Name = "Shape17"
        Me.Shape17.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.7717013955116272R))
        Me.Shape17.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape17.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape17.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape18
        '
        Me.Shape18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.473703384399414R), Telerik.Reporting.Drawing.Unit.Cm(-1.3141995935939121E-08R))
        Me.Shape18.Name = "Shape18"
        Me.Shape18.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.7717013955116272R))
        Me.Shape18.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape18.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape18.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape19
        '
        Me.Shape19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.614444732666016R), Telerik.Reporting.Drawing.Unit.Cm(-1.3141995935939121E-08R))
        Me.Shape19.Name = "Shape19"
        Me.Shape19.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.7717013955116272R))
        Me.Shape19.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape19.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape19.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape20
        '
        Me.Shape20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.777217864990234R), Telerik.Reporting.Drawing.Unit.Cm(-1.3141995935939121E-08R))
        Me.Shape20.Name = "Shape20"
        Me.Shape20.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.7717013955116272R))
        Me.Shape20.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape20.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape20.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape21
        '
        Me.Shape21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.93998146057129R), Telerik.Reporting.Drawing.Unit.Cm(-1.3141995935939121E-08R))
        Me.Shape21.Name = "Shape21"
        Me.Shape21.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.7717013955116272R))
        Me.Shape21.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape21.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape21.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape22
        '
        Me.Shape22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.042880941182374954R), Telerik.Reporting.Drawing.Unit.Cm(-1.3141995935939121E-08R))
        Me.Shape22.Name = "Shape22"
        Me.Shape22.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.7717013955116272R))
        Me.Shape22.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape22.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape22.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txt_P2
        '
        Me.txt_P2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.8611178398132324R), Telerik.Reporting.Drawing.Unit.Inch(0.058508098125457764R))
        Me.txt_P2.Name = "txt_P2"
        Me.txt_P2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9459388256073R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.txt_P2.Style.Font.Name = "BrowalliaUPC"
        Me.txt_P2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_P2.Value = "= Fields.Person_2nameT"
        '
        'txt_P3
        '
        Me.txt_P3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.517364501953125R), Telerik.Reporting.Drawing.Unit.Inch(0.058508098125457764R))
        Me.txt_P3.Name = "txt_P3"
        Me.txt_P3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9459388256073R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.txt_P3.Style.Font.Name = "BrowalliaUPC"
        Me.txt_P3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_P3.Value = "= Fields.Person_3nameT"
        '
        'txt_P4
        '
        Me.txt_P4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.16042947769165R), Telerik.Reporting.Drawing.Unit.Inch(0.058508098125457764R))
        Me.txt_P4.Name = "txt_P4"
        Me.txt_P4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9459388256073R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.txt_P4.Style.Font.Name = "BrowalliaUPC"
        Me.txt_P4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_P4.Value = "= Fields.Person_4nameT"
        '
        'txt_P5
        '
        Me.txt_P5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.795143127441406R), Telerik.Reporting.Drawing.Unit.Inch(0.058508098125457764R))
        Me.txt_P5.Name = "txt_P5"
        Me.txt_P5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9459388256073R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.txt_P5.Style.Font.Name = "BrowalliaUPC"
        Me.txt_P5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_P5.Value = "= Fields.Person_5nameT"
        '
        'txt_P6
        '
        Me.txt_P6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.4340238571167R), Telerik.Reporting.Drawing.Unit.Inch(0.058508098125457764R))
        Me.txt_P6.Name = "txt_P6"
        Me.txt_P6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9459388256073R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.txt_P6.Style.Font.Name = "BrowalliaUPC"
        Me.txt_P6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_P6.Value = "= Fields.Person_6nameT"
        '
        'txt_P1
        '
        Me.txt_P1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.2187504768371582R), Telerik.Reporting.Drawing.Unit.Inch(0.058508098125457764R))
        Me.txt_P1.Name = "txt_P1"
        Me.txt_P1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9459388256073R), Telerik.Reporting.Drawing.Unit.Cm(0.5766666531562805R))
        Me.txt_P1.Style.Font.Name = "BrowalliaUPC"
        Me.txt_P1.Value = "= Fields.Person_1nameT"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.51194429397583R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_ReportName, Me.Txt_CompanyName, Me.pic_Logo})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Txt_ReportName
        '
        Me.Txt_ReportName.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.563097538185957E-09R), Telerik.Reporting.Drawing.Unit.Cm(0.7677083015441895R))
        Me.Txt_ReportName.Name = "Txt_ReportName"
        Me.Txt_ReportName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.82697868347168R), Telerik.Reporting.Drawing.Unit.Cm(0.6560415625572205R))
        Me.Txt_ReportName.Style.Font.Bold = False
        Me.Txt_ReportName.Style.Font.Name = "BrowalliaUPC"
        Me.Txt_ReportName.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.Txt_ReportName.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_ReportName.Value = "รายงาน สรุปวันทำงาน ระหว่างวันที่ 1/2/2558 ถึง 31/2/2558"
        '
        'Txt_CompanyName
        '
        Me.Txt_CompanyName.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Txt_CompanyName.Name = "Txt_CompanyName"
        Me.Txt_CompanyName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.85927391052246R), Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R))
        Me.Txt_CompanyName.Style.Font.Bold = True
        Me.Txt_CompanyName.Style.Font.Name = "BrowalliaUPC"
        Me.Txt_CompanyName.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        Me.Txt_CompanyName.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_CompanyName.Value = "EXAMPLE COMPANY"
        '
        'pic_Logo
        '
        Me.pic_Logo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0.1354166716337204R))
        Me.pic_Logo.MimeType = "image/png"
        Me.pic_Logo.Name = "pic_Logo"
        Me.pic_Logo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.2058333158493042R))
        Me.pic_Logo.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pic_Logo.Style.BackgroundImage.MimeType = ""
        Me.pic_Logo.Style.Visible = True
        Me.pic_Logo.Value = resources.GetObject("pic_Logo.Value")
        '
        'detail
        '
        Me.detail.DocumentMapText = ""
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.30694976449012756R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape23, Me.Shape24, Me.Shape25, Me.Shape26, Me.Shape27, Me.Shape28, Me.Shape29, Me.Shape30, Me.txt_CmbCode, Me.txt_CmbName})
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = True
        '
        'Shape23
        '
        Me.Shape23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.883958339691162R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape23.Name = "Shape23"
        Me.Shape23.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.7717013955116272R))
        Me.Shape23.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape23.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape23.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape24
        '
        Me.Shape24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.042880941182374954R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape24.Name = "Shape24"
        Me.Shape24.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.7717013955116272R))
        Me.Shape24.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape24.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape24.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape25
        '
        Me.Shape25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.086426734924316R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape25.Name = "Shape25"
        Me.Shape25.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.7717013955116272R))
        Me.Shape25.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape25.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape25.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape26
        '
        Me.Shape26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.275665283203125R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape26.Name = "Shape26"
        Me.Shape26.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.7717013955116272R))
        Me.Shape26.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape26.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape26.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape27
        '
        Me.Shape27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.473703384399414R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape27.Name = "Shape27"
        Me.Shape27.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.7717013955116272R))
        Me.Shape27.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape27.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape27.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape28
        '
        Me.Shape28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.614444732666016R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape28.Name = "Shape28"
        Me.Shape28.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.7717013955116272R))
        Me.Shape28.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape28.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape28.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape29
        '
        Me.Shape29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.777217864990234R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape29.Name = "Shape29"
        Me.Shape29.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.7717013955116272R))
        Me.Shape29.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape29.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape29.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape30
        '
        Me.Shape30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.93998146057129R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape30.Name = "Shape30"
        Me.Shape30.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13229183852672577R), Telerik.Reporting.Drawing.Unit.Cm(0.7717013955116272R))
        Me.Shape30.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape30.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape30.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txt_CmbCode
        '
        Me.txt_CmbCode.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.21875R), Telerik.Reporting.Drawing.Unit.Inch(0.0454813651740551R))
        Me.txt_CmbCode.Name = "txt_CmbCode"
        Me.txt_CmbCode.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.5508941411972046R), Telerik.Reporting.Drawing.Unit.Inch(0.19578413665294647R))
        Me.txt_CmbCode.Style.Font.Name = "BrowalliaUPC"
        Me.txt_CmbCode.Value = "= Fields.CmbCode"
        '
        'txt_CmbName
        '
        Me.txt_CmbName.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.8611178398132324R), Telerik.Reporting.Drawing.Unit.Inch(0.0454813651740551R))
        Me.txt_CmbName.Name = "txt_CmbName"
        Me.txt_CmbName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.5508941411972046R), Telerik.Reporting.Drawing.Unit.Inch(0.20099246501922607R))
        Me.txt_CmbName.Style.Font.Name = "BrowalliaUPC"
        Me.txt_CmbName.Value = "= Fields.CmbNameT"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.6117408275604248R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_ISO, Me.TextBox4, Me.TxtDatePrint})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'Txt_ISO
        '
        Me.Txt_ISO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.06770823895931244R), Telerik.Reporting.Drawing.Unit.Cm(0.49999934434890747R))
        Me.Txt_ISO.Name = "Txt_ISO"
        Me.Txt_ISO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.Txt_ISO.Style.Font.Bold = False
        Me.Txt_ISO.Style.Font.Name = "BrowalliaUPC"
        Me.Txt_ISO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.Txt_ISO.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_ISO.Value = "ISO Number"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.344478607177734R), Telerik.Reporting.Drawing.Unit.Cm(0.49999934434890747R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999990463256836R), Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R))
        Me.TextBox4.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Value = "= PageNumber + '/' + PageCount"
        '
        'TxtDatePrint
        '
        Me.TxtDatePrint.Format = "{0:dd/MMM/yyyy HH:mm:ss}"
        Me.TxtDatePrint.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.494688034057617R), Telerik.Reporting.Drawing.Unit.Cm(0.49999934434890747R))
        Me.TxtDatePrint.Name = "TxtDatePrint"
        Me.TxtDatePrint.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.711665630340576R), Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R))
        Me.TxtDatePrint.Style.Font.Name = "BrowalliaUPC"
        Me.TxtDatePrint.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TxtDatePrint.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TxtDatePrint.Value = "= Now()"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "AllaDex.My.MySettings.Cyberhrmtest2"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'rpt_CompanyAppoveWork
        '
        Me.DataSource = Me.SqlDataSource1
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Company_Code"))
        group1.Groupings.Add(New Telerik.Reporting.Grouping(CType(Nothing, String)))
        group1.Name = "GroupCM1"
        group2.GroupFooter = Me.groupFooterSection1
        group2.GroupHeader = Me.groupHeaderSection1
        group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.groupcode"))
        group2.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rpt_CompanyAppoveWork"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(28.101943969726562R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Header of group1 (GroupCM1), which ShowGroupReport regroups. It holds Txt_GroupCM1, the nine
    ''' lbl boxes and the grid lines.
    ''' </summary>
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Its ConnectionString is replaced at binding time, through Me.DataSource, with
    ''' ConfigReport.SQL_Connection. The select command is read from resources.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents Txt_ReportName As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ISO As Telerik.Reporting.TextBox
    Friend WithEvents Txt_CompanyName As Telerik.Reporting.TextBox
    Friend WithEvents TxtDatePrint As Telerik.Reporting.TextBox
    Friend WithEvents pic_Logo As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents lbl_3 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_2 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_1 As Telerik.Reporting.TextBox
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    ''' <summary>
    ''' Starts bound to "= Fields.Cmb1NameE", then is overwritten with GroupNameTree in
    ''' ShowGroupReport.
    ''' </summary>
    Friend WithEvents Txt_GroupCM1 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_5 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_4 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_6 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_7 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_8 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_9 As Telerik.Reporting.TextBox
    Friend WithEvents Shape4 As Telerik.Reporting.Shape
    Friend WithEvents Shape5 As Telerik.Reporting.Shape
    Friend WithEvents Shape6 As Telerik.Reporting.Shape
    Friend WithEvents Shape7 As Telerik.Reporting.Shape
    Friend WithEvents Shape8 As Telerik.Reporting.Shape
    Friend WithEvents Shape9 As Telerik.Reporting.Shape
    Friend WithEvents Shape10 As Telerik.Reporting.Shape
    Friend WithEvents Shape11 As Telerik.Reporting.Shape
    Friend WithEvents Shape12 As Telerik.Reporting.Shape
    Friend WithEvents Shape13 As Telerik.Reporting.Shape
    ''' <summary>
    ''' Header of group2, which is Groups(1) and groups on "= Fields.groupcode". ShowGroupReport
    ''' passes this group to groupcodeCompany_DocumentMapText.
    ''' </summary>
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents txt_1 As Telerik.Reporting.TextBox
    Friend WithEvents Shape15 As Telerik.Reporting.Shape
    Friend WithEvents Shape16 As Telerik.Reporting.Shape
    Friend WithEvents Shape17 As Telerik.Reporting.Shape
    Friend WithEvents Shape18 As Telerik.Reporting.Shape
    Friend WithEvents Shape19 As Telerik.Reporting.Shape
    Friend WithEvents Shape20 As Telerik.Reporting.Shape
    Friend WithEvents Shape21 As Telerik.Reporting.Shape
    Friend WithEvents Shape22 As Telerik.Reporting.Shape
    Friend WithEvents txt_P2 As Telerik.Reporting.TextBox
    Friend WithEvents txt_P3 As Telerik.Reporting.TextBox
    Friend WithEvents txt_P4 As Telerik.Reporting.TextBox
    Friend WithEvents txt_P5 As Telerik.Reporting.TextBox
    Friend WithEvents txt_P6 As Telerik.Reporting.TextBox
    Friend WithEvents Shape23 As Telerik.Reporting.Shape
    Friend WithEvents Shape24 As Telerik.Reporting.Shape
    Friend WithEvents Shape25 As Telerik.Reporting.Shape
    Friend WithEvents Shape26 As Telerik.Reporting.Shape
    Friend WithEvents Shape27 As Telerik.Reporting.Shape
    Friend WithEvents Shape28 As Telerik.Reporting.Shape
    Friend WithEvents Shape29 As Telerik.Reporting.Shape
    Friend WithEvents Shape30 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents Shape31 As Telerik.Reporting.Shape
    Friend WithEvents Shape14 As Telerik.Reporting.Shape
    Friend WithEvents Shape32 As Telerik.Reporting.Shape
    Friend WithEvents Shape33 As Telerik.Reporting.Shape
    Friend WithEvents Shape34 As Telerik.Reporting.Shape
    Friend WithEvents Shape35 As Telerik.Reporting.Shape
    Friend WithEvents Shape36 As Telerik.Reporting.Shape
    Friend WithEvents Shape37 As Telerik.Reporting.Shape
    ''' <summary>
    ''' Bound to CmbCode. It is left out of Lang, so it always shows the raw field value.
    ''' </summary>
    Friend WithEvents txt_CmbCode As Telerik.Reporting.TextBox
    Friend WithEvents txt_CmbName As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound to Person_1nameT. It is one of the seven boxes Lang passes to ChangNameCompany when
    ''' ShowLang is not "T".
    ''' </summary>
    Friend WithEvents txt_P1 As Telerik.Reporting.TextBox

End Class
