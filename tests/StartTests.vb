Imports System.Text.RegularExpressions

''' <summary>
''' Checks the state after the form opens: title, tabs, and one navigator control and one book
''' heading for each book. It also checks that the cached page holds a chapter anchor for each
''' caption in ChptText. The last tests cover the chapter box that expands typed letters, and the
''' help window, which is built anew after it is closed.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Sub StartBuildsOnePageWithEveryBookAndChapter()
        Dim page As String = Field("TextCache").ToString
        Dim chptText() As String = CType(Field("ChptText"), String())

        Assert.Equal("Das Neue Testament", frm.Text)
        Assert.Equal(3, frm.TabControl1.TabPages.Count)
        Assert.Equal(27, frm.NavFlowLayoutPanel.Controls.Count)
        Assert.Equal(27, Regex.Matches(page, "<div class=""book"">").Count)

        ' The anchors stand in the order of the captions that the scroll position is matched to.
        Dim oneChapter As New Dictionary(Of String, String) From {{"Philemon", "PHL1"}, {"2.Johannes", "2JH1"}, {"3.Johannes", "3JH1"}, {"Judas", "JUD1"}}
        ' Every id attribute is read in page order, and the anchor at index i must match the
        ' caption at index i. Captions in the dictionary take their anchor from it. Any other
        ' caption takes the first two columns of its ChaptersTable row.
        Dim anchors As MatchCollection = Regex.Matches(page, " id=""(\w+)""")
        Assert.Equal(260, chptText.Length)
        Assert.Equal(260, anchors.Count)
        For i As Integer = 0 To chptText.Length - 1
            Dim expected As String = Nothing
            If Not oneChapter.TryGetValue(chptText(i), expected) Then
                Dim row As DataRow = NtData.ChaptersTable.Select("ChapterText2='" & chptText(i) & "'")(0)
                expected = row(0).ToString & row(1).ToString
            End If
            Assert.Equal(expected, anchors(i).Groups(1).Value)
        Next
    End Sub

    <Fact>
    Sub ChapterBoxExpandsTheBookAndJumps()
        Dim box As TextBox = frm.ChapterSelectTextBox
        ' Each appended letter goes through the box's text handler: j becomes J, jo completes to
        ' Joh. with a space, and a valid chapter digit jumps and empties the box.
        box.Text &= "j"
        Assert.Equal("J", box.Text)
        box.Text &= "o"
        Assert.Equal("Joh. ", box.Text)
        box.Text &= "3"
        Assert.Equal("", box.Text)

        ' A digit that can start a two-digit chapter waits for the next digit or Enter.
        box.Text &= "l"
        box.Text &= "1"
        Assert.Equal("Luk. 1", box.Text)
        box.Text &= "2"
        Assert.Equal("", box.Text)
        box.Text &= "l"
        box.Text &= "1"
        KeyUp(box, Keys.Enter)
        Assert.Equal("", box.Text)

        ' Jakobus has five chapters.
        box.Text &= "ja"
        ' The 6 lies past Jakobus's fifth chapter, so the digit is dropped and the abbreviation
        ' stays.
        box.Text &= "6"
        Assert.Equal("Jak. ", box.Text)

        ' Backspace erases the "1." prefix instead of getting it back at once.
        box.Text = ""
        box.Text &= "1"
        Assert.Equal("1.", box.Text)
        box.Text = "1"
        KeyUp(box, Keys.Back)
        Assert.Equal("", box.Text)
    End Sub

    <Fact>
    Sub HelpButtonOpensHelpAgainAfterItIsClosed()
        Click(frm.HlpButton)
        Dim first As frmHelp = CType(Field("HelpForm"), frmHelp)
        Assert.True(first.Visible)
        Assert.Equal("Hilfe", first.Text)

        first.Close()
        Click(frm.HlpButton)
        Dim second As frmHelp = CType(Field("HelpForm"), frmHelp)
        ' Closing the help window makes the next click create a new instance in HelpForm.
        Assert.NotSame(first, second)
        Assert.True(second.Visible)
        second.Close()
    End Sub

End Class
