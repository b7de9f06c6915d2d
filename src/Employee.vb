Public Class Employee
    Public firstName As String
    Public lastName As String
    Public cNumber As String 'names the employee's folder of schedule files
    Public employeeAlias As String
    Public title As String
    Public regularSchedule As New ArrayList 'RecurringEvent, from regularschedule.lst
    Public scheduledEvents As New ArrayList 'NonrecurringEvent, from scheduledEvents.lst

    ' Constructor: the fields in the order of a line of employees.lst
    Public Sub New(ByVal firstName_ As String, ByVal lastName_ As String, ByVal cNumber_ As String, ByVal alias_ As String, ByVal title_ As String)
        firstName = firstName_
        lastName = lastName_
        cNumber = cNumber_
        employeeAlias = alias_
        title = title_
    End Sub

    'Return the five fields in the order of the employee grid's columns
    Public Function getCoreValueArray() As String()
        Return New String() {firstName, lastName, cNumber, employeeAlias, title}
    End Function

    'Return the schedule grid column of an hour: column 1 is 06, column 19 is 00, column 24 is 05.
    'An hour of -1 (the hour before a 00:00 end) is 23.
    Public Function getColumnFromHour(ByVal hour As Integer) As Integer
        Return ((hour + 42) Mod 24) + 1
    End Function
End Class
