Public Class frmAssignTasksRepeats

    'Declarations

    Private iRowsToDelete As Short

    Private Sub UpdateForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, dgvTasks.MouseMove

        ' Reloads only when something has set Tag to True; LoadData resets it to False.
        If Me.Tag Then LoadData()

    End Sub

    Private Sub frmAssignTasksRepeats_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Load data in grid and tally summary numbers
        LoadData()

        'Bold link on Organize page
        Call LoadForm(Me)
        frmOrganize.lnkCompletionRepeats.LinkVisited = True

    End Sub

    Private Sub frmAssignTasksRepeats_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd

        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)

    End Sub

    Private Sub chkSummaryTasks_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSummaryTasksLeft.CheckedChanged, chkSummaryTasksOrganized.CheckedChanged

        'Reload data using new filter
        LoadData()

    End Sub

    Private Sub dgvTasks_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.DoubleClick

        'Load edit forms
        Call UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
        Call LoadEditInfoForms()
        Call EditTask(TasksBindingSource, TasksTableAdapter)

    End Sub

    Private Sub dgvTasks_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellChanged

        'Show count as label (row/total rows)
        Try
            lblGridTasks.Text = "Current Tasks (" & CStr(dgvTasks.CurrentRow.Index + 1) & "/" & _
                CStr(dgvTasks.Rows.Count + CInt(dgvTasks.AllowUserToAddRows)) & ")"
        Catch ex As Exception
            lblGridTasks.Text = "Current Tasks"
        End Try

    End Sub

    Private Sub dgvTasks_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvTasks.DataError

        Call DisplayDataGridErrorMessage(e.Exception, "Task")

    End Sub

    Private Sub dgvTasks_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvTasks.CellFormatting

        'Format tooltips
        Call DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, sender, dgcTaskTtl.Name)

    End Sub

    Private Sub dgvTasks_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvTasks.UserDeletingRow

        'Warn user about deleting entire tasks
        e.Cancel = CancelDeleteDataGridRows(iRowsToDelete, dgvTasks, "tasks")
        iRowsToDelete -= 1

    End Sub

    Private Sub dgvTasks_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvTasks.MouseDown

        'A right-click first moves the current row under the pointer
        Dim hti As DataGridView.HitTestInfo = dgvTasks.HitTest(e.X, e.Y)
        If hti.RowIndex >= 0 Then dgvTasks.CurrentCell = dgvTasks(dgvTasks.CurrentCell.ColumnIndex, hti.RowIndex)

    End Sub

    Private Sub csTasks_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles csTasks.ItemClicked, csiTaskExcel.DropDownItemClicked

        'Save any row edits when leaving the row
        If {"csiTaskInfo", "csiTaskEdit"}.Contains(e.ClickedItem.Name) Then
            Call UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
            Call LoadEditInfoForms()
        End If

        'Execute click event
        ClickTaskContextMenuButton(e.ClickedItem, dgvTasks, TasksTableAdapter)

        'Refresh summary data if needed
        Call LoadListSummaryCounts()
        If Me.Tag Then LoadData()

    End Sub

    Private Sub csiTaskPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csiTaskPreview.Click

        PreviewListTasks(dgvTasks, TasksTableAdapter, Me.Text)

    End Sub

    Private Sub csiTaskPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csiTaskPrint.Click

        Call PrintListTasks(dgvTasks, TasksTableAdapter, Me.Text)

    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTaskNotRepeating.Click

        'Execute click event
        ClickTaskContextMenuButton(sender, dgvTasks, TasksTableAdapter)

        'Refresh summary data if needed
        Call LoadListSummaryCounts()
        If Me.Tag Then LoadData()

    End Sub

    ''' <summary>
    ''' Saves pending edits and refills the edit and info forms before the shared handler opens
    ''' the editor on its Repeat tab.
    ''' </summary>
    Private Sub btnTaskEnterRepeat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTaskEnterRepeat.Click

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

        Dim iOriginalColumnIndex As Integer = -1
        Dim lOriginalRowID As Long

        Me.Tag = False

        'Save original cell selection
        If dgvTasks.CurrentCell IsNot Nothing Then
            lOriginalRowID = CType(CType(Me.TasksBindingSource.Current, System.Data.DataRowView).Row, TaskDBDataSet.TasksRow).TaskID
            iOriginalColumnIndex = dgvTasks.CurrentCell.ColumnIndex
        End If

        'Add sql pwd to connection string
        If Not TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then TasksTableAdapter.Connection.ConnectionString &= sPswd

        'Fill data
        Me.TasksTableAdapter.FillAssignRepeats(Me.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)

        'Restore row selection
        If lOriginalRowID > 0 And iOriginalColumnIndex >= 0 Then If Me.TasksBindingSource.Find("TaskID", lOriginalRowID) >= 0 Then Me.dgvTasks.CurrentCell = Me.dgvTasks(iOriginalColumnIndex, Me.TasksBindingSource.Find("TaskID", lOriginalRowID))

        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)

        Call LoadListSummaryCounts()

    End Sub

    ''' <summary>
    ''' (True, False) counts the tasks left and (False, True) the tasks organized.
    ''' </summary>
    Private Sub LoadListSummaryCounts()

        Try
            chkSummaryTasksLeft.Text = CStr(TasksTableAdapter.GetDataAssignRepeats(True, False).Count) & " tasks left"
            chkSummaryTasksOrganized.Text = CStr(TasksTableAdapter.GetDataAssignRepeats(False, True).Count) & " tasks organized"
            chkSummaryTasksLeft.Visible = True
            chkSummaryTasksOrganized.Visible = True
        Catch ex As Exception
            chkSummaryTasksLeft.Visible = False
            chkSummaryTasksOrganized.Visible = False
        End Try

    End Sub

    ''' <summary>
    ''' Both forms are filled with the same two filter flags as this grid.
    ''' </summary>
    Private Sub LoadEditInfoForms()

        With frmEditTask
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then .TasksTableAdapter.Connection.ConnectionString &= sPswd
            .TasksTableAdapter.FillAssignRepeats(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        End With

        With frmInfoTask
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then .TasksTableAdapter.Connection.ConnectionString &= sPswd
            .TasksTableAdapter.FillAssignRepeats(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        End With

    End Sub

End Class
