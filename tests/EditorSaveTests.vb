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
        Ui.OnDialog = Sub(f) work(CType(f, DraroRel.frmEditTask))
        find.btnTaskEdit.PerformClick()
    End Sub

    <Fact>
    Public Sub WeekdaysLinkSavesTheFiveDays()
        Dim id = TestDb.AddTask("Stretch", AddressOf WeeklyOnTuesdays)
        Ui.Run(Sub() InEditor("Stretch", Sub(edit)
                                             edit.TabControl1.SelectedTab = edit.tpRepeat
                                             ClickLink(edit.lnkWeekdays)
                                             edit.btnSave.PerformClick()
                                         End Sub))
        With Saved(id)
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
                                                    shown = edit.txtRepeatDate.Text
                                                    ClickItem(edit.bniSave)
                                                    stored = Saved(id)
                                                End Sub))
        Assert.Equal(DayOfWeek.Tuesday, CDate(shown).DayOfWeek)
        Assert.Equal(CDate(shown), stored.RcrngPlanDate)
    End Sub

    <Fact>
    Public Sub DueDateSavedFromTheDueDatesStepChangesNoOtherTask()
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
                   SelectRow(screen.dgvTasks, 0)
                   Ui.OnDialog = Sub(f)
                                     Dim edit = CType(f, DraroRel.frmEditTask)
                                     Press(edit.dtpDueDate, 8, 10)
                                     edit.dtpDueDate.Value = #1/15/2027#
                                     edit.btnSave.Focus()
                                     edit.btnSave.PerformClick()
                                 End Sub
                   screen.btnTaskEnterDueDate.PerformClick()
               End Sub)
        Assert.Equal(#1/15/2027#, Saved(taxes).DueDate)
        Assert.Equal("Pay invoice", Saved(invoice).Ttl)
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
        Assert.Equal(CByte(DraroRel.taskpriorities.High), Saved(id).Imprtnc)
    End Sub

    <Fact>
    Public Sub UndoShowsTheSavedTitleAgain()
        TestDb.AddTask("Team report")
        Dim shown As String = Nothing
        Ui.Run(Sub() InEditor("Team report", Sub(edit)
                                                 edit.txtTitle.Text = "Team report Q4"
                                                 edit.txtTitle.Modified = True
                                                 ClickItem(edit.bniUndo)
                                                 shown = edit.txtTitle.Text
                                             End Sub))
        Assert.Equal("Team report", shown)
    End Sub

    <Fact>
    Public Sub CategoryTypedBeforeToolbarAddNewIsSaved()
        Ui.Answer = DialogResult.No
        Ui.Run(Sub()
                   StartMain()
                   Ui.OnDialog = Sub(f)
                                     Dim edit = CType(f, DraroRel.frmEditTaskCategory)
                                     edit.txtCategory.Text = "Travel"
                                     edit.txtCategory.Modified = True
                                     ClickItem(edit.bniAdd)
                                 End Sub
                   Forms.frmMain.msiNewTaskCategory.PerformClick()
               End Sub)
        Assert.Empty(Ui.Messages.Where(Function(m) m.Contains("Ctgry")))
        Assert.Equal({"Travel"}, TestDb.Categories())
    End Sub
End Class
