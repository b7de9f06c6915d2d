' Declares the controls of a Windows Forms window as Friend WithEvents fields: a tool strip
' container, a menu strip, a tool strip and a status strip, three split containers for employee,
' schedule and post views, and printing components. Because every field is WithEvents, methods in
' the class can attach to each control's events with Handles clauses, and assigning a new object
' to a field moves those handlers to it. The schedule grid pairs one employee text column with
' twenty-four combo box columns, col01 through col24.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' A status label inside StatusStrip1; setting its Text is how a message reaches the status
    ''' bar.
    ''' </summary>
    Friend WithEvents lblStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents cntEmployeeView As System.Windows.Forms.SplitContainer
    Friend WithEvents lblLeftPanelTitle As System.Windows.Forms.Label
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents lstEmployees As System.Windows.Forms.ListBox
    Friend WithEvents lstRegularSchedule As System.Windows.Forms.ListBox
    Friend WithEvents lblRegularSchedule As System.Windows.Forms.Label
    Friend WithEvents lstScheduledEvents As System.Windows.Forms.ListBox
    Friend WithEvents lblScheduledEvents As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents cntScheduleView As System.Windows.Forms.SplitContainer
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents lblCalendar As System.Windows.Forms.Label
    ''' <summary>
    ''' Each combo box cell here must hold a value found in its column's item list, otherwise the
    ''' grid raises its DataError event when it formats or commits that cell.
    ''' </summary>
    Friend WithEvents grdScheduleView As System.Windows.Forms.DataGridView
    Friend WithEvents colEmployee As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The fields run from col06 to col24 and then col01 to col05. Source order of fields has no
    ''' effect on the grid, whose display order comes from the order the columns are added to it and
    ''' their DisplayIndex.
    ''' </summary>
    Friend WithEvents col06 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col07 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col08 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col09 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col10 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col11 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col12 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col13 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col14 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col15 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col16 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col17 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col18 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col19 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col20 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col21 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col22 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col23 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col24 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col01 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col02 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col03 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col04 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col05 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents cmdPrint As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' PrintDocument1 raises PrintPage once per page while printing, so page drawing belongs in a
    ''' handler for that event. PrintDialog1 only collects printer settings and prints nothing
    ''' itself.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Follows the pattern of cntScheduleView, with a label, a month calendar and a grid, but
    ''' grdPostView declares only one text column.
    ''' </summary>
    Friend WithEvents cntPostView As System.Windows.Forms.SplitContainer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MonthCalendar3 As System.Windows.Forms.MonthCalendar
    Friend WithEvents grdPostView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
