Imports System.Data.SqlServerCe

Public Class frmAssignTasksUrgency

    ''' <summary>
    ''' Shared across the UserDeletingRow calls of one multi-row delete and passed by reference to
    ''' the confirmation helper.
    ''' </summary>
    Private iRowsToDelete As Short

    Private Sub UpdateForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated, dgvTasks.MouseMove
        ' Reloads only when Tag has been set True. LoadData sets it back to False, so each request
        ' causes one reload even though Activated and grid mouse moves fire often.
        If Tag Then LoadData()
    End Sub

    ' Load form defaults
    Private Sub frmAssignTasksUrgency_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load form data defaults.
        LoadData()

        ' Load form's field settings
        LoadForm(Me)

        ' Give user indication that they have been to this page
        frmOrganize.lnkPlanningAssignUrgency.LinkVisited = True
    End Sub

    ' Size and position the data grid
    Private Sub frmAssignTasksUrgency_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ResizeEnd
        Me.dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub

    Private Sub chkSummaryTasks_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSummaryTasksLeft.CheckedChanged, chkSummaryTasksOrganized.CheckedChanged
        LoadData()
    End Sub

#Region "dgvTasks Event Procedures"
    ' Double Click
    Private Sub dgvTasks_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.DoubleClick
        ' Save any recent changes
        UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)

        ' Load all other info forms
        LoadEditInfoForms()

        ' Edit task
        EditTask(TasksBindingSource, TasksTableAdapter)

    End Sub

    ' After sorting is complete go to the top of the page.
    Private Sub dgvTasks_Sorted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvTasks.Sorted
        dgvTasks.FirstDisplayedCell = dgvTasks.CurrentCell
        ' Replaces the designer's multi-key sort with the clicked column alone.
        Me.TasksBindingSource.Sort = dgvTasks.SortedColumn.DataPropertyName

        ' One could argue that a null test is unnecessary.  
        ' Nulls always sort low, so if descended, go from the highest non-null value to the null values.
        ' If ascending, nulls will sort lowest, so you start with them.
        If dgvTasks.SortOrder = SortOrder.Descending Then
            ' DataView sort syntax takes the direction after the column name.
            Me.TasksBindingSource.Sort &= " DESC"
        End If
    End Sub

    ' Update the row counter
    Private Sub dgvTasks_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellChanged
        ' Errors occur when clicking in dgv on forms with no data
        Try : lblGridTasks.Text = "Current Tasks (" & dgvTasks.CurrentRow.Index + 1 & "/" & dgvTasks.Rows.Count + CInt(dgvTasks.AllowUserToAddRows) & ")"
        Catch ex As Exception : lblGridTasks.Text = "Current Tasks" : End Try
    End Sub

    ' Data Error
    Private Sub dgvTasks_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvTasks.DataError
        DisplayDataGridErrorMessage(e.Exception, "Task")
    End Sub

    ' Cell Formatting
    Private Sub dgvTasks_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvTasks.CellFormatting
        ' Display tooltips for cell values too long to fully show
        DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, sender, Me.dgcTaskTtl.Name)
        ' Display the dates in red if past due
        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, Me.dgcTaskPlanDate.Name, e.CellStyle)
        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, Me.dgcTaskDueDate.Name, e.CellStyle)
    End Sub

    ' Cell Validating
    Private Sub dgvTasks_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvTasks.CellValidating
        ValidateTaskDataGridViewCell(Me.TasksBindingSource, sender, e)
    End Sub

    ' Clear error text
    Private Sub dgvTasks_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTasks.CellValidated
        ' Clear the row error in case the user presses ESC.   
        sender.Rows(e.RowIndex).ErrorText = ""
    End Sub

    ' User deletes a row
    Private Sub dgvTasks_UserDeletingRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvTasks.UserDeletingRow
        ' User can cancel row deletion and the program confirms when they try to delete
        e.Cancel = CancelDeleteDataGridRows(iRowsToDelete, dgvTasks, "tasks")
        ' Counted down once per row so the remaining rows of the same delete are tracked.
        iRowsToDelete -= 1
    End Sub

    ' Save any recent changes
    Private Sub dgvTasks_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellDirtyStateChanged
        ' If changes to dgv exist, save them immediately.
        If dgvTasks.IsCurrentCellDirty = False Then UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
    End Sub

    ' AutoResize column
    Private Sub dgvTasks_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvTasks.ColumnHeaderMouseClick
        ' Stops auto-sizing so the column keeps its width after a header click.
        dgvTasks.Columns(e.ColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
    End Sub

    ' Change current cell so whole row is highlighted
    Private Sub dgvTasks_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvTasks.MouseDown
        ' HitTest gives -1 for headers and empty space, which leaves the selection unchanged.
        Dim rowRecordNumber As Integer = dgvTasks.HitTest(e.X, e.Y).RowIndex
        If rowRecordNumber >= 0 Then dgvTasks.CurrentCell = dgvTasks(dgvTasks.CurrentCell.ColumnIndex, rowRecordNumber)
    End Sub
#End Region

    ' Context menu items clicked
    Private Sub csTasks_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles csTasks.ItemClicked, csiTaskExcel.DropDownItemClicked, ToolStripMenuItem3.DropDownItemClicked
        ' Info and Edit first save changes and refresh the other forms. Every item, including the
        ' Excel drop-down entries, then goes to the shared handler.
        Select Case e.ClickedItem.Name
            Case "csiTaskInfo", "csiTaskEdit"
                ' Update form data
                UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)

                ' Load all other info forms
                LoadEditInfoForms()
        End Select
        ClickTaskContextMenuButton(e.ClickedItem, dgvTasks, TasksTableAdapter)
        LoadListSummaryCounts()
        If Tag Then LoadData()
    End Sub

    ' Plan, update or print list
    Private Sub csiTaskPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles csiTaskPreview.Click
        PreviewListTasks(dgvTasks, TasksTableAdapter, Text)
    End Sub
    Private Sub csiTaskPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles csiTaskPrint.Click
        PrintListTasks(dgvTasks, TasksTableAdapter, Text)
    End Sub

    ' Form buttons
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        btnTaskComplete.Click, btnTaskRepeat.Click, btnTaskDueIndependent.Click, btnTaskFocus.Click, btnTaskShort.Click, btnTaskMid.Click, btnTaskLong.Click, btnTaskInactive.Click
        ' The buttons reuse the context-menu handler with the button as the clicked item.
        ClickTaskContextMenuButton(sender, dgvTasks, TasksTableAdapter)
        LoadListSummaryCounts()
        If Tag Then LoadData()
    End Sub

    ''' <summary>
    ''' Refills the grid from the two summary checkboxes and keeps the user's place by TaskID and
    ''' column. A selected task that no longer matches the filter is not re-selected.
    ''' </summary>
    Sub LoadData()
        ' Set task to nothing for input values
        Dim taskID As Long
        ' -1 means no cell was selected. Together with taskID left at 0, this skips restoring the
        ' selection after the fill.
        Dim taskCurrentCell As Integer = -1

        ' Cleared before the refill so the Activated and MouseMove checks stay idle until
        ' something sets Tag True again.
        Tag = False

        ' Save user selection before form load.  (Task cannot be nothing here).
        If Not (dgvTasks.CurrentCell Is Nothing) Then
            ' The binding source is bound to a DataSet table, so Current is a DataRowView whose
            ' Row is a typed TasksRow.
            Dim dgrCurrentTask As TaskDBDataSet.TasksRow = CType(TasksBindingSource.Current, DataRowView).Row
            taskID = dgrCurrentTask.TaskID
            taskCurrentCell = dgvTasks.CurrentCell.ColumnIndex
        End If

        ' Refresh tasks table with data from database
        If Not TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then TasksTableAdapter.Connection.ConnectionString &= ";Pwd='YourDbPassword'"
        ' ClearBeforeFill is True, so this replaces the table contents with the rows matching the
        ' checkbox states.
        TasksTableAdapter.FillAssignUrgency(Me.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)

        ' Reload the user selection or the first item
        If taskID > 0 And taskCurrentCell >= 0 Then
            ' Find returns -1 when the task is no longer in the refilled list, for example after
            ' it was just organized. In that case the grid keeps its default current cell.
            If Me.TasksBindingSource.Find("TaskID", taskID) >= 0 Then dgvTasks.CurrentCell = dgvTasks(taskCurrentCell, Me.TasksBindingSource.Find("TaskID", taskID))
        End If
        Me.dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)

        LoadListSummaryCounts()
    End Sub

    ' Keeps track of the number of current items in a list based on checkbox settings
    Private Sub LoadListSummaryCounts()
        Try
            ' These counts ignore the checkboxes. (True, False) counts only tasks left and (False,
            ' True) only tasks organized, e.g. 12 and 5 give "12 tasks left" and "5 tasks
            ' organized".
            chkSummaryTasksLeft.Text = CStr(TasksTableAdapter.GetDataAssignUrgency(True, False).Count) & " tasks left"
            chkSummaryTasksOrganized.Text = CStr(TasksTableAdapter.GetDataAssignUrgency(False, True).Count) & " tasks organized"
            chkSummaryTasksLeft.Visible = True
            chkSummaryTasksOrganized.Visible = True
        Catch ex As Exception
            ' If either query fails, both checkboxes are hidden rather than left showing stale
            ' counts.
            chkSummaryTasksLeft.Visible = False
            chkSummaryTasksOrganized.Visible = False
        End Try
    End Sub

    ' Load all other info forms
    Private Sub LoadEditInfoForms()
        ' Refresh edit form
        With frmEditTask
            ' Set form to the active list tasks
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then .TasksTableAdapter.Connection.ConnectionString &= ";Pwd='YourDbPassword'"
            ' The edit form is filled with the same filter as this grid, so it works on the same
            ' set of tasks.
            .TasksTableAdapter.FillAssignUrgency(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        End With

        ' Refresh info form
        With frmInfoTask
            ' Set form to the active list tasks
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then .TasksTableAdapter.Connection.ConnectionString &= ";Pwd='YourDbPassword'"
            ' The info form gets the same filter, for the same reason.
            .TasksTableAdapter.FillAssignUrgency(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        End With
    End Sub

End Class
