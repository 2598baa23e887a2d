Imports DraroRel.TaskDBDataSetTableAdapters

''' <summary>
''' Each test seeds the database through TestDb, drives the program's forms inside Ui.Run, and
''' checks the results with fresh adapters afterwards. Ui.OnDialog is set before the click that
''' opens an editor, and it receives that editor form.
''' </summary>
Public Class EditingTests
    Inherits ProgramTest

    <Fact>
    Public Sub EditFromAFilteredSearchOpensTheSelectedTask()
        For Each title In {"alpha", "beta", "gamma"}
            TestDb.AddTask(title)
        Next
        Dim edited As String = Nothing
        Ui.Run(Sub()
                   StartMain()
                   Forms.frmMain.msiFindTasks.PerformClick()
                   Dim find = Forms.frmFindTasks
                   find.txtContains.Text = "gamma"
                   find.btnSearch.PerformClick()
                   ' The filter must leave a single row, so the editor can only show "gamma" if it
                   ' opens the selected task and not the first task of the unfiltered list.
                   Assert.Equal(1, find.dgvTasks.Rows.Count)
                   Ui.OnDialog = Sub(f) edited = CType(f, DraroRel.frmEditTask).txtTitle.Text
                   find.btnTaskEdit.PerformClick()
               End Sub)
        Assert.Equal("gamma", edited)
    End Sub

    ''' <summary>
    ''' Finds the second Sunday of the month that day falls in, or of a later month if that Sunday
    ''' is already past. Sunday is 0 in DayOfWeek, so (7 - DayOfWeek) Mod 7 is the number of days to
    ''' the first Sunday, and adding 7 gives the second. For example, March 1, 2024 is a Friday (5):
    ''' (7 - 5) Mod 7 = 2, so the first Sunday is March 3 and the second is March 10. A day equal to
    ''' that Sunday is returned as it is.
    ''' </summary>
    Private Shared Function SecondSundayFrom(ByVal day As Date) As Date
        Dim month As New Date(day.Year, day.Month, 1)
        Do
            Dim second As Date = month.AddDays((7 - month.DayOfWeek) Mod 7 + 7)
            If second >= day Then Return second
            month = month.AddMonths(1)
        Loop
    End Function

    <Fact>
    Public Sub MonthlyRepeatOnTheNthWeekdayFindsThatWeek()
        Dim ta As New TasksTableAdapter()
        Dim firstFriday = TestDb.AddTask("Pay bills", Sub(r)
                                                          r.RcrngPlan = True
                                                          r.RcrngPlanType = DraroRel.recurtype.MonthlyPlaceInMonth
                                                          r.RcrngPlanIntrvl = 1
                                                          r.RcrngPlanStartDate = #3/1/2024#
                                                          r.RcrngPlanFr = True
                                                      End Sub)
        ' The start date, 3/1/2024, is the first Friday of its month, and the text names week 1
        ' and Friday.
        Assert.Equal("Monthly in week 1 on Friday", ta.GetData().FindByTaskID(firstFriday).DsplyRcrngPlan)
        ' Twelve months are shown as a year.
        Dim yearly = TestDb.AddTask("Renew passport", Sub(r)
                                                          r.RcrngPlan = True
                                                          r.RcrngPlanType = DraroRel.recurtype.YearlyNextMonth
                                                          r.RcrngPlanIntrvl = 12
                                                          r.RcrngPlanStartDate = #3/5/2024#
                                                      End Sub)
        ' An interval of 12 months on the yearly type is shown as the month and day of the start
        ' date.
        Assert.Equal("Yearly on 3/5", ta.GetData().FindByTaskID(yearly).DsplyRcrngPlan)

        TestDb.AddTask("Clean the gutters", Sub(r)
                                                r.RcrngPlan = True
                                                r.RcrngPlanType = DraroRel.recurtype.MonthlyPlaceInMonth
                                                r.RcrngPlanIntrvl = 1
                                                ' January 14, 2024 is the second Sunday of that
                                                ' month, so the repeat date is already on the
                                                ' pattern before the task is completed.
                                                r.RcrngPlanStartDate = #1/14/2024#
                                                r.RcrngPlanDate = #1/14/2024#
                                                r.RcrngPlanSu = True
                                                r.TimeAdded = Today.AddDays(-1)
                                            End Sub)
        Ui.Run(Sub()
                   StartMain()
                   Forms.frmMain.msiAssignTaskRepeats.PerformClick()
                   Dim repeats = Forms.frmAssignTasksRepeats
                   ' The box is checked before the row is searched for, so the grid lists the task
                   ' when it is looked up by title.
                   repeats.chkSummaryTasksOrganized.Checked = True
                   Dim row = repeats.dgvTasks.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(repeats.dgcTaskTtl.Index).Value) = "Clean the gutters")
                   SelectRow(repeats.dgvTasks, row.Index)
                   ClickItem(repeats.csiTaskCompleted)
               End Sub)
        Dim done = ta.GetData().First(Function(r) r.Ttl = "Clean the gutters")
        ' Completing a repeating task moves its repeat date to the next second Sunday, counting
        ' from today, and stamps today as the done date.
        Assert.Equal(SecondSundayFrom(Today), done.RcrngPlanDate)
        Assert.Equal(Today, done.DoneDate)
    End Sub

    <Fact>
    Public Sub RemovePlanDateKeepsTheDueDate()
        Dim id = TestDb.AddTask("File taxes", Sub(r)
                                                  r.PlanDate = Today.AddDays(1)
                                                  r.DueDate = Today.AddDays(3)
                                              End Sub)
        Ui.Run(Sub()
                   StartMain()
                   Forms.frmMain.msiApproveTaskPlanDates.PerformClick()
                   Dim approve = Forms.frmApproveTasksPlanDates
                   ' Row 0 is the only task in the database, so it is the task being changed.
                   SelectRow(approve.dgvTasks, 0)
                   approve.btnTaskRemovePlanDate.PerformClick()
               End Sub)
        Dim task = New TasksTableAdapter().GetData().FindByTaskID(id)
        Assert.True(task.IsPlanDateNull)
        ' Only the plan date is cleared; the due date, three days ahead, stays as it was.
        Assert.Equal(Today.AddDays(3), task.DueDate)
    End Sub

    <Fact>
    Public Sub WeekdayLinksSetTheRepeatDays()
        TestDb.AddTask("Stretch", Sub(r)
                                      r.RcrngPlan = True
                                      r.RcrngPlanType = DraroRel.recurtype.WeeklyOnWeekdays
                                      r.RcrngPlanIntrvl = 1
                                      r.RcrngPlanStartDate = Today
                                  End Sub)
        Dim days As String = Nothing
        Ui.Run(Sub()
                   StartMain()
                   Forms.frmMain.msiFindTasks.PerformClick()
                   Dim find = Forms.frmFindTasks
                   find.txtContains.Text = "Stretch"
                   find.btnSearch.PerformClick()
                   Ui.OnDialog = Sub(f)
                                     Dim edit = CType(f, DraroRel.frmEditTask)
                                     ClickLink(edit.lnkWeekdays)
                                     days = String.Join(",", {edit.chkRepeatMo, edit.chkRepeatFr, edit.chkRepeatSa}.Select(Function(c) c.Checked)) & " " & edit.btnSave.Enabled
                                 End Sub
                   find.btnTaskEdit.PerformClick()
               End Sub)
        ' For this task the weekday link checks Monday and Friday and leaves Saturday unchecked,
        ' and it also enables Save.
        Assert.Equal("True,True,False True", days)
    End Sub

    <Fact>
    Public Sub CategoryEditButtonOpensTheSelectedCategory()
        TestDb.AddCategories("Errands", "Garden", "Work")
        Dim edited As String = Nothing
        Ui.Run(Sub()
                   StartMain()
                   Forms.frmMain.msiFindTaskCategories.PerformClick()
                   Dim find = Forms.frmFindCategoriesTasks
                   ' "Gar" filters the list down to "Garden", so the editor must open that
                   ' category and not "Errands", which comes first when nothing is filtered.
                   find.txtContains.Text = "Gar"
                   find.btnSearch.PerformClick()
                   Ui.OnDialog = Sub(f)
                                     Dim edit = CType(f, DraroRel.frmEditTaskCategory)
                                     edited = edit.txtCategory.Text
                                     ' Undo after the focus leaving the box has written it into the row.
                                     edit.txtCategory.Text = "Gardening"
                                     edit.txtCategory.Modified = True
                                     edit.txtCategory.DataBindings("Text").WriteValue()
                                     ClickItem(edit.bniUndo)
                                     edited &= " " & edit.txtCategory.Text
                                     edit.txtCategory.Modified = True ' typing again marks it unsaved again
                                     edited &= " " & edit.btnSave.Enabled
                                 End Sub
                   find.btnCategoryEdit.PerformClick()
               End Sub)
        Assert.Equal("Garden Garden True", edited)
    End Sub

    ''' <summary>The screens sort on the title, which the editor must not lose hold of while it saves.</summary>
    <Fact>
    Public Sub RenamingInTheEditorSavesTheTaskAndCategoryBeingEdited()
        For Each title In {"Apple", "Banana"}
            TestDb.AddTask(title, Sub(r) r.PlanDate = Today)
        Next
        TestDb.AddCategories("Garden", "Work")
        ' The order matters: WriteValue pushes the text into the bound row before Save is clicked,
        ' and Modified marks the box as changed so the save goes ahead.
        Dim rename = Sub(box As TextBox, save As Button, name As String)
                         box.Text = name
                         box.DataBindings("Text").WriteValue()
                         box.Modified = True
                         save.PerformClick()
                     End Sub
        Ui.Run(Sub()
                   StartMain()
                   Forms.frmMain.msiAssignTaskPriority.PerformClick()
                   ' Pending messages are run before a row is selected in the priority grid.
                   Ui.Pump()
                   ' Row 0 turns out to be "Apple", which is renamed to "Zebra". With the list
                   ' sorted on the title, that rename moves the task from the first row to the
                   ' last.
                   SelectRow(Forms.frmAssignTasksPriority.dgvTasks, 0)
                   Ui.OnDialog = Sub(f) rename(CType(f, DraroRel.frmEditTask).txtTitle, CType(f, DraroRel.frmEditTask).btnSave, "Zebra")
                   ClickItem(Forms.frmAssignTasksPriority.csiTaskEdit)
                   ' Waiting until the editor is hidden makes sure its save has finished before
                   ' the next screen is opened.
                   Ui.WaitFor(Function() Not Forms.frmEditTask.Visible)
                   Forms.frmMain.msiFindTaskCategories.PerformClick()
                   Dim find = Forms.frmFindCategoriesTasks
                   find.btnSearch.PerformClick()
                   ' Row 0 of the category grid is "Garden", which the editor renames to "Yard".
                   find.dgvCategories.CurrentCell = find.dgvCategories(find.dgcCategoryCtgry.Index, 0)
                   Ui.OnDialog = Sub(f) rename(CType(f, DraroRel.frmEditTaskCategory).txtCategory, CType(f, DraroRel.frmEditTaskCategory).btnSave, "Yard")
                   find.btnCategoryEdit.PerformClick()
                   Ui.WaitFor(Function() Not Forms.frmEditTaskCategory.Visible)
               End Sub)
        ' "Apple" is gone and "Banana" is untouched, so the save changed the task that was opened
        ' and not whichever row took its place.
        Assert.Equal({"Banana", "Zebra"}, TestDb.Titles(New TasksTableAdapter().GetData()))
        Assert.Equal({"Work", "Yard"}, TestDb.Categories())
    End Sub
End Class
