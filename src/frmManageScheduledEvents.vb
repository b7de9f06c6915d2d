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

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        DataGridView1.CurrentCell = DataGridView1.Item(0, DataGridView1.RowCount - 1)
        DataGridView1.BeginEdit(False)
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        DataGridView1.BeginEdit(True)
    End Sub

    Private Sub cmdRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove.Click
        Dim selSize As Integer = DataGridView1.SelectedRows.Count
        For i As Integer = 0 To selSize - 1
            DataGridView1.Rows.Remove(DataGridView1.SelectedRows(0))
        Next
    End Sub
End Class
