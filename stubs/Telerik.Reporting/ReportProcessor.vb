' Stand-in for Telerik Reporting: processes a report from its data and renders it as text.
Imports System.Text

Namespace Telerik.Reporting.Processing

    Public Class RenderingResult
        ''' <summary>The rendered document: UTF-8 text.</summary>
        Public ReadOnly Property DocumentBytes As Byte()

        Friend Sub New(documentBytes As Byte())
            Me.DocumentBytes = documentBytes
        End Sub
    End Class

    Public Class ReportProcessor
        ''' <summary>Renders the report of reportSource in the format "TXT", the only one this stand-in has.</summary>
        Public Function RenderReport(format As String, reportSource As ReportSource, deviceInfo As Hashtable) As RenderingResult
            ' Every format but TXT throws here, and deviceInfo is ignored; Telerik renders formats
            ' such as PDF, has no TXT among them, and reads rendering settings from deviceInfo.
            If Not String.Equals(format, "TXT", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException($"The format '{format}' is not rendered here; use ""TXT"".")
            End If
            Return New RenderingResult(Encoding.UTF8.GetBytes(TextRenderer.Render(reportSource)))
        End Function
    End Class

End Namespace

Namespace Telerik.Reporting

    ''' <summary>
    ''' Lays a report out as text: one line per rendered section instance, the texts of its visible items joined
    ''' by " | "; a sub-report's lines follow, indented two spaces; pages are separated by a line holding a form feed.
    ''' </summary>
    Friend Class TextRenderer

        Private Class Line
            Public Text As String
            Public PageBreakAfter As Boolean
        End Class

        Public Shared Function Render(source As ReportSource) As String
            Dim report = ReportOf(source)
            Dim body = Process(report)
            Dim pages As New List(Of List(Of String)) From {New List(Of String)}
            For i = 0 To body.Count - 1
                pages.Last().Add(body(i).Text)
                ' Pages break only after a section whose PageBreak is After; Telerik also starts a
                ' new page when the content outgrows the page height.
                If body(i).PageBreakAfter AndAlso i < body.Count - 1 Then pages.Add(New List(Of String))
            Next
            Dim header = report.Items.OfType(Of PageHeaderSection)().FirstOrDefault()
            Dim footer = report.Items.OfType(Of PageFooterSection)().FirstOrDefault()
            Dim output As New List(Of String)
            For n = 1 To pages.Count
                If n > 1 Then output.Add(vbFormFeed)
                Dim page As New Scope(report, Nothing) With {.PageNumber = n, .PageCount = pages.Count}
                If header IsNot Nothing AndAlso header.Visible Then output.Add(SectionText(header, page))
                output.AddRange(pages(n - 1))
                If footer IsNot Nothing AndAlso footer.Visible Then output.Add(SectionText(footer, page))
            Next
            Return String.Join(vbLf, output) & vbLf
        End Function

        Private Shared Function ReportOf(source As ReportSource) As Report
            Dim instance = TryCast(source, InstanceReportSource)
            ' Telerik also processes other report sources, such as TypeReportSource, which throw
            ' here.
            If instance Is Nothing Then Throw New NotSupportedException("Only an InstanceReportSource (or a report instance) is processed here.")
            Return instance.ReportDocument
        End Function

        ''' <summary>Raises ItemDataBinding, then reads the data source, then lays out the groups and details.</summary>
        Private Shared Function Process(report As Report) As List(Of Line)
            ' Only ItemDataBinding is raised; Telerik also raises ItemDataBound once the data is
            ' bound.
            report.OnItemDataBinding()
            ' Any data source that is not an SqlDataSource fails here, while Telerik also takes
            ' others such as ObjectDataSource.
            Dim rows = DirectCast(report.DataSource, SqlDataSource).Fetch(New Scope(report, Nothing))
            Dim lines As New List(Of Line)
            AddGroups(report, 0, rows, lines)
            Return lines
        End Function

        ''' <summary>
        ''' Rows with equal values of all of the group's groupings make one instance, in order of first appearance;
        ''' a group that groups by constants only has its one instance even without rows.
        ''' </summary>
        Private Shared Sub AddGroups(report As Report, level As Integer, rows As List(Of Dictionary(Of String, Object)), lines As List(Of Line))
            If level = report.Groups.Count Then
                Dim detail = report.Items.OfType(Of DetailSection)().FirstOrDefault()
                If detail Is Nothing OrElse Not detail.Visible Then Return
                For Each row In rows
                    Dim scope As New Scope(report, row)
                    AddMapLine(detail.DocumentMapText, scope, lines)
                    AddSection(detail, scope, lines)
                Next
                Return
            End If
            Dim group = report.Groups(level)
            Dim instances = rows.GroupBy(Function(row) String.Join(ChrW(1), group.Groupings.Select(Function(g) Convert.ToString(New Scope(report, row).Evaluate(g.Expression)))), StringComparer.Ordinal).Select(Function(g) g.ToList()).ToList()
            If rows.Count = 0 AndAlso Not group.Groupings.Any(Function(g) Scope.IsExpression(g.Expression)) Then instances.Add(rows)
            For Each instance In instances
                Dim scope As New Scope(report, instance.FirstOrDefault())
                AddMapLine(group.DocumentMapText, scope, lines)
                AddSection(group.GroupHeader, scope, lines)
                AddGroups(report, level + 1, instance, lines)
                AddSection(group.GroupFooter, scope, lines)
            Next
        End Sub

        Private Shared Sub AddMapLine(documentMapText As String, scope As Scope, lines As List(Of Line))
            Dim text = Convert.ToString(scope.Evaluate(documentMapText))
            ' Document map entries become body lines that start with "» "; in Telerik they form a
            ' separate navigation tree and print no text in the body.
            If Not String.IsNullOrWhiteSpace(text) Then lines.Add(New Line With {.Text = "» " & text})
        End Sub

        Private Shared Sub AddSection(section As ReportSectionBase, scope As Scope, lines As List(Of Line))
            If section Is Nothing OrElse Not section.Visible Then Return
            lines.Add(New Line With {.Text = SectionText(section, scope)})
            For Each subReport In section.Items.OfType(Of SubReport)().Where(Function(s) s.Visible)
                Dim report = ReportOf(subReport.ReportSource)
                For Each parameter In subReport.Parameters
                    Dim target = report.ReportParameters(parameter.Name)
                    If target IsNot Nothing Then target.Value = scope.Evaluate(parameter.Value)
                Next
                lines.AddRange(Process(report).Select(Function(l) New Line With {.Text = "  " & l.Text}))
            Next
            lines.Last().PageBreakAfter = section.PageBreak = PageBreak.After
        End Sub

        Private Shared Function SectionText(section As ReportSectionBase, scope As Scope) As String
            Dim texts As New List(Of String)
            For Each item In section.Items.Where(Function(i) i.Visible)
                If TypeOf item Is TextBox Then
                    Dim box = DirectCast(item, TextBox)
                    Dim value = scope.Evaluate(box.Value)
                    If value Is Nothing OrElse IsDBNull(value) Then
                        texts.Add("")
                    ElseIf String.IsNullOrEmpty(box.Format) Then
                        texts.Add(Convert.ToString(value))
                    Else
                        texts.Add(String.Format(box.Format, value))
                    End If
                ElseIf TypeOf item Is CheckBox Then
                    Dim box = DirectCast(item, CheckBox)
                    Dim mark = If(IsChecked(scope.Evaluate(box.Value)), "[x]", "[ ]")
                    texts.Add(If(String.IsNullOrEmpty(box.Text), mark, mark & " " & box.Text))
                ElseIf TypeOf item Is PictureBox Then
                    texts.Add($"[image {If(TryCast(DirectCast(item, PictureBox).Value, Byte()), Array.Empty(Of Byte)()).Length} bytes]")
                End If
            Next
            Return String.Join(" | ", texts)
        End Function

        Private Shared Function IsChecked(value As Object) As Boolean
            If value Is Nothing OrElse IsDBNull(value) Then Return False
            If TypeOf value Is String Then Return value = "1" OrElse String.Equals(value, "true", StringComparison.OrdinalIgnoreCase)
            Return Convert.ToBoolean(value)
        End Function
    End Class

End Namespace
