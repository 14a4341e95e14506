' Builds a German help page that explains how to write search queries and shows it in HelpViewer
' when the form loads. The styles and a four-row table of examples (one word, several words, a
' quoted phrase, and a mix of these) are appended line by line to a StringBuilder. The finished
' text is assigned to the viewer once. The close button only closes the form.
Imports System.Text

Public Class frmHelp

#Region " Handles "

    ''' <summary>
    ''' The HTML is rebuilt in full on every load, and nothing is kept between openings of the form.
    ''' </summary>
    Private Sub Me_Load(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) _
    Handles Me.Load

        Dim sb As New System.Text.StringBuilder
        With sb
            .AppendLine("<html><head><title>Hilfe</title>")
            .AppendLine("<style type=""text/css"">")
            .AppendLine("body {font-family: Verdana; font-size: 12px}")
            .AppendLine(".tit1 {font-size: 12px; font-weight: bold; margin: 32px 0px 12px 0px}")
            ' These styles apply to every table cell, and top alignment keeps each short example
            ' level with the start of its longer result text.
            .AppendLine("td {font-size: 11px; vertical-align: top; background-color: #EEEEEE}")
            .AppendLine("</style>")
            .AppendLine("")
            .AppendLine("<body>")
            .AppendLine("<div class=""tit1"">Wie man Suchanfragen formuliert</div>")
            .AppendLine("<table border=""0"" cellpadding=""2"" cellspacing=""2""><tr>")
            ' This empty header cell sits above the column of row numbers 1. to 4.
            .AppendLine("<td> </td>")
            .AppendLine("<td><strong>Eingabe im Suchfeld</strong></td>")
            .AppendLine("<td><strong>Suchergebnis</strong></td>")
            .AppendLine("</tr><tr>")
            .AppendLine("<td>1.</td>")
            .AppendLine("<td>Ein Wort, z.B.<br><strong>Gefäß</strong></td>")
            .AppendLine("<td>Findet alle Verse, die dieses Wort, z.B. <strong>Gefäß</strong>, enthalten.</td>")
            .AppendLine("</tr><tr>")
            .AppendLine("<td>2.</td>")
            .AppendLine("<td>Mehrere durch Leerzeichen getrennt Wörter, z.B.<br><strong>Gefäß Miterben</strong></td>")
            .AppendLine("<td>Findet sämtliche Verse, die all diese Wörter enthalten, z.B. alle Verse, welche die Wörter <strong>Gefäß</strong> und <strong>Miterben</strong> enthalten.</td>")
            .AppendLine("</tr><tr>")
            .AppendLine("<td>3.</td>")
            ' Quote characters the user must type are written as &quot; so they show as text
            ' inside the HTML.
            .AppendLine("<td>Mehrere durch Leerzeichen getrennt Wörter, durch Anführungszeichen eingeschlossen, z.B.<br><strong>&quot;Reich der Himmel&quot;</strong></td>")
            .AppendLine("<td>Findet sämtliche Verse, welche diesen Text enthalten, z.B. alle Verse, welche den Text <strong>Reich der Himmel</strong> enthalten.</td>")
            .AppendLine("</tr><tr>")
            .AppendLine("<td>4.</td>")
            ' This example joins a quoted phrase with a loose word, which is rule 2 and rule 3
            ' used together.
            .AppendLine("<td>Kombinationen von 2. und 3., z.B.<br><strong>&quot;Reich der Himmel&quot; Kinder</strong></td>")
            .AppendLine("<td>Findet sämtliche Verse, welche den Text <strong>Reich der Himmel</strong> und das Wort <strong>Kinder</strong> enthält.</td>")
            .AppendLine("</tr></table>")
            .AppendLine("</body></html>")
        End With

        ' The page is loaded from the built string rather than from a file or address, and it
        ' replaces whatever the viewer showed before.
        HelpViewer.DocumentText = sb.ToString

    End Sub

#End Region

#Region " CloseButton "

    Private Sub CloseButton_Click(ByVal sender As Object, _
                                  ByVal e As System.EventArgs) _
    Handles CloseButton.Click

        Me.Close()

    End Sub

#End Region

End Class
