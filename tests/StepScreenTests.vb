Imports DraroRel.TaskDBDataSetTableAdapters

''' <summary>
''' Checks the Repeats screen and the Duplicates screen, each opened from the main menu: what each
''' screen lists, its Left and Organized counts, and what its buttons save.
''' </summary>
Public Class StepScreenTests
    Inherits ProgramTest

    ''' <summary>
    ''' Sets the repeat flag and a time added of yesterday, but no repeat type, interval or dates.
    ''' </summary>
    Private Shared Sub Repeating(ByVal r As DraroRel.TaskDBDataSet.TasksRow)
        r.RcrngPlan = True
        r.TimeAdded = Today.AddDays(-1)
    End Sub

    <Fact>
    Public Sub RepeatsListsRepeatingTasksWithoutAPatternAndMarksThemNotRepeating()
        ' Water plants repeats with no pattern, Run repeats daily from today, and Once does not
        ' repeat, so only Water plants is expected under Left.
        TestDb.AddTask("Water plants", AddressOf Repeating)
        TestDb.AddTask("Run", Sub(r)
                                  Repeating(r)
                                  r.RcrngPlanType = DraroRel.recurtype.Daily
                                  r.RcrngPlanIntrvl = 1
                                  r.RcrngPlanStartDate = Today
                                  r.RcrngPlanDate = Today
                              End Sub)
        TestDb.AddTask("Once")
        Ui.Run(Sub()
                   StartMain()
                   Forms.frmMain.msiAssignTaskRepeats.PerformClick()
                   Dim repeats = Forms.frmAssignTasksRepeats
                   Assert.Equal({"Water plants"}, TestDb.Titles(repeats.dgvTasks))
                   ' The counts are one left (Water plants) and one organized (Run), and Once is
                   ' in neither.
                   Assert.Equal("1 tasks left", repeats.chkSummaryTasksLeft.Text)
                   Assert.Equal("1 tasks organized", repeats.chkSummaryTasksOrganized.Text)
                   ' Ticking Organized adds the organized tasks to the grid. TestDb.Titles sorts,
                   ' so Run comes first.
                   repeats.chkSummaryTasksOrganized.Checked = True
                   Assert.Equal({"Run", "Water plants"}, TestDb.Titles(repeats.dgvTasks))

                   ' With Organized unticked again, only Water plants is listed, so row 0 is that
                   ' task.
                   repeats.chkSummaryTasksOrganized.Checked = False
                   SelectRow(repeats.dgvTasks, 0)
                   repeats.btnTaskNotRepeating.PerformClick()
                   Assert.Equal(0, repeats.dgvTasks.Rows.Count)
                   Assert.Equal("0 tasks left", repeats.chkSummaryTasksLeft.Text)
               End Sub)
        ' Read through a new adapter after the screen closes, so the cleared flag is checked in
        ' the database and not just the grid.
        Assert.False(New TasksTableAdapter().GetData().First(Function(r) r.Ttl = "Water plants").RcrngPlan)
    End Sub

    <Fact>
    Public Sub DuplicatesListsSharedTitlesAndTheirTasks()
        ' Two tasks share the title Call mom and one is Buy bread, all planned today.
        For Each title In {"Call mom", "Call mom", "Buy bread"}
            TestDb.AddTask(title, Sub(r) r.PlanDate = Today)
        Next
        Ui.Run(Sub()
                   StartMain()
                   Forms.frmMain.msiRemoveTaskDuplicates.PerformClick()
                   Dim duplicates = Forms.frmRemoveTasksDuplicates
                   Assert.Equal({"Call mom"}, TestDb.Titles(duplicates.dgvTitles))
                   Assert.Equal(2, duplicates.dgvTasks.Rows.Count)
                   Assert.Equal("1 tasks left", duplicates.chkSummaryTasksLeft.Text)

                   ' Deleting the second Call mom leaves that title on a single task, so no shared
                   ' title is left, and the database keeps two tasks.
                   SelectRow(duplicates.dgvTasks, 1)
                   ClickItem(duplicates.csiTaskDelete)
                   Assert.Equal(0, duplicates.dgvTitles.Rows.Count)
                   Assert.Equal("0 tasks left", duplicates.chkSummaryTasksLeft.Text)
                   duplicates.chkSummaryTasksOrganized.Checked = True
                   Assert.Equal({"Buy bread", "Call mom"}, TestDb.Titles(duplicates.dgvTitles))
                   Assert.Equal(2, New TasksTableAdapter().GetData().Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub DuplicatesListsOrganizedTitlesWhenNoTitleIsSingle()
        ' Every title here is shared, and no plan date is set. Ticking Organized is still expected
        ' to list the title.
        For Each title In {"Call mom", "Call mom"}
            TestDb.AddTask(title)
        Next
        Ui.Run(Sub()
                   StartMain()
                   Forms.frmMain.msiRemoveTaskDuplicates.PerformClick()
                   Dim duplicates = Forms.frmRemoveTasksDuplicates
                   duplicates.chkSummaryTasksOrganized.Checked = True
                   Assert.Equal({"Call mom"}, TestDb.Titles(duplicates.dgvTitles))
               End Sub)
    End Sub
End Class
