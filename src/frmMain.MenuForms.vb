' Menu clicks open task-related child forms inside this MDI parent, either through OpenForm or by
' showing the shared frmOrganize and switching its tab. The toolbar Next button walks a fixed tour
' through these forms. It checks the name of the active MDI child and, for forms with tabs, the
' selected tab, then opens the next form and usually closes the current one. Every form is used
' through its VB default instance, so tab choices persist while a form stays open. frmOrganize is
' the hub: its selected tab picks the first form of each phase and steers the branch taken after
' importing.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Menu Forms"


    Private Sub msiQuickSetup_Click(sender As System.Object, e As System.EventArgs) Handles msiQuickSetup.Click

        ' MdiParent is set before Show so the form appears inside this window, and Activate brings
        ' it forward if it was already open behind other children; the tab is picked last so each
        ' menu entry lands on its own phase.
        With frmOrganize
            .MdiParent = Me
            .Show()
            .Activate()
            .TabControl1.SelectedTab = .tpQuick
        End With

    End Sub

    ''' <summary>
    ''' Two menu items share this handler, so both open the same upcoming-tasks form.
    ''' </summary>
    Private Sub msiAddUpcomingTasks_Click(sender As System.Object, e As System.EventArgs) Handles msiAddUpcomingTasks.Click, msiAddMultipleTasks.Click

        OpenForm(frmAddTasksUpcoming, Me)

    End Sub

    Private Sub msiCompletion_Click(sender As System.Object, e As System.EventArgs) Handles msiCompletion.Click

        ' Of the four handlers that open frmOrganize directly, only this one catches errors,
        ' showing the message in a critical box instead of letting the exception escape the click
        ' event.
        Try
            With frmOrganize
                .MdiParent = Me
                .Show()
                .Activate()
                .TabControl1.SelectedTab = .tpCompletion
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Open Form")
        End Try

    End Sub

    Private Sub AssignTaskRevelance_Click(sender As System.Object, e As System.EventArgs) Handles msiAssignTaskRevelance.Click

        OpenForm(frmAssignTasksRelevance, Me)

    End Sub

    Private Sub msiAssignTaskDueDates_Click(sender As System.Object, e As System.EventArgs) Handles msiAssignTaskDueDates.Click

        OpenForm(frmAssignTasksDueDates, Me)

    End Sub

    Private Sub msiAssignTaskRepeats_Click(sender As System.Object, e As System.EventArgs) Handles msiAssignTaskRepeats.Click

        OpenForm(frmAssignTasksRepeats, Me)

    End Sub

    Private Sub msiRemoveTaskDuplicates_Click(sender As System.Object, e As System.EventArgs) Handles msiRemoveTaskDuplicates.Click

        OpenForm(frmRemoveTasksDuplicates, Me)

    End Sub

    Private Sub msiAdvanceTaskPlanDates_Click(sender As System.Object, e As System.EventArgs) Handles msiAdvanceTaskPlanDates.Click

        OpenForm(frmAdvanceTasksPlanDates, Me)

    End Sub

    Private Sub msiAssignTaskCategories_Click(sender As System.Object, e As System.EventArgs) Handles msiAssignTaskCategories.Click

        OpenForm(frmAssignTasksCategories, Me)

    End Sub

    Private Sub msiAssignTaskDurations_Click(sender As System.Object, e As System.EventArgs) Handles msiAssignTaskDurations.Click

        OpenForm(frmAssignTasksDurations, Me)

    End Sub

    Private Sub msiAssignTaskPriority_Click(sender As System.Object, e As System.EventArgs) Handles msiAssignTaskPriority.Click

        OpenForm(frmAssignTasksPriority, Me)

    End Sub

    Private Sub msiWorkOnTasks_Click(sender As System.Object, e As System.EventArgs) Handles msiWorkOnTasks.Click

        OpenForm(frmWorkOnTasks, Me)

    End Sub

    Private Sub msiPreparation_Click(sender As System.Object, e As System.EventArgs) Handles msiPreparation.Click

        With frmOrganize
            .MdiParent = Me
            .Show()
            .Activate()
            .TabControl1.SelectedTab = .tpPreparation
        End With

    End Sub

    Private Sub msiApproveTaskPlanDates_Click(sender As System.Object, e As System.EventArgs) Handles msiApproveTaskPlanDates.Click

        OpenForm(frmApproveTasksPlanDates, Me)

    End Sub

    ''' <summary>
    ''' Entering and approving notes are separate menu items that open the same notes form.
    ''' </summary>
    Private Sub TaskNotes_Click(sender As System.Object, e As System.EventArgs) Handles msiEnterTaskNotes.Click, msiApproveTaskNotes.Click

        OpenForm(frmEnterTasksNotes, Me)

    End Sub

    Private Sub msiPrintTaskLists_Click(sender As System.Object, e As System.EventArgs) Handles msiPrintTaskLists.Click

        OpenForm(frmFindTasks, Me)
        ' The tab is set after OpenForm on every click, so the form always shows the Simple tab,
        ' even if it was already open on another tab.
        frmFindTasks.TabControl1.SelectedTab = frmFindTasks.tpSimple

    End Sub

    Private Sub msiPlanning_Click(sender As System.Object, e As System.EventArgs) Handles msiPlanning.Click

        With frmOrganize
            .MdiParent = Me
            .Show()
            .Activate()
            .TabControl1.SelectedTab = .tpPlanning
        End With

    End Sub

    Private Sub msiAssignTaskUrgency_Click(sender As System.Object, e As System.EventArgs) Handles msiAssignTaskUrgency.Click

        OpenForm(frmAssignTasksUrgency, Me)

    End Sub

    Private Sub msiAbout_Click(sender As System.Object, e As System.EventArgs) Handles msiAbout.Click

        ' ShowDialog makes About modal and separate from the MDI children, so it does not take
        ' part in the Next tour.
        frmAbout.ShowDialog()

    End Sub

