Imports DraroRel.TaskDBDataSetTableAdapters

''' <summary>
''' Each task screen as the main window opens it: its fill lists the task it is meant for, and one
''' of its buttons sets that task and saves it.
''' </summary>
Public Class TaskScreenTests
    Inherits ProgramTest

    ''' <summary>
    ''' Reads every task through a new adapter and takes the first with the title. It sees what was
    ''' saved, not what a screen holds, and it throws if no task has that title.
    ''' </summary>
    Private Shared Function Saved(ByVal title As String) As TaskDBDataSet.TasksRow
        Return New TasksTableAdapter().GetData().First(Function(r) r.Ttl = title)
    End Function

    ''' <summary>Added before this month, so every step that waits a day or a month lists it.</summary>
    Private Shared Sub Old(ByVal r As TaskDBDataSet.TasksRow)
        ' Forty days back always lands before the first of the current month, because the day of
        ' the month is at most 31. For example, on the 31st it still falls in the month before
        ' last.
        r.TimeAdded = Today.AddDays(-40)
    End Sub

    ''' <summary>
    ''' Old runs before setup, so a setup that sets TimeAdded itself still wins.
    ''' </summary>
    Private Shared Sub AddOldTask(ByVal title As String, ByVal setup As Action(Of TaskDBDataSet.TasksRow))
        TestDb.AddTask(title, Sub(r)
                                  Old(r)
                                  setup(r)
                              End Sub)
    End Sub

    ''' <summary>Starts the program and opens the screen from the main window's menu.</summary>
    Private Shared Sub Open(ByVal menu As ToolStripItem)
        ' StartMain shows and pumps the main window. The pump after the menu click lets the screen
        ' settle before the caller reads its grid.
        StartMain()
        menu.PerformClick()
        Ui.Pump()
    End Sub

    ''' <summary>Lists the one task, selects it and clicks the button.</summary>
    Private Shared Sub ClickOnTheTask(ByVal grid As DataGridView, ByVal button As Button, ByVal title As String)
        ' The list must hold exactly this one title, so a screen that lists extra tasks fails here
        ' before any button is clicked.
        Assert.Equal({title}, TestDb.Titles(grid))
        SelectRow(grid, 0)
        button.PerformClick()
        Ui.Pump()
    End Sub

    <Fact>
    Public Sub WorkOnCompletesTheTask()
        ' Planned today, so the Work On screen lists it.
        TestDb.AddTask("Pay rent", Sub(r) r.PlanDate = Today)
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiWorkOnTasks)
                   ClickOnTheTask(Forms.frmWorkOnTasks.dgvTasks, Forms.frmWorkOnTasks.btnTaskComplete, "Pay rent")
               End Sub)
        ' Checked after Ui.Run has closed everything, against the saved row.
        Assert.True(Saved("Pay rent").Done)
    End Sub

    ''' <summary>A repeat whose walk reaches no day (no weekday ticked, an interval of 0) is completed with no next date.</summary>
    <Fact>
    Public Sub WorkOnCompletesARepeatThatReachesNoDay()
        ' Each task's title is its repeat type's name, which is read back below. Neither row gets
        ' a weekday set.
        For Each repeat In {DraroRel.recurtype.WeeklyOnWeekdays, DraroRel.recurtype.Daily}
            TestDb.AddTask(repeat.ToString(), Sub(r)
                                                  r.PlanDate = Today
                                                  r.RcrngPlan = True
                                                  r.RcrngPlanType = repeat
                                                  ' Daily gets an interval of 0. Weekly gets 1, so its
                                                  ' walk fails only for the lack of a ticked weekday.
                                                  r.RcrngPlanIntrvl = If(repeat = DraroRel.recurtype.Daily, 0, 1)
                                                  r.RcrngPlanStartDate = Today.AddDays(-20)
                                              End Sub)
        Next
        ' The screen work runs on a pool thread, so the test thread can give up after 60 seconds
        ' instead of hanging when completing never ends.
        Dim completes = Threading.Tasks.Task.Run(Sub() Ui.Run(Sub()
                                                                  Open(Forms.frmMain.msiWorkOnTasks)
                                                                  Forms.frmWorkOnTasks.dgvTasks.SelectAll()
                                                                  Forms.frmWorkOnTasks.btnTaskComplete.PerformClick()
                                                              End Sub))
        ' Wait returns False on timeout, which fails the test with the message.
        Assert.True(completes.Wait(60000), "Completing did not finish.")
        For Each title In {"WeeklyOnWeekdays", "Daily"}
            ' Each task counts as done today and keeps no next plan date.
            Assert.Equal(Today, Saved(title).DoneDate)
            Assert.True(Saved(title).IsRcrngPlanDateNull)
        Next
    End Sub

    <Fact>
    Public Sub WorkOnImportanceMenuSetsTheSelectedTaskHigh()
        TestDb.AddTask("Pay rent", Sub(r) r.PlanDate = Today)
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiWorkOnTasks)
                   SelectRow(Forms.frmWorkOnTasks.dgvTasks, 0)
                   ClickItem(Forms.frmWorkOnTasks.csiTaskImportanceHigh)
               End Sub)
        ' Imprtnc is saved as a byte, so the enum value is converted with CByte before comparing.
        Assert.Equal(CByte(DraroRel.taskpriorities.High), Saved("Pay rent").Imprtnc)
    End Sub

    <Fact>
    Public Sub WorkOnShowsTheRepeatPattern()
        TestDb.AddTask("Water plants", Sub(r)
                                           r.PlanDate = Today
                                           r.RcrngPlan = True
                                           r.RcrngPlanType = DraroRel.recurtype.Daily
                                           r.RcrngPlanIntrvl = 2
                                           r.RcrngPlanStartDate = Today
                                       End Sub)
        Dim shown As String = Nothing
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiWorkOnTasks)
                   ' FormattedValue gives the repeat column's text as the grid shows it. A daily
                   ' repeat with interval 2 is expected to read "Every 2 days".
                   shown = CStr(Forms.frmWorkOnTasks.dgvTasks(Forms.frmWorkOnTasks.DsplyLngRcrngPlan.Index, 0).FormattedValue)
               End Sub)
        Assert.Equal("Every 2 days", shown)
    End Sub

    <Fact>
    Public Sub WorkOnSavesATitleTypedInTheGridAndListsItInItsNewPlace()
        ' Two tasks planned today. Row 0 is Buy milk, since after the edit that title is gone and
        ' Call Ann stays.
        TestDb.AddTask("Buy milk", Sub(r) r.PlanDate = Today)
        TestDb.AddTask("Call Ann", Sub(r) r.PlanDate = Today)
        Dim listed As String() = Nothing
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiWorkOnTasks)
                   Dim screen = Forms.frmWorkOnTasks
                   ' Typing into the title cell is expected to save at once, not on close.
                   TypeInCell(screen.dgvTasks, screen.dgcTaskTtl, 0, "Water plants")
                   ' The titles are taken in grid order, not sorted, so the assertion below also
                   ' checks that the renamed task moved after Call Ann.
                   listed = screen.dgvTasks.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(screen.dgcTaskTtl.Index).Value)).ToArray()
               End Sub)
        Assert.Equal({"Call Ann", "Water plants"}, listed)
        ' The DataTable overload of Titles sorts, so this checks only which titles were saved.
        Assert.Equal({"Call Ann", "Water plants"}, TestDb.Titles(New TasksTableAdapter().GetData()))
    End Sub

    <Fact>
    Public Sub UpcomingLinesBecomeTasksPlannedTodayOrLater()
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiAddUpcomingTasks)
                   Dim screen = Forms.frmAddTasksUpcoming
                   ' The blank middle line yields no task, so Now gives two tasks. Later gives
                   ' one.
                   screen.txtNow.Text = "Call Ann" & vbNewLine & vbNewLine & "Buy milk"
                   screen.txtLater.Text = "Paint fence"
                   screen.btnAddTasks.PerformClick()
                   Ui.Pump()
                   ' The Added tab lists the newest first, and a title typed there is saved.
                   TypeInCell(screen.dgvTasks, screen.dgcTaskTtl, 0, "Paint gate")
               End Sub)
        Dim tasks = New TasksTableAdapter().GetData()
        ' Paint fence was renamed in the Added tab, so three tasks exist. The Now tasks are
        ' planned today, and the Later task has no plan date.
        Assert.Equal({"Buy milk", "Call Ann", "Paint gate"}, TestDb.Titles(tasks))
        Assert.Equal(Today, Saved("Call Ann").PlanDate)
        Assert.Equal(Today, Saved("Buy milk").PlanDate)
        Assert.True(Saved("Paint gate").IsPlanDateNull)
    End Sub

    <Fact>
    Public Sub RelevanceMarksTheTaskDue()
        ' Added 40 days ago and planned today, so the Relevance screen lists it.
        AddOldTask("File taxes", Sub(r) r.PlanDate = Today)
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiAssignTaskRevelance)
                   ClickOnTheTask(Forms.frmAssignTasksRelevance.dgvTasks, Forms.frmAssignTasksRelevance.btnTaskDue, "File taxes")
               End Sub)
        Assert.True(Saved("File taxes").Due)
    End Sub

    <Fact>
    Public Sub RelevanceMarksEveryOneOfTwoSelectedTasksDue()
        ' Three tasks planned today, tomorrow and the day after. The first two end up due, so they
        ' take rows 0 and 1.
        AddOldTask("Book dentist", Sub(r) r.PlanDate = Today)
        AddOldTask("Fix bike", Sub(r) r.PlanDate = Today.AddDays(1))
        AddOldTask("Renew passport", Sub(r) r.PlanDate = Today.AddDays(2))
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiAssignTaskRevelance)
                   Dim grid = Forms.frmAssignTasksRelevance.dgvTasks
                   SelectRow(grid, 0)
                   ' Adds row 1 to the selection that SelectRow put on row 0, so the button acts
                   ' on two tasks.
                   grid.Rows(1).Selected = True
                   Forms.frmAssignTasksRelevance.btnTaskDue.PerformClick()
                   Ui.Pump()
                   ' Tasks marked due leave the list at once, leaving only Renew passport.
                   Assert.Equal({"Renew passport"}, TestDb.Titles(grid))
               End Sub)
        ' CopyToDataTable turns the filtered rows into a DataTable for the sorting Titles
        ' overload. It throws if no task is due.
        Assert.Equal({"Book dentist", "Fix bike"}, TestDb.Titles(New TasksTableAdapter().GetData().Where(Function(r) r.Due).CopyToDataTable()))
    End Sub

    <Fact>
    Public Sub DueDatesOpensTheEditorOnTheDueDate()
        ' Due but with no due date, so the Due Dates screen lists it.
        AddOldTask("File taxes", Sub(r) r.Due = True)
        Dim onDueDate As Boolean
        Dim editing As String = Nothing
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiAssignTaskDueDates)
                   ' The handler gets the dialog the button opens. It records the title the editor
                   ' shows, and whether the due date picker both has focus and carries an error.
                   Ui.OnDialog = Sub(d)
                                     Dim editor = CType(d, DraroRel.frmEditTask)
                                     editing = editor.txtTitle.Text
                                     ' Both conditions must hold: focus alone or an error alone
                                     ' leaves onDueDate False.
                                     onDueDate = editor.dtpDueDate.Focused AndAlso editor.ErrorProvider1.GetError(editor.dtpDueDate) <> ""
                                 End Sub
                   ClickOnTheTask(Forms.frmAssignTasksDueDates.dgvTasks, Forms.frmAssignTasksDueDates.btnTaskEnterDueDate, "File taxes")
               End Sub)
        Assert.Equal("File taxes", editing)
        Assert.True(onDueDate)
    End Sub

    <Fact>
    Public Sub CategoriesAssignsTheChosenCategory()
        ' Two categories. Index 0 is Home, the name expected on the task at the end.
        TestDb.AddCategories("Home", "Work")
        AddOldTask("Fix tap", Sub(r) r.PlanDate = Today)
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiAssignTaskCategories)
                   Dim screen = Forms.frmAssignTasksCategories
                   screen.lbxCategories.SelectedIndex = 0
                   ClickOnTheTask(screen.dgvTasks, screen.btnTaskAssignCategory, "Fix tap")
                   ' The one task got a category, so none are left.
                   Assert.Equal("0 tasks left", screen.chkSummaryTasksLeft.Text)
               End Sub)
        Assert.Equal("Home", Saved("Fix tap").Ctgry)
    End Sub

    <Fact>
    Public Sub DurationsAssignsTheChosenQuarterHours()
        AddOldTask("Fix tap", Sub(r) r.PlanDate = Today)
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiAssignTaskDurations)
                   Dim screen = Forms.frmAssignTasksDurations
                   ' Index 2 reads 45 minutes, which is saved as 45 / 60 = 0.75 hours.
                   screen.lbxDurations.SelectedIndex = 2
                   Assert.Equal("45 minutes", screen.lbxDurations.Text)
                   ClickOnTheTask(screen.dgvTasks, screen.btnTaskAssignDuration, "Fix tap")
               End Sub)
        Assert.Equal(0.75, Saved("Fix tap").DrtnHrs)
    End Sub

    <Fact>
    Public Sub PriorityMarksTheTaskHigh()
        ' Added today rather than 40 days ago, yet the Priority screen still lists it.
        TestDb.AddTask("Fix tap", Sub(r) r.PlanDate = Today)
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiAssignTaskPriority)
                   ClickOnTheTask(Forms.frmAssignTasksPriority.dgvTasks, Forms.frmAssignTasksPriority.btnTaskHigh, "Fix tap")
               End Sub)
        Assert.Equal(CByte(DraroRel.taskpriorities.High), Saved("Fix tap").Imprtnc)
    End Sub

    <Fact>
    Public Sub UrgencyGivesAShortTermTaskAMonth()
        ' Only TimeAdded is set: no plan date and no term.
        TestDb.AddTask("Learn Dutch", AddressOf Old)
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiAssignTaskUrgency)
                   ClickOnTheTask(Forms.frmAssignTasksUrgency.dgvTasks, Forms.frmAssignTasksUrgency.btnTaskShort, "Learn Dutch")
               End Sub)
        Dim task = Saved("Learn Dutch")
        Assert.True(task.IndpndtShort)
        ' The end date is one calendar month ahead. For example, from January 31 AddMonths gives
        ' the last day of February.
        Assert.Equal(Today.AddMonths(1), task.IndpndtEndDate)
    End Sub

    <Fact>
    Public Sub ReassignGivesAnEndedTaskAMidTerm()
        ' The term started 70 days ago, and the Reassign screen is expected to list it as ended.
        AddOldTask("Learn Dutch", Sub(r) r.IndpndtStartDate = Today.AddDays(-70))
        Ui.Run(Sub()
                   StartMain()
                   ' This screen is opened from a link on the Organize screen, not from a menu, so
                   ' StartMain is called directly.
                   ClickLink(Forms.frmOrganize.lnkPlanningReassignUrgency)
                   ClickOnTheTask(Forms.frmReassignTasksUrgency.dgvTasks, Forms.frmReassignTasksUrgency.btnTaskMid, "Learn Dutch")
               End Sub)
        Assert.True(Saved("Learn Dutch").IndpndtMid)
    End Sub

    <Fact>
    Public Sub FocusMovesTheTaskToTheFocusListAndBack()
        ' A short-term task, which the Focus screen lists.
        AddOldTask("Learn Dutch", Sub(r) r.IndpndtShort = True)
        Ui.Run(Sub()
                   StartMain()
                   ClickLink(Forms.frmOrganize.lnkPlanningFocus)
                   Dim screen = Forms.frmAssignTasksFocus
                   ClickOnTheTask(screen.dgvTasks, screen.btnTaskFocus, "Learn Dutch")
                   ' After the Focus click, the task shows in the focus grid and its flag is
                   ' already saved.
                   Assert.Equal({"Learn Dutch"}, TestDb.Titles(screen.dgvTasksFocus))
                   Assert.True(Saved("Learn Dutch").IndpndtFocus)
                   ClickOnTheTask(screen.dgvTasksFocus, screen.btnTaskRemoveFocus, "Learn Dutch")
                   ' Removing it empties the focus grid, and the flag is cleared in the database.
                   Assert.Empty(TestDb.Titles(screen.dgvTasksFocus))
               End Sub)
        Assert.False(Saved("Learn Dutch").IndpndtFocus)
    End Sub

    ''' <summary>The date lists of the three plan date screens start today or tomorrow.</summary>
    Private Shared Sub ChooseDate(ByVal dates As ListBox, ByVal firstDay As Date, ByVal grid As DataGridView, ByVal button As Button, ByVal title As String)
        ' Takes the third date, which is two days after the list's first day. For example, a list
        ' starting tomorrow gives today plus 3.
        dates.SelectedIndex = 2
        Assert.Equal(firstDay.AddDays(2), CDate(dates.SelectedValue))
        ClickOnTheTask(grid, button, title)
    End Sub

    <Fact>
    Public Sub PlanDatesPlanAFocusTaskOnTheChosenDay()
        AddOldTask("Learn Dutch", Sub(r) r.IndpndtFocus = True)
        Ui.Run(Sub()
                   StartMain()
                   ClickLink(Forms.frmOrganize.lnkPlanningPlanDates)
                   Dim screen = Forms.frmAssignTasksPlanDates
                   ' The plan date list holds eight days.
                   Assert.Equal(8, screen.lbxDates.Items.Count)
                   ChooseDate(screen.lbxDates, Today, screen.dgvTasks, screen.btnTaskAdvancePlanDate, "Learn Dutch")
               End Sub)
        ' Today plus 2 is the third entry, because this list starts today.
        Assert.Equal(Today.AddDays(2), Saved("Learn Dutch").PlanDate)
    End Sub

    <Fact>
    Public Sub AdvanceMovesAnOverdueTaskAndNotesTheDay()
        ' Planned two days ago, so it is overdue. Advancing sets the new plan date and records
        ' today as the day it was advanced.
        AddOldTask("Fix tap", Sub(r) r.PlanDate = Today.AddDays(-2))
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiAdvanceTaskPlanDates)
                   Dim screen = Forms.frmAdvanceTasksPlanDates
                   ChooseDate(screen.lbxDates, Today, screen.dgvTasks, screen.btnTaskAdvancePlanDate, "Fix tap")
               End Sub)
        Assert.Equal(Today.AddDays(2), Saved("Fix tap").PlanDate)
        Assert.Equal(Today, Saved("Fix tap").AdvncDate)
    End Sub

    <Fact>
    Public Sub ApproveApprovesTheChosenDay()
        ' Planned tomorrow. The approve list starts tomorrow, so index 2 is today plus 3.
        AddOldTask("Fix tap", Sub(r) r.PlanDate = Today.AddDays(1))
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiApproveTaskPlanDates)
                   Dim screen = Forms.frmApproveTasksPlanDates
                   ChooseDate(screen.lbxDates, Today.AddDays(1), screen.dgvTasks, screen.btnTaskApprovePlanDate, "Fix tap")
               End Sub)
        Assert.Equal(Today.AddDays(3), Saved("Fix tap").PlanDateAprvd)
    End Sub

    <Fact>
    Public Sub NotesApprovesShortNotes()
        ' The note "tap" has three characters, and the approval value expected below is 3.
        TestDb.AddTask("Fix tap", Sub(r)
                                      Old(r)
                                      r.PlanDate = Today
                                      r.Nts = "tap"
                                  End Sub)
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiEnterTaskNotes)
                   ClickOnTheTask(Forms.frmEnterTasksNotes.dgvTasks, Forms.frmEnterTasksNotes.btnTaskApproveNotes, "Fix tap")
               End Sub)
        ' AprvlNts is compared as a Short, matching its column type.
        Assert.Equal(CShort(3), Saved("Fix tap").AprvlNts)
    End Sub

    <Fact>
    Public Sub FindTasksLinksAndCriteriaSearchAndTheTextIsKept()
        ' Three tasks: 15 minutes planned today, 2 hours mid-term, and 30 minutes with brackets in
        ' its title.
        TestDb.AddTask("Call Ann", Sub(r)
                                       r.DrtnHrs = 0.25
                                       r.PlanDate = Today
                                   End Sub)
        TestDb.AddTask("Paint fence", Sub(r)
                                          r.DrtnHrs = 2
                                          r.IndpndtMid = True
                                      End Sub)
        TestDb.AddTask("Sort [old] files", Sub(r) r.DrtnHrs = 0.5)
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiFindTasks)
                   Dim screen = Forms.frmFindTasks
                   ' The Time consuming link is expected to list only the 2-hour task.
                   ClickLink(screen.lnkDurationTimeConsuming)
                   Assert.Equal({"Paint fence"}, TestDb.Titles(screen.dgvTasks))
                   screen.btnClear.PerformClick()
                   screen.chkRelevance.Checked = True
                   screen.chkRelevanceMid.Checked = True
                   ' After Clear, only the mid relevance criterion is set, and it finds the
                   ' mid-term task.
                   screen.btnSearch.PerformClick()
                   Assert.Equal({"Paint fence"}, TestDb.Titles(screen.dgvTasks))
                   ' A link searches with its own criteria only, and day-first dates and decimal commas
                   ' do not change what it finds.
                   Dim culture = Threading.Thread.CurrentThread.CurrentCulture
                   ' Switches to German, with day-first dates and decimal commas. The Finally
                   ' block restores the old culture even if an assertion fails, so later code runs
                   ' as before.
                   Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
                   Try
                       ClickLink(screen.lnkDurationBrief)
                       Assert.Equal({"Call Ann"}, TestDb.Titles(screen.dgvTasks))
                       ClickLink(screen.lnkPlannedWeek)
                       Assert.Equal({"Call Ann"}, TestDb.Titles(screen.dgvTasks))
                   Finally
                       Threading.Thread.CurrentThread.CurrentCulture = culture
                   End Try
                   screen.btnClear.PerformClick()
                   ' Only the title containing the bracketed text matches.
                   screen.txtContains.Text = "[old]"
                   screen.btnSearch.PerformClick()
                   Assert.Equal({"Sort [old] files"}, TestDb.Titles(screen.dgvTasks))
                   screen.txtContains.Text = "fence"
                   ' The text is typed but not searched before closing. The setting read below
                   ' still holds it, so closing stores the box's text.
                   screen.Close()
               End Sub)
        Assert.Equal("fence", DraroRel.My.Settings.CriteriaTasks)
    End Sub

    <Fact>
    Public Sub FindCategoriesSearchesAddsAndDeletes()
        TestDb.AddCategories("Home")
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiFindTaskCategories)
                   Dim screen = Forms.frmFindCategoriesTasks
                   screen.btnSearch.PerformClick()
                   Assert.Equal("Categories (2)", screen.lblGridCategories.Text)
                   ' The handler fills the category editor and saves. WriteValue pushes the text
                   ' into the bound data now rather than on validation.
                   Ui.OnDialog = Sub(editor)
                                     Dim category = CType(editor, DraroRel.frmEditTaskCategory)
                                     category.txtCategory.Text = "Garden"
                                     category.txtCategory.DataBindings("Text").WriteValue()
                                     category.txtCategory.Modified = True
                                     category.btnSave.PerformClick()
                                 End Sub
                   ClickItem(screen.csiCategoryAdd)
                   ' Waits until the database holds both names, sorted, before searching again.
                   Ui.WaitFor(Function() TestDb.Categories().SequenceEqual({"Garden", "Home"}))
                   screen.btnSearch.PerformClick()
                   ' "Garden".Equals(...) returns False for an empty cell instead of throwing, and
                   ' Index gives Garden's row wherever it sorts.
                   Dim garden As Integer = screen.dgvCategories.Rows.Cast(Of DataGridViewRow)().First(Function(r) "Garden".Equals(r.Cells(screen.dgcCategoryCtgry.Index).Value)).Index
                   ' Both the current cell and the selection are put on Garden before the delete.
                   screen.dgvCategories.CurrentCell = screen.dgvCategories(screen.dgcCategoryCtgry.Index, garden)
                   SelectRow(screen.dgvCategories, garden)
                   ClickItem(screen.csiCategoryDelete)
                   ' A bracket is searched for as typed.
                   screen.txtContains.Text = "[old]"
                   screen.btnSearch.PerformClick()
                   ' No category contains the bracketed text, so nothing is bound.
                   Assert.Equal(0, screen.TblCategoriesTasksBindingSource.Count)
               End Sub)
        Assert.Equal({"Home"}, TestDb.Categories())
        ' No message about unsaved changes was shown during the add and delete.
        Assert.DoesNotContain(Ui.Messages, Function(m) m.StartsWith("Any changes were not saved"))
    End Sub

    <Fact>
    Public Sub FindCategoriesRenamesInTheGridAndMergesIntoAnExistingName()
        ' Three categories, and Paint belongs to Hobby. Sorted, the rows are Hobby, Home, Work, so
        ' row 1 is Home.
        TestDb.AddCategories("Hobby", "Home", "Work")
        TestDb.AddTask("Paint", Sub(r) r.Ctgry = "Hobby")
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiFindTaskCategories)
                   Dim screen = Forms.frmFindCategoriesTasks
                   screen.btnSearch.PerformClick()
                   ' A name cleared in the grid is refused, and the cell stays to be typed in again.
                   TypeInCell(screen.dgvCategories, screen.dgcCategoryCtgry, 1, "")
                   ' The cleared name is refused. Row 1 is still Home when Chores is typed, and
                   ' after re-sorting to Chores, Hobby, Work, row 1 is Hobby, which is renamed to
                   ' Work.
                   Assert.Equal("Title is required.", screen.dgvCategories.Rows(1).ErrorText)
                   TypeInCell(screen.dgvCategories, screen.dgcCategoryCtgry, 1, "Chores")
                   TypeInCell(screen.dgvCategories, screen.dgcCategoryCtgry, 1, "Work")
               End Sub)
        ' The merge question is the only message shown. The ProgramTest constructor sets Ui.Answer
        ' to OK, so the merge goes ahead.
        Assert.Equal("This title already exists so 'Hobby' will be merged into 'Work'.  Continue?", Ui.Messages.Single())
        Assert.Equal({"Chores", "Work"}, TestDb.Categories())
        ' Merging moves Paint from Hobby to Work.
        Assert.Equal("Work", New TasksTableAdapter().GetData().Single().Ctgry)
    End Sub

    <Fact>
    Public Sub InfoShowsTheTaskAndEditOpensTheEditorOnIt()
        TestDb.AddTask("Pay rent", Sub(r) r.PlanDate = Today)
        TestDb.AddTask("Fix tap", Sub(r)
                                      r.PlanDate = Today
                                      r.Nts = "washer" & vbCrLf & "spanner"
                                  End Sub)
        Dim shown As String = Nothing
        Dim added As String = Nothing
        Dim editing As String = Nothing
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiWorkOnTasks)
                   Dim screen = Forms.frmWorkOnTasks
                   ' Finds Fix tap's row whatever order the grid lists the two tasks in.
                   Dim row As Integer = Array.IndexOf(screen.dgvTasks.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(screen.dgcTaskTtl.Index).Value)).ToArray(), "Fix tap")
                   screen.dgvTasks.CurrentCell = screen.dgvTasks(screen.dgcTaskTtl.Index, row)
                   ' The info handler reads the title, the notes count, the caption and the added
                   ' time. It then swaps in an editor handler before clicking Edit, so the editor
                   ' opened from the info screen reaches that second handler.
                   Ui.OnDialog = Sub(info)
                                     shown = CType(info, DraroRel.frmInfoTask).txtTitle.Text & ", " & CType(info, DraroRel.frmInfoTask).lblNotesCount.Text
                                     ' The caption names the task, and the System tab shows when it was added.
                                     shown &= ", " & info.Text
                                     added = CType(info, DraroRel.frmInfoTask).TextBox1.Text
                                     Ui.OnDialog = Sub(editor) editing = CType(editor, DraroRel.frmEditTask).txtTitle.Text
                                     CType(info, DraroRel.frmInfoTask).btnEdit.PerformClick()
                                 End Sub
                   ClickItem(screen.csiTaskInfo)
                   ' Once the dialogs are done, the main window and the screen's buttons are
                   ' enabled again.
                   Assert.True(Forms.frmMain.Enabled AndAlso screen.btnTaskComplete.Enabled)
               End Sub)
        ' The note has one CRLF, so it counts as two lines.
        Assert.Equal("Fix tap, 2 line(s), Edit Task: Fix tap", shown)
        ' TextBox1 holds the added time, and only its date part is compared.
        Assert.Equal(Today, CDate(added).Date)
        Assert.Equal("Fix tap", editing)
    End Sub

    <Fact>
    Public Sub ARowClickedAfterASummaryBoxDroppedTheCurrentRowBecomesCurrent()
        ' One task outside focus and two in focus, all planned today and added 40 days ago.
        AddOldTask("Water plants", Sub(r) r.PlanDate = Today)
        For Each title In {"Clean garage", "Fix bike"}
            AddOldTask(title, Sub(r)
                                  r.PlanDate = Today
                                  r.IndpndtFocus = True
                              End Sub)
        Next
        Ui.Run(Sub()
                   Open(Forms.frmMain.msiAssignTaskRevelance)
                   Dim relevance = Forms.frmAssignTasksRelevance
                   ' Water plants, the one task left, is current; unticking Left fills the list without it.
                   relevance.chkSummaryTasksOrganized.Checked = True
                   ' With Left unticked, only the organized tasks fill the grid.
                   relevance.chkSummaryTasksLeft.Checked = False
                   Ui.Pump()
                   ' The title column is found by its bound property, not by a fixed column index.
                   Dim title As Integer = relevance.dgvTasks.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "Ttl").Index
                   Dim cell As Rectangle = relevance.dgvTasks.GetCellDisplayRectangle(title, 1, False)
                   ' Presses 5 pixels inside row 1's title cell. With cutOverflow False,
                   ' GetCellDisplayRectangle gives the whole cell in grid coordinates.
                   Press(relevance.dgvTasks, cell.X + 5, cell.Y + 5)
                   ' The pressed row becomes current, even though the refill left no current row.
                   Assert.Equal(1, relevance.dgvTasks.CurrentCell.RowIndex)
               End Sub)
    End Sub
End Class
