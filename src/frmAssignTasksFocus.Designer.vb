<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAssignTasksFocus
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TasksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaskDBDataSet = New DraroRel.TaskDBDataSet()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnTaskRemoveFocus = New System.Windows.Forms.Button()
        Me.btnTaskFocus = New System.Windows.Forms.Button()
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
        Me.chkSummaryTasksShort = New System.Windows.Forms.CheckBox()
        Me.chkSummaryTasksLong = New System.Windows.Forms.CheckBox()
        Me.chkSummaryTasksMid = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblGridTasksFocus = New System.Windows.Forms.Label()
        Me.dgvTasksFocus = New System.Windows.Forms.DataGridView()
        Me.dgcTaskTtlFocus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcTaskDueDateFocus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcTaskPlanDateFocus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TasksBindingSourceFocus = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaskDBDataSetFocus = New DraroRel.TaskDBDataSet()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblGridTasks = New System.Windows.Forms.Label()
        Me.dgvTasks = New System.Windows.Forms.DataGridView()
        Me.dgcTaskTtl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CtgryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DsplyLngRlvnc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TasksTableAdapterFocus = New DraroRel.TaskDBDataSetTableAdapters.TasksTableAdapter()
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
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.dgvTasksFocus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TasksBindingSourceFocus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaskDBDataSetFocus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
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
        'btnTaskRemoveFocus
        '
        Me.btnTaskRemoveFocus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTaskRemoveFocus.Location = New System.Drawing.Point(478, 35)
        Me.btnTaskRemoveFocus.Name = "btnTaskRemoveFocus"
        Me.btnTaskRemoveFocus.Size = New System.Drawing.Size(125, 23)
        Me.btnTaskRemoveFocus.TabIndex = 2
        Me.btnTaskRemoveFocus.Text = "Remove"
        Me.ToolTip1.SetToolTip(Me.btnTaskRemoveFocus, "Remove: Remove from list")
        Me.btnTaskRemoveFocus.UseVisualStyleBackColor = True
        '
        'btnTaskFocus
        '
        Me.btnTaskFocus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTaskFocus.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTaskFocus.Location = New System.Drawing.Point(478, 35)
        Me.btnTaskFocus.Name = "btnTaskFocus"
        Me.btnTaskFocus.Size = New System.Drawing.Size(125, 23)
        Me.btnTaskFocus.TabIndex = 2
        Me.btnTaskFocus.Text = "Within 1 week"
        Me.ToolTip1.SetToolTip(Me.btnTaskFocus, "Within 1 week: Should be completed within 1 week")
        Me.btnTaskFocus.UseVisualStyleBackColor = True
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
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainer1.Size = New System.Drawing.Size(856, 395)
        Me.SplitContainer1.SplitterDistance = 200
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.chkSummaryTasksShort)
        Me.GroupBox3.Controls.Add(Me.chkSummaryTasksLong)
        Me.GroupBox3.Controls.Add(Me.chkSummaryTasksMid)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 97)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(185, 104)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Summary"
        '
        'chkSummaryTasksShort
        '
        Me.chkSummaryTasksShort.AutoSize = True
        Me.chkSummaryTasksShort.Checked = True
        Me.chkSummaryTasksShort.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSummaryTasksShort.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSummaryTasksShort.Location = New System.Drawing.Point(6, 21)
        Me.chkSummaryTasksShort.Name = "chkSummaryTasksShort"
        Me.chkSummaryTasksShort.Size = New System.Drawing.Size(158, 20)
        Me.chkSummaryTasksShort.TabIndex = 0
        Me.chkSummaryTasksShort.Text = "0 short term tasks"
        Me.chkSummaryTasksShort.UseVisualStyleBackColor = True
        '
        'chkSummaryTasksLong
        '
        Me.chkSummaryTasksLong.AutoSize = True
        Me.chkSummaryTasksLong.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSummaryTasksLong.Location = New System.Drawing.Point(6, 73)
        Me.chkSummaryTasksLong.Name = "chkSummaryTasksLong"
        Me.chkSummaryTasksLong.Size = New System.Drawing.Size(151, 20)
        Me.chkSummaryTasksLong.TabIndex = 2
        Me.chkSummaryTasksLong.Text = "0 long term tasks"
        Me.chkSummaryTasksLong.UseVisualStyleBackColor = True
        '
        'chkSummaryTasksMid
        '
        Me.chkSummaryTasksMid.AutoSize = True
        Me.chkSummaryTasksMid.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSummaryTasksMid.Location = New System.Drawing.Point(6, 47)
        Me.chkSummaryTasksMid.Name = "chkSummaryTasksMid"
        Me.chkSummaryTasksMid.Size = New System.Drawing.Size(148, 20)
        Me.chkSummaryTasksMid.TabIndex = 1
        Me.chkSummaryTasksMid.Text = "0 mid term tasks"
        Me.chkSummaryTasksMid.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.txtTitle)
        Me.GroupBox4.Controls.Add(Me.txtDescription)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 207)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(185, 171)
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
        Me.txtDescription.Size = New System.Drawing.Size(179, 150)
        Me.txtDescription.TabIndex = 1
        Me.txtDescription.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(185, 81)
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
        Me.Label7.Size = New System.Drawing.Size(179, 60)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Indicate what tasks you want to complete within 1 week."
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(9, 125)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(612, 253)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.btnTaskRemoveFocus)
        Me.Panel3.Controls.Add(Me.lblGridTasksFocus)
        Me.Panel3.Controls.Add(Me.dgvTasksFocus)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 129)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(606, 121)
        Me.Panel3.TabIndex = 1
        '
        'lblGridTasksFocus
        '
        Me.lblGridTasksFocus.AutoSize = True
        Me.lblGridTasksFocus.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGridTasksFocus.Location = New System.Drawing.Point(3, 16)
        Me.lblGridTasksFocus.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lblGridTasksFocus.Name = "lblGridTasksFocus"
        Me.lblGridTasksFocus.Size = New System.Drawing.Size(96, 16)
        Me.lblGridTasksFocus.TabIndex = 0
        Me.lblGridTasksFocus.Text = "Focus Tasks"
        '
        'dgvTasksFocus
        '
        Me.dgvTasksFocus.AllowUserToAddRows = False
        Me.dgvTasksFocus.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvTasksFocus.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvTasksFocus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvTasksFocus.AutoGenerateColumns = False
        Me.dgvTasksFocus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvTasksFocus.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTasksFocus.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgcTaskTtlFocus, Me.DataGridViewTextBoxColumn2, Me.dgcTaskDueDateFocus, Me.dgcTaskPlanDateFocus})
        Me.dgvTasksFocus.ContextMenuStrip = Me.csTasks
        Me.dgvTasksFocus.DataSource = Me.TasksBindingSourceFocus
        Me.dgvTasksFocus.GridColor = System.Drawing.Color.LightGray
        Me.dgvTasksFocus.Location = New System.Drawing.Point(6, 35)
        Me.dgvTasksFocus.Name = "dgvTasksFocus"
        Me.dgvTasksFocus.ReadOnly = True
        Me.dgvTasksFocus.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTasksFocus.Size = New System.Drawing.Size(466, 83)
        Me.dgvTasksFocus.TabIndex = 1
        '
        'dgcTaskTtlFocus
        '
        Me.dgcTaskTtlFocus.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.dgcTaskTtlFocus.DataPropertyName = "Ttl"
        Me.dgcTaskTtlFocus.HeaderText = "Title"
        Me.dgcTaskTtlFocus.Name = "dgcTaskTtlFocus"
        Me.dgcTaskTtlFocus.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Ctgry"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 89
        '
        'dgcTaskDueDateFocus
        '
        Me.dgcTaskDueDateFocus.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.dgcTaskDueDateFocus.DataPropertyName = "DueDate"
        Me.dgcTaskDueDateFocus.HeaderText = "Due Date"
        Me.dgcTaskDueDateFocus.Name = "dgcTaskDueDateFocus"
        Me.dgcTaskDueDateFocus.ReadOnly = True
        Me.dgcTaskDueDateFocus.Width = 88
        '
        'dgcTaskPlanDateFocus
        '
        Me.dgcTaskPlanDateFocus.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.dgcTaskPlanDateFocus.DataPropertyName = "PlanDateAll"
        Me.dgcTaskPlanDateFocus.HeaderText = "Date Planned"
        Me.dgcTaskPlanDateFocus.Name = "dgcTaskPlanDateFocus"
        Me.dgcTaskPlanDateFocus.ReadOnly = True
        Me.dgcTaskPlanDateFocus.Width = 114
        '
        'TasksBindingSourceFocus
        '
        Me.TasksBindingSourceFocus.DataMember = "Tasks"
        Me.TasksBindingSourceFocus.DataSource = Me.TaskDBDataSetFocus
        '
        'TaskDBDataSetFocus
        '
        Me.TaskDBDataSetFocus.DataSetName = "TaskDBDataSet"
        Me.TaskDBDataSetFocus.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnTaskFocus)
        Me.Panel2.Controls.Add(Me.lblGridTasks)
        Me.Panel2.Controls.Add(Me.dgvTasks)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(606, 120)
        Me.Panel2.TabIndex = 0
        '
        'lblGridTasks
        '
        Me.lblGridTasks.AutoSize = True
        Me.lblGridTasks.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGridTasks.Location = New System.Drawing.Point(3, 16)
        Me.lblGridTasks.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lblGridTasks.Name = "lblGridTasks"
        Me.lblGridTasks.Size = New System.Drawing.Size(50, 16)
        Me.lblGridTasks.TabIndex = 0
        Me.lblGridTasks.Text = "Tasks"
        '
        'dgvTasks
        '
        Me.dgvTasks.AllowUserToAddRows = False
        Me.dgvTasks.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvTasks.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvTasks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvTasks.AutoGenerateColumns = False
        Me.dgvTasks.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvTasks.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTasks.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgcTaskTtl, Me.CtgryDataGridViewTextBoxColumn, Me.DsplyLngRlvnc})
        Me.dgvTasks.ContextMenuStrip = Me.csTasks
        Me.dgvTasks.DataSource = Me.TasksBindingSource
        Me.dgvTasks.GridColor = System.Drawing.Color.LightGray
        Me.dgvTasks.Location = New System.Drawing.Point(6, 35)
        Me.dgvTasks.Name = "dgvTasks"
        Me.dgvTasks.ReadOnly = True
        Me.dgvTasks.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTasks.Size = New System.Drawing.Size(466, 82)
        Me.dgvTasks.TabIndex = 1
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
        'DsplyLngRlvnc
        '
        Me.DsplyLngRlvnc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DsplyLngRlvnc.DataPropertyName = "DsplyRlvnc"
        Me.DsplyLngRlvnc.HeaderText = "Relevance"
        Me.DsplyLngRlvnc.Name = "DsplyLngRlvnc"
        Me.DsplyLngRlvnc.ReadOnly = True
        Me.DsplyLngRlvnc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DsplyLngRlvnc.Width = 78
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 35)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(612, 81)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Instructions"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(340, 48)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "1. Select one or more tasks in the Tasks list below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Click the F" & _
            "ocus button below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. After the Focus Tasks list is correct, close this page."
        '
        'TasksTableAdapterFocus
        '
        Me.TasksTableAdapterFocus.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(282, 25)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Assign Tasks to Focus On"
        '
        'frmAssignTasksFocus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = My.MySettings.Default.FormBackColor
        Me.ClientSize = New System.Drawing.Size(856, 395)
        Me.Controls.Add(Me.SplitContainer1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "FormBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmAssignTasksFocus"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Assign Tasks to Focus On"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TasksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TasksBindingSource.Filter = "Not IndpndtFocus"
        Me.TasksBindingSource.Sort = "IndpndtShort, IndpndtMid, IndpndtLong, Ctgry, Ttl"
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
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.dgvTasksFocus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TasksBindingSourceFocus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaskDBDataSetFocus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TasksBindingSourceFocus.Filter = "IndpndtFocus"
        Me.TasksBindingSourceFocus.Sort = "PrtyTdy, PlanDateAll, Ctgry, Ttl"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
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
    Friend WithEvents chkSummaryTasksMid As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnTaskRemoveFocus As System.Windows.Forms.Button
    Friend WithEvents btnTaskFocus As System.Windows.Forms.Button
    Friend WithEvents lblGridTasks As System.Windows.Forms.Label
    Friend WithEvents dgvTasks As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents chkSummaryTasksLong As System.Windows.Forms.CheckBox
    Friend WithEvents TasksBindingSourceFocus As System.Windows.Forms.BindingSource
    Friend WithEvents TaskDBDataSetFocus As DraroRel.TaskDBDataSet
    Friend WithEvents TasksTableAdapterFocus As DraroRel.TaskDBDataSetTableAdapters.TasksTableAdapter
    Friend WithEvents chkSummaryTasksShort As System.Windows.Forms.CheckBox
    Friend WithEvents dgcTaskTtl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CtgryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DsplyLngRlvnc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblGridTasksFocus As System.Windows.Forms.Label
    Friend WithEvents dgvTasksFocus As System.Windows.Forms.DataGridView
    Friend WithEvents dgcTaskTtlFocus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcTaskDueDateFocus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcTaskPlanDateFocus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
