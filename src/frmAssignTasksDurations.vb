Public Class frmAssignTasksDurations
    Private iRowsToDelete As Int16

#Region " Forms "

#Region " Form events "

    ''' <summary>
    ''' This runs on every mouse move over the grid, so it only reloads when Tag has been set to
    ''' True.
    ''' </summary>
    Private Sub UpdateForm(sender As Object, e As EventArgs) Handles Me.Activated, dgvTasks.MouseMove
        'Handles a form window change event within the MDI parent window.
        If CType(Me.Tag, Boolean) Then Call LoadData()
    End Sub

#End Region  ' Form events

#Region " Button events "

    Private Sub btnTaskAssignDuration_Click(sender As Object, e As EventArgs) Handles btnTaskAssignDuration.Click, lbxDurations.DoubleClick
        'Only allow button to perform if a row is selected.
        If lbxDurations.SelectedIndex >= 0 Then
            ' SelectedValue is the DrtnHrs column of the chosen duration. Data is saved and forms
            ' refreshed only when the assignment reports success.
            If AssignDurationDataGridTasks(dgvTasks, TasksBindingSource, lbxDurations.SelectedValue) Then
                'Save the data to disk.
                UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
                Call UpdateForms()
            End If

            'Load summary information.
            Call LoadListSummaryCounts()
        End If
    End Sub

#End Region  ' Button events

#Region " Form load "

    Private Sub frmAssignTasksDurations_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Add the password to the connection string.
        TblNumbersTableAdapter.Connection.ConnectionString &= ";Pwd='YOUR_DB_PASSWORD'"

        ' Fills the duration choices, which the binding source orders by Num.
        TblNumbersTableAdapter.FillDurationHours(Me.TaskDBDataSet.tblNumbers)
        Call LoadData()

        'Load any default values for this form.
        LoadForm(Me)

        'Change the color of, say, a link to let the user know where he came from.
        frmOrganize.lnkCompletionDurations.LinkVisited = True
    End Sub

#End Region  ' Form load

#Region " Form resize "

    Private Sub frmAssignTasksDurations_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        Me.dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub

#End Region ' Form resize

#Region " List filter changes "

    Private Sub chkSummaryTasks_CheckedChanged(sender As Object, e As EventArgs) Handles chkSummaryTasksLeft.CheckedChanged, chkSummaryTasksOrganized.CheckedChanged
        Call LoadData()
    End Sub

#End Region ' List filter changes

#End Region  ' Forms

#Region " Datagrid "

#Region " Datagrid events "

    Private Sub dgvTasks_Sorted(sender As Object, e As EventArgs) Handles dgvTasks.Sorted
        ' Scrolls the grid so the current cell stays visible after the rows are reordered.
        dgvTasks.FirstDisplayedCell = dgvTasks.CurrentCell
        ' The sort is stored on the binding source so a refill keeps the user's order. For
        ' example, Title descending becomes "Ttl DESC" and replaces the designer's "Ctgry, Ttl".
        TasksBindingSource.Sort = dgvTasks.SortedColumn.DataPropertyName
        If dgvTasks.SortOrder = Windows.Forms.SortOrder.Descending Then
            TasksBindingSource.Sort &= " DESC"
        End If
    End Sub

    Private Sub dgvTasks_CurrentCellChanged(sender As Object, e As EventArgs) Handles dgvTasks.CurrentCellChanged
        Try
            ' The row index is shown 1-based, so the third of 10 rows reads "(3/10)". CurrentRow
            ' is Nothing on an empty grid, and the catch falls back to the plain caption.
            Me.lblGridTasks.Text = "Current Tasks (" & (Me.dgvTasks.CurrentRow.Index + 1) & "/" & (Me.dgvTasks.Rows.Count - (If(Me.dgvTasks.AllowUserToAddRows, 1, 0))) & ")"
        Catch ex As Exception
            Me.lblGridTasks.Text = "Current Tasks"
        End Try
    End Sub

    Private Sub dgvTasks_DoubleClick(sender As Object, e As EventArgs) Handles dgvTasks.DoubleClick
        Call UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
        Call LoadEditInfoForms()
        Call EditTask(TasksBindingSource, TasksTableAdapter)
    End Sub

    Private Sub dgvTasks_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles dgvTasks.DataError
        Call DisplayDataGridErrorMessage(e.Exception, "Task")
    End Sub

