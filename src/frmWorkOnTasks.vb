Public Class frmWorkOnTasks

    Dim iRowsToDelete As Int16

#Region " LOAD FORMS "

    Private Sub UpdateForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, dgvTasks.MouseMove
        ' Tag works as a reload flag. The form reloads on activation or mouse movement only after
        ' something sets it to True, and LoadData clears it again. Under Mono a maximized MDI
        ' child is activated before its Load, while the designer's Tag is still "".
        If True.Equals(Me.Tag) Then Me.LoadData()
    End Sub

    Private Sub frmWorkOnTasks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        HoldListChangesWhileEditing(dgvTasks)
        LoadData()
        LoadForm(Me)
    End Sub

    Private Sub frmWorkOnTasks_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub

#End Region

#Region " DATA GRID EVENTS "

    Private Sub dgvTasks_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvTasks.DataError
        DisplayDataGridErrorMessage(e.Exception, "Task")
    End Sub

    Private Sub dgvTasks_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.DoubleClick
        UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
        LoadEditInfoForms()
        ' Pending grid changes are saved and the edit and info forms refilled before editing
        ' starts, so they show the same data.
        EditTask(TasksBindingSource, TasksTableAdapter)
    End Sub

    Private Sub dgvTasks_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvTasks.UserDeletingRow
        e.Cancel = CancelDeleteDataGridRows(iRowsToDelete, dgvTasks, "tasks")
        ' The grid raises this once per row in a multi-row delete, so the counter drops by one per
        ' row.
        iRowsToDelete -= 1
    End Sub

    Private Sub dgvTasks_CurrentCellChanged(sender As Object, e As System.EventArgs) Handles dgvTasks.CurrentCellChanged
        Try
            ' CInt(True) is -1 in VB, so the new-row placeholder is left out of the total: with 5
            ' grid rows and AllowUserToAddRows on, the label reads "/4". With no current row the
            ' exception path shows the bare title.
            lblGridTasks.Text = "Current Tasks (" & dgvTasks.CurrentRow.Index + 1 & "/" & dgvTasks.Rows.Count + CInt(dgvTasks.AllowUserToAddRows) & ")"
        Catch ex As Exception
            lblGridTasks.Text = "Current Tasks"
        End Try
    End Sub

    Private Sub dgvTasks_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles dgvTasks.MouseDown
        Dim hti As DataGridView.HitTestInfo = dgvTasks.HitTest(e.X, e.Y)
        Dim i As Integer = hti.RowIndex

        If i >= 0 Then
            ' The current column is kept and only the row changes, so the context menu acts on the
            ' row under the pointer.
            dgvTasks.CurrentCell = dgvTasks(dgvTasks.CurrentCell.ColumnIndex, i)
        End If
    End Sub

    Private Sub dgvTasks_Sorted(sender As Object, e As System.EventArgs) Handles dgvTasks.Sorted
        dgvTasks.FirstDisplayedCell = dgvTasks.CurrentCell
        ' The grid's sort is copied into the binding source so a refill keeps the user's order.
        ' Sorting Title descending gives "Ttl DESC" in place of the designer's default sort.
        TasksBindingSource.Sort = dgvTasks.SortedColumn.DataPropertyName
        If dgvTasks.SortOrder = SortOrder.Descending Then TasksBindingSource.Sort &= " DESC"
    End Sub

    Private Sub dgvTasks_ColumnHeaderMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvTasks.ColumnHeaderMouseClick
        dgvTasks.Columns(e.ColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
    End Sub

    Private Sub dgvTasks_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvTasks.CellFormatting

        DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, sender, dgcTaskTtl.Name)

        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskPlanDate.Name, e.CellStyle)

        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskDueDate.Name, e.CellStyle)

        ' The Done column is hidden, and hidden cells are never formatted, so the title's cell
        ' passes on its row's Done value.
        If e.ColumnIndex = dgcTaskTtl.Index Then StrikeoutDoneDataGridItems(dgcTaskDone.Index, dgvTasks(dgcTaskDone.Index, e.RowIndex).Value, sender, e.RowIndex)

    End Sub

#End Region

#Region " VALIDATE DATA "

    Private Sub dgvTasks_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvTasks.CellValidating

        ValidateTaskDataGridViewCell(TasksBindingSource, sender, e)

    End Sub

    Private Sub dgvTasks_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTasks.CellValidated

        ' clear out the error text so that the red triangle is gone
        sender.Rows(e.RowIndex).ErrorText = ""

    End Sub

#End Region

