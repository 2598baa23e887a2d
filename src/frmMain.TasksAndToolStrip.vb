' Routes the main window's menu items and toolbar buttons to other forms. Most handlers pass a
' form to OpenForm with this window as the second argument. Several handlers are bound to more
' than one control, so a toolbar button and its menu entries share one path. The new-task entries
' call AddTask and AddTaskCategory instead of opening a form.
Partial Public Class frmMain
    Inherits Form

#Region "Tasks: New, find"
    Private Sub FindTasks_Click(sender As System.Object, e As System.EventArgs) Handles msiFindTasks.Click
        OpenForm(frmFindTasks, Me)
    End Sub

    Private Sub msiFindTaskCategories_Click(sender As System.Object, e As System.EventArgs) Handles msiFindTaskCategories.Click
        OpenForm(frmFindCategoriesTasks, Me)
    End Sub
    Private Sub msiNewTask_Click(sender As System.Object, e As System.EventArgs) Handles msiNewTask.Click
       AddTask()
    End Sub

    Private Sub msiNewTaskCategory_Click(sender As System.Object, e As System.EventArgs) Handles msiNewTaskCategory.Click
        AddTaskCategory()
    End Sub
#End Region
#Region "Main Tools Strip Buttons"
    Private Sub Home_Click(sender As System.Object, e As System.EventArgs) Handles tsbHome.Click, msiHome.Click
        OpenForm(frmHome, Me)
    End Sub

    Private Sub Organize_Click(sender As System.Object, e As System.EventArgs) Handles tsbOrganize.Click, msiOrganize.Click, msiStartOrganizing.Click
        OpenForm(frmOrganize, Me)
        ' The tab is set after OpenForm, so it is chosen on the form just opened. The Setup
        ' handler opens the same form but selects tpQuick instead.
        frmOrganize.TabControl1.SelectedTab = frmOrganize.tpSections
    End Sub

    Private Sub ImportTasks_Click(sender As System.Object, e As System.EventArgs) Handles tsbImportTasks.Click, msiOrganizeImportTasks.Click, msiToolsImportTasks.Click
        OpenForm(frmImportTasks, Me)
    End Sub

    Private Sub ExportTasks_Click(sender As System.Object, e As System.EventArgs) Handles tsbExportTasks.Click, msiOrganizeExportTasks.Click, msiToolsExportTasks.Click
        OpenForm(frmExportTasks, Me)
    End Sub
#End Region

    Private Sub msiTutorial_Click(sender As System.Object, e As System.EventArgs) Handles tsbTutorial.Click, msiTutorial.Click
        OpenForm(frmTutorial, Me)
    End Sub

    Private Sub msiSetup_Click(sender As System.Object, e As System.EventArgs) Handles msiSetup.Click
        OpenForm(frmOrganize, Me)
        ' This differs from Organize_Click only in the tab it selects.
        frmOrganize.TabControl1.SelectedTab = frmOrganize.tpQuick

    End Sub

    
    ''' <summary>
    ''' Opens the same form as the Tutorial button, from a separate menu entry.
    ''' </summary>
    Private Sub msiReviewTutorial_Click(sender As System.Object, e As System.EventArgs) Handles msiReviewTutorial.Click
        OpenForm(frmTutorial, Me)
    End Sub

End Class
