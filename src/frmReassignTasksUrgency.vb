Public Class frmReassignTasksUrgency
    Private Sub UpdateForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated, _
                dgvTasks.MouseMove
        ' Reloads only while Tag is True. LoadData resets it to False, so repeated Activated or
        ' MouseMove events do not refill the grid every time.
        If Me.Tag Then
            Call LoadData()
        End If
    End Sub

    Private Sub frmReassignTasksUrgency_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call LoadData()

        ' Load the form's settings
        Call LoadForm(Me)

        ' Mark the site map and right-most navigation link as visited
        '   (since this is the top-most place to link to)
        frmOrganize.lnkSectionPlanning.LinkVisited = True
        frmOrganize.lnkPlanningReassignUrgency.LinkVisited = True
    End Sub

    Private Sub frmReassignTasksUrgency_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        ' Resize the cells of the DataGridView when the form is resized
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub

    Private Sub chkSummaryTasks_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSummaryTasksLeft.CheckedChanged, chkSummaryTasksOrganized.CheckedChanged
        Call LoadData()
    End Sub

    Private Sub dgvTasks_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.DoubleClick
        ' Saves pending changes before the edit form reads the table.
        Call UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
        Call LoadEditInfoForms()

        ' Load the objective of the selected Task
        Call EditTask(TasksBindingSource, TasksTableAdapter)
    End Sub

    ''' <summary>
    ''' Replaces the multi-key designer sort with the clicked column, so later refills keep the
    ''' user's order.
    ''' </summary>
    Private Sub dgvTasks_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.Sorted
        'Set the focus of the cell to top most displayed cell
        dgvTasks.FirstDisplayedCell = dgvTasks.CurrentCell

        ' Save the column sort to the binding query 
        TasksBindingSource.Sort = dgvTasks.SortedColumn.DataPropertyName()

        ' Set it to sort descending if instructed
        If dgvTasks.SortOrder = SortOrder.Descending Then TasksBindingSource.Sort &= " DESC"
    End Sub

    ''' <summary>
    ''' CurrentRow is Nothing on an empty grid, and the exception falls back to the plain title.
    ''' CInt(True) is -1 in VB, so a new-row placeholder is not counted: 11 rows with AddRows on
    ''' shows "/10".
    ''' </summary>
    Private Sub dgvTasks_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellChanged
        Try
            ' Add the selected and total rows to the title
            lblGridTasks.Text = "Current Tasks (" & dgvTasks.CurrentRow.Index + 1 _
                & "/" & dgvTasks.Rows.Count + CInt(dgvTasks.AllowUserToAddRows) & ")"
        Catch ex As Exception
            lblGridTasks.Text = "Current Tasks"
        End Try
    End Sub

    Private Sub dgvTasks_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvTasks.DataError
        ' Inform the user that the data entered is invalid
        Call DisplayDataGridErrorMessage(e.Exception, "Task")
    End Sub

    Private Sub dgvTasks_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvTasks.CellFormatting
        Call DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value,  _
                                   sender, dgcTaskTtl.Name)

        Call TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskPlanDate.Name, e.CellStyle)
        Call TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskDueDate.Name, e.CellStyle)
    End Sub

    Private Sub dgvTasks_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvTasks.CellValidating
        Call ValidateTaskDataGridViewCell(TasksBindingSource, sender, e)
    End Sub

    Private Sub dgvTasks_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTasks.CellValidated
        ' Clears the row error once the cell passes validation.
        sender.Rows(e.RowIndex).ErrorText() = ""
    End Sub

    Private iRowsToDelete As Short
    ''' <summary>
    ''' The counter persists across the per-row events of one multi-row delete.
    ''' </summary>
    Private Sub dgvTasks_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvTasks.UserDeletingRow
        ' Prompt the user on whether the deleting operation should continue
        e.Cancel = CancelDeleteDataGridRows(iRowsToDelete, dgvTasks, "tasks")

        ' Subtract a row because one of the deleted rows will be displayed on its first run
        iRowsToDelete -= 1
    End Sub

    ''' <summary>
    ''' Saves only once the edit is committed, not on every keystroke that dirties the cell.
    ''' </summary>
    Private Sub dgvTasks_CurrentCellDirtyStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellDirtyStateChanged
        If Not dgvTasks.IsCurrentCellDirty Then
            Call UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
        End If
    End Sub

    Private Sub dgvTasks_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvTasks.ColumnHeaderMouseClick
        ' Stops this column from auto-sizing after a header click. Explicit AutoResizeColumns
        ' calls still resize it.
        dgvTasks.Columns(e.ColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
    End Sub

    Private Sub dgvTasks_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvTasks.MouseDown
        ' Check to see if the RowIndex should change based on the mouse's position
        Dim rowIndex As Integer = dgvTasks.HitTest(e.X, e.Y).RowIndex
        ' HitTest gives -1 over headers or empty space. Otherwise the current row moves under the
        ' cursor, so the context menu acts on the clicked row.
        If rowIndex >= 0 Then
            dgvTasks.CurrentCell = dgvTasks.Item(dgvTasks.CurrentCell.ColumnIndex, rowIndex)
        End If
    End Sub

    ''' <summary>
    ''' Also handles the Excel submenu, because its items raise DropDownItemClicked on csiTaskExcel
    ''' rather than ItemClicked on csTasks.
    ''' </summary>
    Private Sub csTasks_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles csTasks.ItemClicked, csiTaskExcel.DropDownItemClicked, ToolStripMenuItem3.DropDownItemClicked
        ' Make sure changes to the dataset/table are committed/updated before running the Info/Edit commands
        Select Case e.ClickedItem.Name
            ' Saves pending changes and refills the edit and info forms before
            ' ClickTaskContextMenuButton opens them.
            Case "csiTaskInfo", "csiTaskEdit"
                Call UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
                Call LoadEditInfoForms()
        End Select

        ' Handle all the ContextMenu options available for Tasks
        Call ClickTaskContextMenuButton(e.ClickedItem, dgvTasks, TasksTableAdapter)

        ' Load the proper amount of total and radio counts for each tab
        Call LoadListSummaryCounts()

        If Me.Tag Then
            Call LoadData()
        End If
    End Sub

    Private Sub csiTaskPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csiTaskPreview.Click
        Call PreviewListTasks(dgvTasks, TasksTableAdapter, Me.Text)
    End Sub

    Private Sub csiTaskPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csiTaskPrint.Click
        Call PrintListTasks(dgvTasks, TasksTableAdapter, Me.Text)
    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        btnTaskMid.Click, btnTaskLong.Click, btnTaskInactive.Click, btnTaskRepeat.Click, _
        btnTaskFocus.Click, btnTaskDueIndependent.Click, btnTaskShort.Click, btnTaskComplete.Click
        ' Handle the command of the current button pressed
        Call ClickTaskContextMenuButton(sender, dgvTasks, TasksTableAdapter)

        ' Load the proper amount of total and radio counts for each tab
        Call LoadListSummaryCounts()

        If Me.Tag Then
            Call LoadData()
        End If
    End Sub

    ''' <summary>
    ''' Remembers the current TaskID and column before refilling, because the refill rebuilds the
    ''' rows and old row indexes no longer match. Clearing Tag first keeps UpdateForm from starting
    ''' another reload.
    ''' </summary>
    Public Sub LoadData()
        Dim iCurrentColumn As Integer = -1    ' Tracks the column last selected by the user
        Me.Tag = False                        ' Stops the form from refreshing

        ' Store the current task and column
        Dim iTaskId As Long
        ' An empty grid has no current cell, so iTaskId stays 0 and no reselection is tried.
        If dgvTasks.CurrentCell IsNot Nothing Then
            Dim drvSelectedTask As TaskDBDataSet.TasksRow = _
                CType(TasksBindingSource.Current, DataRowView).Row
            iTaskId = drvSelectedTask.TaskID
            iCurrentColumn = dgvTasks.CurrentCell.ColumnIndex
        End If

        ' Set the password to the proper value
        If Not TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then _
            TasksTableAdapter.Connection.ConnectionString &= ";Pwd='YOUR_DB_PASSWORD'"

        ' Retrieve all the Tasks from the database
        TasksTableAdapter.FillReassignUrgency(Me.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, _
                                              chkSummaryTasksOrganized.Checked)

        ' Reselect the appropriate cell that was selected before this procedure was called
        If iTaskId > 0 And iCurrentColumn >= 0 Then
            ' Find returns -1 when the task is no longer in the filtered result, for example after
            ' it was just regrouped. The binding-source index is used as the grid row because the
            ' grid is bound to this same source.
            If TasksBindingSource.Find("TaskID", iTaskId) >= 0 Then
                dgvTasks.CurrentCell = dgvTasks(iCurrentColumn, _
                    TasksBindingSource.Find("TaskID", iTaskId))
            End If
        End If

        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)

        ' Load the proper amount of total and radio counts for each tab
        Call LoadListSummaryCounts()
    End Sub

    ''' <summary>
    ''' Counts come from separate queries, so they do not depend on the checkbox state: (True,
    ''' False) counts left and (False, True) counts organized. If either query fails, both
    ''' checkboxes are hidden.
    ''' </summary>
    Private Sub LoadListSummaryCounts()
        ' Set the name of the record sets for future reference
        Try
            chkSummaryTasksLeft.Text = TasksTableAdapter.GetDataReassignUrgency(True, False).Count & " tasks " & "left"
            chkSummaryTasksOrganized.Text = TasksTableAdapter.GetDataReassignUrgency(False, True).Count & " tasks " & "organized"

            ' Marks the tabs as visible for future reference
            chkSummaryTasksLeft.Visible = True
            chkSummaryTasksOrganized.Visible = True
        Catch ex As Exception
            ' Marks the tabs as invisible for future reference
            chkSummaryTasksLeft.Visible = False
            chkSummaryTasksOrganized.Visible = False
        End Try
    End Sub

    ''' <summary>
    ''' Refills the default edit and info form instances with the same filter flags as this grid.
    ''' </summary>
    Private Sub LoadEditInfoForms()
        ' Refresh the Edit and Info forms
        Dim frmEdit As frmEditTask = frmEditTask
        If Not frmEdit.TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then frmEdit.TasksTableAdapter.Connection.ConnectionString &= ";Pwd='YOUR_DB_PASSWORD'"
        frmEdit.TasksTableAdapter.FillReassignUrgency(frmEdit.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, _
                chkSummaryTasksOrganized.Checked)
        frmEdit = Nothing

        Dim frmInfo As frmInfoTask = frmInfoTask
        If Not frmInfo.TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then frmInfo.TasksTableAdapter.Connection.ConnectionString &= ";Pwd='YOUR_DB_PASSWORD'"
        frmInfo.TasksTableAdapter.FillReassignUrgency(frmInfo.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, _
                chkSummaryTasksOrganized.Checked)
        frmInfo = Nothing
    End Sub


End Class
