Public Class RecurringEvent
    Public startHour As String 'Not always considered to be always a string (put in number forms...)
    Public endHour As String
    Public status_ As Status 'Used to keep track of current status
    Public post_ As post 'Used to keep track of current post
    Public dayOfWeek As DayOfWeek 'day of week, 0-6 with 0 being Sunday. Only used in recurring events
    Public numStartHour As Integer
    Public numEndHour As Integer
    Public startHourIndex As Integer 'Index of starting hour in relation to the Employee Schedule Table
    Public endHourIndex As Integer
    Public overnight As Boolean

    ' Constructor: Fills class variables with arguments passed in
    Public Sub New(ByVal startHour_ As String, ByVal endHour_ As String, ByVal statusAbbreviation As String, ByVal dayofweek_ As String, ByVal postName_ As String, Optional ByVal overnight_ As String = "False")
        startHour = startHour_
        numStartHour = getHourFromString(startHour)
        ' Same column mapping as NonrecurringEvent: "06:00" gives 0, "05:00" wraps to 23.
        startHourIndex = numStartHour - 6
        If startHourIndex < 0 Then startHourIndex = startHourIndex + 24
        endHour = endHour_
        numEndHour = getHourFromString(endHour)
        ' The last covered column is the hour before the end, so "15:00" gives 8.
        endHourIndex = numEndHour - 7
        If endHourIndex < 0 Then endHourIndex = endHourIndex + 24
        status_ = New Status(statusAbbreviation)
        post_ = New post(postName_)
        ' Only full English day names match, in any case; anything else falls through to the
        ' default, Sunday.
        dayOfWeek = getDayOfWeek(dayofweek_)
        ' When omitted this is "False"; Boolean.Parse throws on any other text.
        overnight = Boolean.Parse(overnight_)
    End Sub
    'Return class variable 'hour' as an integer on a 24 scale
    Private Function getHourFromString(ByVal h As String) As Integer
        ' Needs a colon or Substring throws; "14:30" gives 14.
        Return CInt(h.Substring(0, h.IndexOf(":")))
    End Function


    'Takes the day that recurring "events"/days occur and returns the matching dayOfWeek
    'Used for the schedules that repeat for certain employees 
    Private Function getDayOfWeek(ByVal n As String) As DayOfWeek
        n = n.ToLower()
        If n = "monday" Then Return DayOfWeek.Monday
        If n = "tuesday" Then Return DayOfWeek.Tuesday
        If n = "wednesday" Then Return DayOfWeek.Wednesday
        If n = "thursday" Then Return DayOfWeek.Thursday
        If n = "friday" Then Return DayOfWeek.Friday
        If n = "saturday" Then Return DayOfWeek.Saturday
        If n = "sunday" Then Return DayOfWeek.Sunday
    End Function

End Class
