' Stand-in for Telerik Reporting: evaluates the reports' expressions.
Imports System.Globalization
Imports System.Text.RegularExpressions

Namespace Telerik.Reporting

    ''' <summary>
    ''' Where an expression is evaluated: the report (its parameters), the current data row (Nothing outside
    ''' the data) and the page.
    ''' </summary>
    Friend Class Scope
        Public ReadOnly Report As Report
        Public ReadOnly Row As IDictionary(Of String, Object)
        Public PageNumber, PageCount As Integer

        Public Sub New(report As Report, row As IDictionary(Of String, Object))
            Me.Report = report
            Me.Row = row
        End Sub

        Public Shared Function IsExpression(value As Object) As Boolean
            Dim text = TryCast(value, String)
            Return text IsNot Nothing AndAlso text.TrimStart().StartsWith("=")
        End Function

        ''' <summary>
        ''' An expression's value: Fields.X, Parameters.X.Value, Now(), PageNumber, PageCount, true, false,
        ''' numbers and quoted text, joined by + into text. Anything that is not an expression is its own value.
        ''' </summary>
        Public Function Evaluate(value As Object) As Object
            If Not IsExpression(value) Then Return value
            Dim text = CStr(value).TrimStart().Substring(1)
            Dim terms As New List(Of String)
            Dim start = 0
            Dim quote As Char = Nothing
            For i = 0 To text.Length - 1
                Dim c = text(i)
                If quote <> Nothing Then
                    If c = quote Then quote = Nothing
                ElseIf c = """"c OrElse c = "'"c Then
                    quote = c
                ElseIf c = "+"c Then
                    terms.Add(text.Substring(start, i - start))
                    start = i + 1
                End If
            Next
            terms.Add(text.Substring(start))
            If terms.Count = 1 Then Return Term(terms(0).Trim())
            ' Every + joins the terms as text here, even numbers, and Term throws on any operator
            ' or function call other than Now(); in Telerik + adds numbers, and the expression
            ' language has many more operators and functions.
            Return String.Concat(terms.Select(Function(t) Convert.ToString(Term(t.Trim()), CultureInfo.CurrentCulture)))
        End Function

        Private Function Term(t As String) As Object
            If t.Length >= 2 AndAlso (t(0) = """"c OrElse t(0) = "'"c) AndAlso t(t.Length - 1) = t(0) Then
                Return t.Substring(1, t.Length - 2)
            End If
            Dim field = Regex.Match(t, "^Fields\.(\w+)$", RegexOptions.IgnoreCase)
            If field.Success Then
                Dim name = field.Groups(1).Value
                If Row Is Nothing OrElse Not Row.ContainsKey(name) Then
                    Throw New InvalidOperationException($"{Report.Name}: the field '{name}' is not in the report's data.")
                End If
                Return Row(name)
            End If
            Dim parameter = Regex.Match(t, "^Parameters\.(\w+)\.Value$", RegexOptions.IgnoreCase)
            If parameter.Success Then
                Dim found = Report.ReportParameters(parameter.Groups(1).Value)
                If found Is Nothing Then
                    Throw New InvalidOperationException($"{Report.Name}: the report has no parameter '{parameter.Groups(1).Value}'.")
                End If
                Return found.Value
            End If
            Select Case t.ToLowerInvariant()
                Case "now()" : Return Now
                Case "pagenumber" : Return PageNumber
                Case "pagecount" : Return PageCount
                Case "true" : Return True
                Case "false" : Return False
            End Select
            Dim number As Double
            If Double.TryParse(t, NumberStyles.Float, CultureInfo.InvariantCulture, number) Then Return number
            Throw New InvalidOperationException($"{Report.Name}: cannot evaluate '{t}'.")
        End Function
    End Class

End Namespace
