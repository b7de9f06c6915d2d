''' <summary>
''' The current employee's weekly shifts. The columns are the ones EmployeeManager reads and
''' writes: start, end, status, day, post, overnight.
''' </summary>
Public Class frmManageRegularSchedule

    Private Sub frmManageRegularSchedule_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EM.regularScheduleDataBox = DataGridView1
        EM.refreshRegularScheduleData()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        DataGridView1.EndEdit()
        If EM.dataGridViewIsValid(DataGridView1, 5, 0, 1, 5) Then
            EM.saveRegularSchedule()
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
