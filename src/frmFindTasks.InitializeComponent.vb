Imports System.Data.SqlServerCe

Partial Public Class frmFindTasks
    Inherits System.Windows.Forms.Form


#Region "Windows Form Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.TasksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaskDBDataSet = New DraroRel.TaskDBDataSet()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tpSimple = New System.Windows.Forms.TabPage()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lnkCompleted3Months = New System.Windows.Forms.LinkLabel()
        Me.lnkCompletedAll = New System.Windows.Forms.LinkLabel()
        Me.lnkCompletedMonth = New System.Windows.Forms.LinkLabel()
        Me.lnkCompletedWeek = New System.Windows.Forms.LinkLabel()
        Me.lnkDue3Months = New System.Windows.Forms.LinkLabel()
        Me.lnkDueAll = New System.Windows.Forms.LinkLabel()
        Me.lnkDueOverdue = New System.Windows.Forms.LinkLabel()
        Me.lnkDueMonth = New System.Windows.Forms.LinkLabel()
        Me.lnkDueWeek = New System.Windows.Forms.LinkLabel()
        Me.lnkPlanned3Months = New System.Windows.Forms.LinkLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lnkDurationTimeConsuming = New System.Windows.Forms.LinkLabel()
        Me.lnkPlannedAll = New System.Windows.Forms.LinkLabel()
        Me.lnkDurationBrief = New System.Windows.Forms.LinkLabel()
        Me.lnkPlannedOverdue = New System.Windows.Forms.LinkLabel()
        Me.lnkPlannedMonth = New System.Windows.Forms.LinkLabel()
        Me.lnkPlannedWeek = New System.Windows.Forms.LinkLabel()
        Me.tpAdvanced = New System.Windows.Forms.TabPage()
        Me.chkRelevanceMid = New System.Windows.Forms.CheckBox()
        Me.chkRelevanceInactive = New System.Windows.Forms.CheckBox()
        Me.chkRelevanceLong = New System.Windows.Forms.CheckBox()
        Me.chkRelevanceShort = New System.Windows.Forms.CheckBox()
        Me.chkRelevanceDue = New System.Windows.Forms.CheckBox()
        Me.chkRelevanceRepeat = New System.Windows.Forms.CheckBox()
        Me.chkRelevanceFocus = New System.Windows.Forms.CheckBox()
        Me.chkRelevance = New System.Windows.Forms.CheckBox()
        Me.chkTimeConsuming = New System.Windows.Forms.CheckBox()
        Me.chkAdded = New System.Windows.Forms.CheckBox()
        Me.dtpAddedFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.dtpAddedTo = New System.Windows.Forms.DateTimePicker()
        Me.clbCategory = New System.Windows.Forms.CheckedListBox()
        Me.cbxDurationComparison = New System.Windows.Forms.ComboBox()
        Me.chkPlanned = New System.Windows.Forms.CheckBox()
        Me.dtpPlannedFrom = New System.Windows.Forms.DateTimePicker()
        Me.nudDuration = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtpPlannedTo = New System.Windows.Forms.DateTimePicker()
        Me.chkDue = New System.Windows.Forms.CheckBox()
        Me.cbxDurationMeasurement = New System.Windows.Forms.ComboBox()
        Me.dtpDueFrom = New System.Windows.Forms.DateTimePicker()
        Me.chkDuration = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtpDueTo = New System.Windows.Forms.DateTimePicker()
        Me.chkCompleted = New System.Windows.Forms.CheckBox()
        Me.chkCategory = New System.Windows.Forms.CheckBox()
        Me.dtpCompletedFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dtpCompletedTo = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnTaskPreviewList = New System.Windows.Forms.Button()
        Me.btnTaskEdit = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lnkSimple = New System.Windows.Forms.LinkLabel()
        Me.lnkAdvanced = New System.Windows.Forms.LinkLabel()
        Me.chkNotes = New System.Windows.Forms.CheckBox()
        Me.chkContains = New System.Windows.Forms.CheckBox()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.txtContains = New System.Windows.Forms.TextBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.dgvTasks = New System.Windows.Forms.DataGridView()
        Me.dgcTaskTtl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DsplyLngStsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DoneDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CtgryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcTaskPlanDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcTaskDueDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DsplyLngPrtyTdyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.csTasks = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.csiTaskInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskImportanceHigh = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskImportanceMedium = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskImportanceLow = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskCompleted = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskInactive = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskActive = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.csiTaskPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskExcelList = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskExcelRows = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.csiTaskDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblGridTasks = New System.Windows.Forms.Label()
        Me.TasksCategoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TasksTableAdapter = New DraroRel.TaskDBDataSetTableAdapters.TasksTableAdapter()
        Me.TasksCategoriesTableAdapter = New DraroRel.TaskDBDataSetTableAdapters.TasksCategoriesTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TasksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.tpSimple.SuspendLayout()
        Me.tpAdvanced.SuspendLayout()
        CType(Me.nudDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.csTasks.SuspendLayout()
        CType(Me.TasksCategoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnTaskPreviewList)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnTaskEdit)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.dgvTasks)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblGridTasks)
        Me.SplitContainer1.Size = New System.Drawing.Size(767, 766)
        Me.SplitContainer1.SplitterDistance = 225
        Me.SplitContainer1.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.tpSimple)
        Me.TabControl1.Controls.Add(Me.tpAdvanced)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(221, 762)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(213, 733)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Info"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.GroupBox4.Controls.Add(Me.txtTitle)
        Me.GroupBox4.Controls.Add(Me.txtDescription)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 100)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(206, 806)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Details"
        '
        'txtTitle
        '
        Me.txtTitle.BackColor = System.Drawing.SystemColors.Control
        Me.txtTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Ttl", True))
        Me.txtTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtTitle.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtTitle.Location = New System.Drawing.Point(3, 16)
        Me.txtTitle.MaxLength = 150
        Me.txtTitle.Multiline = True
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ReadOnly = True
        Me.txtTitle.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTitle.Size = New System.Drawing.Size(200, 40)
        Me.txtTitle.TabIndex = 0
        Me.txtTitle.TabStop = False
        '
        'TasksBindingSource
        '
        Me.TasksBindingSource.DataMember = "Tasks"
        Me.TasksBindingSource.DataSource = Me.TaskDBDataSet
        '
        'TaskDBDataSet
        '
        Me.TaskDBDataSet.DataSetName = "TaskDBDataSet"
        Me.TaskDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtDescription
        '
        Me.txtDescription.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtDescription.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescription.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Nts", True))
        Me.txtDescription.Location = New System.Drawing.Point(3, 70)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(200, 695)
        Me.txtDescription.TabIndex = 1
        Me.txtDescription.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(166, 88)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Objective"
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 67)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Search for tasks by entering criteria so you can edit or print them."
        '
        'tpSimple
        '
        Me.tpSimple.AutoScroll = True
        Me.tpSimple.Controls.Add(Me.Label10)
        Me.tpSimple.Controls.Add(Me.lnkCompleted3Months)
        Me.tpSimple.Controls.Add(Me.lnkCompletedAll)
        Me.tpSimple.Controls.Add(Me.lnkCompletedMonth)
        Me.tpSimple.Controls.Add(Me.lnkCompletedWeek)
        Me.tpSimple.Controls.Add(Me.lnkDue3Months)
        Me.tpSimple.Controls.Add(Me.lnkDueAll)
        Me.tpSimple.Controls.Add(Me.lnkDueOverdue)
        Me.tpSimple.Controls.Add(Me.lnkDueMonth)
        Me.tpSimple.Controls.Add(Me.lnkDueWeek)
        Me.tpSimple.Controls.Add(Me.lnkPlanned3Months)
        Me.tpSimple.Controls.Add(Me.Label8)
        Me.tpSimple.Controls.Add(Me.Label4)
        Me.tpSimple.Controls.Add(Me.Label3)
        Me.tpSimple.Controls.Add(Me.lnkDurationTimeConsuming)
        Me.tpSimple.Controls.Add(Me.lnkPlannedAll)
        Me.tpSimple.Controls.Add(Me.lnkDurationBrief)
        Me.tpSimple.Controls.Add(Me.lnkPlannedOverdue)
        Me.tpSimple.Controls.Add(Me.lnkPlannedMonth)
        Me.tpSimple.Controls.Add(Me.lnkPlannedWeek)
        Me.tpSimple.Location = New System.Drawing.Point(4, 22)
        Me.tpSimple.Name = "tpSimple"
        Me.tpSimple.Padding = New System.Windows.Forms.Padding(3, 25, 3, 3)
        Me.tpSimple.Size = New System.Drawing.Size(213, 736)
        Me.tpSimple.TabIndex = 2
        Me.tpSimple.Text = "Simple"
        Me.tpSimple.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 328)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 16)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Duration"
        '
        'lnkCompleted3Months
        '
        Me.lnkCompleted3Months.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lnkCompleted3Months.AutoSize = True
        Me.lnkCompleted3Months.Location = New System.Drawing.Point(31, 285)
        Me.lnkCompleted3Months.Name = "lnkCompleted3Months"
        Me.lnkCompleted3Months.Size = New System.Drawing.Size(139, 16)
        Me.lnkCompleted3Months.TabIndex = 15
        Me.lnkCompleted3Months.TabStop = True
        Me.lnkCompleted3Months.Text = "Within past 3 months"
        '
        'lnkCompletedAll
        '
        Me.lnkCompletedAll.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lnkCompletedAll.AutoSize = True
        Me.lnkCompletedAll.Location = New System.Drawing.Point(30, 301)
        Me.lnkCompletedAll.Name = "lnkCompletedAll"
        Me.lnkCompletedAll.Size = New System.Drawing.Size(26, 16)
        Me.lnkCompletedAll.TabIndex = 16
        Me.lnkCompletedAll.TabStop = True
        Me.lnkCompletedAll.Text = "All"
        '
        'lnkCompletedMonth
        '
        Me.lnkCompletedMonth.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lnkCompletedMonth.AutoSize = True
        Me.lnkCompletedMonth.Location = New System.Drawing.Point(31, 269)
        Me.lnkCompletedMonth.Name = "lnkCompletedMonth"
        Me.lnkCompletedMonth.Size = New System.Drawing.Size(132, 16)
        Me.lnkCompletedMonth.TabIndex = 14
        Me.lnkCompletedMonth.TabStop = True
        Me.lnkCompletedMonth.Text = "Within past 1 month"
        '
        'lnkCompletedWeek
        '
        Me.lnkCompletedWeek.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lnkCompletedWeek.AutoSize = True
        Me.lnkCompletedWeek.Location = New System.Drawing.Point(31, 254)
        Me.lnkCompletedWeek.Name = "lnkCompletedWeek"
        Me.lnkCompletedWeek.Size = New System.Drawing.Size(122, 16)
        Me.lnkCompletedWeek.TabIndex = 13
        Me.lnkCompletedWeek.TabStop = True
        Me.lnkCompletedWeek.Text = "Within past 1 week"
        '
        'lnkDue3Months
        '
        Me.lnkDue3Months.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lnkDue3Months.AutoSize = True
        Me.lnkDue3Months.Location = New System.Drawing.Point(30, 176)
        Me.lnkDue3Months.Name = "lnkDue3Months"
        Me.lnkDue3Months.Size = New System.Drawing.Size(110, 16)
        Me.lnkDue3Months.TabIndex = 9
        Me.lnkDue3Months.TabStop = True
        Me.lnkDue3Months.Text = "Within 3 months"
        '
        'lnkDueAll
        '
        Me.lnkDueAll.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lnkDueAll.AutoSize = True
        Me.lnkDueAll.Location = New System.Drawing.Point(30, 208)
        Me.lnkDueAll.Name = "lnkDueAll"
        Me.lnkDueAll.Size = New System.Drawing.Size(26, 16)
        Me.lnkDueAll.TabIndex = 11
        Me.lnkDueAll.TabStop = True
        Me.lnkDueAll.Text = "All"
        '
        'lnkDueOverdue
        '
        Me.lnkDueOverdue.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lnkDueOverdue.AutoSize = True
        Me.lnkDueOverdue.Location = New System.Drawing.Point(30, 192)
        Me.lnkDueOverdue.Name = "lnkDueOverdue"
        Me.lnkDueOverdue.Size = New System.Drawing.Size(61, 16)
        Me.lnkDueOverdue.TabIndex = 10
        Me.lnkDueOverdue.TabStop = True
        Me.lnkDueOverdue.Text = "Overdue"
        '
        'lnkDueMonth
        '
        Me.lnkDueMonth.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lnkDueMonth.AutoSize = True
        Me.lnkDueMonth.Location = New System.Drawing.Point(30, 160)
        Me.lnkDueMonth.Name = "lnkDueMonth"
        Me.lnkDueMonth.Size = New System.Drawing.Size(103, 16)
        Me.lnkDueMonth.TabIndex = 8
        Me.lnkDueMonth.TabStop = True
        Me.lnkDueMonth.Text = "Within 1 month"
        '
        'lnkDueWeek
        '
        Me.lnkDueWeek.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lnkDueWeek.AutoSize = True
        Me.lnkDueWeek.Location = New System.Drawing.Point(30, 145)
        Me.lnkDueWeek.Name = "lnkDueWeek"
        Me.lnkDueWeek.Size = New System.Drawing.Size(93, 16)
        Me.lnkDueWeek.TabIndex = 7
        Me.lnkDueWeek.TabStop = True
        Me.lnkDueWeek.Text = "Within 1 week"
        '
        'lnkPlanned3Months
        '
        Me.lnkPlanned3Months.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lnkPlanned3Months.AutoSize = True
        Me.lnkPlanned3Months.Location = New System.Drawing.Point(31, 72)
        Me.lnkPlanned3Months.Name = "lnkPlanned3Months"
        Me.lnkPlanned3Months.Size = New System.Drawing.Size(110, 16)
        Me.lnkPlanned3Months.TabIndex = 3
        Me.lnkPlanned3Months.TabStop = True
        Me.lnkPlanned3Months.Text = "Within 3 months"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 238)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 16)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Completed"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Due"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Planned"
        '
        'lnkDurationTimeConsuming
        '
        Me.lnkDurationTimeConsuming.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lnkDurationTimeConsuming.AutoSize = True
        Me.lnkDurationTimeConsuming.Location = New System.Drawing.Point(30, 360)
        Me.lnkDurationTimeConsuming.Name = "lnkDurationTimeConsuming"
        Me.lnkDurationTimeConsuming.Size = New System.Drawing.Size(112, 16)
        Me.lnkDurationTimeConsuming.TabIndex = 19
        Me.lnkDurationTimeConsuming.TabStop = True
        Me.lnkDurationTimeConsuming.Text = "Time-consuming"
        '
        'lnkPlannedAll
        '
        Me.lnkPlannedAll.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lnkPlannedAll.AutoSize = True
        Me.lnkPlannedAll.Location = New System.Drawing.Point(31, 104)
        Me.lnkPlannedAll.Name = "lnkPlannedAll"
        Me.lnkPlannedAll.Size = New System.Drawing.Size(26, 16)
        Me.lnkPlannedAll.TabIndex = 5
        Me.lnkPlannedAll.TabStop = True
        Me.lnkPlannedAll.Text = "All"
        '
        'lnkDurationBrief
        '
        Me.lnkDurationBrief.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lnkDurationBrief.AutoSize = True
        Me.lnkDurationBrief.Location = New System.Drawing.Point(30, 344)
        Me.lnkDurationBrief.Name = "lnkDurationBrief"
        Me.lnkDurationBrief.Size = New System.Drawing.Size(37, 16)
        Me.lnkDurationBrief.TabIndex = 18
        Me.lnkDurationBrief.TabStop = True
        Me.lnkDurationBrief.Text = "Brief"
        '
        'lnkPlannedOverdue
        '
        Me.lnkPlannedOverdue.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lnkPlannedOverdue.AutoSize = True
        Me.lnkPlannedOverdue.Location = New System.Drawing.Point(31, 88)
        Me.lnkPlannedOverdue.Name = "lnkPlannedOverdue"
        Me.lnkPlannedOverdue.Size = New System.Drawing.Size(61, 16)
        Me.lnkPlannedOverdue.TabIndex = 4
        Me.lnkPlannedOverdue.TabStop = True
        Me.lnkPlannedOverdue.Text = "Overdue"
        '
        'lnkPlannedMonth
        '
        Me.lnkPlannedMonth.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lnkPlannedMonth.AutoSize = True
        Me.lnkPlannedMonth.Location = New System.Drawing.Point(31, 56)
        Me.lnkPlannedMonth.Name = "lnkPlannedMonth"
        Me.lnkPlannedMonth.Size = New System.Drawing.Size(103, 16)
        Me.lnkPlannedMonth.TabIndex = 2
        Me.lnkPlannedMonth.TabStop = True
        Me.lnkPlannedMonth.Text = "Within 1 month"
        '
        'lnkPlannedWeek
        '
        Me.lnkPlannedWeek.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lnkPlannedWeek.AutoSize = True
        Me.lnkPlannedWeek.Location = New System.Drawing.Point(31, 41)
        Me.lnkPlannedWeek.Name = "lnkPlannedWeek"
        Me.lnkPlannedWeek.Size = New System.Drawing.Size(93, 16)
        Me.lnkPlannedWeek.TabIndex = 1
        Me.lnkPlannedWeek.TabStop = True
        Me.lnkPlannedWeek.Text = "Within 1 week"
        '
        'tpAdvanced
        '
        Me.tpAdvanced.AutoScroll = True
        Me.tpAdvanced.Controls.Add(Me.chkRelevanceMid)
        Me.tpAdvanced.Controls.Add(Me.chkRelevanceInactive)
        Me.tpAdvanced.Controls.Add(Me.chkRelevanceLong)
        Me.tpAdvanced.Controls.Add(Me.chkRelevanceShort)
        Me.tpAdvanced.Controls.Add(Me.chkRelevanceDue)
        Me.tpAdvanced.Controls.Add(Me.chkRelevanceRepeat)
        Me.tpAdvanced.Controls.Add(Me.chkRelevanceFocus)
        Me.tpAdvanced.Controls.Add(Me.chkRelevance)
        Me.tpAdvanced.Controls.Add(Me.chkTimeConsuming)
        Me.tpAdvanced.Controls.Add(Me.chkAdded)
        Me.tpAdvanced.Controls.Add(Me.dtpAddedFrom)
        Me.tpAdvanced.Controls.Add(Me.Label11)
        Me.tpAdvanced.Controls.Add(Me.dtpAddedTo)
        Me.tpAdvanced.Controls.Add(Me.clbCategory)
        Me.tpAdvanced.Controls.Add(Me.cbxDurationComparison)
        Me.tpAdvanced.Controls.Add(Me.chkPlanned)
        Me.tpAdvanced.Controls.Add(Me.dtpPlannedFrom)
        Me.tpAdvanced.Controls.Add(Me.nudDuration)
        Me.tpAdvanced.Controls.Add(Me.Label5)
        Me.tpAdvanced.Controls.Add(Me.dtpPlannedTo)
        Me.tpAdvanced.Controls.Add(Me.chkDue)
        Me.tpAdvanced.Controls.Add(Me.cbxDurationMeasurement)
        Me.tpAdvanced.Controls.Add(Me.dtpDueFrom)
        Me.tpAdvanced.Controls.Add(Me.chkDuration)
        Me.tpAdvanced.Controls.Add(Me.Label6)
        Me.tpAdvanced.Controls.Add(Me.dtpDueTo)
        Me.tpAdvanced.Controls.Add(Me.chkCompleted)
        Me.tpAdvanced.Controls.Add(Me.chkCategory)
        Me.tpAdvanced.Controls.Add(Me.dtpCompletedFrom)
        Me.tpAdvanced.Controls.Add(Me.Label9)
        Me.tpAdvanced.Controls.Add(Me.dtpCompletedTo)
        Me.tpAdvanced.Location = New System.Drawing.Point(4, 22)
        Me.tpAdvanced.Name = "tpAdvanced"
        Me.tpAdvanced.Padding = New System.Windows.Forms.Padding(3, 25, 3, 3)
        Me.tpAdvanced.Size = New System.Drawing.Size(213, 736)
        Me.tpAdvanced.TabIndex = 1
        Me.tpAdvanced.Text = "Advanced"
        Me.tpAdvanced.UseVisualStyleBackColor = True
        '
        'chkRelevanceMid
        '
        Me.chkRelevanceMid.AutoSize = True
        Me.chkRelevanceMid.Location = New System.Drawing.Point(25, 319)
        Me.chkRelevanceMid.Name = "chkRelevanceMid"
        Me.chkRelevanceMid.Size = New System.Drawing.Size(66, 17)
        Me.chkRelevanceMid.TabIndex = 21
        Me.chkRelevanceMid.Text = "Mid term"
        Me.chkRelevanceMid.UseVisualStyleBackColor = True
        '
        'chkRelevanceInactive
        '
        Me.chkRelevanceInactive.AutoSize = True
        Me.chkRelevanceInactive.Location = New System.Drawing.Point(25, 345)
        Me.chkRelevanceInactive.Name = "chkRelevanceInactive"
        Me.chkRelevanceInactive.Size = New System.Drawing.Size(64, 17)
        Me.chkRelevanceInactive.TabIndex = 23
        Me.chkRelevanceInactive.Text = "Inactive"
        Me.chkRelevanceInactive.UseVisualStyleBackColor = True
        '
        'chkRelevanceLong
        '
        Me.chkRelevanceLong.AutoSize = True
        Me.chkRelevanceLong.Location = New System.Drawing.Point(116, 319)
        Me.chkRelevanceLong.Name = "chkRelevanceLong"
        Me.chkRelevanceLong.Size = New System.Drawing.Size(73, 17)
        Me.chkRelevanceLong.TabIndex = 22
        Me.chkRelevanceLong.Text = "Long term"
        Me.chkRelevanceLong.UseVisualStyleBackColor = True
        '
        'chkRelevanceShort
        '
        Me.chkRelevanceShort.AutoSize = True
        Me.chkRelevanceShort.Location = New System.Drawing.Point(116, 293)
        Me.chkRelevanceShort.Name = "chkRelevanceShort"
        Me.chkRelevanceShort.Size = New System.Drawing.Size(74, 17)
        Me.chkRelevanceShort.TabIndex = 20
        Me.chkRelevanceShort.Text = "Short term"
        Me.chkRelevanceShort.UseVisualStyleBackColor = True
        '
        'chkRelevanceDue
        '
        Me.chkRelevanceDue.AutoSize = True
        Me.chkRelevanceDue.Location = New System.Drawing.Point(25, 293)
        Me.chkRelevanceDue.Name = "chkRelevanceDue"
        Me.chkRelevanceDue.Size = New System.Drawing.Size(46, 17)
        Me.chkRelevanceDue.TabIndex = 19
        Me.chkRelevanceDue.Text = "Due"
        Me.chkRelevanceDue.UseVisualStyleBackColor = True
        '
        'chkRelevanceRepeat
        '
        Me.chkRelevanceRepeat.AutoSize = True
        Me.chkRelevanceRepeat.Location = New System.Drawing.Point(116, 267)
        Me.chkRelevanceRepeat.Name = "chkRelevanceRepeat"
        Me.chkRelevanceRepeat.Size = New System.Drawing.Size(61, 17)
        Me.chkRelevanceRepeat.TabIndex = 18
        Me.chkRelevanceRepeat.Text = "Repeat"
        Me.chkRelevanceRepeat.UseVisualStyleBackColor = True
        '
        'chkRelevanceFocus
        '
        Me.chkRelevanceFocus.AutoSize = True
        Me.chkRelevanceFocus.Location = New System.Drawing.Point(25, 267)
        Me.chkRelevanceFocus.Name = "chkRelevanceFocus"
        Me.chkRelevanceFocus.Size = New System.Drawing.Size(55, 17)
        Me.chkRelevanceFocus.TabIndex = 17
        Me.chkRelevanceFocus.Text = "Focus"
        Me.chkRelevanceFocus.UseVisualStyleBackColor = True
        '
        'chkRelevance
        '
        Me.chkRelevance.AutoSize = True
        Me.chkRelevance.Location = New System.Drawing.Point(6, 241)
        Me.chkRelevance.Name = "chkRelevance"
        Me.chkRelevance.Size = New System.Drawing.Size(81, 17)
        Me.chkRelevance.TabIndex = 16
        Me.chkRelevance.Text = "Relevance:"
        Me.chkRelevance.UseVisualStyleBackColor = True
        '
        'chkTimeConsuming
        '
        Me.chkTimeConsuming.AutoSize = True
        Me.chkTimeConsuming.Location = New System.Drawing.Point(6, 559)
        Me.chkTimeConsuming.Name = "chkTimeConsuming"
        Me.chkTimeConsuming.Size = New System.Drawing.Size(103, 17)
        Me.chkTimeConsuming.TabIndex = 30
        Me.chkTimeConsuming.Text = "Time consuming"
        Me.chkTimeConsuming.UseVisualStyleBackColor = True
        '
        'chkAdded
        '
        Me.chkAdded.AutoSize = True
        Me.chkAdded.Location = New System.Drawing.Point(6, 187)
        Me.chkAdded.Name = "chkAdded"
        Me.chkAdded.Size = New System.Drawing.Size(60, 17)
        Me.chkAdded.TabIndex = 12
        Me.chkAdded.Text = "Added:"
        Me.chkAdded.UseVisualStyleBackColor = True
        '
        'dtpAddedFrom
        '
        Me.dtpAddedFrom.Checked = False
        Me.dtpAddedFrom.CustomFormat = "M/d"
        Me.dtpAddedFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAddedFrom.Location = New System.Drawing.Point(6, 213)
        Me.dtpAddedFrom.Name = "dtpAddedFrom"
        Me.dtpAddedFrom.ShowCheckBox = True
        Me.dtpAddedFrom.Size = New System.Drawing.Size(85, 22)
        Me.dtpAddedFrom.TabIndex = 13
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(97, 216)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 16)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "-"
        '
        'dtpAddedTo
        '
        Me.dtpAddedTo.Checked = False
        Me.dtpAddedTo.CustomFormat = "M/d"
        Me.dtpAddedTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAddedTo.Location = New System.Drawing.Point(116, 213)
        Me.dtpAddedTo.Name = "dtpAddedTo"
        Me.dtpAddedTo.ShowCheckBox = True
        Me.dtpAddedTo.Size = New System.Drawing.Size(85, 22)
        Me.dtpAddedTo.TabIndex = 15
        '
        'clbCategory
        '
        Me.clbCategory.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.clbCategory.CheckOnClick = True
        Me.clbCategory.FormattingEnabled = True
        Me.clbCategory.Location = New System.Drawing.Point(6, 397)
        Me.clbCategory.Name = "clbCategory"
        Me.clbCategory.Size = New System.Drawing.Size(201, 72)
        Me.clbCategory.TabIndex = 25
        '
        'cbxDurationComparison
        '
        Me.cbxDurationComparison.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.cbxDurationComparison.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxDurationComparison.FormattingEnabled = True
        Me.cbxDurationComparison.Items.AddRange(New Object() {"Less than or equal to", "Greater than or equal to", "Less than", "Greater than", "Equal to"})
        Me.cbxDurationComparison.Location = New System.Drawing.Point(6, 501)
        Me.cbxDurationComparison.Name = "cbxDurationComparison"
        Me.cbxDurationComparison.Size = New System.Drawing.Size(201, 24)
        Me.cbxDurationComparison.TabIndex = 27
        '
        'chkPlanned
        '
        Me.chkPlanned.AutoSize = True
        Me.chkPlanned.Location = New System.Drawing.Point(6, 28)
        Me.chkPlanned.Name = "chkPlanned"
        Me.chkPlanned.Size = New System.Drawing.Size(68, 17)
        Me.chkPlanned.TabIndex = 0
        Me.chkPlanned.Text = "Planned:"
        Me.chkPlanned.UseVisualStyleBackColor = True
        '
        'dtpPlannedFrom
        '
        Me.dtpPlannedFrom.Checked = False
        Me.dtpPlannedFrom.CustomFormat = "M/d"
        Me.dtpPlannedFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPlannedFrom.Location = New System.Drawing.Point(6, 51)
        Me.dtpPlannedFrom.Name = "dtpPlannedFrom"
        Me.dtpPlannedFrom.ShowCheckBox = True
        Me.dtpPlannedFrom.Size = New System.Drawing.Size(85, 22)
        Me.dtpPlannedFrom.TabIndex = 1
        '
        'nudDuration
        '
        Me.nudDuration.Increment = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudDuration.Location = New System.Drawing.Point(6, 531)
        Me.nudDuration.Name = "nudDuration"
        Me.nudDuration.Size = New System.Drawing.Size(50, 22)
        Me.nudDuration.TabIndex = 28
        Me.nudDuration.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(97, 54)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 16)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "-"
        '
        'dtpPlannedTo
        '
        Me.dtpPlannedTo.Checked = False
        Me.dtpPlannedTo.CustomFormat = "M/d"
        Me.dtpPlannedTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPlannedTo.Location = New System.Drawing.Point(116, 51)
        Me.dtpPlannedTo.Name = "dtpPlannedTo"
        Me.dtpPlannedTo.ShowCheckBox = True
        Me.dtpPlannedTo.Size = New System.Drawing.Size(85, 22)
        Me.dtpPlannedTo.TabIndex = 3
        '
        'chkDue
        '
        Me.chkDue.AutoSize = True
        Me.chkDue.Location = New System.Drawing.Point(6, 79)
        Me.chkDue.Name = "chkDue"
        Me.chkDue.Size = New System.Drawing.Size(49, 17)
        Me.chkDue.TabIndex = 4
        Me.chkDue.Text = "Due:"
        Me.chkDue.UseVisualStyleBackColor = True
        '
        'cbxDurationMeasurement
        '
        Me.cbxDurationMeasurement.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.cbxDurationMeasurement.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxDurationMeasurement.FormattingEnabled = True
        Me.cbxDurationMeasurement.Items.AddRange(New Object() {"Minutes", "Hours"})
        Me.cbxDurationMeasurement.Location = New System.Drawing.Point(62, 531)
        Me.cbxDurationMeasurement.Name = "cbxDurationMeasurement"
        Me.cbxDurationMeasurement.Size = New System.Drawing.Size(145, 24)
        Me.cbxDurationMeasurement.TabIndex = 29
        '
        'dtpDueFrom
        '
        Me.dtpDueFrom.Checked = False
        Me.dtpDueFrom.CustomFormat = "M/d"
        Me.dtpDueFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDueFrom.Location = New System.Drawing.Point(6, 105)
        Me.dtpDueFrom.Name = "dtpDueFrom"
        Me.dtpDueFrom.ShowCheckBox = True
        Me.dtpDueFrom.Size = New System.Drawing.Size(85, 22)
        Me.dtpDueFrom.TabIndex = 5
        '
        'chkDuration
        '
        Me.chkDuration.AutoSize = True
        Me.chkDuration.Location = New System.Drawing.Point(6, 475)
        Me.chkDuration.Name = "chkDuration"
        Me.chkDuration.Size = New System.Drawing.Size(69, 17)
        Me.chkDuration.TabIndex = 26
        Me.chkDuration.Text = "Duration:"
        Me.chkDuration.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(97, 108)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "-"
        '
        'dtpDueTo
        '
        Me.dtpDueTo.Checked = False
        Me.dtpDueTo.CustomFormat = "M/d"
        Me.dtpDueTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDueTo.Location = New System.Drawing.Point(116, 105)
        Me.dtpDueTo.Name = "dtpDueTo"
        Me.dtpDueTo.ShowCheckBox = True
        Me.dtpDueTo.Size = New System.Drawing.Size(85, 22)
        Me.dtpDueTo.TabIndex = 7
        '
        'chkCompleted
        '
        Me.chkCompleted.AutoSize = True
        Me.chkCompleted.Location = New System.Drawing.Point(6, 133)
        Me.chkCompleted.Name = "chkCompleted"
        Me.chkCompleted.Size = New System.Drawing.Size(79, 17)
        Me.chkCompleted.TabIndex = 8
        Me.chkCompleted.Text = "Completed:"
        Me.chkCompleted.UseVisualStyleBackColor = True
        '
        'chkCategory
        '
        Me.chkCategory.AutoSize = True
        Me.chkCategory.Location = New System.Drawing.Point(6, 371)
        Me.chkCategory.Name = "chkCategory"
        Me.chkCategory.Size = New System.Drawing.Size(71, 17)
        Me.chkCategory.TabIndex = 24
        Me.chkCategory.Text = "Category:"
        Me.chkCategory.UseVisualStyleBackColor = True
        '
        'dtpCompletedFrom
        '
        Me.dtpCompletedFrom.Checked = False
        Me.dtpCompletedFrom.CustomFormat = "M/d"
        Me.dtpCompletedFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCompletedFrom.Location = New System.Drawing.Point(6, 159)
        Me.dtpCompletedFrom.Name = "dtpCompletedFrom"
        Me.dtpCompletedFrom.ShowCheckBox = True
        Me.dtpCompletedFrom.Size = New System.Drawing.Size(85, 22)
        Me.dtpCompletedFrom.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(97, 162)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 16)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "-"
        '
        'dtpCompletedTo
        '
        Me.dtpCompletedTo.Checked = False
        Me.dtpCompletedTo.CustomFormat = "M/d"
        Me.dtpCompletedTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCompletedTo.Location = New System.Drawing.Point(116, 159)
        Me.dtpCompletedTo.Name = "dtpCompletedTo"
        Me.dtpCompletedTo.ShowCheckBox = True
        Me.dtpCompletedTo.Size = New System.Drawing.Size(85, 22)
        Me.dtpCompletedTo.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Find Tasks"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 35)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(518, 64)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Instructions"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(149, 32)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "1. Enter criteria below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Click Search."
        '
        'btnTaskPreviewList
        '
        Me.btnTaskPreviewList.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnTaskPreviewList.Location = New System.Drawing.Point(449, 276)
        Me.btnTaskPreviewList.Name = "btnTaskPreviewList"
        Me.btnTaskPreviewList.Size = New System.Drawing.Size(75, 23)
        Me.btnTaskPreviewList.TabIndex = 6
        Me.btnTaskPreviewList.Text = "Print list"
        Me.btnTaskPreviewList.UseVisualStyleBackColor = True
        '
        'btnTaskEdit
        '
        Me.btnTaskEdit.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnTaskEdit.Location = New System.Drawing.Point(449, 247)
        Me.btnTaskEdit.Name = "btnTaskEdit"
        Me.btnTaskEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnTaskEdit.TabIndex = 5
        Me.btnTaskEdit.Text = "Edit"
        Me.ToolTip1.SetToolTip(Me.btnTaskEdit, "Edit: Change details of task" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Print list: View list in printable form")
        Me.btnTaskEdit.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.GroupBox2.Controls.Add(Me.lnkSimple)
        Me.GroupBox2.Controls.Add(Me.lnkAdvanced)
        Me.GroupBox2.Controls.Add(Me.chkNotes)
        Me.GroupBox2.Controls.Add(Me.chkContains)
        Me.GroupBox2.Controls.Add(Me.btnClear)
        Me.GroupBox2.Controls.Add(Me.txtContains)
        Me.GroupBox2.Controls.Add(Me.btnSearch)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 105)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(518, 95)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Criteria"
        '
        'lnkSimple
        '
        Me.lnkSimple.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lnkSimple.AutoSize = True
        Me.lnkSimple.Location = New System.Drawing.Point(385, 23)
        Me.lnkSimple.Name = "lnkSimple"
        Me.lnkSimple.Size = New System.Drawing.Size(50, 16)
        Me.lnkSimple.TabIndex = 5
        Me.lnkSimple.TabStop = True
        Me.lnkSimple.Text = "Simple"
        '
        'lnkAdvanced
        '
        Me.lnkAdvanced.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lnkAdvanced.AutoSize = True
        Me.lnkAdvanced.Location = New System.Drawing.Point(441, 23)
        Me.lnkAdvanced.Name = "lnkAdvanced"
        Me.lnkAdvanced.Size = New System.Drawing.Size(71, 16)
        Me.lnkAdvanced.TabIndex = 6
        Me.lnkAdvanced.TabStop = True
        Me.lnkAdvanced.Text = "Advanced"
        '
        'chkNotes
        '
        Me.chkNotes.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkNotes.AutoSize = True
        Me.chkNotes.Location = New System.Drawing.Point(268, 22)
        Me.chkNotes.Name = "chkNotes"
        Me.chkNotes.Size = New System.Drawing.Size(111, 17)
        Me.chkNotes.TabIndex = 4
        Me.chkNotes.Text = "Search notes also"
        Me.chkNotes.UseVisualStyleBackColor = True
        '
        'chkContains
        '
        Me.chkContains.AutoSize = True
        Me.chkContains.Location = New System.Drawing.Point(87, 24)
        Me.chkContains.Name = "chkContains"
        Me.chkContains.Size = New System.Drawing.Size(70, 17)
        Me.chkContains.TabIndex = 2
        Me.chkContains.Text = "Contains:"
        Me.chkContains.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClear.Location = New System.Drawing.Point(6, 50)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 1
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'txtContains
        '
        Me.txtContains.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtContains.Location = New System.Drawing.Point(191, 21)
        Me.txtContains.Name = "txtContains"
        Me.txtContains.Size = New System.Drawing.Size(48, 22)
        Me.txtContains.TabIndex = 3
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(6, 21)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 0
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'dgvTasks
        '
        Me.dgvTasks.AllowUserToAddRows = False
        Me.dgvTasks.AllowUserToOrderColumns = True
        Me.dgvTasks.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvTasks.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvTasks.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.dgvTasks.AutoGenerateColumns = False
        Me.dgvTasks.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvTasks.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTasks.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgcTaskTtl, Me.DsplyLngStsDataGridViewTextBoxColumn, Me.DoneDateDataGridViewTextBoxColumn, Me.CtgryDataGridViewTextBoxColumn, Me.dgcTaskPlanDate, Me.dgcTaskDueDate, Me.DsplyLngPrtyTdyDataGridViewTextBoxColumn})
        Me.dgvTasks.ContextMenuStrip = Me.csTasks
        Me.dgvTasks.DataSource = Me.TasksBindingSource
        Me.dgvTasks.GridColor = System.Drawing.Color.LightGray
        Me.dgvTasks.Location = New System.Drawing.Point(6, 247)
        Me.dgvTasks.Name = "dgvTasks"
        Me.dgvTasks.ReadOnly = True
        Me.dgvTasks.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTasks.Size = New System.Drawing.Size(437, 505)
        Me.dgvTasks.TabIndex = 4
        '
        'dgcTaskTtl
        '
        Me.dgcTaskTtl.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.dgcTaskTtl.DataPropertyName = "Ttl"
        Me.dgcTaskTtl.HeaderText = "Title"
        Me.dgcTaskTtl.Name = "dgcTaskTtl"
        Me.dgcTaskTtl.ReadOnly = True
        Me.dgcTaskTtl.Width = 200
        '
        'DsplyLngStsDataGridViewTextBoxColumn
        '
        Me.DsplyLngStsDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DsplyLngStsDataGridViewTextBoxColumn.DataPropertyName = "DsplyLngSts"
        Me.DsplyLngStsDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.DsplyLngStsDataGridViewTextBoxColumn.Name = "DsplyLngStsDataGridViewTextBoxColumn"
        Me.DsplyLngStsDataGridViewTextBoxColumn.ReadOnly = True
        Me.DsplyLngStsDataGridViewTextBoxColumn.Width = 71
        '
        'DoneDateDataGridViewTextBoxColumn
        '
        Me.DoneDateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DoneDateDataGridViewTextBoxColumn.DataPropertyName = "DoneDate"
        DataGridViewCellStyle2.Format = "ddd M/d yyyy"
        Me.DoneDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.DoneDateDataGridViewTextBoxColumn.HeaderText = "Date Completed"
        Me.DoneDateDataGridViewTextBoxColumn.Name = "DoneDateDataGridViewTextBoxColumn"
        Me.DoneDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DoneDateDataGridViewTextBoxColumn.Width = 120
        '
        'CtgryDataGridViewTextBoxColumn
        '
        Me.CtgryDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.CtgryDataGridViewTextBoxColumn.DataPropertyName = "Ctgry"
        Me.CtgryDataGridViewTextBoxColumn.HeaderText = "Category"
        Me.CtgryDataGridViewTextBoxColumn.Name = "CtgryDataGridViewTextBoxColumn"
        Me.CtgryDataGridViewTextBoxColumn.ReadOnly = True
        Me.CtgryDataGridViewTextBoxColumn.Width = 89
        '
        'dgcTaskPlanDate
        '
        Me.dgcTaskPlanDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.dgcTaskPlanDate.DataPropertyName = "PlanDate"
        DataGridViewCellStyle3.Format = "ddd M/d yyyy"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.dgcTaskPlanDate.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgcTaskPlanDate.HeaderText = "Plan Date"
        Me.dgcTaskPlanDate.MaxInputLength = 10
        Me.dgcTaskPlanDate.Name = "dgcTaskPlanDate"
        Me.dgcTaskPlanDate.ReadOnly = True
        Me.dgcTaskPlanDate.Width = 84
        '
        'dgcTaskDueDate
        '
        Me.dgcTaskDueDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.dgcTaskDueDate.DataPropertyName = "DueDate"
        DataGridViewCellStyle4.Format = "ddd M/d yyyy"
        Me.dgcTaskDueDate.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgcTaskDueDate.HeaderText = "Due Date"
        Me.dgcTaskDueDate.Name = "dgcTaskDueDate"
        Me.dgcTaskDueDate.ReadOnly = True
        Me.dgcTaskDueDate.Width = 81
        '
        'DsplyLngPrtyTdyDataGridViewTextBoxColumn
        '
        Me.DsplyLngPrtyTdyDataGridViewTextBoxColumn.DataPropertyName = "DsplyLngPrtyTdy"
        Me.DsplyLngPrtyTdyDataGridViewTextBoxColumn.HeaderText = "Priority Today"
        Me.DsplyLngPrtyTdyDataGridViewTextBoxColumn.Name = "DsplyLngPrtyTdyDataGridViewTextBoxColumn"
        Me.DsplyLngPrtyTdyDataGridViewTextBoxColumn.ReadOnly = True
        Me.DsplyLngPrtyTdyDataGridViewTextBoxColumn.Width = 114
        '
        'csTasks
        '
        Me.csTasks.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.csiTaskInfo, Me.csiTaskEdit, Me.csiTaskAdd, Me.ToolStripSeparator1, Me.ToolStripMenuItem3, Me.csiTaskCompleted, Me.csiTaskInactive, Me.csiTaskActive, Me.ToolStripSeparator2, Me.csiTaskPrint, Me.csiTaskPreview, Me.csiTaskExcel, Me.ToolStripSeparator3, Me.csiTaskDelete})
        Me.csTasks.Name = "cmsTasks"
        Me.csTasks.Size = New System.Drawing.Size(159, 264)
        '
        'csiTaskInfo
        '
        Me.csiTaskInfo.Name = "csiTaskInfo"
        Me.csiTaskInfo.Size = New System.Drawing.Size(158, 22)
        Me.csiTaskInfo.Text = "&Info"
        '
        'csiTaskEdit
        '
        Me.csiTaskEdit.Name = "csiTaskEdit"
        Me.csiTaskEdit.Size = New System.Drawing.Size(158, 22)
        Me.csiTaskEdit.Text = "&Edit"
        '
        'csiTaskAdd
        '
        Me.csiTaskAdd.Name = "csiTaskAdd"
        Me.csiTaskAdd.Size = New System.Drawing.Size(158, 22)
        Me.csiTaskAdd.Text = "&Add new"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(155, 6)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.csiTaskImportanceHigh, Me.csiTaskImportanceMedium, Me.csiTaskImportanceLow})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(158, 22)
        Me.ToolStripMenuItem3.Text = "I&mportance"
        '
        'csiTaskImportanceHigh
        '
        Me.csiTaskImportanceHigh.Name = "csiTaskImportanceHigh"
        Me.csiTaskImportanceHigh.Size = New System.Drawing.Size(121, 22)
        Me.csiTaskImportanceHigh.Text = "&High"
        '
        'csiTaskImportanceMedium
        '
        Me.csiTaskImportanceMedium.Name = "csiTaskImportanceMedium"
        Me.csiTaskImportanceMedium.Size = New System.Drawing.Size(121, 22)
        Me.csiTaskImportanceMedium.Text = "&Medium"
        '
        'csiTaskImportanceLow
        '
        Me.csiTaskImportanceLow.Name = "csiTaskImportanceLow"
        Me.csiTaskImportanceLow.Size = New System.Drawing.Size(121, 22)
        Me.csiTaskImportanceLow.Text = "&Low"
        '
        'csiTaskCompleted
        '
        Me.csiTaskCompleted.Name = "csiTaskCompleted"
        Me.csiTaskCompleted.Size = New System.Drawing.Size(158, 22)
        Me.csiTaskCompleted.Text = "&Completed"
        '
        'csiTaskInactive
        '
        Me.csiTaskInactive.Name = "csiTaskInactive"
        Me.csiTaskInactive.Size = New System.Drawing.Size(158, 22)
        Me.csiTaskInactive.Text = "&Inactive"
        '
        'csiTaskActive
        '
        Me.csiTaskActive.Name = "csiTaskActive"
        Me.csiTaskActive.Size = New System.Drawing.Size(158, 22)
        Me.csiTaskActive.Text = "Acti&ve"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(155, 6)
        '
        'csiTaskPrint
        '
        Me.csiTaskPrint.Name = "csiTaskPrint"
        Me.csiTaskPrint.Size = New System.Drawing.Size(158, 22)
        Me.csiTaskPrint.Text = "&Print"
        '
        'csiTaskPreview
        '
        Me.csiTaskPreview.Name = "csiTaskPreview"
        Me.csiTaskPreview.Size = New System.Drawing.Size(158, 22)
        Me.csiTaskPreview.Text = "Print previe&w"
        '
        'csiTaskExcel
        '
        Me.csiTaskExcel.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.csiTaskExcelList, Me.csiTaskExcelRows})
        Me.csiTaskExcel.Name = "csiTaskExcel"
        Me.csiTaskExcel.Size = New System.Drawing.Size(158, 22)
        Me.csiTaskExcel.Text = "E&xport to Excel"
        '
        'csiTaskExcelList
        '
        Me.csiTaskExcelList.Name = "csiTaskExcelList"
        Me.csiTaskExcelList.Size = New System.Drawing.Size(152, 22)
        Me.csiTaskExcelList.Text = "&Entire list"
        '
        'csiTaskExcelRows
        '
        Me.csiTaskExcelRows.Name = "csiTaskExcelRows"
        Me.csiTaskExcelRows.Size = New System.Drawing.Size(152, 22)
        Me.csiTaskExcelRows.Text = "&Selected rows"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(155, 6)
        '
        'csiTaskDelete
        '
        Me.csiTaskDelete.Name = "csiTaskDelete"
        Me.csiTaskDelete.Size = New System.Drawing.Size(158, 22)
        Me.csiTaskDelete.Text = "&Delete"
        '
        'lblGridTasks
        '
        Me.lblGridTasks.AutoSize = True
        Me.lblGridTasks.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGridTasks.Location = New System.Drawing.Point(3, 228)
        Me.lblGridTasks.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lblGridTasks.Name = "lblGridTasks"
        Me.lblGridTasks.Size = New System.Drawing.Size(50, 16)
        Me.lblGridTasks.TabIndex = 3
        Me.lblGridTasks.Text = "Tasks"
        '
        'TasksCategoriesBindingSource
        '
        Me.TasksCategoriesBindingSource.DataMember = "TasksCategories"
        Me.TasksCategoriesBindingSource.DataSource = Me.TaskDBDataSet
        '
        'TasksTableAdapter
        '
        Me.TasksTableAdapter.ClearBeforeFill = True
        '
        'TasksCategoriesTableAdapter
        '
        Me.TasksCategoriesTableAdapter.ClearBeforeFill = True
        '
        'frmFindTasks
        '
        Me.AcceptButton = Me.btnSearch
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = My.MySettings.Default.FormBackColor
        Me.CancelButton = Me.btnClear
        Me.ClientSize = New System.Drawing.Size(767, 766)
        Me.Controls.Add(Me.SplitContainer1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "FormBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmFindTasks"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Find Tasks"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.TasksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TasksBindingSource.Filter = "TaskID=0"
        Me.TasksBindingSource.Sort = "Inactv DESC, Done DESC, PlanDate, Ttl"
        Me.GroupBox1.ResumeLayout(False)
        Me.tpSimple.ResumeLayout(False)
        Me.tpSimple.PerformLayout()
        Me.tpAdvanced.ResumeLayout(False)
        Me.tpAdvanced.PerformLayout()
        CType(Me.nudDuration, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgvTasks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.csTasks.ResumeLayout(False)
        CType(Me.TasksCategoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TasksCategoriesBindingSource.Sort = "Ctgry"
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
