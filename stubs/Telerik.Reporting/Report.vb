' Stand-in for Telerik Reporting: the report, its groups, parameters and report sources.
Imports System.ComponentModel
Imports Telerik.Reporting.Drawing

Namespace Telerik.Reporting

    Public Class Report
        Inherits ReportItemBase
        Implements ISupportInitialize

        ''' <summary>An SqlDataSource; As Object so that the reports' Me.DataSource.ConnectionString binds late.</summary>
        Public Property DataSource As Object
        Public ReadOnly Property Groups As New List(Of Group)
        Public ReadOnly Property ReportParameters As New ReportParameterCollection
        Public ReadOnly Property StyleSheet As New List(Of StyleRule)
        Public ReadOnly Property PageSettings As New PageSettings
        Public Property Width As Unit

        ''' <summary>Raised each time the report is processed, before its data source is read.</summary>
        Public Event ItemDataBinding As EventHandler

        Friend Sub OnItemDataBinding()
            RaiseEvent ItemDataBinding(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PageSettings
        Public Property Landscape As Boolean
        Public Property Margins As MarginsU
        Public Property PaperKind As System.Drawing.Printing.PaperKind
    End Class

    Public Class Group
        Public Property Name As String
        Public Property GroupHeader As GroupHeaderSection
        Public Property GroupFooter As GroupFooterSection
        Public Property DocumentMapText As String
        ''' <summary>Rows with equal values of all groupings make one group instance.</summary>
        Public ReadOnly Property Groupings As New GroupingCollection
    End Class

    Public Class Grouping
        ''' <summary>An expression; anything else (Nothing, " ") groups by one constant.</summary>
        Public ReadOnly Expression As String

        Public Sub New(expression As String)
            Me.Expression = expression
        End Sub
    End Class

    Public Class GroupingCollection
        Inherits List(Of Grouping)

        Public Overloads Sub Add(expression As String)
            Add(New Grouping(expression))
        End Sub
    End Class

    Public Class ReportParameter
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class ReportParameterCollection
        Inherits List(Of ReportParameter)

        ''' <summary>The parameter of that name, case ignored; Nothing if there is none.</summary>
        Default Public Overloads ReadOnly Property Item(name As String) As ReportParameter
            Get
                Return Find(Function(p) String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class Parameter
        Public Property Name As String
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public MustInherit Class ReportSource
        ''' <summary>A report instance may be assigned where a report source is expected.</summary>
        Public Shared Widening Operator CType(report As Report) As ReportSource
            Return New InstanceReportSource With {.ReportDocument = report}
        End Operator
    End Class

    Public Class InstanceReportSource
        Inherits ReportSource
        Public Property ReportDocument As Report
    End Class

    Public Class TypeReportSource
        Inherits ReportSource
        Public Property TypeName As String
        Public ReadOnly Property Parameters As New List(Of Parameter)
    End Class

End Namespace