#Region " DATA GRID CHANGES "

    Private Sub dgvTasks_CurrentCellDirtyStateChanged(sender As Object, e As System.EventArgs) Handles dgvTasks.CurrentCellDirtyStateChanged, dgvTasks.CellEndEdit
        ' Saving waits until the edit is committed, so a checkbox change is stored once instead of
        ' while the cell is still dirty.
        If Not dgvTasks.IsCurrentCellDirty Then
            UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
            LoadListSummaryCounts()
        End If
    End Sub

    Private Sub chkSummaryTasks_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSummaryTasksLeft.CheckedChanged, chkSummaryTasksCompleted.CheckedChanged
        LoadData()
    End Sub

    Private Sub csTasks_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles csTasks.ItemClicked, csiTaskExcel.DropDownItemClicked, ToolStripMenuItem3.DropDownItemClicked

        ' update the data set to save any new data so that next time we load it has it
        If e.ClickedItem.Name = "csiTaskInfo" OrElse e.ClickedItem.Name = "csiTaskEdit" Then
            UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)

            ' load the edit and info forms so that they update when switch from them
            LoadEditInfoForms()
        End If

        ClickTaskContextMenuButton(e.ClickedItem, dgvTasks, TasksTableAdapter)

        LoadListSummaryCounts()
        ' The data is reloaded only if the menu action flagged the form for it.
        If Me.Tag Then Me.LoadData()

    End Sub

    Private Sub csiTaskPreview_Click(sender As Object, e As System.EventArgs) Handles csiTaskPreview.Click

        PreviewListTasks(dgvTasks, TasksTableAdapter, "Current Tasks to Complete")

    End Sub

    Private Sub csiTaskPrint_Click(sender As Object, e As System.EventArgs) Handles csiTaskPrint.Click

        PrintListTasks(dgvTasks, TasksTableAdapter, "Current Tasks to Complete")

    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTaskComplete.Click, btnTaskInProgress.Click, btnTaskAdd.Click

        ClickTaskContextMenuButton(sender, dgvTasks, TasksTableAdapter)

        LoadListSummaryCounts()
        If Me.Tag Then Me.LoadData()

    End Sub

    Private Sub btnTaskEdit_Click(sender As System.Object, e As System.EventArgs) Handles btnTaskEdit.Click

        ' update the data set to save any new data so that next time we load it has it
        UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)

        ' load the edit and info forms so that they update when switch from them
        LoadEditInfoForms()

        ClickTaskContextMenuButton(sender, dgvTasks, TasksTableAdapter)

        LoadListSummaryCounts()
        If Me.Tag Then Me.LoadData()

    End Sub

    Private Sub btnTaskAddMultiple_Click(sender As System.Object, e As System.EventArgs) Handles btnTaskAddMultiple.Click
        OpenForm(frmAddTasksUpcoming, frmMain)
    End Sub

    Private Sub btnTaskPreviewList_Click(sender As System.Object, e As System.EventArgs) Handles btnTaskPreviewList.Click
        PreviewListTasks(dgvTasks, TasksTableAdapter, Me.Text)
    End Sub

#End Region

    Public Sub LoadData()

        Dim rowTasksRow As TaskDBDataSet.TasksRow

        Dim taskID As Int64
        Dim columnIndex As Integer = -1

        ' The flag is cleared before the fill so the events that check it do not start another
        ' load while this one runs.
        Me.Tag = False

        ' The current task's ID and column are captured here so the same task can be reselected
        ' after the refill moves rows around.
        If Not dgvTasks.CurrentCell Is Nothing Then
            rowTasksRow = CType(CType(TasksBindingSource.Current, DataRowView).Row, TaskDBDataSet.TasksRow)
            taskID = rowTasksRow.TaskID
            columnIndex = dgvTasks.CurrentCell.ColumnIndex
        End If
        If Not TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then TasksTableAdapter.Connection.ConnectionString &= ";Pwd='<password>'"
        ' The two summary check boxes decide whether open tasks, completed tasks or both are
        ' loaded.
        Me.TasksTableAdapter.FillWorkOn(Me.TaskDBDataSet.Tasks, Me.chkSummaryTasksLeft.Checked, Me.chkSummaryTasksCompleted.Checked)

        ' A taskID of 0 means no row was captured, so the selection is left where the fill put it.
        If taskID > 0 And columnIndex >= 0 Then
            ' The task may no longer pass the filter, for example once it is completed and
            ' completed tasks are hidden. In that case it cannot be reselected.
            If TasksBindingSource.Find("TaskID", taskID) >= 0 Then
                dgvTasks.CurrentCell = dgvTasks(columnIndex, TasksBindingSource.Find("TaskID", taskID))
            End If
        End If

        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)

        ' gets the row highlighting working correctly on initial load
        dgvTasks_CurrentCellChanged(Nothing, Nothing)

        ' set the summary task counts
        LoadListSummaryCounts()

    End Sub

    ''' <summary>
    ''' Load the task summary with the counts of tasks
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadListSummaryCounts()
        ' get and display total tasks count
        Try
            ' These counts come from their own queries, so they do not depend on which boxes are
            ' checked. If either query fails, both boxes are hidden.
            Me.chkSummaryTasksLeft.Text = Me.TasksTableAdapter.GetDataWorkOn(True, False).Count & " tasks left"
            Me.chkSummaryTasksCompleted.Text = Me.TasksTableAdapter.GetDataWorkOn(False, True).Count & " tasks completed"
            Me.chkSummaryTasksLeft.Visible = True
            Me.chkSummaryTasksCompleted.Visible = True
        Catch ex As Exception
            Me.chkSummaryTasksLeft.Visible = False
            Me.chkSummaryTasksCompleted.Visible = False
        End Try

    End Sub

    ''' <summary>
    ''' Load the edit and info forms so that they update when switch from them
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadEditInfoForms()
        ' The edit and info forms are filled with this form's filter so their rows match the grid.
        With frmEditTask
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then .TasksTableAdapter.Connection.ConnectionString &= ";Pwd='<password>'"
            .TasksTableAdapter.FillWorkOn(.TaskDBDataSet.Tasks, Me.chkSummaryTasksLeft.Checked, Me.chkSummaryTasksCompleted.Checked)
        End With


        With frmInfoTask
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then .TasksTableAdapter.Connection.ConnectionString &= ";Pwd='<password>'"
            .TasksTableAdapter.FillWorkOn(.TaskDBDataSet.Tasks, Me.chkSummaryTasksLeft.Checked, Me.chkSummaryTasksCompleted.Checked)
        End With
    End Sub
End Class
