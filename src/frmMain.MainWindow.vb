Partial Public Class frmMain
    Inherits Form

#Region "Main Window"

    ''' <summary>
    ''' The home screen opens behind every other screen; Tasks holds every task for the screens
    ''' that merge categories through this DataSet (frmEditTaskCategory, frmFindCategoriesTasks).
    ''' </summary>
    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        sslDate.Text = Today.ToLongDateString()
        OpenForm(frmHome, Me)
        TasksTableAdapter.Connection.ConnectionString &= sPswd
        TasksTableAdapter.Fill(TaskDBDataSet.Tasks)
    End Sub

    ''' <summary>
    ''' Keeps the settings, such as the background color, for the next start.
    ''' </summary>
    Private Sub frmMain_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Settings.Save()
    End Sub

    Private Sub msiExit_Click(sender As System.Object, e As System.EventArgs) Handles msiExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The menu item and the toolbar button close the screen in front.
    ''' </summary>
    Private Sub Close_Click(sender As System.Object, e As System.EventArgs) Handles msiClose.Click, tsbClose.Click
        If ActiveMdiChild IsNot Nothing Then ActiveMdiChild.Close()
    End Sub

    ''' <summary>
    ''' The home screen refuses a close and stays open.
    ''' </summary>
    Private Sub msiCloseAll_Click(sender As System.Object, e As System.EventArgs) Handles msiCloseAll.Click
        For Each frmChild As Form In MdiChildren
            frmChild.Close()
        Next
    End Sub

    Private Sub msiCascade_Click(sender As System.Object, e As System.EventArgs) Handles msiCascade.Click
        LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub msiTileHorizontal_Click(sender As System.Object, e As System.EventArgs) Handles msiTileHorizontal.Click
        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub msiTileVertical_Click(sender As System.Object, e As System.EventArgs) Handles msiTileVertical.Click
        LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub msiArrangeIcons_Click(sender As System.Object, e As System.EventArgs) Handles msiArrangeIcons.Click
        LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    ''' <summary>
    ''' The screens bind their BackColor to FormBackColor, so they repaint when it changes.
    ''' </summary>
    Private Sub msiCustomizeBackgroundColor_Click(sender As System.Object, e As System.EventArgs) Handles msiCustomizeBackgroundColor.Click
        ColorDialog1.Color = My.Settings.FormBackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then My.Settings.FormBackColor = ColorDialog1.Color
    End Sub

    ''' <summary>
    ''' Up goes from a step screen to frmOrganize on that step's stage, as Back does, and closes
    ''' the step; from any other screen it goes to the home screen.
    ''' </summary>
    Private Sub tsbUp_Click(sender As System.Object, e As System.EventArgs) Handles tsbUp.Click
        Dim tpStage As TabPage = Nothing
        Dim frmStep As Form = ActiveMdiChild

        If frmStep IsNot Nothing Then
            Select Case frmStep.Name
                Case frmTutorial.Name, frmImportTasks.Name, frmAddTasksUpcoming.Name
                    tpStage = frmOrganize.tpQuick
                Case frmAssignTasksRelevance.Name, frmAssignTasksDueDates.Name, frmAssignTasksRepeats.Name, frmRemoveTasksDuplicates.Name, _
                     frmAdvanceTasksPlanDates.Name, frmAssignTasksCategories.Name, frmAssignTasksDurations.Name, frmAssignTasksPriority.Name, frmWorkOnTasks.Name
                    tpStage = frmOrganize.tpCompletion
                Case frmApproveTasksPlanDates.Name, frmEnterTasksNotes.Name, frmFindTasks.Name, frmExportTasks.Name
                    tpStage = frmOrganize.tpPreparation
                Case frmAssignTasksUrgency.Name, frmReassignTasksUrgency.Name, frmAssignTasksFocus.Name, frmAssignTasksPlanDates.Name
                    tpStage = frmOrganize.tpPlanning
            End Select
        End If

        If tpStage Is Nothing Then
            OpenForm(frmHome, Me)
        Else
            OpenForm(frmOrganize, Me)
            frmOrganize.TabControl1.SelectedTab = tpStage
            frmStep.Close()
        End If
    End Sub

#End Region

End Class
