' Shows tasks waiting for plan-date approval in a grid and lets the user approve a date picked
' from a list, change task state, edit, preview or print. LoadData is the central refresh: it
' fills the Tasks table through FillApprovePlanDates using the two summary check boxes as filters,
' restores the selected task, then refreshes the check box counts. Tag acts as a reload flag that
' LoadData clears, so Activated, MouseMove and button handlers refill only after it has been
' raised again. Grid edits are written back through UpdateTasksTable before any edit or info form
' opens.
Imports System.Data.SqlServerCe

Public Class frmApproveTasksPlanDates
    ''' <summary>
    ''' Row counter passed to CancelDeleteDataGridRows on each row of a user delete and decremented
    ''' once per row afterwards.
    ''' </summary>
    Private iRowsToDelete As Short

    Private Sub UpdateForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, dgvTasks.MouseMove
        ' Tag is an Object used as a Boolean flag, so this reloads only while it holds True;
        ' LoadData resets it to False.
        If Tag Then LoadData()
    End Sub

    Private Sub TaskApprovePlanDate_Click(ByVal sender As Object, ByVal e As EventArgs) _
            Handles lbxDates.DoubleClick, btnTaskApprovePlanDate.Click
        ' A double click on empty list space leaves SelectedIndex at -1, so nothing is approved.
        If lbxDates.SelectedIndex < 0 Then Return
        ' The table is saved and other forms refreshed only when the helper reports a change, but
        ' the counts are reloaded either way.
        If ApprovePlanDatesDataGridTasks(dgvTasks, TasksBindingSource, lbxDates.SelectedValue) Then
            UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
            UpdateForms()
        End If
        LoadListSummaryCounts()
    End Sub


    Private Sub frmApproveTasksPlanDates_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Set password setting
        TblNumbersTableAdapter.Connection.ConnectionString &= ";Pwd='<DB_PASSWORD>'"
        ' The table is filled before LoadData and LoadForm so that controls bound to tblNumbers
        ' have rows when the form first shows.
        TblNumbersTableAdapter.FillByDays(Me.TaskDBDataSet.tblNumbers, 7)
        LoadData()
        LoadForm(Me)
        ' Marks the organizer links that lead here as visited once this form has loaded.
        frmOrganize.lnkSectionPreparation.LinkVisited = True
        frmOrganize.lnkPreparationApprove.LinkVisited = True
    End Sub


    Private Sub frmApproveTasksPlanDates_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub

    Private Sub chkSummaryTasks_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkSummaryTasksLeft.CheckedChanged, chkSummaryTasksOrganized.CheckedChanged
        LoadData()
    End Sub

    Private Sub dgvTasks_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles dgvTasks.Sorted
        ' Scrolls back to the current cell, since sorting can move it out of view.
        dgvTasks.FirstDisplayedCell = dgvTasks.CurrentCell
        ' Copies the grid sort onto the binding source so later refills keep the order; a
        ' descending sort on a column bound to TaskTtl becomes "TaskTtl DESC".
        TasksBindingSource.Sort = dgvTasks.SortedColumn.DataPropertyName
        If dgvTasks.SortOrder = SortOrder.Descending Then TasksBindingSource.Sort &= " DESC"
    End Sub

    Private Sub dgvTasks_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles dgvTasks.CurrentCellChanged
        Try
            ' With row index 4 and 11 grid rows including the new-row placeholder, this shows
            ' "Current Tasks (5/10)"; when CurrentRow is Nothing the Catch drops the counter.
            lblGridTasks.Text = "Current Tasks (" & (dgvTasks.CurrentRow.Index + 1) & "/" & _
                (dgvTasks.Rows.Count - (If(dgvTasks.AllowUserToAddRows, 1, 0))) & ")"
        Catch ex As Exception
            lblGridTasks.Text = "Current Tasks"
        End Try
    End Sub

    Private Sub dgvTasks_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.DoubleClick
        ' Pending grid edits are saved and the edit and info forms refilled before the edit opens,
        ' so they work on the same rows.
        UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
        LoadEditInfoForms()
        EditTask(TasksBindingSource, TasksTableAdapter)
    End Sub

    Private Sub dgvTasks_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) _
            Handles dgvTasks.DataError
        DisplayDataGridErrorMessage(e.Exception, "Task")
    End Sub

    Private Sub dgvTasks_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) _
            Handles dgvTasks.CellFormatting
        DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, sender, dgcTaskTtl.Name)
        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskPlanDate.Name, e.CellStyle)
        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskPlanDateAprvd.Name, e.CellStyle)
    End Sub

    Private Sub dgvTasks_CellValidating(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs) _
            Handles dgvTasks.CellValidating
        ValidateTaskDataGridViewCell(TasksBindingSource, sender, e)
    End Sub

    Private Sub dgvTasks_CellValidated(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) _
            Handles dgvTasks.CellValidated
        ' Clears the row error that ValidateTaskDataGridViewCell may have set once the cell passes
        ' validation.
        sender.Rows(e.RowIndex).ErrorText = ""
    End Sub
    Private Sub dgvTasks_UserDeletingRow(ByVal sender As Object, ByVal e As DataGridViewRowCancelEventArgs) _
        Handles dgvTasks.UserDeletingRow
        e.Cancel = CancelDeleteDataGridRows(iRowsToDelete, dgvTasks, "tasks")
        iRowsToDelete -= 1
    End Sub

    Private Sub dgvTasks_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles dgvTasks.CurrentCellDirtyStateChanged
        'Original event because "CheckBoxCell" is only validated when cell is dirty, which is only right before other validations
        If Not dgvTasks.IsCurrentCellDirty Then _
        UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
    End Sub

    Private Sub dgvTasks_ColumnHeaderMouseClick(ByVal sender As Object,
                                                ByVal e As DataGridViewCellMouseEventArgs) Handles dgvTasks.ColumnHeaderMouseClick
        ' Stops automatic sizing of the clicked column so its width stays fixed after the sort;
        ' ResizeEnd and LoadData can still resize displayed cells once.
        dgvTasks.Columns(e.ColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
    End Sub

    Private Sub dgvTasks_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dgvTasks.MouseDown
        Dim rowIndex As Integer = dgvTasks.HitTest(e.X, e.Y).RowIndex
        ' Moves the current cell to the row under the mouse while keeping the same column, so a
        ' right click acts on the row the user pointed at.
        If rowIndex >= 0 Then dgvTasks.CurrentCell = dgvTasks(dgvTasks.CurrentCell.ColumnIndex, rowIndex)
    End Sub

    Private Sub csTasks_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) _
            Handles csiTaskExcel.DropDownItemClicked, csTasks.ItemClicked, ToolStripMenuItem3.DropDownItemClicked
        ' Only Info and Edit need the data saved and the edit and info forms refilled before the
        ' helper opens them.
        If (e.ClickedItem.Name = "csiTaskInfo") Or (e.ClickedItem.Name = "csiTaskEdit") Then
            UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
            LoadEditInfoForms()
        End If
        ClickTaskContextMenuButton(e.ClickedItem, dgvTasks, TasksTableAdapter)
        LoadListSummaryCounts()
        If Tag Then LoadData()
    End Sub

    Private Sub csiTaskPreview_Click(ByVal sender As Object, ByVal e As EventArgs) Handles csiTaskPreview.Click
        PreviewListTasks(dgvTasks, TasksTableAdapter, Text)
    End Sub

    Private Sub csiTaskPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles csiTaskPrint.Click
        PrintListTasks(dgvTasks, TasksTableAdapter, Text)
    End Sub

    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles btnTaskComplete.Click,
            btnTaskRemovePlanDate.Click, btnTaskInactive.Click
        ' The clicked button is passed as the item, so the helper tells these actions apart by the
        ' sender.
        ClickTaskContextMenuButton(sender, dgvTasks, TasksTableAdapter)
        LoadListSummaryCounts()
        If Tag Then LoadData()
    End Sub

    Public Sub LoadData()
        ' A column index of -1 together with a TaskID of 0 means nothing is restored after the
        ' refill.
        Dim iColIndex As Integer = -1
        Tag = False
        Dim iTaskID As Int64
        If dgvTasks.CurrentCell IsNot Nothing Then
            Dim drvTask As DataRowView = TasksBindingSource.Current
            Dim rowTask As TaskDBDataSet.TasksRow = drvTask.Row
            iTaskID = rowTask.TaskID
            iColIndex = dgvTasks.CurrentCell.ColumnIndex
        End If
        'Set password setting
        If Not TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then TasksTableAdapter.Connection.ConnectionString &= ";Pwd='<DB_PASSWORD>'"
        ' The two check boxes choose which approval subsets the grid shows.
        TasksTableAdapter.FillApprovePlanDates(TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, _
                                               chkSummaryTasksOrganized.Checked)
        If iTaskID > 0 And iColIndex >= 0 Then
            ' Find returns -1 when the remembered task is no longer among the loaded rows, for
            ' example after it was approved, and then the selection is left as the refill set it.
            If TasksBindingSource.Find("TaskID", iTaskID) >= 0 Then _
                dgvTasks.CurrentCell = dgvTasks(iColIndex, _
                TasksBindingSource.Find("TaskID", iTaskID))
        End If
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
        LoadListSummaryCounts()
    End Sub

    Private Sub LoadListSummaryCounts()
        Try
            ' Each count runs its own query, with the flags set to match one check box at a time,
            ' so the labels ignore the current filter.
            chkSummaryTasksLeft.Text = TasksTableAdapter.GetDataApprovePlanDates(True, False).Count & " tasks left"
            chkSummaryTasksOrganized.Text = _
                TasksTableAdapter.GetDataApprovePlanDates(False, True).Count & " tasks organized"
            chkSummaryTasksLeft.Visible = True
            chkSummaryTasksOrganized.Visible = True
        Catch ex As Exception
            ' If either query throws, both check boxes are hidden rather than left showing stale
            ' counts.
            chkSummaryTasksLeft.Visible = False
            chkSummaryTasksOrganized.Visible = False
        End Try
    End Sub

    Private Sub LoadEditInfoForms()
        ' The edit form's table gets the same filter as this grid so its rows match the task being
        ' edited.
        With frmEditTask
            'Set password setting
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then .TasksTableAdapter.Connection.ConnectionString &= ";Pwd='<DB_PASSWORD>'"
            .TasksTableAdapter.FillApprovePlanDates(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, _
                                                    chkSummaryTasksOrganized.Checked)
        End With
        ' The info form is filled the same way as the edit form, so either one can open on the
        ' current task.
        With frmInfoTask
            'Set password setting
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then .TasksTableAdapter.Connection.ConnectionString &= ";Pwd='<DB_PASSWORD>'"
            .TasksTableAdapter.FillApprovePlanDates(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, _
                                                    chkSummaryTasksOrganized.Checked)
        End With
    End Sub
End Class
