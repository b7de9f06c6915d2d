''' <summary>
''' The Add, Edit and Remove buttons of the forms that edit a list in a grid.
''' </summary>
Module listFormButtons
    Public Sub gridButtonClicked(ByVal grid As DataGridView, ByVal button As ToolStripItem)
        Select Case button.Name
            Case "cmdAdd"
                ' Entering the new-entry row starts a new line.
                grid.CurrentCell = grid.Item(0, grid.RowCount - 1)
                grid.BeginEdit(False)
            Case "cmdEdit"
                ' True selects the existing text in the current cell.
                grid.BeginEdit(True)
            Case "cmdRemove"
                ' Each removal shrinks SelectedRows, so the count is read first and index 0 is
                ' always removed. The uncommitted new-entry row can't be removed, so it leaves the
                ' selection first.
                grid.Rows(grid.NewRowIndex).Selected = False
                Dim selSize As Integer = grid.SelectedRows.Count
                For i As Integer = 0 To selSize - 1
                    grid.Rows.Remove(grid.SelectedRows(0))
                Next
        End Select
    End Sub
End Module
