<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReassignTasksUrgency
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReassignTasksUrgency))
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TasksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaskDBDataSet = New DraroRel.TaskDBDataSet()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnTaskMid = New System.Windows.Forms.Button()
        Me.btnTaskLong = New System.Windows.Forms.Button()
        Me.btnTaskInactive = New System.Windows.Forms.Button()
        Me.btnTaskRepeat = New System.Windows.Forms.Button()
        Me.btnTaskDueIndependent = New System.Windows.Forms.Button()
        Me.btnTaskFocus = New System.Windows.Forms.Button()
        Me.btnTaskShort = New System.Windows.Forms.Button()
        Me.btnTaskComplete = New System.Windows.Forms.Button()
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkSummaryTasksOrganized = New System.Windows.Forms.CheckBox()
        Me.chkSummaryTasksLeft = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblGridTasks = New System.Windows.Forms.Label()
        Me.dgvTasks = New System.Windows.Forms.DataGridView()
        Me.dgcTaskTtl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CtgryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcTaskDueDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcTaskPlanDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DsplyLngRlvnc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DsplyUrgncy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DsplyRcrngPlan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.TasksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.csTasks.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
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
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'btnTaskMid
        '
        Me.btnTaskMid.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTaskMid.Location = New System.Drawing.Point(371, 326)
        Me.btnTaskMid.Name = "btnTaskMid"
        Me.btnTaskMid.Size = New System.Drawing.Size(125, 23)
        Me.btnTaskMid.TabIndex = 21
        Me.btnTaskMid.Text = "3 months"
        Me.ToolTip1.SetToolTip(Me.btnTaskMid, resources.GetString("btnTaskMid.ToolTip"))
        Me.btnTaskMid.UseVisualStyleBackColor = True
        '
        'btnTaskLong
        '
        Me.btnTaskLong.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTaskLong.Location = New System.Drawing.Point(371, 355)
        Me.btnTaskLong.Name = "btnTaskLong"
        Me.btnTaskLong.Size = New System.Drawing.Size(125, 23)
        Me.btnTaskLong.TabIndex = 20
        Me.btnTaskLong.Text = "1 year"
        Me.ToolTip1.SetToolTip(Me.btnTaskLong, resources.GetString("btnTaskLong.ToolTip"))
        Me.btnTaskLong.UseVisualStyleBackColor = True
        '
        'btnTaskInactive
        '
        Me.btnTaskInactive.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTaskInactive.Location = New System.Drawing.Point(371, 384)
        Me.btnTaskInactive.Name = "btnTaskInactive"
        Me.btnTaskInactive.Size = New System.Drawing.Size(125, 23)
        Me.btnTaskInactive.TabIndex = 19
        Me.btnTaskInactive.Text = "Inactive"
        Me.ToolTip1.SetToolTip(Me.btnTaskInactive, resources.GetString("btnTaskInactive.ToolTip"))
        Me.btnTaskInactive.UseVisualStyleBackColor = True
        '
        'btnTaskRepeat
        '
        Me.btnTaskRepeat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTaskRepeat.Location = New System.Drawing.Point(373, 185)
        Me.btnTaskRepeat.Name = "btnTaskRepeat"
        Me.btnTaskRepeat.Size = New System.Drawing.Size(125, 23)
        Me.btnTaskRepeat.TabIndex = 3
        Me.btnTaskRepeat.Text = "Repeat"
        Me.ToolTip1.SetToolTip(Me.btnTaskRepeat, resources.GetString("btnTaskRepeat.ToolTip"))
        Me.btnTaskRepeat.UseVisualStyleBackColor = True
        '
        'btnTaskDueIndependent
        '
        Me.btnTaskDueIndependent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTaskDueIndependent.Location = New System.Drawing.Point(373, 243)
        Me.btnTaskDueIndependent.Name = "btnTaskDueIndependent"
        Me.btnTaskDueIndependent.Size = New System.Drawing.Size(125, 23)
        Me.btnTaskDueIndependent.TabIndex = 5
        Me.btnTaskDueIndependent.Text = "Due"
        Me.ToolTip1.SetToolTip(Me.btnTaskDueIndependent, resources.GetString("btnTaskDueIndependent.ToolTip"))
        Me.btnTaskDueIndependent.UseVisualStyleBackColor = True
        '
        'btnTaskFocus
        '
        Me.btnTaskFocus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTaskFocus.Location = New System.Drawing.Point(373, 272)
        Me.btnTaskFocus.Name = "btnTaskFocus"
        Me.btnTaskFocus.Size = New System.Drawing.Size(125, 23)
        Me.btnTaskFocus.TabIndex = 6
        Me.btnTaskFocus.Text = "1 week"
        Me.ToolTip1.SetToolTip(Me.btnTaskFocus, resources.GetString("btnTaskFocus.ToolTip"))
        Me.btnTaskFocus.UseVisualStyleBackColor = True
        '
        'btnTaskShort
        '
        Me.btnTaskShort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTaskShort.Location = New System.Drawing.Point(373, 301)
        Me.btnTaskShort.Name = "btnTaskShort"
        Me.btnTaskShort.Size = New System.Drawing.Size(125, 23)
        Me.btnTaskShort.TabIndex = 7
        Me.btnTaskShort.Text = "1 month"
        Me.ToolTip1.SetToolTip(Me.btnTaskShort, resources.GetString("btnTaskShort.ToolTip"))
        Me.btnTaskShort.UseVisualStyleBackColor = True
        '
        'btnTaskComplete
        '
        Me.btnTaskComplete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTaskComplete.Location = New System.Drawing.Point(373, 214)
        Me.btnTaskComplete.Name = "btnTaskComplete"
        Me.btnTaskComplete.Size = New System.Drawing.Size(125, 23)
        Me.btnTaskComplete.TabIndex = 4
        Me.btnTaskComplete.Text = "Complete"
        Me.ToolTip1.SetToolTip(Me.btnTaskComplete, resources.GetString("btnTaskComplete.ToolTip"))
        Me.btnTaskComplete.UseVisualStyleBackColor = True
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
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnTaskMid)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnTaskLong)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnTaskInactive)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnTaskRepeat)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnTaskDueIndependent)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnTaskFocus)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnTaskShort)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnTaskComplete)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblGridTasks)
        Me.SplitContainer1.Panel2.Controls.Add(Me.dgvTasks)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainer1.Size = New System.Drawing.Size(881, 327)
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
        Me.chkSummaryTasksOrganized.Location = New System.Drawing.Point(6, 41)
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
        Me.chkSummaryTasksLeft.Location = New System.Drawing.Point(6, 15)
        Me.chkSummaryTasksLeft.Name = "chkSummaryTasksLeft"
        Me.chkSummaryTasksLeft.Size = New System.Drawing.Size(101, 20)
        Me.chkSummaryTasksLeft.TabIndex = 0
        Me.chkSummaryTasksLeft.Text = "Tasks Left"
        Me.chkSummaryTasksLeft.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.txtTitle)
        Me.GroupBox4.Controls.Add(Me.txtDescription)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 222)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(185, 91)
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
        Me.txtDescription.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescription.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescription.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDescription.Location = New System.Drawing.Point(3, 70)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(179, 70)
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
        Me.Label7.Text = "Regroup your tasks based on how soon you want them completed."
        '
        'lblGridTasks
        '
        Me.lblGridTasks.AutoSize = True
        Me.lblGridTasks.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGridTasks.Location = New System.Drawing.Point(5, 166)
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
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvTasks.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.dgvTasks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvTasks.AutoGenerateColumns = False
        Me.dgvTasks.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvTasks.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTasks.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgcTaskTtl, Me.CtgryDataGridViewTextBoxColumn, Me.dgcTaskDueDate, Me.dgcTaskPlanDate, Me.DsplyLngRlvnc, Me.DsplyUrgncy, Me.DsplyRcrngPlan})
        Me.dgvTasks.ContextMenuStrip = Me.csTasks
        Me.dgvTasks.DataSource = Me.TasksBindingSource
        Me.dgvTasks.GridColor = System.Drawing.Color.LightGray
        Me.dgvTasks.Location = New System.Drawing.Point(8, 185)
        Me.dgvTasks.Name = "dgvTasks"
        Me.dgvTasks.ReadOnly = True
        Me.dgvTasks.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTasks.Size = New System.Drawing.Size(359, 212)
        Me.dgvTasks.TabIndex = 2
        '
        'dgcTaskTtl
        '
        Me.dgcTaskTtl.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.dgcTaskTtl.DataPropertyName = "Ttl"
        Me.dgcTaskTtl.HeaderText = "Title"
        Me.dgcTaskTtl.Name = "dgcTaskTtl"
        Me.dgcTaskTtl.ReadOnly = True
        Me.dgcTaskTtl.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'CtgryDataGridViewTextBoxColumn
        '
        Me.CtgryDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CtgryDataGridViewTextBoxColumn.DataPropertyName = "Ctgry"
        Me.CtgryDataGridViewTextBoxColumn.HeaderText = "Category"
        Me.CtgryDataGridViewTextBoxColumn.Name = "CtgryDataGridViewTextBoxColumn"
        Me.CtgryDataGridViewTextBoxColumn.ReadOnly = True
        Me.CtgryDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CtgryDataGridViewTextBoxColumn.Width = 70
        '
        'dgcTaskDueDate
        '
        Me.dgcTaskDueDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.dgcTaskDueDate.DataPropertyName = "DueDate"
        Me.dgcTaskDueDate.HeaderText = "Due Date"
        Me.dgcTaskDueDate.Name = "dgcTaskDueDate"
        Me.dgcTaskDueDate.ReadOnly = True
        Me.dgcTaskDueDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgcTaskDueDate.Width = 62
        '
        'dgcTaskPlanDate
        '
        Me.dgcTaskPlanDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.dgcTaskPlanDate.DataPropertyName = "PlanDateAll"
        Me.dgcTaskPlanDate.HeaderText = "Date Planned"
        Me.dgcTaskPlanDate.Name = "dgcTaskPlanDate"
        Me.dgcTaskPlanDate.ReadOnly = True
        Me.dgcTaskPlanDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgcTaskPlanDate.Width = 86
        '
        'DsplyLngRlvnc
        '
        Me.DsplyLngRlvnc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DsplyLngRlvnc.DataPropertyName = "DsplyRlvnc"
        Me.DsplyLngRlvnc.HeaderText = "Relevance"
        Me.DsplyLngRlvnc.Name = "DsplyLngRlvnc"
        Me.DsplyLngRlvnc.ReadOnly = True
        Me.DsplyLngRlvnc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DsplyLngRlvnc.Width = 78
        '
        'DsplyUrgncy
        '
        Me.DsplyUrgncy.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DsplyUrgncy.DataPropertyName = "DsplyUrgncy"
        Me.DsplyUrgncy.HeaderText = "Urgency"
        Me.DsplyUrgncy.Name = "DsplyUrgncy"
        Me.DsplyUrgncy.ReadOnly = True
        Me.DsplyUrgncy.Width = 86
        '
        'DsplyRcrngPlan
        '
        Me.DsplyRcrngPlan.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DsplyRcrngPlan.DataPropertyName = "DsplyRcrngPlan"
        Me.DsplyRcrngPlan.HeaderText = "Repeat Pattern"
        Me.DsplyRcrngPlan.Name = "DsplyRcrngPlan"
        Me.DsplyRcrngPlan.ReadOnly = True
        Me.DsplyRcrngPlan.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 35)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(490, 103)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Instructions"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(362, 64)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "1. Select one or more tasks below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. " & _
            "Wave your cursor in front of a button for a description." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. C" & _
            "lick the appropriate button below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. After no tasks are left below," & _
            " close this page."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(262, 25)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Reassign Task Urgency"
        '
        'frmReassignTasksUrgency
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = My.MySettings.Default.FormBackColor
        Me.ClientSize = New System.Drawing.Size(881, 327)
        Me.Controls.Add(Me.SplitContainer1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "FormBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmReassignTasksUrgency"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Reassign Task Urgency"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TasksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TasksBindingSource.Sort = "RcrngPlan, Due, DueDate, IndpndtFocus, IndpndtShort, IndpndtMid, IndpndtLong, Ctg" & _
            "ry, Ttl"
        Me.csTasks.ResumeLayout(False)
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
        CType(Me.dgvTasks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TasksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaskDBDataSet As DraroRel.TaskDBDataSet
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
    Friend WithEvents TasksTableAdapter As DraroRel.TaskDBDataSetTableAdapters.TasksTableAdapter
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkSummaryTasksOrganized As System.Windows.Forms.CheckBox
    Friend WithEvents chkSummaryTasksLeft As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnTaskMid As System.Windows.Forms.Button
    Friend WithEvents btnTaskLong As System.Windows.Forms.Button
    Friend WithEvents btnTaskInactive As System.Windows.Forms.Button
    Friend WithEvents btnTaskRepeat As System.Windows.Forms.Button
    Friend WithEvents btnTaskDueIndependent As System.Windows.Forms.Button
    Friend WithEvents btnTaskFocus As System.Windows.Forms.Button
    Friend WithEvents btnTaskShort As System.Windows.Forms.Button
    Friend WithEvents btnTaskComplete As System.Windows.Forms.Button
    Friend WithEvents lblGridTasks As System.Windows.Forms.Label
    Friend WithEvents dgvTasks As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dgcTaskTtl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CtgryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcTaskDueDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcTaskPlanDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DsplyLngRlvnc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DsplyUrgncy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DsplyRcrngPlan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
