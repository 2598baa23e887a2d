Imports DraroRel.TaskDBDataSetTableAdapters

Partial Public Class frmOrganize
    Inherits System.Windows.Forms.Form

#Region "Load and counts"

    ''' <summary>
    ''' The hub counts again each time it comes to the front, as a step may change tasks without
    ''' calling UpdateForms: Mono raises an MDI child's Activated only now and then, but its
    ''' parent's MdiChildActivate each time.
    ''' </summary>
    Private Sub frmOrganize_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Call LoadForm(Me)
        ' LoadCounts only starts the three workers, so Load returns before any count is known; the
        ' labels and the chart fill in as each worker finishes.
        LoadCounts()
        ' The same handler also runs through Handles Me.Activated, so one activation can reach
        ' LoadCounts twice; the IsBusy checks there make the second call a no-op for any worker
        ' still running.
        AddHandler frmMain.MdiChildActivate, AddressOf frmOrganize_Activated
    End Sub

    Private Sub frmOrganize_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        ' MdiChildActivate fires whenever any child comes to the front, including the step forms,
        ' so counts reload only when this hub itself is the active child.
        If frmMain.ActiveMdiChild Is Me Then LoadCounts()
    End Sub

    Private Sub LoadCounts()
        ' RunWorkerAsync on a busy BackgroundWorker throws, so a request arriving mid-count is
        ' dropped and the labels show that running pass's result.
        If Not bwCompletion.IsBusy Then bwCompletion.RunWorkerAsync()
        If Not bwPreparation.IsBusy Then bwPreparation.RunWorkerAsync()
        If Not bwPlanning.IsBusy Then bwPlanning.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Each worker has its own adapter. The counts are the step screens' own: GetDataX(True,
    ''' False) for the tasks left and GetDataX(False, True) for the tasks organized.
    ''' </summary>
    Private Function NewTasksTableAdapter() As TasksTableAdapter
        NewTasksTableAdapter = New TasksTableAdapter()
        ' Each call returns a new adapter with sPswd appended once, so the workers on separate
        ' threads share no adapter or connection, and no Contains check is needed as in LoadData
        ' of frmRemoveTasksDuplicates.
        NewTasksTableAdapter.Connection.ConnectionString &= sPswd
    End Function

    ''' <summary>
    ''' Runs on a pool thread and writes only the shared arrays, never controls;
    ''' bwCompletion_RunWorkerCompleted and UpdateChart read them back on the UI thread. Each worker
    ''' writes its own slot of iLeft and iCompleted (1, 2 or 3), so the three workers running at
    ''' once never write the same slot.
    ''' </summary>
    Private Sub bwCompletion_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwCompletion.DoWork
        Dim ta As TasksTableAdapter = NewTasksTableAdapter()
        Dim taTitles As New TasksTitlesTableAdapter()
        ' The titles adapter is built here, not through NewTasksTableAdapter, and gets the same
        ' suffix.
        taTitles.Connection.ConnectionString &= sPswd

        ' Slots 1 to 9 hold one step's tasks left each, in the order the nine labels read them;
        ' slot 0 is never written by this worker.
        iCompletion(1) = ta.GetDataAdvancePlanDates(True, False).Count
        iCompletion(2) = ta.GetDataAssignCategories(True, False).Count
        iCompletion(3) = ta.GetDataAssignDurations(True, False).Count
        iCompletion(4) = ta.GetDataAssignDueDates(True, False).Count
        iCompletion(5) = ta.GetDataAssignPriority(True, False).Count
        iCompletion(6) = ta.GetDataAssignRelevance(True, False).Count
        iCompletion(7) = ta.GetDataAssignRepeats(True, False).Count
        iCompletion(8) = ta.GetDataWorkOn(True, False).Count
        iCompletion(9) = taTitles.GetDataDuplicates().Count
        ' Sum adds every element of iCompletion, slot 0 included. Example: step counts 4, 0, 2, 1,
        ' 0, 3, 0, 5, 1 give iLeft(1) = 16.
        iLeft(1) = iCompletion.Sum()
        ' Tasks organized add the eight queries run with (False, True) to the titles held by
        ' exactly one task, the same split frmRemoveTasksDuplicates uses for its title counts; a
        ' task returned by several queries counts once per query.
        iCompleted(1) = ta.GetDataAdvancePlanDates(False, True).Count + ta.GetDataAssignCategories(False, True).Count + _
            ta.GetDataAssignDurations(False, True).Count + ta.GetDataAssignDueDates(False, True).Count + _
            ta.GetDataAssignPriority(False, True).Count + ta.GetDataAssignRelevance(False, True).Count + _
            ta.GetDataAssignRepeats(False, True).Count + ta.GetDataWorkOn(False, True).Count + _
            taTitles.GetData().Select("TaskCnt = 1").Length
    End Sub

    Private Sub bwPreparation_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwPreparation.DoWork
        Dim ta As TasksTableAdapter = NewTasksTableAdapter()

        ' Slot 1 is notes left, 4 plan dates left, 3 both left, 2 both organized and 0 the grand
        ' total. Example: 2 notes and 5 plan dates left with 7 organized give slots 3 = 7, 2 = 7,
        ' 0 = 14.
        iPreparation(1) = ta.GetDataApproveNotes(True, False).Count
        iPreparation(4) = ta.GetDataApprovePlanDates(True, False).Count
        ' Derived slots must come after their parts: 3 after 1 and 4, and 0 after 2 and 3.
        iPreparation(3) = iPreparation(1) + iPreparation(4)
        iPreparation(2) = ta.GetDataApproveNotes(False, True).Count + ta.GetDataApprovePlanDates(False, True).Count
        iPreparation(0) = iPreparation(2) + iPreparation(3)
        iLeft(2) = iPreparation(3)
        iCompleted(2) = iPreparation(2)
    End Sub

    Private Sub bwPlanning_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwPlanning.DoWork
        Dim ta As TasksTableAdapter = NewTasksTableAdapter()

        ' Slots 2 to 4 hold each planning step's tasks left, 5 their sum and 0 that sum plus the
        ' tasks organized; slot 1 is not written here.
        iPlanning(2) = ta.GetDataAssignUrgency(True, False).Count
        iPlanning(3) = ta.GetDataReassignUrgency(True, False).Count
        iPlanning(4) = ta.GetDataAssignPlanDates(True, False).Count
        iPlanning(5) = iPlanning(2) + iPlanning(3) + iPlanning(4)
        iPlanning(0) = iPlanning(5) + ta.GetDataAssignUrgency(False, True).Count + ta.GetDataReassignUrgency(False, True).Count + _
            ta.GetDataAssignPlanDates(False, True).Count
        iLeft(3) = iPlanning(5)
        ' Organized is recovered as total less left. Example: 1, 2 and 3 left give slot 5 = 6;
        ' with 4 organized slot 0 = 10, so iCompleted(3) = 4.
        iCompleted(3) = iPlanning(0) - iPlanning(5)
    End Sub

    ''' <summary>
    ''' Completed handlers run on the UI thread, so labels are set here rather than in DoWork. When
    ''' DoWork threw, the labels and chart keep their previous values and no message is shown.
    ''' </summary>
    Private Sub bwCompletion_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwCompletion.RunWorkerCompleted
        If e.Error IsNot Nothing Then Exit Sub
        lblCompletionAdvance.Text = iCompletion(1) & " tasks left"
        lblCompletionCategories.Text = iCompletion(2) & " tasks left"
        lblCompletionDurations.Text = iCompletion(3) & " tasks left"
        lblCompletionDueDates.Text = iCompletion(4) & " tasks left"
        lblCompletionPriority.Text = iCompletion(5) & " tasks left"
        lblCompletionRelevance.Text = iCompletion(6) & " tasks left"
        lblCompletionRepeats.Text = iCompletion(7) & " tasks left"
        lblCompletionWorkOn.Text = iCompletion(8) & " tasks left"
        lblCompletionDuplicates.Text = iCompletion(9) & " tasks left"
        ' Any of the three workers may finish last, so each one redraws the chart; UpdateChart
        ' itself picks the stage from the selected tab.
        UpdateChart()
    End Sub

    Private Sub bwPreparation_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwPreparation.RunWorkerCompleted
        If e.Error IsNot Nothing Then Exit Sub
        lblPreparationNotes.Text = iPreparation(1) & " tasks left"
        lblPreparationApprove.Text = iPreparation(4) & " tasks left"
        UpdateChart()
    End Sub

    Private Sub bwPlanning_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwPlanning.RunWorkerCompleted
        If e.Error IsNot Nothing Then Exit Sub
        lblPlanningAssignUrgency.Text = iPlanning(2) & " tasks left"
        lblPlanningReassignUrgency.Text = iPlanning(3) & " tasks left"
        lblPlanningPlanDates.Text = iPlanning(4) & " tasks left"
        UpdateChart()
    End Sub

    ''' <summary>
    ''' The pie shows the selected stage's tasks left against its tasks organized; iLeft and
    ''' iCompleted hold them at the stage's tab index less one.
    ''' </summary>
    Private Sub UpdateChart() Handles TabControl1.SelectedIndexChanged
        ' Tab indexes 0 and 1 give stages -1 and 0. The iStage >= 1 test comes first, so AndAlso
        ' never reads iLeft(-1).
        Dim iStage As Integer = TabControl1.SelectedIndex - 1
        ' A stage whose left and organized counts are both zero hides the chart too, since a pie
        ' of total 0 has nothing to show.
        Chart1.Visible = iStage >= 1 AndAlso iLeft(iStage) + iCompleted(iStage) > 0
        If Chart1.Visible Then
            Chart1.Titles(0).Text = TabControl1.SelectedTab.Text & " Section"
            ' Point 0 carries tasks left and point 1 tasks organized; each gets a new one-value
            ' array.
            Chart1.Series(0).Points(0).YValues = New Double() {iLeft(iStage)}
            Chart1.Series(0).Points(1).YValues = New Double() {iCompleted(iStage)}
        End If
    End Sub

#End Region

#Region "Links"

    Private Sub lnkSectionQuick_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSectionQuick.LinkClicked
        ' Changing SelectedTab raises SelectedIndexChanged, which redraws the chart through
        ' UpdateChart.
        TabControl1.SelectedTab = tpQuick
    End Sub

    Private Sub lnkSectionCompletion_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSectionCompletion.LinkClicked
        TabControl1.SelectedTab = tpCompletion
    End Sub

    Private Sub lnkSectionPreparation_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSectionPreparation.LinkClicked
        TabControl1.SelectedTab = tpPreparation
    End Sub

    Private Sub lnkSectionPlanning_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSectionPlanning.LinkClicked
        TabControl1.SelectedTab = tpPlanning
    End Sub

    ''' <summary>
    ''' The same color choice as Tools > Customize background color.
    ''' </summary>
    Private Sub lnkQuickColor_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkQuickColor.LinkClicked
        ' PerformClick runs frmMain's own menu handler, so the color choice is made in one place.
        frmMain.msiCustomizeBackgroundColor.PerformClick()
        lnkQuickColor.LinkVisited = True
    End Sub

    Private Sub lnkQuickTutorial_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkQuickTutorial.LinkClicked
        ' Step links open their forms as children of frmMain through OpenForm, as the main menu
        ' does, leaving this hub open behind them.
        OpenForm(frmTutorial, frmMain)
    End Sub

    Private Sub lnkQuickImport_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkQuickImport.LinkClicked
        OpenForm(frmImportTasks, frmMain)
    End Sub

    Private Sub lnkQuickTasks_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkQuickTasks.LinkClicked
        OpenForm(frmAddTasksUpcoming, frmMain)
    End Sub

    Private Sub lnkCompletionRelevance_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCompletionRelevance.LinkClicked
        OpenForm(frmAssignTasksRelevance, frmMain)
    End Sub

    Private Sub lnkCompletionDueDates_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCompletionDueDates.LinkClicked
        OpenForm(frmAssignTasksDueDates, frmMain)
    End Sub

    Private Sub lnkCompletionRepeats_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCompletionRepeats.LinkClicked
        OpenForm(frmAssignTasksRepeats, frmMain)
    End Sub

    Private Sub lnkCompletionDuplicates_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCompletionDuplicates.LinkClicked
        ' frmRemoveTasksDuplicates sets this link visited again when it loads, so opening it from
        ' the menu marks the link too.
        OpenForm(frmRemoveTasksDuplicates, frmMain)
    End Sub

    Private Sub lnkCompletionAdvance_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCompletionAdvance.LinkClicked
        OpenForm(frmAdvanceTasksPlanDates, frmMain)
    End Sub

    Private Sub lnkCompletionCategories_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCompletionCategories.LinkClicked
        OpenForm(frmAssignTasksCategories, frmMain)
    End Sub

    Private Sub lnkCompletionDurations_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCompletionDurations.LinkClicked
        OpenForm(frmAssignTasksDurations, frmMain)
    End Sub

    Private Sub lnkCompletionPriority_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCompletionPriority.LinkClicked
        OpenForm(frmAssignTasksPriority, frmMain)
    End Sub

    Private Sub lnkCompletionWorkOn_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCompletionWorkOn.LinkClicked
        OpenForm(frmWorkOnTasks, frmMain)
    End Sub

    Private Sub lnkPreparationApprove_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPreparationApprove.LinkClicked
        OpenForm(frmApproveTasksPlanDates, frmMain)
    End Sub

    Private Sub lnkPreparationNotes_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPreparationNotes.LinkClicked
        OpenForm(frmEnterTasksNotes, frmMain)
    End Sub

    ''' <summary>
    ''' Task lists are printed from the simple search, as from Organize > Print task lists.
    ''' </summary>
    Private Sub lnkPreparationPrint_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPreparationPrint.LinkClicked
        OpenForm(frmFindTasks, frmMain)
        frmFindTasks.TabControl1.SelectedTab = frmFindTasks.tpSimple
    End Sub

    Private Sub lnkPreparationExport_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPreparationExport.LinkClicked
        OpenForm(frmExportTasks, frmMain)
    End Sub

    Private Sub lnkPlanningAssignUrgency_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPlanningAssignUrgency.LinkClicked
        ' These open the same forms as the Planning chain that tsbNext in frmMain walks through,
        ' urgency first and plan dates last.
        OpenForm(frmAssignTasksUrgency, frmMain)
    End Sub

    Private Sub lnkPlanningReassignUrgency_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPlanningReassignUrgency.LinkClicked
        OpenForm(frmReassignTasksUrgency, frmMain)
    End Sub

    Private Sub lnkPlanningFocus_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPlanningFocus.LinkClicked
        OpenForm(frmAssignTasksFocus, frmMain)
    End Sub

    Private Sub lnkPlanningPlanDates_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPlanningPlanDates.LinkClicked
        OpenForm(frmAssignTasksPlanDates, frmMain)
    End Sub

#End Region

End Class
