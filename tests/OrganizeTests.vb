Imports DraroRel.TaskDBDataSetTableAdapters

Public Class OrganizeTests
    Inherits ProgramTest

    ''' <summary>
    ''' Waits until none of the hub's three background workers is busy, so the count labels they
    ''' fill hold their final text.
    ''' </summary>
    Private Shared Sub WaitForCounts()
        Dim organize = Forms.frmOrganize
        Ui.WaitFor(Function() Not (organize.bwCompletion.IsBusy OrElse organize.bwPreparation.IsBusy OrElse organize.bwPlanning.IsBusy))
    End Sub

    <Fact>
    Public Sub StageLabelsCountTheTasksEachStepLeaves()
        ' Added yesterday, planned today, with no category, duration or priority; one repeats
        ' without a pattern, two share a title.
        For Each title In {"Pay rent", "Pay rent", "Call Ann"}
            TestDb.AddTask(title, Sub(r)
                                      r.PlanDate = Today
                                      r.TimeAdded = Today.AddDays(-1)
                                  End Sub)
        Next
        TestDb.AddTask("Gym", Sub(r)
                                  r.RcrngPlan = True
                                  r.TimeAdded = Today.AddDays(-1)
                              End Sub)
        ' The adapter reads the database directly. The expected counts for three of the labels
        ' come from its queries instead of fixed numbers.
        Dim ta As New TasksTableAdapter()
        Ui.Run(Sub()
                   StartMain()
                   Forms.frmMain.tsbOrganize.PerformClick()
                   WaitForCounts()
                   Dim organize = Forms.frmOrganize
                   Assert.Equal(ta.GetDataAssignCategories(True, False).Count & " tasks left", organize.lblCompletionCategories.Text)
                   ' Of the four tasks, three count for categories, while the repeat and duplicate
                   ' steps each count one.
                   Assert.Equal("3 tasks left", organize.lblCompletionCategories.Text)
                   Assert.Equal("1 tasks left", organize.lblCompletionRepeats.Text)
                   Assert.Equal("1 tasks left", organize.lblCompletionDuplicates.Text)
                   Assert.Equal(ta.GetDataWorkOn(True, False).Count & " tasks left", organize.lblCompletionWorkOn.Text)
                   Assert.Equal(ta.GetDataApprovePlanDates(True, False).Count & " tasks left", organize.lblPreparationApprove.Text)

                   ' A step screen's change is counted when the hub is shown again.
                   ClickLink(organize.lnkCompletionCategories)
                   Dim categories = Forms.frmAssignTasksCategories
                   Assert.Same(categories, Forms.frmMain.ActiveMdiChild)
                   SelectRow(categories.dgvTasks, 0)
                   ' Making the first grid task inactive takes it out of the categories step.
                   ' After going Up and recounting, the label drops from 3 to 2.
                   ClickItem(categories.csiTaskInactive)
                   Forms.frmMain.tsbUp.PerformClick()
                   WaitForCounts()
                   Assert.Equal("2 tasks left", organize.lblCompletionCategories.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub HubCountsAgainWhenAStepGoesUpToIt()
        TestDb.AddTask("Pay rent", Sub(r)
                                       r.PlanDate = Today
                                       r.TimeAdded = Today.AddDays(-1)
                                   End Sub)
        Ui.Run(Sub()
                   StartMain()
                   Forms.frmMain.tsbOrganize.PerformClick()
                   WaitForCounts()
                   Dim organize = Forms.frmOrganize
                   Assert.Equal("1 tasks left", organize.lblCompletionRelevance.Text)
                   ClickLink(organize.lnkCompletionRelevance)
                   ' As a real run leaves it: the main window's active control still the hub, so
                   ' Mono raises no Activated for it when it comes back to the front.
                   Forms.frmMain.ActiveControl = organize
                   SelectRow(Forms.frmAssignTasksRelevance.dgvTasks, 0)
                   ' The only task is handled on the relevance step, so the recount after Up must
                   ' bring that label from 1 to 0.
                   Forms.frmAssignTasksRelevance.btnTaskDue.PerformClick()
                   Forms.frmMain.tsbUp.PerformClick()
                   ' The pump lets the Up navigation's queued messages run before the test waits
                   ' on the hub's workers.
                   Ui.Pump()
                   WaitForCounts()
                   Assert.Equal("0 tasks left", organize.lblCompletionRelevance.Text)
               End Sub)
    End Sub
End Class
