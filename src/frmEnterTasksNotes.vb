''' <summary>
''' A Windows form for the task grid of the notes-approval step: it fills the grid through
''' FillApproveNotes, filtered by the two summary checkboxes, and the checkbox captions show how
''' many tasks each filter holds. Me.Tag serves as a reload flag: LoadData clears it, and
''' activation, grid mouse moves, menu clicks and button clicks reload only while it is set. Grid
''' edits are saved through UpdateTasksTable once a cell commits. Before the edit or info forms
''' open, the pending changes are saved and those forms are refilled with the same filter, so all
''' three forms show the same rows.
''' </summary>
Public Class frmEnterTasksNotes

    Private iRowsToDelete As Short

    Private Sub UpdateForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, dgvTasks.MouseMove
        ' Runs on every activation and every grid mouse move, but reloads only while Tag is set;
        ' LoadData clears it, so each change causes at most one reload.
        If Me.Tag Then LoadData()
    End Sub

    Private Sub frmEnterTasksNotes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid is filled before LoadForm(Me) runs on the form.
        Me.LoadData()
        LoadForm(Me)

        'mark Entering Notes link as visited
        frmOrganize.lnkPreparationNotes.LinkVisited = True
    End Sub

    Private Sub frmEnterTasksNotes_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub

    Private Sub chkSummaryTasks_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSummaryTasksLeft.CheckedChanged, chkSummaryTasksOrganized.CheckedChanged
        Me.LoadData()
    End Sub

    Private Sub dgvTasks_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.DoubleClick
        UpdateTasksTable(Me.TasksBindingSource, Me.TasksTableAdapter, Me.TaskDBDataSet)
        LoadEditInfoForms()
        ' The order matters: pending edits are saved and the edit and info forms are refilled
        ' before EditTask opens the row, so the editor sees the saved values.
        EditTask(Me.TasksBindingSource, Me.TasksTableAdapter)
    End Sub

    Private Sub dgvTasks_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.Sorted
        dgvTasks.FirstDisplayedCell = dgvTasks.CurrentCell
        ' Copies the grid sort onto the binding source so it survives the refill in LoadData; a
        ' descending sort adds " DESC" to the column's data property name.
        Me.TasksBindingSource.Sort = dgvTasks.SortedColumn.DataPropertyName
        If dgvTasks.SortOrder = Windows.Forms.SortOrder.Descending Then Me.TasksBindingSource.Sort &= " DESC"
    End Sub

    Private Sub dgvTasks_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellChanged
        Try
            ' CType(True, Integer) is -1 in VB, so the placeholder new row is left out of the
            ' total: 10 grid rows with adding allowed show as "/9". When there is no current row,
            ' CurrentRow.Index throws and the plain caption is used.
            Me.lblGridTasks.Text = "Current Tasks (" & Me.dgvTasks.CurrentRow.Index + 1 & "/" & Me.dgvTasks.Rows.Count + CType(Me.dgvTasks.AllowUserToAddRows = True, Integer) & ")"
        Catch ex As Exception
            Me.lblGridTasks.Text = "Current Tasks"
        End Try
    End Sub

    Private Sub dgvTasks_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvTasks.DataError
        DisplayDataGridErrorMessage(e.Exception, "Task")
    End Sub

    Private Sub dgvTasks_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvTasks.CellFormatting
        DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, sender, Me.dgcTaskTtl.Name)
        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskPlanDate.Name, e.CellStyle)
    End Sub

    Private Sub dgvTasks_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvTasks.CellValidating
        ValidateTaskDataGridViewCell(Me.TasksBindingSource, sender, e)
    End Sub

    Private Sub dgvTasks_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTasks.CellValidated
        ' Reached only after validation passes, so any row error set during validation is cleared.
        sender.Rows(e.RowIndex).ErrorText = ""
    End Sub

    Private Sub dgvTasks_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvTasks.UserDeletingRow
        e.Cancel = CancelDeleteDataGridRows(Me.iRowsToDelete, dgvTasks, "tasks")
        ' UserDeletingRow fires once for each selected row, so the counter goes down by one for
        ' each row of a multi-row delete.
        Me.iRowsToDelete -= 1
    End Sub

    Private Sub dgvTasks_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellDirtyStateChanged
        ' The dirty state changes both when a cell becomes dirty and when it turns clean again
        ' after a commit; the save runs only on the turn back to clean.
        If Me.dgvTasks.IsCurrentCellDirty = False Then
            UpdateTasksTable(Me.TasksBindingSource, Me.TasksTableAdapter, Me.TaskDBDataSet)
        End If
    End Sub

    Private Sub dgvTasks_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvTasks.ColumnHeaderMouseClick
        ' Once a header is clicked, that column stops auto-sizing, so later AutoResizeColumns
        ' calls keep its width.
        dgvTasks.Columns(e.ColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
    End Sub

    Private Sub dgvTasks_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvTasks.MouseDown
        Dim htTestResult As DataGridView.HitTestInfo = dgvTasks.HitTest(e.X, e.Y)
        If htTestResult.RowIndex >= 0 Then
            ' Moves the current cell to the clicked row and keeps the current column, so
            ' context-menu actions apply to the row under the mouse.
            dgvTasks.CurrentCell = dgvTasks(dgvTasks.CurrentCell.ColumnIndex, htTestResult.RowIndex)
        End If
    End Sub

    Private Sub csTasks_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles csTasks.ItemClicked, csiTaskExcel.DropDownItemClicked, ToolStripMenuItem3.DropDownItemClicked
        Select Case e.ClickedItem.Name
            ' Info and edit save pending edits and refill the info and edit forms before the
            ' shared handler opens them; every other item goes straight to the handler.
            Case "csiTaskInfo", "csiTaskEdit"
                UpdateTasksTable(Me.TasksBindingSource, Me.TasksTableAdapter, Me.TaskDBDataSet)
                LoadEditInfoForms()
        End Select

        ClickTaskContextMenuButton(e.ClickedItem, dgvTasks, Me.TasksTableAdapter)
        LoadListSummaryCounts()
        If Me.Tag Then LoadData()
    End Sub

    Private Sub csiTaskPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csiTaskPreview.Click
        PreviewListTasks(dgvTasks, Me.TasksTableAdapter, Me.Text)
    End Sub

    Private Sub csiTaskPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csiTaskPrint.Click
        PrintListTasks(dgvTasks, Me.TasksTableAdapter, Me.Text)
    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTaskApproveNotes.Click
        ClickTaskContextMenuButton(sender, dgvTasks, Me.TasksTableAdapter)
        LoadListSummaryCounts()
        If Me.Tag Then LoadData()
    End Sub

    Private Sub btnTaskEnterNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTaskEnterNotes.Click
        UpdateTasksTable(Me.TasksBindingSource, Me.TasksTableAdapter, Me.TaskDBDataSet)
        LoadEditInfoForms()
        ClickTaskContextMenuButton(sender, dgvTasks, Me.TasksTableAdapter)
        LoadListSummaryCounts()
        If Me.Tag Then LoadData()
    End Sub


    Public Sub LoadData()
        ' Purpose: Load complete and incomplete task data in summary and detail sections.
        '          Main purpose of code is to (1) pull data from tables, (2) save, (3) reload tables and (4) restore row/cell focus, (5) re-sort.

        ' UpdateTasksTable is used to save unsaved data when switching among windows in this tab.  
        ' Do NOT use UpdateTasksTable here because it may conflict with AcceptChanges() in the data adapter

        ' Indicate that data has not changed
        Me.Tag = False

        ' Set row and cell selections for later resetting
        Dim lCurID As Long = -1
        ' A TaskID of -1 together with a column index of -1 means no cell was selected, so focus
        ' is not restored after the refill.
        Dim iCurColIndex As Integer = -1
        Dim CurRowV As DataRowView
        Dim CurRow As TaskDBDataSet.TasksRow
        If dgvTasks.CurrentCell IsNot Nothing Then
            CurRowV = Me.TasksBindingSource.Current
            CurRow = CurRowV.Row
            lCurID = CurRow.TaskID
            iCurColIndex = dgvTasks.CurrentCell.ColumnIndex
        End If

        ' Load incomplete and complete tasks
        If Not Me.TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then Me.TasksTableAdapter.Connection.ConnectionString &= ";Pwd='DB_PASSWORD_PLACEHOLDER'"
        Me.TasksTableAdapter.FillApproveNotes(Me.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)

        ' If there was a selected cell before calling this sub, reset it
        If lCurID > 0 And iCurColIndex >= 0 Then
            ' Find returns -1 when the task is no longer in the filtered result, for example after
            ' a checkbox is unticked; focus is then left wherever the refill put it.
            If Me.TasksBindingSource.Find("TaskID", lCurID) >= 0 Then
                dgvTasks.CurrentCell = dgvTasks.Item(iCurColIndex, Me.TasksBindingSource.Find("TaskID", lCurID))
            End If
        End If
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)

        LoadListSummaryCounts()
    End Sub

    Private Sub LoadListSummaryCounts()
        ' Purpose: Load checkbox summary counts and convert into text fields
        Try
            ' Each caption counts the rows of one filter alone: (True, False) for tasks left and
            ' (False, True) for tasks organized, whatever the checkboxes are set to.
            chkSummaryTasksLeft.Text = TasksTableAdapter.GetDataApproveNotes(True, False).Count & " tasks left"
            chkSummaryTasksOrganized.Text = TasksTableAdapter.GetDataApproveNotes(False, True).Count & " tasks organized"
            chkSummaryTasksLeft.Visible = True
            chkSummaryTasksOrganized.Visible = True
        Catch ex As Exception
            ' If either count query throws, both checkboxes are hidden and are not left showing
            ' old counts.
            chkSummaryTasksLeft.Visible = False
            chkSummaryTasksOrganized.Visible = False
        End Try
    End Sub

    Private Sub LoadEditInfoForms()
        ' The edit and info forms each keep their own adapter and dataset, so each is refilled
        ' with the grid's current checkbox filter.
        With frmEditTask
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then .TasksTableAdapter.Connection.ConnectionString &= ";Pwd='DB_PASSWORD_PLACEHOLDER'"
            .TasksTableAdapter.FillApproveNotes(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        End With

        With frmInfoTask
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then .TasksTableAdapter.Connection.ConnectionString &= ";Pwd='DB_PASSWORD_PLACEHOLDER'"
            .TasksTableAdapter.FillApproveNotes(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        End With
    End Sub


End Class
