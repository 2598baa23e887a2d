<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfoTask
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
        Dim TtlLabel As System.Windows.Forms.Label
        Dim NtsLabel As System.Windows.Forms.Label
        Dim TimeAddedLabel As System.Windows.Forms.Label
        Dim TimeUpdtdLabel As System.Windows.Forms.Label
        Dim TimeMdfdLabel As System.Windows.Forms.Label
        Dim PrtyFocusLabel As System.Windows.Forms.Label
        Dim DueDateLabel As System.Windows.Forms.Label
        Dim DsplyLngIndpndtLabel As System.Windows.Forms.Label
        Dim DsplyLngDrtnHrsLabel As System.Windows.Forms.Label
        Dim DsplyLngStsLabel As System.Windows.Forms.Label
        Dim DoneDateLabel As System.Windows.Forms.Label
        Dim CtgryLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim DsplyLngImprtncLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInfoTask))
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lblNotesCount = New System.Windows.Forms.Label()
        Me.lnkMoreNotes = New System.Windows.Forms.LinkLabel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtDatePlanned = New System.Windows.Forms.TextBox()
        Me.TasksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaskDBDataSet = New DraroRel.TaskDBDataSet()
        Me.txtPattern = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.DsplyLngImprtncTextBox = New System.Windows.Forms.TextBox()
        Me.CtgryTextBox = New System.Windows.Forms.TextBox()
        Me.DsplyLngDrtnHrsTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.DsplyLngStsTextBox = New System.Windows.Forms.TextBox()
        Me.DsplyLngIndpndtTextBox = New System.Windows.Forms.TextBox()
        Me.PrtyFocusTextBox = New System.Windows.Forms.TextBox()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.tpNotes = New System.Windows.Forms.TabPage()
        Me.NtsTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.TasksBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.bniAdd = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.msiPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiPrintPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.TasksTableAdapter = New DraroRel.TaskDBDataSetTableAdapters.TasksTableAdapter()
        Me.TtlTextBox = New System.Windows.Forms.TextBox()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        TtlLabel = New System.Windows.Forms.Label()
        NtsLabel = New System.Windows.Forms.Label()
        TimeAddedLabel = New System.Windows.Forms.Label()
        TimeUpdtdLabel = New System.Windows.Forms.Label()
        TimeMdfdLabel = New System.Windows.Forms.Label()
        PrtyFocusLabel = New System.Windows.Forms.Label()
        DueDateLabel = New System.Windows.Forms.Label()
        DsplyLngIndpndtLabel = New System.Windows.Forms.Label()
        DsplyLngDrtnHrsLabel = New System.Windows.Forms.Label()
        DsplyLngStsLabel = New System.Windows.Forms.Label()
        DoneDateLabel = New System.Windows.Forms.Label()
        CtgryLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        DsplyLngImprtncLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TasksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.tpNotes.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.TasksBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TasksBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'TtlLabel
        '
        TtlLabel.AutoSize = True
        TtlLabel.Location = New System.Drawing.Point(12, 16)
        TtlLabel.Name = "TtlLabel"
        TtlLabel.Size = New System.Drawing.Size(40, 16)
        TtlLabel.TabIndex = 0
        TtlLabel.Text = "Title:"
        '
        'NtsLabel
        '
        NtsLabel.AutoSize = True
        NtsLabel.Location = New System.Drawing.Point(12, 31)
        NtsLabel.Name = "NtsLabel"
        NtsLabel.Size = New System.Drawing.Size(48, 16)
        NtsLabel.TabIndex = 0
        NtsLabel.Text = "Notes:"
        '
        'TimeAddedLabel
        '
        TimeAddedLabel.AutoSize = True
        TimeAddedLabel.Location = New System.Drawing.Point(6, 25)
        TimeAddedLabel.Name = "TimeAddedLabel"
        TimeAddedLabel.Size = New System.Drawing.Size(84, 16)
        TimeAddedLabel.TabIndex = 0
        TimeAddedLabel.Text = "Time added:"
        '
        'TimeUpdtdLabel
        '
        TimeUpdtdLabel.AutoSize = True
        TimeUpdtdLabel.Location = New System.Drawing.Point(6, 53)
        TimeUpdtdLabel.Name = "TimeUpdtdLabel"
        TimeUpdtdLabel.Size = New System.Drawing.Size(97, 16)
        TimeUpdtdLabel.TabIndex = 2
        TimeUpdtdLabel.Text = "Time updated:"
        '
        'TimeMdfdLabel
        '
        TimeMdfdLabel.AutoSize = True
        TimeMdfdLabel.Location = New System.Drawing.Point(6, 81)
        TimeMdfdLabel.Name = "TimeMdfdLabel"
        TimeMdfdLabel.Size = New System.Drawing.Size(101, 16)
        TimeMdfdLabel.TabIndex = 4
        TimeMdfdLabel.Text = "Time modified:"
        '
        'PrtyFocusLabel
        '
        PrtyFocusLabel.AutoSize = True
        PrtyFocusLabel.Location = New System.Drawing.Point(279, 49)
        PrtyFocusLabel.Name = "PrtyFocusLabel"
        PrtyFocusLabel.Size = New System.Drawing.Size(101, 16)
        PrtyFocusLabel.TabIndex = 8
        PrtyFocusLabel.Text = "Focus priority:"
        '
        'DueDateLabel
        '
        DueDateLabel.AutoSize = True
        DueDateLabel.Location = New System.Drawing.Point(6, 80)
        DueDateLabel.Name = "DueDateLabel"
        DueDateLabel.Size = New System.Drawing.Size(66, 16)
        DueDateLabel.TabIndex = 4
        DueDateLabel.Text = "Due date:"
        '
        'DsplyLngIndpndtLabel
        '
        DsplyLngIndpndtLabel.AutoSize = True
        DsplyLngIndpndtLabel.Location = New System.Drawing.Point(6, 52)
        DsplyLngIndpndtLabel.Name = "DsplyLngIndpndtLabel"
        DsplyLngIndpndtLabel.Size = New System.Drawing.Size(92, 16)
        DsplyLngIndpndtLabel.TabIndex = 2
        DsplyLngIndpndtLabel.Text = "Independent:"
        '
        'DsplyLngDrtnHrsLabel
        '
        DsplyLngDrtnHrsLabel.AutoSize = True
        DsplyLngDrtnHrsLabel.Location = New System.Drawing.Point(6, 52)
        DsplyLngDrtnHrsLabel.Name = "DsplyLngDrtnHrsLabel"
        DsplyLngDrtnHrsLabel.Size = New System.Drawing.Size(67, 16)
        DsplyLngDrtnHrsLabel.TabIndex = 2
        DsplyLngDrtnHrsLabel.Text = "Duration:"
        '
        'DsplyLngStsLabel
        '
        DsplyLngStsLabel.AutoSize = True
        DsplyLngStsLabel.Location = New System.Drawing.Point(6, 24)
        DsplyLngStsLabel.Name = "DsplyLngStsLabel"
        DsplyLngStsLabel.Size = New System.Drawing.Size(50, 16)
        DsplyLngStsLabel.TabIndex = 0
        DsplyLngStsLabel.Text = "Status:"
        '
        'DoneDateLabel
        '
        DoneDateLabel.AutoSize = True
        DoneDateLabel.Location = New System.Drawing.Point(279, 24)
        DoneDateLabel.Name = "DoneDateLabel"
        DoneDateLabel.Size = New System.Drawing.Size(109, 16)
        DoneDateLabel.TabIndex = 6
        DoneDateLabel.Text = "Date completed:"
        '
        'CtgryLabel
        '
        CtgryLabel.AutoSize = True
        CtgryLabel.Location = New System.Drawing.Point(6, 24)
        CtgryLabel.Name = "CtgryLabel"
        CtgryLabel.Size = New System.Drawing.Size(68, 16)
        CtgryLabel.TabIndex = 0
        CtgryLabel.Text = "Category:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(172, 52)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(44, 16)
        Label1.TabIndex = 4
        Label1.Text = "hours"
        '
        'DsplyLngImprtncLabel
        '
        DsplyLngImprtncLabel.AutoSize = True
        DsplyLngImprtncLabel.Location = New System.Drawing.Point(7, 108)
        DsplyLngImprtncLabel.Name = "DsplyLngImprtncLabel"
        DsplyLngImprtncLabel.Size = New System.Drawing.Size(73, 16)
        DsplyLngImprtncLabel.TabIndex = 7
        DsplyLngImprtncLabel.Text = "Reminder:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(6, 136)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(86, 16)
        Label2.TabIndex = 9
        Label2.Text = "Importance:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(6, 80)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(100, 16)
        Label3.TabIndex = 5
        Label3.Text = "Priority today:"
        '
        'ToolStripContainer1
        '
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.AutoScroll = True
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.TabControl1)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.btnClose)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.btnEdit)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(TtlLabel)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.txtTitle)
        Me.ToolStripContainer1.ContentPanel.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(594, 668)
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer1.LeftToolStripPanelVisible = False
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.RightToolStripPanelVisible = False
        Me.ToolStripContainer1.Size = New System.Drawing.Size(594, 693)
        Me.ToolStripContainer1.TabIndex = 0
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.TasksBindingNavigator)
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.tpNotes)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(12, 70)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(570, 586)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.lblNotesCount)
        Me.TabPage1.Controls.Add(Me.lnkMoreNotes)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(NtsLabel)
        Me.TabPage1.Controls.Add(Me.txtNotes)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 25, 3, 3)
        Me.TabPage1.Size = New System.Drawing.Size(562, 557)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lblNotesCount
        '
        Me.lblNotesCount.AutoSize = True
        Me.lblNotesCount.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotesCount.Location = New System.Drawing.Point(12, 47)
        Me.lblNotesCount.Name = "lblNotesCount"
        Me.lblNotesCount.Size = New System.Drawing.Size(49, 16)
        Me.lblNotesCount.TabIndex = 1
        Me.lblNotesCount.Text = "0 lines"
        '
        'lnkMoreNotes
        '
        Me.lnkMoreNotes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkMoreNotes.AutoSize = True
        Me.lnkMoreNotes.Location = New System.Drawing.Point(518, 31)
        Me.lnkMoreNotes.Name = "lnkMoreNotes"
        Me.lnkMoreNotes.Size = New System.Drawing.Size(41, 16)
        Me.lnkMoreNotes.TabIndex = 3
        Me.lnkMoreNotes.TabStop = True
        Me.lnkMoreNotes.Text = "More"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.txtDatePlanned)
        Me.GroupBox4.Controls.Add(Me.txtPattern)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 443)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(550, 99)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Planning"
        '
        'txtDatePlanned
        '
        Me.txtDatePlanned.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "PlanDateAll", True))
        Me.txtDatePlanned.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatePlanned.Location = New System.Drawing.Point(116, 21)
        Me.txtDatePlanned.Name = "txtDatePlanned"
        Me.txtDatePlanned.ReadOnly = True
        Me.txtDatePlanned.Size = New System.Drawing.Size(150, 22)
        Me.txtDatePlanned.TabIndex = 4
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
        'txtPattern
        '
        Me.txtPattern.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPattern.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "DsplyRcrngPlan", True))
        Me.txtPattern.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPattern.Location = New System.Drawing.Point(116, 49)
        Me.txtPattern.Name = "txtPattern"
        Me.txtPattern.ReadOnly = True
        Me.txtPattern.Size = New System.Drawing.Size(428, 22)
        Me.txtPattern.TabIndex = 6
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(7, 52)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 16)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "Repeat pattern:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(7, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(93, 16)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Date planned:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Label3)
        Me.GroupBox3.Controls.Add(Me.TextBox8)
        Me.GroupBox3.Controls.Add(Label2)
        Me.GroupBox3.Controls.Add(Me.TextBox6)
        Me.GroupBox3.Controls.Add(DsplyLngImprtncLabel)
        Me.GroupBox3.Controls.Add(Me.DsplyLngImprtncTextBox)
        Me.GroupBox3.Controls.Add(Label1)
        Me.GroupBox3.Controls.Add(CtgryLabel)
        Me.GroupBox3.Controls.Add(Me.CtgryTextBox)
        Me.GroupBox3.Controls.Add(Me.DsplyLngDrtnHrsTextBox)
        Me.GroupBox3.Controls.Add(DsplyLngDrtnHrsLabel)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 147)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(550, 172)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Preparation"
        '
        'TextBox8
        '
        Me.TextBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "DsplyLngPrtyTdy", True))
        Me.TextBox8.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(116, 77)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(428, 22)
        Me.TextBox8.TabIndex = 6
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "DsplyImprtnc", True))
        Me.TextBox6.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(116, 133)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(428, 22)
        Me.TextBox6.TabIndex = 10
        '
        'DsplyLngImprtncTextBox
        '
        Me.DsplyLngImprtncTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DsplyLngImprtncTextBox.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DsplyLngImprtncTextBox.Location = New System.Drawing.Point(116, 105)
        Me.DsplyLngImprtncTextBox.Name = "DsplyLngImprtncTextBox"
        Me.DsplyLngImprtncTextBox.ReadOnly = True
        Me.DsplyLngImprtncTextBox.Size = New System.Drawing.Size(428, 22)
        Me.DsplyLngImprtncTextBox.TabIndex = 8
        '
        'CtgryTextBox
        '
        Me.CtgryTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CtgryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Ctgry", True))
        Me.CtgryTextBox.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CtgryTextBox.Location = New System.Drawing.Point(116, 21)
        Me.CtgryTextBox.Name = "CtgryTextBox"
        Me.CtgryTextBox.ReadOnly = True
        Me.CtgryTextBox.Size = New System.Drawing.Size(428, 22)
        Me.CtgryTextBox.TabIndex = 1
        '
        'DsplyLngDrtnHrsTextBox
        '
        Me.DsplyLngDrtnHrsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "DrtnHrs", True))
        Me.DsplyLngDrtnHrsTextBox.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DsplyLngDrtnHrsTextBox.Location = New System.Drawing.Point(116, 49)
        Me.DsplyLngDrtnHrsTextBox.Name = "DsplyLngDrtnHrsTextBox"
        Me.DsplyLngDrtnHrsTextBox.ReadOnly = True
        Me.DsplyLngDrtnHrsTextBox.Size = New System.Drawing.Size(50, 22)
        Me.DsplyLngDrtnHrsTextBox.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.LinkLabel1)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(DoneDateLabel)
        Me.GroupBox2.Controls.Add(DsplyLngStsLabel)
        Me.GroupBox2.Controls.Add(Me.DsplyLngStsTextBox)
        Me.GroupBox2.Controls.Add(Me.DsplyLngIndpndtTextBox)
        Me.GroupBox2.Controls.Add(DsplyLngIndpndtLabel)
        Me.GroupBox2.Controls.Add(Me.PrtyFocusTextBox)
        Me.GroupBox2.Controls.Add(DueDateLabel)
        Me.GroupBox2.Controls.Add(PrtyFocusLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 325)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(550, 112)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Relevance"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Enabled = False
        Me.LinkLabel1.Location = New System.Drawing.Point(450, 52)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(33, 16)
        Me.LinkLabel1.TabIndex = 10
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Edit"
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "DueDate", True))
        Me.TextBox5.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(116, 77)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(150, 22)
        Me.TextBox5.TabIndex = 5
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "DoneDate", True))
        Me.TextBox4.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(394, 21)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(150, 22)
        Me.TextBox4.TabIndex = 7
        '
        'DsplyLngStsTextBox
        '
        Me.DsplyLngStsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "DsplyLngSts", True))
        Me.DsplyLngStsTextBox.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DsplyLngStsTextBox.Location = New System.Drawing.Point(116, 21)
        Me.DsplyLngStsTextBox.Name = "DsplyLngStsTextBox"
        Me.DsplyLngStsTextBox.ReadOnly = True
        Me.DsplyLngStsTextBox.Size = New System.Drawing.Size(150, 22)
        Me.DsplyLngStsTextBox.TabIndex = 1
        '
        'DsplyLngIndpndtTextBox
        '
        Me.DsplyLngIndpndtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "DsplyIndpndt", True))
        Me.DsplyLngIndpndtTextBox.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DsplyLngIndpndtTextBox.Location = New System.Drawing.Point(116, 49)
        Me.DsplyLngIndpndtTextBox.Name = "DsplyLngIndpndtTextBox"
        Me.DsplyLngIndpndtTextBox.ReadOnly = True
        Me.DsplyLngIndpndtTextBox.Size = New System.Drawing.Size(150, 22)
        Me.DsplyLngIndpndtTextBox.TabIndex = 3
        '
        'PrtyFocusTextBox
        '
        Me.PrtyFocusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "PrtyTdy", True, DataSourceUpdateMode.Never))
        Me.PrtyFocusTextBox.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrtyFocusTextBox.Location = New System.Drawing.Point(394, 46)
        Me.PrtyFocusTextBox.Name = "PrtyFocusTextBox"
        Me.PrtyFocusTextBox.ReadOnly = True
        Me.PrtyFocusTextBox.Size = New System.Drawing.Size(50, 22)
        Me.PrtyFocusTextBox.TabIndex = 9
        '
        'txtNotes
        '
        Me.txtNotes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Nts", True))
        Me.txtNotes.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotes.Location = New System.Drawing.Point(122, 28)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ReadOnly = True
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(389, 113)
        Me.txtNotes.TabIndex = 2
        '
        'tpNotes
        '
        Me.tpNotes.Controls.Add(Me.NtsTextBox)
        Me.tpNotes.Location = New System.Drawing.Point(4, 22)
        Me.tpNotes.Name = "tpNotes"
        Me.tpNotes.Padding = New System.Windows.Forms.Padding(3, 25, 3, 3)
        Me.tpNotes.Size = New System.Drawing.Size(562, 560)
        Me.tpNotes.TabIndex = 1
        Me.tpNotes.Text = "Notes"
        Me.tpNotes.UseVisualStyleBackColor = True
        '
        'NtsTextBox
        '
        Me.NtsTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NtsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Nts", True))
        Me.NtsTextBox.Location = New System.Drawing.Point(6, 28)
        Me.NtsTextBox.Multiline = True
        Me.NtsTextBox.Name = "NtsTextBox"
        Me.NtsTextBox.ReadOnly = True
        Me.NtsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NtsTextBox.Size = New System.Drawing.Size(550, 526)
        Me.NtsTextBox.TabIndex = 1
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TextBox3)
        Me.TabPage4.Controls.Add(Me.TextBox2)
        Me.TabPage4.Controls.Add(Me.TextBox1)
        Me.TabPage4.Controls.Add(TimeMdfdLabel)
        Me.TabPage4.Controls.Add(TimeUpdtdLabel)
        Me.TabPage4.Controls.Add(TimeAddedLabel)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3, 25, 3, 3)
        Me.TabPage4.Size = New System.Drawing.Size(562, 560)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "System"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "TimeUpdtd", True))
        Me.TextBox3.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(113, 50)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(250, 22)
        Me.TextBox3.TabIndex = 3
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "TimeMdfd", True))
        Me.TextBox2.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(113, 78)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(250, 22)
        Me.TextBox2.TabIndex = 5
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "TimeAdded", True))
        Me.TextBox1.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(113, 22)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(250, 22)
        Me.TextBox1.TabIndex = 1
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(477, 41)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(105, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.Location = New System.Drawing.Point(477, 13)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(105, 23)
        Me.btnEdit.TabIndex = 3
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'txtTitle
        '
        Me.txtTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Ttl", True))
        Me.txtTitle.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitle.Location = New System.Drawing.Point(58, 13)
        Me.txtTitle.Multiline = True
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ReadOnly = True
        Me.txtTitle.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTitle.Size = New System.Drawing.Size(413, 51)
        Me.txtTitle.TabIndex = 1
        '
        'TasksBindingNavigator
        '
        Me.TasksBindingNavigator.AddNewItem = Nothing
        Me.TasksBindingNavigator.BindingSource = Me.TasksBindingSource
        Me.TasksBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TasksBindingNavigator.DeleteItem = Nothing
        Me.TasksBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.TasksBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.bniAdd, Me.ToolStripSeparator1, Me.msiPrint, Me.msiPrintPreview})
        Me.TasksBindingNavigator.Location = New System.Drawing.Point(3, 0)
        Me.TasksBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TasksBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TasksBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TasksBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TasksBindingNavigator.Name = "TasksBindingNavigator"
        Me.TasksBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TasksBindingNavigator.Size = New System.Drawing.Size(295, 25)
        Me.TasksBindingNavigator.TabIndex = 0
        Me.TasksBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'bniAdd
        '
        Me.bniAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bniAdd.Image = CType(resources.GetObject("bniAdd.Image"), System.Drawing.Image)
        Me.bniAdd.Name = "bniAdd"
        Me.bniAdd.RightToLeftAutoMirrorImage = True
        Me.bniAdd.Size = New System.Drawing.Size(23, 22)
        Me.bniAdd.Text = "Add new"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'msiPrint
        '
        Me.msiPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.msiPrint.Image = CType(resources.GetObject("msiPrint.Image"), System.Drawing.Image)
        Me.msiPrint.ImageTransparentColor = System.Drawing.Color.Black
        Me.msiPrint.Name = "msiPrint"
        Me.msiPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.msiPrint.Size = New System.Drawing.Size(28, 25)
        Me.msiPrint.Text = "&Print"
        '
        'msiPrintPreview
        '
        Me.msiPrintPreview.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.msiPrintPreview.Image = CType(resources.GetObject("msiPrintPreview.Image"), System.Drawing.Image)
        Me.msiPrintPreview.ImageTransparentColor = System.Drawing.Color.Black
        Me.msiPrintPreview.Name = "msiPrintPreview"
        Me.msiPrintPreview.Size = New System.Drawing.Size(28, 25)
        Me.msiPrintPreview.Text = "Print Pre&view"
        '
        'TasksTableAdapter
        '
        Me.TasksTableAdapter.ClearBeforeFill = True
        '
        'TtlTextBox
        '
        Me.TtlTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TtlTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Ttl", True))
        Me.TtlTextBox.Location = New System.Drawing.Point(58, 13)
        Me.TtlTextBox.Multiline = True
        Me.TtlTextBox.Name = "TtlTextBox"
        Me.TtlTextBox.ReadOnly = True
        Me.TtlTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TtlTextBox.Size = New System.Drawing.Size(413, 40)
        Me.TtlTextBox.TabIndex = 1
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(504, 52)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(40, 16)
        Me.LinkLabel3.TabIndex = 53
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Clear"
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'frmInfoTask
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = Global.DraroRel.My.MySettings.Default.FormBackColor
        Me.ClientSize = New System.Drawing.Size(594, 693)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.DraroRel.My.MySettings.Default, "FormBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimizeBox = False
        Me.Name = "frmInfoTask"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Task Info"
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.ContentPanel.PerformLayout()
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.TasksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.tpNotes.ResumeLayout(False)
        Me.tpNotes.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.TasksBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TasksBindingNavigator.ResumeLayout(False)
        Me.TasksBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents TaskDBDataSet As DraroRel.TaskDBDataSet
    Friend WithEvents TasksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TasksTableAdapter As DraroRel.TaskDBDataSetTableAdapters.TasksTableAdapter
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents tpNotes As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents NtsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DsplyLngIndpndtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrtyFocusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DsplyLngDrtnHrsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DsplyLngStsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CtgryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents DsplyLngImprtncTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtDatePlanned As System.Windows.Forms.TextBox
    Friend WithEvents txtPattern As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lnkMoreNotes As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TtlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblNotesCount As System.Windows.Forms.Label
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents TasksBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents bniAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents msiPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msiPrintPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
End Class
