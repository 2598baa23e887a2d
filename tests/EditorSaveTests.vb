Imports DraroRel.TaskDBDataSetTableAdapters

''' <summary>
''' The task and category editors save what they show, on the task shown: values the code sets
''' and the field still focused when a toolbar button is clicked included.
''' </summary>
Public Class EditorSaveTests
    Inherits ProgramTest

    Private Shared Function Saved(ByVal id As Integer) As TaskDBDataSet.TasksRow
        Return New TasksTableAdapter().GetData().FindByTaskID(id)
    End Function

    ''' <summary>
    ''' Shapes a row as a weekly repeat, every week, starting on 1 Dec 2026 (itself a Tuesday), with
    ''' only Tuesday ticked. The tests that change the weekdays or work out the next repeat date
    ''' start from this state.
    ''' </summary>
    Private Shared Sub WeeklyOnTuesdays(ByVal r As TaskDBDataSet.TasksRow)
        r.RcrngPlan = True
        r.RcrngPlanType = DraroRel.recurtype.WeeklyOnWeekdays
        r.RcrngPlanIntrvl = 1
        r.RcrngPlanStartDate = #12/1/2026#
        r.RcrngPlanTu = True
    End Sub

    ''' <summary>Starts the program and works the editor opened on the task from Find tasks.</summary>
    Private Shared Sub InEditor(ByVal title As String, ByVal work As Action(Of DraroRel.frmEditTask))
        StartMain()
        Forms.frmMain.msiFindTasks.PerformClick()
        Dim find = Forms.frmFindTasks
        find.txtContains.Text = title
        find.btnSearch.PerformClick()
        ' The handler is set before Edit is clicked, so it is already in place when that click
        ' opens the editor. The cast takes the dialog it receives to be the task editor.
        Ui.OnDialog = Sub(f) work(CType(f, DraroRel.frmEditTask))
        find.btnTaskEdit.PerformClick()
    End Sub

    <Fact>
    Public Sub WeekdaysLinkSavesTheFiveDays()
        ' The task starts with only Tuesday ticked, so Monday, Wednesday, Thursday and Friday must
        ' all come from the link.
        Dim id = TestDb.AddTask("Stretch", AddressOf WeeklyOnTuesdays)
        Ui.Run(Sub() InEditor("Stretch", Sub(edit)
                                             edit.TabControl1.SelectedTab = edit.tpRepeat
                                             ClickLink(edit.lnkWeekdays)
                                             edit.btnSave.PerformClick()
                                         End Sub))
        With Saved(id)
            ' The expected values run from Monday to Sunday, the same order as the columns in the
            ' second array.
            Assert.Equal({True, True, True, True, True, False, False}, {.RcrngPlanMo, .RcrngPlanTu, .RcrngPlanWe, .RcrngPlanTh, .RcrngPlanFr, .RcrngPlanSa, .RcrngPlanSu})
        End With
    End Sub

    <Fact>
    Public Sub NextRepeatDateIsSavedAsShown()
        Dim id = TestDb.AddTask("Take out trash", AddressOf WeeklyOnTuesdays)
        Dim shown As String = Nothing
        Dim stored As TaskDBDataSet.TasksRow = Nothing
        Ui.Run(Sub() InEditor("Take out trash", Sub(edit)
                                                    edit.TabControl1.SelectedTab = edit.tpRepeat
                                                    ClickLink(edit.lnkNextRepeatDate)
                                                    ' The date is read from the box before saving, so
                                                    ' the test compares the stored value with what the
                                                    ' editor displayed.
                                                    shown = edit.txtRepeatDate.Text
                                                    ' This save goes through the toolbar item rather
                                                    ' than btnSave. The row is read back while the
                                                    ' editor is still open.
                                                    ClickItem(edit.bniSave)
                                                    stored = Saved(id)
                                                End Sub))
        ' With a start of 1 Dec 2026, an interval of 1 and only Tuesday ticked, any next repeat
        ' date must fall on a Tuesday. The second assert parses the shown text with CDate under
        ' the current culture and expects the stored date to equal it.
        Assert.Equal(DayOfWeek.Tuesday, CDate(shown).DayOfWeek)
        Assert.Equal(CDate(shown), stored.RcrngPlanDate)
    End Sub

    <Fact>
    Public Sub DueDateSavedFromTheDueDatesStepChangesNoOtherTask()
        ' Both tasks are due and were added five days ago. Only the invoice has a plan date,
        ' tomorrow, which is checked at the end to show that task was left alone.
        Dim taxes = TestDb.AddTask("File taxes", Sub(r)
                                                     r.Due = True
                                                     r.TimeAdded = Today.AddDays(-5)
                                                 End Sub)
        Dim invoice = TestDb.AddTask("Pay invoice", Sub(r)
                                                        r.Due = True
                                                        r.TimeAdded = Today.AddDays(-5)
                                                        r.PlanDate = Today.AddDays(1)
                                                    End Sub)
        Ui.Run(Sub()
                   StartMain()
                   Forms.frmMain.msiAssignTaskDueDates.PerformClick()
                   Dim screen = Forms.frmAssignTasksDueDates
                   ' Only grid row 0 is selected. The assertions below take that row to be the
                   ' taxes task.
                   SelectRow(screen.dgvTasks, 0)
                   Ui.OnDialog = Sub(f)
                                     Dim edit = CType(f, DraroRel.frmEditTask)
                                     Press(edit.dtpDueDate, 8, 10)
                                     edit.dtpDueDate.Value = #1/15/2027#
                                     ' Save is focused before it is clicked, so focus has left the
                                     ' picker when the save runs, as after a real click.
                                     edit.btnSave.Focus()
                                     edit.btnSave.PerformClick()
                                 End Sub
                   screen.btnTaskEnterDueDate.PerformClick()
               End Sub)
        Assert.Equal(#1/15/2027#, Saved(taxes).DueDate)
        Assert.Equal("Pay invoice", Saved(invoice).Ttl)
        ' The invoice keeps its title, its empty due date and its plan date of tomorrow, so the
        ' date went only to the selected task.
        Assert.True(Saved(invoice).IsDueDateNull)
        Assert.Equal(Today.AddDays(1), Saved(invoice).PlanDate)
    End Sub

    <Fact>
    Public Sub HighLinkChoosesAndSavesHighImportance()
        Dim id = TestDb.AddTask("Pay rent")
        Dim shown As String = Nothing
        Ui.Run(Sub() InEditor("Pay rent", Sub(edit)
                                              ClickLink(edit.lnkImportanceHigh)
                                              shown = edit.cbxImportance.Text
                                              edit.btnSave.PerformClick()
                                          End Sub))
        Assert.Equal("High", shown)
        ' The combo shows the name "High", while the column stores the enum value as a Byte. The
        ' two asserts check the display and the storage separately.
        Assert.Equal(CByte(DraroRel.taskpriorities.High), Saved(id).Imprtnc)
    End Sub

    <Fact>
    Public Sub UndoShowsTheSavedTitleAgain()
        Dim id = TestDb.AddTask("Team report")
        Dim shown As String = Nothing
        Ui.Run(Sub() InEditor("Team report", Sub(edit)
                                                 edit.txtTitle.Text = "Team report Q4"
                                                 ' Setting Text from code leaves Modified False, so
                                                 ' it is set here by hand to look like typing.
                                                 edit.txtTitle.Modified = True
                                                 ' This first undo comes while the new title is only
                                                 ' in the box, not yet in the row.
                                                 ClickItem(edit.bniUndo)
                                                 shown = edit.txtTitle.Text
                                                 ' The focus leaving the box has written it into the row, and a due date is ticked.
                                                 edit.txtTitle.Text = "Team report Q4"
                                                 edit.txtTitle.DataBindings("Text").WriteValue()
                                                 Press(edit.dtpDueDate, 8, 10)
                                                 ClickItem(edit.bniUndo)
                                                 ' After the second undo, the title is back to the
                                                 ' saved one and the due date is unticked, giving
                                                 ' "Team report False".
                                                 shown &= ", " & edit.txtTitle.Text & " " & edit.dtpDueDate.Checked
                                                 edit.txtTitle.Modified = True ' typing again marks the task unsaved again
                                                 shown &= " " & edit.btnSave.Enabled
                                             End Sub))
        ' "Team report" comes from the first undo. "Team report False" is the title and due-date
        ' tick after the second undo. The final "True" is btnSave enabled again once Modified is
        ' set.
        Assert.Equal("Team report, Team report False True", shown)
        Assert.Equal("Team report", Saved(id).Ttl)
        ' No save was clicked, so the database still holds the original title and no due date.
        Assert.True(Saved(id).IsDueDateNull)
    End Sub

    <Fact>
    Public Sub ReminderTimeIsSavedWithItsTimeOfDay()
        Dim id = TestDb.AddTask("Call the bank")
        Ui.Run(Sub() InEditor("Call the bank", Sub(edit)
                                                   Press(edit.dtpReminderTime, 8, 10)
                                                   edit.dtpReminderTime.Value = #12/20/2026 2:30:00 PM#
                                                   edit.btnSave.PerformClick()
                                               End Sub))
        ' Only the time of day is compared, 14:30 from 2:30 PM, so the date part of the stored
        ' value does not matter.
        Assert.Equal(New TimeSpan(14, 30, 0), Saved(id).RmdrTime.TimeOfDay)
    End Sub

    ''' <summary>
    ''' With its weekdays unticked the weekly walk runs past the calendar's end, and with an
    ''' interval of 0 the daily one never ends: the save goes on, the cleared repeat date stays clear.
    ''' </summary>
    <Fact>
    Public Sub RepeatThatReachesNoDaySavesWithNoRepeatDate()
        Dim weekly = TestDb.AddTask("Water plants", Sub(r)
                                                        WeeklyOnTuesdays(r)
                                                        r.RcrngPlanDate = #12/8/2026#
                                                    End Sub)
        Dim daily = TestDb.AddTask("Feed the cat", Sub(r)
                                                       WeeklyOnTuesdays(r)
                                                       r.RcrngPlanDate = #12/8/2026#
                                                       r.RcrngPlanType = DraroRel.recurtype.Daily
                                                       r.RcrngPlanIntrvl = 0
                                                   End Sub)
        ' The saves run on a pool thread, so a save that never returns hits the one-minute Wait
        ' below instead of holding up the test run.
        Dim saves = Threading.Tasks.Task.Run(Sub()
                                                 For Each title In {"Water plants", "Feed the cat"}
                                                     Ui.Run(Sub() InEditor(title, Sub(edit)
                                                                                      edit.TabControl1.SelectedTab = edit.tpRepeat
                                                                                      ClickLink(edit.lnkNone) ' unticks the days and clears the repeat date
                                                                                      edit.txtTitle.Text = title & ", checked"
                                                                                      ' WriteValue pushes the new title into the bound
                                                                                      ' row. The saved ", checked" suffix then shows that
                                                                                      ' each save went through.
                                                                                      edit.txtTitle.DataBindings("Text").WriteValue()
                                                                                      edit.btnSave.PerformClick()
                                                                                  End Sub))
                                                 Next
                                             End Sub)
        Assert.True(saves.Wait(60000), "The save did not finish.")
        For Each id In {weekly, daily}
            Assert.EndsWith(", checked", Saved(id).Ttl)
            ' Both tasks must end with a stored title ending in ", checked" and a null repeat
            ' date.
            Assert.True(Saved(id).IsRcrngPlanDateNull)
        Next
    End Sub

    <Fact>
    Public Sub CategoryTypedBeforeToolbarAddNewIsSaved()
        Ui.Answer = DialogResult.No
        Ui.Run(Sub()
                   StartMain()
                   Ui.OnDialog = Sub(f)
                                     Dim edit = CType(f, DraroRel.frmEditTaskCategory)
                                     edit.txtCategory.Text = "Travel"
                                     ' Set by hand for the same reason as in the task editor: text
                                     ' set from code is not marked Modified.
                                     edit.txtCategory.Modified = True
                                     ' Add New is clicked while the typed category is still only
                                     ' in the text box.
                                     ClickItem(edit.bniAdd)
                                 End Sub
                   Forms.frmMain.msiNewTaskCategory.PerformClick()
               End Sub)
        ' No message may mention Ctgry, and the table must hold exactly one category, "Travel".
        Assert.Empty(Ui.Messages.Where(Function(m) m.Contains("Ctgry")))
        Assert.Equal({"Travel"}, TestDb.Categories())
    End Sub
End Class
