Public Class RSSDate

    '-----------------------------------------------------------
    ':PROCEDURE:    GetRFC822Date
    ':PURPOSE:        Formats a .NET date in the RFC822 format.
    ':PARAMETERS:  pDateTime -- the date/time value to format
    ':RETURNS:        Formatted value
    ':COMMENTS:        Format is Day of week abbreviated, day of month
    ':                      2 digits, month abbreviated 3 digits, then year
    ':                      with century, then time hh:mm:ss GMT.
    ':EXAMPLE:   Fri, 28 Aug 2005 14:36:13 GMT
    '-----------------------------------------------------------
    Public Function GetRFC822Date(ByVal pDateTime As DateTime) As String

        Dim sb As New System.Text.StringBuilder

        pDateTime = pDateTime.AddHours(0)

        'Append the day of week in abbreviated 3-letter format...
        sb.Append(GetShortDayName(pDateTime.DayOfWeek.ToString))
        sb.Append(", ")

        'Append the day of month...
        sb.Append(pDateTime.Day)
        sb.Append(" ")

        'Append the short month (3 letter)...
        sb.Append(GetShortMonth(pDateTime.Month))
        sb.Append(" ")

        'Append the year...
        sb.Append(pDateTime.Year)
        sb.Append(" ")

        'Append the time of day hh:mm:ss and GMT designator...
        sb.Append(PadTime(pDateTime.Hour))
        sb.Append(":")
        sb.Append(PadTime(pDateTime.Minute))
        sb.Append(":")
        sb.Append(PadTime(pDateTime.Second))
        sb.Append(" GMT")

        'Return the final string...
        Return sb.ToString
    End Function

    '-----------------------------------------------------------
    ':PROCEDURE:    PadTime()
    ':PURPOSE:        Utility function to assure that each time item 
    ':                      (hours, minutes, seconds) are 2 digits.
    '-----------------------------------------------------------
    Private Function PadTime(ByVal pTime As Integer) As String
        If pTime < 10 Then
            Return "0" & pTime
        Else
            Return pTime
        End If
    End Function

    '-----------------------------------------------------------
    ':PROCEDURE:    GetShortDayName()
    ':PURPOSE:        Converts the full name of a day (Tuesday)
    ':                      to a 3-letter short day name (Tue)
    '-----------------------------------------------------------
    Private Function GetShortDayName(ByVal pLongDay As String) As String
        Select Case pLongDay
            Case "Monday" : Return "Mon"
            Case "Tuesday" : Return "Tue"
            Case "Wednesday" : Return "Wed"
            Case "Thursday" : Return "Thu"
            Case "Friday" : Return "Fri"
            Case "Saturday" : Return "Sat"
            Case "Sunday" : Return "Sun"
            Case Else : Return "Mon"
        End Select
    End Function


    '-----------------------------------------------------------
    ':PROCEDURE:    GetShortMonth()
    ':PURPOSE:        Converts an integer (representing the month) 
    ':                      into the 3-letter short month format.
    '-----------------------------------------------------------
    Public Function GetShortMonth(ByVal pIntMonth As Integer) As String
        Select Case pIntMonth
            Case 1 : Return "Jan"
            Case 2 : Return "Feb"
            Case 3 : Return "Mar"
            Case 4 : Return "Apr"
            Case 5 : Return "May"
            Case 6 : Return "Jun"
            Case 7 : Return "Jul"
            Case 8 : Return "Aug"
            Case 9 : Return "Sep"
            Case 10 : Return "Oct"
            Case 11 : Return "Nov"
            Case 12 : Return "Dec"
            Case Else : Return "Jan"
        End Select
    End Function

End Class
