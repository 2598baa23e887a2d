Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ssMain = New System.Windows.Forms.StatusStrip()
        Me.sslDate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sspStatus = New System.Windows.Forms.ToolStripProgressBar()
        Me.sslStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.msMain = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiFindTasks = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.msiFindTaskCategories = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiNewTask = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.msiNewTaskCategory = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddmultipleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiAddMultipleTasks = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiStartOrganizing = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.msiQuickSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiCompletion = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiPreparation = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiPlanning = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.AllPartsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiAddUpcomingTasks = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiAdvanceTaskPlanDates = New System.Windows.Forms.ToolStripMenuItem()
        Me.AssignToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiAssignTaskCategories = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiAssignTaskDueDates = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiAssignTaskDurations = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiAssignTaskPriority = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiAssignTaskRevelance = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiAssignTaskRepeats = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiAssignTaskUrgency = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiApproveTaskNotes = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiApproveTaskPlanDates = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiEnterTaskNotes = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiOrganizeExportTasks = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiOrganizeImportTasks = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiPrintTaskLists = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiRemoveTaskDuplicates = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiReviewTutorial = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiWorkOnTasks = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrganizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiHome = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiOrganize = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.msiToolsImportTasks = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiToolsExportTasks = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.msiSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiTutorial = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.msiCustomizeBackgroundColor = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiCloseAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.msiCascade = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiTileVertical = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiTileHorizontal = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiArrangeIcons = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.msiAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMain = New System.Windows.Forms.ToolStrip()
        Me.tsbHome = New System.Windows.Forms.ToolStripButton()
        Me.tsbOrganize = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbUp = New System.Windows.Forms.ToolStripButton()
        Me.tsbBack = New System.Windows.Forms.ToolStripButton()
        Me.tsbNext = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbTutorial = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.tsbImportTasks = New System.Windows.Forms.ToolStripButton()
        Me.tsbExportTasks = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.TaskDBDataSet = New DraroRel.TaskDBDataSet()
        Me.TasksTableAdapter = New DraroRel.TaskDBDataSetTableAdapters.TasksTableAdapter()
        Me.TblTrialTableAdapter = New DraroRel.TaskDBDataSetTableAdapters.tblTrialTableAdapter()
        Me.csTasks = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.csiTaskInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskImportanceHigh = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskImportanceMedium = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskImportanceLow = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskCompleted = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskInactive = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskActive = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.csiTaskPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskExcelList = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiTaskExcelRows = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.csiTaskDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ssMain.SuspendLayout()
        Me.msMain.SuspendLayout()
        Me.tsMain.SuspendLayout()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.csTasks.SuspendLayout()
        Me.SuspendLayout()
        '
        'ssMain
        '
        Me.ssMain.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ssMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.sslDate, Me.sspStatus, Me.sslStatus})
        Me.ssMain.Location = New System.Drawing.Point(0, 327)
        Me.ssMain.Name = "ssMain"
        Me.ssMain.Padding = New System.Windows.Forms.Padding(1, 0, 21, 0)
        Me.ssMain.Size = New System.Drawing.Size(897, 33)
        Me.ssMain.TabIndex = 2
        '
        'sslDate
        '
        Me.sslDate.Name = "sslDate"
        Me.sslDate.Size = New System.Drawing.Size(33, 28)
        Me.sslDate.Text = "Date"
        '
        'sspStatus
        '
        Me.sspStatus.Name = "sspStatus"
        Me.sspStatus.Size = New System.Drawing.Size(149, 27)
        '
        'sslStatus
        '
        Me.sslStatus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.sslStatus.Name = "sslStatus"
        Me.sslStatus.Size = New System.Drawing.Size(43, 28)
        Me.sslStatus.Text = "Ready"
        '
        'msMain
        '
        Me.msMain.AllowDrop = True
        Me.msMain.AllowMerge = False
        Me.msMain.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.OrganizeToolStripMenuItem, Me.WindowsMenu, Me.HelpMenu})
        Me.msMain.Location = New System.Drawing.Point(0, 0)
        Me.msMain.MdiWindowListItem = Me.WindowsMenu
        Me.msMain.Name = "msMain"
        Me.msMain.Padding = New System.Windows.Forms.Padding(11, 2, 0, 2)
        Me.msMain.Size = New System.Drawing.Size(897, 24)
        Me.msMain.TabIndex = 0
        Me.msMain.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msiExit})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(43, 20)
        Me.FileMenu.Text = "&File"
        Me.FileMenu.ToolTipText = "Add new information to the system, print lists, export lists to MS Excel, or exit" & _
            " the system."
        '
        'msiExit
        '
        Me.msiExit.Name = "msiExit"
        Me.msiExit.Size = New System.Drawing.Size(114, 22)
        Me.msiExit.Text = "E&xit"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchToolStripMenuItem1, Me.NewToolStripMenuItem, Me.AddmultipleToolStripMenuItem})
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(45, 20)
        Me.ToolStripMenuItem5.Text = "&Edit"
        '
        'SearchToolStripMenuItem1
        '
        Me.SearchToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msiFindTasks, Me.ToolStripSeparator15, Me.msiFindTaskCategories})
        Me.SearchToolStripMenuItem1.Name = "SearchToolStripMenuItem1"
        Me.SearchToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.SearchToolStripMenuItem1.Text = "&Find"
        '
        'msiFindTasks
        '
        Me.msiFindTasks.Name = "msiFindTasks"
        Me.msiFindTasks.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.msiFindTasks.Size = New System.Drawing.Size(261, 22)
        Me.msiFindTasks.Text = "&Tasks"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(258, 6)
        '
        'msiFindTaskCategories
        '
        Me.msiFindTaskCategories.Name = "msiFindTaskCategories"
        Me.msiFindTaskCategories.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.msiFindTaskCategories.Size = New System.Drawing.Size(261, 22)
        Me.msiFindTaskCategories.Text = "Task &Categories"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msiNewTask, Me.ToolStripSeparator1, Me.msiNewTaskCategory})
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.NewToolStripMenuItem.Text = "Add &single"
        '
        'msiNewTask
        '
        Me.msiNewTask.Name = "msiNewTask"
        Me.msiNewTask.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.msiNewTask.Size = New System.Drawing.Size(202, 22)
        Me.msiNewTask.Text = "Task"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(199, 6)
        '
        'msiNewTaskCategory
        '
        Me.msiNewTaskCategory.Name = "msiNewTaskCategory"
        Me.msiNewTaskCategory.Size = New System.Drawing.Size(202, 22)
        Me.msiNewTaskCategory.Text = "Task &Category"
        '
        'AddmultipleToolStripMenuItem
        '
        Me.AddmultipleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msiAddMultipleTasks})
        Me.AddmultipleToolStripMenuItem.Name = "AddmultipleToolStripMenuItem"
        Me.AddmultipleToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.AddmultipleToolStripMenuItem.Text = "Add &multiple"
        '
        'msiAddMultipleTasks
        '
        Me.msiAddMultipleTasks.Name = "msiAddMultipleTasks"
        Me.msiAddMultipleTasks.Size = New System.Drawing.Size(123, 22)
        Me.msiAddMultipleTasks.Text = "&Tasks"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msiStartOrganizing, Me.ToolStripSeparator14, Me.msiQuickSetup, Me.msiCompletion, Me.msiPreparation, Me.msiPlanning, Me.ToolStripSeparator19, Me.AllPartsToolStripMenuItem})
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(74, 20)
        Me.ToolStripMenuItem6.Text = "&Organize"
        '
        'msiStartOrganizing
        '
        Me.msiStartOrganizing.Image = My.Resources.Resources.planner
        Me.msiStartOrganizing.Name = "msiStartOrganizing"
        Me.msiStartOrganizing.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.msiStartOrganizing.Size = New System.Drawing.Size(247, 22)
        Me.msiStartOrganizing.Text = "&Start Process"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(244, 6)
        '
        'msiQuickSetup
        '
        Me.msiQuickSetup.Name = "msiQuickSetup"
        Me.msiQuickSetup.Size = New System.Drawing.Size(247, 22)
        Me.msiQuickSetup.Text = "1. &Quick Setup"
        '
        'msiCompletion
        '
        Me.msiCompletion.Name = "msiCompletion"
        Me.msiCompletion.Size = New System.Drawing.Size(247, 22)
        Me.msiCompletion.Text = "2. &Completion"
        '
        'msiPreparation
        '
        Me.msiPreparation.Name = "msiPreparation"
        Me.msiPreparation.Size = New System.Drawing.Size(247, 22)
        Me.msiPreparation.Text = "3. &Preparation"
        '
        'msiPlanning
        '
        Me.msiPlanning.Name = "msiPlanning"
        Me.msiPlanning.Size = New System.Drawing.Size(247, 22)
        Me.msiPlanning.Text = "4. P&lanning"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(244, 6)
        '
        'AllPartsToolStripMenuItem
        '
        Me.AllPartsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msiAddUpcomingTasks, Me.msiAdvanceTaskPlanDates, Me.AssignToolStripMenuItem, Me.ToolStripMenuItem7, Me.msiEnterTaskNotes, Me.msiOrganizeExportTasks, Me.msiOrganizeImportTasks, Me.msiPrintTaskLists, Me.msiRemoveTaskDuplicates, Me.msiReviewTutorial, Me.msiWorkOnTasks})
        Me.AllPartsToolStripMenuItem.Name = "AllPartsToolStripMenuItem"
        Me.AllPartsToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.AllPartsToolStripMenuItem.Text = "Individual Steps"
        '
        'msiAddUpcomingTasks
        '
        Me.msiAddUpcomingTasks.Name = "msiAddUpcomingTasks"
        Me.msiAddUpcomingTasks.Size = New System.Drawing.Size(275, 22)
        Me.msiAddUpcomingTasks.Text = "Add upcoming tasks"
        '
        'msiAdvanceTaskPlanDates
        '
        Me.msiAdvanceTaskPlanDates.Name = "msiAdvanceTaskPlanDates"
        Me.msiAdvanceTaskPlanDates.Size = New System.Drawing.Size(275, 22)
        Me.msiAdvanceTaskPlanDates.Text = "Advance task plan dates"
        '
        'AssignToolStripMenuItem
        '
        Me.AssignToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msiAssignTaskCategories, Me.msiAssignTaskDueDates, Me.msiAssignTaskDurations, Me.msiAssignTaskPriority, Me.msiAssignTaskRevelance, Me.msiAssignTaskRepeats, Me.msiAssignTaskUrgency})
        Me.AssignToolStripMenuItem.Name = "AssignToolStripMenuItem"
        Me.AssignToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
        Me.AssignToolStripMenuItem.Text = "Assign"
        '
        'msiAssignTaskCategories
        '
        Me.msiAssignTaskCategories.Name = "msiAssignTaskCategories"
        Me.msiAssignTaskCategories.Size = New System.Drawing.Size(225, 22)
        Me.msiAssignTaskCategories.Text = "Assign task categories"
        '
        'msiAssignTaskDueDates
        '
        Me.msiAssignTaskDueDates.Name = "msiAssignTaskDueDates"
        Me.msiAssignTaskDueDates.Size = New System.Drawing.Size(225, 22)
        Me.msiAssignTaskDueDates.Text = "Assign task due dates"
        '
        'msiAssignTaskDurations
        '
        Me.msiAssignTaskDurations.Name = "msiAssignTaskDurations"
        Me.msiAssignTaskDurations.Size = New System.Drawing.Size(225, 22)
        Me.msiAssignTaskDurations.Text = "Assign task durations"
        '
        'msiAssignTaskPriority
        '
        Me.msiAssignTaskPriority.Name = "msiAssignTaskPriority"
        Me.msiAssignTaskPriority.Size = New System.Drawing.Size(225, 22)
        Me.msiAssignTaskPriority.Text = "Assign task priority"
        '
        'msiAssignTaskRevelance
        '
        Me.msiAssignTaskRevelance.Name = "msiAssignTaskRevelance"
        Me.msiAssignTaskRevelance.Size = New System.Drawing.Size(225, 22)
        Me.msiAssignTaskRevelance.Text = "Assign task relevance"
        '
        'msiAssignTaskRepeats
        '
        Me.msiAssignTaskRepeats.Name = "msiAssignTaskRepeats"
        Me.msiAssignTaskRepeats.Size = New System.Drawing.Size(225, 22)
        Me.msiAssignTaskRepeats.Text = "Assign task repeats"
        '
        'msiAssignTaskUrgency
        '
        Me.msiAssignTaskUrgency.Name = "msiAssignTaskUrgency"
        Me.msiAssignTaskUrgency.Size = New System.Drawing.Size(225, 22)
        Me.msiAssignTaskUrgency.Text = "Assign task urgency"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msiApproveTaskNotes, Me.msiApproveTaskPlanDates})
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(275, 22)
        Me.ToolStripMenuItem7.Text = "Approve"
        '
        'msiApproveTaskNotes
        '
        Me.msiApproveTaskNotes.Name = "msiApproveTaskNotes"
        Me.msiApproveTaskNotes.Size = New System.Drawing.Size(238, 22)
        Me.msiApproveTaskNotes.Text = "Approve task notes"
        '
        'msiApproveTaskPlanDates
        '
        Me.msiApproveTaskPlanDates.Name = "msiApproveTaskPlanDates"
        Me.msiApproveTaskPlanDates.Size = New System.Drawing.Size(238, 22)
        Me.msiApproveTaskPlanDates.Text = "Approve task plan dates"
        '
        'msiEnterTaskNotes
        '
        Me.msiEnterTaskNotes.Name = "msiEnterTaskNotes"
        Me.msiEnterTaskNotes.Size = New System.Drawing.Size(275, 22)
        Me.msiEnterTaskNotes.Text = "Enter task notes"
        '
        'msiOrganizeExportTasks
        '
        Me.msiOrganizeExportTasks.Name = "msiOrganizeExportTasks"
        Me.msiOrganizeExportTasks.Size = New System.Drawing.Size(275, 22)
        Me.msiOrganizeExportTasks.Text = "Export tasks to MS Outlook"
        '
        'msiOrganizeImportTasks
        '
        Me.msiOrganizeImportTasks.Name = "msiOrganizeImportTasks"
        Me.msiOrganizeImportTasks.Size = New System.Drawing.Size(275, 22)
        Me.msiOrganizeImportTasks.Text = "Import tasks from MS Outlook"
        '
        'msiPrintTaskLists
        '
        Me.msiPrintTaskLists.Name = "msiPrintTaskLists"
        Me.msiPrintTaskLists.Size = New System.Drawing.Size(275, 22)
        Me.msiPrintTaskLists.Text = "Print task lists"
        '
        'msiRemoveTaskDuplicates
        '
        Me.msiRemoveTaskDuplicates.Name = "msiRemoveTaskDuplicates"
        Me.msiRemoveTaskDuplicates.Size = New System.Drawing.Size(275, 22)
        Me.msiRemoveTaskDuplicates.Text = "Remove task duplicates"
        '
        'msiReviewTutorial
        '
        Me.msiReviewTutorial.Name = "msiReviewTutorial"
        Me.msiReviewTutorial.Size = New System.Drawing.Size(275, 22)
        Me.msiReviewTutorial.Text = "Review tutorial"
        '
        'msiWorkOnTasks
        '
        Me.msiWorkOnTasks.Name = "msiWorkOnTasks"
        Me.msiWorkOnTasks.Size = New System.Drawing.Size(275, 22)
        Me.msiWorkOnTasks.Text = "Work on tasks"
        '
        'OrganizeToolStripMenuItem
        '
        Me.OrganizeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msiHome, Me.msiOrganize, Me.ToolStripSeparator10, Me.msiToolsImportTasks, Me.msiToolsExportTasks, Me.ToolStripSeparator9, Me.msiSetup, Me.msiTutorial, Me.ToolStripSeparator3, Me.msiCustomizeBackgroundColor})
        Me.OrganizeToolStripMenuItem.Name = "OrganizeToolStripMenuItem"
        Me.OrganizeToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.OrganizeToolStripMenuItem.Text = "&Tools"
        '
        'msiHome
        '
        Me.msiHome.Image = My.Resources.Resources.home
        Me.msiHome.Name = "msiHome"
        Me.msiHome.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.msiHome.Size = New System.Drawing.Size(349, 22)
        Me.msiHome.Text = "&Home"
        '
        'msiOrganize
        '
        Me.msiOrganize.Image = My.Resources.Resources.planner
        Me.msiOrganize.Name = "msiOrganize"
        Me.msiOrganize.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.msiOrganize.Size = New System.Drawing.Size(349, 22)
        Me.msiOrganize.Text = "&Organize"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(346, 6)
        '
        'msiToolsImportTasks
        '
        Me.msiToolsImportTasks.Image = My.Resources.Resources.document_import
        Me.msiToolsImportTasks.Name = "msiToolsImportTasks"
        Me.msiToolsImportTasks.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.msiToolsImportTasks.Size = New System.Drawing.Size(349, 22)
        Me.msiToolsImportTasks.Text = "&Import tasks from MS Outlook"
        '
        'msiToolsExportTasks
        '
        Me.msiToolsExportTasks.Image = My.Resources.Resources.document_export
        Me.msiToolsExportTasks.Name = "msiToolsExportTasks"
        Me.msiToolsExportTasks.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.msiToolsExportTasks.Size = New System.Drawing.Size(349, 22)
        Me.msiToolsExportTasks.Text = "&Export tasks to MS Outlook"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(346, 6)
        '
        'msiSetup
        '
        Me.msiSetup.Image = My.Resources.Resources.magic_wand
        Me.msiSetup.Name = "msiSetup"
        Me.msiSetup.Size = New System.Drawing.Size(349, 22)
        Me.msiSetup.Text = "&Setup"
        '
        'msiTutorial
        '
        Me.msiTutorial.Image = My.Resources.Resources.emblem_library
        Me.msiTutorial.Name = "msiTutorial"
        Me.msiTutorial.Size = New System.Drawing.Size(349, 22)
        Me.msiTutorial.Text = "&Tutorial"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(346, 6)
        '
        'msiCustomizeBackgroundColor
        '
        Me.msiCustomizeBackgroundColor.Name = "msiCustomizeBackgroundColor"
        Me.msiCustomizeBackgroundColor.Size = New System.Drawing.Size(349, 22)
        Me.msiCustomizeBackgroundColor.Text = "Customize background color"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msiClose, Me.msiCloseAll, Me.ToolStripSeparator16, Me.msiCascade, Me.msiTileVertical, Me.msiTileHorizontal, Me.msiArrangeIcons})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(76, 20)
        Me.WindowsMenu.Text = "&Windows"
        '
        'msiClose
        '
        Me.msiClose.Image = My.Resources.Resources.no
        Me.msiClose.Name = "msiClose"
        Me.msiClose.Size = New System.Drawing.Size(181, 22)
        Me.msiClose.Text = "Close"
        '
        'msiCloseAll
        '
        Me.msiCloseAll.Name = "msiCloseAll"
        Me.msiCloseAll.Size = New System.Drawing.Size(181, 22)
        Me.msiCloseAll.Text = "C&lose All"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(178, 6)
        '
        'msiCascade
        '
        Me.msiCascade.Name = "msiCascade"
        Me.msiCascade.Size = New System.Drawing.Size(181, 22)
        Me.msiCascade.Text = "&Cascade"
        '
        'msiTileVertical
        '
        Me.msiTileVertical.Name = "msiTileVertical"
        Me.msiTileVertical.Size = New System.Drawing.Size(181, 22)
        Me.msiTileVertical.Text = "Tile &Vertical"
        '
        'msiTileHorizontal
        '
        Me.msiTileHorizontal.Name = "msiTileHorizontal"
        Me.msiTileHorizontal.Size = New System.Drawing.Size(181, 22)
        Me.msiTileHorizontal.Text = "Tile &Horizontal"
        '
        'msiArrangeIcons
        '
        Me.msiArrangeIcons.Name = "msiArrangeIcons"
        Me.msiArrangeIcons.Size = New System.Drawing.Size(181, 22)
        Me.msiArrangeIcons.Text = "&Arrange Icons"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msiAbout})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(49, 20)
        Me.HelpMenu.Text = "&Help"
        '
        'msiAbout
        '
        Me.msiAbout.Name = "msiAbout"
        Me.msiAbout.Size = New System.Drawing.Size(143, 22)
        Me.msiAbout.Text = "&About ..."
        '
        'tsMain
        '
        Me.tsMain.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbHome, Me.tsbOrganize, Me.ToolStripSeparator20, Me.tsbUp, Me.tsbBack, Me.tsbNext, Me.ToolStripSeparator22, Me.tsbTutorial, Me.ToolStripButton1, Me.ToolStripSeparator18, Me.tsbClose})
        Me.tsMain.Location = New System.Drawing.Point(0, 24)
        Me.tsMain.Name = "tsMain"
        Me.tsMain.Size = New System.Drawing.Size(897, 25)
        Me.tsMain.TabIndex = 1
        Me.tsMain.Text = "ToolStrip"
        '
        'tsbHome
        '
        Me.tsbHome.Image = My.Resources.Resources.home
        Me.tsbHome.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbHome.Name = "tsbHome"
        Me.tsbHome.Size = New System.Drawing.Size(61, 22)
        Me.tsbHome.Text = "Home"
        '
        'tsbOrganize
        '
        Me.tsbOrganize.Image = My.Resources.Resources.planner
        Me.tsbOrganize.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbOrganize.Name = "tsbOrganize"
        Me.tsbOrganize.Size = New System.Drawing.Size(79, 22)
        Me.tsbOrganize.Text = "Organize"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 25)
        '
        'tsbUp
        '
        Me.tsbUp.Image = My.Resources.Resources.go_up_blue
        Me.tsbUp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbUp.Name = "tsbUp"
        Me.tsbUp.Size = New System.Drawing.Size(43, 22)
        Me.tsbUp.Text = "Up"
        '
        'tsbBack
        '
        Me.tsbBack.Image = My.Resources.Resources.go_previous_blue
        Me.tsbBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbBack.Name = "tsbBack"
        Me.tsbBack.Size = New System.Drawing.Size(54, 22)
        Me.tsbBack.Text = "Back"
        '
        'tsbNext
        '
        Me.tsbNext.Image = My.Resources.Resources.go_next_blue
        Me.tsbNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNext.Name = "tsbNext"
        Me.tsbNext.Size = New System.Drawing.Size(54, 22)
        Me.tsbNext.Text = "Next"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(6, 25)
        '
        'tsbTutorial
        '
        Me.tsbTutorial.Image = My.Resources.Resources.emblem_library
        Me.tsbTutorial.ImageTransparentColor = System.Drawing.Color.Black
        Me.tsbTutorial.Name = "tsbTutorial"
        Me.tsbTutorial.Size = New System.Drawing.Size(75, 22)
        Me.tsbTutorial.Text = "Tutorial"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbImportTasks, Me.tsbExportTasks})
        Me.ToolStripButton1.Image = My.Resources.Resources.outlook
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripButton1.Text = "MS Outlook"
        '
        'tsbImportTasks
        '
        Me.tsbImportTasks.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbImportTasks.Name = "tsbImportTasks"
        Me.tsbImportTasks.Size = New System.Drawing.Size(86, 18)
        Me.tsbImportTasks.Text = "Import Tasks"
        '
        'tsbExportTasks
        '
        Me.tsbExportTasks.Name = "tsbExportTasks"
        Me.tsbExportTasks.Size = New System.Drawing.Size(158, 22)
        Me.tsbExportTasks.Text = "Export Tasks"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(6, 25)
        '
        'tsbClose
        '
        Me.tsbClose.Image = My.Resources.Resources.no
        Me.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(56, 22)
        Me.tsbClose.Text = "Close"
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
        'TblTrialTableAdapter
        '
        Me.TblTrialTableAdapter.ClearBeforeFill = True
        '
        'csTasks
        '
        Me.csTasks.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.csiTaskInfo, Me.csiTaskEdit, Me.csiTaskAdd, Me.ToolStripSeparator2, Me.ToolStripMenuItem3, Me.csiTaskCompleted, Me.csiTaskInactive, Me.csiTaskActive, Me.ToolStripSeparator4, Me.csiTaskPrint, Me.csiTaskPreview, Me.csiTaskExcel, Me.ToolStripSeparator5, Me.csiTaskDelete})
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(155, 6)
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
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(155, 6)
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
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(155, 6)
        '
        'csiTaskDelete
        '
        Me.csiTaskDelete.Name = "csiTaskDelete"
        Me.csiTaskDelete.Size = New System.Drawing.Size(158, 22)
        Me.csiTaskDelete.Text = "&Delete"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(897, 360)
        Me.Controls.Add(Me.tsMain)
        Me.Controls.Add(Me.ssMain)
        Me.Controls.Add(Me.msMain)
        Me.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.msMain
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GalviMex DraroRel-Task Manager edition"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ssMain.ResumeLayout(False)
        Me.ssMain.PerformLayout()
        Me.msMain.ResumeLayout(False)
        Me.msMain.PerformLayout()
        Me.tsMain.ResumeLayout(False)
        Me.tsMain.PerformLayout()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.csTasks.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
