''' <summary>
''' Keeps the roster of employees, their weekly and dated shifts, and the list of posts, and moves
''' them between tab-separated text files, in-memory ArrayLists, and the list boxes and grids that a
''' form assigns to its public fields. Edits go from a grid into the lists through the update and
''' save methods, the save methods write the lists to files, and the load methods rebuild the lists;
''' loadEmployees also reads each employee's two schedule files from a folder named by their
''' cNumber. The refresh methods draw the lists into the controls, and refreshMainScheduleView and
''' refreshPostsView paint 24 hour columns per employee for one date through setStatus, with dated
''' events painted after weekly ones so they overwrite them. The schedule methods all work on
''' currentEmpolyee, which must be set before they run, and dataGridViewIsValid checks a schedule
''' grid's rows for empty fields, overnight times and overlapping shifts.
''' </summary>
Public Class EmployeeManager
    ''' <summary>
    ''' Full path of the roster file, employees.lst inside directoryPath; the posts file and the
    ''' per-employee folders also sit under directoryPath.
    ''' </summary>
    Private filePath As String
    Private directoryPath As String
    ''' <summary>
    ''' ArrayList of Employee. Loading and grid updates assign a new ArrayList rather than clearing
    ''' this one, so a reference to the old list taken elsewhere stops tracking changes.
    ''' </summary>
    Public employees As New ArrayList
    Public posts As New ArrayList
    ''' <summary>
    ''' These control fields are assigned from outside before the matching refresh or update method
    ''' runs; only refreshEmployees checks its grid for Nothing, and the others throw on an
    ''' unassigned control.
    ''' </summary>
    Public employeeListBox As ListBox
    Public regularScheduleListbox As ListBox
    Public scheduledEventsListBox As ListBox
    Public postsListBox As ListBox
    Public employeeDataBox As DataGridView
    Public regularScheduleDataBox As DataGridView
    Public scheduledEventsDataBox As DataGridView
    Public mainScheduleViewDataBox As DataGridView
    Public postViewDataBox As DataGridView
    Public postListDataBox As DataGridView
    ''' <summary>
    ''' The employee whose schedules the regular-schedule and scheduled-events methods read, save
    ''' and display; each of those methods dereferences it without a check.
    ''' </summary>
    Public currentEmpolyee As Employee

    ''' <summary>
    ''' Paths are built by plain concatenation with no separator added, so employeeFolderPath must
    ''' already end with one for employees.lst, posts.lst and the per-employee folders to land
    ''' inside that folder.
    ''' </summary>
    Public Sub New(p As pathList)
        directoryPath = p.employeeFolderPath
        filePath = p.employeeFolderPath & "employees.lst"
    End Sub

    ''' <summary>
    ''' Rebuilds the roster from the grid, reading cells 0 to 4 of each row as the five Employee
    ''' constructor arguments in the same order the file uses. Schedules are not read here;
    ''' saveEployees reloads them from disk afterwards.
    ''' </summary>
    Public Sub updateEmployeesFromDataBox()
        employees = New ArrayList
        ' The loop stops at RowCount - 2 so the grid's last row, its empty entry row, never
        ' becomes an employee; every grid loop in this class uses the same bound.
        For n As Integer = 0 To (employeeDataBox.RowCount - 2)
            Dim row As DataGridViewRow = employeeDataBox.Rows(n)
            Dim e As Employee = New Employee(row.Cells(0).Value, row.Cells(1).Value, row.Cells(2).Value, row.Cells(3).Value, row.Cells(4).Value)
            employees.Add(e)
        Next
    End Sub
    ''' <summary>
    ''' Replaces the post list with one post per grid row, built from column 0 only.
    ''' </summary>
    Public Sub updatePostsFromDataBox()
        posts = New ArrayList
        For n As Integer = 0 To (postListDataBox.RowCount - 2)
            Dim p As post = New post(postListDataBox.Rows(n).Cells(0).Value)
            posts.Add(p)
        Next
    End Sub

    ''' <summary>
    ''' Writes the whole roster as one tab-separated line per employee, then reloads it so the list
    ''' and each employee's schedules match what is on disk. Any IO error is shown in a message box
    ''' and the method returns without rethrowing.
    ''' </summary>
    Public Sub saveEployees()
        Try
            If Not IO.Directory.Exists(directoryPath) Then
                IO.Directory.CreateDirectory(directoryPath)
            End If
            ' The old file is deleted first because File.OpenWrite does not truncate; writing a
            ' shorter roster over a longer file would otherwise leave trailing text that
            ' loadEmployees would read as extra lines.
            If IO.File.Exists(filePath) Then
                IO.File.Delete(filePath)
            End If
            Dim writer As New IO.StreamWriter(IO.File.OpenWrite(filePath))
            For n As Integer = 0 To employees.Count - 1
                Dim e As Employee = employees(n)
                ' Field order here is the order loadEmployees passes to the Employee constructor:
                ' first name, last name, cNumber, alias, title. A tab inside any value would shift
                ' every later field on reload.
                writer.WriteLine(e.firstName & vbTab & e.lastName & vbTab & e.cNumber & vbTab & e.employeeAlias & vbTab & e.title)
            Next
            writer.Close()
            ' Reloading swaps in new Employee objects, so an Employee held in currentEmpolyee
            ' before the save is no longer in employees afterwards.
            loadEmployees()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Reads employees.lst line by line, builds each Employee from the first five tab-separated
    ''' fields, and attaches that employee's regular schedule and scheduled events before adding it.
    ''' When the file is absent, the list is left as it was.
    ''' </summary>
    Public Sub loadEmployees()
        Try
            If IO.File.Exists(filePath) Then
                employees = New ArrayList
                Using reader As New IO.StreamReader(IO.File.OpenRead(filePath))
                    While Not reader.EndOfStream
                        ' A line with fewer than five fields throws IndexOutOfRange; the catch
                        ' shows the message, and employees keeps only the lines read before it.
                        Dim str() As String = reader.ReadLine.Split(vbTab)
                        Dim e As Employee = New Employee(str(0), str(1), str(2), str(3), str(4))
                        ' Both schedule files are found through the employee's cNumber, so two
                        ' employees sharing a cNumber share the same schedule files.
                        loadRegularSchedule(e)
                        loadScheduledEvents(e)
                        employees.Add(e)
                    End While
                End Using
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub clearEmployees()
        employees = New ArrayList
    End Sub
    ''' <summary>
    ''' Adding goes through a full save, which rereads the roster from disk, and then redraws the
    ''' list box and grid.
    ''' </summary>
    Public Sub addEmployee(e As Employee)
        employees.Add(e)
        saveEployees()
        refreshEmployees()
    End Sub
    ''' <summary>
    ''' Fills the list box with "last, first" labels, then, if the grid is assigned, refills it from
    ''' getCoreValueArray, whose first five entries go into columns 0 to 4.
    ''' </summary>
    Public Sub refreshEmployees()
        employeeListBox.Items.Clear()
        For n As Integer = 0 To (employees.Count - 1)
            Dim e As Employee = employees(n)
            employeeListBox.Items.Add(e.lastName & ", " & e.firstName)
        Next
        Try
            If Not employeeDataBox Is Nothing Then
                employeeDataBox.Rows.Clear()
                For n As Integer = 0 To (employees.Count - 1)
                    Dim e As Employee = employees(n)
                    Dim strArray() As String = e.getCoreValueArray
                    ' Rows.Add places the new row above the trailing entry row, so the row just
                    ' added is at RowCount - 2, which is where the remaining four cells are
                    ' written.
                    employeeDataBox.Rows.Add(strArray(0))
                    employeeDataBox.Rows(employeeDataBox.RowCount - 2).Cells(1).Value = strArray(1)
                    employeeDataBox.Rows(employeeDataBox.RowCount - 2).Cells(2).Value = strArray(2)
                    employeeDataBox.Rows(employeeDataBox.RowCount - 2).Cells(3).Value = strArray(3)
                    employeeDataBox.Rows(employeeDataBox.RowCount - 2).Cells(4).Value = strArray(4)
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds currentEmpolyee.regularSchedule from the grid and writes it to regularschedule.lst
    ''' in the employee's folder, one line per shift. There is no Try here, so a bad cell value or
    ''' IO error goes to the caller, and the in-memory schedule may already be replaced.
    ''' </summary>
    Public Sub saveRegularSchedule()
        currentEmpolyee.regularSchedule = New ArrayList
        For n As Integer = 0 To (regularScheduleDataBox.RowCount - 2)
            Dim row As DataGridViewRow = regularScheduleDataBox.Rows(n)
            ' Only the first character of the status cell's text is passed on as the status
            ' abbreviation; an empty status cell is Nothing and throws on Substring.
            Dim RE As RecurringEvent = New RecurringEvent(row.Cells(0).Value, row.Cells(1).Value, CType(row.Cells(2).Value, String).Substring(0, 1), row.Cells(3).Value, row.Cells(4).Value, row.Cells(5).Value)
            currentEmpolyee.regularSchedule.Add(RE)
        Next
        Dim path As String = getRegularScheduleFilePath(currentEmpolyee)
        If Not IO.Directory.Exists(getEmployeeDirectory(currentEmpolyee)) Then
            IO.Directory.CreateDirectory(getEmployeeDirectory(currentEmpolyee))
        End If
        ' Deleting before OpenWrite keeps a shorter schedule from leaving old trailing lines in
        ' the file.
        If IO.File.Exists(path) Then
            IO.File.Delete(path)
        End If
        Dim writer As New IO.StreamWriter(IO.File.OpenWrite(path))

        For n As Integer = 0 To currentEmpolyee.regularSchedule.Count - 1
            Dim re As RecurringEvent = currentEmpolyee.regularSchedule(n)
            ' Six fields: start hour, end hour, status abbreviation, day name, post name,
            ' overnight flag; loadRegularSchedule reads them back in this order.
            writer.WriteLine(re.startHour & vbTab & re.endHour & vbTab & re.status_.abbreviation & vbTab & re.dayOfWeek.ToString() & vbTab & re.post_.postName & vbTab & re.overnight)
        Next
        writer.Close()
        MsgBox("Your changes have been saved.", MsgBoxStyle.Information)
    End Sub
    ''' <summary>
    ''' Replaces the employee's regular schedule with the file's contents only when the file exists;
    ''' otherwise whatever schedule the Employee already holds is kept.
    ''' </summary>
    Public Sub loadRegularSchedule(employee As Employee)
        Dim path As String = getRegularScheduleFilePath(employee)
        Try
            If IO.File.Exists(path) Then
                employee.regularSchedule = New ArrayList
                Using reader As New IO.StreamReader(IO.File.OpenRead(path))
                    While Not reader.EndOfStream
                        Dim st() As String = reader.ReadLine.Split(vbTab)
                        Dim re As RecurringEvent
                        ' A line with exactly six fields keeps its overnight flag; any other count
                        ' uses the first five fields and passes "False", so a five-field line
                        ' loads as a daytime shift and a line with fewer than five throws into the
                        ' catch.
                        If (st.Length = 6) Then
                            re = New RecurringEvent(st(0), st(1), st(2), st(3), st(4), st(5))
                        Else
                            re = New RecurringEvent(st(0), st(1), st(2), st(3), st(4), "False")
                        End If

                        employee.regularSchedule.Add(re)
                    End While
                End Using
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' One text line per weekly shift, with " (overnight)" added only when the flag is set.
    ''' </summary>
    Public Sub refreshRegularScheduleList()
        regularScheduleListbox.Items.Clear()
        For n As Integer = 0 To (currentEmpolyee.regularSchedule.Count - 1)
            Dim re As RecurringEvent = currentEmpolyee.regularSchedule(n)
            regularScheduleListbox.Items.Add("From " & re.startHour & " to " & re.endHour & " on " & re.dayOfWeek.ToString() & vbTab & "Status: " & re.status_.abbreviation & vbTab & "Post: " & re.post_.postName & If(re.overnight = True, vbTab & "(overnight)", ""))
        Next
    End Sub
    ''' <summary>
    ''' Each new row is filled through its combo box cells: the start, end and status values are
    ''' picked from each cell's own Items list by index, so the indexes from the event must fall
    ''' within that list.
    ''' </summary>
    Public Sub refreshRegularScheduleData()
        regularScheduleDataBox.Rows.Clear()
        For n As Integer = 0 To (currentEmpolyee.regularSchedule.Count - 1)
            Dim re As RecurringEvent = currentEmpolyee.regularSchedule(n)
            regularScheduleDataBox.Rows.Add()
            regularScheduleDataBox.Rows(n).Cells(0).Value = (CType(regularScheduleDataBox.Rows(n).Cells(0), DataGridViewComboBoxCell).Items(re.startHourIndex))
            regularScheduleDataBox.Rows(n).Cells(1).Value = (CType(regularScheduleDataBox.Rows(n).Cells(1), DataGridViewComboBoxCell).Items(re.endHourIndex))
            regularScheduleDataBox.Rows(n).Cells(2).Value = (CType(regularScheduleDataBox.Rows(n).Cells(2), DataGridViewComboBoxCell).Items(re.status_.getListBoxIndex))
            regularScheduleDataBox.Rows(n).Cells(3).Value = re.dayOfWeek.ToString()
            regularScheduleDataBox.Rows(n).Cells(4).Value = re.post_.postName
            regularScheduleDataBox.Rows(n).Cells(5).Value = re.overnight
        Next
        ' Selects column 1 of row 0; with an empty schedule, row 0 is the grid's entry row.
        regularScheduleDataBox.CurrentCell = regularScheduleDataBox.Item(1, 0)
    End Sub
    ''' <summary>
    ''' With fromScheduleView True, the grid is not read and the employee's current scheduledEvents
    ''' list is written as it stands, so changes made to that list by other code can be saved
    ''' without the events grid.
    ''' </summary>
    Public Sub saveScheduledEvents(Optional fromScheduleView As Boolean = False)
        If Not fromScheduleView Then
            currentEmpolyee.scheduledEvents = New ArrayList
            For n As Integer = 0 To (scheduledEventsDataBox.RowCount - 2)
                Dim row As DataGridViewRow = scheduledEventsDataBox.Rows(n)
                ' Seven grid columns map to start, end, status (first character only), date, post,
                ' notes and overnight.
                Dim SE As NonrecurringEvent = New NonrecurringEvent(row.Cells(0).Value, row.Cells(1).Value, CType(row.Cells(2).Value, String).Substring(0, 1), row.Cells(3).Value, row.Cells(4).Value, row.Cells(5).Value, row.Cells(6).Value)
                currentEmpolyee.scheduledEvents.Add(SE)
            Next
        End If

        Dim path As String = getScheduledEventsFilePath(currentEmpolyee)
        If Not IO.Directory.Exists(getEmployeeDirectory(currentEmpolyee)) Then
            IO.Directory.CreateDirectory(getEmployeeDirectory(currentEmpolyee))
        End If
        If IO.File.Exists(path) Then
            IO.File.Delete(path)
        End If
        Dim writer As New IO.StreamWriter(IO.File.OpenWrite(path))
        For n As Integer = 0 To currentEmpolyee.scheduledEvents.Count - 1
            Dim se As NonrecurringEvent = currentEmpolyee.scheduledEvents(n)
            ' The date field is written from eventDate.Date, the date with its time set to
            ' midnight, in the default string form; loadScheduledEvents passes that text back to
            ' the constructor.
            writer.WriteLine(se.startHour & vbTab & se.endHour & vbTab & se.status_.abbreviation & vbTab & se.eventDate.Date & vbTab & se.post_.postName & vbTab & se.notes & vbTab & se.overnight)
        Next
        writer.Close()
        MsgBox("Your changes have been saved.", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Replaces the employee's dated events with the file's contents when the file exists,
    ''' accepting lines of five, six or seven fields.
    ''' </summary>
    Public Sub loadScheduledEvents(employee As Employee)
        Dim path As String = getScheduledEventsFilePath(employee)
        Try
            If IO.File.Exists(path) Then
                employee.scheduledEvents = New ArrayList
                Using reader As New IO.StreamReader(IO.File.OpenRead(path))
                    While Not reader.EndOfStream
                        Dim str() As String = reader.ReadLine.Split(vbTab)
                        Dim e As NonrecurringEvent
                        ' Seven or more fields keep notes and the overnight flag; six fields keep
                        ' notes and load as not overnight; five fields get empty notes and not
                        ' overnight. Fewer than five throws, and the list keeps the events read
                        ' before that line.
                        If (str.Count > 6) Then
                            e = New NonrecurringEvent(str(0), str(1), str(2), str(3), str(4), str(5), str(6))
                        ElseIf (str.Count > 5) Then
                            e = New NonrecurringEvent(str(0), str(1), str(2), str(3), str(4), str(5), "False")
                        Else
                            e = New NonrecurringEvent(str(0), str(1), str(2), str(3), str(4), "", "False")
                        End If
                        employee.scheduledEvents.Add(e)
                    End While
                End Using
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' One text line per dated event, using the date part of eventDate and marking overnight
    ''' shifts.
    ''' </summary>
    Public Sub refreshScheduledEventsListBox()
        scheduledEventsListBox.Items.Clear()
        For n As Integer = 0 To (currentEmpolyee.scheduledEvents.Count - 1)
            Dim se As NonrecurringEvent = currentEmpolyee.scheduledEvents(n)
            scheduledEventsListBox.Items.Add("From " & se.startHour & " to " & se.endHour & " on " & se.eventDate.Date & vbTab & "Status: " & se.status_.abbreviation & vbTab & "Post: " & se.post_.postName & If(se.overnight = True, vbTab & "(overnight)", ""))
        Next
    End Sub
    ''' <summary>
    ''' Same fill as the weekly grid, with the date shown as a short date string and notes in column
    ''' 5.
    ''' </summary>
    Public Sub refreshScheduledEventsDataBox()
        scheduledEventsDataBox.Rows.Clear()
        For n As Integer = 0 To (currentEmpolyee.scheduledEvents.Count - 1)
            Dim se As NonrecurringEvent = currentEmpolyee.scheduledEvents(n)
            scheduledEventsDataBox.Rows.Add()
            scheduledEventsDataBox.Rows(n).Cells(0).Value = (CType(scheduledEventsDataBox.Rows(n).Cells(0), DataGridViewComboBoxCell).Items(se.startHourIndex))
            scheduledEventsDataBox.Rows(n).Cells(1).Value = (CType(scheduledEventsDataBox.Rows(n).Cells(1), DataGridViewComboBoxCell).Items(se.endHourIndex))
            scheduledEventsDataBox.Rows(n).Cells(2).Value = (CType(scheduledEventsDataBox.Rows(n).Cells(2), DataGridViewComboBoxCell).Items(se.status_.getListBoxIndex))
            scheduledEventsDataBox.Rows(n).Cells(3).Value = se.eventDate.ToShortDateString
            scheduledEventsDataBox.Rows(n).Cells(4).Value = se.post_.postName
            scheduledEventsDataBox.Rows(n).Cells(5).Value = se.notes
            scheduledEventsDataBox.Rows(n).Cells(6).Value = se.overnight

        Next
        scheduledEventsDataBox.CurrentCell = scheduledEventsDataBox.Item(1, 0)
    End Sub

    ''' <summary>
    ''' Draws one row per employee for date d: column 0 holds "title lastName (alias)", columns 1 to
    ''' 24 are first blanked, then weekly shifts and dated events are painted over them. Because
    ''' dated events come second, they replace a weekly shift in any cell both cover. An exception
    ''' leaves the grid partly drawn and shows its message.
    ''' </summary>
    Public Sub refreshMainScheduleView(d As DateTime)
        mainScheduleViewDataBox.Rows.Clear()
        Try
            With mainScheduleViewDataBox
                For n As Integer = 0 To (employees.Count - 1)
                    Dim e As Employee = employees(n)
                    .Rows.Add()
                    .Item(0, n).Value = (e.title & " " & e.lastName & " (" & e.employeeAlias & ")")
                    ' Status "!" is the blank marker that setStatus turns into an empty white
                    ' cell.
                    For m As Integer = 1 To 24
                        setStatus(mainScheduleViewDataBox, n, m, New Status("!"), "", "")
                    Next
                    'place regular events
                    For Each re As RecurringEvent In e.regularSchedule
                        ' A daytime shift paints from the start hour's column through the column
                        ' of the hour before its end, so the end hour is exclusive: a shift from 8
                        ' to 12 paints the columns for hours 8, 9, 10 and 11.
                        If Not re.overnight Then
                            If re.dayOfWeek = d.DayOfWeek Then
                                Dim column_start As Integer = e.getColumnFromHour(re.numStartHour)
                                Dim column_end As Integer = e.getColumnFromHour(re.numEndHour - 1)
                                For i As Integer = column_start To column_end
                                    setStatus(mainScheduleViewDataBox, n, i, re.status_, re.post_.postName, "")
                                Next
                            End If
                        Else
                            If re.dayOfWeek = d.DayOfWeek Then
                                Dim column_start As Integer = e.getColumnFromHour(re.numStartHour)
                                ' On its own weekday, an overnight shift runs from its start
                                ' column to the last column, 24.
                                Dim column_end As Integer = 24
                                For i As Integer = column_start To column_end
                                    setStatus(mainScheduleViewDataBox, n, i, re.status_, re.post_.postName, "")
                                Next
                            ElseIf ((d.DayOfWeek - re.dayOfWeek) = 1 Or (d.DayOfWeek - re.dayOfWeek) = -6) Then
                                Dim column_start As Integer = 1
                                Dim column_end As Integer = e.getColumnFromHour(re.numEndHour - 1)
                                For i As Integer = column_start To column_end
                                    setStatus(mainScheduleViewDataBox, n, i, re.status_, re.post_.postName, "")
                                Next
                            End If
                        End If
                    Next
                    'place scheduled events
                    For Each se As NonrecurringEvent In e.scheduledEvents
                        ' Dated events follow the same column rules as weekly shifts, and their
                        ' notes go into the cell tooltips.
                        If Not se.overnight Then
                            ' The match compares whole DateTime values, so d must carry the same
                            ' time of day as eventDate, usually midnight, for any dated event to
                            ' show.
                            If se.eventDate = d Then
                                Dim column_start As Integer = e.getColumnFromHour(se.numStartHour)
                                Dim column_end As Integer = e.getColumnFromHour(se.numEndHour - 1)
                                For i As Integer = column_start To column_end
                                    setStatus(mainScheduleViewDataBox, n, i, se.status_, se.post_.postName, se.notes)
                                Next
                            End If
                        Else
                            If se.eventDate = d Then
                                Dim column_start As Integer = e.getColumnFromHour(se.numStartHour)
                                Dim column_end As Integer = 24
                                For i As Integer = column_start To column_end
                                    setStatus(mainScheduleViewDataBox, n, i, se.status_, se.post_.postName, se.notes)
                                Next
                            ElseIf (DateAdd(DateInterval.Day, 1, se.eventDate) = d) Then
                                Dim column_start As Integer = 1
                                Dim column_end As Integer = e.getColumnFromHour(se.numEndHour - 1)
                                For i As Integer = column_start To column_end
                                    setStatus(mainScheduleViewDataBox, n, i, se.status_, se.post_.postName, se.notes)
                                Next
                            End If
                        End If
                    Next
                Next
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes one post name per line to posts.lst, deleting the old file first because OpenWrite
    ''' does not truncate. The list is not reloaded afterwards.
    ''' </summary>
    Public Sub savePosts()
        Dim path As String = getPostsFilePath()
        Try
            If Not IO.Directory.Exists(directoryPath) Then
                IO.Directory.CreateDirectory(directoryPath)
            End If
            If IO.File.Exists(path) Then
                IO.File.Delete(path)
            End If
            Dim writer As New IO.StreamWriter(IO.File.OpenWrite(path))
            For n As Integer = 0 To posts.Count - 1
                Dim p As post = posts(n)
                writer.WriteLine(p.postName)
            Next
            writer.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each line becomes one post, blank lines included; if the file is absent, posts is left
    ''' unchanged.
    ''' </summary>
    Public Sub loadPosts()
        Dim path As String = getPostsFilePath()
        Try
            If IO.File.Exists(path) Then
                posts = New ArrayList
                Using reader As New IO.StreamReader(IO.File.OpenRead(path))
                    While Not reader.EndOfStream
                        Dim p As post = New post(reader.ReadLine)
                        posts.Add(p)
                    End While
                End Using
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub refreshPostsListBox()
        postsListBox.Items.Clear()
        For n As Integer = 0 To (posts.Count - 1)
            postsListBox.Items.Add(CType(posts(n), post).postName)
        Next
    End Sub

    ''' <summary>
    ''' After refilling, the current cell is set to row 0, column 0, which is the entry row when
    ''' there are no posts.
    ''' </summary>
    Public Sub refreshPostListDataBox()
        postListDataBox.Rows.Clear()
        For n As Integer = 0 To posts.Count - 1
            Dim p As post = posts(n)
            postListDataBox.Rows.Add()
            postListDataBox.Rows(n).Cells(0).Value = p.postName
        Next
        postListDataBox.CurrentCell = postListDataBox.Item(0, 0)
    End Sub

    ''' <summary>
    ''' Lists, in sorted order and without duplicates, every post name that has a shift on date d,
    ''' counting both the day an overnight shift starts and the day it carries into, from dated
    ''' events and weekly shifts alike.
    ''' </summary>
    Public Sub refreshPostsListBoxByDate(d As DateTime)
        Try
            Dim postNames As New ArrayList
            For Each e As Employee In employees
                For Each se As NonrecurringEvent In e.scheduledEvents
                    If Not se.overnight Then
                        ' Dated events match only when eventDate equals d as a whole DateTime,
                        ' time included.
                        If se.eventDate = d And Not postNames.Contains(se.post_.postName) Then
                            postNames.Add(se.post_.postName)
                        End If
                    Else
                        If se.eventDate = d And Not postNames.Contains(se.post_.postName) Then
                            postNames.Add(se.post_.postName)
                        ElseIf DateAdd(DateInterval.Day, 1, se.eventDate) = d And Not postNames.Contains(se.post_.postName) Then
                            postNames.Add(se.post_.postName)
                        End If
                    End If
                Next
                For Each re As RecurringEvent In e.regularSchedule
                    If Not re.overnight Then
                        If re.dayOfWeek = d.DayOfWeek And Not postNames.Contains(re.post_.postName) Then
                            postNames.Add(re.post_.postName)
                        End If
                    Else
                        If re.dayOfWeek = d.DayOfWeek And Not postNames.Contains(re.post_.postName) Then
                            postNames.Add(re.post_.postName)
                        ElseIf ((d.DayOfWeek - re.dayOfWeek) = 1 Or (d.DayOfWeek - re.dayOfWeek) = -6) And Not postNames.Contains(re.post_.postName) Then
                            postNames.Add(re.post_.postName)
                        End If
                    End If
                Next
            Next
            ' ArrayList.Sort orders the names with the default comparer.
            postNames.Sort()
            postsListBox.Items.Clear()
            For i As Integer = 0 To postNames.Count - 1
                postsListBox.Items.Add(postNames(i))
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Draws the shifts at post p on date d, with one row per employee who has at least one
    ''' matching shift. Each matching shift paints its own columns, with dated events after weekly
    ''' ones so they overwrite them, and cells outside every matching shift stay blank.
    ''' </summary>
    Public Sub refreshPostsView(d As DateTime, p As String)

        Try
            postViewDataBox.Rows.Clear()
            ' rowAdded gives each employee one row, blanked once, however many of their shifts
            ' match post p. Employees with no matching shift get no row.
            Dim rowAdded As Boolean = False
            With postViewDataBox
                For n As Integer = 0 To (employees.Count - 1)
                    Dim e As Employee = employees(n)
                    rowAdded = False
                    ' The three weekly cases mirror refreshMainScheduleView, but the overnight
                    ' branch tests the carry-over day before the start day; a shift cannot match
                    ' both, because the weekday difference cannot be both 0 and 1.
                    For Each re As RecurringEvent In e.regularSchedule
                        If Not re.overnight Then
                            If re.dayOfWeek = d.DayOfWeek And re.post_.postName = p Then
                                If Not rowAdded Then
                                    .Rows.Add()
                                    .Item(0, .Rows.Count - 1).Value = (e.title & " " & e.lastName & " (" & e.employeeAlias & ")")
                                    For m As Integer = 1 To 24
                                        setStatus(postViewDataBox, .Rows.Count - 1, m, New Status("!"), "", "")
                                    Next
                                    rowAdded = True
                                End If
                                Dim column_start As Integer = e.getColumnFromHour(re.numStartHour)
                                Dim column_end As Integer = e.getColumnFromHour(re.numEndHour - 1)
                                For i As Integer = column_start To column_end
                                    setStatus(postViewDataBox, .Rows.Count - 1, i, re.status_, re.post_.postName, "")
                                Next
                            End If
                        Else
                            ' Post names are compared with =, so a post that differs from p only
                            ' in case or spacing does not match.
                            If ((d.DayOfWeek - re.dayOfWeek) = 1 Or (d.DayOfWeek - re.dayOfWeek) = -6) And re.post_.postName = p Then
                                If Not rowAdded Then
                                    .Rows.Add()
                                    .Item(0, .Rows.Count - 1).Value = (e.title & " " & e.lastName & " (" & e.employeeAlias & ")")
                                    For m As Integer = 1 To 24
                                        setStatus(postViewDataBox, .Rows.Count - 1, m, New Status("!"), "", "")
                                    Next
                                    rowAdded = True
                                End If
                                Dim column_start As Integer = 1
                                Dim column_end As Integer = e.getColumnFromHour(re.numEndHour - 1)
                                For i As Integer = column_start To column_end
                                    setStatus(postViewDataBox, .Rows.Count - 1, i, re.status_, re.post_.postName, "")
                                Next
                            ElseIf re.dayOfWeek = d.DayOfWeek And re.post_.postName = p Then
                                If Not rowAdded Then
                                    .Rows.Add()
                                    .Item(0, .Rows.Count - 1).Value = (e.title & " " & e.lastName & " (" & e.employeeAlias & ")")
                                    For m As Integer = 1 To 24
                                        setStatus(postViewDataBox, .Rows.Count - 1, m, New Status("!"), "", "")
                                    Next
                                    rowAdded = True
                                End If
                                Dim column_start As Integer = e.getColumnFromHour(re.numStartHour)
                                Dim column_end As Integer = 24
                                For i As Integer = column_start To column_end
                                    setStatus(postViewDataBox, .Rows.Count - 1, i, re.status_, re.post_.postName, "")
                                Next
                            End If
                        End If
                    Next
                    'place scheduled events
                    For Each se As NonrecurringEvent In e.scheduledEvents
                        If Not se.overnight Then
                            If se.eventDate = d And se.post_.postName = p Then
                                If Not rowAdded Then
                                    .Rows.Add()
                                    .Item(0, .Rows.Count - 1).Value = (e.title & " " & e.lastName & " (" & e.employeeAlias & ")")
                                    For m As Integer = 1 To 24
                                        setStatus(postViewDataBox, .Rows.Count - 1, m, New Status("!"), "", "")
                                    Next
                                    rowAdded = True
                                End If
                                Dim column_start As Integer = e.getColumnFromHour(se.numStartHour)
                                Dim column_end As Integer = e.getColumnFromHour(se.numEndHour - 1)
                                For i As Integer = column_start To column_end
                                    setStatus(postViewDataBox, .Rows.Count - 1, i, se.status_, se.post_.postName, se.notes)
                                Next
                            End If
                        Else
                            If se.eventDate = d And se.post_.postName = p Then
                                If Not rowAdded Then
                                    .Rows.Add()
                                    .Item(0, .Rows.Count - 1).Value = (e.title & " " & e.lastName & " (" & e.employeeAlias & ")")
                                    For m As Integer = 1 To 24
                                        setStatus(postViewDataBox, .Rows.Count - 1, m, New Status("!"), "", "")
                                    Next
                                    rowAdded = True
                                End If
                                Dim column_start As Integer = e.getColumnFromHour(se.numStartHour)
                                Dim column_end As Integer = 24
                                For i As Integer = column_start To column_end
                                    setStatus(postViewDataBox, .Rows.Count - 1, i, se.status_, se.post_.postName, se.notes)
                                Next
                            ElseIf (DateAdd(DateInterval.Day, 1, se.eventDate) = d) And se.post_.postName = p Then
                                If Not rowAdded Then
                                    .Rows.Add()
                                    .Item(0, .Rows.Count - 1).Value = (e.title & " " & e.lastName & " (" & e.employeeAlias & ")")
                                    For m As Integer = 1 To 24
                                        setStatus(postViewDataBox, .Rows.Count - 1, m, New Status("!"), "", "")
                                    Next
                                    rowAdded = True
                                End If
                                Dim column_start As Integer = 1
                                Dim column_end As Integer = e.getColumnFromHour(se.numEndHour - 1)
                                For i As Integer = column_start To column_end
                                    setStatus(postViewDataBox, .Rows.Count - 1, i, se.status_, se.post_.postName, se.notes)
                                Next
                            End If
                        End If
                    Next
                Next
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    
    ''' <summary>
    ''' Paints one cell for a status: the blank marker "!" shows a single space on white, and any
    ''' other status shows its abbreviation on its own color. The tooltip always holds the status
    ''' text, adds the post unless it is empty or "N/A", and adds notes on a new line when there are
    ''' any.
    ''' </summary>
    Public Sub setStatus(grid As DataGridView, rowNum As Integer, colNum As Integer, s As Status, postName As String, notesString As String)
        If s.abbreviation = "!" Then
            grid.Item(colNum, rowNum).Value = " "
            ' The cast requires every painted column to be a DataGridViewComboBoxCell; any other
            ' cell type throws InvalidCastException here.
            CType(grid.Item(colNum, rowNum), DataGridViewComboBoxCell).Style.BackColor = Color.White
        Else
            grid.Item(colNum, rowNum).Value = s.abbreviation
            CType(grid.Item(colNum, rowNum), DataGridViewComboBoxCell).Style.BackColor = s.statusColor
        End If
        If postName = "" Or postName = "N/A" Then
            CType(grid.Item(colNum, rowNum), DataGridViewComboBoxCell).ToolTipText = s.getStatusString()
        Else
            CType(grid.Item(colNum, rowNum), DataGridViewComboBoxCell).ToolTipText = s.getStatusString() & " Post: " & postName
        End If
        If notesString <> "" Then
            With CType(grid.Item(colNum, rowNum), DataGridViewComboBoxCell)
                .ToolTipText = .ToolTipText & vbCrLf & "Notes: " & notesString
            End With
        End If
    End Sub
    ''' <summary>
    ''' Each employee's folder is directoryPath followed by their cNumber and a backslash, which is
    ''' where both schedule files live.
    ''' </summary>
    Public Function getEmployeeDirectory(employee As Employee)
        Return directoryPath & employee.cNumber & "\"
    End Function

    Public Function getRegularScheduleFilePath(employee As Employee)
        Return getEmployeeDirectory(employee) & "regularschedule.lst"
    End Function
    Public Function getScheduledEventsFilePath(employee As Employee)
        Return getEmployeeDirectory(employee) & "scheduledEvents.lst"
    End Function
    ''' <summary>
    ''' These path helpers have no declared return type, so they return Object, and callers assign
    ''' the result to String.
    ''' </summary>
    Public Function getPostsFilePath()
        Return directoryPath & "posts.lst"
    End Function
    ''' <summary>
    ''' Checks a schedule grid before it is saved and fixes the overnight flags in place: empty
    ''' checked cells are refused, a missing overnight flag becomes "False", and start and end hours
    ''' are read from the first two characters of the time cells. Times that cross the day boundary
    ''' either get the flag set to "True" if the user agrees, or the grid is refused; times that do
    ''' not cross it have the flag forced to "False".
    ''' </summary>
    Public Function dataGridViewIsValid(grid As DataGridView, numOfCheckedCols As Integer, startTimeCol As Integer, endTimeCol As Integer, overnightCol As Integer) As Boolean
        ' A grid holding only its entry row has no shifts to check and passes.
        If grid.RowCount = 1 Then
            Return True
        End If
        For n As Integer = 0 To (grid.RowCount - 2)
            Dim row As DataGridViewRow = grid.Rows(n)
            ' Empty fields are refused first, so the start and end cells read below hold a value.
            For i As Integer = 0 To (numOfCheckedCols - 1)
                If row.Cells(i).Value Is Nothing Then
                    MsgBox("Please enter a value in each field", MsgBoxStyle.Critical)
                    Return False
                End If
            Next
            If row.Cells(overnightCol).Value Is Nothing Then
                row.Cells(overnightCol).Value = "False"
            End If
            ' Example with start "16" and end "08" and the flag "False": isOverNight returns True,
            ' so the user is asked to confirm an overnight shift. Answering No returns False, and
            ' the grid is left with its flags only partly updated.
            If isOverNight(row.Cells(startTimeCol).Value.ToString().Substring(0, 2), row.Cells(endTimeCol).Value.ToString().Substring(0, 2)) And row.Cells(overnightCol).Value.ToString().ToLower() = "false" Then
                If MsgBox("The start and end time, you've selected indicates an overnight shift, do you want to create an overnight shift?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    row.Cells(overnightCol).Value = "True"
                Else
                    MsgBox("Please select a start that that is before the end time for the shift or choose to create an overnight shift.", MsgBoxStyle.Critical)
                    Return False
                End If
            ElseIf Not isOverNight(row.Cells(startTimeCol).Value.ToString().Substring(0, 2), row.Cells(endTimeCol).Value.ToString().Substring(0, 2)) Then
                row.Cells(overnightCol).Value = "False"
            End If

        Next
        ' This check reads columns 0 and 1 as start and end, whatever startTimeCol and endTimeCol
        ' say. Each earlier row is kept as its "SSEE" string, beside its column 3: the day in the
        ' weekly grid, the date in the dated grid. Only rows on the same day can overlap.
        Dim shiftHours As New ArrayList
        Dim shiftDays As New ArrayList
        For n As Integer = 0 To (grid.RowCount - 2)
            Dim row As DataGridViewRow = grid.Rows(n)
            For k As Integer = 0 To shiftHours.Count - 1
                If shiftDays(k) = row.Cells(3).Value.ToString() AndAlso hourIsOverLapped(shiftHours(k), row.Cells(0).Value.ToString().Substring(0, 2) & row.Cells(1).Value.ToString().Substring(0, 2)) Then
                    ' Five checked columns means the weekly grid.
                    If numOfCheckedCols = 5 Then
                        MsgBox("Two of your shifts overlap, please correct this mistake and try again.", MsgBoxStyle.Critical)
                        Return False
                    Else
                        MsgBox("Two of your shifts contain overlap, please correct this mistake and try again.", MsgBoxStyle.Critical)
                        Return False
                    End If
                End If
            Next

            ' The key is the two-character start followed by the two-character end, for example
            ' "0816", which is the layout hourIsOverLapped takes apart.
            shiftHours.Add(row.Cells(0).Value.ToString().Substring(0, 2) & row.Cells(1).Value.ToString().Substring(0, 2))
            shiftDays.Add(row.Cells(3).Value.ToString())

        Next
        Return True
    End Function

    ''' <summary>
    ''' Takes two "SSEE" strings, a two-digit start followed by a two-digit end, and reports whether
    ''' the hour ranges touch. Example: "0816" and "1218" give start2 12 from 8 up to 16, so the
    ''' third test returns True; with the strings swapped, 8 is before 12 and 16 is after 12, so the
    ''' second test returns True.
    ''' </summary>
    Public Function hourIsOverLapped(hourString1 As String, hourString2 As String) As Boolean
        Dim startHour1 As Integer = hourString1.Substring(0, 2)
        Dim startHour2 As Integer = hourString2.Substring(0, 2)
        Dim endHour1 As Integer = hourString1.Substring(2)
        Dim endHour2 As Integer = hourString2.Substring(2)
        ' Shared start or shared end hours always count as overlap, even for ranges of zero
        ' length.
        If startHour1 = startHour2 Or endHour1 = endHour2 Then
            Return True
        End If
        If startHour2 < startHour1 And endHour2 > startHour1 Then
            Return True
        End If
        ' Ends are exclusive: "0812" and "1216" do not overlap, because 12 is not less than 12 and
        ' 12 does not end after 12.
        If startHour2 >= startHour1 And startHour2 < endHour1 Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Builds a new notesForm on every call and returns its printable notes for d.
    ''' </summary>
    Public Function getNotesStringForDate(d As DateTime) As String
        Dim notes As notesForm = New notesForm
        Return notes.getPrintableNotes(d)
    End Function

    ' determines whether a shift from h1 to h2 is an overnight shift
    Public Function isOverNight(h1 As Integer, h2 As Integer) As Boolean
        ' Both hours are moved onto a day that begins at 06:00, the end hour being taken back by
        ' one so it stands for the last hour worked: t1 is (h1 - 6) mod 24 and t2 is (h2 - 7) mod
        ' 24. The shift is overnight when the start falls later than that last hour, as with 16 to
        ' 08 (t1 10, t2 1); 08 to 16 gives t1 2 and t2 9, so it is not.
        Dim t1 As Integer = (h1 + 18) Mod 24
        Dim t2 As Integer = (h2 + 17) Mod 24
        Return t1 > t2
    End Function

End Class
