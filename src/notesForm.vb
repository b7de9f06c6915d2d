' Gathers the notes on dated schedule entries across every employee in the shared EM manager. They
' go either into the form's text box for display or into one string for printing. Both methods
' scan the same way and pick only entries that have non-empty notes and whose date equals the one
' given.
Imports System.Windows.Forms

Public Class notesForm
    Public notesString
    'Takes every note for every employee on every day and puts the days that equal the argument of the function
    Public Sub refreshNotes(ByVal d As Date)
        TextBox1.Text = "" 'clear out the old notes
        For Each emp As Employee In EM.employees
            For Each e As NonrecurringEvent In emp.scheduledEvents
                ' Date equality includes the time part, so an entry whose date carries a time will
                ' not match a midnight date.
                If e.notes <> "" And e.eventDate = d Then
                    TextBox1.Text = TextBox1.Text & emp.lastName & ": " & e.status_.getStatusString() & " from " & e.startHour & " to " & e.endHour & "." & vbNewLine & "Notes: " & e.notes & vbNewLine & vbNewLine
                End If
            Next
        Next
        If TextBox1.Text = "" Then TextBox1.Text = "There are no notes for this day"
        ' notesString keeps the shown text, placeholder included, whereas getPrintableNotes
        ' returns an empty string when nothing matches.
        notesString = TextBox1.Text
        TextBox1.Select(0, 0)
    End Sub


    Private Sub notesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Public Function getPrintableNotes(ByVal d As Date) As String
        Dim ret As String = ""
        For Each emp As Employee In EM.employees
            For Each e As NonrecurringEvent In emp.scheduledEvents
                If e.notes <> "" And e.eventDate = d Then
                    ret = ret & emp.title & " " & emp.lastName & ": " & e.status_.getStatusString() & " from " & e.startHour & " to " & e.endHour & "." & " Notes: " & e.notes & vbNewLine
                End If
            Next
        Next
        Return ret
    End Function

End Class
