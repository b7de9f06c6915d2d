''' <summary>
''' Drives frmManageEmployees from the employee view's title label, with the dialog's actions given
''' to whenShown before the click that opens it. One test saves two complete rows and checks that
''' they are written pipe-separated in grid order and listed by last name; the other leaves a field
''' empty and checks that the save stops at the message.
''' </summary>
Public Class ManageEmployeesTests

    <Fact>
    Public Sub EmployeesAddedAndSavedAreWrittenAndListed()
        Dim data As String = newDataFolder()
        Using f As Form1 = startProgram(), boxes As New MessageBoxes()
            whenShown(Of frmManageEmployees)(Sub(d)
                                                 d.DataGridView1.Rows.Add("Ann", "Lee", "C300", "AL", "Cadet")
                                                 d.DataGridView1.Rows.Add("Bo", "Ray", "C400", "BR", "Officer")
                                                 d.cmdSave.PerformClick()
                                             End Sub)
            click(f.lblLeftPanelTitle)

            ' A successful save brings up no message box.
            Assert.Empty(boxes.texts)
            Assert.Equal({"Ann|Lee|C300|AL|Cadet", "Bo|Ray|C400|BR|Officer"}, linesOf(Path.Combine(data, "employees.lst")))
            Assert.Equal({"Lee, Ann", "Ray, Bo"}, f.lstEmployees.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub ARowWithAnEmptyFieldIsRefusedAndNothingIsWritten()
        Dim data As String = newDataFolder("employees.lst", "John|Smith|C100|JS|Officer" & vbLf)
        Using f As Form1 = startProgram(), boxes As New MessageBoxes()
            whenShown(Of frmManageEmployees)(Sub(d)
                                                 ' Only four values, so the title cell stays empty
                                                 ' and Convert.ToString gives "" for it.
                                                 d.DataGridView1.Rows.Add("Ann", "Lee", "C300", "AL")
                                                 d.cmdSave.PerformClick()
                                             End Sub)
            click(f.lblLeftPanelTitle)

            Assert.Equal({"Please enter a value in each field"}, boxes.texts)
            ' The check returns before the grid is copied or saved, so the file keeps its one line
            ' and the list its one name.
            Assert.Equal({"John|Smith|C100|JS|Officer"}, linesOf(Path.Combine(data, "employees.lst")))
            Assert.Equal({"Smith, John"}, f.lstEmployees.Items.Cast(Of String)())
        End Using
    End Sub
End Class
