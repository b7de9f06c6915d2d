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

    Private Sub gridButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click, cmdEdit.Click, cmdRemove.Click
        gridButtonClicked(DataGridView1, sender)
    End Sub
End Class
