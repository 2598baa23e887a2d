<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAssignTasksDurations
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkSummaryTasksOrganized = New System.Windows.Forms.CheckBox()
        Me.chkSummaryTasksLeft = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnTaskTimeConsuming = New System.Windows.Forms.Button()
        Me.lbxDurations = New System.Windows.Forms.ListBox()
        Me.TblNumbersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaskDBDataSet = New DraroRel.TaskDBDataSet()
        Me.lblGridDurations = New System.Windows.Forms.Label()
        Me.btnTaskAssignDuration = New System.Windows.Forms.Button()
        Me.lblGridTasks = New System.Windows.Forms.Label()
        Me.dgvTasks = New System.Windows.Forms.DataGridView()
        Me.Ctgry = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcTaskTtl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcTaskDrtnTmCnsmg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DrtnHrs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcTaskPlanDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TasksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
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
        Me.TasksTableAdapter = New DraroRel.TaskDBDataSetTableAdapters.TasksTableAdapter()
        Me.TblNumbersTableAdapter = New DraroRel.TaskDBDataSetTableAdapters.tblNumbersTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TblNumbersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TasksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.csTasks.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(4)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnTaskTimeConsuming)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbxDurations)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblGridDurations)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnTaskAssignDuration)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblGridTasks)
        Me.SplitContainer1.Panel2.Controls.Add(Me.dgvTasks)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainer1.Size = New System.Drawing.Size(616, 327)
        Me.SplitContainer1.SplitterDistance = 200
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.chkSummaryTasksOrganized)
        Me.GroupBox3.Controls.Add(Me.chkSummaryTasksLeft)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 122)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(185, 94)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Summary"
        '
        'chkSummaryTasksOrganized
        '
        Me.chkSummaryTasksOrganized.AutoSize = True
        Me.chkSummaryTasksOrganized.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSummaryTasksOrganized.Location = New System.Drawing.Point(6, 47)
        Me.chkSummaryTasksOrganized.Name = "chkSummaryTasksOrganized"
        Me.chkSummaryTasksOrganized.Size = New System.Drawing.Size(145, 20)
        Me.chkSummaryTasksOrganized.TabIndex = 1
        Me.chkSummaryTasksOrganized.Text = "Tasks Organized"
        Me.chkSummaryTasksOrganized.UseVisualStyleBackColor = True
        '
        'chkSummaryTasksLeft
        '
        Me.chkSummaryTasksLeft.AutoSize = True
        Me.chkSummaryTasksLeft.Checked = True
        Me.chkSummaryTasksLeft.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSummaryTasksLeft.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSummaryTasksLeft.Location = New System.Drawing.Point(6, 21)
        Me.chkSummaryTasksLeft.Name = "chkSummaryTasksLeft"
        Me.chkSummaryTasksLeft.Size = New System.Drawing.Size(101, 20)
        Me.chkSummaryTasksLeft.TabIndex = 0
        Me.chkSummaryTasksLeft.Text = "Tasks Left"
        Me.chkSummaryTasksLeft.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.txtTitle)
        Me.GroupBox4.Controls.Add(Me.txtDescription)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 222)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(185, 98)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Details"
        '
        'txtTitle
        '
        Me.txtTitle.BackColor = System.Drawing.SystemColors.Control
        Me.txtTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtTitle.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtTitle.Location = New System.Drawing.Point(3, 16)
        Me.txtTitle.MaxLength = 150
        Me.txtTitle.Multiline = True
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ReadOnly = True
        Me.txtTitle.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTitle.Size = New System.Drawing.Size(179, 40)
        Me.txtTitle.TabIndex = 0
        Me.txtTitle.TabStop = False
        '
        'txtDescription
        '
        Me.txtDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtDescription.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescription.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDescription.Location = New System.Drawing.Point(3, 70)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(179, 25)
        Me.txtDescription.TabIndex = 1
        Me.txtDescription.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(185, 106)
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
        Me.Label7.Size = New System.Drawing.Size(179, 85)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Indicate how long your tasks will take to complete."
        '
        'btnTaskTimeConsuming
        '
        Me.btnTaskTimeConsuming.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTaskTimeConsuming.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTaskTimeConsuming.Location = New System.Drawing.Point(143, 203)
        Me.btnTaskTimeConsuming.Name = "btnTaskTimeConsuming"
        Me.btnTaskTimeConsuming.Size = New System.Drawing.Size(125, 23)
        Me.btnTaskTimeConsuming.TabIndex = 4
        Me.btnTaskTimeConsuming.Text = "Time consuming"
        Me.ToolTip1.SetToolTip(Me.btnTaskTimeConsuming, "Assign: Assign selected duration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time Consuming: Unsure how long it wi" & _
                "ll take and takes a long time")
        Me.btnTaskTimeConsuming.UseVisualStyleBackColor = True
        '
        'lbxDurations
        '
        Me.lbxDurations.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbxDurations.DataSource = Me.TblNumbersBindingSource
        Me.lbxDurations.DisplayMember = "DsplyLngDrtnHrs"
        Me.lbxDurations.FormattingEnabled = True
        Me.lbxDurations.ItemHeight = 16
        Me.lbxDurations.Location = New System.Drawing.Point(274, 171)
        Me.lbxDurations.Name = "lbxDurations"
        Me.lbxDurations.Size = New System.Drawing.Size(100, 132)
        Me.lbxDurations.TabIndex = 6
        Me.lbxDurations.ValueMember = "DrtnHrs"
        '
        'TblNumbersBindingSource
        '
        Me.TblNumbersBindingSource.DataMember = "tblNumbers"
        Me.TblNumbersBindingSource.DataSource = Me.TaskDBDataSet
        '
        'TaskDBDataSet
        '
        Me.TaskDBDataSet.DataSetName = "TaskDBDataSet"
        Me.TaskDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblGridDurations
        '
        Me.lblGridDurations.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGridDurations.AutoSize = True
        Me.lblGridDurations.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGridDurations.Location = New System.Drawing.Point(271, 155)
        Me.lblGridDurations.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lblGridDurations.Name = "lblGridDurations"
        Me.lblGridDurations.Size = New System.Drawing.Size(81, 16)
        Me.lblGridDurations.TabIndex = 5
        Me.lblGridDurations.Text = "Durations"
        '
        'btnTaskAssignDuration
        '
        Me.btnTaskAssignDuration.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTaskAssignDuration.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTaskAssignDuration.Location = New System.Drawing.Point(143, 174)
        Me.btnTaskAssignDuration.Name = "btnTaskAssignDuration"
        Me.btnTaskAssignDuration.Size = New System.Drawing.Size(125, 23)
        Me.btnTaskAssignDuration.TabIndex = 3
        Me.btnTaskAssignDuration.Text = "Assign"
        Me.ToolTip1.SetToolTip(Me.btnTaskAssignDuration, "Assign: Assign selected duration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time Consuming: Unsure how long it wi" & _
                "ll take and takes a long time")
        Me.btnTaskAssignDuration.UseVisualStyleBackColor = True
        '
        'lblGridTasks
        '
        Me.lblGridTasks.AutoSize = True
        Me.lblGridTasks.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGridTasks.Location = New System.Drawing.Point(5, 155)
        Me.lblGridTasks.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lblGridTasks.Name = "lblGridTasks"
        Me.lblGridTasks.Size = New System.Drawing.Size(111, 16)
        Me.lblGridTasks.TabIndex = 1
        Me.lblGridTasks.Text = "Current Tasks"
        '
        'dgvTasks
        '
        Me.dgvTasks.AllowUserToAddRows = False
        Me.dgvTasks.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvTasks.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvTasks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvTasks.AutoGenerateColumns = False
        Me.dgvTasks.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvTasks.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTasks.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Ctgry, Me.dgcTaskTtl, Me.dgcTaskDrtnTmCnsmg, Me.DrtnHrs, Me.dgcTaskPlanDate})
        Me.dgvTasks.DataSource = Me.TasksBindingSource
        Me.dgvTasks.GridColor = System.Drawing.Color.LightGray
        Me.dgvTasks.Location = New System.Drawing.Point(8, 174)
        Me.dgvTasks.Name = "dgvTasks"
        Me.dgvTasks.ReadOnly = True
        Me.dgvTasks.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTasks.Size = New System.Drawing.Size(129, 134)
        Me.dgvTasks.TabIndex = 2
        '
        'Ctgry
        '
        Me.Ctgry.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Ctgry.DataPropertyName = "Ctgry"
        Me.Ctgry.HeaderText = "Category"
        Me.Ctgry.MaxInputLength = 10
        Me.Ctgry.Name = "Ctgry"
        Me.Ctgry.ReadOnly = True
        Me.Ctgry.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Ctgry.Width = 70
        '
        'dgcTaskTtl
        '
        Me.dgcTaskTtl.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.dgcTaskTtl.DataPropertyName = "Ttl"
        Me.dgcTaskTtl.HeaderText = "Title"
        Me.dgcTaskTtl.MaxInputLength = 150
        Me.dgcTaskTtl.Name = "dgcTaskTtl"
        Me.dgcTaskTtl.ReadOnly = True
        Me.dgcTaskTtl.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgcTaskDrtnTmCnsmg
        '
        Me.dgcTaskDrtnTmCnsmg.DataPropertyName = "DrtnTmCnsmg"
        Me.dgcTaskDrtnTmCnsmg.HeaderText = "Time-Consuming"
        Me.dgcTaskDrtnTmCnsmg.Name = "dgcTaskDrtnTmCnsmg"
        Me.dgcTaskDrtnTmCnsmg.ReadOnly = True
        '
        'DrtnHrs
        '
        Me.DrtnHrs.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DrtnHrs.DataPropertyName = "DsplyDrtnHrs"
        Me.DrtnHrs.HeaderText = "Duration"
        Me.DrtnHrs.MaxInputLength = 10
        Me.DrtnHrs.Name = "DrtnHrs"
        Me.DrtnHrs.ReadOnly = True
        Me.DrtnHrs.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DrtnHrs.Width = 69
        '
        'dgcTaskPlanDate
        '
        Me.dgcTaskPlanDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.dgcTaskPlanDate.DataPropertyName = "PlanDate"
        Me.dgcTaskPlanDate.HeaderText = "Date Planned"
        Me.dgcTaskPlanDate.MaxInputLength = 10
        Me.dgcTaskPlanDate.Name = "dgcTaskPlanDate"
        Me.dgcTaskPlanDate.ReadOnly = True
        Me.dgcTaskPlanDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgcTaskPlanDate.Width = 95
        '
        'TasksBindingSource
        '
        Me.TasksBindingSource.DataMember = "Tasks"
        Me.TasksBindingSource.DataSource = Me.TaskDBDataSet
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 35)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(366, 92)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Instructions"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(295, 64)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "1. Select one or more tasks below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Select an estimated duration." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Click " & _
            "the Assign button." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. After no tasks are left below, close this page."
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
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
        'TasksTableAdapter
        '
        Me.TasksTableAdapter.ClearBeforeFill = True
        '
        'TblNumbersTableAdapter
        '
        Me.TblNumbersTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(255, 25)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Assign Task Durations"
        '
        'frmAssignTasksDurations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = My.MySettings.Default.FormBackColor
        Me.ClientSize = New System.Drawing.Size(616, 327)
        Me.Controls.Add(Me.SplitContainer1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "FormBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmAssignTasksDurations"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Assign Task Durations"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.TblNumbersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblNumbersBindingSource.Sort = "Num"
        CType(Me.dgvTasks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TasksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TasksBindingSource.Sort = "Ctgry, Ttl"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.csTasks.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkSummaryTasksOrganized As System.Windows.Forms.CheckBox
    Friend WithEvents chkSummaryTasksLeft As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblGridDurations As System.Windows.Forms.Label
    Friend WithEvents btnTaskAssignDuration As System.Windows.Forms.Button
    Friend WithEvents lblGridTasks As System.Windows.Forms.Label
    Friend WithEvents dgvTasks As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TasksTableAdapter As DraroRel.TaskDBDataSetTableAdapters.TasksTableAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents csTasks As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents csiTaskInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskImportanceHigh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskImportanceMedium As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskImportanceLow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskCompleted As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskInactive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskActive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents csiTaskPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskExcelList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskExcelRows As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents csiTaskDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaskDBDataSet As DraroRel.TaskDBDataSet
    Friend WithEvents TasksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblNumbersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblNumbersTableAdapter As DraroRel.TaskDBDataSetTableAdapters.tblNumbersTableAdapter
    Friend WithEvents lbxDurations As System.Windows.Forms.ListBox
    Friend WithEvents btnTaskTimeConsuming As System.Windows.Forms.Button
    Friend WithEvents Ctgry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcTaskTtl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcTaskDrtnTmCnsmg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DrtnHrs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcTaskPlanDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
