Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' The members that Search uses to parse the search text, filter and mark the hits and build the
''' result page.
''' </summary>
Partial Public Class frmNt

    Const MarkColor As String = "#FFFF00"

    ''' <summary>
    ''' Starts SearchResult with the head of the result page. The mark style follows MarkCheckBox,
    ''' and setMarkColor switches it in the page that is shown. Search closes the body.
    ''' </summary>
    Private Sub AppendTextHeader()
        With SearchResult
            .AppendLine("<html><head><title>Suchergebnis</title>")
            AppendTextStyles(SearchResult)
            .AppendLine(".mark {background-color: " & If(MarkCheckBox.Checked, MarkColor, "transparent") & "}")
            .AppendLine("</style>")
            .AppendLine("<script type=""text/javascript"">")
            .AppendLine("function setMarkColor(on){")
            .AppendLine("var s = document.getElementsByTagName(""span"");")
            .AppendLine("for (var i = 0; i < s.length; i++) {")
            .AppendLine("if (s[i].className == ""mark"") s[i].style.backgroundColor = on ? """ & MarkColor & """ : ""transparent"";")
            .AppendLine("}")
            .AppendLine("}")
            .AppendLine("</script>")
            .AppendLine("</head>")
            .AppendLine("<body>")
        End With
    End Sub

    ''' <summary>
    ''' Splits the search text into terms: words separated by spaces, and text in quotation marks
    ''' as one term. Fills SearchStringList and returns the TextTable filter that asks for every
    ''' term in the Text column.
    ''' </summary>
    Private Function ParseSearchTextBoxText() As String
        Dim filter As New StringBuilder
        Dim term As String

        SearchStringList = New Specialized.StringCollection
        For Each m As Match In Regex.Matches(SearchTextBox.Text, """([^""]*)""?|([^\s""]+)")
            term = m.Groups(1).Value & m.Groups(2).Value
            If term <> "" Then
                SearchStringList.Add(term)
                If filter.Length > 0 Then filter.Append(" AND ")
                ' Single quotes are doubled as in GotoTypedChapter.
                filter.Append("Text LIKE '%" & term.Replace("'", "''") & "%'")
            End If
        Next
        Return filter.ToString
    End Function

    ''' <summary>
    ''' True when every term stands in the text in exactly that case.
    ''' </summary>
    Private Function MatchesCap(ByVal text As String) As Boolean
        For Each term As String In SearchStringList
            If Not text.Contains(term) Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' True when every term stands in the text as a whole word, in exact case only when the case
    ''' filter is set.
    ''' </summary>
    Private Function MatchesWords(ByVal text As String) As Boolean
        For Each term As String In SearchStringList
            If Not Regex.IsMatch(text, TermPattern(term, True), TermOptions()) Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Wraps every occurrence of every term in a mark span, in one pass and by the filters that
    ''' are set, and adds each term's count to SearchCountRes. Longer terms are tried first, so a
    ''' phrase is marked whole rather than by a shorter term inside it.
    ''' </summary>
    Private Function MarkSearchResults(ByVal text As String) As String
        Dim terms As Specialized.StringCollection = SearchStringList
        If terms.Count = 0 Then Return text

        Dim order() As Integer = Enumerable.Range(0, terms.Count).OrderByDescending(Function(i) terms(i).Length).ToArray
        Dim counts(terms.Count - 1) As Integer
        Dim pattern As String = String.Join("|", order.Select(Function(i) "(" & TermPattern(terms(i), WordFilterIsSet) & ")"))

        Dim result As String = Regex.Replace(text, pattern, _
            Function(m As Match)
                For g As Integer = 0 To order.Length - 1
                    If m.Groups(g + 1).Success Then
                        counts(order(g)) += 1
                        Exit For
                    End If
                Next
                Return "<span class=""mark"">" & m.Value & "</span>"
            End Function, TermOptions())

        For i As Integer = 0 To terms.Count - 1
            SearchCountRes.Add(terms(i), counts(i))
        Next
        Return result
    End Function

    ''' <summary>
    ''' A whole word has no letter or digit just before or after it.
    ''' </summary>
    Private Function TermPattern(ByVal term As String, ByVal wholeWord As Boolean) As String
        If wholeWord Then
            Return "(?<![\p{L}\p{N}])" & Regex.Escape(term) & "(?![\p{L}\p{N}])"
        End If
        Return Regex.Escape(term)
    End Function

    Private Function TermOptions() As RegexOptions
        If CapFilterIsSet Then Return RegexOptions.None
        Return RegexOptions.IgnoreCase
    End Function

End Class
