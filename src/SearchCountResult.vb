''' <summary>
''' Counts the marked occurrences of each search term of one search.
''' </summary>
Public Class SearchCountResult

    Private Counts As New Dictionary(Of String, Integer)

    Public Sub Add(ByVal Term As String, ByVal Count As Integer)
        Dim c As Integer = 0
        Counts.TryGetValue(Term, c)
        Counts(Term) = c + Count
    End Sub

    ''' <summary>
    ''' The total followed by "x", as the count button shows it.
    ''' </summary>
    Public ReadOnly Property CountTotal() As String
        Get
            Return Counts.Values.Sum.ToString & "x"
        End Get
    End Property

    Public Sub ShowCountResult()
        Dim sb As New System.Text.StringBuilder
        For Each kv As KeyValuePair(Of String, Integer) In Counts
            sb.AppendLine(kv.Key & ": " & kv.Value.ToString & "x")
        Next
        sb.AppendLine()
        sb.AppendLine("Insgesamt: " & CountTotal)
        MsgBox(sb.ToString, MsgBoxStyle.Information, "Fundstellen")
    End Sub

End Class
