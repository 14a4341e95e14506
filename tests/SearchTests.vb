''' <summary>
''' Drives the search tab through its text box, buttons, keys and filter boxes. Each test reads the
''' private SearchResult page to check which verses come back, where mark spans go and what the
''' count button shows. Each test gets a new form from FormTest, so the constructor selects the
''' search tab again every time. The filter test reads the page right after setting a box, so a
''' filter change alone must rebuild SearchResult.
''' </summary>
Public Class SearchTests
    Inherits FormTest

    ''' <summary>
    ''' MarkSearchResults writes this opening tag in front of each hit, and each assertion writes
    ''' out the closing span itself.
    ''' </summary>
    Const Mark As String = "<span class=""mark"">"

    Public Sub New()
        frm.TabControl1.SelectTab("SearchTabPage")
    End Sub

    ''' <summary>
    ''' Returns the raw HTML held in the SearchResult field rather than the page the browser shows.
    ''' </summary>
    Private Function Search(ByVal text As String) As String
        frm.SearchTextBox.Text = text
        frm.SearchButton.PerformClick()
        Return Field("SearchResult").ToString
    End Function

    <Fact>
    Sub SearchFindsMarksAndCountsAWord()
        Dim page As String = Search("Gefäß")
        Assert.Contains("<div class=""book"">Der Brief des Paulus an die Römer</div>", page)
        Assert.Contains("<div class=""chapter"">Röm. 9</div>", page)
        Assert.Contains("2 Der Töpfer formt ein " & Mark & "Gefäß</span> aus Ton.", page)
        Assert.Contains("Jedes " & Mark & "Gefäß</span> gehört allen Miterben gemeinsam.", page)
        Assert.EndsWith("</body></html>", page.TrimEnd())
        ' The button shows the total of all term counts followed by x; here that is two hits of
        ' one term.
        Assert.Equal("2x", frm.SearchResultCountButton.Text)
        Assert.True(frm.SearchResultCountButton.Enabled)
        Assert.True(frm.PrintButton.Enabled)
    End Sub

    <Fact>
    Sub WordsMayStandApartButAQuotedPhraseMustStandWhole()
        ' Unquoted, each word becomes its own LIKE term, so verses where the words stand apart
        ' also match. Quoted, ParseSearchTextBoxText keeps the phrase as one term.
        Dim page As String = Search("Reich der Himmel")
        Assert.Contains("ist hoch, und das", page)
        Assert.Contains("hören vom", page)

        page = Search("""Reich der Himmel""")
        Assert.DoesNotContain("ist hoch, und das", page)
        Assert.Contains("<div class=""subj"">Vom " & Mark & "Reich der Himmel</span></div>", page)
        Assert.Contains("Die Kinder hören vom", page)
        Assert.Contains("Das " & Mark & "Reich der Himmel</span> ist hier", page)

        page = Search("""Reich der Himmel"" Kinder")
        Assert.Contains("Die " & Mark & "Kinder</span> hören vom " & Mark & "Reich der Himmel</span>.", page)
        Assert.DoesNotContain("ist hier", page)
        Assert.DoesNotContain("spielen im Hof", page)
        ' The count adds the hits of both terms, Kinder and the phrase.
        Assert.Equal("2x", frm.SearchResultCountButton.Text)
    End Sub

    <Fact>
    Sub CaseAndWholeWordFiltersNarrowTheHits()
        ' With both filters off any case and any word part is found.
        Dim page As String = Search("Reich")
        ' With no filters, Reich matches both cases and parts of longer words. This gives 8 hits,
        ' against 5 with the case filter, 6 with whole words and 4 with both.
        Assert.Contains("war " & Mark & "reich</span> an Korn", page)
        Assert.Contains(Mark & "Reich</span>tum machte ihn nicht " & Mark & "reich</span>.", page)
        Assert.Contains("Himmel" & Mark & "reich</span>", page)
        Assert.Equal("8x", frm.SearchResultCountButton.Text)

        ' Ticking the box rebuilds the page from the last search text without pressing the button.
        frm.CapCheckBox.Checked = True
        page = Field("SearchResult").ToString
        Assert.DoesNotContain("an Korn", page)
        Assert.DoesNotContain("Himmelreich", page)
        Assert.Contains(Mark & "Reich</span>tum machte ihn nicht reich.", page)
        Assert.Equal("5x", frm.SearchResultCountButton.Text)

        frm.CapCheckBox.Checked = False
        frm.WholeWordsCheckBox.Checked = True
        page = Field("SearchResult").ToString
        Assert.Contains("war " & Mark & "reich</span> an Korn", page)
        Assert.Contains("Reichtum machte ihn nicht " & Mark & "reich</span>.", page)
        Assert.DoesNotContain("Himmelreich", page)
        Assert.Equal("6x", frm.SearchResultCountButton.Text)

        frm.CapCheckBox.Checked = True
        page = Field("SearchResult").ToString
        Assert.DoesNotContain("an Korn", page)
        Assert.DoesNotContain("Reichtum", page)
        Assert.Contains("das " & Mark & "Reich</span> ist nah", page)
        Assert.Equal("4x", frm.SearchResultCountButton.Text)

        ' With the box cleared by hand a filter change keeps the last counts that the button shows.
        frm.SearchTextBox.Text = ""
        frm.CapCheckBox.Checked = False
        Assert.Equal("4x", frm.SearchResultCountButton.Text)
        ' CountTotal yields the same text that the button shows.
        Assert.Equal("4x", CType(Field("SearchCountRes"), SearchCountResult).CountTotal)
    End Sub

    <Fact>
    Sub MarkingTakesTheLongerTermFirstAndFollowsTheMarkBox()
        ' The phrase is the longer term, so MarkSearchResults tries it first and marks it whole
        ' instead of marking the Reich inside it.
        Dim page As String = Search("Reich ""Reich der Himmel""")
        Assert.Contains("Das " & Mark & "Reich der Himmel</span> ist hier", page)
        Assert.Equal("3x", frm.SearchResultCountButton.Text)
        Assert.Contains(".mark {background-color: #FFFF00}", page)
        Assert.Contains("function setMarkColor(on){", page)

        ' AppendTextHeader writes the mark style from MarkCheckBox when a page is built, so a new
        ' search is needed before SearchResult shows the change.
        frm.MarkCheckBox.Checked = False
        page = Search("Gefäß")
        Assert.Contains(".mark {background-color: transparent}", page)
    End Sub

    <Fact>
    Sub NoHitsSaysSoAndDisablesCountAndPrint()
        Search("Gefäß")
        ' The first search leaves a count and enabled buttons behind, so this checks that a search
        ' with no hits resets them. The single quote is doubled in the filter.
        Dim page As String = Search("Gefäß's")
        Assert.Contains("<br>Nichts gefunden.", page)
        Assert.Equal("0x", frm.SearchResultCountButton.Text)
        Assert.False(frm.SearchResultCountButton.Enabled)
        Assert.False(frm.PrintButton.Enabled)
    End Sub

    <Fact>
    Sub EnterSearchesAndEscapeClears()
        frm.SearchTextBox.Text = "Miterben"
        ' Releasing Enter in the text box runs the search just as the button does.
        KeyUp(frm.SearchTextBox, Keys.Enter)
        Assert.Equal("1x", frm.SearchResultCountButton.Text)

        ' Releasing Escape empties the box, sets the count to zero and disables both buttons.
        KeyUp(frm.SearchTextBox, Keys.Escape)
        Assert.Equal("", frm.SearchTextBox.Text)
        Assert.Equal("0x", frm.SearchResultCountButton.Text)
        Assert.False(frm.SearchButton.Enabled)
        Assert.False(frm.ResetButton.Enabled)
    End Sub

    <Fact>
    Sub AFilterThatTheTableCannotTakeIsAnInputError()
        ' Search shows this error in its "Eingabefehler" box.
        frm.SearchTextBox.Text = "Reich ["
        ' Invoke reaches the private parser. The bracket stays inside the LIKE pattern, and
        ' DataTable.Select raises EvaluateException for it.
        Dim filter As String = CStr(Invoke("ParseSearchTextBoxText"))
        Assert.Throws(Of EvaluateException)(Function() NtData.TextTable.Select(filter, "ID"))
    End Sub

End Class
