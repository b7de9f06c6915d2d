''' <summary>
''' Tests that shifts typed into the weekly and dated schedule dialogs are written to the employee's
''' files and listed on the main window, and that the weekly grid check refuses bad rows. Each test
''' writes a one-employee data folder, starts Form1 and selects the employee. It then arms whenShown
''' before clicking the label that opens the dialog, because that click does not return until the
''' timer's action has acted on the dialog and closed it. MessageBoxes answers the boxes raised
''' while saving or checking and records their text.
''' </summary>
Public Class ShiftsTests

    ''' <summary>
    ''' Returns the employee folder; the employee's third field, C100, names the subfolder that the
    ''' shift files are asserted under.
    ''' </summary>
    Private Function oneEmployee() As String
        Return newDataFolder("employees.lst", "John|Smith|C100|JS|Officer" & vbLf)
    End Function

    <Fact>
    Public Sub WeeklyShiftsSavedInTheFormAreWrittenAndListed()
        Dim data As String = oneEmployee()
        ' The one "Yes" answers the overnight question; the saved message after it gets OK.
        Using f As Form1 = startProgram(), boxes As New MessageBoxes("Yes")
            f.lstEmployees.SelectedIndex = 0
            whenShown(Of frmManageRegularSchedule)(Sub(d)
                                                       d.DataGridView1.Rows.Add("08:00", "16:00", "P - Patrol", "Monday", "Gate A")
                                                       d.DataGridView1.Rows.Add("08:00", "16:00", "P - Patrol", "Tuesday", "Gate A")
                                                       ' This row ends earlier than it starts, which raises
                                                       ' the overnight question; only this row is saved
                                                       ' with True in its last field.
                                                       d.DataGridView1.Rows.Add("20:00", "07:00", "P - Patrol", "Friday", "Gate B")
                                                       d.cmdSave.PerformClick()
                                                   End Sub)
            click(f.lblRegularSchedule)

            Assert.Equal({"The start and end time, you've selected indicates an overnight shift, do you want to create an overnight shift?", "Your changes have been saved."}, boxes.texts)
            ' The file keeps only the letter before " - " of the shift type, yet the reopened grid
            ' shows "P - Patrol" again.
            Assert.Equal({"08:00|16:00|P|Monday|Gate A|False", "08:00|16:00|P|Tuesday|Gate A|False", "20:00|07:00|P|Friday|Gate B|True"}, linesOf(Path.Combine(data, "C100", "regularschedule.lst")))
            Assert.Equal(3, f.lstRegularSchedule.Items.Count)
            Assert.EndsWith("(overnight)", f.lstRegularSchedule.Items(2).ToString())

            ' Reopened, the form shows the saved shifts.
            Dim shown As New List(Of String)
            ' Skips the grid's empty new row so only saved shifts are joined.
            whenShown(Of frmManageRegularSchedule)(Sub(d) shown.AddRange(From r As DataGridViewRow In d.DataGridView1.Rows Where Not r.IsNewRow Select String.Join("|", From c As DataGridViewCell In r.Cells Select c.Value)))
            click(f.lblRegularSchedule)
            Assert.Equal({"08:00|16:00|P - Patrol|Monday|Gate A|False", "08:00|16:00|P - Patrol|Tuesday|Gate A|False", "20:00|07:00|P - Patrol|Friday|Gate B|True"}, shown)
        End Using
    End Sub

    <Fact>
    Public Sub DatedShiftsSavedInTheFormAreWrittenAndListed()
        Dim data As String = oneEmployee()
        ' Formatting with the current short date pattern keeps the expected lines matching
        ' whatever the test machine's culture is.
        Dim first As String = #12/21/2026#.ToShortDateString, second As String = #12/22/2026#.ToShortDateString
        Using f As Form1 = startProgram(), boxes As New MessageBoxes()
            f.lstEmployees.SelectedIndex = 0
            whenShown(Of frmManageScheduledEvents)(Sub(d)
                                                       d.DataGridView1.Rows.Add("08:00", "16:00", "V - Vacation leave", first, "N/A")
                                                       d.DataGridView1.Rows.Add("08:00", "16:00", "V - Vacation leave", second, "N/A")
                                                       ' Only this row fills the sixth column; the others
                                                       ' leave it empty, which gives "||" in their file
                                                       ' lines.
                                                       d.DataGridView1.Rows.Add("06:00", "08:00", "T - Training", first, "Range", "First aid")
                                                       d.cmdSave.PerformClick()
                                                   End Sub)
            click(f.lblScheduledEvents)

            ' With no answers given, the single box is answered OK; no overnight row means no
            ' question.
            Assert.Equal({"Your changes have been saved."}, boxes.texts)
            Assert.Equal({"08:00|16:00|V|" & first & "|N/A||False", "08:00|16:00|V|" & second & "|N/A||False", "06:00|08:00|T|" & first & "|Range|First aid|False"}, linesOf(Path.Combine(data, "C100", "scheduledEvents.lst")))
            Assert.Equal(3, f.lstScheduledEvents.Items.Count)
        End Using
    End Sub

    ''' <summary>
    ''' Puts the rows into the weekly grid and checks it, answering the message boxes; returns
    ''' whether it passed and what the boxes said.
    ''' </summary>
    Private Function check(d As frmManageRegularSchedule, answers As String(), ParamArray rows As Object()()) As String
        ' Clearing first makes each call check only its own rows.
        d.DataGridView1.Rows.Clear()
        For Each r As Object() In rows
            d.DataGridView1.Rows.Add(r)
        Next
        Using boxes As New MessageBoxes(answers)
            ' Gives the check's Boolean, then the box texts joined by " / ", e.g. "True: " when no
            ' box appeared.
            Return EM.dataGridViewIsValid(d.DataGridView1, 5, 0, 1, 5) & ": " & String.Join(" / ", boxes.texts)
        End Using
    End Function

    <Fact>
    Public Sub TheGridChecksRefuseEmptyFieldsRefusedOvernightsAndOverlapsOnOneDay()
        oneEmployee()
        Using f As Form1 = startProgram(), d As New frmManageRegularSchedule
            f.lstEmployees.SelectedIndex = 0
            ' Shown modelessly, so check can call the validation directly without whenShown.
            d.Show()
            Dim monday() As Object = {"08:00", "16:00", "P - Patrol", "Monday", "Gate A"}

            Assert.Equal("False: Please enter a value in each field", check(d, {}, {Nothing, "16:00", "P - Patrol", "Monday", "Gate A"}))
            Assert.Equal("False: Please enter a value in each field", check(d, {}, {"08:00", "16:00", Nothing, "Monday", "Gate A"}))
            ' After "No", a second box beginning "Please select a start" follows and the check
            ' fails.
            Assert.StartsWith("False: The start and end time, you've selected indicates an overnight shift, do you want to create an overnight shift? / Please select a start",
                              check(d, {"No"}, {"20:00", "07:00", "P - Patrol", "Friday", "Gate B"}))
            ' 12:00–20:00 overlaps 08:00–16:00 on the same Monday.
            Assert.Equal("False: Two of your shifts overlap, please correct this mistake and try again.", check(d, {}, monday, {"12:00", "20:00", "P - Patrol", "Monday", "Gate A"}))
            ' Equal times on different days pass, and so do the two Tuesday rows, which do not
            ' overlap though listed out of order.
            Assert.Equal("True: ", check(d, {}, monday, {"20:00", "22:00", "P - Patrol", "Tuesday", "Gate A"}, {"10:00", "12:00", "P - Patrol", "Tuesday", "Gate A"}))
        End Using
    End Sub
End Class
