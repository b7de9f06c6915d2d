''' <summary>
''' Checks the schedule view for the data that patrolWeek writes: a row per employee and a column
''' per hour, where getColumnFromHour puts hour h in column ((h + 42) Mod 24) + 1, so 06 is column 1
''' and 05 is column 24. One test reads the hours of two days, one adds a shift through the dialog
''' opened from a row and checks the file and the grid, and one checks the Notes button and its
''' dialog.
''' </summary>
Public Class ScheduleViewTests
    ''' <summary>
    ''' What an hour with no shift shows.
    ''' </summary>
    Const blank As String = "  White Off Duty"

    <Fact>
    Public Sub TheGridShowsEachEmployeesHoursOfTheDate()
        patrolWeek()
        Using f As Form1 = startProgram()
            f.ToolStripButton2.PerformClick()
            ' SetDate raises DateChanged, which refreshes the grid for the Monday.
            f.MonthCalendar1.SetDate(#12/14/2026#)
            Dim g As DataGridView = f.grdScheduleView
            Assert.True(f.cntScheduleView.Visible)
            Assert.Equal({"Officer Able (AA)", "Officer Baker (BB)", "Sgt. Cole (CC)"}, From r As DataGridViewRow In g.Rows Select r.Cells(0).Value)

            ' Columns 3 and 10 are hours 08 and 15, and column 11 is 16, so Able's 08:00 to 16:00
            ' shift fills its hours but not the end hour.
            Assert.Equal(blank, shown(g, 0, 2))
            Assert.Equal("P #00FFCC Patrol Post: Gate A", shown(g, 0, 3))
            Assert.Equal("P #00FFCC Patrol Post: Gate A", shown(g, 0, 10))
            Assert.Equal(blank, shown(g, 0, 11))
            ' The dated shift overrides the weekly one from 12:00.
            Assert.Equal("P #00FFCC Patrol Post: Gate A", shown(g, 1, 6))
            Assert.Equal("V #B2B2B2 Vacation leave" & vbCrLf & "Notes: Dentist", shown(g, 1, 7))
            Assert.Equal("V #B2B2B2 Vacation leave" & vbCrLf & "Notes: Dentist", shown(g, 1, 10))
            ' The overnight shift fills its day from 22:00 to the end, and its morning the next day.
            Assert.Equal(blank, shown(g, 2, 16))
            Assert.Equal("P #00FFCC Patrol Post: Gate B", shown(g, 2, 17))
            ' Column 24 is hour 05, so the hours after midnight are in the same row as the shift's
            ' start.
            Assert.Equal("P #00FFCC Patrol Post: Gate B", shown(g, 2, 24))

            f.MonthCalendar1.SetDate(#12/15/2026#)
            ' On the Tuesday Cole's columns 1 and 2, hours 06 and 07, hold the morning of the
            ' overnight shift, which stops before column 3.
            Assert.Equal(blank, shown(g, 0, 3))
            Assert.Equal("P #00FFCC Patrol Post: Gate B", shown(g, 2, 1))
            Assert.Equal("P #00FFCC Patrol Post: Gate B", shown(g, 2, 2))
            Assert.Equal(blank, shown(g, 2, 3))
        End Using
    End Sub

    <Fact>
    Public Sub AShiftAddedForTheDayOfARowIsSavedAndShown()
        Dim data As String = patrolWeek()
        Using f As Form1 = startProgram(), boxes As New MessageBoxes()
            f.ToolStripButton2.PerformClick()
            f.MonthCalendar1.SetDate(#12/14/2026#)
            Dim opened As New List(Of String)
            whenShown(Of Manage_Scheduled_Events_for_Date)(Sub(d)
                                                               ' Records the statuses shown when the dialog opens,
                                                               ' which are only the Monday's dated shifts.
                                                               opened.AddRange(From r As DataGridViewRow In d.DataGridView1.Rows Where Not r.IsNewRow Select CStr(r.Cells(2).Value))
                                                               ' The date is left empty, as the save fills it in,
                                                               ' and the overnight cell is left unset.
                                                               d.DataGridView1.Rows.Add("06:00", "08:00", "T - Training", Nothing, "Range", "Briefing")
                                                               d.cmdSave.PerformClick()
                                                           End Sub)
            ' Row 1 is Baker; the row index picks the employee, so the dialog opens for Baker on
            ' the Monday.
            click(f.grdScheduleView, 1, 1)

            Assert.Equal({"V - Vacation leave"}, opened)
            Assert.Equal({"Your changes have been saved."}, boxes.texts)
            Dim monday As String = #12/14/2026#.ToShortDateString
            ' The shift of another date comes first, as it is kept in list order; the Monday's
            ' rows follow in grid order, with the status cut to T and overnight written as False.
            Assert.Equal({"06:00|08:00|T|" & #12/20/2026#.ToShortDateString & "|Range||False", "12:00|16:00|V|" & monday & "|N/A|Dentist|False", "06:00|08:00|T|" & monday & "|Range|Briefing|False"},
                         linesOf(Path.Combine(data, "C2", "scheduledEvents.lst")))
            ' Column 1 is hour 06, the new shift's first hour, which now replaces the blank there.
            Assert.Equal("T #FAC090 Training Post: Range" & vbCrLf & "Notes: Briefing", shown(f.grdScheduleView, 1, 1))
        End Using
    End Sub

    <Fact>
    Public Sub NotesShowsTheNotesOfTheDate()
        patrolWeek()
        Using f As Form1 = startProgram()
            f.ToolStripButton2.PerformClick()
            f.MonthCalendar1.SetDate(#12/14/2026#)
            ' Baker's Dentist note makes the tooltip differ from the empty-day text, so the button
            ' is light blue.
            Assert.Equal(Color.LightBlue, f.cmdNotes.BackColor)
            Dim notes As String = Nothing
            whenShown(Of notesForm)(Sub(n) notes = n.TextBox1.Text)
            f.cmdNotes.PerformClick()
            Assert.Equal("Baker: Vacation leave from 12:00 to 16:00." & vbNewLine & "Notes: Dentist" & vbNewLine & vbNewLine, notes)

            f.MonthCalendar1.SetDate(#12/15/2026#)
            ' The Tuesday has no notes, so the tooltip is the empty-day text and the color returns
            ' to Control.
            Assert.Equal(SystemColors.Control, f.cmdNotes.BackColor)
            Assert.Equal("There are no notes for this day", f.cmdNotes.ToolTipText)
        End Using
    End Sub
End Class
