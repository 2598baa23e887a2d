Public Class frmRemoveTasksDuplicates

    'Declarations

    Private iRowsToDelete As Short

    Private Sub UpdateForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, dgvTasks.MouseMove, dgvTitles.MouseMove

        ' Reloads only when something has set Tag to True; LoadData resets it to False.
        If Me.Tag Then LoadData()

    End Sub

    Private Sub frmRemoveTasksDuplicates_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Load data in grids and tally summary numbers
        LoadData()

        'Bold link on Organize page
        Call LoadForm(Me)
        frmOrganize.lnkCompletionDuplicates.LinkVisited = True

    End Sub

    Private Sub chkSummaryTasks_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSummaryTasksLeft.CheckedChanged, chkSummaryTasksOrganized.CheckedChanged

        'Reload data using new filter
        LoadData()

    End Sub

    ''' <summary>
    ''' The task grid lists the tasks with the title selected in the title grid.
    ''' </summary>
    Private Sub TasksTitlesBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TasksTitlesBindingSource.PositionChanged

        If TasksTitlesBindingSource.Position < 0 Then
            TasksBindingSource.Filter = sFilterTasksNone
        Else
            TasksBindingSource.Filter = "Ttl='" & Replace(CType(TasksTitlesBindingSource.Current, DataRowView)("Ttl"), "'", "''") & "'"
        End If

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
            lblGridTasks.Text = "Current Tasks (" & CStr(dgvTasks.CurrentRow.Index + 1) & "/" & CStr(dgvTasks.Rows.Count) & ")"
        Catch ex As Exception
            lblGridTasks.Text = "Current Tasks"
        End Try

    End Sub

    Private Sub dgvTasks_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvTasks.DataError

        Call DisplayDataGridErrorMessage(e.Exception, "Task")

    End Sub

    Private Sub dgvTasks_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvTasks.CellFormatting

        'Format tooltips, and past due dates red
        Call DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, sender, dgcTaskTtl.Name)
        Call TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskDueDate.Name, e.CellStyle)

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

    ''' <summary>
    ''' Titles left are those of two or more tasks (FillDuplicates); titles organized are those of
    ''' a single task. The tasks beside them are the active ones, filtered on the selected title.
    ''' The selection goes back to the same title.
    ''' </summary>
    Public Sub LoadData()

        Dim sOriginalTitle As String = Nothing

        Me.Tag = False

        If TasksTitlesBindingSource.Position >= 0 Then sOriginalTitle = CType(TasksTitlesBindingSource.Current, DataRowView)("Ttl")

        'Add sql pwd to connection string
        If Not TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then TasksTableAdapter.Connection.ConnectionString &= sPswd
        If Not TasksTitlesTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then TasksTitlesTableAdapter.Connection.ConnectionString &= sPswd

        'Fill data
        Me.TasksTableAdapter.FillActive(Me.TaskDBDataSet.Tasks)
        Me.TaskDBDataSet.TasksTitles.Clear()
        If chkSummaryTasksLeft.Checked Then Me.TaskDBDataSet.TasksTitles.Merge(TasksTitlesTableAdapter.GetDataDuplicates())
        If chkSummaryTasksOrganized.Checked Then Array.ForEach(TasksTitlesTableAdapter.GetData().Select("TaskCnt = 1"), AddressOf Me.TaskDBDataSet.TasksTitles.ImportRow)

        'Restore title selection
        If sOriginalTitle IsNot Nothing AndAlso TasksTitlesBindingSource.Find("Ttl", sOriginalTitle) >= 0 Then TasksTitlesBindingSource.Position = TasksTitlesBindingSource.Find("Ttl", sOriginalTitle)
        TasksTitlesBindingSource_PositionChanged(Me, EventArgs.Empty)

        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)

        Call LoadListSummaryCounts()

    End Sub

    ''' <summary>
    ''' Counts titles: those of two or more tasks left, those of a single task organized.
    ''' </summary>
    Private Sub LoadListSummaryCounts()

        Try
            chkSummaryTasksLeft.Text = CStr(TasksTitlesTableAdapter.GetDataDuplicates().Count) & " tasks left"
            chkSummaryTasksOrganized.Text = CStr(TasksTitlesTableAdapter.GetData().Select("TaskCnt = 1").Length) & " tasks organized"
            chkSummaryTasksLeft.Visible = True
            chkSummaryTasksOrganized.Visible = True
        Catch ex As Exception
            chkSummaryTasksLeft.Visible = False
            chkSummaryTasksOrganized.Visible = False
        End Try

    End Sub

    ''' <summary>
    ''' Both forms hold the same active tasks as this grid.
    ''' </summary>
    Private Sub LoadEditInfoForms()

        With frmEditTask
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then .TasksTableAdapter.Connection.ConnectionString &= sPswd
            .TasksTableAdapter.FillActive(.TaskDBDataSet.Tasks)
        End With

        With frmInfoTask
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then .TasksTableAdapter.Connection.ConnectionString &= sPswd
            .TasksTableAdapter.FillActive(.TaskDBDataSet.Tasks)
        End With

    End Sub

End Class