#End Region

#Region "Tutorials"


    ''' <summary>
    ''' Each Case compares the active child's Name with a form's default instance, so the order of
    ''' Cases does not matter as long as the names differ.
    ''' </summary>
    Private Sub tsbNext_Click(sender As System.Object, e As System.EventArgs) Handles tsbNext.Click

        Select Case ActiveMdiChild.Name
            Case frmOrganize.Name
                With frmOrganize
                    ' Sections steps to Quick, and Quick starts the tutorial. Each other tab jumps
                    ' to the first form of its phase. For example, Completion opens relevance,
                    ' which chains through due dates, repeats, duplicates, advance, categories,
                    ' durations and priority to Work on Tasks.
                    Select Case .TabControl1.SelectedTab.Name
                        Case .tpSections.Name
                            .TabControl1.SelectedTab = .tpQuick
                        Case .tpQuick.Name
                            OpenForm(frmTutorial, Me)
                        Case .tpCompletion.Name
                            OpenForm(frmAssignTasksRelevance, Me)
                        Case .tpPreparation.Name
                            OpenForm(frmApproveTasksPlanDates, Me)
                        Case .tpPlanning.Name
                            OpenForm(frmAssignTasksUrgency, Me)
                    End Select
                End With
            Case frmTutorial.Name
                With frmTutorial
                    ' Tutorial tabs advance one index per click until FAQ. Then frmOrganize is put
                    ' back on Quick, import opens, and the tutorial closes.
                    Select Case .TabControl1.SelectedTab.Name
                        Case .tpFAQ.Name
                            frmOrganize.MdiParent = Me
                            frmOrganize.Show()
                            frmOrganize.TabControl1.SelectedTab = frmOrganize.tpQuick
                            OpenForm(frmImportTasks, Me)
                            .Close()
                        Case Else
                            .TabControl1.SelectedIndex += 1
                    End Select
                End With
            Case frmImportTasks.Name
                With frmOrganize
                    ' Quick is still selected when arriving from the tutorial, which leads on to
                    ' adding upcoming tasks. Any other tab means import was reached another way,
                    ' so the tour skips to Work on Tasks.
                    Select Case .TabControl1.SelectedTab.Name
                        Case .tpQuick.Name
                            OpenForm(frmAddTasksUpcoming, Me)
                        Case Else
                            OpenForm(frmWorkOnTasks, Me)
                    End Select
                End With
                frmImportTasks.Close()
            Case frmAddTasksUpcoming.Name
                With frmAddTasksUpcoming
                    ' The add form steps through its tabs. On the Added tab, the tour returns to
                    ' frmOrganize on Completion to begin the next phase.
                    Select Case .TabControl1.SelectedTab.Name
                        Case .tpAdded.Name
                            OpenForm(frmOrganize, Me)
                            frmOrganize.TabControl1.SelectedTab = frmOrganize.tpCompletion
                            .Close()
                        Case Else : .TabControl1.SelectedIndex += 1
                    End Select
                End With
            ' In each linear step, the next form opens before the current one closes, so at least
            ' one child is always present.
            Case frmAssignTasksRelevance.Name
                OpenForm(frmAssignTasksDueDates, Me)
                frmAssignTasksRelevance.Close()
            Case frmAssignTasksDueDates.Name
                OpenForm(frmAssignTasksRepeats, Me)
                frmAssignTasksDueDates.Close()
            Case frmAssignTasksRepeats.Name
                OpenForm(frmRemoveTasksDuplicates, Me)
                frmAssignTasksRepeats.Close()
            Case frmRemoveTasksDuplicates.Name
                OpenForm(frmAdvanceTasksPlanDates, Me)
                frmRemoveTasksDuplicates.Close()
            Case frmAdvanceTasksPlanDates.Name
                OpenForm(frmAssignTasksCategories, Me)
                frmAdvanceTasksPlanDates.Close()
            Case frmAssignTasksCategories.Name
                OpenForm(frmAssignTasksDurations, Me)
                frmAssignTasksCategories.Close()
            Case frmAssignTasksDurations.Name
                OpenForm(frmAssignTasksPriority, Me)
                frmAssignTasksDurations.Close()
            Case frmAssignTasksPriority.Name
                OpenForm(frmWorkOnTasks, Me)
                frmAssignTasksPriority.Close()
            Case frmWorkOnTasks.Name
                ' After working on tasks, the tour moves frmOrganize to Preparation. The next Next
                ' on it then opens plan-date approval, followed by notes, find, export and back to
                ' Planning.
                With frmOrganize
                    .TabControl1.SelectedTab = .tpPreparation
                End With
                frmWorkOnTasks.Close()
            Case frmApproveTasksPlanDates.Name
                OpenForm(frmEnterTasksNotes, Me)
                frmApproveTasksPlanDates.Close()
            Case frmEnterTasksNotes.Name
                OpenForm(frmFindTasks, Me)
                ' As with the print menu, Find is forced onto its Simple tab before the notes form
                ' closes.
                frmFindTasks.TabControl1.SelectedTab = frmFindTasks.tpSimple
                frmEnterTasksNotes.Close()
            Case frmFindTasks.Name
                OpenForm(frmExportTasks, Me)
                frmFindTasks.Close()
            Case frmExportTasks.Name
                With frmOrganize
                    .TabControl1.SelectedTab = .tpPlanning
                End With
                frmExportTasks.Close()
            Case frmAssignTasksUrgency.Name
                ' The Planning phase chains urgency, reassigned urgency, focus and plan dates,
                ' then ends at Work on Tasks.
                OpenForm(frmReassignTasksUrgency, Me)
                frmAssignTasksUrgency.Close()
            Case frmReassignTasksUrgency.Name
                OpenForm(frmAssignTasksFocus, Me)
                frmReassignTasksUrgency.Close()
            Case frmAssignTasksFocus.Name
                OpenForm(frmAssignTasksPlanDates, Me)
                frmAssignTasksFocus.Close()
            Case frmAssignTasksPlanDates.Name
                OpenForm(frmWorkOnTasks, Me)
                ' At the end of the tour, frmOrganize closes as well as the current form, leaving
                ' Work on Tasks open.
                frmOrganize.Close()
                frmAssignTasksPlanDates.Close()
            ' Any child not listed, such as Work on Tasks opened with frmOrganize not active,
            ' falls back to opening Work on Tasks and closing what was active.
            Case Else
                Dim frmNextFrom As Form = ActiveMdiChild ' before Work on tasks becomes the active one
                OpenForm(frmWorkOnTasks, Me)
                frmNextFrom.Close()
        End Select

    End Sub

#End Region

End Class
