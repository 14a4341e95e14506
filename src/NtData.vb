' Builds three shared in-memory DataTables for books, chapters and verse text, and lists chapter
' captions from them. Init creates each table's columns and then fills it, in the order books,
' chapters, text. Calling Init again replaces all three tables with new ones. GetChapterText reads
' ChaptersTable, so Init must have run first.
Partial Public Class NtData

    Public Shared BooksTable As DataTable
    Public Shared ChaptersTable As DataTable
    Public Shared TextTable As DataTable

    Public Shared Sub Init()

        BooksTable = New DataTable("BooksTbl")
        BooksTable.Columns.Add(New DataColumn("BookId", GetType(String)))
        BooksTable.Columns.Add(New DataColumn("BookText", GetType(String)))

        ' Making BookId unique means adding a second row with the same id throws a
        ' ConstraintException.
        BooksTable.Columns(0).Unique = True

        InitBooks()

        ChaptersTable = New DataTable("ChapterTbl")
        ChaptersTable.Columns.Add(New DataColumn("ChapterBookId", GetType(String)))
        ChaptersTable.Columns.Add(New DataColumn("ChapterId", GetType(Integer)))
        ChaptersTable.Columns.Add(New DataColumn("ChapterText", GetType(String)))
        ChaptersTable.Columns.Add(New DataColumn("ChapterText2", GetType(String)))

        InitChapters()

        TextTable = New DataTable("TextTbl")
        TextTable.Columns.Add(New DataColumn("Id", GetType(Integer)))
        TextTable.Columns.Add(New DataColumn("Type", GetType(String)))
        TextTable.Columns.Add(New DataColumn("TextBookId", GetType(String)))
        TextTable.Columns.Add(New DataColumn("TextChapterId", GetType(Integer)))
        TextTable.Columns.Add(New DataColumn("Verse", GetType(String)))
        TextTable.Columns.Add(New DataColumn("Text", GetType(String)))

        ' Id is unique, so each text row needs a distinct integer Id.
        TextTable.Columns(0).Unique = True

        InitText()

    End Sub

    ''' <summary>
    ''' Returns one caption per chapter row, in row order, taken from the ChapterText2 column. Extra
    ''' fixed captions are inserted before two specific rows, found by a key made of the book id and
    ''' chapter number.
    ''' </summary>
    Public Shared Function GetChapterText() As String()

        Dim items As New List(Of String)

        ' ChaptersTable is Nothing until Init has run, and then this line throws a
        ' NullReferenceException.
        For i As Integer = 0 To ChaptersTable.Rows.Count - 1

            ' For example, a row with ChapterBookId "HEB" and ChapterId 1 gives the key "HEB1".
            ' "OFF1" is built the same way.
            Dim t1 As String = ChaptersTable.Rows(i)(0).ToString & ChaptersTable.Rows(i)(1).ToString

            If t1 = "HEB1" Then
                items.Add("Philemon")
            ElseIf t1 = "OFF1" Then
                items.Add("2.Johannes")
                items.Add("3.Johannes")
                items.Add("Judas")
            End If

            ' Index 3 is ChapterText2. A DBNull value turns into an empty string through ToString.
            items.Add(ChaptersTable.Rows(i)(3).ToString)

        Next

        Return items.ToArray

    End Function

    ''' <summary>
    ''' Each row holds a short book id and its German title. The order of the Add calls sets the row
    ''' order.
    ''' </summary>
    Private Shared Sub InitBooks()

        With BooksTable.Rows
            .Add(New Object() {"MT", "Das Evangelium nach Matthäus"})
            .Add(New Object() {"MK", "Das Evangelium nach Markus"})
            .Add(New Object() {"LK", "Das Evangelium nach Lukas"})
            .Add(New Object() {"JH", "Das Evangelium nach Johannes"})
            .Add(New Object() {"APG", "Apostelgeschichte"})
            .Add(New Object() {"ROM", "Der Brief des Paulus an die Römer"})
            .Add(New Object() {"1KO", "Der erste Brief des Paulus an die Korinther"})
            .Add(New Object() {"2KO", "Der zweite Brief des Paulus an die Korinther"})
            .Add(New Object() {"GAL", "Der Brief des Paulus an die Galater"})
            .Add(New Object() {"EPH", "Der Brief des Paulus an die Epheser"})
            .Add(New Object() {"PHI", "Der Brief des Paulus an die Philipper"})
            .Add(New Object() {"KOL", "Der Brief des Paulus an die Kolosser"})
            .Add(New Object() {"1TH", "Der erste Brief des Paulus an die Thessalonicher"})
            .Add(New Object() {"2TH", "Der zweite Brief des Paulus an die Thessalonicher"})
            .Add(New Object() {"1TI", "Der erste Brief des Paulus an Timotheus"})
            .Add(New Object() {"2TI", "Der zweite Brief des Paulus an Timotheus"})
            .Add(New Object() {"TIT", "Der Brief des Paulus an Titus"})
            .Add(New Object() {"PHL", "Der Brief des Paulus an Philemon"})
            .Add(New Object() {"HEB", "Der Brief an die Hebräer"})
            .Add(New Object() {"JAK", "Der Brief des Jakobus"})
            .Add(New Object() {"1PE", "Der erste Brief des Petrus"})
            .Add(New Object() {"2PE", "Der zweite Brief des Petrus"})
            .Add(New Object() {"1JH", "Der erste Brief des Johannes"})
            .Add(New Object() {"2JH", "Der zweite Brief des Johannes"})
            .Add(New Object() {"3JH", "Der dritte Brief des Johannes"})
            .Add(New Object() {"JUD", "Der Brief des Judas"})
            .Add(New Object() {"OFF", "Die Offenbarung des Johannes"})
        End With

    End Sub

End Class
