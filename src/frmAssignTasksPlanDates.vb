Public Class frmAssignTasksPlanDates
    Private iRowsToDelete As Int16

#Region "Form Event Procedures"
    Private Sub UpdateForm(sender As Object, e As System.EventArgs) Handles Me.Activated, dgvTasks.MouseMove
        'Update form for changes from other forms
        If CBool(Me.Tag) Then LoadData()
    End Sub

    Private Sub TaskAdvancePlanDate_Click(sender As Object, e As EventArgs) Handles btnTaskAdvancePlanDate.Click, lbxDates.DoubleClick
        'Advance plan date(s)

        'Add plan date
        If lbxDates.SelectedIndex >= 0 Then

            'Advance selected dates for selected rows in tasks datagrid
            If mdlTasks.AdvancePlanDatesDataGridTasks(dgvTasks, TasksBindingSource, CDate(lbxDates.SelectedValue)) Then

                'Update task table
                UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)

                'Update all forms
                UpdateForms()

            End If

            'Refresh list counts
            LoadListSummaryCounts()

        End If

    End Sub

    Private Sub frmAssignTasksPlanDates_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Load form

        'Load graphic dates table adapter
        With TblNumbersTableAdapter.Connection
            .ConnectionString &= ";Pwd='<database-password>'"
        End With
        Me.TblNumbersTableAdapter.FillByDays(Me.TaskDBDataSet.tblNumbers, 7)

        LoadData()
        mdlForms.LoadForm(Me)

        'Mark section as complete
        My.Forms.frmOrganize.lnkSectionPlanning.LinkVisited = True
        My.Forms.frmOrganize.lnkPlanningPlanDates.LinkVisited = True

    End Sub

    Private Sub frmAssignTasksPlanDates_ResizeEnd(sender As Object, e As System.EventArgs) Handles MyBase.ResizeEnd
        'Adjust column width
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub

    Private Sub chkSummaryTasks_CheckedChanged(sender As Object, e As EventArgs) Handles chkSummaryTasksLeft.CheckedChanged, chkSummaryTasksOrganized.CheckedChanged
        'Change dates based on selection

        'Refresh data
        LoadData()

    End Sub

    Private Sub dgvTasks_Sorted(sender As Object, e As EventArgs) Handles dgvTasks.Sorted
        'When the datagrid sort changes, update the binding source sort

        'Change the selection
        dgvTasks.FirstDisplayedCell = dgvTasks.CurrentCell

        'Update the sort for binding source
        TasksBindingSource.Sort = dgvTasks.SortedColumn.DataPropertyName
        If dgvTasks.SortOrder = SortOrder.Descending Then
            TasksBindingSource.Sort &= " DESC"
        End If

    End Sub

    Private Sub dgvTasks_CurrentCellChanged(sender As Object, e As EventArgs) Handles dgvTasks.CurrentCellChanged
        'Change row counter

        Try
            lblGridTasks.Text = "Current Tasks (" & CStr(dgvTasks.CurrentRow.Index + 1) & "/" & CStr(dgvTasks.Rows.Count + CInt(dgvTasks.AllowUserToAddRows)) & ")"
        Catch ex As Exception
            lblGridTasks.Text = "Current Tasks"
        End Try

    End Sub

    Private Sub dgvTasks_DoubleClick(sender As Object, e As EventArgs) Handles dgvTasks.DoubleClick
        'Open form to edit from list

        'Update table adapter
        UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)

        LoadEditInfoForms()
        EditTask(TasksBindingSource, TasksTableAdapter)

    End Sub

    Private Sub dgvTasks_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles dgvTasks.DataError
        'Handle datagridview error

        DisplayDataGridErrorMessage(e.Exception, "Task")

    End Sub

    Private Sub dgvTasks_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgvTasks.CellFormatting
        'Tooltip
        DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, sender, Me.dgcTaskTtl.Name)

        'Turn past dates red
        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, Me.dgcTaskPlanDate.Name, e.CellStyle)
        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, Me.dgcTaskDueDate.Name, e.CellStyle)

    End Sub

    Private Sub dgvTasks_CellValidating(sender As Object, e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvTasks.CellValidating
        'Validate cell input

        'Validate cell
        ValidateTaskDataGridViewCell(TasksBindingSource, sender, e)

    End Sub

    Private Sub dgvTasks_CellValidated(sender As Object, e As DataGridViewCellEventArgs) Handles dgvTasks.CellValidated
        'Clear previous error message

        sender.Rows(e.RowIndex).ErrorText = ""

    End Sub

    Private Sub dgvTasks_UserDeletingRow(sender As Object, e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvTasks.UserDeletingRow
        'Ask to confirm delete

        'Confirm delete
        e.Cancel = CancelDeleteDataGridRows(iRowsToDelete, dgvTasks, "tasks")
        iRowsToDelete -= 1

    End Sub

    Private Sub dgvTasks_CurrentCellDirtyStateChanged(sender As Object, e As System.EventArgs) Handles dgvTasks.CurrentCellDirtyStateChanged
        'Enable auto commit change

        If Not dgvTasks.IsCurrentCellDirty Then

            'Add or edit task if task is edited
            UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)

        End If

    End Sub

    Private Sub dgvTasks_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvTasks.ColumnHeaderMouseClick
        'Turn off auto size when sorting column

        dgvTasks.Columns(e.ColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.None

    End Sub

    Private Sub dgvTasks_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvTasks.MouseDown
        'Make right-click select a row

        Dim iRowCntr As Integer = dgvTasks.HitTest(e.X, e.Y).RowIndex
        If iRowCntr >= 0 Then dgvTasks.CurrentCell = dgvTasks.Item(dgvTasks.CurrentCell.ColumnIndex, iRowCntr)

    End Sub

    Private Sub csTasks_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles csTasks.ItemClicked, csiTaskExcel.DropDownItemClicked, ToolStripMenuItem3.DropDownItemClicked
        'Handle a context menu choice for the selected task

        'Update table adapter if opening edit or info form
        If e.ClickedItem.Name = "csiTaskInfo" OrElse e.ClickedItem.Name = "csiTaskEdit" Then
            UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
            LoadEditInfoForms()
        End If

        'Open context menu form
        ClickTaskContextMenuButton(e.ClickedItem, dgvTasks, TasksTableAdapter)

        'Update task count
        LoadListSummaryCounts()

        'Refresh data
        If CBool(Me.Tag) Then LoadData()

    End Sub

    Private Sub csiTaskPreview_Click(sender As Object, e As EventArgs) Handles csiTaskPreview.Click
        'Print preview list

        PreviewListTasks(dgvTasks, TasksTableAdapter, Me.Text)

    End Sub

    Private Sub csiTaskPrint_Click(sender As Object, e As EventArgs) Handles csiTaskPrint.Click
        'Print list

        PrintListTasks(dgvTasks, TasksTableAdapter, Me.Text)

    End Sub

    Private Sub Button_Click(sender As Object, e As EventArgs) Handles btnTaskComplete.Click, btnTaskRemoveDates.Click, btnTaskInactive.Click
        'Click buttons
        ClickTaskContextMenuButton(sender, dgvTasks, TasksTableAdapter)

        'Update task count
        LoadListSummaryCounts()

        'Refresh data
        If CBool(Me.Tag) Then LoadData()

    End Sub
#End Region

#Region "Form Data"
    Public Sub LoadData()
        'Load form values
        Dim llTaskId As Int64
        Dim liCol As Integer = -1

        'Remember current row
        Me.Tag = False
        If dgvTasks.CurrentCell IsNot Nothing Then
            'Current row
            With CType(DirectCast(TasksBindingSource.Current, DataRowView).Row, DraroRel.TaskDBDataSet.TasksRow)
                llTaskId = .TaskID
                liCol = dgvTasks.CurrentCell.ColumnIndex
            End With
        End If

        'Load data for tasks
        With TasksTableAdapter.Connection
            If Not .ConnectionString.Contains(";Pwd='<database-password>'") Then .ConnectionString &= ";Pwd='<database-password>'"
        End With
        Me.TasksTableAdapter.FillAssignPlanDates(Me.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)

        'Select a row
        If (llTaskId > 0) And (liCol >= 0) Then
            If TasksBindingSource.Find("TaskID", llTaskId) >= 0 Then
                dgvTasks.CurrentCell = dgvTasks(liCol, TasksBindingSource.Find("TaskID", llTaskId))
            End If
        End If

        'Adjust column width
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)

        'Load summary counts
        LoadListSummaryCounts()

    End Sub

    Private Sub LoadListSummaryCounts()
        'Get counts

        Try

            'Set total
            Me.chkSummaryTasksLeft.Text = CStr(Me.TasksTableAdapter.GetDataAssignPlanDates(True, False).Count) & " tasks left"
            Me.chkSummaryTasksOrganized.Text = CStr(Me.TasksTableAdapter.GetDataAssignPlanDates(False, True).Count) & " tasks organized"

            'Show controls
            Me.chkSummaryTasksLeft.Visible = True
            Me.chkSummaryTasksOrganized.Visible = True

        Catch ex As Exception

            chkSummaryTasksLeft.Visible = False
            chkSummaryTasksOrganized.Visible = False

        End Try

    End Sub

    Private Sub LoadEditInfoForms()
        'Load dependent forms

        With My.Forms.frmEditTask
            With .TasksTableAdapter.Connection
                If Not .ConnectionString.Contains(";Pwd=") Then .ConnectionString &= ";Pwd='<database-password>'"
            End With

            .TasksTableAdapter.FillAssignPlanDates(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        End With

        With My.Forms.frmInfoTask
            With .TasksTableAdapter.Connection
                If Not .ConnectionString.Contains(";Pwd=") Then .ConnectionString &= ";Pwd='<database-password>'"
            End With

            .TasksTableAdapter.FillAssignPlanDates(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        End With

    End Sub
#End Region

End Class