#End Region ' Datagrid events

#Region " Datagrid formatting "

    Private Sub dgvTasks_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvTasks.CellFormatting
        Call DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, CType(sender, DataGridView), Me.dgcTaskTtl.Name)
        Call TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, CType(sender, DataGridView), Me.dgcTaskPlanDate.Name, e.CellStyle)
    End Sub

#End Region ' Datagrid formatting

#Region " Datagrid data validation "

    Private Sub dgvTasks_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles dgvTasks.CellValidating
        Call ValidateTaskDataGridViewCell(TasksBindingSource, CType(sender, DataGridView), e)
    End Sub

    Private Sub dgvTasks_CellValidated(sender As Object, e As DataGridViewCellEventArgs) Handles dgvTasks.CellValidated
        ' Clears the row error left by validation once the cell passes.
        sender.Rows(e.RowIndex).ErrorText = ""
    End Sub

#End Region ' Datagrid data validation

#Region " Datagrid deleted rows "

    Private Sub dgvTasks_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles dgvTasks.UserDeletingRow
        e.Cancel = CancelDeleteDataGridRows(iRowsToDelete, dgvTasks, "tasks")

        ' This event fires once for each selected row, so the counter goes down once per row.
        iRowsToDelete -= 1
    End Sub

#End Region ' Datagrid deleted rows

#Region " Datagrid data updates "

    Private Sub dgvTasks_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles dgvTasks.CurrentCellDirtyStateChanged
        If Not dgvTasks.IsCurrentCellDirty Then
            UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
        End If
    End Sub

#End Region  ' Datagrid data updates

