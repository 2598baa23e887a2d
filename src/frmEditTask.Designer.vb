Partial Class frmEditTask
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label39 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim RcrngLabel As System.Windows.Forms.Label
        Dim InPrgrsLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditTask))
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chkInProgress = New System.Windows.Forms.CheckBox()
        Me.TasksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaskDBDataSet = New DraroRel.TaskDBDataSet()
        Me.cbxImportance = New System.Windows.Forms.ComboBox()
        Me.TblImportanceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lnkImportanceLow = New System.Windows.Forms.LinkLabel()
        Me.lnkImportanceMed = New System.Windows.Forms.LinkLabel()
        Me.lnkImportanceHigh = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.rbCompleted = New System.Windows.Forms.RadioButton()
        Me.rbInactive = New System.Windows.Forms.RadioButton()
        Me.rbActive = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dtpDateCompleted = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.dtpReminderDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpReminderTime = New System.Windows.Forms.DateTimePicker()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.chkReminderSet = New System.Windows.Forms.CheckBox()
        Me.tpPreparation = New System.Windows.Forms.TabPage()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblNotesCount = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.cbxCategory = New System.Windows.Forms.ComboBox()
        Me.TblCategoriesTasksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblNotes = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.nudDuration = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tpRepeat = New System.Windows.Forms.TabPage()
        Me.lnkClearRepeatDate = New System.Windows.Forms.LinkLabel()
        Me.lnkNextRepeatDate = New System.Windows.Forms.LinkLabel()
        Me.cbxFrequency = New System.Windows.Forms.ComboBox()
        Me.TblRepeatTypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lnkPriorRepeatDate = New System.Windows.Forms.LinkLabel()
        Me.chkRepeat = New System.Windows.Forms.CheckBox()
        Me.txtRepeatDate = New System.Windows.Forms.TextBox()
        Me.txtRepeatPattern = New System.Windows.Forms.TextBox()
        Me.nudInterval = New System.Windows.Forms.NumericUpDown()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.gbxWeekdays = New System.Windows.Forms.GroupBox()
        Me.lnkAll = New System.Windows.Forms.LinkLabel()
        Me.lnkWeekends = New System.Windows.Forms.LinkLabel()
        Me.lnkNone = New System.Windows.Forms.LinkLabel()
        Me.lnkWeekdays = New System.Windows.Forms.LinkLabel()
        Me.chkRepeatFr = New System.Windows.Forms.CheckBox()
        Me.chkRepeatSa = New System.Windows.Forms.CheckBox()
        Me.chkRepeatSu = New System.Windows.Forms.CheckBox()
        Me.chkRepeatTu = New System.Windows.Forms.CheckBox()
        Me.chkRepeatWe = New System.Windows.Forms.CheckBox()
        Me.chkRepeatTh = New System.Windows.Forms.CheckBox()
        Me.chkRepeatMo = New System.Windows.Forms.CheckBox()
        Me.lblInterval = New System.Windows.Forms.Label()
        Me.dtpRepeatStartDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpRepeatEndDate = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tpRelevance = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.rbDue = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.rbFocus = New System.Windows.Forms.RadioButton()
        Me.rbRelevanceUnassigned = New System.Windows.Forms.RadioButton()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.rbIndependentDue = New System.Windows.Forms.RadioButton()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.rbLong = New System.Windows.Forms.RadioButton()
        Me.rbShort = New System.Windows.Forms.RadioButton()
        Me.tbMid = New System.Windows.Forms.RadioButton()
        Me.rbUrgencyUnassigned = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.dtpDueDate = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.dtpDatePlanned = New System.Windows.Forms.DateTimePicker()
        Me.TasksBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.bniDelete = New System.Windows.Forms.ToolStripButton()
        Me.bniMoveFirst = New System.Windows.Forms.ToolStripButton()
        Me.bniMovePrevious = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.bniPosition = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.bniMoveNext = New System.Windows.Forms.ToolStripButton()
        Me.bniMoveLast = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.bniUndo = New System.Windows.Forms.ToolStripMenuItem()
        Me.bniAdd = New System.Windows.Forms.ToolStripButton()
        Me.bniSave = New System.Windows.Forms.ToolStripButton()
        Me.TasksTableAdapter = New DraroRel.TaskDBDataSetTableAdapters.TasksTableAdapter()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TblCategoriesTasksTableAdapter = New DraroRel.TaskDBDataSetTableAdapters.tblCategoriesTasksTableAdapter()
        Me.TblRepeatTypesTableAdapter = New DraroRel.TaskDBDataSetTableAdapters.tblRepeatTypesTableAdapter()
        Me.TblImportanceTableAdapter = New DraroRel.TaskDBDataSetTableAdapters.tblImportanceTableAdapter()
        Label39 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        RcrngLabel = New System.Windows.Forms.Label()
        InPrgrsLabel = New System.Windows.Forms.Label()
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TasksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblImportanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.tpPreparation.SuspendLayout()
        CType(Me.TblCategoriesTasksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpRepeat.SuspendLayout()
        CType(Me.TblRepeatTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxWeekdays.SuspendLayout()
        Me.tpRelevance.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TasksBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TasksBindingNavigator.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Label39
        Label39.AutoSize = True
        Label39.Location = New System.Drawing.Point(6, 136)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(94, 16)
        Label39.TabIndex = 8
        Label39.Text = "Repeat every:"
        'Label40
        Label40.AutoSize = True
        Label40.Location = New System.Drawing.Point(6, 51)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(79, 16)
        Label40.TabIndex = 2
        Label40.Text = "Frequency:"
        'RcrngLabel
        RcrngLabel.AutoSize = True
        RcrngLabel.Location = New System.Drawing.Point(6, 26)
        RcrngLabel.Name = "RcrngLabel"
        RcrngLabel.Size = New System.Drawing.Size(31, 16)
        RcrngLabel.TabIndex = 0
        RcrngLabel.Text = "Set:"
        'InPrgrsLabel
        InPrgrsLabel.AutoSize = True
        InPrgrsLabel.Location = New System.Drawing.Point(6, 49)
        InPrgrsLabel.Name = "InPrgrsLabel"
        InPrgrsLabel.Size = New System.Drawing.Size(83, 16)
        InPrgrsLabel.TabIndex = 5
        InPrgrsLabel.Text = "In progress:"
        'ToolStripContainer1.ContentPanel
        Me.ToolStripContainer1.ContentPanel.AutoScroll = True
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.Label1)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.TabControl1)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.btnCancel)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.btnSave)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.Label17)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.dtpDueDate)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.Label11)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.txtTitle)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.dtpDatePlanned)
        Me.ToolStripContainer1.ContentPanel.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(594, 543)
        'ToolStripContainer1
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer1.LeftToolStripPanelVisible = False
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.RightToolStripPanelVisible = False
        Me.ToolStripContainer1.Size = New System.Drawing.Size(594, 568)
        Me.ToolStripContainer1.TabIndex = 0
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        'ToolStripContainer1.TopToolStripPanel
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.TasksBindingNavigator)
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "*Title:"
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.tpPreparation)
        Me.TabControl1.Controls.Add(Me.tpRepeat)
        Me.TabControl1.Controls.Add(Me.tpRelevance)
        Me.TabControl1.Location = New System.Drawing.Point(12, 102)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(570, 413)
        Me.TabControl1.TabIndex = 6
        'TabPage4
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3, 25, 3, 3)
        Me.TabPage4.Size = New System.Drawing.Size(562, 384)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Completion"
        Me.TabPage4.UseVisualStyleBackColor = True
        'GroupBox4
        Me.GroupBox4.Controls.Add(InPrgrsLabel)
        Me.GroupBox4.Controls.Add(Me.chkInProgress)
        Me.GroupBox4.Controls.Add(Me.cbxImportance)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.lnkImportanceLow)
        Me.GroupBox4.Controls.Add(Me.lnkImportanceMed)
        Me.GroupBox4.Controls.Add(Me.lnkImportanceHigh)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 135)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(549, 100)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Priority Today"
        'chkInProgress
        Me.chkInProgress.AutoSize = True
        Me.chkInProgress.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "InPrgrs", True))
        Me.chkInProgress.Location = New System.Drawing.Point(113, 51)
        Me.chkInProgress.Name = "chkInProgress"
        Me.chkInProgress.Size = New System.Drawing.Size(15, 14)
        Me.chkInProgress.TabIndex = 6
        Me.chkInProgress.UseVisualStyleBackColor = True
        'TasksBindingSource
        Me.TasksBindingSource.DataMember = "Tasks"
        Me.TasksBindingSource.DataSource = Me.TaskDBDataSet
        'TaskDBDataSet
        Me.TaskDBDataSet.DataSetName = "TaskDBDataSet"
        Me.TaskDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'cbxImportance
        Me.cbxImportance.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TasksBindingSource, "Imprtnc", True))
        Me.cbxImportance.DataSource = Me.TblImportanceBindingSource
        Me.cbxImportance.DisplayMember = "Ttl"
        Me.cbxImportance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxImportance.FormattingEnabled = True
        Me.cbxImportance.Location = New System.Drawing.Point(113, 21)
        Me.cbxImportance.Name = "cbxImportance"
        Me.cbxImportance.Size = New System.Drawing.Size(100, 24)
        Me.cbxImportance.TabIndex = 1
        Me.cbxImportance.ValueMember = "ImprtncID"
        'TblImportanceBindingSource
        Me.TblImportanceBindingSource.DataMember = "tblImportance"
        Me.TblImportanceBindingSource.DataSource = Me.TaskDBDataSet
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(8, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(86, 16)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Importance:"
        'lnkImportanceLow
        Me.lnkImportanceLow.AutoSize = True
        Me.lnkImportanceLow.Location = New System.Drawing.Point(303, 24)
        Me.lnkImportanceLow.Name = "lnkImportanceLow"
        Me.lnkImportanceLow.Size = New System.Drawing.Size(34, 16)
        Me.lnkImportanceLow.TabIndex = 4
        Me.lnkImportanceLow.TabStop = True
        Me.lnkImportanceLow.Text = "Low"
        'lnkImportanceMed
        Me.lnkImportanceMed.AutoSize = True
        Me.lnkImportanceMed.Location = New System.Drawing.Point(262, 24)
        Me.lnkImportanceMed.Name = "lnkImportanceMed"
        Me.lnkImportanceMed.Size = New System.Drawing.Size(35, 16)
        Me.lnkImportanceMed.TabIndex = 3
        Me.lnkImportanceMed.TabStop = True
        Me.lnkImportanceMed.Text = "Med"
        'lnkImportanceHigh
        Me.lnkImportanceHigh.AutoSize = True
        Me.lnkImportanceHigh.Location = New System.Drawing.Point(219, 24)
        Me.lnkImportanceHigh.Name = "lnkImportanceHigh"
        Me.lnkImportanceHigh.Size = New System.Drawing.Size(37, 16)
        Me.lnkImportanceHigh.TabIndex = 2
        Me.lnkImportanceHigh.TabStop = True
        Me.lnkImportanceHigh.Text = "High"
        'GroupBox1
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.rbCompleted)
        Me.GroupBox1.Controls.Add(Me.rbInactive)
        Me.GroupBox1.Controls.Add(Me.rbActive)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.dtpDateCompleted)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(547, 101)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Status"
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(8, 27)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(53, 16)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Active:"
        'rbCompleted
        Me.rbCompleted.AutoSize = True
        Me.rbCompleted.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "Done", True))
        Me.rbCompleted.Location = New System.Drawing.Point(113, 67)
        Me.rbCompleted.Name = "rbCompleted"
        Me.rbCompleted.Size = New System.Drawing.Size(14, 13)
        Me.rbCompleted.TabIndex = 5
        Me.rbCompleted.TabStop = True
        Me.rbCompleted.UseVisualStyleBackColor = True
        'rbInactive
        Me.rbInactive.AutoSize = True
        Me.rbInactive.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "Inactv", True))
        Me.rbInactive.Location = New System.Drawing.Point(113, 48)
        Me.rbInactive.Name = "rbInactive"
        Me.rbInactive.Size = New System.Drawing.Size(14, 13)
        Me.rbInactive.TabIndex = 3
        Me.rbInactive.TabStop = True
        Me.rbInactive.UseVisualStyleBackColor = True
        'rbActive
        Me.rbActive.AutoSize = True
        Me.rbActive.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "Actv", True))
        Me.rbActive.Location = New System.Drawing.Point(113, 29)
        Me.rbActive.Name = "rbActive"
        Me.rbActive.Size = New System.Drawing.Size(14, 13)
        Me.rbActive.TabIndex = 1
        Me.rbActive.TabStop = True
        Me.rbActive.UseVisualStyleBackColor = True
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(144, 65)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(109, 16)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Date completed:"
        'dtpDateCompleted
        Me.dtpDateCompleted.CustomFormat = "ddd M/d/yyyy"
        Me.dtpDateCompleted.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateCompleted.Location = New System.Drawing.Point(259, 62)
        Me.dtpDateCompleted.Name = "dtpDateCompleted"
        Me.dtpDateCompleted.ShowCheckBox = True
        Me.dtpDateCompleted.Size = New System.Drawing.Size(200, 22)
        Me.dtpDateCompleted.TabIndex = 7
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Inactive:"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Completed:"
        'GroupBox3
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.dtpReminderDate)
        Me.GroupBox3.Controls.Add(Me.dtpReminderTime)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.chkReminderSet)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 241)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(550, 100)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Reminder"
        'dtpReminderDate
        Me.dtpReminderDate.CustomFormat = "ddd M/d/yyyy"
        Me.dtpReminderDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReminderDate.Location = New System.Drawing.Point(113, 41)
        Me.dtpReminderDate.Name = "dtpReminderDate"
        Me.dtpReminderDate.ShowCheckBox = True
        Me.dtpReminderDate.Size = New System.Drawing.Size(200, 22)
        Me.dtpReminderDate.TabIndex = 3
        'dtpReminderTime
        Me.dtpReminderTime.CustomFormat = "h:mm tt"
        Me.dtpReminderTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReminderTime.Location = New System.Drawing.Point(113, 69)
        Me.dtpReminderTime.Name = "dtpReminderTime"
        Me.dtpReminderTime.ShowCheckBox = True
        Me.dtpReminderTime.ShowUpDown = True
        Me.dtpReminderTime.Size = New System.Drawing.Size(150, 22)
        Me.dtpReminderTime.TabIndex = 5
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 44)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 16)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "Date:"
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 72)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(43, 16)
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "Time:"
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 18)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(31, 16)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Set:"
        'chkReminderSet
        Me.chkReminderSet.AutoSize = True
        Me.chkReminderSet.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "Rmdr", True))
        Me.chkReminderSet.Location = New System.Drawing.Point(113, 21)
        Me.chkReminderSet.Name = "chkReminderSet"
        Me.chkReminderSet.Size = New System.Drawing.Size(15, 14)
        Me.chkReminderSet.TabIndex = 1
        Me.chkReminderSet.UseVisualStyleBackColor = True
        'tpPreparation
        Me.tpPreparation.Controls.Add(Me.Label19)
        Me.tpPreparation.Controls.Add(Me.lblNotesCount)
        Me.tpPreparation.Controls.Add(Me.txtNotes)
        Me.tpPreparation.Controls.Add(Me.cbxCategory)
        Me.tpPreparation.Controls.Add(Me.lblNotes)
        Me.tpPreparation.Controls.Add(Me.Label20)
        Me.tpPreparation.Controls.Add(Me.nudDuration)
        Me.tpPreparation.Controls.Add(Me.Label22)
        Me.tpPreparation.Location = New System.Drawing.Point(4, 22)
        Me.tpPreparation.Name = "tpPreparation"
        Me.tpPreparation.Padding = New System.Windows.Forms.Padding(3, 25, 3, 3)
        Me.tpPreparation.Size = New System.Drawing.Size(562, 387)
        Me.tpPreparation.TabIndex = 6
        Me.tpPreparation.Text = "Preparation"
        Me.tpPreparation.UseVisualStyleBackColor = True
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 60)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(67, 16)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Duration:"
        'lblNotesCount
        Me.lblNotesCount.AutoSize = True
        Me.lblNotesCount.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotesCount.Location = New System.Drawing.Point(6, 105)
        Me.lblNotesCount.Name = "lblNotesCount"
        Me.lblNotesCount.Size = New System.Drawing.Size(49, 16)
        Me.lblNotesCount.TabIndex = 6
        Me.lblNotesCount.Text = "0 lines"
        'txtNotes
        Me.txtNotes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Nts", True))
        Me.txtNotes.Location = New System.Drawing.Point(95, 86)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(432, 298)
        Me.txtNotes.TabIndex = 7
        Me.txtNotes.Tag = "Notes: Additional information for this task that is needed to complete it."
        'cbxCategory
        Me.cbxCategory.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbxCategory.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbxCategory.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TasksBindingSource, "Ctgry", True))
        Me.cbxCategory.DataSource = Me.TblCategoriesTasksBindingSource
        Me.cbxCategory.DisplayMember = "Ctgry"
        Me.cbxCategory.FormattingEnabled = True
        Me.cbxCategory.Location = New System.Drawing.Point(95, 28)
        Me.cbxCategory.Name = "cbxCategory"
        Me.cbxCategory.Size = New System.Drawing.Size(200, 24)
        Me.cbxCategory.TabIndex = 1
        Me.cbxCategory.ValueMember = "Ctgry"
        'TblCategoriesTasksBindingSource
        Me.TblCategoriesTasksBindingSource.DataMember = "tblCategoriesTasks"
        Me.TblCategoriesTasksBindingSource.DataSource = Me.TaskDBDataSet
        'lblNotes
        Me.lblNotes.AutoSize = True
        Me.lblNotes.Location = New System.Drawing.Point(5, 89)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(48, 16)
        Me.lblNotes.TabIndex = 5
        Me.lblNotes.Text = "Notes:"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 31)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(68, 16)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Category:"
        'nudDuration
        Me.nudDuration.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TasksBindingSource, "DrtnHrs", True))
        Me.nudDuration.DecimalPlaces = 2
        Me.nudDuration.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.nudDuration.Location = New System.Drawing.Point(95, 58)
        Me.nudDuration.Maximum = New Decimal(New Integer() {48, 0, 0, 0})
        Me.nudDuration.Name = "nudDuration"
        Me.nudDuration.Size = New System.Drawing.Size(75, 22)
        Me.nudDuration.TabIndex = 3
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(176, 60)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(44, 16)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "hours"
        'tpRepeat
        Me.tpRepeat.AutoScroll = True
        Me.tpRepeat.Controls.Add(Me.lnkClearRepeatDate)
        Me.tpRepeat.Controls.Add(Me.lnkNextRepeatDate)
        Me.tpRepeat.Controls.Add(Me.cbxFrequency)
        Me.tpRepeat.Controls.Add(RcrngLabel)
        Me.tpRepeat.Controls.Add(Me.lnkPriorRepeatDate)
        Me.tpRepeat.Controls.Add(Label40)
        Me.tpRepeat.Controls.Add(Me.chkRepeat)
        Me.tpRepeat.Controls.Add(Me.txtRepeatDate)
        Me.tpRepeat.Controls.Add(Me.txtRepeatPattern)
        Me.tpRepeat.Controls.Add(Me.nudInterval)
        Me.tpRepeat.Controls.Add(Me.Label37)
        Me.tpRepeat.Controls.Add(Me.Label18)
        Me.tpRepeat.Controls.Add(Label39)
        Me.tpRepeat.Controls.Add(Me.Label30)
        Me.tpRepeat.Controls.Add(Me.gbxWeekdays)
        Me.tpRepeat.Controls.Add(Me.lblInterval)
        Me.tpRepeat.Controls.Add(Me.dtpRepeatStartDate)
        Me.tpRepeat.Controls.Add(Me.dtpRepeatEndDate)
        Me.tpRepeat.Controls.Add(Me.Label9)
        Me.tpRepeat.Location = New System.Drawing.Point(4, 25)
        Me.tpRepeat.Name = "tpRepeat"
        Me.tpRepeat.Padding = New System.Windows.Forms.Padding(3, 25, 3, 3)
        Me.tpRepeat.Size = New System.Drawing.Size(562, 384)
        Me.tpRepeat.TabIndex = 2
        Me.tpRepeat.Text = "Repeat"
        Me.tpRepeat.UseVisualStyleBackColor = True
        'lnkClearRepeatDate
        Me.lnkClearRepeatDate.AutoSize = True
        Me.lnkClearRepeatDate.Location = New System.Drawing.Point(282, 193)
        Me.lnkClearRepeatDate.Name = "lnkClearRepeatDate"
        Me.lnkClearRepeatDate.Size = New System.Drawing.Size(40, 16)
        Me.lnkClearRepeatDate.TabIndex = 15
        Me.lnkClearRepeatDate.TabStop = True
        Me.lnkClearRepeatDate.Text = "Clear"
        'lnkNextRepeatDate
        Me.lnkNextRepeatDate.AutoSize = True
        Me.lnkNextRepeatDate.Location = New System.Drawing.Point(374, 193)
        Me.lnkNextRepeatDate.Name = "lnkNextRepeatDate"
        Me.lnkNextRepeatDate.Size = New System.Drawing.Size(38, 16)
        Me.lnkNextRepeatDate.TabIndex = 17
        Me.lnkNextRepeatDate.TabStop = True
        Me.lnkNextRepeatDate.Text = "Next"
        'cbxFrequency
        Me.cbxFrequency.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TasksBindingSource, "RcrngPlanType", True))
        Me.cbxFrequency.DataSource = Me.TblRepeatTypesBindingSource
        Me.cbxFrequency.DisplayMember = "Ttl"
        Me.cbxFrequency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxFrequency.Enabled = False
        Me.cbxFrequency.FormattingEnabled = True
        Me.cbxFrequency.Location = New System.Drawing.Point(126, 48)
        Me.cbxFrequency.Name = "cbxFrequency"
        Me.cbxFrequency.Size = New System.Drawing.Size(200, 24)
        Me.cbxFrequency.TabIndex = 3
        Me.cbxFrequency.ValueMember = "TypeID"
        'TblRepeatTypesBindingSource
        Me.TblRepeatTypesBindingSource.DataMember = "tblRepeatTypes"
        Me.TblRepeatTypesBindingSource.DataSource = Me.TaskDBDataSet
        'lnkPriorRepeatDate
        Me.lnkPriorRepeatDate.AutoSize = True
        Me.lnkPriorRepeatDate.Location = New System.Drawing.Point(328, 193)
        Me.lnkPriorRepeatDate.Name = "lnkPriorRepeatDate"
        Me.lnkPriorRepeatDate.Size = New System.Drawing.Size(40, 16)
        Me.lnkPriorRepeatDate.TabIndex = 16
        Me.lnkPriorRepeatDate.TabStop = True
        Me.lnkPriorRepeatDate.Text = "Prior"
        'chkRepeat
        Me.chkRepeat.AutoSize = True
        Me.chkRepeat.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "RcrngPlan", True))
        Me.chkRepeat.Location = New System.Drawing.Point(126, 28)
        Me.chkRepeat.Name = "chkRepeat"
        Me.chkRepeat.Size = New System.Drawing.Size(15, 14)
        Me.chkRepeat.TabIndex = 1
        Me.chkRepeat.UseVisualStyleBackColor = True
        'txtRepeatDate
        Me.txtRepeatDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "RcrngPlanDate", True))
        Me.txtRepeatDate.Location = New System.Drawing.Point(126, 190)
        Me.txtRepeatDate.Name = "txtRepeatDate"
        Me.txtRepeatDate.ReadOnly = True
        Me.txtRepeatDate.Size = New System.Drawing.Size(150, 22)
        Me.txtRepeatDate.TabIndex = 14
        'txtRepeatPattern
        Me.txtRepeatPattern.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "DsplyRcrngPlan", True))
        Me.txtRepeatPattern.Location = New System.Drawing.Point(126, 162)
        Me.txtRepeatPattern.Name = "txtRepeatPattern"
        Me.txtRepeatPattern.ReadOnly = True
        Me.txtRepeatPattern.Size = New System.Drawing.Size(411, 22)
        Me.txtRepeatPattern.TabIndex = 12
        'nudInterval
        Me.nudInterval.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TasksBindingSource, "RcrngPlanIntrvl", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0))
        Me.nudInterval.Enabled = False
        Me.nudInterval.Location = New System.Drawing.Point(126, 134)
        Me.nudInterval.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.nudInterval.Name = "nudInterval"
        Me.nudInterval.Size = New System.Drawing.Size(75, 22)
        Me.nudInterval.TabIndex = 9
        Me.nudInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 193)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(115, 16)
        Me.Label37.TabIndex = 13
        Me.Label37.Text = "Next repeat date:"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 165)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 16)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Pattern:"
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(5, 81)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(72, 16)
        Me.Label30.TabIndex = 4
        Me.Label30.Text = "Start date:"
        'gbxWeekdays
        Me.gbxWeekdays.Controls.Add(Me.lnkAll)
        Me.gbxWeekdays.Controls.Add(Me.lnkWeekends)
        Me.gbxWeekdays.Controls.Add(Me.lnkNone)
        Me.gbxWeekdays.Controls.Add(Me.lnkWeekdays)
        Me.gbxWeekdays.Controls.Add(Me.chkRepeatFr)
        Me.gbxWeekdays.Controls.Add(Me.chkRepeatSa)
        Me.gbxWeekdays.Controls.Add(Me.chkRepeatSu)
        Me.gbxWeekdays.Controls.Add(Me.chkRepeatTu)
        Me.gbxWeekdays.Controls.Add(Me.chkRepeatWe)
        Me.gbxWeekdays.Controls.Add(Me.chkRepeatTh)
        Me.gbxWeekdays.Controls.Add(Me.chkRepeatMo)
        Me.gbxWeekdays.Enabled = False
        Me.gbxWeekdays.Location = New System.Drawing.Point(5, 217)
        Me.gbxWeekdays.Name = "gbxWeekdays"
        Me.gbxWeekdays.Size = New System.Drawing.Size(477, 137)
        Me.gbxWeekdays.TabIndex = 18
        Me.gbxWeekdays.TabStop = False
        Me.gbxWeekdays.Text = "Weekdays"
        'lnkAll
        Me.lnkAll.AutoSize = True
        Me.lnkAll.Location = New System.Drawing.Point(372, 74)
        Me.lnkAll.Name = "lnkAll"
        Me.lnkAll.Size = New System.Drawing.Size(26, 16)
        Me.lnkAll.TabIndex = 9
        Me.lnkAll.TabStop = True
        Me.lnkAll.Text = "All"
        'lnkWeekends
        Me.lnkWeekends.AutoSize = True
        Me.lnkWeekends.Location = New System.Drawing.Point(372, 48)
        Me.lnkWeekends.Name = "lnkWeekends"
        Me.lnkWeekends.Size = New System.Drawing.Size(70, 16)
        Me.lnkWeekends.TabIndex = 8
        Me.lnkWeekends.TabStop = True
        Me.lnkWeekends.Text = "Weekends"
        'lnkNone
        Me.lnkNone.AutoSize = True
        Me.lnkNone.Location = New System.Drawing.Point(372, 100)
        Me.lnkNone.Name = "lnkNone"
        Me.lnkNone.Size = New System.Drawing.Size(41, 16)
        Me.lnkNone.TabIndex = 10
        Me.lnkNone.TabStop = True
        Me.lnkNone.Text = "None"
        'lnkWeekdays
        Me.lnkWeekdays.AutoSize = True
        Me.lnkWeekdays.Location = New System.Drawing.Point(372, 22)
        Me.lnkWeekdays.Name = "lnkWeekdays"
        Me.lnkWeekdays.Size = New System.Drawing.Size(70, 16)
        Me.lnkWeekdays.TabIndex = 7
        Me.lnkWeekdays.TabStop = True
        Me.lnkWeekdays.Text = "Weekdays"
        'chkRepeatFr
        Me.chkRepeatFr.AutoSize = True
        Me.chkRepeatFr.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "RcrngPlanFr", True))
        Me.chkRepeatFr.Location = New System.Drawing.Point(121, 48)
        Me.chkRepeatFr.Name = "chkRepeatFr"
        Me.chkRepeatFr.Size = New System.Drawing.Size(54, 17)
        Me.chkRepeatFr.TabIndex = 4
        Me.chkRepeatFr.Text = "Friday"
        Me.chkRepeatFr.UseVisualStyleBackColor = True
        'chkRepeatSa
        Me.chkRepeatSa.AutoSize = True
        Me.chkRepeatSa.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "RcrngPlanSa", True))
        Me.chkRepeatSa.Location = New System.Drawing.Point(234, 21)
        Me.chkRepeatSa.Name = "chkRepeatSa"
        Me.chkRepeatSa.Size = New System.Drawing.Size(68, 17)
        Me.chkRepeatSa.TabIndex = 5
        Me.chkRepeatSa.Text = "Saturday"
        Me.chkRepeatSa.UseVisualStyleBackColor = True
        'chkRepeatSu
        Me.chkRepeatSu.AutoSize = True
        Me.chkRepeatSu.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "RcrngPlanSu", True))
        Me.chkRepeatSu.Location = New System.Drawing.Point(234, 47)
        Me.chkRepeatSu.Name = "chkRepeatSu"
        Me.chkRepeatSu.Size = New System.Drawing.Size(62, 17)
        Me.chkRepeatSu.TabIndex = 6
        Me.chkRepeatSu.Text = "Sunday"
        Me.chkRepeatSu.UseVisualStyleBackColor = True
        'chkRepeatTu
        Me.chkRepeatTu.AutoSize = True
        Me.chkRepeatTu.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "RcrngPlanTu", True))
        Me.chkRepeatTu.Location = New System.Drawing.Point(6, 47)
        Me.chkRepeatTu.Name = "chkRepeatTu"
        Me.chkRepeatTu.Size = New System.Drawing.Size(67, 17)
        Me.chkRepeatTu.TabIndex = 1
        Me.chkRepeatTu.Text = "Tuesday"
        Me.chkRepeatTu.UseVisualStyleBackColor = True
        'chkRepeatWe
        Me.chkRepeatWe.AutoSize = True
        Me.chkRepeatWe.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "RcrngPlanWe", True))
        Me.chkRepeatWe.Location = New System.Drawing.Point(6, 73)
        Me.chkRepeatWe.Name = "chkRepeatWe"
        Me.chkRepeatWe.Size = New System.Drawing.Size(83, 17)
        Me.chkRepeatWe.TabIndex = 2
        Me.chkRepeatWe.Text = "Wednesday"
        Me.chkRepeatWe.UseVisualStyleBackColor = True
        'chkRepeatTh
        Me.chkRepeatTh.AutoSize = True
        Me.chkRepeatTh.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "RcrngPlanTh", True))
        Me.chkRepeatTh.Location = New System.Drawing.Point(121, 22)
        Me.chkRepeatTh.Name = "chkRepeatTh"
        Me.chkRepeatTh.Size = New System.Drawing.Size(70, 17)
        Me.chkRepeatTh.TabIndex = 3
        Me.chkRepeatTh.Text = "Thursday"
        Me.chkRepeatTh.UseVisualStyleBackColor = True
        'chkRepeatMo
        Me.chkRepeatMo.AutoSize = True
        Me.chkRepeatMo.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "RcrngPlanMo", True))
        Me.chkRepeatMo.Location = New System.Drawing.Point(6, 21)
        Me.chkRepeatMo.Name = "chkRepeatMo"
        Me.chkRepeatMo.Size = New System.Drawing.Size(64, 17)
        Me.chkRepeatMo.TabIndex = 0
        Me.chkRepeatMo.Text = "Monday"
        Me.chkRepeatMo.UseVisualStyleBackColor = True
        'lblInterval
        Me.lblInterval.AutoSize = True
        Me.lblInterval.Location = New System.Drawing.Point(207, 136)
        Me.lblInterval.Name = "lblInterval"
        Me.lblInterval.Size = New System.Drawing.Size(45, 16)
        Me.lblInterval.TabIndex = 10
        Me.lblInterval.Text = "weeks"
        'dtpRepeatStartDate
        Me.dtpRepeatStartDate.Checked = False
        Me.dtpRepeatStartDate.CustomFormat = "ddd M/d/yyyy"
        Me.dtpRepeatStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRepeatStartDate.Location = New System.Drawing.Point(126, 78)
        Me.dtpRepeatStartDate.Name = "dtpRepeatStartDate"
        Me.dtpRepeatStartDate.ShowCheckBox = True
        Me.dtpRepeatStartDate.Size = New System.Drawing.Size(200, 22)
        Me.dtpRepeatStartDate.TabIndex = 5
        'dtpRepeatEndDate
        Me.dtpRepeatEndDate.Checked = False
        Me.dtpRepeatEndDate.CustomFormat = "ddd M/d/yyyy"
        Me.dtpRepeatEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRepeatEndDate.Location = New System.Drawing.Point(126, 106)
        Me.dtpRepeatEndDate.Name = "dtpRepeatEndDate"
        Me.dtpRepeatEndDate.ShowCheckBox = True
        Me.dtpRepeatEndDate.Size = New System.Drawing.Size(200, 22)
        Me.dtpRepeatEndDate.TabIndex = 7
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 109)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 16)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "End date:"
        'tpRelevance
        Me.tpRelevance.Controls.Add(Me.GroupBox7)
        Me.tpRelevance.Controls.Add(Me.GroupBox2)
        Me.tpRelevance.Location = New System.Drawing.Point(4, 22)
        Me.tpRelevance.Name = "tpRelevance"
        Me.tpRelevance.Padding = New System.Windows.Forms.Padding(3, 25, 3, 3)
        Me.tpRelevance.Size = New System.Drawing.Size(562, 387)
        Me.tpRelevance.TabIndex = 1
        Me.tpRelevance.Text = "Relevance"
        Me.tpRelevance.UseVisualStyleBackColor = True
        'GroupBox7
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.Label5)
        Me.GroupBox7.Controls.Add(Me.rbDue)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.rbFocus)
        Me.GroupBox7.Controls.Add(Me.rbRelevanceUnassigned)
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 28)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(541, 99)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Overall"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(185, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Within 1 week"
        'rbDue
        Me.rbDue.AutoSize = True
        Me.rbDue.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "Due", True))
        Me.rbDue.Location = New System.Drawing.Point(163, 44)
        Me.rbDue.Name = "rbDue"
        Me.rbDue.Size = New System.Drawing.Size(14, 13)
        Me.rbDue.TabIndex = 3
        Me.rbDue.TabStop = True
        Me.rbDue.UseVisualStyleBackColor = True
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 16)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Due:"
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 23)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(83, 16)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Unassigned:"
        'rbFocus
        Me.rbFocus.AutoSize = True
        Me.rbFocus.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "IndpndtFocus", True))
        Me.rbFocus.Location = New System.Drawing.Point(164, 63)
        Me.rbFocus.Name = "rbFocus"
        Me.rbFocus.Size = New System.Drawing.Size(14, 13)
        Me.rbFocus.TabIndex = 5
        Me.rbFocus.TabStop = True
        Me.rbFocus.UseVisualStyleBackColor = True
        'rbRelevanceUnassigned
        Me.rbRelevanceUnassigned.AutoSize = True
        Me.rbRelevanceUnassigned.Location = New System.Drawing.Point(163, 25)
        Me.rbRelevanceUnassigned.Name = "rbRelevanceUnassigned"
        Me.rbRelevanceUnassigned.Size = New System.Drawing.Size(14, 13)
        Me.rbRelevanceUnassigned.TabIndex = 1
        Me.rbRelevanceUnassigned.TabStop = True
        Me.rbRelevanceUnassigned.UseVisualStyleBackColor = True
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 61)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(49, 16)
        Me.Label33.TabIndex = 4
        Me.Label33.Text = "Focus:"
        'GroupBox2
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.rbIndependentDue)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.rbLong)
        Me.GroupBox2.Controls.Add(Me.rbShort)
        Me.GroupBox2.Controls.Add(Me.tbMid)
        Me.GroupBox2.Controls.Add(Me.rbUrgencyUnassigned)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 133)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(541, 132)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Independent"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(184, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Within 1 month"
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(184, 75)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(111, 16)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "Within 3 months"
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(184, 94)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(92, 16)
        Me.Label35.TabIndex = 12
        Me.Label35.Text = "Within 1 year"
        'rbIndependentDue
        Me.rbIndependentDue.AutoSize = True
        Me.rbIndependentDue.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "IndpndtDue", True))
        Me.rbIndependentDue.Location = New System.Drawing.Point(164, 39)
        Me.rbIndependentDue.Name = "rbIndependentDue"
        Me.rbIndependentDue.Size = New System.Drawing.Size(14, 13)
        Me.rbIndependentDue.TabIndex = 3
        Me.rbIndependentDue.TabStop = True
        Me.rbIndependentDue.UseVisualStyleBackColor = True
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 37)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(36, 16)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Due:"
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 18)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(83, 16)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "Unassigned:"
        'rbLong
        Me.rbLong.AutoSize = True
        Me.rbLong.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "IndpndtLong", True))
        Me.rbLong.Location = New System.Drawing.Point(164, 96)
        Me.rbLong.Name = "rbLong"
        Me.rbLong.Size = New System.Drawing.Size(14, 13)
        Me.rbLong.TabIndex = 11
        Me.rbLong.TabStop = True
        Me.rbLong.UseVisualStyleBackColor = True
        'rbShort
        Me.rbShort.AutoSize = True
        Me.rbShort.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "IndpndtShort", True))
        Me.rbShort.Location = New System.Drawing.Point(164, 58)
        Me.rbShort.Name = "rbShort"
        Me.rbShort.Size = New System.Drawing.Size(14, 13)
        Me.rbShort.TabIndex = 5
        Me.rbShort.TabStop = True
        Me.rbShort.UseVisualStyleBackColor = True
        'tbMid
        Me.tbMid.AutoSize = True
        Me.tbMid.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TasksBindingSource, "IndpndtMid", True))
        Me.tbMid.Location = New System.Drawing.Point(164, 77)
        Me.tbMid.Name = "tbMid"
        Me.tbMid.Size = New System.Drawing.Size(14, 13)
        Me.tbMid.TabIndex = 8
        Me.tbMid.TabStop = True
        Me.tbMid.UseVisualStyleBackColor = True
        'rbUrgencyUnassigned
        Me.rbUrgencyUnassigned.AutoSize = True
        Me.rbUrgencyUnassigned.Location = New System.Drawing.Point(164, 20)
        Me.rbUrgencyUnassigned.Name = "rbUrgencyUnassigned"
        Me.rbUrgencyUnassigned.Size = New System.Drawing.Size(14, 13)
        Me.rbUrgencyUnassigned.TabIndex = 1
        Me.rbUrgencyUnassigned.TabStop = True
        Me.rbUrgencyUnassigned.UseVisualStyleBackColor = True
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 16)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Short term:"
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 75)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(69, 16)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Mid term:"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 94)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 16)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Long term:"
        'btnCancel
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(477, 42)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(105, 23)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        'btnSave
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Enabled = False
        Me.btnSave.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(477, 13)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(105, 23)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "Save && close"
        Me.btnSave.UseVisualStyleBackColor = True
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 44)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(93, 16)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Date planned:"
        'dtpDueDate
        Me.dtpDueDate.CustomFormat = "ddd M/d/yyyy"
        Me.dtpDueDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDueDate.Location = New System.Drawing.Point(111, 69)
        Me.dtpDueDate.Name = "dtpDueDate"
        Me.dtpDueDate.ShowCheckBox = True
        Me.dtpDueDate.Size = New System.Drawing.Size(200, 22)
        Me.dtpDueDate.TabIndex = 5
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 16)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Due date:"
        'txtTitle
        Me.txtTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Ttl", True))
        Me.txtTitle.Location = New System.Drawing.Point(111, 13)
        Me.txtTitle.MaxLength = 150
        Me.txtTitle.Multiline = True
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTitle.Size = New System.Drawing.Size(337, 23)
        Me.txtTitle.TabIndex = 1
        Me.txtTitle.Tag = "Title: The name you want to give this task that will be displayed in lists and on " & _
    "reports."
        'dtpDatePlanned
        Me.dtpDatePlanned.CustomFormat = "ddd M/d/yyyy"
        Me.dtpDatePlanned.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDatePlanned.Location = New System.Drawing.Point(111, 41)
        Me.dtpDatePlanned.Name = "dtpDatePlanned"
        Me.dtpDatePlanned.ShowCheckBox = True
        Me.dtpDatePlanned.Size = New System.Drawing.Size(200, 22)
        Me.dtpDatePlanned.TabIndex = 3
        'TasksBindingNavigator
        Me.TasksBindingNavigator.AddNewItem = Nothing
        Me.TasksBindingNavigator.BindingSource = Me.TasksBindingSource
        Me.TasksBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TasksBindingNavigator.DeleteItem = Me.bniDelete
        Me.TasksBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.TasksBindingNavigator.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TasksBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bniMoveFirst, Me.bniMovePrevious, Me.BindingNavigatorSeparator, Me.bniPosition, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.bniMoveNext, Me.bniMoveLast, Me.BindingNavigatorSeparator2, Me.bniDelete, Me.bniUndo, Me.bniAdd, Me.bniSave})
        Me.TasksBindingNavigator.Location = New System.Drawing.Point(3, 0)
        Me.TasksBindingNavigator.MoveFirstItem = Nothing
        Me.TasksBindingNavigator.MoveLastItem = Nothing
        Me.TasksBindingNavigator.MoveNextItem = Nothing
        Me.TasksBindingNavigator.MovePreviousItem = Nothing
        Me.TasksBindingNavigator.Name = "TasksBindingNavigator"
        Me.TasksBindingNavigator.PositionItem = Me.bniPosition
        Me.TasksBindingNavigator.Size = New System.Drawing.Size(315, 25)
        Me.TasksBindingNavigator.TabIndex = 0
        Me.TasksBindingNavigator.Text = "BindingNavigator1"
        'BindingNavigatorCountItem
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        'bniDelete
        Me.bniDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bniDelete.Image = CType(resources.GetObject("bniDelete.Image"), System.Drawing.Image)
        Me.bniDelete.Name = "bniDelete"
        Me.bniDelete.RightToLeftAutoMirrorImage = True
        Me.bniDelete.Size = New System.Drawing.Size(23, 22)
        Me.bniDelete.Text = "Delete"
        'bniMoveFirst
        Me.bniMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bniMoveFirst.Image = CType(resources.GetObject("bniMoveFirst.Image"), System.Drawing.Image)
        Me.bniMoveFirst.Name = "bniMoveFirst"
        Me.bniMoveFirst.RightToLeftAutoMirrorImage = True
        Me.bniMoveFirst.Size = New System.Drawing.Size(23, 22)
        Me.bniMoveFirst.Text = "Move first"
        'bniMovePrevious
        Me.bniMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bniMovePrevious.Image = CType(resources.GetObject("bniMovePrevious.Image"), System.Drawing.Image)
        Me.bniMovePrevious.Name = "bniMovePrevious"
        Me.bniMovePrevious.RightToLeftAutoMirrorImage = True
        Me.bniMovePrevious.Size = New System.Drawing.Size(23, 22)
        Me.bniMovePrevious.Text = "Move previous"
        'BindingNavigatorSeparator
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        'bniPosition
        Me.bniPosition.AccessibleName = "Position"
        Me.bniPosition.AutoSize = False
        Me.bniPosition.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bniPosition.Name = "bniPosition"
        Me.bniPosition.Size = New System.Drawing.Size(50, 22)
        Me.bniPosition.Text = "0"
        Me.bniPosition.ToolTipText = "Current position"
        'BindingNavigatorSeparator1
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        'bniMoveNext
        Me.bniMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bniMoveNext.Image = CType(resources.GetObject("bniMoveNext.Image"), System.Drawing.Image)
        Me.bniMoveNext.Name = "bniMoveNext"
        Me.bniMoveNext.RightToLeftAutoMirrorImage = True
        Me.bniMoveNext.Size = New System.Drawing.Size(23, 22)
        Me.bniMoveNext.Text = "Move next"
        'bniMoveLast
        Me.bniMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bniMoveLast.Image = CType(resources.GetObject("bniMoveLast.Image"), System.Drawing.Image)
        Me.bniMoveLast.Name = "bniMoveLast"
        Me.bniMoveLast.RightToLeftAutoMirrorImage = True
        Me.bniMoveLast.Size = New System.Drawing.Size(23, 22)
        Me.bniMoveLast.Text = "Move last"
        'BindingNavigatorSeparator2
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        'bniUndo
        Me.bniUndo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bniUndo.Image = CType(resources.GetObject("bniUndo.Image"), System.Drawing.Image)
        Me.bniUndo.ImageTransparentColor = System.Drawing.Color.Black
        Me.bniUndo.Name = "bniUndo"
        Me.bniUndo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.bniUndo.Size = New System.Drawing.Size(28, 25)
        Me.bniUndo.Text = "&Undo"
        'bniAdd
        Me.bniAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bniAdd.Image = CType(resources.GetObject("bniAdd.Image"), System.Drawing.Image)
        Me.bniAdd.Name = "bniAdd"
        Me.bniAdd.RightToLeftAutoMirrorImage = True
        Me.bniAdd.Size = New System.Drawing.Size(23, 22)
        Me.bniAdd.Text = "Add new"
        'bniSave
        Me.bniSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bniSave.Image = CType(resources.GetObject("bniSave.Image"), System.Drawing.Image)
        Me.bniSave.Name = "bniSave"
        Me.bniSave.Size = New System.Drawing.Size(23, 22)
        Me.bniSave.Text = "Save Data"
        'TasksTableAdapter
        Me.TasksTableAdapter.ClearBeforeFill = True
        'ErrorProvider1
        Me.ErrorProvider1.ContainerControl = Me
        'TblCategoriesTasksTableAdapter
        Me.TblCategoriesTasksTableAdapter.ClearBeforeFill = True
        'TblRepeatTypesTableAdapter
        Me.TblRepeatTypesTableAdapter.ClearBeforeFill = True
        'TblImportanceTableAdapter
        Me.TblImportanceTableAdapter.ClearBeforeFill = True
        'frmEditTask
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = My.MySettings.Default.FormBackColor
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(594, 568)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "FormBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimizeBox = False
        Me.Name = "frmEditTask"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edit Task"
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.ContentPanel.PerformLayout()
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.TasksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblImportanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblImportanceBindingSource.Sort = "ImprtncID"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.tpPreparation.ResumeLayout(False)
        Me.tpPreparation.PerformLayout()
        CType(Me.TblCategoriesTasksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblCategoriesTasksBindingSource.Sort = "Ctgry"
        CType(Me.nudDuration, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpRepeat.ResumeLayout(False)
        Me.tpRepeat.PerformLayout()
        CType(Me.TblRepeatTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblRepeatTypesBindingSource.Sort = "TypeID"
        CType(Me.nudInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxWeekdays.ResumeLayout(False)
        Me.gbxWeekdays.PerformLayout()
        Me.tpRelevance.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TasksBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TasksBindingNavigator.ResumeLayout(False)
        Me.TasksBindingNavigator.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
