''' <summary>
''' Checks the posts view and the Manage Posts dialog against the week of data that patrolWeek
''' writes. The first test moves the calendar and the post selection and reads the grid's names and
''' hour cells; the second saves posts through the dialog and opens it again to see them reloaded.
''' </summary>
Public Class PostViewTests

    <Fact>
    Public Sub ADateListsItsPostsAndAPostItsEmployees()
        patrolWeek()
        Using f As Form1 = startProgram()
            ' The view is switched first, so the date change below refills lstPosts and selects
            ' its first post, Gate A.
            f.ToolStripButton3.PerformClick()
            f.MonthCalendar3.SetDate(#12/14/2026#)
            ' A function, so each call reads the grid as refilled by the latest selection.
            Dim employees = Function() (From r As DataGridViewRow In f.grdPostView.Rows Select CStr(r.Cells(0).Value)).ToArray()
            Assert.Equal({"Gate A", "Gate B", "N/A"}, f.lstPosts.Items.Cast(Of String)())
            Assert.Equal({"Officer Able (AA)", "Officer Baker (BB)"}, employees())

            ' Setting SelectedItem raises SelectedIndexChanged, which refreshes the grid for Gate
            ' B.
            f.lstPosts.SelectedItem = "Gate B"
            Assert.Equal({"Sgt. Cole (CC)"}, employees())
            ' By getColumnFromHour, column 16 is hour 21 ((21 + 42) Mod 24 + 1) and column 17 is
            ' hour 22, so Cole's shift starts at 22:00.
            Assert.Equal("  White Off Duty", shown(f.grdPostView, 0, 16))
            Assert.Equal("P #00FFCC Patrol Post: Gate B", shown(f.grdPostView, 0, 17))

            ' On Tuesday only the morning of Monday's overnight shift reaches a post.
            f.MonthCalendar3.SetDate(#12/15/2026#)
            Assert.Equal({"Gate B"}, f.lstPosts.Items.Cast(Of String)())
            Assert.Equal({"Sgt. Cole (CC)"}, employees())
            ' Columns 2 and 3 are hours 07 and 08, so the overnight shift's last hour is 07.
            Assert.Equal("P #00FFCC Patrol Post: Gate B", shown(f.grdPostView, 0, 2))
            Assert.Equal("  White Off Duty", shown(f.grdPostView, 0, 3))
        End Using
    End Sub

    <Fact>
    Public Sub PostsSavedInManagePostsAreWrittenAndShownAgain()
        Dim data As String = patrolWeek()
        Using f As Form1 = startProgram()
            f.ToolStripButton3.PerformClick()
            whenShown(Of frmManagePosts)(Sub(d)
                                             d.DataGridView1.Rows.Add("North Gate")
                                             d.DataGridView1.Rows.Add("Library")
                                             d.cmdSave.PerformClick()
                                         End Sub)
            click(f.lblPosts)
            ' The saved posts replace those of patrolWeek, in the order of the grid's rows.
            Assert.Equal({"North Gate", "Library"}, linesOf(Path.Combine(data, "posts.lst")))

            Dim shownPosts As New List(Of String)
            ' The new-entry row is left out, as it holds no post.
            whenShown(Of frmManagePosts)(Sub(d) shownPosts.AddRange(From r As DataGridViewRow In d.DataGridView1.Rows Where Not r.IsNewRow Select CStr(r.Cells(0).Value)))
            click(f.lblPosts)
            Assert.Equal({"North Gate", "Library"}, shownPosts)
        End Using
    End Sub
End Class
