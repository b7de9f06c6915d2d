''' <summary>
''' The current employee's dated shifts: start, end, status, date, post, notes, overnight.
''' Manage_Scheduled_Events_for_Date shows the same grid for one employee and one date.
''' </summary>
Public Class frmManageScheduledEvents

    Protected Overridable Sub frmManageScheduledEvents_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EM.scheduledEventsDataBox = DataGridView1
        EM.refreshScheduledEventsDataBox()
    End Sub

    Protected Overridable Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        DataGridView1.EndEdit()
        If EM.dataGridViewIsValid(DataGridView1, 4, 0, 1, 6) Then
            EM.saveScheduledEvents()
        End If
    End Sub

    Private Sub gridButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click, cmdEdit.Click, cmdRemove.Click
        gridButtonClicked(DataGridView1, sender)
    End Sub
End Class
