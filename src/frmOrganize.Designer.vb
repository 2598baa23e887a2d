Partial Class frmOrganize
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim LegendItem1 As System.Windows.Forms.DataVisualization.Charting.LegendItem = New System.Windows.Forms.DataVisualization.Charting.LegendItem()
        Dim LegendCell1 As System.Windows.Forms.DataVisualization.Charting.LegendCell = New System.Windows.Forms.DataVisualization.Charting.LegendCell()
        Dim LegendCell2 As System.Windows.Forms.DataVisualization.Charting.LegendCell = New System.Windows.Forms.DataVisualization.Charting.LegendCell()
        Dim LegendItem2 As System.Windows.Forms.DataVisualization.Charting.LegendItem = New System.Windows.Forms.DataVisualization.Charting.LegendItem()
        Dim LegendCell3 As System.Windows.Forms.DataVisualization.Charting.LegendCell = New System.Windows.Forms.DataVisualization.Charting.LegendCell()
        Dim LegendCell4 As System.Windows.Forms.DataVisualization.Charting.LegendCell = New System.Windows.Forms.DataVisualization.Charting.LegendCell()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tpSections = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lnkSectionPlanning = New System.Windows.Forms.LinkLabel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lnkSectionQuick = New System.Windows.Forms.LinkLabel()
        Me.lnkSectionPreparation = New System.Windows.Forms.LinkLabel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lnkSectionCompletion = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tpQuick = New System.Windows.Forms.TabPage()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.lnkQuickColor = New System.Windows.Forms.LinkLabel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lnkQuickTutorial = New System.Windows.Forms.LinkLabel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lnkQuickTasks = New System.Windows.Forms.LinkLabel()
        Me.lnkQuickImport = New System.Windows.Forms.LinkLabel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tpCompletion = New System.Windows.Forms.TabPage()
        Me.lblCompletionCategories = New System.Windows.Forms.Label()
        Me.lblCompletionDuplicates = New System.Windows.Forms.Label()
        Me.lblCompletionAdvance = New System.Windows.Forms.Label()
        Me.lblCompletionDueDates = New System.Windows.Forms.Label()
        Me.lblCompletionRepeats = New System.Windows.Forms.Label()
        Me.lblCompletionWorkOn = New System.Windows.Forms.Label()
        Me.lblCompletionPriority = New System.Windows.Forms.Label()
        Me.lblCompletionDurations = New System.Windows.Forms.Label()
        Me.lblCompletionRelevance = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lnkCompletionDueDates = New System.Windows.Forms.LinkLabel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lnkCompletionRepeats = New System.Windows.Forms.LinkLabel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lnkCompletionDuplicates = New System.Windows.Forms.LinkLabel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lnkCompletionAdvance = New System.Windows.Forms.LinkLabel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lnkCompletionCategories = New System.Windows.Forms.LinkLabel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lnkCompletionDurations = New System.Windows.Forms.LinkLabel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lnkCompletionPriority = New System.Windows.Forms.LinkLabel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lnkCompletionWorkOn = New System.Windows.Forms.LinkLabel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lnkCompletionRelevance = New System.Windows.Forms.LinkLabel()
        Me.tpPreparation = New System.Windows.Forms.TabPage()
        Me.lblPreparationNotes = New System.Windows.Forms.Label()
        Me.lblPreparationApprove = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lnkPreparationPrint = New System.Windows.Forms.LinkLabel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lnkPreparationExport = New System.Windows.Forms.LinkLabel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lnkPreparationApprove = New System.Windows.Forms.LinkLabel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lnkPreparationNotes = New System.Windows.Forms.LinkLabel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tpPlanning = New System.Windows.Forms.TabPage()
        Me.lblPlanningPlanDates = New System.Windows.Forms.Label()
        Me.lblPlanningReassignUrgency = New System.Windows.Forms.Label()
        Me.lblPlanningAssignUrgency = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lnkPlanningReassignUrgency = New System.Windows.Forms.LinkLabel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lnkPlanningFocus = New System.Windows.Forms.LinkLabel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lnkPlanningPlanDates = New System.Windows.Forms.LinkLabel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lnkPlanningAssignUrgency = New System.Windows.Forms.LinkLabel()
        Me.bwCompletion = New System.ComponentModel.BackgroundWorker()
        Me.bwPreparation = New System.ComponentModel.BackgroundWorker()
        Me.bwPlanning = New System.ComponentModel.BackgroundWorker()
        Me.TaskDBDataSet = New DraroRel.TaskDBDataSet()
        Me.TasksTableAdapter = New DraroRel.TaskDBDataSetTableAdapters.TasksTableAdapter()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tpSections.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.tpQuick.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.tpCompletion.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.tpPreparation.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.tpPlanning.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.Chart1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(942, 766)
        Me.SplitContainer1.SplitterDistance = 200
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 0
        '
        'Chart1
        '
        ChartArea1.Area3DStyle.Enable3D = True
        ChartArea1.IsSameFontSizeForAllAxes = True
        ChartArea1.Name = "ChartArea1"
        ChartArea1.Position.Auto = False
        ChartArea1.Position.Height = 65.0!
        ChartArea1.Position.Width = 100.0!
        ChartArea1.Position.Y = 15.0!
        Me.Chart1.ChartAreas.Add(ChartArea1)
        LegendCell1.Name = "Cell1"
        LegendCell1.Text = "Left"
        LegendCell2.BackColor = System.Drawing.Color.Yellow
        LegendCell2.Name = "Cell2"
        LegendItem1.Cells.Add(LegendCell1)
        LegendItem1.Cells.Add(LegendCell2)
        LegendCell3.Name = "Cell1"
        LegendCell3.Text = "Completed"
        LegendCell4.BackColor = System.Drawing.Color.Green
        LegendCell4.Name = "Cell2"
        LegendItem2.Cells.Add(LegendCell3)
        LegendItem2.Cells.Add(LegendCell4)
        Legend1.CustomItems.Add(LegendItem1)
        Legend1.CustomItems.Add(LegendItem2)
        Legend1.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend1.IsTextAutoFit = False
        Legend1.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Row
        Legend1.Name = "Legend1"
        Legend1.Position.Auto = False
        Legend1.Position.Height = 15.0!
        Legend1.Position.Width = 100.0!
        Legend1.Position.Y = 80.0!
        Legend1.TitleFont = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(10, 147)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series1.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series1.IsVisibleInLegend = False
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        DataPoint1.Color = System.Drawing.Color.Yellow
        DataPoint1.Label = "Left"
        DataPoint2.Color = System.Drawing.Color.ForestGreen
        DataPoint2.Label = "Completed"
        Series1.Points.Add(DataPoint1)
        Series1.Points.Add(DataPoint2)
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(179, 185)
        Me.Chart1.TabIndex = 3
        Me.Chart1.Text = "Chart1"
        Title1.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Name = "Title1"
        Title1.Text = "Completion Section"
        Me.Chart1.Titles.Add(Title1)
        Me.Chart1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(182, 106)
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
        Me.Label7.Size = New System.Drawing.Size(176, 85)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "The system will walk you through how to best organize your information."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(3, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 25)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Organize"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tpSections)
        Me.TabControl1.Controls.Add(Me.tpQuick)
        Me.TabControl1.Controls.Add(Me.tpCompletion)
        Me.TabControl1.Controls.Add(Me.tpPreparation)
        Me.TabControl1.Controls.Add(Me.tpPlanning)
        Me.TabControl1.Location = New System.Drawing.Point(3, 35)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(651, 717)
        Me.TabControl1.TabIndex = 0
        '
        'tpSections
        '
        Me.tpSections.AutoScroll = True
        Me.tpSections.Controls.Add(Me.GroupBox7)
        Me.tpSections.Controls.Add(Me.GroupBox6)
        Me.tpSections.Controls.Add(Me.GroupBox2)
        Me.tpSections.Location = New System.Drawing.Point(4, 25)
        Me.tpSections.Name = "tpSections"
        Me.tpSections.Padding = New System.Windows.Forms.Padding(3)
        Me.tpSections.Size = New System.Drawing.Size(643, 688)
        Me.tpSections.TabIndex = 0
        Me.tpSections.Text = "Sections"
        Me.tpSections.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.lnkSectionPlanning)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 290)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(1626, 109)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Long Term"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(443, 18)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Indicate how and when you plan to complete important items."
        '
        'lnkSectionPlanning
        '
        Me.lnkSectionPlanning.AutoSize = True
        Me.lnkSectionPlanning.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkSectionPlanning.Location = New System.Drawing.Point(6, 43)
        Me.lnkSectionPlanning.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkSectionPlanning.Name = "lnkSectionPlanning"
        Me.lnkSectionPlanning.Size = New System.Drawing.Size(102, 18)
        Me.lnkSectionPlanning.TabIndex = 0
        Me.lnkSectionPlanning.TabStop = True
        Me.lnkSectionPlanning.Text = "4. Planning"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lnkSectionQuick)
        Me.GroupBox6.Controls.Add(Me.lnkSectionPreparation)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.lnkSectionCompletion)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 69)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(680, 215)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Short Term"
        '
        'lnkSectionQuick
        '
        Me.lnkSectionQuick.AutoSize = True
        Me.lnkSectionQuick.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkSectionQuick.Location = New System.Drawing.Point(6, 43)
        Me.lnkSectionQuick.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkSectionQuick.Name = "lnkSectionQuick"
        Me.lnkSectionQuick.Size = New System.Drawing.Size(127, 18)
        Me.lnkSectionQuick.TabIndex = 0
        Me.lnkSectionQuick.TabStop = True
        Me.lnkSectionQuick.Text = "1. Quick Setup"
        '
        'lnkSectionPreparation
        '
        Me.lnkSectionPreparation.AutoSize = True
        Me.lnkSectionPreparation.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkSectionPreparation.Location = New System.Drawing.Point(6, 165)
        Me.lnkSectionPreparation.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkSectionPreparation.Name = "lnkSectionPreparation"
        Me.lnkSectionPreparation.Size = New System.Drawing.Size(128, 18)
        Me.lnkSectionPreparation.TabIndex = 4
        Me.lnkSectionPreparation.TabStop = True
        Me.lnkSectionPreparation.Text = "3. Preparation"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 122)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(250, 18)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Get your current tasks completed."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 183)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(305, 18)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Prepare to complete your upcoming tasks."
        '
        'lnkSectionCompletion
        '
        Me.lnkSectionCompletion.AutoSize = True
        Me.lnkSectionCompletion.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkSectionCompletion.Location = New System.Drawing.Point(6, 104)
        Me.lnkSectionCompletion.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkSectionCompletion.Name = "lnkSectionCompletion"
        Me.lnkSectionCompletion.Size = New System.Drawing.Size(124, 18)
        Me.lnkSectionCompletion.TabIndex = 2
        Me.lnkSectionCompletion.TabStop = True
        Me.lnkSectionCompletion.Text = "2. Completion"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(285, 18)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Import and enter your upcoming tasks."
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1626, 57)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Instructions"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(198, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "1. Click each of the links below."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(175, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Complete each section."
        '
        'tpQuick
        '
        Me.tpQuick.AutoScroll = True
        Me.tpQuick.Controls.Add(Me.Label34)
        Me.tpQuick.Controls.Add(Me.lnkQuickColor)
        Me.tpQuick.Controls.Add(Me.Label33)
        Me.tpQuick.Controls.Add(Me.lnkQuickTutorial)
        Me.tpQuick.Controls.Add(Me.Label15)
        Me.tpQuick.Controls.Add(Me.Label16)
        Me.tpQuick.Controls.Add(Me.lnkQuickTasks)
        Me.tpQuick.Controls.Add(Me.lnkQuickImport)
        Me.tpQuick.Controls.Add(Me.GroupBox3)
        Me.tpQuick.Location = New System.Drawing.Point(4, 25)
        Me.tpQuick.Name = "tpQuick"
        Me.tpQuick.Padding = New System.Windows.Forms.Padding(3)
        Me.tpQuick.Size = New System.Drawing.Size(643, 688)
        Me.tpQuick.TabIndex = 1
        Me.tpQuick.Text = "Quick Setup"
        Me.tpQuick.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(6, 132)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(587, 18)
        Me.Label34.TabIndex = 8
        Me.Label34.Text = "Change the background to your favorite color.  Or do it later using the Tools men" & _
    "u."
        '
        'lnkQuickColor
        '
        Me.lnkQuickColor.AutoSize = True
        Me.lnkQuickColor.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkQuickColor.Location = New System.Drawing.Point(6, 114)
        Me.lnkQuickColor.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkQuickColor.Name = "lnkQuickColor"
        Me.lnkQuickColor.Size = New System.Drawing.Size(263, 18)
        Me.lnkQuickColor.TabIndex = 7
        Me.lnkQuickColor.TabStop = True
        Me.lnkQuickColor.Text = "1. Customize background color"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(6, 193)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(604, 18)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "Walk through the basics of what you need to know to get the most out of this syst" & _
    "em."
        '
        'lnkQuickTutorial
        '
        Me.lnkQuickTutorial.AutoSize = True
        Me.lnkQuickTutorial.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkQuickTutorial.Location = New System.Drawing.Point(6, 175)
        Me.lnkQuickTutorial.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkQuickTutorial.Name = "lnkQuickTutorial"
        Me.lnkQuickTutorial.Size = New System.Drawing.Size(159, 18)
        Me.lnkQuickTutorial.TabIndex = 1
        Me.lnkQuickTutorial.TabStop = True
        Me.lnkQuickTutorial.Text = "2. Review Tutorial"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 315)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(385, 18)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Enter any tasks you want to track and complete soon."
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 254)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(605, 18)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "If you currently use Outlook on this PC, you can easily retrieve any tasks from t" & _
    "here."
        '
        'lnkQuickTasks
        '
        Me.lnkQuickTasks.AutoSize = True
        Me.lnkQuickTasks.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkQuickTasks.Location = New System.Drawing.Point(6, 297)
        Me.lnkQuickTasks.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkQuickTasks.Name = "lnkQuickTasks"
        Me.lnkQuickTasks.Size = New System.Drawing.Size(195, 18)
        Me.lnkQuickTasks.TabIndex = 5
        Me.lnkQuickTasks.TabStop = True
        Me.lnkQuickTasks.Text = "4. Add upcoming tasks"
        '
        'lnkQuickImport
        '
        Me.lnkQuickImport.AutoSize = True
        Me.lnkQuickImport.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkQuickImport.Location = New System.Drawing.Point(6, 236)
        Me.lnkQuickImport.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkQuickImport.Name = "lnkQuickImport"
        Me.lnkQuickImport.Size = New System.Drawing.Size(337, 18)
        Me.lnkQuickImport.TabIndex = 3
        Me.lnkQuickImport.TabStop = True
        Me.lnkQuickImport.Text = "3. Import Tasks from Microsoft Outlook"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(679, 80)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Instructions"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(292, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Import and enter your upcoming tasks."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 34)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(408, 32)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "1. Click each of the links below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. However, if you don't use Microsoft Outlook, skip ove" & _
    "r link #3."
        '
        'tpCompletion
        '
        Me.tpCompletion.AutoScroll = True
        Me.tpCompletion.Controls.Add(Me.lblCompletionCategories)
        Me.tpCompletion.Controls.Add(Me.lblCompletionDuplicates)
        Me.tpCompletion.Controls.Add(Me.lblCompletionAdvance)
        Me.tpCompletion.Controls.Add(Me.lblCompletionDueDates)
        Me.tpCompletion.Controls.Add(Me.lblCompletionRepeats)
        Me.tpCompletion.Controls.Add(Me.lblCompletionWorkOn)
        Me.tpCompletion.Controls.Add(Me.lblCompletionPriority)
        Me.tpCompletion.Controls.Add(Me.lblCompletionDurations)
        Me.tpCompletion.Controls.Add(Me.lblCompletionRelevance)
        Me.tpCompletion.Controls.Add(Me.Label32)
        Me.tpCompletion.Controls.Add(Me.lnkCompletionDueDates)
        Me.tpCompletion.Controls.Add(Me.Label31)
        Me.tpCompletion.Controls.Add(Me.lnkCompletionRepeats)
        Me.tpCompletion.Controls.Add(Me.Label30)
        Me.tpCompletion.Controls.Add(Me.lnkCompletionDuplicates)
        Me.tpCompletion.Controls.Add(Me.GroupBox5)
        Me.tpCompletion.Controls.Add(Me.Label18)
        Me.tpCompletion.Controls.Add(Me.lnkCompletionAdvance)
        Me.tpCompletion.Controls.Add(Me.Label19)
        Me.tpCompletion.Controls.Add(Me.lnkCompletionCategories)
        Me.tpCompletion.Controls.Add(Me.Label20)
        Me.tpCompletion.Controls.Add(Me.lnkCompletionDurations)
        Me.tpCompletion.Controls.Add(Me.Label21)
        Me.tpCompletion.Controls.Add(Me.lnkCompletionPriority)
        Me.tpCompletion.Controls.Add(Me.Label22)
        Me.tpCompletion.Controls.Add(Me.lnkCompletionWorkOn)
        Me.tpCompletion.Controls.Add(Me.Label23)
        Me.tpCompletion.Controls.Add(Me.lnkCompletionRelevance)
        Me.tpCompletion.Location = New System.Drawing.Point(4, 25)
        Me.tpCompletion.Name = "tpCompletion"
        Me.tpCompletion.Padding = New System.Windows.Forms.Padding(3)
        Me.tpCompletion.Size = New System.Drawing.Size(643, 688)
        Me.tpCompletion.TabIndex = 8
        Me.tpCompletion.Tag = "True"
        Me.tpCompletion.Text = "Completion"
        Me.tpCompletion.UseVisualStyleBackColor = True
        '
        'lblCompletionCategories
        '
        Me.lblCompletionCategories.AutoSize = True
        Me.lblCompletionCategories.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompletionCategories.Location = New System.Drawing.Point(258, 396)
        Me.lblCompletionCategories.Name = "lblCompletionCategories"
        Me.lblCompletionCategories.Size = New System.Drawing.Size(93, 18)
        Me.lblCompletionCategories.TabIndex = 52
        Me.lblCompletionCategories.Text = "Tasks Left"
        '
        'lblCompletionDuplicates
        '
        Me.lblCompletionDuplicates.AutoSize = True
        Me.lblCompletionDuplicates.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompletionDuplicates.Location = New System.Drawing.Point(258, 274)
        Me.lblCompletionDuplicates.Name = "lblCompletionDuplicates"
        Me.lblCompletionDuplicates.Size = New System.Drawing.Size(93, 18)
        Me.lblCompletionDuplicates.TabIndex = 51
        Me.lblCompletionDuplicates.Text = "Tasks Left"
        '
        'lblCompletionAdvance
        '
        Me.lblCompletionAdvance.AutoSize = True
        Me.lblCompletionAdvance.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompletionAdvance.Location = New System.Drawing.Point(258, 335)
        Me.lblCompletionAdvance.Name = "lblCompletionAdvance"
        Me.lblCompletionAdvance.Size = New System.Drawing.Size(93, 18)
        Me.lblCompletionAdvance.TabIndex = 50
        Me.lblCompletionAdvance.Text = "Tasks Left"
        '
        'lblCompletionDueDates
        '
        Me.lblCompletionDueDates.AutoSize = True
        Me.lblCompletionDueDates.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompletionDueDates.Location = New System.Drawing.Point(258, 152)
        Me.lblCompletionDueDates.Name = "lblCompletionDueDates"
        Me.lblCompletionDueDates.Size = New System.Drawing.Size(93, 18)
        Me.lblCompletionDueDates.TabIndex = 49
        Me.lblCompletionDueDates.Text = "Tasks Left"
        '
        'lblCompletionRepeats
        '
        Me.lblCompletionRepeats.AutoSize = True
        Me.lblCompletionRepeats.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompletionRepeats.Location = New System.Drawing.Point(258, 213)
        Me.lblCompletionRepeats.Name = "lblCompletionRepeats"
        Me.lblCompletionRepeats.Size = New System.Drawing.Size(93, 18)
        Me.lblCompletionRepeats.TabIndex = 48
        Me.lblCompletionRepeats.Text = "Tasks Left"
        '
        'lblCompletionWorkOn
        '
        Me.lblCompletionWorkOn.AutoSize = True
        Me.lblCompletionWorkOn.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompletionWorkOn.Location = New System.Drawing.Point(258, 580)
        Me.lblCompletionWorkOn.Name = "lblCompletionWorkOn"
        Me.lblCompletionWorkOn.Size = New System.Drawing.Size(93, 18)
        Me.lblCompletionWorkOn.TabIndex = 47
        Me.lblCompletionWorkOn.Text = "Tasks Left"
        '
        'lblCompletionPriority
        '
        Me.lblCompletionPriority.AutoSize = True
        Me.lblCompletionPriority.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompletionPriority.Location = New System.Drawing.Point(258, 519)
        Me.lblCompletionPriority.Name = "lblCompletionPriority"
        Me.lblCompletionPriority.Size = New System.Drawing.Size(93, 18)
        Me.lblCompletionPriority.TabIndex = 46
        Me.lblCompletionPriority.Text = "Tasks Left"
        '
        'lblCompletionDurations
        '
        Me.lblCompletionDurations.AutoSize = True
        Me.lblCompletionDurations.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompletionDurations.Location = New System.Drawing.Point(258, 458)
        Me.lblCompletionDurations.Name = "lblCompletionDurations"
        Me.lblCompletionDurations.Size = New System.Drawing.Size(93, 18)
        Me.lblCompletionDurations.TabIndex = 45
        Me.lblCompletionDurations.Text = "Tasks Left"
        '
        'lblCompletionRelevance
        '
        Me.lblCompletionRelevance.AutoSize = True
        Me.lblCompletionRelevance.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompletionRelevance.Location = New System.Drawing.Point(258, 91)
        Me.lblCompletionRelevance.Name = "lblCompletionRelevance"
        Me.lblCompletionRelevance.Size = New System.Drawing.Size(93, 18)
        Me.lblCompletionRelevance.TabIndex = 44
        Me.lblCompletionRelevance.Text = "Tasks Left"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(6, 170)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(313, 18)
        Me.Label32.TabIndex = 4
        Me.Label32.Text = "Indicate when tasks must be completed by."
        '
        'lnkCompletionDueDates
        '
        Me.lnkCompletionDueDates.AutoSize = True
        Me.lnkCompletionDueDates.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkCompletionDueDates.Location = New System.Drawing.Point(6, 152)
        Me.lnkCompletionDueDates.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkCompletionDueDates.Name = "lnkCompletionDueDates"
        Me.lnkCompletionDueDates.Size = New System.Drawing.Size(211, 18)
        Me.lnkCompletionDueDates.TabIndex = 3
        Me.lnkCompletionDueDates.TabStop = True
        Me.lnkCompletionDueDates.Text = "2. Assign Task Due Dates"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 231)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(226, 18)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "Indicate how often tasks occur."
        '
        'lnkCompletionRepeats
        '
        Me.lnkCompletionRepeats.AutoSize = True
        Me.lnkCompletionRepeats.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkCompletionRepeats.Location = New System.Drawing.Point(6, 213)
        Me.lnkCompletionRepeats.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkCompletionRepeats.Name = "lnkCompletionRepeats"
        Me.lnkCompletionRepeats.Size = New System.Drawing.Size(195, 18)
        Me.lnkCompletionRepeats.TabIndex = 5
        Me.lnkCompletionRepeats.TabStop = True
        Me.lnkCompletionRepeats.Text = "3. Assign Task Repeats"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(6, 292)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(314, 18)
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "Combine or delete tasks with identical titles"
        '
        'lnkCompletionDuplicates
        '
        Me.lnkCompletionDuplicates.AutoSize = True
        Me.lnkCompletionDuplicates.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkCompletionDuplicates.Location = New System.Drawing.Point(6, 274)
        Me.lnkCompletionDuplicates.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkCompletionDuplicates.Name = "lnkCompletionDuplicates"
        Me.lnkCompletionDuplicates.Size = New System.Drawing.Size(229, 18)
        Me.lnkCompletionDuplicates.TabIndex = 7
        Me.lnkCompletionDuplicates.TabStop = True
        Me.lnkCompletionDuplicates.Text = "4. Remove Task Duplicates"
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(679, 57)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Instructions"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 18)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(254, 16)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Get your current tasks completed."
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 34)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(198, 16)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "1. Click each of the links below."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 353)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(184, 18)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Reassign past plan dates."
        '
        'lnkCompletionAdvance
        '
        Me.lnkCompletionAdvance.AutoSize = True
        Me.lnkCompletionAdvance.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkCompletionAdvance.Location = New System.Drawing.Point(6, 335)
        Me.lnkCompletionAdvance.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkCompletionAdvance.Name = "lnkCompletionAdvance"
        Me.lnkCompletionAdvance.Size = New System.Drawing.Size(234, 18)
        Me.lnkCompletionAdvance.TabIndex = 9
        Me.lnkCompletionAdvance.TabStop = True
        Me.lnkCompletionAdvance.Text = "5. Advance Task Plan Dates"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 415)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(512, 18)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "Group similar tasks based on how and where you would complete them."
        '
        'lnkCompletionCategories
        '
        Me.lnkCompletionCategories.AutoSize = True
        Me.lnkCompletionCategories.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkCompletionCategories.Location = New System.Drawing.Point(6, 396)
        Me.lnkCompletionCategories.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkCompletionCategories.Name = "lnkCompletionCategories"
        Me.lnkCompletionCategories.Size = New System.Drawing.Size(216, 18)
        Me.lnkCompletionCategories.TabIndex = 11
        Me.lnkCompletionCategories.TabStop = True
        Me.lnkCompletionCategories.Text = "6. Assign Task Categories"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 476)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(363, 18)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "Indicate how long your tasks will take to complete."
        '
        'lnkCompletionDurations
        '
        Me.lnkCompletionDurations.AutoSize = True
        Me.lnkCompletionDurations.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkCompletionDurations.Location = New System.Drawing.Point(6, 458)
        Me.lnkCompletionDurations.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkCompletionDurations.Name = "lnkCompletionDurations"
        Me.lnkCompletionDurations.Size = New System.Drawing.Size(212, 18)
        Me.lnkCompletionDurations.TabIndex = 13
        Me.lnkCompletionDurations.TabStop = True
        Me.lnkCompletionDurations.Text = "7. Assign Task Durations"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 537)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(429, 18)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "Indicate the order you plan to complete your tasks today in."
        '
        'lnkCompletionPriority
        '
        Me.lnkCompletionPriority.AutoSize = True
        Me.lnkCompletionPriority.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkCompletionPriority.Location = New System.Drawing.Point(6, 519)
        Me.lnkCompletionPriority.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkCompletionPriority.Name = "lnkCompletionPriority"
        Me.lnkCompletionPriority.Size = New System.Drawing.Size(194, 18)
        Me.lnkCompletionPriority.TabIndex = 15
        Me.lnkCompletionPriority.TabStop = True
        Me.lnkCompletionPriority.Text = "8. Assign Task Priority"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 598)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(214, 18)
        Me.Label22.TabIndex = 18
        Me.Label22.Text = "Complete your current tasks."
        '
        'lnkCompletionWorkOn
        '
        Me.lnkCompletionWorkOn.AutoSize = True
        Me.lnkCompletionWorkOn.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkCompletionWorkOn.LinkVisited = True
        Me.lnkCompletionWorkOn.Location = New System.Drawing.Point(6, 580)
        Me.lnkCompletionWorkOn.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkCompletionWorkOn.Name = "lnkCompletionWorkOn"
        Me.lnkCompletionWorkOn.Size = New System.Drawing.Size(153, 18)
        Me.lnkCompletionWorkOn.TabIndex = 17
        Me.lnkCompletionWorkOn.TabStop = True
        Me.lnkCompletionWorkOn.Text = "9. Work On Tasks"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(6, 109)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(331, 18)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Indicate how important your tasks are to you."
        '
        'lnkCompletionRelevance
        '
        Me.lnkCompletionRelevance.AutoSize = True
        Me.lnkCompletionRelevance.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkCompletionRelevance.Location = New System.Drawing.Point(6, 91)
        Me.lnkCompletionRelevance.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkCompletionRelevance.Name = "lnkCompletionRelevance"
        Me.lnkCompletionRelevance.Size = New System.Drawing.Size(212, 18)
        Me.lnkCompletionRelevance.TabIndex = 1
        Me.lnkCompletionRelevance.TabStop = True
        Me.lnkCompletionRelevance.Text = "1. Assign Task Relevance"
        '
        'tpPreparation
        '
        Me.tpPreparation.AutoScroll = True
        Me.tpPreparation.Controls.Add(Me.lblPreparationNotes)
        Me.tpPreparation.Controls.Add(Me.lblPreparationApprove)
        Me.tpPreparation.Controls.Add(Me.Label26)
        Me.tpPreparation.Controls.Add(Me.lnkPreparationPrint)
        Me.tpPreparation.Controls.Add(Me.Label27)
        Me.tpPreparation.Controls.Add(Me.lnkPreparationExport)
        Me.tpPreparation.Controls.Add(Me.Label28)
        Me.tpPreparation.Controls.Add(Me.lnkPreparationApprove)
        Me.tpPreparation.Controls.Add(Me.Label29)
        Me.tpPreparation.Controls.Add(Me.lnkPreparationNotes)
        Me.tpPreparation.Controls.Add(Me.GroupBox4)
        Me.tpPreparation.Location = New System.Drawing.Point(4, 25)
        Me.tpPreparation.Name = "tpPreparation"
        Me.tpPreparation.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPreparation.Size = New System.Drawing.Size(643, 688)
        Me.tpPreparation.TabIndex = 2
        Me.tpPreparation.Tag = "True"
        Me.tpPreparation.Text = "Preparation"
        Me.tpPreparation.UseVisualStyleBackColor = True
        '
        'lblPreparationNotes
        '
        Me.lblPreparationNotes.AutoSize = True
        Me.lblPreparationNotes.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreparationNotes.Location = New System.Drawing.Point(358, 152)
        Me.lblPreparationNotes.Name = "lblPreparationNotes"
        Me.lblPreparationNotes.Size = New System.Drawing.Size(93, 18)
        Me.lblPreparationNotes.TabIndex = 46
        Me.lblPreparationNotes.Text = "Tasks Left"
        '
        'lblPreparationApprove
        '
        Me.lblPreparationApprove.AutoSize = True
        Me.lblPreparationApprove.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreparationApprove.Location = New System.Drawing.Point(358, 91)
        Me.lblPreparationApprove.Name = "lblPreparationApprove"
        Me.lblPreparationApprove.Size = New System.Drawing.Size(93, 18)
        Me.lblPreparationApprove.TabIndex = 45
        Me.lblPreparationApprove.Text = "Tasks Left"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 231)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(311, 18)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "Print lists of current, future and past tasks."
        '
        'lnkPreparationPrint
        '
        Me.lnkPreparationPrint.AutoSize = True
        Me.lnkPreparationPrint.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPreparationPrint.Location = New System.Drawing.Point(6, 213)
        Me.lnkPreparationPrint.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkPreparationPrint.Name = "lnkPreparationPrint"
        Me.lnkPreparationPrint.Size = New System.Drawing.Size(158, 18)
        Me.lnkPreparationPrint.TabIndex = 5
        Me.lnkPreparationPrint.TabStop = True
        Me.lnkPreparationPrint.Text = "3. Print Task Lists"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(6, 292)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(603, 18)
        Me.Label27.TabIndex = 8
        Me.Label27.Text = "If you currently use Outlook on this PC, you can easily send upcoming tasks to th" & _
    "ere."
        '
        'lnkPreparationExport
        '
        Me.lnkPreparationExport.AutoSize = True
        Me.lnkPreparationExport.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPreparationExport.Location = New System.Drawing.Point(6, 274)
        Me.lnkPreparationExport.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkPreparationExport.Name = "lnkPreparationExport"
        Me.lnkPreparationExport.Size = New System.Drawing.Size(311, 18)
        Me.lnkPreparationExport.TabIndex = 7
        Me.lnkPreparationExport.TabStop = True
        Me.lnkPreparationExport.Text = "4. Export Tasks to Microsoft Outlook"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(6, 109)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(222, 18)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Reassign upcoming plan dates."
        '
        'lnkPreparationApprove
        '
        Me.lnkPreparationApprove.AutoSize = True
        Me.lnkPreparationApprove.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPreparationApprove.Location = New System.Drawing.Point(6, 91)
        Me.lnkPreparationApprove.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkPreparationApprove.Name = "lnkPreparationApprove"
        Me.lnkPreparationApprove.Size = New System.Drawing.Size(232, 18)
        Me.lnkPreparationApprove.TabIndex = 1
        Me.lnkPreparationApprove.TabStop = True
        Me.lnkPreparationApprove.Text = "1. Approve Task Plan Dates"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(6, 170)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(472, 18)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "Obtain and enter information needed to complete upcoming tasks."
        '
        'lnkPreparationNotes
        '
        Me.lnkPreparationNotes.AutoSize = True
        Me.lnkPreparationNotes.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPreparationNotes.Location = New System.Drawing.Point(6, 152)
        Me.lnkPreparationNotes.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkPreparationNotes.Name = "lnkPreparationNotes"
        Me.lnkPreparationNotes.Size = New System.Drawing.Size(168, 18)
        Me.lnkPreparationNotes.TabIndex = 3
        Me.lnkPreparationNotes.TabStop = True
        Me.lnkPreparationNotes.Text = "2. Enter Task Notes"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(679, 57)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Instructions"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(312, 16)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Prepare to complete your upcoming tasks."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 34)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(198, 16)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "1. Click each of the links below."
        '
        'tpPlanning
        '
        Me.tpPlanning.AutoScroll = True
        Me.tpPlanning.Controls.Add(Me.lblPlanningPlanDates)
        Me.tpPlanning.Controls.Add(Me.lblPlanningReassignUrgency)
        Me.tpPlanning.Controls.Add(Me.lblPlanningAssignUrgency)
        Me.tpPlanning.Controls.Add(Me.Label8)
        Me.tpPlanning.Controls.Add(Me.lnkPlanningReassignUrgency)
        Me.tpPlanning.Controls.Add(Me.Label10)
        Me.tpPlanning.Controls.Add(Me.lnkPlanningFocus)
        Me.tpPlanning.Controls.Add(Me.Label6)
        Me.tpPlanning.Controls.Add(Me.lnkPlanningPlanDates)
        Me.tpPlanning.Controls.Add(Me.Label38)
        Me.tpPlanning.Controls.Add(Me.GroupBox9)
        Me.tpPlanning.Controls.Add(Me.lnkPlanningAssignUrgency)
        Me.tpPlanning.Location = New System.Drawing.Point(4, 25)
        Me.tpPlanning.Name = "tpPlanning"
        Me.tpPlanning.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPlanning.Size = New System.Drawing.Size(643, 688)
        Me.tpPlanning.TabIndex = 7
        Me.tpPlanning.Tag = "True"
        Me.tpPlanning.Text = "Planning"
        Me.tpPlanning.UseVisualStyleBackColor = True
        '
        'lblPlanningPlanDates
        '
        Me.lblPlanningPlanDates.AutoSize = True
        Me.lblPlanningPlanDates.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanningPlanDates.Location = New System.Drawing.Point(277, 274)
        Me.lblPlanningPlanDates.Name = "lblPlanningPlanDates"
        Me.lblPlanningPlanDates.Size = New System.Drawing.Size(93, 18)
        Me.lblPlanningPlanDates.TabIndex = 48
        Me.lblPlanningPlanDates.Text = "Tasks Left"
        '
        'lblPlanningReassignUrgency
        '
        Me.lblPlanningReassignUrgency.AutoSize = True
        Me.lblPlanningReassignUrgency.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanningReassignUrgency.Location = New System.Drawing.Point(278, 152)
        Me.lblPlanningReassignUrgency.Name = "lblPlanningReassignUrgency"
        Me.lblPlanningReassignUrgency.Size = New System.Drawing.Size(93, 18)
        Me.lblPlanningReassignUrgency.TabIndex = 47
        Me.lblPlanningReassignUrgency.Text = "Tasks Left"
        '
        'lblPlanningAssignUrgency
        '
        Me.lblPlanningAssignUrgency.AutoSize = True
        Me.lblPlanningAssignUrgency.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanningAssignUrgency.Location = New System.Drawing.Point(278, 91)
        Me.lblPlanningAssignUrgency.Name = "lblPlanningAssignUrgency"
        Me.lblPlanningAssignUrgency.Size = New System.Drawing.Size(93, 18)
        Me.lblPlanningAssignUrgency.TabIndex = 46
        Me.lblPlanningAssignUrgency.Text = "Tasks Left"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 170)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(472, 18)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Regroup your tasks based on how soon you want them completed."
        '
        'lnkPlanningReassignUrgency
        '
        Me.lnkPlanningReassignUrgency.AutoSize = True
        Me.lnkPlanningReassignUrgency.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPlanningReassignUrgency.Location = New System.Drawing.Point(6, 152)
        Me.lnkPlanningReassignUrgency.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkPlanningReassignUrgency.Name = "lnkPlanningReassignUrgency"
        Me.lnkPlanningReassignUrgency.Size = New System.Drawing.Size(216, 18)
        Me.lnkPlanningReassignUrgency.TabIndex = 3
        Me.lnkPlanningReassignUrgency.TabStop = True
        Me.lnkPlanningReassignUrgency.Text = "2. Reassign Task Urgency"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 231)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(406, 18)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Indicate what tasks you want to complete within 1 week."
        '
        'lnkPlanningFocus
        '
        Me.lnkPlanningFocus.AutoSize = True
        Me.lnkPlanningFocus.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPlanningFocus.Location = New System.Drawing.Point(6, 213)
        Me.lnkPlanningFocus.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkPlanningFocus.Name = "lnkPlanningFocus"
        Me.lnkPlanningFocus.Size = New System.Drawing.Size(235, 18)
        Me.lnkPlanningFocus.TabIndex = 5
        Me.lnkPlanningFocus.TabStop = True
        Me.lnkPlanningFocus.Text = "3. Assign Tasks to Focus On"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 292)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(426, 18)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Indicate what date you plan to work on and complete tasks."
        '
        'lnkPlanningPlanDates
        '
        Me.lnkPlanningPlanDates.AutoSize = True
        Me.lnkPlanningPlanDates.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPlanningPlanDates.Location = New System.Drawing.Point(5, 274)
        Me.lnkPlanningPlanDates.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkPlanningPlanDates.Name = "lnkPlanningPlanDates"
        Me.lnkPlanningPlanDates.Size = New System.Drawing.Size(217, 18)
        Me.lnkPlanningPlanDates.TabIndex = 9
        Me.lnkPlanningPlanDates.TabStop = True
        Me.lnkPlanningPlanDates.Text = "4. Assign Task Plan Dates"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(6, 109)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(457, 18)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "Group your tasks based on how soon you want them completed."
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Controls.Add(Me.Label36)
        Me.GroupBox9.Controls.Add(Me.Label37)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(679, 57)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Instructions"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(6, 18)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(312, 16)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Prepare to complete your upcoming tasks."
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 34)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(198, 16)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "1. Click each of the links below."
        '
        'lnkPlanningAssignUrgency
        '
        Me.lnkPlanningAssignUrgency.AutoSize = True
        Me.lnkPlanningAssignUrgency.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPlanningAssignUrgency.Location = New System.Drawing.Point(6, 91)
        Me.lnkPlanningAssignUrgency.Margin = New System.Windows.Forms.Padding(3, 25, 3, 0)
        Me.lnkPlanningAssignUrgency.Name = "lnkPlanningAssignUrgency"
        Me.lnkPlanningAssignUrgency.Size = New System.Drawing.Size(196, 18)
        Me.lnkPlanningAssignUrgency.TabIndex = 1
        Me.lnkPlanningAssignUrgency.TabStop = True
        Me.lnkPlanningAssignUrgency.Text = "1. Assign Task Urgency"
        '
        'bwCompletion
        '
        Me.bwCompletion.WorkerReportsProgress = True
        Me.bwCompletion.WorkerSupportsCancellation = True
        '
        'bwPreparation
        '
        Me.bwPreparation.WorkerReportsProgress = True
        Me.bwPreparation.WorkerSupportsCancellation = True
        '
        'bwPlanning
        '
        Me.bwPlanning.WorkerReportsProgress = True
        Me.bwPlanning.WorkerSupportsCancellation = True
        '
        'TaskDBDataSet
        '
        Me.TaskDBDataSet.DataSetName = "TaskDBDataSet"
        Me.TaskDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TasksTableAdapter
        '
        Me.TasksTableAdapter.ClearBeforeFill = True
        '
        'frmOrganize
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = My.MySettings.Default.FormBackColor
        Me.ClientSize = New System.Drawing.Size(942, 766)
        Me.Controls.Add(Me.SplitContainer1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "FormBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmOrganize"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "Organize"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tpSections.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.tpQuick.ResumeLayout(False)
        Me.tpQuick.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.tpCompletion.ResumeLayout(False)
        Me.tpCompletion.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.tpPreparation.ResumeLayout(False)
        Me.tpPreparation.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.tpPlanning.ResumeLayout(False)
        Me.tpPlanning.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
