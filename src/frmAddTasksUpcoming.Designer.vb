<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddTasksUpcoming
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblSummaryTasksToAdd = New System.Windows.Forms.Label()
        Me.lblSummaryTasksAdded = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.TasksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaskDBDataSet = New DraroRel.TaskDBDataSet()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tpEnter = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.btnAddTasks = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblLater = New System.Windows.Forms.Label()
        Me.txtLater = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblToday = New System.Windows.Forms.Label()
        Me.txtNow = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tpAdded = New System.Windows.Forms.TabPage()
        Me.dgvTasks = New System.Windows.Forms.DataGridView()
        Me.dgcTaskTtl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcTaskPlanDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcTaskDueDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TasksTableAdapter = New DraroRel.TaskDBDataSetTableAdapters.TasksTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.TasksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tpEnter.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.tpAdded.SuspendLayout()
        CType(Me.dgvTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.csTasks.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(870, 616)
        Me.SplitContainer1.SplitterDistance = 200
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.lblSummaryTasksToAdd)
        Me.GroupBox4.Controls.Add(Me.lblSummaryTasksAdded)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 99)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(182, 94)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Summary"
        '
        'lblSummaryTasksToAdd
        '
        Me.lblSummaryTasksToAdd.AutoSize = True
        Me.lblSummaryTasksToAdd.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummaryTasksToAdd.Location = New System.Drawing.Point(6, 18)
        Me.lblSummaryTasksToAdd.Name = "lblSummaryTasksToAdd"
        Me.lblSummaryTasksToAdd.Size = New System.Drawing.Size(142, 16)
        Me.lblSummaryTasksToAdd.TabIndex = 0
        Me.lblSummaryTasksToAdd.Text = "0 tasks to be added"
        '
        'lblSummaryTasksAdded
        '
        Me.lblSummaryTasksAdded.AutoSize = True
        Me.lblSummaryTasksAdded.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummaryTasksAdded.Location = New System.Drawing.Point(6, 34)
        Me.lblSummaryTasksAdded.Name = "lblSummaryTasksAdded"
        Me.lblSummaryTasksAdded.Size = New System.Drawing.Size(148, 16)
        Me.lblSummaryTasksAdded.TabIndex = 1
        Me.lblSummaryTasksAdded.Text = "Tasks Added Today"
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.txtTitle)
        Me.GroupBox5.Controls.Add(Me.txtDescription)
        Me.GroupBox5.Location = New System.Drawing.Point(10, 199)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(182, 409)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Details"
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
        Me.txtTitle.Size = New System.Drawing.Size(176, 40)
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
        Me.txtDescription.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescription.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescription.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Nts", True))
        Me.txtDescription.Location = New System.Drawing.Point(3, 70)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(176, 329)
        Me.txtDescription.TabIndex = 1
        Me.txtDescription.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(182, 83)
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
        Me.Label7.Size = New System.Drawing.Size(176, 62)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Enter any tasks you want to track and complete soon."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(239, 25)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Add Upcoming Tasks"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tpEnter)
        Me.TabControl1.Controls.Add(Me.tpAdded)
        Me.TabControl1.Location = New System.Drawing.Point(2, 35)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(660, 567)
        Me.TabControl1.TabIndex = 0
        '
        'tpEnter
        '
        Me.tpEnter.AutoScroll = True
        Me.tpEnter.Controls.Add(Me.TableLayoutPanel1)
        Me.tpEnter.Controls.Add(Me.GroupBox2)
        Me.tpEnter.Location = New System.Drawing.Point(4, 25)
        Me.tpEnter.Name = "tpEnter"
        Me.tpEnter.Padding = New System.Windows.Forms.Padding(3)
        Me.tpEnter.Size = New System.Drawing.Size(652, 538)
        Me.tpEnter.TabIndex = 0
        Me.tpEnter.Text = "Enter"
        Me.tpEnter.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 228.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel8, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 275)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 25, 3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(641, 257)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.btnAddTasks)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(416, 131)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(222, 123)
        Me.Panel8.TabIndex = 1
        '
        'btnAddTasks
        '
        Me.btnAddTasks.Enabled = False
        Me.btnAddTasks.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddTasks.Location = New System.Drawing.Point(7, 19)
        Me.btnAddTasks.Name = "btnAddTasks"
        Me.btnAddTasks.Size = New System.Drawing.Size(100, 23)
        Me.btnAddTasks.TabIndex = 0
        Me.btnAddTasks.Text = "Add tasks"
        Me.ToolTip1.SetToolTip(Me.btnAddTasks, "Add tasks: Add to list on Added tab")
        Me.btnAddTasks.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.lblLater)
        Me.Panel4.Controls.Add(Me.txtLater)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(3, 131)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(407, 123)
        Me.Panel4.TabIndex = 9
        '
        'lblLater
        '
        Me.lblLater.AutoSize = True
        Me.lblLater.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLater.Location = New System.Drawing.Point(3, 0)
        Me.lblLater.Name = "lblLater"
        Me.lblLater.Size = New System.Drawing.Size(154, 16)
        Me.lblLater.TabIndex = 0
        Me.lblLater.Text = "Can Wait Until Later"
        '
        'txtLater
        '
        Me.txtLater.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLater.Location = New System.Drawing.Point(3, 19)
        Me.txtLater.Multiline = True
        Me.txtLater.Name = "txtLater"
        Me.txtLater.Size = New System.Drawing.Size(401, 101)
        Me.txtLater.TabIndex = 1
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(416, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(222, 122)
        Me.Panel5.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(3, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(210, 80)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Pay electric bill" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Return call from client" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Take kids to soccer practice" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Go to upcoming concert" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Read " & _
            "chapter 5 in math textbook"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 16)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Examples"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblToday)
        Me.Panel1.Controls.Add(Me.txtNow)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(407, 122)
        Me.Panel1.TabIndex = 0
        '
        'lblToday
        '
        Me.lblToday.AutoSize = True
        Me.lblToday.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToday.Location = New System.Drawing.Point(3, 0)
        Me.lblToday.Name = "lblToday"
        Me.lblToday.Size = New System.Drawing.Size(108, 16)
        Me.lblToday.TabIndex = 0
        Me.lblToday.Text = "Focus on Now"
        '
        'txtNow
        '
        Me.txtNow.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNow.Location = New System.Drawing.Point(3, 19)
        Me.txtNow.Multiline = True
        Me.txtNow.Name = "txtNow"
        Me.txtNow.Size = New System.Drawing.Size(401, 100)
        Me.txtNow.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(641, 241)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Instructions"
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(133, 143)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(232, 16)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Things that need to fixed or changed"
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(133, 159)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(225, 16)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "Things others have asked you to do"
        '
        'Label17
        '
        Me.Label17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoEllipsis = True
        Me.Label17.Location = New System.Drawing.Point(133, 178)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(496, 32)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "Things assigned to you as a result of emails you've received or meetings you've a" & _
            "ttended"
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(133, 210)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(222, 16)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "Things you've thought about doing"
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(133, 127)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(141, 16)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "Things you plan to do"
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(133, 111)
        Me.Label20.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(173, 16)
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "Things you've agreed to do"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 143)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 16)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Problems:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 159)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 16)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Requests:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 175)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(101, 16)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Conversations:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 210)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 16)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Ideas:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 127)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 16)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "Intentions:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 111)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 16)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Obligations:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Georgia", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 92)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 16)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Sources of Tasks"
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(625, 64)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "1. Enter tasks below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Click Add Tasks button." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Go to Added tab." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tip: Add" & _
            " as many as you like, but you only need a few to get started.  You can always ad" & _
            "d more later."
        '
        'tpAdded
        '
        Me.tpAdded.AutoScroll = True
        Me.tpAdded.Controls.Add(Me.dgvTasks)
        Me.tpAdded.Controls.Add(Me.lblGridTasks)
        Me.tpAdded.Controls.Add(Me.GroupBox3)
        Me.tpAdded.Location = New System.Drawing.Point(4, 25)
        Me.tpAdded.Name = "tpAdded"
        Me.tpAdded.Padding = New System.Windows.Forms.Padding(3, 3, 25, 25)
        Me.tpAdded.Size = New System.Drawing.Size(652, 538)
        Me.tpAdded.TabIndex = 1
        Me.tpAdded.Text = "Added"
        Me.tpAdded.UseVisualStyleBackColor = True
        '
        'dgvTasks
        '
        Me.dgvTasks.AllowUserToAddRows = False
        Me.dgvTasks.AllowUserToOrderColumns = True
        Me.dgvTasks.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvTasks.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvTasks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvTasks.AutoGenerateColumns = False
        Me.dgvTasks.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvTasks.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTasks.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgcTaskTtl, Me.dgcTaskPlanDate, Me.dgcTaskDueDate})
        Me.dgvTasks.ContextMenuStrip = Me.csTasks
        Me.dgvTasks.DataSource = Me.TasksBindingSource
        Me.dgvTasks.GridColor = System.Drawing.Color.LightGray
        Me.dgvTasks.Location = New System.Drawing.Point(6, 152)
        Me.dgvTasks.Name = "dgvTasks"
        Me.dgvTasks.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTasks.Size = New System.Drawing.Size(619, 371)
        Me.dgvTasks.TabIndex = 2
        '
        'dgcTaskTtl
        '
        Me.dgcTaskTtl.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.dgcTaskTtl.DataPropertyName = "Ttl"
        Me.dgcTaskTtl.Frozen = True
        Me.dgcTaskTtl.HeaderText = "Title"
        Me.dgcTaskTtl.MaxInputLength = 150
        Me.dgcTaskTtl.Name = "dgcTaskTtl"
        Me.dgcTaskTtl.Width = 61
        '
        'dgcTaskPlanDate
        '
        Me.dgcTaskPlanDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.dgcTaskPlanDate.DataPropertyName = "PlanDate"
        DataGridViewCellStyle2.Format = "ddd M/d yyyy"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.dgcTaskPlanDate.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgcTaskPlanDate.HeaderText = "Plan Date"
        Me.dgcTaskPlanDate.MaxInputLength = 10
        Me.dgcTaskPlanDate.Name = "dgcTaskPlanDate"
        Me.dgcTaskPlanDate.Width = 91
        '
        'dgcTaskDueDate
        '
        Me.dgcTaskDueDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.dgcTaskDueDate.DataPropertyName = "DueDate"
        DataGridViewCellStyle3.Format = "ddd M/d yyyy"
        Me.dgcTaskDueDate.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgcTaskDueDate.HeaderText = "Due Date"
        Me.dgcTaskDueDate.MaxInputLength = 10
        Me.dgcTaskDueDate.Name = "dgcTaskDueDate"
        Me.dgcTaskDueDate.Width = 88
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
        Me.lblGridTasks.Location = New System.Drawing.Point(3, 133)
        Me.lblGridTasks.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lblGridTasks.Name = "lblGridTasks"
        Me.lblGridTasks.Size = New System.Drawing.Size(148, 16)
        Me.lblGridTasks.TabIndex = 1
        Me.lblGridTasks.Text = "Tasks Added Today"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(619, 99)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Instructions"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(277, 64)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "1. Select any task you want to edit below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Right-click the task and click Edit." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Make the desired changed and click Save." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. Clos" & _
            "e this page."
        '
        'TasksTableAdapter
        '
        Me.TasksTableAdapter.ClearBeforeFill = True
        '
        'frmAddTasksUpcoming
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = My.MySettings.Default.FormBackColor
        Me.ClientSize = New System.Drawing.Size(870, 616)
        Me.Controls.Add(Me.SplitContainer1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "FormBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmAddTasksUpcoming"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Add Upcoming Tasks"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.TasksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TasksBindingSource.Sort = "TaskID DESC"
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tpEnter.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.tpAdded.ResumeLayout(False)
        Me.tpAdded.PerformLayout()
        CType(Me.dgvTasks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.csTasks.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tpEnter As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tpAdded As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblToday As System.Windows.Forms.Label
    Friend WithEvents txtNow As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TaskDBDataSet As DraroRel.TaskDBDataSet

    Friend WithEvents TasksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TasksTableAdapter As DraroRel.TaskDBDataSetTableAdapters.TasksTableAdapter
    Friend WithEvents dgvTasks As System.Windows.Forms.DataGridView
    Friend WithEvents lblGridTasks As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSummaryTasksAdded As System.Windows.Forms.Label
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents csTasks As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents csiTaskInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents csiTaskCompleted As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskInactive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskActive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents csiTaskPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents csiTaskDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskExcelList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskExcelRows As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblSummaryTasksToAdd As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskImportanceHigh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskImportanceMedium As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskImportanceLow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lblLater As System.Windows.Forms.Label
    Friend WithEvents txtLater As System.Windows.Forms.TextBox
    Friend WithEvents btnAddTasks As System.Windows.Forms.Button
    Friend WithEvents dgcTaskTtl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcTaskPlanDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcTaskDueDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
