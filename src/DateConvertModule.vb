''' <summary>
''' Gregorian and Hijri (Umm al-Qura) dates as "dd/MM/yyyy" text, and today's date in both.
''' </summary>
Public Module DateConvertModule

    Private ReadOnly hijri As New Globalization.UmAlQuraCalendar

    ' Today's working date. GeneralHjDate holds the Hijri day, month and year in a Date, so that
    ' Year(GeneralHjDate) is the Hijri year; a day 30 the Gregorian month lacks becomes its last.
    Public GeneralGrDate As Date = Date.Today
    Public GeneralHjDate As Date = New Date(hijri.GetYear(Date.Today), hijri.GetMonth(Date.Today),
        Math.Min(hijri.GetDayOfMonth(Date.Today), Date.DaysInMonth(hijri.GetYear(Date.Today), hijri.GetMonth(Date.Today))))

    ' A Date gives its Hijri date. A "dd/MM/yyyy" text whose year is below 1600 is Hijri and
    ' gives the Gregorian date; any other text is read as a date with CDate and gives the Hijri
    ' one. A Hijri day past the month's end (30 in a 29-day month) gives the month's last day.
    Public Function DateConvert(ByVal value As Object) As String
        If Not TypeOf value Is Date Then
            Dim p() As String = CStr(value).Trim().Split(" "c)(0).Split("/"c, "-"c)
            If p.Length = 3 AndAlso p(2).Length = 4 AndAlso Val(p(2)) < 1600 Then
                Dim g As Date = hijri.ToDateTime(CInt(p(2)), CInt(p(1)), Math.Min(CInt(p(0)), hijri.GetDaysInMonth(CInt(p(2)), CInt(p(1)))), 0, 0, 0, 0)
                Return dd_mm_yyyy(g.Day, g.Month, g.Year)
            End If
            value = CDate(value)
        End If
        Dim d As Date = value
        Return dd_mm_yyyy(hijri.GetDayOfMonth(d), hijri.GetMonth(d), hijri.GetYear(d))
    End Function

    Private Function dd_mm_yyyy(ByVal d As Integer, ByVal m As Integer, ByVal y As Integer) As String
        Return d.ToString("00") & "/" & m.ToString("00") & "/" & y.ToString("0000")
    End Function
End Module
