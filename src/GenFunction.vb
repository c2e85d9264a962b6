Public Class GenFunction

    ' Parses sDate exactly in sFormat, whatever the culture; False for a missing value or any other form.
    Public Function ConvertToDate(ByVal sDate As String, ByRef dtDate As Date, ByVal sFormat As String) As Boolean
        Return Date.TryParseExact(sDate, sFormat, CultureInfo.InvariantCulture, DateTimeStyles.None, dtDate)
    End Function

End Class
