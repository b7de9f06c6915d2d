Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What a user does with the program's windows, for tests whose call waits in a modal loop.
''' </summary>
Friend Module UserActions

    ''' <summary>
    ''' Writes the files (pairs of a path under employee/ and its lines, fields split by "|") into
    ''' a folder of the test's own and points EM at it. Returns the employee/ folder.
    ''' </summary>
    Function newDataFolder(ParamArray files() As String) As String
        Dim root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim data As String = Path.Combine(root, "employee")
        Directory.CreateDirectory(data)
        For i As Integer = 0 To files.Length - 1 Step 2
            Dim file As String = Path.Combine(data, files(i))
            Directory.CreateDirectory(Path.GetDirectoryName(file))
            IO.File.WriteAllText(file, files(i + 1).Replace("|", vbTab))
        Next
        EM = New EmployeeManager(New pathList(root))
        Return data
    End Function

    ''' <summary>
    ''' The lines of a file, fields split by "|".
    ''' </summary>
    Function linesOf(file As String) As String()
        Return IO.File.ReadAllLines(file).Select(Function(l) l.Replace(vbTab, "|")).ToArray()
    End Function

    ''' <summary>
    ''' Three employees for the week of Monday 12/14/2026: Able on Monday 08-16 at Gate A; Baker the
    ''' same, with Vacation 12-16 and a note that Monday and Training on 12/20; Cole overnight from
    ''' Monday 22:00 to Tuesday 08:00 at Gate B.
    ''' </summary>
    Function patrolWeek() As String
        Return newDataFolder("employees.lst", "Ann|Able|C1|AA|Officer" & vbLf & "Bob|Baker|C2|BB|Officer" & vbLf & "Cal|Cole|C3|CC|Sgt." & vbLf,
                             "C1/regularschedule.lst", "08:00|16:00|P|Monday|Gate A|False" & vbLf,
                             "C2/regularschedule.lst", "08:00|16:00|P|Monday|Gate A|False" & vbLf,
                             "C2/scheduledEvents.lst", "12:00|16:00|V|" & #12/14/2026#.ToShortDateString & "|N/A|Dentist|False" & vbLf & "06:00|08:00|T|" & #12/20/2026#.ToShortDateString & "|Range||False" & vbLf,
                             "C3/regularschedule.lst", "22:00|08:00|P|Monday|Gate B|True" & vbLf)
    End Function

    ''' <summary>
    ''' An hour cell of a schedule grid as the user sees it: its letter, colour and tool tip.
    ''' </summary>
    Function shown(grid As DataGridView, row As Integer, column As Integer) As String
        Dim cell As DataGridViewCell = grid(column, row)
        Return cell.Value & " " & ColorTranslator.ToHtml(cell.Style.BackColor) & " " & cell.ToolTipText
    End Function

    Private ReadOnly waiting As New List(Of Timer)

    ''' <summary>
    ''' Starts the main window, after closing what a failed test before may have left open.
    ''' </summary>
    Function startProgram() As Form1
        waiting.ForEach(Sub(t) t.Dispose())
        waiting.Clear()
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Dispose()
        Next
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Raises the control's Click event, as a mouse click on it does.
    ''' </summary>
    Sub click(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Clicks a cell of the grid.
    ''' </summary>
    Sub click(grid As DataGridView, column As Integer, row As Integer)
        grid.CurrentCell = grid(column, row)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column, row)})
    End Sub

    ''' <summary>
    ''' Once the program has opened a dialog of type T, does act on it and closes it. Call it before
    ''' the call that opens the dialog.
    ''' </summary>
    Sub whenShown(Of T As Form)(act As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        waiting.Add(timer)
        AddHandler timer.Tick, Sub()
                                   Dim f As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                   If f Is Nothing Then Return
                                   timer.Stop()
                                   act(f)
                                   f.Close()
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Answers each message box that opens with the next of the answers (OK once they run out)
    ''' and keeps its text.
    ''' </summary>
    Friend Class MessageBoxes
        Implements IDisposable
        Public ReadOnly texts As New List(Of String)
        Private ReadOnly answers As Queue(Of String)
        Private ReadOnly answered As New HashSet(Of Form)
        Private WithEvents timer As New Timer With {.Interval = 50, .Enabled = True}

        Sub New(ParamArray answers() As String)
            Me.answers = New Queue(Of String)(answers)
        End Sub

        Private Sub answer() Handles timer.Tick
            For Each box As Form In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible AndAlso Not answered.Contains(f)).ToList()
                answered.Add(box)
                ' Mono's message box paints its text; the field holds it.
                texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                Dim choice As String = If(answers.Count > 0, answers.Dequeue(), "OK")
                box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = choice).PerformClick()
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            timer.Dispose()
        End Sub
    End Class
End Module
