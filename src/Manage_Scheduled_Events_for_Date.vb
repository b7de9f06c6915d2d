''' <summary>
''' One employee's dated shifts on one date, opened from a row of the schedule view.
''' </summary>
Public Class Manage_Scheduled_Events_for_Date
    Inherits frmManageScheduledEvents

    ''' <summary>
    ''' Set once by the constructor; load and save both pick this employee's scheduledEvents by
    ''' date_.
    ''' </summary>
    Private employee_ As Employee
    Private date_ As Date

    Public Sub New(ByVal employee As Employee, ByVal d As Date)
        employee_ = employee
        date_ = d
        Text = employee.lastName & ", " & employee.firstName & " - " & d.ToShortDateString
        ' The date can't be edited here, because cmdSave_Click writes date_ into every row anyway.
        colDate.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Replaces the base load, which isn't called, so only this date's shifts are listed rather
    ''' than the whole list.
    ''' </summary>
    Protected Overrides Sub frmManageScheduledEvents_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For Each se As NonrecurringEvent In employee_.scheduledEvents
            If se.eventDate = date_ Then
                ' Combo cells take their values from their items, as EM.refreshScheduledEventsDataBox does.
                DataGridView1.Rows.Add(colStart.Items(se.startHourIndex), colEnd.Items(se.endHourIndex), colStatus.Items(se.status_.getListBoxIndex), se.eventDate.ToShortDateString, se.post_.postName, se.notes, se.overnight)
            End If
        Next
    End Sub

    Protected Overrides Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataGridView1.EndEdit()
        ' RowCount - 2 skips the new-entry row: with three rows n runs 0 to 1, and with only the
        ' new-entry row the loop doesn't run.
        For n As Integer = 0 To (DataGridView1.RowCount - 2)
            ' Done before the check, so rows added without a date still pass and carry date_.
            DataGridView1.Rows(n).Cells(3).Value = date_.ToShortDateString
        Next
        If Not EM.dataGridViewIsValid(DataGridView1, 4, 0, 1, 6) Then Return
        ' The other dates' shifts stay; this date's are the grid's rows.
        Dim events As New ArrayList
        For Each se As NonrecurringEvent In employee_.scheduledEvents
            If se.eventDate <> date_ Then events.Add(se)
        Next
        For n As Integer = 0 To (DataGridView1.RowCount - 2)
            Dim row As DataGridViewRow = DataGridView1.Rows(n)
            ' Cell 2 holds text such as T - Training, and Substring(0, 1) keeps just T.
            events.Add(New NonrecurringEvent(row.Cells(0).Value, row.Cells(1).Value, CType(row.Cells(2).Value, String).Substring(0, 1), row.Cells(3).Value, row.Cells(4).Value, row.Cells(5).Value, row.Cells(6).Value))
        Next
        employee_.scheduledEvents = events
        EM.currentEmpolyee = employee_
        EM.saveScheduledEvents(True)
    End Sub
End Class
