Partial Public Class Program
    ''' <summary>
    ''' The id of the placeholder pattern among the hidden strings. Its true id is not known; like every hidden
    ''' string it reads as empty here, so no placeholder is found.
    ''' </summary>
    Private Const PlaceholderPatternId As Integer = 0

    ''' <summary>
    ''' The placeholders in a text: each distinct non-empty match of the hidden placeholder pattern, in the order
    ''' they first occur.
    ''' </summary>
    Public Shared Function FindAllMatches(ByVal text As String) As String()
        Dim found As New List(Of String)
        For Each match As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(text, ResourceStrings.GetString(PlaceholderPatternId))
            If match.Length > 0 AndAlso Not found.Contains(match.Value) Then found.Add(match.Value)
        Next
        Return found.ToArray()
    End Function
End Class
