''' <summary>
''' Lets the user assign categories to tasks shown in a grid. The grid is filled through
''' FillAssignCategories, filtered by the two summary checkboxes, and the categories list box
''' supplies the category to apply. LoadData is the central refresh path: it remembers the selected
''' task and column, refills the tasks, restores that selection, then reloads the categories and
''' summary counts. Edits go back through UpdateTasksTable when a cell edit ends, before the edit or
''' info forms open, and after a category is assigned. Me.Tag works as a reload flag that LoadData
''' clears and several handlers check before reloading.
''' </summary>
Public Class frmAssignTasksCategories
    ''' <summary>
    ''' Counter handed to CancelDeleteDataGridRows on each UserDeletingRow event and lowered by one
    ''' after every call, so it carries state across the rows of one delete.
    ''' </summary>
    Private iRowsToDelete As Short

    ''' <summary>
    ''' Runs on activation and on every mouse move over the grid, so it reloads only while Tag is
    ''' truthy; LoadData sets Tag to False, so each setting of the flag causes a single reload.
    ''' </summary>
    Private Sub UpdateForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, dgvTasks.MouseMove
        If Me.Tag Then LoadData()
    End Sub

    Private Sub frmAssignTasksCategories_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Data is loaded before LoadForm runs on the form.
        LoadData()
        LoadForm(Me)
        frmOrganize.lnkCompletionCategories.LinkVisited = True
    End Sub

    Private Sub frmAssignTasksCategories_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub

    Private Sub chkSummaryTasks_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles chkSummaryTasksLeft.CheckedChanged, chkSummaryTasksOrganized.CheckedChanged
        ' Load checklist that affects what is listed
        LoadData()
    End Sub

    Private Sub dgvTasks_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.Sorted
        ' Keeps the current cell in view after a sort, then copies the grid's sort onto the
        ' binding source, so a column bound to X sorted descending gives "X DESC" and later
        ' refills keep that order.
        dgvTasks.FirstDisplayedCell = dgvTasks.CurrentCell
        TasksBindingSource.Sort = dgvTasks.SortedColumn.DataPropertyName
        If dgvTasks.SortOrder = SortOrder.Descending Then TasksBindingSource.Sort &= " DESC"
    End Sub

    Private Sub dgvTasks_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellChanged
        Try
            ' Shows position as current/total, leaving the new-row placeholder out of the total,
            ' so ten grid rows with the placeholder on row three give "(3/9)"; with no current row
            ' the access throws and the plain title is shown.
            lblGridTasks.Text = "Current Tasks (" & dgvTasks.CurrentRow.Index + 1 & "/" & _
            dgvTasks.Rows.Count + If(dgvTasks.AllowUserToAddRows = True, -1, 0) & ")"
        Catch ex As Exception
            lblGridTasks.Text = "Current Tasks"
        End Try
    End Sub

    Private Sub dgvTasks_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.DoubleClick
        ' Save changes before editing info
        UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
        ' Load edit/info forms
        LoadEditInfoForms()
        ' Edit task
        EditTask(TasksBindingSource, TasksTableAdapter)
    End Sub

    Private Sub dgvTasks_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvTasks.DataError
        DisplayDataGridErrorMessage(e.Exception, "Task")
    End Sub

    Private Sub dgvTasks_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvTasks.CellFormatting
        ' Title cells get tooltips, and plan dates in the past are drawn red.
        DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, sender, dgcTaskTtl.Name)
        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskPlanDate.Name, e.CellStyle)
    End Sub

    Private Sub dgvTasks_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvTasks.CellValidating
        ValidateTaskDataGridViewCell(TasksBindingSource, sender, e)
    End Sub

    Private Sub dgvTasks_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTasks.CellValidated
        sender.Rows(e.RowIndex).ErrorText = ""
    End Sub

    Private Sub dgvTasks_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvTasks.UserDeletingRow
        ' The counter is passed into the cancel decision before it is lowered.
        e.Cancel = CancelDeleteDataGridRows(iRowsToDelete, dgvTasks, "tasks")
        iRowsToDelete -= 1
    End Sub

    Private Sub dgvTasks_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles dgvTasks.CurrentCellDirtyStateChanged
        ' The dirty flag turns false when an edit is committed or dropped, so each finished cell
        ' edit is saved to the database right away.
        If Not dgvTasks.IsCurrentCellDirty Then
            UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
        End If
    End Sub

    Private Sub dgvTasks_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvTasks.ColumnHeaderMouseClick
        dgvTasks.Columns.Item(e.ColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
    End Sub

    Private Sub dgvTasks_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvTasks.MouseDown
        ' Any mouse button moves the current cell to the row under the pointer, keeping the
        ' current column, so the context menu acts on that row; header or empty-area clicks give a
        ' negative index and change nothing.
        Dim rowIndex As Integer = dgvTasks.HitTest(e.X, e.Y).RowIndex
        If rowIndex >= 0 Then dgvTasks.CurrentCell = dgvTasks.Item(dgvTasks.CurrentCell.ColumnIndex, rowIndex)
    End Sub

    Private Sub lbxCategories_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbxCategories.SelectedIndexChanged
        Try
            ' Shows the selected position over the item count; no selection gives index -1 and
            ' therefore "(0/n)".
            lblGridCategories.Text = "Categories (" & Me.lbxCategories.SelectedIndex + 1 & "/" & _
                                     lbxCategories.Items.Count & ")"
        Catch ex As Exception
            lblGridCategories.Text = "Categories"
        End Try
    End Sub

    Private Sub csTasks_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles csTasks.ItemClicked, csiTaskExcel.DropDownItemClicked, ToolStripMenuItem3.DropDownItemClicked
        ' The info and edit items save and refresh those forms first; every item then goes through
        ' ClickTaskContextMenuButton, after which counts are refreshed and the grid reloads if
        ' flagged.
        Select Case e.ClickedItem.Name
            Case "csiTaskInfo", "csiTaskEdit"
                ' Save changes before loading info/edit forms
                UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
                ' Load edit/info forms
                LoadEditInfoForms()
        End Select
        ' This is the entire list of functions that can be made by this context menu
        ClickTaskContextMenuButton(e.ClickedItem, dgvTasks, TasksTableAdapter)
        ' Set up things that change every time
        LoadListSummaryCounts()
        If Me.Tag Then LoadData()
    End Sub

    Private Sub csiTaskPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles csiTaskPreview.Click
        PreviewListTasks(dgvTasks, TasksTableAdapter, Me.Text)
    End Sub

    Private Sub csiTaskPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles csiTaskPrint.Click
        PrintListTasks(dgvTasks, TasksTableAdapter, Me.Text)
    End Sub

    Private Sub btnTaskAssignCategory_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTaskAssignCategory.Click
        ' Do not proceed if selected index does not exist
        If Me.lbxCategories.SelectedIndex < 0 Then Exit Sub
        Dim iRowsChanged As Boolean
        ' True only when at least one grid row received the selected category, so nothing is saved
        ' when nothing changed.
        iRowsChanged = AssignCategoryDataGridTasks(dgvTasks, TasksBindingSource, lbxCategories.SelectedValue)
        ' Save changes
        If iRowsChanged Then
            UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
        End If
        ' Load new information
        LoadListSummaryCounts()
        If Me.Tag Then LoadData()
    End Sub

    Public Sub LoadData()
        ' Load data and bindings
        Dim iColumn As Integer = -1
        Dim lTaskID As Long
        Me.Tag = False
        ' Copy task taskID and column no. if table is populated
        If dgvTasks.CurrentCell IsNot Nothing Then
            Dim SelectedRow As TaskDBDataSet.TasksRow
            ' The binding source's current item is a row view whose Row is read as a typed
            ' TasksRow to get the TaskID.
            SelectedRow = TasksBindingSource.Current.Row
            lTaskID = SelectedRow.TaskID
            iColumn = dgvTasks.CurrentCell.ColumnIndex
        End If
        ' Load data (will not clear table)
        If Not TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then TasksTableAdapter.Connection.ConnectionString &= ";Pwd='<database-password>'"
        ' The two checkbox states decide which tasks are fetched.
        Me.TasksTableAdapter.FillAssignCategories(Me.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        ' Reselect cell if task and column selected
        If lTaskID > 0 And iColumn >= 0 Then
            ' Find returns -1 when the remembered task is no longer in the filtered list, and the
            ' selection is then left as the refill set it.
            If TasksBindingSource.Find("TaskID", lTaskID) >= 0 Then
                dgvTasks.CurrentCell = dgvTasks.Item(iColumn, TasksBindingSource.Find("TaskID", lTaskID))
            End If
        End If
        ' Resize columns to meet data
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
        ' Load categories
        If Not TblCategoriesTasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then TblCategoriesTasksTableAdapter.Connection.ConnectionString &= ";Pwd='<database-password>'"
        ' Refills the category list from which a category is chosen.
        Me.TblCategoriesTasksTableAdapter.Fill(Me.TaskDBDataSet.tblCategoriesTasks)
        'Load lists and summary
        LoadListSummaryCounts()
    End Sub

    Private Sub LoadListSummaryCounts()
        Try
            ' Each count comes from its own query, (True, False) for tasks left and (False, True)
            ' for tasks organized, so the labels do not depend on which boxes are ticked.
            chkSummaryTasksLeft.Text = Me.TasksTableAdapter.GetDataAssignCategories(True, False).Count & " tasks left"
            chkSummaryTasksOrganized.Text = Me.TasksTableAdapter.GetDataAssignCategories(False, True).Count & " tasks organized"
            chkSummaryTasksLeft.Visible = True
            chkSummaryTasksOrganized.Visible = True
        Catch ex As Exception
            ' If either query throws, both checkboxes are hidden together.
            chkSummaryTasksLeft.Visible = False
            chkSummaryTasksOrganized.Visible = False
        End Try
    End Sub

    Private Sub LoadEditInfoForms()
        With frmEditTask
            ' Load data (will not clear table)
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then .TasksTableAdapter.Connection.ConnectionString &= ";Pwd='<database-password>'"
            ' The edit form's table is refilled with the same filters as this grid, so it holds
            ' the same task set.
            .TasksTableAdapter.FillAssignCategories(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        End With
        With frmInfoTask
            ' Load data (will not clear table)
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then .TasksTableAdapter.Connection.ConnectionString &= ";Pwd='<database-password>'"
            ' The info form gets the same refill, with the same password-clause check, so both
            ' forms match the grid.
            .TasksTableAdapter.FillAssignCategories(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        End With
    End Sub
End Class
