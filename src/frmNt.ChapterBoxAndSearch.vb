' Provides the chapter jump box, the full text page and the search result page of the form. The
' chapter box works in two phases. While BookInputComplete is False, a typed abbreviation is
' expanded into a book prefix. Once it is True, the typed chapter number is matched against
' ChaptersTable, and the text viewer scrolls to the matching element through the gotoChapter
' script that PrepareTextForViewer writes into the page. ChapterSelectTextBoxInChange suppresses
' the TextChanged events that the handler's own Text assignments raise. Search walks the filtered
' verse rows and builds a result page with the same styles, and the checkboxes rerun it.
Imports System.Text

Partial Public Class frmNt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigning .Text inside this handler raises TextChanged again, so the flag makes that nested
    ''' call do nothing. Example: typing "m" leaves "M" and "ma" leaves "MA", both waiting for more
    ''' letters. Typing "mar" gives "Mk. " and sets BookInputComplete, so the next keystroke is read
    ''' as a chapter number.
    ''' </summary>
    Private Sub ChapterSelectTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChapterSelectTextBox.TextChanged
        If Not ChapterSelectTextBoxInChange Then
            ChapterSelectTextBoxInChange = True

            With ChapterSelectTextBox
                If Not BookInputComplete Then
                    ' The input is upper-cased so lower-case letters match too. Ambiguous starts
                    ' such as "J", "M", "PH" or "1.T" are rewritten in upper case and keep
                    ' BookInputComplete False until a further letter decides the book.
                    Select Case .Text.ToUpper
                        Case "A"
                            .Text = "Apg. "
                            BookInputComplete = True
                        Case "E"
                            .Text = "Eph. "
                            BookInputComplete = True
                        Case "G"
                            .Text = "Gal. "
                            BookInputComplete = True
                        Case "H"
                            .Text = "Hebr. "
                            BookInputComplete = True
                        Case "J"
                            .Text = "J"
                        Case "JA"
                            .Text = "Jak. "
                            BookInputComplete = True
                        Case "JH"
                            .Text = "Joh. "
                            BookInputComplete = True
                        Case "JO"
                            .Text = "Joh. "
                            BookInputComplete = True
                        Case "JU"
                            ' A book with a single chapter needs no number, so the viewer scrolls
                            ' straight to its first chapter and the box is cleared at once.
                            .Text = "Jud."
                            TextViewer.Url = New Uri("javascript:gotoChapter('JUD1');")
                            ResetChapterSelectTextBox()
                        Case "K"
                            .Text = "Kol. "
                            BookInputComplete = True
                        Case "L"
                            .Text = "Luk. "
                            BookInputComplete = True
                        Case "M"
                            .Text = "M"
                        Case "MA"
                            .Text = "MA"
                        Case "MAR"
                            .Text = "Mk. "
                            BookInputComplete = True
                        Case "MAT"
                            .Text = "Mt. "
                            BookInputComplete = True
                        Case "MK"
                            .Text = "Mk. "
                            BookInputComplete = True
                        Case "MT"
                            .Text = "Mt. "
                            BookInputComplete = True
                        Case "O"
                            .Text = "Offb. "
                            BookInputComplete = True
                        Case "P"
                            .Text = "P"
                        Case "PH"
                            .Text = "PH"
                        Case "PHI"
                            .Text = "Phil. "
                            BookInputComplete = True
                        Case "PHL"
                            .Text = "Phlm."
                            TextViewer.Url = New Uri("javascript:gotoChapter('PHL1');")
                            ResetChapterSelectTextBox()
                        Case "R"
                            .Text = "Röm. "
                            BookInputComplete = True
                        Case "T"
                            .Text = "Tit. "
                            BookInputComplete = True
                        ' A digit becomes "1." so that the following letter forms the keys "1.J",
                        ' "1.K" and so on.
                        Case "1"
                            .Text = "1."
                        Case "1.J"
                            .Text = "1.Joh. "
                            BookInputComplete = True
                        Case "1.K"
                            .Text = "1.Kor. "
                            BookInputComplete = True
                        Case "1.P"
                            .Text = "1.Petr. "
                            BookInputComplete = True
                        Case "1.T"
                            .Text = "1.T"
                        Case "1.TH"
                            .Text = "1.Thess. "
                            BookInputComplete = True
                        Case "1.TI"
                            .Text = "1.Tim. "
                            BookInputComplete = True
                        Case "2"
                            .Text = "2."
                        Case "2.J"
                            .Text = "2.Jh."
                            TextViewer.Url = New Uri("javascript:gotoChapter('2JH1');")
                            ResetChapterSelectTextBox()
                        Case "2.K"
                            .Text = "2.Kor. "
                            BookInputComplete = True
                        Case "2.P"
                            .Text = "2.Petr. "
                            BookInputComplete = True
                        Case "2.T"
                            .Text = "2.T"
                        Case "2.TH"
                            .Text = "2.Thess. "
                            BookInputComplete = True
                        Case "2.TI"
                            .Text = "2.Tim. "
                            BookInputComplete = True
                        ' The digit 3 leads to only one book, so it jumps immediately instead of
                        ' waiting for a letter.
                        Case "3"
                            .Text = "3.Jh."
                            TextViewer.Url = New Uri("javascript:gotoChapter('3JH1');")
                            ResetChapterSelectTextBox()
                        ' Any input that fits no abbreviation is erased, so the box never holds
                        ' text that the book phase does not know.
                        Case Else
                            .Text = ""
                    End Select

                Else
                    ' Everything has been erased, so the box returns to the book phase. The
                    ' in-change flag is cleared here because Exit Sub skips the reset at the end
                    ' of the handler.
                    If .Text.Length = 0 Then
                        BookInputComplete = False
                        ChapterSelectTextBoxInChange = False
                        Exit Sub
                    End If

                    ' Text ending in a space or dot means Backspace has reached the prefix, as
                    ' when "Mk. 1" becomes "Mk. ", so the whole prefix is dropped and abbreviation
                    ' input starts again.
                    Select Case .Text.Substring(.Text.Length - 1, 1)
                        Case " ", "."
                            BookInputComplete = False
                            .Text = ""
                            ChapterSelectTextBoxInChange = False
                            Exit Sub
                    End Select

                    ' Ranges compare strings, not numbers. A lone digit that could begin a
                    ' two-digit chapter has an empty case and simply waits. Example: "Apg. 2"
                    ' waits and "Apg. 25" falls in "Apg. 10" To "Apg. 28", while "Apg. 3" jumps at
                    ' once. A two-digit string like "Apg. 30" also sorts inside "Apg. 3" To "Apg.
                    ' 9", and GotoTypedChapter then finds no row for it and drops the last digit.
                    Select Case .Text
                        ' Left empty so that a second digit (10 to 19) can follow.
                        Case "Apg. 1"

                        ' Left empty so that a second digit (20 to 28) can follow.
                        Case "Apg. 2"

                        Case "Apg. 3" To "Apg. 9"
                            GotoTypedChapter()
                        Case "Apg. 10" To "Apg. 28"
                            GotoTypedChapter()


                        Case "Eph. 1" To "Eph. 6"
                            GotoTypedChapter()

                        Case "Gal. 1" To "Gal. 6"
                            GotoTypedChapter()


                        ' Hebr. 1 waits for a possible second digit, since chapters 10 to 13
                        ' exist.
                        Case "Hebr. 1"

                        Case "Hebr. 2" To "Hebr. 9"
                            GotoTypedChapter()
                        Case "Hebr. 10" To "Hebr. 13"
                            GotoTypedChapter()


                        Case "Jak. 1" To "Jak. 5"
                            GotoTypedChapter()


                        Case "Joh. 1"

                        Case "Joh. 2"

                        Case "Joh. 3" To "Joh. 9"
                            GotoTypedChapter()
                        Case "Joh. 10" To "Joh. 21"
                            GotoTypedChapter()


                        Case "Kol. 1" To "Kol. 4"
                            GotoTypedChapter()


                        Case "Luk. 1"

                        Case "Luk. 2"

                        Case "Luk. 3" To "Luk. 9"
                            GotoTypedChapter()
                        Case "Luk. 10" To "Luk. 24"
                            GotoTypedChapter()


                        ' Mk. 1 waits for a possible second digit, since chapters 10 to 16 exist.
                        Case "Mk. 1"

                        Case "Mk. 2" To "Mk. 9"
                            GotoTypedChapter()
                        Case "Mk. 10" To "Mk. 16"
                            GotoTypedChapter()


                        Case "Mt. 1"

                        Case "Mt. 2"

                        Case "Mt. 3" To "Mt. 9"
                            GotoTypedChapter()
                        Case "Mt. 10" To "Mt. 28"
                            GotoTypedChapter()


                        Case "Offb. 1"

                        Case "Offb. 2"

                        Case "Offb. 3" To "Offb. 9"
                            GotoTypedChapter()
                        Case "Offb. 10" To "Offb. 22"
                            GotoTypedChapter()

                        Case "Phil. 1" To "Phil. 4"
                            GotoTypedChapter()


                        ' Waits for a possible second digit, like the other books that have ten or
                        ' more chapters.
                        Case "Röm. 1"
                        Case "Röm. 2" To "Röm. 9"
                            GotoTypedChapter()
                        Case "Röm. 10" To "Röm. 16"
                            GotoTypedChapter()

                        Case "Tit. 1" To "Tit. 3"
                            GotoTypedChapter()


                        Case "1.Joh. 1" To "1.Joh. 5"
                            GotoTypedChapter()


                        Case "1.Kor. 1"
                        Case "1.Kor. 2" To "1.Kor. 9"
                            GotoTypedChapter()
                        Case "1.Kor. 10" To "1.Kor. 16"
                            GotoTypedChapter()


                        Case "1.Petr. 1" To "1.Petr. 5"
                            GotoTypedChapter()


                        Case "1.Thess. 1" To "1.Thess. 5"
                            GotoTypedChapter()


                        Case "1.Tim. 1" To "1.Tim. 6"
                            GotoTypedChapter()


                        Case "2.Kor. 1"
                        Case "2.Kor. 2" To "2.Kor. 9"
                            GotoTypedChapter()
                        Case "2.Kor. 10" To "2.Kor. 13"
                            GotoTypedChapter()


                        Case "2.Petr. 1" To "2.Petr. 3"
                            GotoTypedChapter()


                        Case "2.Thess. 1" To "2.Thess. 3"
                            GotoTypedChapter()


                        Case "2.Tim. 1" To "2.Tim. 4"
                            GotoTypedChapter()

                        ' Text inside no range loses its last character, so that keystroke is
                        ' refused. Example: "Apg. 29" sorts after "Apg. 28" and before "Apg. 3",
                        ' so it is cut back to "Apg. 2".
                        Case Else
                            .Text = .Text.Substring(0, .Text.Length - 1)
                    End Select
                End If
            End With

            ' The flag is cleared only after all Text assignments above. Moving the caret to the
            ' end keeps it after the text the handler has rewritten.
            ChapterSelectTextBoxInChange = False
            With ChapterSelectTextBox
                .Select(.Text.Length, 0)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Finds the row whose ChapterText equals the box text exactly, with quotes doubled for the
    ''' filter syntax. The first two columns joined give the element id that PrepareTextForViewer
    ''' writes on the chapter div. On a miss the last character is removed. When this is called from
    ''' KeyUp the in-change flag is False, so that removal runs TextChanged again on the shortened
    ''' text.
    ''' </summary>
    Private Sub GotoTypedChapter()
        With ChapterSelectTextBox
            Dim Rows() As DataRow
            Rows = NtData.ChaptersTable.Select("ChapterText='" & .Text.Replace("'", "''") & "'")
            If Rows.Length > 0 Then
                TextViewer.Url = New Uri("javascript:gotoChapter('" & Rows(0)(0).ToString & Rows(0)(1).ToString & "');")
                ResetChapterSelectTextBox()
            Else
                If .Text.Length > 0 Then
                    .Text = .Text.Substring(0, .Text.Length - 1)
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Raising the flag around the clear keeps TextChanged from reading the empty text as input,
    ''' and BookInputComplete is reset so that the next letter starts a new book.
    ''' </summary>
    Private Sub ResetChapterSelectTextBox()
        BookInputComplete = False
        ChapterSelectTextBoxInChange = True
        ChapterSelectTextBox.Text = ""
        ChapterSelectTextBoxInChange = False
    End Sub

    ''' <summary>
    ''' Enter looks up the text as it stands. This is how chapters that TextChanged leaves waiting,
    ''' such as "Mk. 1" or "Apg. 2", are reached.
    ''' </summary>
    Private Sub ChapterSelectTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ChapterSelectTextBox.KeyUp
        If e.KeyCode = Keys.Enter Then
            GotoTypedChapter()
        ElseIf e.KeyCode = Keys.Back AndAlso (ChapterSelectTextBox.Text = "1." OrElse ChapterSelectTextBox.Text = "2.") Then
            ' TextChanged has already expanded the digit left by Backspace back to "1." or "2.",
            ' so the prefix is cleared here, as an erased abbreviation is.
            ResetChapterSelectTextBox()
        End If
    End Sub

    ''' <summary>
    ''' Focuses the box when it is shown, so that typing goes into it directly.
    ''' </summary>
    Private Sub ChapterSelectTextBox_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChapterSelectTextBox.VisibleChanged
        If ChapterSelectTextBox.Visible Then
            ChapterSelectTextBox.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Focuses the search box when it is shown, so that a search can be typed at once.
    ''' </summary>
    Private Sub SearchTextBox_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchTextBox.VisibleChanged
        If SearchTextBox.Visible Then
            SearchTextBox.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Opens the style sheet with the book, chapter, subj and text styles that the text page and
    ''' the search result page share.
    ''' </summary>
    Private Shared Sub AppendTextStyles(ByVal page As StringBuilder)
        With page
            .AppendLine("<style type=""text/css"">")
            .AppendLine("body {font-family: Times New Roman; font-size: 11pt}")
            .AppendLine(".book {font-size: 18pt; font-weight: bold; margin: 22px 0px 6px 0px}")
            .AppendLine(".chapter {font-size: 12pt; font-weight: bold; margin: 10px 0px 6px 0px}")
            .AppendLine(".subj {font-style: italic; margin: 6px 0px 5px 0px}")
            .AppendLine(".text {font-size: 11pt; margin: 0px 0px 3px 0px}")
        End With
    End Sub

    ''' <summary>
    ''' Walks TextTable in row order and writes a book heading whenever column 2 changes and a
    ''' chapter heading whenever column 3 changes. Each row becomes a subject or verse div. cid is
    ''' reset to -1 on every book change, so the next book gets its chapter heading even if its
    ''' first chapter number equals the previous one.
    ''' </summary>
    Private Sub PrepareTextForViewer()
        Dim bookId As String = ""
        Dim cid As Integer = -1
        Dim Rows() As DataRow

        TextCache = New StringBuilder
        With TextCache
            .AppendLine("<html><head><title>Das Neue Testament</title>")
            AppendTextStyles(TextCache)
            ' Closes the style block that AppendTextStyles opens.
            .AppendLine("</style>")
            .AppendLine("<script type=""text/javascript"">")
            ' The chapter box scrolls the page by calling this function through javascript: URLs
            ' with an element id.
            .AppendLine("function gotoChapter(chp){")
            .AppendLine("document.getElementById(chp).scrollIntoView(true);")
            .AppendLine("}")
            .AppendLine("</script>")
            .AppendLine("</head>")
            .AppendLine("<body>")
        End With

        For Each row As DataRow In NtData.TextTable.Rows
            If bookId <> row(2).ToString Then
                bookId = row(2).ToString
                TextCache.AppendLine("<div class=""book"">" & NtData.BooksTable.Select("BookId='" & bookId & "'")(0)(1).ToString & "</div>")
                cid = -1
            End If

            If cid <> CInt(row(3)) Then
                cid = CInt(row(3))
                Rows = NtData.ChaptersTable.Select("ChapterBookId='" + bookId + "' and ChapterId=" + cid.ToString)
                If Rows.Length > 0 Then
                    ' The div id is book id plus chapter value, the target that GotoTypedChapter
                    ' scrolls to.
                    TextCache.AppendLine("<div id=""" & bookId & Rows(0)(1).ToString & """ class=""chapter"">" & Rows(0)(2).ToString & "</div>")
                Else
                    ' When no chapter row exists, an empty span still gives the book an id made of
                    ' its book id followed by 1. That is the form the single-chapter jumps use.
                    TextCache.AppendLine("<span id=""" & bookId & "1"" class=""chapter""></span>")
                End If
            End If

            ' Column 1 holding "S" marks a subject line, which has no verse number. Any other row
            ' is written with its number from column 4.
            If row(1).ToString = "S" Then
                TextCache.Append("<div class=""subj"">" & row(5).ToString + "</div>")
            Else
                TextCache.Append("<div class=""text"">" + row(4).ToString + " " + row(5).ToString + "</div>")
            End If
        Next
        TextCache.AppendLine("</body></html>")

        ' Loading the page here is what makes the later gotoChapter calls possible.
        TextViewer.DocumentText = TextCache.ToString

    End Sub

    ''' <summary>
    ''' Stores the setting and reruns the search right away. With an empty search box, Search only
    ''' focuses it.
    ''' </summary>
    Private Sub WholeWordsCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WholeWordsCheckBox.CheckedChanged
        WordFilterIsSet = WholeWordsCheckBox.Checked
        Search()
    End Sub

    ''' <summary>
    ''' Stores the setting and reruns the search, as the whole-words box does.
    ''' </summary>
    Private Sub CapCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CapCheckBox.CheckedChanged
        CapFilterIsSet = CapCheckBox.Checked
        Search()
    End Sub

    ''' <summary>
    ''' With no result page there is nothing to recolour. Otherwise the page's setMarkColor function
    ''' is called with 1 or 0.
    ''' </summary>
    Private Sub MarkCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MarkCheckBox.CheckedChanged
        If SearchResultViewer.DocumentText = "" Then Exit Sub

        If SearchTextBox.Visible Then
            If MarkCheckBox.Checked Then
                SearchResultViewer.Url = New Uri("javascript:setMarkColor(1);")
            Else
                SearchResultViewer.Url = New Uri("javascript:setMarkColor(0);")
            End If
        End If
    End Sub


    Private Sub SearchButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        Search()
    End Sub

    ''' <summary>
    ''' Shows the counts held by SearchCountRes, which Search replaces on each run that passes the
    ''' filter.
    ''' </summary>
    Private Sub SearchResultCountButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SearchResultCountButton.Click
        SearchCountRes.ShowCountResult()
    End Sub

    Private Sub ResetButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetButton.Click
        Reset()
    End Sub

    Private Sub PrintButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        SearchResultViewer.ShowPrintPreviewDialog()
    End Sub

    ''' <summary>
    ''' The help form is reused while it is visible and only brought to the front. A form that is no
    ''' longer visible is disposed and replaced by a new one.
    ''' </summary>
    Private Sub HlpButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HlpButton.Click
        If HelpForm Is Nothing Then
            HelpForm = New frmHelp
            HelpForm.Show()
        Else
            If Not HelpForm.Visible Then
                HelpForm.Dispose()
                HelpForm = New frmHelp
                HelpForm.Show()
            Else
                HelpForm.Activate()
            End If
        End If
    End Sub

    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Search and Reset are usable only while there is text to search for.
    ''' </summary>
    Private Sub SearchTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchTextBox.TextChanged
        Dim enabled As Boolean = SearchTextBox.Text <> ""
        SearchButton.Enabled = enabled
        ResetButton.Enabled = enabled
    End Sub

    Private Sub SearchTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SearchTextBox.KeyUp
        Select Case e.KeyCode
            Case Keys.Escape
                Reset()
            Case Keys.Enter
                Search()
        End Select
    End Sub

    ''' <summary>
    ''' Clearing the box also raises TextChanged, which disables the same two buttons.
    ''' SearchCountRes itself is left untouched; only the count button shows "0x" and is disabled.
    ''' </summary>
    Private Sub Reset()
        SearchTextBox.Text = ""
        SearchTextBox.Focus()
        SearchResultViewer.DocumentText = ""
        SearchButton.Enabled = False
        SearchResultCountButton.Text = "0x"
        SearchResultCountButton.Enabled = False
        ResetButton.Enabled = False
        PrintButton.Enabled = False
    End Sub

    ''' <summary>
    ''' Selects the rows matching ParseSearchTextBoxText, sorted by ID, and keeps those that pass
    ''' the optional capital and whole-word checks. It writes book and chapter headings the same way
    ''' PrepareTextForViewer does, but the chapter divs here carry no id. Any exception shows a
    ''' message box, and the viewer keeps its previous page.
    ''' </summary>
    Private Sub Search()
        Dim SuccessCount As Integer = 0
        Dim bookId As String = ""
        Dim cid As Integer = -1
        Dim Rows() As DataRow

        SearchResult = New StringBuilder

        ' The header goes into the new builder before the empty check, but an early exit never
        ' assigns it to the viewer.
        AppendTextHeader()

        Try
            If SearchTextBox.Text = "" Then
                SearchTextBox.Focus()
                Exit Sub
            End If

            Dim SearchRows() As DataRow = NtData.TextTable.Select(ParseSearchTextBoxText(), "ID")
            ' The counts are replaced only here, so an empty box or a filter the table rejects
            ' leaves the page, the count button and its counts as they were.
            SearchCountRes = New SearchCountResult
            ' SearchRes starts True, so with no filter set every selected row passes. With both
            ' filters set, the word result is ANDed onto the capital result. Example: a capital
            ' result of False and a word result of True give False.
            Dim SearchRes As Boolean
            For i As Integer = 0 To SearchRows.Length - 1
                SearchRes = True
                With SearchRows(i)
                    If CapFilterIsSet Then
                        SearchRes = MatchesCap(.Item(5).ToString)
                    End If

                    If WordFilterIsSet Then
                        SearchRes = SearchRes And MatchesWords(.Item(5).ToString)
                    End If

                    If SearchRes Then
                        SuccessCount += 1
                        If bookId <> .Item(2).ToString Then
                            bookId = .Item(2).ToString
                            SearchResult.AppendLine("<div class=""book"">" & NtData.BooksTable.Select("BookId='" & bookId & "'")(0)(1).ToString & "</div>")
                            cid = -1
                        End If

                        If cid <> CInt(.Item(3)) Then
                            cid = CInt(.Item(3))
                            Rows = NtData.ChaptersTable.Select("ChapterBookId='" + bookId + "' and ChapterId=" + cid.ToString)
                            If Rows.Length > 0 Then
                                SearchResult.AppendLine("<div class=""chapter"">" & Rows(0)(2).ToString & "</div>")
                            End If
                        End If

                        ' Only rows of type "V" get a verse number here. Every other row type is
                        ' shown as a subject line.
                        If SearchRows(i).Item(1).ToString = "V" Then
                            SearchResult.AppendLine("<div class=""text"">" + .Item(4).ToString + " " + MarkSearchResults(.Item(5).ToString) + "</div>")
                        Else
                            SearchResult.AppendLine("<div class=""subj"">" + MarkSearchResults(.Item(5).ToString) + "</div>")
                        End If
                    End If
                End With
            Next

            ' With no match, the page shows a notice, and the count and print buttons are
            ' disabled, since there is nothing to count or print.
            If SuccessCount = 0 Then
                SearchResult.AppendLine("<br>Nichts gefunden.")
                SearchResultCountButton.Enabled = False
                PrintButton.Enabled = False
            Else
                SearchResultCountButton.Enabled = True
                PrintButton.Enabled = True
            End If

            SearchTextBox.Focus()
            ' The button shows the total from the SearchCountRes object that was created for this
            ' run.
            SearchResultCountButton.Text = SearchCountRes.CountTotal

            SearchResult.AppendLine("</body></html>")
            SearchResultViewer.DocumentText = SearchResult.ToString
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Eingabefehler")
        End Try
    End Sub


End Class
