''' <summary>
''' Lets the user edit the post list in a grid that EM fills and reads back. On load, DataGridView1
''' is handed to EM and filled. Save commits the pending cell edit and checks the last entered row,
''' and only then does EM copy the grid into its posts and save them. Add, Edit and Remove all go
''' through gridButtonClicked.
''' </summary>
Public Class frmManagePosts
    Private saved As Boolean = True

    Private Sub frmManagePosts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EM.postListDataBox = DataGridView1
        EM.refreshPostListDataBox()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        DataGridView1.EndEdit()

        If validateData() Then
            EM.updatePostsFromDataBox()
            EM.savePosts()
        End If
    End Sub

    Private Function validateData() As Boolean

        If EM.postListDataBox.RowCount = 1 Then
            Return True
        End If

        ' RowCount - 2 skips the final row for new entries: with 4 rows, row 2 is checked, and
        ' only its first cell is tested.
        Dim row As DataGridViewRow = EM.postListDataBox.Rows(EM.postListDataBox.RowCount - 2)
        If row.Cells(0).Value Is Nothing Then
            MsgBox("Please enter a value in each field", MsgBoxStyle.Critical)
            Return False
        End If

        Return True
    End Function

    Private Sub gridButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click, cmdEdit.Click
        gridButtonClicked(EM.postListDataBox, sender)
    End Sub

    Private Sub cmdRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove.Click
        gridButtonClicked(EM.postListDataBox, sender)
        EM.postListDataBox.Rows(0).Selected = True
    End Sub

    Private Sub dataChanged() Handles DataGridView1.CellValueChanged
        saved = False
    End Sub
End Class