#Region " Datagrid formatting "

    Private Sub dgvTasks_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvTasks.ColumnHeaderMouseClick
        ' A column cannot be resized by the user while it auto-sizes, so clicking a header hands
        ' its width back to the user.
        dgvTasks.Columns(e.ColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
    End Sub

#End Region ' Datagrid formatting

#Region " Datagrid mouse events "

    Private Sub dgvTasks_MouseDown(sender As Object, e As MouseEventArgs) Handles dgvTasks.MouseDown
        'Show the right-click on the selected row in the datagrid.

        Dim iRow As Integer

        iRow = dgvTasks.HitTest(e.X, e.Y).RowIndex
        ' HitTest returns -1 for headers and empty space. Only the row changes, and the current
        ' column is kept, so a right-click acts on the row under the pointer.
        If iRow >= 0 Then dgvTasks.CurrentCell = dgvTasks.Item(dgvTasks.CurrentCell.ColumnIndex, iRow)
    End Sub

#End Region ' Datagrid mouse events

#End Region ' Datagrid

#Region " Context menu "

#Region " Context menu clicked "

    Private Sub csTasks_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles csTasks.ItemClicked, csiTaskExcel.DropDownItemClicked, ToolStripMenuItem3.DropDownItemClicked
        'I want to load data into forms before I click a context menu item so the end result of the
        'command shows in a form for the user.
        If e.ClickedItem.Name = "csiTaskInfo" Or e.ClickedItem.Name = "csiTaskEdit" Then
            ' Pending changes are saved first so the edit and info forms load the current values.
            Call UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
            Call LoadEditInfoForms()
        End If

        'Click the context menu button.
        Call ClickTaskContextMenuButton(e.ClickedItem, dgvTasks, TasksTableAdapter)

        'Load summary information.
        Call LoadListSummaryCounts()

        'Update a main list on screen if altered.
        If CType(Me.Tag, Boolean) Then Call LoadData()

    End Sub

    Private Sub csiTaskPreview_Click(sender As Object, e As EventArgs) Handles csiTaskPreview.Click
        Call PreviewListTasks(dgvTasks, TasksTableAdapter, Me.Text)
    End Sub

    Private Sub csiTaskPrint_Click(sender As Object, e As EventArgs) Handles csiTaskPrint.Click
        Call PrintListTasks(dgvTasks, TasksTableAdapter, Me.Text)
    End Sub

    Private Sub Button_Click(sender As Object, e As System.EventArgs) Handles btnTaskTimeConsuming.Click
        'Click the context menu button.
        Call ClickTaskContextMenuButton(sender, dgvTasks, TasksTableAdapter)

        'Load summary information.
        Call LoadListSummaryCounts()

        'Update a main list on screen if altered.
        If CType(Me.Tag, Boolean) Then Call LoadData()
    End Sub

#End Region ' Context menu clicked

#End Region ' Context menu

#Region " Data access "

    Public Sub LoadData()
        'Pre-load variables.
        Dim iCol As Integer = -1
        Dim lngTaskID As Long
        Dim rowTasks As TaskDBDataSet.TasksRow

        ' Me.Tag is the reload flag. Clearing it before the refill stops the Activated and
        ' MouseMove handlers from reloading again until something sets it back to True.
        Me.Tag = False

        'Get current selected task (if exists) and current column.
        If dgvTasks.CurrentCell IsNot Nothing Then
            rowTasks = CType(CType(TasksBindingSource.Current, DataRowView).Row, TaskDBDataSet.TasksRow)
            lngTaskID = rowTasks.TaskID
            iCol = dgvTasks.CurrentCell.ColumnIndex
        End If

        If Not TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd='YOUR_DB_PASSWORD'") Then TasksTableAdapter.Connection.ConnectionString &= ";Pwd='YOUR_DB_PASSWORD'"
        ' Which tasks are loaded depends on both summary check boxes.
        Me.TasksTableAdapter.FillAssignDurations(Me.TaskDBDataSet.Tasks, Me.chkSummaryTasksLeft.Checked, Me.chkSummaryTasksOrganized.Checked)

        ' lngTaskID stays 0 and iCol stays -1 when no cell was current, so the selection is only
        ' restored after a real previous selection.
        If (lngTaskID > 0 And iCol >= 0) Then
            ' Find returns -1 when the task is no longer in the refilled list, for example after
            ' it moves to the other filter group. The selection is then left where the refill put
            ' it.
            If TasksBindingSource.Find("TaskID", lngTaskID) >= 0 Then dgvTasks.CurrentCell = dgvTasks.Item(iCol, TasksBindingSource.Find("TaskID", lngTaskID))
        End If

        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)

        'Load summary information.
        Call LoadListSummaryCounts()
    End Sub

    Private Sub LoadListSummaryCounts()
        'Purpose:   Shows the number of rows in the data grid of the grouping boxes list.
        Try
            ' The counts use fixed filter flags rather than the check boxes, so both labels show
            ' their totals whatever is ticked. If either query throws, both boxes are hidden.
            Me.chkSummaryTasksLeft.Text = Me.TasksTableAdapter.GetDataAssignDurations(True, False).Count & " tasks left"
            Me.chkSummaryTasksOrganized.Text = Me.TasksTableAdapter.GetDataAssignDurations(False, True).Count & " tasks organized"
            Me.chkSummaryTasksLeft.Visible = True
            Me.chkSummaryTasksOrganized.Visible = True
        Catch ex As Exception
            'Not enough data, so hide the check boxes.
            Me.chkSummaryTasksLeft.Visible = False
            Me.chkSummaryTasksOrganized.Visible = False
        End Try
    End Sub

    Private Sub LoadEditInfoForms()
        'This subroutine purpose is to load the edit and info boxes for this form's datagrid.

        With frmEditTask
            'Add the password to the connection string.
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd='YOUR_DB_PASSWORD'") Then .TasksTableAdapter.Connection.ConnectionString &= ";Pwd='YOUR_DB_PASSWORD'"
            ' The same filter flags are used so these forms hold the same rows as this grid.
            .TasksTableAdapter.FillAssignDurations(.TaskDBDataSet.Tasks, Me.chkSummaryTasksLeft.Checked, Me.chkSummaryTasksOrganized.Checked)
        End With

        With frmInfoTask
            'Add the password to the connection string.
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd='YOUR_DB_PASSWORD'") Then .TasksTableAdapter.Connection.ConnectionString &= ";Pwd='YOUR_DB_PASSWORD'"
            .TasksTableAdapter.FillAssignDurations(.TaskDBDataSet.Tasks, Me.chkSummaryTasksLeft.Checked, Me.chkSummaryTasksOrganized.Checked)
        End With
    End Sub

#End Region ' Data access

End Class
