Public Class frmAssignTasksDueDates

    'Declarations

    Private iRowsToDelete As Short

    Private Sub UpdateForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, dgvTasks.MouseMove

        ' Reloads only when something has set Tag to True. LoadData resets it to False, so the
        ' Activated and MouseMove events that keep firing cause one refill per flag, not one per
        ' event.
        If Me.Tag Then LoadData()

    End Sub

    Private Sub frmAssignTasksDueDates_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Load data in grid and tally summary numbers
        LoadData()

        'Bold link on Organize page
        Call LoadForm(Me)
        frmOrganize.lnkCompletionDueDates.LinkVisited = True

    End Sub

    Private Sub frmAssignTasksDueDates_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd

        ' DisplayedCells sizes columns from the visible rows only, not from every row.
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)

    End Sub

    Private Sub chkSummaryTasks_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSummaryTasksLeft.CheckedChanged, chkSummaryTasksOrganized.CheckedChanged

        'Handles the checkbox click event and reloads fresh data using new filter

        'Reload data using new filter
        LoadData()

    End Sub

    Private Sub dgvTasks_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.DoubleClick

        'Load edit forms
        Call UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
        Call LoadEditInfoForms()
        Call EditTask(TasksBindingSource, TasksTableAdapter)

    End Sub

    Private Sub dgvTasks_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.Sorted

        'Update sort column to trick grid not to sort or do a programatic sort to handle the nootoo date
        dgvTasks.FirstDisplayedCell = dgvTasks.CurrentCell
        ' The grid's own sort is replaced by a BindingSource sort on the column's data field. For
        ' example, a descending due-date sort becomes "DueDate DESC".
        TasksBindingSource.Sort = dgvTasks.SortedColumn.DataPropertyName
        If dgvTasks.SortOrder = Windows.Forms.SortOrder.Descending Then
            TasksBindingSource.Sort += " DESC"
        End If

    End Sub

    Private Sub dgvTasks_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellChanged

        'Highlight current row and show count as label (row/total rows)
        Try
            ' CInt(True) is -1 in VB, so an add-new row would be left out of the total. For
            ' example, 10 rows with AllowUserToAddRows shows "/9". Here the flag is False, so
            ' nothing is subtracted.
            lblGridTasks.Text = "Current Tasks (" & CStr(dgvTasks.CurrentRow.Index + 1) & "/" & _
                CStr(dgvTasks.Rows.Count + CInt(dgvTasks.AllowUserToAddRows)) & ")"
        Catch ex As Exception
            ' CurrentRow is Nothing on an empty grid, so the label falls back to having no count.
            lblGridTasks.Text = "Current Tasks"
        End Try

    End Sub

    Private Sub dgvTasks_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvTasks.DataError

        'Handles the grid error particularly when saving to a dataset
        'Just display a message but keep the edit in a pending state on the form
        ' so the user can perfect it. Otherwise it'll be lost.

        Call DisplayDataGridErrorMessage(e.Exception, "Task")

    End Sub


    Private Sub dgvTasks_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvTasks.CellFormatting

        'Handles the formatting on all data grid columns

        'Format tooltips
        Call DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, sender, dgcTaskTtl.Name)

        'If due date is past, add color
        Call TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskDueDate.Name, e.CellStyle)

    End Sub

    Private Sub dgvTasks_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvTasks.CellValidating

        'Handles the exception when a user tries to input invalid data
        Call ValidateTaskDataGridViewCell(TasksBindingSource, sender, e)

    End Sub

    Private Sub dgvTasks_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTasks.CellValidated

        'Reset row ErrorText since it has passed validation
        sender.Rows(e.RowIndex).ErrorText = ""

    End Sub

    Private Sub dgvTasks_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvTasks.UserDeletingRow

        'Warn user about deleting entire tasks
        e.Cancel = CancelDeleteDataGridRows(iRowsToDelete, dgvTasks, "tasks")
        ' This event fires once per selected row, so the counter counts down across a single
        ' multi-row delete.
        iRowsToDelete -= 1

    End Sub

    Private Sub dgvTasks_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellDirtyStateChanged

        'For checkbox columns, clicking on the cell once immediately commits the edit
        If Not dgvTasks.IsCurrentCellDirty Then Call UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)

    End Sub

    Private Sub dgvTasks_ColumnHeaderMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvTasks.ColumnHeaderMouseClick

        'Turn off auto-size sorting, which performs poorly when updating data

        dgvTasks.Columns(e.ColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.None

    End Sub

    Private Sub dgvTasks_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvTasks.MouseDown

        'Shortcut about to right-click

        Dim hti As DataGridView.HitTestInfo

        hti = dgvTasks.HitTest(e.X, e.Y)
        ' A right-click first moves the current row under the pointer, keeping the current column.
        ' Headers and empty space return RowIndex -1 and are ignored.
        If hti.RowIndex >= 0 Then dgvTasks.CurrentCell = dgvTasks(dgvTasks.CurrentCell.ColumnIndex, hti.RowIndex)

    End Sub

    Private Sub csTasks_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles csTasks.ItemClicked, csiTaskExcel.DropDownItemClicked, ToolStripMenuItem3.DropDownItemClicked

        'Save any row edits when leaving the row
        If {"csiTaskInfo", "csiTaskEdit"}.Contains(e.ClickedItem.Name) Then
            Call UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
            Call LoadEditInfoForms()
        End If

        'Execute click event
        ClickTaskContextMenuButton(e.ClickedItem, dgvTasks, TasksTableAdapter)

        'Refresh summary data if needed
        Call LoadListSummaryCounts()
        ' The grid is refilled only when Tag was set True while the action ran.
        If Me.Tag Then LoadData()

    End Sub

    Private Sub csiTaskPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csiTaskPreview.Click

        'Execute click event
        PreviewListTasks(dgvTasks, TasksTableAdapter, Me.Text)

    End Sub

    Private Sub csiTaskPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csiTaskPrint.Click

        'Execute click event
        Call PrintListTasks(dgvTasks, TasksTableAdapter, Me.Text)

    End Sub

    ''' <summary>
    ''' Only the Not due button is wired here. The button itself is passed to the handler as the
    ''' clicked item.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTaskNotDue.Click

        'Execute click event
        ClickTaskContextMenuButton(sender, dgvTasks, TasksTableAdapter)

        'Refresh summary data if needed
        Call LoadListSummaryCounts()
        If Me.Tag Then LoadData()

    End Sub

    ''' <summary>
    ''' Unlike Not due, this saves pending edits and refills the edit and info forms before the
    ''' shared handler runs.
    ''' </summary>
    Private Sub btnTaskEnterDueDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTaskEnterDueDate.Click

        'Save any row edits when leaving the row
        Call UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
        Call LoadEditInfoForms()

        'Execute click event
        ClickTaskContextMenuButton(sender, dgvTasks, TasksTableAdapter)

        'Refresh summary data if needed
        Call LoadListSummaryCounts()
        If Me.Tag Then LoadData()

    End Sub

    ''' <summary>
    ''' Refills the grid using the two checkbox filters, then puts the selection back on the same
    ''' TaskID and column.
    ''' </summary>
    Public Sub LoadData()

        'Declarations
        Dim iOriginalColumnIndex As Integer = -1

        'Prevent the update to database from showing success message
        Me.Tag = False

        Dim lOriginalRowID As Long

        'Save original cell selection (tag with invalid value if the cell is invalid)
        If dgvTasks.CurrentCell IsNot Nothing Then
            ' The TaskID is taken before the fill because ClearBeforeFill empties the table. It
            ' stays 0 when no cell is current, and the restore step then skips. If the task no
            ' longer passes the filter, for example because it now has a due date, no row is
            ' reselected.
            lOriginalRowID = CType(CType(Me.TasksBindingSource.Current, System.Data.DataRowView).Row, TaskDBDataSet.TasksRow).TaskID
            iOriginalColumnIndex = dgvTasks.CurrentCell.ColumnIndex
        End If

        'Add sql pwd to connection string
        With TasksTableAdapter.Connection
            If Not .ConnectionString.Contains(";Pwd=") Then .ConnectionString &= ";Pwd='YOUR_DB_PASSWORD'"
        End With

        'Fill data
        Me.TasksTableAdapter.FillAssignDueDates(Me.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)

        'Restore row selection and account for changes to date, title, description, category
        If lOriginalRowID > 0 And iOriginalColumnIndex >= 0 Then If Me.TasksBindingSource.Find("TaskID", lOriginalRowID) >= 0 Then Me.dgvTasks.CurrentCell = Me.dgvTasks(iOriginalColumnIndex, Me.TasksBindingSource.Find("TaskID", lOriginalRowID))

        'Refit screen
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)

        'Reload summary counts
        Call LoadListSummaryCounts()

    End Sub

    ''' <summary>
    ''' These two queries ignore the checkbox state: (True, False) counts the tasks left and (False,
    ''' True) counts the tasks organized.
    ''' </summary>
    Private Sub LoadListSummaryCounts()

        Dim ex As Exception

        Try

            'Refresh left summaries
            chkSummaryTasksLeft.Text = CStr(TasksTableAdapter.GetDataAssignDueDates(True, False).Count) & " tasks left"
            chkSummaryTasksOrganized.Text = CStr(TasksTableAdapter.GetDataAssignDueDates(False, True).Count) & " tasks organized"
            chkSummaryTasksLeft.Visible = True
            chkSummaryTasksOrganized.Visible = True

        Catch ex

            ' If either query fails, both checkboxes are hidden so that no partial or stale counts
            ' are shown.
            chkSummaryTasksLeft.Visible = False
            chkSummaryTasksOrganized.Visible = False

        End Try

    End Sub

    ''' <summary>
    ''' Both forms are filled with the same two filter flags as this grid, so they hold the same
    ''' task rows that are listed here.
    ''' </summary>
    Private Sub LoadEditInfoForms()

        'Load the edit form
        With frmEditTask
            'Add sql pwd to connection string
            With .TasksTableAdapter.Connection
                If Not .ConnectionString.Contains(";Pwd=") Then .ConnectionString &= ";Pwd='YOUR_DB_PASSWORD'"
            End With
            .TasksTableAdapter.FillAssignDueDates(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        End With

        'Load the info form
        With frmInfoTask
            'Add sql pwd to connection string
            With .TasksTableAdapter.Connection
                If Not .ConnectionString.Contains(";Pwd=") Then .ConnectionString &= ";Pwd='YOUR_DB_PASSWORD'"
            End With
            .TasksTableAdapter.FillAssignDueDates(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        End With

    End Sub

End Class
