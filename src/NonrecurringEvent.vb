''' <summary>
''' Holds one dated schedule entry for an employee, parsed from text: hours as "HH:mm", a status
''' code turned into a Status, a post name turned into a post, a date, and a "True" or "False"
''' overnight flag. Column indexes count from 06:00 as column 0.
''' </summary>
Public Class NonrecurringEvent
    Public startHour As String 'not in a number format like 0-23
    Public endHour As String
    Public status_ As Status
    Public notes As String
    Public post_ As post
    Public eventDate As Date
    Public numStartHour As Integer
    Public numEndHour As Integer
    Public startHourIndex As Integer 'index relative to the table columns
    Public endHourIndex As Integer
    Public overnight As Boolean

    Public Sub New(ByVal startHour_ As String, ByVal endHour_ As String, ByVal statusAbbreviation As String, ByVal eventDate_ As String, ByVal postName_ As String, ByVal notes_ As String, ByVal overnight_ As String)
        startHour = startHour_
        numStartHour = getHourFromString(startHour)
        startHourIndex = numStartHour - 6
        ' Hours before 06:00 wrap to the end, so "05:00" becomes column 23.
        If startHourIndex < 0 Then startHourIndex = startHourIndex + 24
        endHour = endHour_
        numEndHour = getHourFromString(endHour)
        ' The end index subtracts 7, not 6, so it points at the last hour block worked; "15:00"
        ' gives column 8, the 14:00 block.
        endHourIndex = numEndHour - 7
        If endHourIndex < 0 Then endHourIndex = endHourIndex + 24
        status_ = New Status(statusAbbreviation)
        post_ = New post(postName_)
        eventDate = CDate(eventDate_)
        notes = notes_
        overnight = Boolean.Parse(overnight_)
    End Sub

    'Return class variable 'hour' as an integer on a 24 scale
    Private Function getHourFromString(ByVal h As String) As Integer
        Return CInt(h.Substring(0, h.IndexOf(":")))
    End Function

    Private Function getHourStringFromColumn(ByVal i As Integer) As String
        i = i + 6
        If i > 23 Then i = i - 24
        Dim ret As String = CStr(i) & ":00"
        If ret.Length = 4 Then ret = "0" & ret
        Return ret
    End Function
End Class
