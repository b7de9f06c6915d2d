' Runs the main window, which shows one of three views at a time (employees, a date's schedule, or
' posts) through showView. The data lives in EM: on load the form hands EM its lists and grids and
' has it load employees and posts, and after that the handlers ask EM to refill those controls for
' the selected employee, date or post. Editing dialogs open modally, and some are followed by a
' refresh of the list or grid they change. Printing captures the schedule grid as an image on a
' landscape page and adds a second page with the date's notes when there are any; pageNumber
' carries the page count across PrintPage calls. Mouse enter and leave on the controls switch the
' status bar hint.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents lstPosts As System.Windows.Forms.ListBox
    Friend WithEvents cmdNotes As System.Windows.Forms.ToolStripButton
    ' The page of the print job that PrintPage draws next.
    Private pageNumber As Integer

    ''' <summary>
    ''' Runs both on a real date change and from showScheduleOfSelectedDate; it retitles the window,
    ''' refills the schedule grid for the start date and refreshes the Notes button's hint.
    ''' </summary>
    Private Sub MonthCalendar1_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged
        Me.Text = "Northfield Campus Patrol Schedule Management - " & e.Start.ToShortDateString
        EM.refreshMainScheduleView(e.Start)
        ' The notes form is created only to work out the day's notes text for the tooltip; it is
        ' never shown and is disposed at the end.
        Dim F As New notesForm
        F.refreshNotes(MonthCalendar1.SelectionStart)
        cmdNotes.ToolTipText = F.notesString
        ' The blue highlight depends on an exact match with the notes form's text for a day
        ' without notes; any other text counts as having notes.
        If cmdNotes.ToolTipText <> "There are no notes for this day" Then
            cmdNotes.BackColor = Color.LightBlue
        Else
            cmdNotes.BackColor = SystemColors.Control
        End If
        F.Dispose()
    End Sub
    Private Sub grdScheduleView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdScheduleView.CellClick
        ' The row index is used directly as an index into EM.employees, so the grid rows must stay
        ' in the same order as that list. A column header click has no row (-1) and opens nothing.
        If e.RowIndex < 0 Then Return
        ' The dialog gets the clicked row's employee and the first day of the calendar selection.
        Dim F As New Manage_Scheduled_Events_for_Date(EM.employees(e.RowIndex), MonthCalendar1.SelectionRange.Start)

        F.ShowDialog()
        ' The dialog may have changed the day's shifts and notes.
        showScheduleOfSelectedDate()

    End Sub
    Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        ' Duplex is set before the dialog opens so that it is preselected; on a two-sided sheet
        ' the notes page lands on the back of the schedule.
        PrintDialog1.PrinterSettings.Duplex = Drawing.Printing.Duplex.Horizontal
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The user's printer choices are copied to the document only when the dialog returns
            ' OK, and Cancel prints nothing.
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            ' Mono lays out the job by its default page settings, not by QueryPageSettings, so the
            ' schedule's full width needs them landscape too.
            PrintDocument1.DefaultPageSettings.Landscape = True
            ' A printing failure is shown in a message box instead of propagating out of the click
            ' handler.
            Try
                PrintDocument1.Print()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Page counter kept across PrintPage calls. BeginPrint sets it back to 0 for each job, the
        ' only place it is reset, so a job that failed after the first page doesn't start the next
        ' one at page 2.
        pageNumber += 1
        ' A new font is made on each page call and disposed at the end of that call.
        Dim titleFont As New Font("Times New Roman", 11, FontStyle.Bold)
        ' For a date with notes, BeginPrint sets 0, the first call makes it 1 and asks for more,
        ' and the second makes it 2 and stops; without notes the job stops after the first call.
        If pageNumber = 1 Then
            ' The grid's border and selection highlight are taken off for the capture, and the
            ' border is put back afterwards, so the screen view is left as it was.
            grdScheduleView.BorderStyle = BorderStyle.None
            grdScheduleView.ClearSelection()
            Dim bm As New Bitmap(1002, 666)
            ' The grid is rendered into a fixed 1002 by 666 pixel image, which is drawn below the
            ' title at y 10.
            grdScheduleView.DrawToBitmap(bm, New Rectangle(0, 0, 1002, 666))
            e.Graphics.DrawString("Schedule for " & MonthCalendar1.SelectionStart.ToShortDateString, titleFont, Brushes.Black, 450, 10)
            e.Graphics.DrawImage(bm, 50, 40)
            bm.Dispose()
            e.Graphics.DrawString("See notes on back", titleFont, Brushes.Black, 50, 700)
            grdScheduleView.BorderStyle = BorderStyle.FixedSingle
            ' A back page is requested only when the date has notes. With no notes, the job ends
            ' here.
            If EM.getNotesStringForDate(MonthCalendar1.SelectionStart) <> "" Then
                e.HasMorePages = True
            Else
                e.HasMorePages = False
            End If
        ElseIf pageNumber = 2 Then
            e.Graphics.DrawString(EM.getNotesStringForDate(MonthCalendar1.SelectionStart), titleFont, Brushes.Black, 50, 50)
            e.HasMorePages = False
        End If
        titleFont.Dispose()
    End Sub
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        pageNumber = 0
    End Sub
    Private Sub PrintDocument1_QueryPageSettings(ByVal sender As Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles PrintDocument1.QueryPageSettings
        ' Every page is set to landscape, which matches the default page settings set before
        ' Print.
        e.PageSettings.Landscape = True
    End Sub
    ''' <summary>
    ''' These helpers set the hint shown while the mouse is over a control, and every MouseLeave
    ''' handler below sets it back to Ready.
    ''' </summary>
    Private Sub calendarStatus()
        lblStatus.Text = "Click on a date to see a schedule for that date."
    End Sub
    Private Sub clearStatus()
        lblStatus.Text = "Ready."
    End Sub
    Private Sub employeeStatus()
        lblStatus.Text = "Click on ""Employees"" to edit the current list of employees and their details. Select an Employee to view his or her current schedules."
    End Sub
    Private Sub regularScheduleStatus()
        lblStatus.Text = "Click on ""Regular Schedule"" or double click on the list to edit the current employee's regular schedules."
    End Sub
    Private Sub scheduledEventStatus()
        lblStatus.Text = "Click on ""Scheduled Events"" or doule click on the list to edit the current employee's scheduled events."
    End Sub
    Private Sub editScheduleStatus()
        lblStatus.Text = "Click a timeslot you want to edit to view or edit the current events associated."
    End Sub
    ''' <summary>
    ''' Switches to the posts view. Print and Notes act on the schedule date, so they are disabled
    ''' here.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        showView(cntPostView)
        cmdPrint.Enabled = False
        cmdNotes.Enabled = False
        ' The posts view has its own calendar, MonthCalendar3, so its date is independent of the
        ' schedule view's date.
        EM.refreshPostsListBoxByDate(MonthCalendar3.SelectionStart)
        ' Selecting the first post raises SelectedIndexChanged, which fills the post grid; when
        ' the date has no posts, nothing is selected and the grid is not refilled here.
        If lstPosts.Items.Count > 0 Then
            lstPosts.SelectedIndex = 0
        End If

    End Sub
    Private Sub lblPosts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPosts.Click

        Dim F As New frmManagePosts
        F.ShowDialog()
    End Sub
    Private Sub lstPosts_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPosts.SelectedIndexChanged
        ' EM receives the selected post's text as the post whose grid rows it shows for the date.
        EM.refreshPostsView(MonthCalendar3.SelectionStart, lstPosts.SelectedItem.ToString)
    End Sub
    Private Sub MonthCalendar3_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar3.DateChanged
        ' The window title follows whichever calendar changed last, this one or MonthCalendar1.
        Me.Text = "Northfield Campus Patrol Schedule Management - " & e.Start.ToShortDateString
        EM.refreshPostsListBoxByDate(e.Start)
        If lstPosts.Items.Count > 0 Then
            lstPosts.SelectedIndex = 0
        End If

        ' The grid is also refreshed directly here, so it shows the new date even if setting the
        ' index raised no SelectedIndexChanged.
        If lstPosts.SelectedItem IsNot Nothing Then
            EM.refreshPostsView(e.Start, lstPosts.SelectedItem.ToString)
        End If
    End Sub
    Private Sub cmdNotes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNotes.Click
        Dim F As New notesForm
        ' Notes open for the schedule view's date in MonthCalendar1, whatever day the posts
        ' calendar shows.
        F.refreshNotes(MonthCalendar1.SelectionStart)
        F.ShowDialog()
    End Sub
    Private Sub lstScheduledEvents_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstScheduledEvents.SelectedIndexChanged

    End Sub
    Private Sub cntScheduleView_SplitterMoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles cntScheduleView.SplitterMoved
    End Sub
    Private Sub lblLeftPanelTitle_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLeftPanelTitle.MouseEnter
        employeeStatus()
    End Sub
    Private Sub lblLeftPanelTitle_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLeftPanelTitle.MouseLeave
        clearStatus()
    End Sub
    Private Sub lstEmployees_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstEmployees.MouseEnter
        employeeStatus()
    End Sub
    Private Sub lstEmployees_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstEmployees.MouseLeave
        clearStatus()
    End Sub
    Private Sub lstRegularSchedule_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRegularSchedule.MouseLeave
        clearStatus()
    End Sub
    ''' <summary>
    ''' Double-clicking the list and clicking its label both open the same editor.
    ''' </summary>
    Private Sub lstRegularSchedule_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRegularSchedule.DoubleClick
        editRegularSchedule()
    End Sub
    Private Sub lstRegularSchedule_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRegularSchedule.MouseEnter
        regularScheduleStatus()
    End Sub
    Private Sub lblRegularSchedule_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRegularSchedule.MouseLeave
        clearStatus()
    End Sub
    Private Sub lblRegularSchedule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRegularSchedule.Click
        editRegularSchedule()
    End Sub
    Private Sub lblRegularSchedule_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRegularSchedule.MouseEnter
        regularScheduleStatus()
    End Sub
    Private Sub lstScheduledEvents_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstScheduledEvents.MouseLeave
        clearStatus()
    End Sub
    Private Sub lstScheduledEvents_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstScheduledEvents.DoubleClick
        editScheduledEvents()
    End Sub
    Private Sub lstScheduledEvents_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstScheduledEvents.MouseEnter
        scheduledEventStatus()
    End Sub
    Private Sub lblScheduledEvents_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScheduledEvents.MouseLeave
        clearStatus()
    End Sub
    Private Sub lblScheduledEvents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScheduledEvents.Click
        editScheduledEvents()
    End Sub
    Private Sub lblScheduledEvents_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScheduledEvents.MouseEnter
        scheduledEventStatus()
    End Sub
    Private Sub MonthCalendar1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthCalendar1.MouseLeave
        clearStatus()
    End Sub
    Private Sub MonthCalendar1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthCalendar1.MouseEnter
        calendarStatus()
    End Sub
    Private Sub lblCalendar_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCalendar.MouseLeave
        clearStatus()
    End Sub
    Private Sub lblCalendar_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCalendar.MouseEnter
        calendarStatus()
    End Sub
    Private Sub grdScheduleView_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdScheduleView.MouseLeave
        clearStatus()
    End Sub
    Private Sub grdScheduleView_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdScheduleView.MouseEnter
        editScheduleStatus()
    End Sub
    ''' <summary>
    ''' Hands EM the controls that it fills, loads the data folder and opens in the Employee View.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' EM holds these controls, and its refresh calls, which take no control argument, fill
        ' them, so the controls are assigned before any load or refresh.
        EM.employeeListBox = lstEmployees
        EM.regularScheduleListbox = lstRegularSchedule
        EM.scheduledEventsListBox = lstScheduledEvents
        EM.postsListBox = lstPosts
        EM.mainScheduleViewDataBox = grdScheduleView
        EM.postViewDataBox = grdPostView
        EM.loadEmployees()
        EM.loadPosts()
        EM.refreshEmployees()
        ' Calling the button's handler directly opens the employee view with Print and Notes
        ' disabled, just as a click would.
        ToolStripButton1_Click(ToolStripButton1, EventArgs.Empty)
        ' Under Mono the hidden menu strip still takes a row of the tool strip panel, and the
        ' toolbar's row is then laid under the views.
        ToolStripContainer1.TopToolStripPanel.Controls.Remove(MenuStrip1)
    End Sub
    ''' <summary>
    ''' Switches to the employee view, as ToolStripButton3_Click does to the posts view.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        showView(cntEmployeeView)
        cmdPrint.Enabled = False
        cmdNotes.Enabled = False
    End Sub
    ''' <summary>
    ''' Switches to the schedule view; Print and Notes act on its date.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        showView(cntScheduleView)
        cmdPrint.Enabled = True
        cmdNotes.Enabled = True
        ' The grid and the notes hint are rebuilt on entry, so they reflect changes made while
        ' another view was shown.
        showScheduleOfSelectedDate()
    End Sub
    ''' <summary>
    ''' Shows the view filling the form and hides the other two.
    ''' </summary>
    Private Sub showView(ByVal view As SplitContainer)
        ' Each pass touches all three containers: for example, showView(cntPostView) leaves
        ' cntPostView visible and docked Fill, and the other two hidden with Dock None.
        For Each c As SplitContainer In {cntEmployeeView, cntScheduleView, cntPostView}
            c.Visible = c Is view
            c.Dock = If(c Is view, DockStyle.Fill, DockStyle.None)
        Next
    End Sub
    Private Sub showScheduleOfSelectedDate()
        ' The date-change handler is called directly with the current selection range, so the
        ' title, grid and notes hint are rebuilt without the date changing.
        MonthCalendar1_DateChanged(MonthCalendar1, New DateRangeEventArgs(MonthCalendar1.SelectionStart, MonthCalendar1.SelectionEnd))
    End Sub
    Private Sub lstEmployees_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstEmployees.SelectedIndexChanged
        ' Refilling the list clears the selection.
        If lstEmployees.SelectedIndex < 0 Then Return
        ' The list index is used as an index into EM.employees, so the list must keep the same
        ' order as that list.
        EM.currentEmpolyee = EM.employees(lstEmployees.SelectedIndex)
        ' currentEmpolyee is set first, because the two refreshes that follow take no employee
        ' argument.
        EM.refreshRegularScheduleList()
        EM.refreshScheduledEventsListBox()
    End Sub
    Private Sub lblLeftPanelTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLeftPanelTitle.Click
        Dim F As New frmManageEmployees
        F.ShowDialog()
    End Sub
    Private Sub editRegularSchedule()
        ' The editor opens only when an employee is selected, and after it closes the list is
        ' refilled to show any edits.
        If lstEmployees.SelectedIndex < 0 Then Return
        Dim F As New frmManageRegularSchedule
        F.ShowDialog()
        EM.refreshRegularScheduleList()
    End Sub
    Private Sub editScheduledEvents()
        ' This uses the same guard and refresh as editRegularSchedule, applied to scheduled
        ' events.
        If lstEmployees.SelectedIndex < 0 Then Return
        Dim F As New frmManageScheduledEvents
        F.ShowDialog()
        EM.refreshScheduledEventsListBox()
    End Sub
End Class
