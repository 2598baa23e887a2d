''' <summary>
''' Shows tasks in a grid filled by FillAdvancePlanDates, filtered by two summary checkboxes, and
''' lets the user move their plan dates to a date picked from lbxDates. LoadData is the central
''' refresh: it remembers the current task and column, refills the table, restores that position and
''' recomputes the checkbox counts. Tag works as a reload flag: LoadData clears it, and activation,
''' mouse movement over the grid and the action buttons reload only while it is true. Cell commits
''' are written back through UpdateTasksTable, and the edit and info forms are refilled with the
''' same filter before they open.
''' </summary>
Public Class frmAdvanceTasksPlanDates
    Private iRowsToDelete As Short

    Private Sub UpdateForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, dgvTasks.MouseMove
        If Tag Then LoadData()
    End Sub

    Private Sub TaskAdvancePlanDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTaskAdvancePlanDate.Click, lbxDates.DoubleClick
        If lbxDates.SelectedIndex >= 0 Then
            ' In a single-line If every colon-separated statement belongs to Then, so saving and
            ' UpdateForms run only when the advance helper returns True; the counts below refresh
            ' either way.
            If AdvancePlanDatesDataGridTasks(dgvTasks, TasksBindingSource, CDate(lbxDates.SelectedValue)) Then UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet) : UpdateForms()
            LoadListSummaryCounts()
        End If
    End Sub

    Private Sub frmAdvanceTasksPlanDates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Unlike LoadData, this appends the password segment without checking, so it relies on
        ' running only once per form load.
        TblNumbersTableAdapter.Connection.ConnectionString += ";Pwd='YOUR_DB_PASSWORD'"
        TblNumbersTableAdapter.FillByDays(TaskDBDataSet.tblNumbers, 7)
        LoadData()
        LoadForm(Me)
        With frmOrganize
            .lnkSectionCompletion.LinkVisited = True
            .lnkCompletionAdvance.LinkVisited = True
        End With
    End Sub

    Private Sub frmAdvanceTasksPlanDates_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub

    Private Sub chkSummaryTasks_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSummaryTasksLeft.CheckedChanged, chkSummaryTasksOrganized.CheckedChanged
        LoadData()
    End Sub

    Private Sub dgvTasks_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.Sorted
        dgvTasks.FirstDisplayedCell = dgvTasks.CurrentCell
        TasksBindingSource.Sort = dgvTasks.SortedColumn.DataPropertyName
        If dgvTasks.SortOrder = SortOrder.Descending Then TasksBindingSource.Sort += " DESC"
    End Sub

    Private Sub dgvTasks_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellChanged
        ' CInt(True) is -1 in VB, so when the grid shows its new-row placeholder it is left out of
        ' the total: 10 rows including the placeholder display as "x/9". With no current row,
        ' CurrentRow is Nothing and the catch falls back to the plain label.
        Try : lblGridTasks.Text = "Current Tasks (" & dgvTasks.CurrentRow.Index + 1 & "/" & dgvTasks.Rows.Count + CInt(dgvTasks.AllowUserToAddRows) & ")"
        Catch eX As Exception : lblGridTasks.Text = "Current Tasks"
        End Try
    End Sub

    Private Sub dgvTasks_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvTasks.DoubleClick
        ' Pending grid edits are saved and the edit forms refilled first, so EditTask works on the
        ' same rows this grid shows.
        UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet) : LoadEditInfoForms() : EditTask(TasksBindingSource, TasksTableAdapter)
    End Sub

    Private Sub dgvTasks_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvTasks.DataError
        DisplayDataGridErrorMessage(e.Exception, "Task")
    End Sub

    Private Sub dgvTasks_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvTasks.CellFormatting
        DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, sender, dgcTaskTtl.Name)
        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskPlanDate.Name, e.CellStyle)
        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskDueDate.Name, e.CellStyle)
    End Sub

    Private Sub dgvTasks_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvTasks.CellValidating
        ValidateTaskDataGridViewCell(TasksBindingSource, sender, e)
    End Sub

    Private Sub dgvTasks_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTasks.CellValidated
        ' sender is an Object, so this is a late-bound call on the grid that raised the event.
        sender.Rows(e.RowIndex).ErrorText = ""
    End Sub

    Private Sub dgvTasks_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvTasks.UserDeletingRow
        ' The counter drops once per row the user deletes, so its value is shared across the
        ' events of one multi-row delete.
        e.Cancel = CancelDeleteDataGridRows(iRowsToDelete, dgvTasks, "tasks")
        iRowsToDelete -= 1
    End Sub

    Private Sub dgvTasks_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellDirtyStateChanged
        ' The dirty state also changes when an edit is committed; only that clean transition
        ' saves, not the start of typing.
        If Not dgvTasks.IsCurrentCellDirty Then UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
    End Sub

    Private Sub dgvTasks_ColumnHeaderMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvTasks.ColumnHeaderMouseClick
        ' Clicking a header stops auto-sizing for that column so its width stays fixed from then
        ' on.
        dgvTasks.Columns(e.ColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
    End Sub

    Private Sub dgvTasks_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvTasks.MouseDown
        Dim iRow As Integer = dgvTasks.HitTest(e.X, e.Y).RowIndex
        ' HitTest gives -1 for headers and empty space, which leave the selection alone; otherwise
        ' the clicked row becomes current in the same column, so the context menu acts on it.
        If iRow >= 0 Then dgvTasks.CurrentCell = dgvTasks(dgvTasks.CurrentCell.ColumnIndex, iRow)
    End Sub

    Private Sub csTasks_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles csTasks.ItemClicked, csiTaskExcel.DropDownItemClicked, ToolStripMenuItem3.DropDownItemClicked
        Select Case e.ClickedItem.Name
            ' Info and edit need saved data and refreshed edit forms before the shared dispatcher
            ' below opens them.
            Case "csiTaskInfo", "csiTaskEdit" : UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet) : LoadEditInfoForms()
        End Select
        ClickTaskContextMenuButton(e.ClickedItem, dgvTasks, TasksTableAdapter)
        LoadListSummaryCounts()
        If Tag Then LoadData()
    End Sub

    Private Sub csiTaskPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles csiTaskPreview.Click
        PreviewListTasks(dgvTasks, TasksTableAdapter, Text)
    End Sub

    Private Sub csiTaskPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles csiTaskPrint.Click
        PrintListTasks(dgvTasks, TasksTableAdapter, Text)
    End Sub

    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTaskComplete.Click, btnTaskRemoveDates.Click, btnTaskInactive.Click
        ClickTaskContextMenuButton(sender, dgvTasks, TasksTableAdapter)
        LoadListSummaryCounts()
        If Tag Then LoadData()
    End Sub

#Region "Load Information"

    Sub LoadData()
        Dim lCategoryID As Long, iCurColIndex As Integer = -1, drData As TaskDBDataSet.TasksRow
        ' Clearing the flag first keeps the Activated and MouseMove handlers from reloading again
        ' until something sets Tag back to true.
        Tag = False

        If dgvTasks.CurrentCell IsNot Nothing Then
            ' The current task is read through the binding source, not the grid row, so it stays
            ' correct while the grid is sorted.
            drData = CType(CType(TasksBindingSource.Current, DataRowView).Row, TaskDBDataSet.TasksRow)
            lCategoryID = drData.TaskID
            iCurColIndex = dgvTasks.CurrentCell.ColumnIndex
        End If

        ' The check keeps the password segment from being appended again on each reload.
        If Not TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then TasksTableAdapter.Connection.ConnectionString += ";Pwd='YOUR_DB_PASSWORD'"
        TasksTableAdapter.FillAdvancePlanDates(TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        ' Position is restored only if a task was selected; Find returns -1 when that task is no
        ' longer in the filtered results, and the grid then keeps its default position.
        If lCategoryID > 0 And iCurColIndex >= 0 Then
            If TasksBindingSource.Find("TaskID", lCategoryID) >= 0 Then _
                dgvTasks.CurrentCell = dgvTasks(iCurColIndex, TasksBindingSource.Find("TaskID", lCategoryID))
        End If

        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
        LoadListSummaryCounts()
    End Sub

    Private Sub LoadListSummaryCounts()
        Try
            ' Each count queries one category alone, with the other flag False, so the labels stay
            ' the same whichever boxes are checked.
            chkSummaryTasksLeft.Text = TasksTableAdapter.GetDataAdvancePlanDates(True, False).Count & " tasks left"
            chkSummaryTasksOrganized.Text = TasksTableAdapter.GetDataAdvancePlanDates(False, True).Count & " tasks organized"

            chkSummaryTasksLeft.Visible = True
            chkSummaryTasksOrganized.Visible = True
        Catch ex As Exception
            chkSummaryTasksLeft.Visible = False
            chkSummaryTasksOrganized.Visible = False
        End Try
    End Sub

    ''' <summary>
    ''' The edit and info forms have their own adapters and datasets, so they are refilled with this
    ''' form's filter to hold the same task list.
    ''' </summary>
    Private Sub LoadEditInfoForms()
        With frmEditTask
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then .TasksTableAdapter.Connection.ConnectionString += ";Pwd='YOUR_DB_PASSWORD'"
            .TasksTableAdapter.FillAdvancePlanDates(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        End With
        With frmInfoTask
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then .TasksTableAdapter.Connection.ConnectionString += ";Pwd='YOUR_DB_PASSWORD'"
            .TasksTableAdapter.FillAdvancePlanDates(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        End With
    End Sub

#End Region

End Class
