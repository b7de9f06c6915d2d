''' <summary>
''' Checks the employee view right after start-up: each employee from employees.lst is listed as
''' last name, first name, the view fills the form, and selecting an employee fills the two shift
''' lists from the files in the folder named by that employee's cNumber.
''' </summary>
Public Class EmployeeViewTests

    <Fact>
    Public Sub ListsTheEmployeesAndTheShiftsOfTheSelectedOne()
        ' Only C100 has schedule files: two weekly shifts, the second running overnight, and one
        ' dated vacation shift.
        Dim data As String = newDataFolder("employees.lst", "John|Smith|C100|JS|Officer" & vbLf & "Mary|Jones|C200|MJ|Sgt." & vbLf, "posts.lst", "Gate A" & vbLf,
                      "C100/regularschedule.lst", "08:00|16:00|P|Monday|Gate A|False" & vbLf & "20:00|07:00|P|Friday|Gate B|True" & vbLf,
                      "C100/scheduledEvents.lst", "08:00|16:00|V|" & #12/16/2026#.ToShortDateString & "|N/A|On leave|False" & vbLf)
        Using f As Form1 = startProgram()
            Assert.Equal({"Smith, John", "Jones, Mary"}, f.lstEmployees.Items.Cast(Of String)())
            Assert.True(f.cntEmployeeView.Visible)
            Assert.Equal(DockStyle.Fill, f.cntEmployeeView.Dock)
            ' The files read at the start are closed again, so a save can open each one to write.
            For Each file As String In {"employees.lst", "posts.lst", "C100/regularschedule.lst", "C100/scheduledEvents.lst"}
                IO.File.OpenWrite(Path.Combine(data, file)).Dispose()
            Next

            f.lstEmployees.SelectedIndex = 0
            ' The overnight shift ends at an earlier hour than it starts and gets the
            ' tab-separated (overnight) mark.
            Assert.Equal({"From 08:00 to 16:00 on Monday" & vbTab & "Status: P" & vbTab & "Post: Gate A",
                          "From 20:00 to 07:00 on Friday" & vbTab & "Status: P" & vbTab & "Post: Gate B" & vbTab & "(overnight)"}, f.lstRegularSchedule.Items.Cast(Of String)())
            Assert.Equal(1, f.lstScheduledEvents.Items.Count)
            Assert.StartsWith("From 08:00 to 16:00 on " & #12/16/2026#.ToShortDateString, f.lstScheduledEvents.Items(0).ToString())

            ' The second employee has no files, so the switch must empty both lists rather than
            ' keep the first employee's shifts.
            f.lstEmployees.SelectedIndex = 1
            Assert.Empty(f.lstRegularSchedule.Items)
            Assert.Empty(f.lstScheduledEvents.Items)
        End Using
    End Sub
End Class
