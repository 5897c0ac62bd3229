' Stand-in for Telerik Reporting: report items and sections. Layout members only hold what is set;
' ReportProcessor reads Name, Items, Visible, Value, Format, Text, DocumentMapText and PageBreak.
Imports Telerik.Reporting.Drawing

Namespace Telerik.Reporting

    Public Class ReportItemBase
        Public Property Name As String
        Public ReadOnly Property Items As New List(Of ReportItemBase)
        Public ReadOnly Property Style As New Style
        Public Property Height As Unit
        Public Property DocumentMapText As String

        ''' <summary>The same flag as Style.Visible.</summary>
        Public Property Visible As Boolean
            Get
                Return Style.Visible
            End Get
            Set(value As Boolean)
                Style.Visible = value
            End Set
        End Property
    End Class

    Public Class ReportItem
        Inherits ReportItemBase
        Public Property Location As PointU
        Public Property Size As SizeU
    End Class

    Public Class TextItemBase
        Inherits ReportItem
    End Class

    Public Class TextBox
        Inherits TextItemBase
        ''' <summary>Literal text, or an expression when it starts with "=".</summary>
        Public Property Value As String
        ''' <summary>Applied to the value with String.Format.</summary>
        Public Property Format As String
    End Class

    Public Class HtmlTextBox
        Inherits TextItemBase
    End Class

    Public Class CheckBox
        Inherits TextItemBase
        Public Property Value As Object
        Public Property Text As String
        Public Property FalseValue As Object
        Public Property CanShrink As Boolean
    End Class

    Public Class PictureBox
        Inherits ReportItem
        Public Property Value As Object
        Public Property MimeType As String
        Public Property Sizing As ImageSizeMode
    End Class

    Public Class Shape
        Inherits ReportItem
        Public Property ShapeType As Object
    End Class

    Public Class SubReport
        Inherits ReportItem
        Public Property ReportSource As ReportSource
        ''' <summary>Evaluated in each parent row and set by name on the sub-report's ReportParameters.</summary>
        Public ReadOnly Property Parameters As New List(Of Parameter)
    End Class

    Public Enum PageBreak
        None
        After
    End Enum

    Public Class ReportSectionBase
        Inherits ReportItemBase
        Public Property PageBreak As PageBreak
    End Class

    Public Class PageHeaderSection
        Inherits ReportSectionBase
    End Class

    Public Class PageFooterSection
        Inherits ReportSectionBase
    End Class

    Public Class DetailSection
        Inherits ReportSectionBase
    End Class

    Public Class GroupHeaderSection
        Inherits ReportSectionBase
    End Class

    Public Class GroupFooterSection
        Inherits ReportSectionBase
    End Class

End Namespace
