Public Class frmManageEmployees

    Private Sub frmManageEmployees_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' EM fills and reads this grid, so it has to be handed over before the refresh.
        EM.employeeDataBox = DataGridView1
        EM.refreshEmployees()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        DataGridView1.EndEdit()
        ' Every field of every row is written to employees.lst, so none may be empty.
        For n As Integer = 0 To (DataGridView1.RowCount - 2)
            For Each cell As DataGridViewCell In DataGridView1.Rows(n).Cells
                If Convert.ToString(cell.Value) = "" Then
                    MsgBox("Please enter a value in each field", MsgBoxStyle.Critical)
                    Return
                End If
            Next
        Next
        EM.updateEmployeesFromDataBox()
        EM.saveEployees()
        EM.refreshEmployees()
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        ' Entering the new-entry row starts a new employee.
        DataGridView1.CurrentCell = DataGridView1.Item(0, DataGridView1.RowCount - 1)
        DataGridView1.BeginEdit(False)
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        DataGridView1.BeginEdit(True)
    End Sub

    Private Sub cmdRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove.Click
        ' Each removal shrinks SelectedRows, so the count is read first and index 0 is removed.
        Dim selSize As Integer = DataGridView1.SelectedRows.Count
        For i As Integer = 0 To selSize - 1
            DataGridView1.Rows.Remove(DataGridView1.SelectedRows(0))
        Next
    End Sub
End Class
