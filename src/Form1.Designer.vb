<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.cntPostView = New System.Windows.Forms.SplitContainer
        Me.lstPosts = New System.Windows.Forms.ListBox
        Me.lblPosts = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.MonthCalendar3 = New System.Windows.Forms.MonthCalendar
        Me.grdPostView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewComboBoxColumn25 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn26 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn27 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn28 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn29 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn30 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn31 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn32 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn33 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn34 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn35 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn36 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn37 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn38 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn39 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn40 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn41 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn42 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn43 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn44 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn45 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn46 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn47 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn48 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.cntScheduleView = New System.Windows.Forms.SplitContainer
        Me.lblCalendar = New System.Windows.Forms.Label
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.grdScheduleView = New System.Windows.Forms.DataGridView
        Me.colEmployee = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col06 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col07 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col08 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col09 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col10 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col11 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col12 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col13 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col14 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col15 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col16 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col17 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col18 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col19 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col20 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col21 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col22 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col23 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col24 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col01 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col02 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col03 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col04 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col05 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.cntEmployeeView = New System.Windows.Forms.SplitContainer
        Me.lstEmployees = New System.Windows.Forms.ListBox
        Me.lblLeftPanelTitle = New System.Windows.Forms.Label
        Me.lstScheduledEvents = New System.Windows.Forms.ListBox
        Me.lblScheduledEvents = New System.Windows.Forms.Label
        Me.lstRegularSchedule = New System.Windows.Forms.ListBox
        Me.lblRegularSchedule = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.cmdPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.cmdNotes = New System.Windows.Forms.ToolStripButton
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.Label1 = New System.Windows.Forms.Label
        Me.MonthCalendar2 = New System.Windows.Forms.MonthCalendar
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewComboBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn2 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn3 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn4 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn5 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn6 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn7 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn8 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn9 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn10 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn11 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn12 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn13 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn14 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn15 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn16 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn17 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn18 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn19 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn20 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn21 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn22 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn23 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewComboBoxColumn24 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ToolStripContainer1.BottomToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.cntPostView.Panel1.SuspendLayout()
        Me.cntPostView.Panel2.SuspendLayout()
        Me.cntPostView.SuspendLayout()
        CType(Me.grdPostView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cntScheduleView.Panel1.SuspendLayout()
        Me.cntScheduleView.Panel2.SuspendLayout()
        Me.cntScheduleView.SuspendLayout()
        CType(Me.grdScheduleView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cntEmployeeView.Panel1.SuspendLayout()
        Me.cntEmployeeView.Panel2.SuspendLayout()
        Me.cntEmployeeView.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStripContainer1
        '
        '
        'ToolStripContainer1.BottomToolStripPanel
        '
        Me.ToolStripContainer1.BottomToolStripPanel.Controls.Add(Me.StatusStrip1)
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.cntPostView)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.cntScheduleView)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.cntEmployeeView)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(1224, 672)
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.Size = New System.Drawing.Size(1224, 730)
        Me.ToolStripContainer1.TabIndex = 1
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.MenuStrip1)
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.ToolStrip1)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 0)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1224, 22)
        Me.StatusStrip1.TabIndex = 0
        '
        'lblStatus
        '
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(38, 17)
        Me.lblStatus.Text = "Ready"
        '
        'cntPostView
        '
        Me.cntPostView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cntPostView.Location = New System.Drawing.Point(465, 260)
        Me.cntPostView.Name = "cntPostView"
        '
        'cntPostView.Panel1
        '
        Me.cntPostView.Panel1.BackColor = System.Drawing.Color.White
        Me.cntPostView.Panel1.Controls.Add(Me.lstPosts)
        Me.cntPostView.Panel1.Controls.Add(Me.lblPosts)
        Me.cntPostView.Panel1.Controls.Add(Me.Label2)
        Me.cntPostView.Panel1.Controls.Add(Me.MonthCalendar3)
        '
        'cntPostView.Panel2
        '
        Me.cntPostView.Panel2.Controls.Add(Me.grdPostView)
        Me.cntPostView.Size = New System.Drawing.Size(799, 408)
        Me.cntPostView.SplitterDistance = 161
        Me.cntPostView.TabIndex = 2
        Me.cntPostView.Visible = False
        '
        'lstPosts
        '
        Me.lstPosts.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.lstPosts.FormattingEnabled = True
        Me.lstPosts.ItemHeight = 18
        Me.lstPosts.Location = New System.Drawing.Point(-1, 241)
        Me.lstPosts.Name = "lstPosts"
        Me.lstPosts.Size = New System.Drawing.Size(255, 418)
        Me.lstPosts.TabIndex = 3
        '
        'lblPosts
        '
        Me.lblPosts.BackColor = System.Drawing.Color.GhostWhite
        Me.lblPosts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPosts.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPosts.Location = New System.Drawing.Point(0, 215)
        Me.lblPosts.Name = "lblPosts"
        Me.lblPosts.Size = New System.Drawing.Size(253, 23)
        Me.lblPosts.TabIndex = 2
        Me.lblPosts.Text = "Posts"
        Me.lblPosts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.GhostWhite
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Calendar"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MonthCalendar3
        '
        Me.MonthCalendar3.Location = New System.Drawing.Point(8, 26)
        Me.MonthCalendar3.Name = "MonthCalendar3"
        Me.MonthCalendar3.TabIndex = 0
        '
        'grdPostView
        '
        Me.grdPostView.AllowUserToAddRows = False
        Me.grdPostView.AllowUserToDeleteRows = False
        Me.grdPostView.AllowUserToResizeColumns = False
        Me.grdPostView.AllowUserToResizeRows = False
        Me.grdPostView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdPostView.BackgroundColor = System.Drawing.Color.White
        Me.grdPostView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdPostView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewComboBoxColumn25, Me.DataGridViewComboBoxColumn26, Me.DataGridViewComboBoxColumn27, Me.DataGridViewComboBoxColumn28, Me.DataGridViewComboBoxColumn29, Me.DataGridViewComboBoxColumn30, Me.DataGridViewComboBoxColumn31, Me.DataGridViewComboBoxColumn32, Me.DataGridViewComboBoxColumn33, Me.DataGridViewComboBoxColumn34, Me.DataGridViewComboBoxColumn35, Me.DataGridViewComboBoxColumn36, Me.DataGridViewComboBoxColumn37, Me.DataGridViewComboBoxColumn38, Me.DataGridViewComboBoxColumn39, Me.DataGridViewComboBoxColumn40, Me.DataGridViewComboBoxColumn41, Me.DataGridViewComboBoxColumn42, Me.DataGridViewComboBoxColumn43, Me.DataGridViewComboBoxColumn44, Me.DataGridViewComboBoxColumn45, Me.DataGridViewComboBoxColumn46, Me.DataGridViewComboBoxColumn47, Me.DataGridViewComboBoxColumn48})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdPostView.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdPostView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdPostView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.grdPostView.Location = New System.Drawing.Point(0, 0)
        Me.grdPostView.Name = "grdPostView"
        Me.grdPostView.RowHeadersVisible = False
        Me.grdPostView.Size = New System.Drawing.Size(632, 406)
        Me.grdPostView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.FillWeight = 380.7108!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Employee"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewComboBoxColumn25
        '
        Me.DataGridViewComboBoxColumn25.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn25.DropDownWidth = 30
        Me.DataGridViewComboBoxColumn25.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn25.HeaderText = "06"
        Me.DataGridViewComboBoxColumn25.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn25.Name = "DataGridViewComboBoxColumn25"
        '
        'DataGridViewComboBoxColumn26
        '
        Me.DataGridViewComboBoxColumn26.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn26.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn26.HeaderText = "07"
        Me.DataGridViewComboBoxColumn26.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn26.Name = "DataGridViewComboBoxColumn26"
        '
        'DataGridViewComboBoxColumn27
        '
        Me.DataGridViewComboBoxColumn27.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn27.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn27.HeaderText = "08"
        Me.DataGridViewComboBoxColumn27.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn27.Name = "DataGridViewComboBoxColumn27"
        '
        'DataGridViewComboBoxColumn28
        '
        Me.DataGridViewComboBoxColumn28.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn28.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn28.HeaderText = "09"
        Me.DataGridViewComboBoxColumn28.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn28.Name = "DataGridViewComboBoxColumn28"
        '
        'DataGridViewComboBoxColumn29
        '
        Me.DataGridViewComboBoxColumn29.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn29.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn29.HeaderText = "10"
        Me.DataGridViewComboBoxColumn29.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn29.Name = "DataGridViewComboBoxColumn29"
        '
        'DataGridViewComboBoxColumn30
        '
        Me.DataGridViewComboBoxColumn30.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn30.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn30.HeaderText = "11"
        Me.DataGridViewComboBoxColumn30.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn30.Name = "DataGridViewComboBoxColumn30"
        '
        'DataGridViewComboBoxColumn31
        '
        Me.DataGridViewComboBoxColumn31.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn31.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn31.HeaderText = "12"
        Me.DataGridViewComboBoxColumn31.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn31.Name = "DataGridViewComboBoxColumn31"
        '
        'DataGridViewComboBoxColumn32
        '
        Me.DataGridViewComboBoxColumn32.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn32.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn32.HeaderText = "13"
        Me.DataGridViewComboBoxColumn32.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn32.Name = "DataGridViewComboBoxColumn32"
        '
        'DataGridViewComboBoxColumn33
        '
        Me.DataGridViewComboBoxColumn33.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn33.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn33.HeaderText = "14"
        Me.DataGridViewComboBoxColumn33.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn33.Name = "DataGridViewComboBoxColumn33"
        '
        'DataGridViewComboBoxColumn34
        '
        Me.DataGridViewComboBoxColumn34.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn34.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn34.HeaderText = "15"
        Me.DataGridViewComboBoxColumn34.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn34.Name = "DataGridViewComboBoxColumn34"
        '
        'DataGridViewComboBoxColumn35
        '
        Me.DataGridViewComboBoxColumn35.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn35.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn35.HeaderText = "16"
        Me.DataGridViewComboBoxColumn35.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn35.Name = "DataGridViewComboBoxColumn35"
        '
        'DataGridViewComboBoxColumn36
        '
        Me.DataGridViewComboBoxColumn36.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn36.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn36.HeaderText = "17"
        Me.DataGridViewComboBoxColumn36.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn36.Name = "DataGridViewComboBoxColumn36"
        '
        'DataGridViewComboBoxColumn37
        '
        Me.DataGridViewComboBoxColumn37.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn37.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn37.HeaderText = "18"
        Me.DataGridViewComboBoxColumn37.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn37.Name = "DataGridViewComboBoxColumn37"
        '
        'DataGridViewComboBoxColumn38
        '
        Me.DataGridViewComboBoxColumn38.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn38.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn38.HeaderText = "19"
        Me.DataGridViewComboBoxColumn38.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn38.Name = "DataGridViewComboBoxColumn38"
        '
        'DataGridViewComboBoxColumn39
        '
        Me.DataGridViewComboBoxColumn39.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn39.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn39.HeaderText = "20"
        Me.DataGridViewComboBoxColumn39.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn39.Name = "DataGridViewComboBoxColumn39"
        '
        'DataGridViewComboBoxColumn40
        '
        Me.DataGridViewComboBoxColumn40.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn40.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn40.HeaderText = "21"
        Me.DataGridViewComboBoxColumn40.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn40.Name = "DataGridViewComboBoxColumn40"
        '
        'DataGridViewComboBoxColumn41
        '
        Me.DataGridViewComboBoxColumn41.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn41.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn41.HeaderText = "22"
        Me.DataGridViewComboBoxColumn41.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn41.Name = "DataGridViewComboBoxColumn41"
        '
        'DataGridViewComboBoxColumn42
        '
        Me.DataGridViewComboBoxColumn42.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn42.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn42.HeaderText = "23"
        Me.DataGridViewComboBoxColumn42.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn42.Name = "DataGridViewComboBoxColumn42"
        '
        'DataGridViewComboBoxColumn43
        '
        Me.DataGridViewComboBoxColumn43.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn43.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn43.HeaderText = "24"
        Me.DataGridViewComboBoxColumn43.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn43.Name = "DataGridViewComboBoxColumn43"
        '
        'DataGridViewComboBoxColumn44
        '
        Me.DataGridViewComboBoxColumn44.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn44.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn44.HeaderText = "01"
        Me.DataGridViewComboBoxColumn44.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn44.Name = "DataGridViewComboBoxColumn44"
        '
        'DataGridViewComboBoxColumn45
        '
        Me.DataGridViewComboBoxColumn45.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn45.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn45.HeaderText = "02"
        Me.DataGridViewComboBoxColumn45.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn45.Name = "DataGridViewComboBoxColumn45"
        '
        'DataGridViewComboBoxColumn46
        '
        Me.DataGridViewComboBoxColumn46.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn46.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn46.HeaderText = "03"
        Me.DataGridViewComboBoxColumn46.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn46.Name = "DataGridViewComboBoxColumn46"
        '
        'DataGridViewComboBoxColumn47
        '
        Me.DataGridViewComboBoxColumn47.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn47.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn47.HeaderText = "04"
        Me.DataGridViewComboBoxColumn47.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn47.Name = "DataGridViewComboBoxColumn47"
        '
        'DataGridViewComboBoxColumn48
        '
        Me.DataGridViewComboBoxColumn48.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn48.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn48.HeaderText = "05"
        Me.DataGridViewComboBoxColumn48.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn48.Name = "DataGridViewComboBoxColumn48"
        '
        'cntScheduleView
        '
        Me.cntScheduleView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cntScheduleView.Location = New System.Drawing.Point(510, 52)
        Me.cntScheduleView.Name = "cntScheduleView"
        '
        'cntScheduleView.Panel1
        '
        Me.cntScheduleView.Panel1.BackColor = System.Drawing.Color.White
        Me.cntScheduleView.Panel1.Controls.Add(Me.lblCalendar)
        Me.cntScheduleView.Panel1.Controls.Add(Me.MonthCalendar1)
        '
        'cntScheduleView.Panel2
        '
        Me.cntScheduleView.Panel2.Controls.Add(Me.grdScheduleView)
        Me.cntScheduleView.Size = New System.Drawing.Size(1009, 407)
        Me.cntScheduleView.SplitterDistance = 244
        Me.cntScheduleView.TabIndex = 1
        Me.cntScheduleView.Visible = False
        '
        'lblCalendar
        '
        Me.lblCalendar.BackColor = System.Drawing.Color.GhostWhite
        Me.lblCalendar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCalendar.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblCalendar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar.Location = New System.Drawing.Point(0, 0)
        Me.lblCalendar.Name = "lblCalendar"
        Me.lblCalendar.Size = New System.Drawing.Size(242, 23)
        Me.lblCalendar.TabIndex = 1
        Me.lblCalendar.Text = "Calendar"
        Me.lblCalendar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.CalendarDimensions = New System.Drawing.Size(1, 3)
        Me.MonthCalendar1.Location = New System.Drawing.Point(8, 26)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 0
        '
        'grdScheduleView
        '
        Me.grdScheduleView.AllowUserToAddRows = False
        Me.grdScheduleView.AllowUserToDeleteRows = False
        Me.grdScheduleView.AllowUserToResizeColumns = False
        Me.grdScheduleView.AllowUserToResizeRows = False
        Me.grdScheduleView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdScheduleView.BackgroundColor = System.Drawing.Color.White
        Me.grdScheduleView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdScheduleView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colEmployee, Me.col06, Me.col07, Me.col08, Me.col09, Me.col10, Me.col11, Me.col12, Me.col13, Me.col14, Me.col15, Me.col16, Me.col17, Me.col18, Me.col19, Me.col20, Me.col21, Me.col22, Me.col23, Me.col24, Me.col01, Me.col02, Me.col03, Me.col04, Me.col05})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdScheduleView.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdScheduleView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdScheduleView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.grdScheduleView.Location = New System.Drawing.Point(0, 0)
        Me.grdScheduleView.Name = "grdScheduleView"
        Me.grdScheduleView.RowHeadersVisible = False
        Me.grdScheduleView.Size = New System.Drawing.Size(759, 405)
        Me.grdScheduleView.TabIndex = 0
        '
        'colEmployee
        '
        Me.colEmployee.FillWeight = 380.7108!
        Me.colEmployee.HeaderText = "Employee"
        Me.colEmployee.Name = "colEmployee"
        Me.colEmployee.ReadOnly = True
        '
        'col06
        '
        Me.col06.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col06.DropDownWidth = 30
        Me.col06.FillWeight = 88.3037!
        Me.col06.HeaderText = "06"
        Me.col06.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col06.Name = "col06"
        '
        'col07
        '
        Me.col07.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col07.FillWeight = 88.3037!
        Me.col07.HeaderText = "07"
        Me.col07.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col07.Name = "col07"
        '
        'col08
        '
        Me.col08.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col08.FillWeight = 88.3037!
        Me.col08.HeaderText = "08"
        Me.col08.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col08.Name = "col08"
        '
        'col09
        '
        Me.col09.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col09.FillWeight = 88.3037!
        Me.col09.HeaderText = "09"
        Me.col09.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col09.Name = "col09"
        '
        'col10
        '
        Me.col10.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col10.FillWeight = 88.3037!
        Me.col10.HeaderText = "10"
        Me.col10.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col10.Name = "col10"
        '
        'col11
        '
        Me.col11.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col11.FillWeight = 88.3037!
        Me.col11.HeaderText = "11"
        Me.col11.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col11.Name = "col11"
        '
        'col12
        '
        Me.col12.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col12.FillWeight = 88.3037!
        Me.col12.HeaderText = "12"
        Me.col12.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col12.Name = "col12"
        '
        'col13
        '
        Me.col13.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col13.FillWeight = 88.3037!
        Me.col13.HeaderText = "13"
        Me.col13.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col13.Name = "col13"
        '
        'col14
        '
        Me.col14.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col14.FillWeight = 88.3037!
        Me.col14.HeaderText = "14"
        Me.col14.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col14.Name = "col14"
        '
        'col15
        '
        Me.col15.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col15.FillWeight = 88.3037!
        Me.col15.HeaderText = "15"
        Me.col15.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col15.Name = "col15"
        '
        'col16
        '
        Me.col16.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col16.FillWeight = 88.3037!
        Me.col16.HeaderText = "16"
        Me.col16.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col16.Name = "col16"
        '
        'col17
        '
        Me.col17.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col17.FillWeight = 88.3037!
        Me.col17.HeaderText = "17"
        Me.col17.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col17.Name = "col17"
        '
        'col18
        '
        Me.col18.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col18.FillWeight = 88.3037!
        Me.col18.HeaderText = "18"
        Me.col18.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col18.Name = "col18"
        '
        'col19
        '
        Me.col19.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col19.FillWeight = 88.3037!
        Me.col19.HeaderText = "19"
        Me.col19.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col19.Name = "col19"
        '
        'col20
        '
        Me.col20.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col20.FillWeight = 88.3037!
        Me.col20.HeaderText = "20"
        Me.col20.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col20.Name = "col20"
        '
        'col21
        '
        Me.col21.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col21.FillWeight = 88.3037!
        Me.col21.HeaderText = "21"
        Me.col21.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col21.Name = "col21"
        '
        'col22
        '
        Me.col22.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col22.FillWeight = 88.3037!
        Me.col22.HeaderText = "22"
        Me.col22.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col22.Name = "col22"
        '
        'col23
        '
        Me.col23.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col23.FillWeight = 88.3037!
        Me.col23.HeaderText = "23"
        Me.col23.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col23.Name = "col23"
        '
        'col24
        '
        Me.col24.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col24.FillWeight = 88.3037!
        Me.col24.HeaderText = "24"
        Me.col24.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col24.Name = "col24"
        '
        'col01
        '
        Me.col01.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col01.FillWeight = 88.3037!
        Me.col01.HeaderText = "01"
        Me.col01.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col01.Name = "col01"
        '
        'col02
        '
        Me.col02.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col02.FillWeight = 88.3037!
        Me.col02.HeaderText = "02"
        Me.col02.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col02.Name = "col02"
        '
        'col03
        '
        Me.col03.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col03.FillWeight = 88.3037!
        Me.col03.HeaderText = "03"
        Me.col03.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col03.Name = "col03"
        '
        'col04
        '
        Me.col04.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col04.FillWeight = 88.3037!
        Me.col04.HeaderText = "04"
        Me.col04.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col04.Name = "col04"
        '
        'col05
        '
        Me.col05.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col05.FillWeight = 88.3037!
        Me.col05.HeaderText = "05"
        Me.col05.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.col05.Name = "col05"
        '
        'cntEmployeeView
        '
        Me.cntEmployeeView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cntEmployeeView.Location = New System.Drawing.Point(12, 3)
        Me.cntEmployeeView.Name = "cntEmployeeView"
        '
        'cntEmployeeView.Panel1
        '
        Me.cntEmployeeView.Panel1.Controls.Add(Me.lstEmployees)
        Me.cntEmployeeView.Panel1.Controls.Add(Me.lblLeftPanelTitle)
        '
        'cntEmployeeView.Panel2
        '
        Me.cntEmployeeView.Panel2.Controls.Add(Me.lstScheduledEvents)
        Me.cntEmployeeView.Panel2.Controls.Add(Me.lblScheduledEvents)
        Me.cntEmployeeView.Panel2.Controls.Add(Me.lstRegularSchedule)
        Me.cntEmployeeView.Panel2.Controls.Add(Me.lblRegularSchedule)
        Me.cntEmployeeView.Size = New System.Drawing.Size(468, 320)
        Me.cntEmployeeView.SplitterDistance = 143
        Me.cntEmployeeView.TabIndex = 0
        '
        'lstEmployees
        '
        Me.lstEmployees.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstEmployees.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstEmployees.FormattingEnabled = True
        Me.lstEmployees.ItemHeight = 18
        Me.lstEmployees.Location = New System.Drawing.Point(0, 23)
        Me.lstEmployees.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.lstEmployees.Name = "lstEmployees"
        Me.lstEmployees.Size = New System.Drawing.Size(141, 292)
        Me.lstEmployees.TabIndex = 1
        '
        'lblLeftPanelTitle
        '
        Me.lblLeftPanelTitle.BackColor = System.Drawing.Color.GhostWhite
        Me.lblLeftPanelTitle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLeftPanelTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblLeftPanelTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeftPanelTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblLeftPanelTitle.Name = "lblLeftPanelTitle"
        Me.lblLeftPanelTitle.Size = New System.Drawing.Size(141, 23)
        Me.lblLeftPanelTitle.TabIndex = 0
        Me.lblLeftPanelTitle.Text = "Employees"
        Me.lblLeftPanelTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lstScheduledEvents
        '
        Me.lstScheduledEvents.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstScheduledEvents.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstScheduledEvents.FormattingEnabled = True
        Me.lstScheduledEvents.ItemHeight = 18
        Me.lstScheduledEvents.Location = New System.Drawing.Point(0, 212)
        Me.lstScheduledEvents.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.lstScheduledEvents.Name = "lstScheduledEvents"
        Me.lstScheduledEvents.Size = New System.Drawing.Size(319, 94)
        Me.lstScheduledEvents.TabIndex = 4
        '
        'lblScheduledEvents
        '
        Me.lblScheduledEvents.BackColor = System.Drawing.Color.GhostWhite
        Me.lblScheduledEvents.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblScheduledEvents.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblScheduledEvents.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScheduledEvents.Location = New System.Drawing.Point(0, 189)
        Me.lblScheduledEvents.Name = "lblScheduledEvents"
        Me.lblScheduledEvents.Size = New System.Drawing.Size(319, 23)
        Me.lblScheduledEvents.TabIndex = 3
        Me.lblScheduledEvents.Text = "Scheduled Events"
        Me.lblScheduledEvents.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lstRegularSchedule
        '
        Me.lstRegularSchedule.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstRegularSchedule.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRegularSchedule.FormattingEnabled = True
        Me.lstRegularSchedule.ItemHeight = 18
        Me.lstRegularSchedule.Location = New System.Drawing.Point(0, 23)
        Me.lstRegularSchedule.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.lstRegularSchedule.Name = "lstRegularSchedule"
        Me.lstRegularSchedule.Size = New System.Drawing.Size(319, 166)
        Me.lstRegularSchedule.TabIndex = 2
        '
        'lblRegularSchedule
        '
        Me.lblRegularSchedule.BackColor = System.Drawing.Color.GhostWhite
        Me.lblRegularSchedule.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRegularSchedule.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblRegularSchedule.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegularSchedule.Location = New System.Drawing.Point(0, 0)
        Me.lblRegularSchedule.Name = "lblRegularSchedule"
        Me.lblRegularSchedule.Size = New System.Drawing.Size(319, 23)
        Me.lblRegularSchedule.TabIndex = 1
        Me.lblRegularSchedule.Text = "Regular Schedule"
        Me.lblRegularSchedule.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.cmdPrint, Me.ToolStripButton3, Me.cmdNotes})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1224, 36)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 1
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(82, 33)
        Me.ToolStripButton1.Text = "Employee View"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(79, 33)
        Me.ToolStripButton2.Text = "Schedule View"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'cmdPrint
        '
        Me.cmdPrint.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.cmdPrint.Image = CType(resources.GetObject("cmdPrint.Image"), System.Drawing.Image)
        Me.cmdPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(33, 33)
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Resources.Police_Car
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(57, 33)
        Me.ToolStripButton3.Text = "Post View"
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'cmdNotes
        '
        Me.cmdNotes.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.cmdNotes.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNotes.Enabled = False
        Me.cmdNotes.Image = My.Resources.Resources.edit_form
        Me.cmdNotes.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdNotes.Name = "cmdNotes"
        Me.cmdNotes.Size = New System.Drawing.Size(39, 33)
        Me.cmdNotes.Text = "Notes"
        Me.cmdNotes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(43, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.GhostWhite
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(202, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Calendar"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MonthCalendar2
        '
        Me.MonthCalendar2.CalendarDimensions = New System.Drawing.Size(1, 3)
        Me.MonthCalendar2.Location = New System.Drawing.Point(8, 26)
        Me.MonthCalendar2.Name = "MonthCalendar2"
        Me.MonthCalendar2.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewComboBoxColumn1, Me.DataGridViewComboBoxColumn2, Me.DataGridViewComboBoxColumn3, Me.DataGridViewComboBoxColumn4, Me.DataGridViewComboBoxColumn5, Me.DataGridViewComboBoxColumn6, Me.DataGridViewComboBoxColumn7, Me.DataGridViewComboBoxColumn8, Me.DataGridViewComboBoxColumn9, Me.DataGridViewComboBoxColumn10, Me.DataGridViewComboBoxColumn11, Me.DataGridViewComboBoxColumn12, Me.DataGridViewComboBoxColumn13, Me.DataGridViewComboBoxColumn14, Me.DataGridViewComboBoxColumn15, Me.DataGridViewComboBoxColumn16, Me.DataGridViewComboBoxColumn17, Me.DataGridViewComboBoxColumn18, Me.DataGridViewComboBoxColumn19, Me.DataGridViewComboBoxColumn20, Me.DataGridViewComboBoxColumn21, Me.DataGridViewComboBoxColumn22, Me.DataGridViewComboBoxColumn23, Me.DataGridViewComboBoxColumn24})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(799, 405)
        Me.DataGridView1.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.FillWeight = 380.7108!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Employee"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewComboBoxColumn1
        '
        Me.DataGridViewComboBoxColumn1.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn1.DropDownWidth = 30
        Me.DataGridViewComboBoxColumn1.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn1.HeaderText = "06"
        Me.DataGridViewComboBoxColumn1.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn1.Name = "DataGridViewComboBoxColumn1"
        '
        'DataGridViewComboBoxColumn2
        '
        Me.DataGridViewComboBoxColumn2.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn2.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn2.HeaderText = "07"
        Me.DataGridViewComboBoxColumn2.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn2.Name = "DataGridViewComboBoxColumn2"
        '
        'DataGridViewComboBoxColumn3
        '
        Me.DataGridViewComboBoxColumn3.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn3.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn3.HeaderText = "08"
        Me.DataGridViewComboBoxColumn3.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn3.Name = "DataGridViewComboBoxColumn3"
        '
        'DataGridViewComboBoxColumn4
        '
        Me.DataGridViewComboBoxColumn4.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn4.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn4.HeaderText = "09"
        Me.DataGridViewComboBoxColumn4.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn4.Name = "DataGridViewComboBoxColumn4"
        '
        'DataGridViewComboBoxColumn5
        '
        Me.DataGridViewComboBoxColumn5.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn5.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn5.HeaderText = "10"
        Me.DataGridViewComboBoxColumn5.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn5.Name = "DataGridViewComboBoxColumn5"
        '
        'DataGridViewComboBoxColumn6
        '
        Me.DataGridViewComboBoxColumn6.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn6.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn6.HeaderText = "11"
        Me.DataGridViewComboBoxColumn6.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn6.Name = "DataGridViewComboBoxColumn6"
        '
        'DataGridViewComboBoxColumn7
        '
        Me.DataGridViewComboBoxColumn7.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn7.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn7.HeaderText = "12"
        Me.DataGridViewComboBoxColumn7.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn7.Name = "DataGridViewComboBoxColumn7"
        '
        'DataGridViewComboBoxColumn8
        '
        Me.DataGridViewComboBoxColumn8.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn8.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn8.HeaderText = "13"
        Me.DataGridViewComboBoxColumn8.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn8.Name = "DataGridViewComboBoxColumn8"
        '
        'DataGridViewComboBoxColumn9
        '
        Me.DataGridViewComboBoxColumn9.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn9.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn9.HeaderText = "14"
        Me.DataGridViewComboBoxColumn9.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn9.Name = "DataGridViewComboBoxColumn9"
        '
        'DataGridViewComboBoxColumn10
        '
        Me.DataGridViewComboBoxColumn10.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn10.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn10.HeaderText = "15"
        Me.DataGridViewComboBoxColumn10.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn10.Name = "DataGridViewComboBoxColumn10"
        '
        'DataGridViewComboBoxColumn11
        '
        Me.DataGridViewComboBoxColumn11.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn11.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn11.HeaderText = "16"
        Me.DataGridViewComboBoxColumn11.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn11.Name = "DataGridViewComboBoxColumn11"
        '
        'DataGridViewComboBoxColumn12
        '
        Me.DataGridViewComboBoxColumn12.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn12.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn12.HeaderText = "17"
        Me.DataGridViewComboBoxColumn12.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn12.Name = "DataGridViewComboBoxColumn12"
        '
        'DataGridViewComboBoxColumn13
        '
        Me.DataGridViewComboBoxColumn13.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn13.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn13.HeaderText = "18"
        Me.DataGridViewComboBoxColumn13.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn13.Name = "DataGridViewComboBoxColumn13"
        '
        'DataGridViewComboBoxColumn14
        '
        Me.DataGridViewComboBoxColumn14.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn14.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn14.HeaderText = "19"
        Me.DataGridViewComboBoxColumn14.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn14.Name = "DataGridViewComboBoxColumn14"
        '
        'DataGridViewComboBoxColumn15
        '
        Me.DataGridViewComboBoxColumn15.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn15.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn15.HeaderText = "20"
        Me.DataGridViewComboBoxColumn15.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn15.Name = "DataGridViewComboBoxColumn15"
        '
        'DataGridViewComboBoxColumn16
        '
        Me.DataGridViewComboBoxColumn16.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn16.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn16.HeaderText = "21"
        Me.DataGridViewComboBoxColumn16.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn16.Name = "DataGridViewComboBoxColumn16"
        '
        'DataGridViewComboBoxColumn17
        '
        Me.DataGridViewComboBoxColumn17.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn17.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn17.HeaderText = "22"
        Me.DataGridViewComboBoxColumn17.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn17.Name = "DataGridViewComboBoxColumn17"
        '
        'DataGridViewComboBoxColumn18
        '
        Me.DataGridViewComboBoxColumn18.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn18.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn18.HeaderText = "23"
        Me.DataGridViewComboBoxColumn18.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn18.Name = "DataGridViewComboBoxColumn18"
        '
        'DataGridViewComboBoxColumn19
        '
        Me.DataGridViewComboBoxColumn19.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn19.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn19.HeaderText = "24"
        Me.DataGridViewComboBoxColumn19.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn19.Name = "DataGridViewComboBoxColumn19"
        '
        'DataGridViewComboBoxColumn20
        '
        Me.DataGridViewComboBoxColumn20.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn20.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn20.HeaderText = "01"
        Me.DataGridViewComboBoxColumn20.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn20.Name = "DataGridViewComboBoxColumn20"
        '
        'DataGridViewComboBoxColumn21
        '
        Me.DataGridViewComboBoxColumn21.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn21.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn21.HeaderText = "02"
        Me.DataGridViewComboBoxColumn21.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn21.Name = "DataGridViewComboBoxColumn21"
        '
        'DataGridViewComboBoxColumn22
        '
        Me.DataGridViewComboBoxColumn22.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn22.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn22.HeaderText = "03"
        Me.DataGridViewComboBoxColumn22.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn22.Name = "DataGridViewComboBoxColumn22"
        '
        'DataGridViewComboBoxColumn23
        '
        Me.DataGridViewComboBoxColumn23.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn23.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn23.HeaderText = "04"
        Me.DataGridViewComboBoxColumn23.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn23.Name = "DataGridViewComboBoxColumn23"
        '
        'DataGridViewComboBoxColumn24
        '
        Me.DataGridViewComboBoxColumn24.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn24.FillWeight = 88.3037!
        Me.DataGridViewComboBoxColumn24.HeaderText = "05"
        Me.DataGridViewComboBoxColumn24.Items.AddRange(New Object() {"I", "T", "V", "C", "D", "L", "O", "H", "P", "S", "A", "F", "X", "Y", "B", "Z", "G", " "})
        Me.DataGridViewComboBoxColumn24.Name = "DataGridViewComboBoxColumn24"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1224, 730)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Northfield College Patrol Schedule Management"
        Me.ToolStripContainer1.BottomToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.BottomToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.cntPostView.Panel1.ResumeLayout(False)
        Me.cntPostView.Panel2.ResumeLayout(False)
        Me.cntPostView.ResumeLayout(False)
        CType(Me.grdPostView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cntScheduleView.Panel1.ResumeLayout(False)
        Me.cntScheduleView.Panel2.ResumeLayout(False)
        Me.cntScheduleView.ResumeLayout(False)
        CType(Me.grdScheduleView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cntEmployeeView.Panel1.ResumeLayout(False)
        Me.cntEmployeeView.Panel2.ResumeLayout(False)
        Me.cntEmployeeView.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblPosts As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MonthCalendar2 As System.Windows.Forms.MonthCalendar
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn2 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn3 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn4 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn5 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn6 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn7 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn8 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn9 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn10 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn11 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn12 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn13 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn14 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn15 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn16 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn17 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn18 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn19 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn20 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn21 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn22 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn23 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn24 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn25 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn26 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn27 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn28 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn29 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn30 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn31 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn32 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn33 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn34 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn35 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn36 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn37 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn38 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn39 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn40 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn41 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn42 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn43 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn44 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn45 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn46 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn47 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn48 As System.Windows.Forms.DataGridViewComboBoxColumn
End Class
