''' <summary>
''' Opens the add, edit and info dialogs for tasks and task categories. Before an edit or info
''' dialog shows modally, the adapter's select command text and the BindingSource filter, sort and
''' position are copied from the caller's binding. The dialog therefore loads the same query and
''' lands on the row selected in the calling grid. With no current row, a message is shown instead.
''' PushBoundControls moves values between a form's bound controls and the binding's current row in
''' either direction.
''' </summary>
Module mdlEditForms

#Region " Open Add Forms "
    Public Sub AddTask()
        ' The record is set up before ShowDialog, which blocks until the modal form closes.
        frmEditTask.AddRecord()
        frmEditTask.ShowDialog()
    End Sub

    Public Sub AddTaskForProject(ByVal sPrjctID)

    End Sub

    Public Sub AddTaskForGoal()

    End Sub

    Public Sub AddTaskForArea()

    End Sub

    Public Sub AddTaskForResponsibility()

    End Sub

    Public Sub AddTaskCategory()
        frmEditTaskCategory.ShowAdd()
    End Sub

#End Region

#Region " Open Edit Forms "
    Public Sub EditDataGridTaskCategory( _
              ByRef bsBindingSource As BindingSource, _
              ByVal dgvDataGridView As DataGridView, _
              ByVal taTableAdapter As TaskDBDataSetTableAdapters.tblCategoriesTasksTableAdapter)

        ' GetCtgryIDForTaskCategoryRow returns 0 when nothing is selected, and the check below
        ' treats that as no selection.
        Dim lCtgryID As Long = mdlCategoriesTasks.GetCtgryIDForTaskCategoryRow(bsBindingSource)
        Dim sFilter As String

        If lCtgryID > 0 Then
            ' The filter lists the CtgryID of every data row in the grid, so the edit form gets
            ' the grid's current row set along with its sort.
            sFilter = mdlCategoriesTasks.CreateTaskCategoryFilter(dgvDataGridView, taTableAdapter)

            DraroRel.frmEditTaskCategory.ShowEdit(lCtgryID, sFilter, bsBindingSource.Sort)
        Else
            MsgBox("Please select a task category to edit, and try again.", MsgBoxStyle.Critical, "Edit Task Category")
        End If
    End Sub

    Public Sub EditTaskCategory(ByRef bsBindingSource As BindingSource, _
                                ByVal taTableAdapter As TaskDBDataSetTableAdapters.tblCategoriesTasksTableAdapter)
        With DraroRel.frmEditTaskCategory
            If bsBindingSource.Position >= 0 Then
                ' The select command is copied only when it differs, so the edit form's adapter
                ' runs the same query as the caller's.
                If (.TblCategoriesTasksTableAdapter.Adapter.SelectCommand.CommandText <> taTableAdapter.Adapter.SelectCommand.CommandText) Then
                    .TblCategoriesTasksTableAdapter.Adapter.SelectCommand.CommandText = taTableAdapter.Adapter.SelectCommand.CommandText
                End If
                ' Filter and sort are set before Position so the index picks the same row as in
                ' the caller's grid; setting Position first could leave a different row current
                ' once filter and sort reorder the list.
                .TblCategoriesTasksBindingSource.Filter = bsBindingSource.Filter
                .TblCategoriesTasksBindingSource.Sort = bsBindingSource.Sort
                .TblCategoriesTasksBindingSource.Position = bsBindingSource.Position
                .ShowDialog()
            Else
                MsgBox("Please select a task category to edit, and try again.", MsgBoxStyle.Critical, "Edit Task Category")
            End If
        End With
    End Sub

    Public Sub EditTask(ByRef bsBindingSource As BindingSource, _
                        ByVal taTableAdapter As TaskDBDataSetTableAdapters.TasksTableAdapter)
        With DraroRel.frmEditTask
            If bsBindingSource.Position >= 0 Then
                'frmEditTask and frmInfoTask command text are different from the current selection when filter/sort has changed.
                If (DraroRel.frmEditTask.TasksTableAdapter.Adapter.SelectCommand.CommandText <> taTableAdapter.Adapter.SelectCommand.CommandText) Then
                    DraroRel.frmEditTask.TasksTableAdapter.Adapter.SelectCommand.CommandText = taTableAdapter.Adapter.SelectCommand.CommandText
                End If

                ' The info form's adapter is synced too, so both task dialogs keep the caller's
                ' query after its filter or sort changes.
                If (DraroRel.frmInfoTask.TasksTableAdapter.Adapter.SelectCommand.CommandText <> taTableAdapter.Adapter.SelectCommand.CommandText) Then
                    DraroRel.frmInfoTask.TasksTableAdapter.Adapter.SelectCommand.CommandText = taTableAdapter.Adapter.SelectCommand.CommandText
                End If

                ' Filter and sort come before Position so the index points at the same row as
                ' in the caller's grid.
                .TasksBindingSource.Filter = bsBindingSource.Filter
                .TasksBindingSource.Sort = bsBindingSource.Sort
                .TasksBindingSource.Position = bsBindingSource.Position
                .ShowDialog()
            Else
                MsgBox("Please select a task to edit, and try again.", MsgBoxStyle.Critical, "Edit Task")
            End If
        End With
    End Sub

#End Region

#Region " Open Info Forms "
    Public Sub InfoTask(ByRef bsBindingSource As BindingSource, _
                        ByVal taTableAdapter As TaskDBDataSetTableAdapters.TasksTableAdapter)
        With DraroRel.frmInfoTask
            If bsBindingSource.Position >= 0 Then
                'frmEditTask and frmInfoTask command text are different from the current selection when filter/sort has changed.
                If (DraroRel.frmEditTask.TasksTableAdapter.Adapter.SelectCommand.CommandText <> taTableAdapter.Adapter.SelectCommand.CommandText) Then
                    DraroRel.frmEditTask.TasksTableAdapter.Adapter.SelectCommand.CommandText = taTableAdapter.Adapter.SelectCommand.CommandText
                End If

                If (DraroRel.frmInfoTask.TasksTableAdapter.Adapter.SelectCommand.CommandText <> taTableAdapter.Adapter.SelectCommand.CommandText) Then
                    DraroRel.frmInfoTask.TasksTableAdapter.Adapter.SelectCommand.CommandText = taTableAdapter.Adapter.SelectCommand.CommandText
                End If

                ' Same order as in EditTask: filter and sort first, then Position.
                .TasksBindingSource.Filter = bsBindingSource.Filter
                .TasksBindingSource.Sort = bsBindingSource.Sort
                .TasksBindingSource.Position = bsBindingSource.Position
                .ShowDialog()
            Else
                MsgBox("Please select a task to view info for, and try again.", MsgBoxStyle.Critical, "Task Info")
            End If
        End With
    End Sub
#End Region

#Region " Bound Controls "
    ''' <summary>
    ''' Writes every control bound to the binding source into its current row, as .NET's EndEdit
    ''' does before a save, or with bRead shows the row in them again, as its ResetCurrentItem
    ''' does. Mono's do neither; there only a control's own validation writes its value.
    ''' </summary>
    Public Sub PushBoundControls(ByVal frm As Form, ByVal bsBindingSource As BindingSource, Optional ByVal bRead As Boolean = False)
        ' BindingContext returns this form's manager for the binding source, so only bindings made
        ' through this form for that source are read or written.
        For Each bBinding As Binding In frm.BindingContext(bsBindingSource).Bindings
            If bRead Then bBinding.ReadValue() Else bBinding.WriteValue()
        Next
    End Sub
#End Region

End Module
