''' <summary>
''' Lists tasks for assigning relevance in a grid that is filled by the adapter's
''' FillAssignRelevance query, filtered by the two summary checkboxes. Grid edits are written back
''' through UpdateTasksTable once a cell is committed, and buttons and context-menu items hand the
''' chosen action to ClickTaskContextMenuButton. After an action, LoadData refills the grid and
''' reselects the same task by TaskID, and LoadListSummaryCounts refreshes the counts in the
''' checkbox captions. Me.Tag acts as a reload flag: handlers reload only while it is truthy, and
''' LoadData clears it, so each setting of the flag causes at most one refill.
''' </summary>
Public Class frmAssignTasksRelevance
    ''' <summary>
    ''' Counter shared by the UserDeletingRow events of one delete; it is passed to
    ''' CancelDeleteDataGridRows and then lowered by one for each row.
    ''' </summary>
    Dim iRowsToDelete As Int16

#Region "General"
    Private Sub UpdateForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, dgvTasks.MouseMove
        ' Runs on activation and on every mouse move over the grid, so a reload requested through
        ' Tag takes effect as soon as the user returns to this form.
        If Me.Tag Then LoadData()
    End Sub

#End Region

#Region "Form Level"

    Private Sub frmAssignTasksRelevance_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Data is loaded before LoadForm(Me) is called.
        Me.LoadData()
        LoadForm(Me)
        frmOrganize.lnkCompletionRelevance.LinkVisited = True
    End Sub

    Private Sub frmAssignTasksRelevance_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ResizeEnd
        ' Only displayed cells are measured, so resizing stays quick on long lists.
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub

#End Region

#Region "CheckBoxes"

    Private Sub chkSummaryTasks_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSummaryTasksOrganized.CheckedChanged, chkSummaryTasksLeft.CheckedChanged
        ' Both checkboxes feed the query's filter parameters, so toggling either one refills the
        ' grid.
        LoadData()
    End Sub


#End Region

#Region "DataGridView"

    Private Sub dgvTasks_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.DoubleClick

        ' Pending grid edits are saved first, then the edit and info forms are refilled with the
        ' same filter, so EditTask works on current rows.
        UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
        LoadEditInfoForms()
        EditTask(TasksBindingSource, TasksTableAdapter)
    End Sub

    Private Sub dgvTasks_Sorted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvTasks.Sorted
        ' Scrolls the sort result so the current cell stays in view.
        dgvTasks.FirstDisplayedCell = dgvTasks.CurrentCell
        ' Copies the grid sort into the binding source so it persists through later refills, for
        ' example "TaskTitle DESC".
        TasksBindingSource.Sort = dgvTasks.SortedColumn.DataPropertyName
        If dgvTasks.SortOrder = SortOrder.Descending Then TasksBindingSource.Sort += " DESC"
    End Sub

    Private Sub dgvTasks_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellChanged
        Try
            ' In VB, True converts to -1, so the placeholder new row is excluded: 10 grid rows
            ' with AllowUserToAddRows = True display as "/9". If there is no current row, the
            ' exception falls back to the plain caption.
            lblGridTasks.Text = "Current Tasks (" & dgvTasks.CurrentRow.Index + 1 & "/" & dgvTasks.Rows.Count + dgvTasks.AllowUserToAddRows & ")"
        Catch ex As Exception
            lblGridTasks.Text = "Current Tasks"
        End Try
    End Sub

    Private Sub dgvTasks_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvTasks.DataError
        Call DisplayDataGridErrorMessage(e.Exception, "Task")
    End Sub

    Private Sub dgvTasks_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvTasks.CellFormatting
        DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, sender, dgcTaskTtl.Name)
        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskPlanDate.Name, e.CellStyle)
    End Sub

    Private Sub dgvTasks_CellValidating(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs) Handles dgvTasks.CellValidating
        ValidateTaskDataGridViewCell(TasksBindingSource, sender, e)
    End Sub

    Private Sub dgvTasks_CellValidated(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvTasks.CellValidated
        ' Clears the row error that validation may have set once the cell passes.
        sender.Rows(e.RowIndex).ErrorText = ""
    End Sub

    Private Sub dgvTasks_UserDeletingRow(ByVal sender As Object, ByVal e As DataGridViewRowCancelEventArgs) Handles dgvTasks.UserDeletingRow
        e.Cancel = CancelDeleteDataGridRows(iRowsToDelete, dgvTasks, "tasks")
        iRowsToDelete -= 1
    End Sub

    Private Sub dgvTasks_CurrentCellDirtyStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellDirtyStateChanged
        ' This event fires both when a cell becomes dirty and when it is committed; saving happens
        ' only on the commit.
        If Not dgvTasks.IsCurrentCellDirty Then UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
    End Sub

    Private Sub dgvTasks_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvTasks.ColumnHeaderMouseClick
        ' Stops auto-sizing for the clicked column, so later resizes no longer change its width.
        dgvTasks.Columns(e.ColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
    End Sub

    Private Sub dgvTasks_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvTasks.MouseDown
        Dim iRowIndex = dgvTasks.HitTest(e.X, e.Y).RowIndex
        ' HitTest returns -1 outside the data rows; otherwise the row under the cursor becomes
        ' current, keeping the current column, so a right-click menu acts on the clicked row.
        If iRowIndex >= 0 Then dgvTasks.CurrentCell = dgvTasks(dgvTasks.CurrentCell.ColumnIndex, iRowIndex)
    End Sub

#End Region

#Region "ContextMenuStrip"

    ''' <summary>
    ''' Handles top-level items and the dropdown items of two submenus; Info and Edit first save
    ''' edits and refresh the other forms.
    ''' </summary>
    Private Sub csTasks_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles csTasks.ItemClicked, csiTaskExcel.DropDownItemClicked, ToolStripMenuItem3.DropDownItemClicked
        Select Case e.ClickedItem.Name
            Case "csiTaskInfo", "csiTaskEdit"
                UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
                LoadEditInfoForms()
        End Select

        ClickTaskContextMenuButton(e.ClickedItem, dgvTasks, TasksTableAdapter)
        LoadListSummaryCounts()

        If Me.Tag Then LoadData()
    End Sub

    Private Sub csiTaskPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csiTaskPreview.Click
        PreviewListTasks(dgvTasks, TasksTableAdapter, Me.Text)
    End Sub

    Private Sub csiTaskPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csiTaskPrint.Click
        PrintListTasks(dgvTasks, TasksTableAdapter, Me.Text)
    End Sub

#End Region

#Region "Buttons"

    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        btnTaskComplete.Click, btnTaskRepeat.Click, btnTaskInactive.Click, btnTaskDue.Click, btnTaskFocus.Click, btnTaskRemoveDates.Click

        ClickTaskContextMenuButton(sender, dgvTasks, TasksTableAdapter)
        LoadListSummaryCounts()
        If Me.Tag Then LoadData()
    End Sub

#End Region


#Region "Load"

    Sub LoadData()

        ' Despite its name, this holds the current column index, which is reused as the column
        ' when reselecting.
        Dim iSelectedRowIndex As Int32 = -1
        Me.Tag = False
        Dim iTaskToSelect As Int64
        If dgvTasks.CurrentCell IsNot Nothing Then
            Dim drvTasks As DataRowView = TasksBindingSource.Current
            Dim drrTasks As DataRow = drvTasks.Row
            Dim drTasks As TaskDBDataSet.TasksRow = drrTasks
            iTaskToSelect = drTasks.TaskID
            iSelectedRowIndex = dgvTasks.CurrentCell.ColumnIndex
        End If

        With TasksTableAdapter.Connection 'Workaround so that designer changes are not necessary
            If Not .ConnectionString.Contains(";Pwd=") Then .ConnectionString &= ";Pwd='YOUR_DB_PASSWORD'"
        End With

        Me.TasksTableAdapter.FillAssignRelevance(Me.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)

        ' TaskID 0 means no row was captured, so nothing is reselected; Find returning -1 covers a
        ' task that the new filter dropped.
        If iTaskToSelect > 0 And iSelectedRowIndex >= 0 Then
            If TasksBindingSource.Find("TaskID", iTaskToSelect) >= 0 Then dgvTasks.CurrentCell = dgvTasks(iSelectedRowIndex, TasksBindingSource.Find("TaskID", iTaskToSelect))
        End If

        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)

        LoadListSummaryCounts()
    End Sub

    Private Sub LoadListSummaryCounts()
        Try
            ' Parameter order matches FillAssignRelevance (left, organized), so each call counts a
            ' single category. Any failure hides both checkboxes instead of showing stale counts.
            chkSummaryTasksLeft.Text = Me.TasksTableAdapter.GetDataAssignRelevance(True, 0).Count & " tasks left"
            chkSummaryTasksOrganized.Text = Me.TasksTableAdapter.GetDataAssignRelevance(0, True).Count & " tasks organized"
            chkSummaryTasksLeft.Visible = True
            chkSummaryTasksOrganized.Visible = True
        Catch ex As Exception
            chkSummaryTasksLeft.Visible = False
            chkSummaryTasksOrganized.Visible = False
        End Try
    End Sub

    Private Sub LoadEditInfoForms()
        With frmEditTask
            With .TasksTableAdapter.Connection 'Workaround so that designer changes are not necessary
                If Not .ConnectionString.Contains(";Pwd=") Then .ConnectionString &= ";Pwd='YOUR_DB_PASSWORD'"
            End With
            ' Uses this form's checkbox filter, so the other forms' rows match the grid.
            .TasksTableAdapter.FillAssignRelevance(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        End With

        With frmInfoTask
            With .TasksTableAdapter.Connection 'Workaround so that designer changes are not necessary
                If Not .ConnectionString.Contains(";Pwd=") Then .ConnectionString &= ";Pwd='YOUR_DB_PASSWORD'"
            End With
            .TasksTableAdapter.FillAssignRelevance(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        End With
    End Sub
#End Region

End Class
