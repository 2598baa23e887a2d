' Handles the Back toolbar button of the main MDI window by moving the user one stage backwards
' through a fixed sequence of task forms. The active MDI child is identified by its Name and
' matched against the default instances of the step forms. Each match opens the preceding form and
' closes the current one. frmOrganize acts as a hub whose selected tab marks the stage group
' (Sections, Quick, Completion, Preparation, Planning), and most branches set that tab so the hub
' matches the group the user returns to. frmTutorial pages back through its own tabs before
' handing control back to the hub.
Imports System.Math
Imports System.Data.SqlServerCe
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Media

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works on default form instances, so the names compared and the forms opened or closed are
    ''' the shared instances used elsewhere in the program; it assumes an MDI child is active when
    ''' the button is clicked.
    ''' </summary>
    Private Sub tsbBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbBack.Click

        ' Choosing by Name rather than by reference means any form whose Name matches a step
        ' form's Name takes that branch.
        Select Case ActiveMdiChild.Name

            Case frmOrganize.Name

                With frmOrganize

                    ' Inside the hub, Back walks its tabs backwards one at a time and opens the
                    ' form for the last step of the earlier group; from Sections it leaves the hub
                    ' entirely.
                    Select Case .TabControl1.SelectedTab.Name

                        Case .tpSections.Name
                            OpenForm(frmWorkOnTasks, Me)
                            ' The hub is closed only after the next form has been opened.
                            .Close()

                        Case .tpQuick.Name
                            ' Quick has no form of its own to reopen, so only the tab changes.
                            .TabControl1.SelectedTab = .tpSections

                        Case .tpCompletion.Name
                            .TabControl1.SelectedTab = .tpQuick
                            OpenForm(frmAddTasksUpcoming, Me)

                        Case .tpPreparation.Name
                            .TabControl1.SelectedTab = .tpCompletion
                            OpenForm(frmWorkOnTasks, Me)

                        Case .tpPlanning.Name
                            .TabControl1.SelectedTab = .tpPreparation
                            OpenForm(frmExportTasks, Me)

                    End Select

                End With

            Case frmTutorial.Name

                With frmTutorial

                    Select Case .TabControl1.SelectedTab.Name

                        ' Back from the tutorial's Sections page returns to the hub on its Quick
                        ' tab.
                        Case .tpSections.Name
                            OpenForm(frmOrganize, Me)
                            frmOrganize.TabControl1.SelectedTab = frmOrganize.tpQuick
                            .Close()

                        Case Else
                            ' Any other page just moves one tab left, for example from index 2 to
                            ' index 1.
                            .TabControl1.SelectedIndex -= 1

                    End Select

                End With

            Case frmImportTasks.Name

                ' The choice depends on the hub's current tab, read from frmOrganize even though
                ' the active form is frmImportTasks: on Quick the tutorial is reopened, otherwise
                ' frmWorkOnTasks.
                With frmOrganize

                    If .TabControl1.SelectedTab.Name = .tpQuick.Name Then
                        OpenForm(frmTutorial, Me)
                    Else
                        OpenForm(frmWorkOnTasks, Me)
                    End If

                End With

                frmImportTasks.Close()

            Case frmAddTasksUpcoming.Name
                ' This and the later step-form branches share one pattern: show the hub directly
                ' as an MDI child of this window, set the tab for the step's group, open the step
                ' before the current one, then close the current one. For example, Back on
                ' frmAssignTasksPriority leaves the hub on Completion, opens
                ' frmAssignTasksDurations and closes the priority form.
                frmOrganize.MdiParent = Me
                frmOrganize.Show()
                frmOrganize.TabControl1.SelectedTab = frmOrganize.tpQuick
                OpenForm(frmImportTasks, Me)
                frmAddTasksUpcoming.Close()

            Case frmAssignTasksRelevance.Name
                ' frmAssignTasksRelevance has no earlier step form, so Back opens only the hub,
                ' through OpenForm, on its Completion tab.
                OpenForm(frmOrganize, Me)
                frmOrganize.TabControl1.SelectedTab = frmOrganize.tpCompletion
                frmAssignTasksRelevance.Close()

            Case frmAssignTasksDueDates.Name
                frmOrganize.MdiParent = Me
                frmOrganize.Show()
                frmOrganize.TabControl1.SelectedTab = frmOrganize.tpCompletion
                OpenForm(frmAssignTasksRelevance, Me)
                frmAssignTasksDueDates.Close()

            Case frmAssignTasksRepeats.Name
                frmOrganize.MdiParent = Me
                frmOrganize.Show()
                frmOrganize.TabControl1.SelectedTab = frmOrganize.tpCompletion
                OpenForm(frmAssignTasksDueDates, Me)
                frmAssignTasksRepeats.Close()

            Case frmRemoveTasksDuplicates.Name
                frmOrganize.MdiParent = Me
                frmOrganize.Show()
                frmOrganize.TabControl1.SelectedTab = frmOrganize.tpCompletion
                OpenForm(frmAssignTasksRepeats, Me)
                frmRemoveTasksDuplicates.Close()

            Case frmAdvanceTasksPlanDates.Name
                frmOrganize.MdiParent = Me
                frmOrganize.Show()
                frmOrganize.TabControl1.SelectedTab = frmOrganize.tpCompletion
                OpenForm(frmRemoveTasksDuplicates, Me)
                frmAdvanceTasksPlanDates.Close()

            Case frmAssignTasksCategories.Name
                frmOrganize.MdiParent = Me
                frmOrganize.Show()
                frmOrganize.TabControl1.SelectedTab = frmOrganize.tpCompletion
                OpenForm(frmAdvanceTasksPlanDates, Me)
                frmAssignTasksCategories.Close()

            Case frmAssignTasksDurations.Name
                frmOrganize.MdiParent = Me
                frmOrganize.Show()
                frmOrganize.TabControl1.SelectedTab = frmOrganize.tpCompletion
                OpenForm(frmAssignTasksCategories, Me)
                frmAssignTasksDurations.Close()

            Case frmAssignTasksPriority.Name
                frmOrganize.MdiParent = Me
                frmOrganize.Show()
                frmOrganize.TabControl1.SelectedTab = frmOrganize.tpCompletion
                OpenForm(frmAssignTasksDurations, Me)
                frmAssignTasksPriority.Close()

            Case frmWorkOnTasks.Name
                ' frmWorkOnTasks steps back to frmAssignTasksPriority, the top of the Completion
                ' chain that runs down to frmAssignTasksRelevance.
                frmOrganize.MdiParent = Me
                frmOrganize.Show()
                frmOrganize.TabControl1.SelectedTab = frmOrganize.tpCompletion
                OpenForm(frmAssignTasksPriority, Me)
                frmWorkOnTasks.Close()

            Case frmApproveTasksPlanDates.Name
                ' Like the Relevance branch, only the hub is reopened, here on its Preparation
                ' tab.
                OpenForm(frmOrganize, Me)
                frmOrganize.TabControl1.SelectedTab = frmOrganize.tpPreparation
                frmApproveTasksPlanDates.Close()

            Case frmEnterTasksNotes.Name
                frmOrganize.MdiParent = Me
                frmOrganize.Show()
                frmOrganize.TabControl1.SelectedTab = frmOrganize.tpPreparation
                OpenForm(frmApproveTasksPlanDates, Me)
                frmEnterTasksNotes.Close()

            Case frmFindTasks.Name
                frmOrganize.MdiParent = Me
                frmOrganize.Show()
                frmOrganize.TabControl1.SelectedTab = frmOrganize.tpPreparation
                OpenForm(frmEnterTasksNotes, Me)
                frmFindTasks.Close()

            Case frmExportTasks.Name

                With frmOrganize

                    ' The hub's tab picks the way back: on Preparation the user returns to
                    ' frmFindTasks on its tpSimple tab, otherwise to frmWorkOnTasks.
                    If .TabControl1.SelectedTab.Name = .tpPreparation.Name Then
                        frmOrganize.MdiParent = Me
                        frmOrganize.Show()
                        OpenForm(frmFindTasks, Me)
                        ' The tab is set after OpenForm so it applies to the instance just opened.
                        frmFindTasks.TabControl1.SelectedTab = frmFindTasks.tpSimple
                    Else
                        OpenForm(frmWorkOnTasks, Me)
                    End If

                End With

                frmExportTasks.Close()

            Case frmAssignTasksUrgency.Name
                ' Like the Relevance and Approve branches, only the hub is reopened, here on its
                ' Planning tab.
                OpenForm(frmOrganize, Me)
                frmOrganize.TabControl1.SelectedTab = frmOrganize.tpPlanning
                frmAssignTasksUrgency.Close()

            Case frmReassignTasksUrgency.Name
                frmOrganize.MdiParent = Me
                frmOrganize.Show()
                frmOrganize.TabControl1.SelectedTab = frmOrganize.tpPlanning
                OpenForm(frmAssignTasksUrgency, Me)
                frmReassignTasksUrgency.Close()

            Case frmAssignTasksFocus.Name
                frmOrganize.MdiParent = Me
                frmOrganize.Show()
                frmOrganize.TabControl1.SelectedTab = frmOrganize.tpPlanning
                OpenForm(frmReassignTasksUrgency, Me)
                frmAssignTasksFocus.Close()

            Case frmAssignTasksPlanDates.Name
                ' The Planning chain steps back from frmAssignTasksPlanDates to
                ' frmAssignTasksFocus, then frmReassignTasksUrgency, then frmAssignTasksUrgency,
                ' and finally to the hub.
                frmOrganize.MdiParent = Me
                frmOrganize.Show()
                frmOrganize.TabControl1.SelectedTab = frmOrganize.tpPlanning
                OpenForm(frmAssignTasksFocus, Me)
                frmAssignTasksPlanDates.Close()

            Case Else
                ' Any form outside the sequence is simply closed, with no form opened in its
                ' place.
                ActiveMdiChild.Close()

        End Select

    End Sub

End Class
