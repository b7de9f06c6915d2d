''' <summary>
''' Edits the employee list in a grid it shares with EM: loading hands the grid to EM, saving checks
''' every cell before passing the grid back, and Add, Edit and Remove go to gridButtonClicked.
''' </summary>
Public Class frmManageEmployees

    Private Sub frmManageEmployees_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EM.employeeDataBox = DataGridView1
        EM.refreshEmployees()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' Commits the cell being typed in, so the check and the save see its value.
        DataGridView1.EndEdit()
        ' Every field of every row is written to employees.lst, so none may be empty.
        For n As Integer = 0 To (DataGridView1.RowCount - 2)
            ' The loop stops before the last row, the new-entry row, which is left empty.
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

    Private Sub gridButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click, cmdEdit.Click, cmdRemove.Click
        gridButtonClicked(DataGridView1, sender)
    End Sub
End Class
