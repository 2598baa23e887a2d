Imports System.Data.SqlServerCe
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.PowerPacks

Public Class frmAssignTasksPriority
    Dim iRowsToDelete As Int16

#Region "Form Level"
    ''' <summary>
    ''' Me.Tag is the pending-reload flag. CType of an empty Tag gives False, so nothing reloads
    ''' until something sets it True. Handling MouseMove as well catches a flag set while this form
    ''' is already active.
    ''' </summary>
    Private Sub UpdateForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, dgvTasks.MouseMove
        'Checks whether the data should be reloaded
        If CType(Me.Tag, Boolean) Then LoadData()
    End Sub

    Private Sub frmAssignTasksPriority_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadData()
        LoadForm(Me)
        'Organize
        frmOrganize.lnkSectionCompletion.LinkVisited = True
        frmOrganize.lnkCompletionPriority.LinkVisited = True
    End Sub

    Private Sub frmAssignTasksPriority_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ResizeEnd
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub
#End Region

#Region "Tasks"
    Private Sub chkSummaryTasks_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSummaryTasksLeft.CheckedChanged, chkSummaryTasksOrganized.CheckedChanged
        LoadData()
    End Sub

    Private Sub dgvTasks_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.Sorted
        'Keep the current cell
        dgvTasks.FirstDisplayedCell = dgvTasks.CurrentCell

        'Specify Sort sort order in the BindingSource that populates the DataGridView
        TasksBindingSource.Sort = dgvTasks.SortedColumn.DataPropertyName
        ' The BindingSource sort string takes the form "Column DESC" for descending order.
        If dgvTasks.SortOrder = SortOrder.Descending Then
            TasksBindingSource.Sort &= " DESC"
        End If
    End Sub

    Private Sub dgvTasks_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellChanged
        'Updates the summary count on the Grid Title Label
        'Catches exceptions
        Try
            ' CInt(True) is -1 in Visual Basic, so the placeholder new row is taken off the total:
            ' 6 grid rows with AllowUserToAddRows gives 6 + (-1) = 5. With it False, as the
            ' designer sets it, nothing is taken off. When there is no current row, the exception
            ' leaves the plain title.
            lblGridTasks.Text = "Current Tasks (" & dgvTasks.CurrentRow.Index + 1 & "/" & dgvTasks.Rows.Count + CInt(dgvTasks.AllowUserToAddRows) & ")"
        Catch ex As Exception
            lblGridTasks.Text = "Current Tasks"
        End Try
    End Sub

    Private Sub dgvTasks_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.DoubleClick
        ' Saves pending changes and refreshes the edit forms before editing, so they work on
        ' current data.
        UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
        LoadEditInfoForms()

        EditTask(TasksBindingSource, TasksTableAdapter)
    End Sub

    Private Sub dgvTasks_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvTasks.DataError
        'Catches exceptions
        DisplayDataGridErrorMessage(e.Exception, "Task")
    End Sub

    Private Sub dgvTasks_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvTasks.CellFormatting
        'Display the entire title of a task when the cursor hovers over any row's title
        DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, sender, dgcTaskTtl.Name)

        'Turn past dates red
        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskPlanDate.Name, e.CellStyle)
    End Sub

    Private Sub dgvTasks_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles dgvTasks.CellValidating
        ValidateTaskDataGridViewCell(TasksBindingSource, sender, e)
    End Sub

    Private Sub dgvTasks_CellValidated(sender As Object, e As DataGridViewCellEventArgs) Handles dgvTasks.CellValidated
        'Remove error 
        sender.Rows(e.RowIndex).ErrorText = ""
    End Sub

    Private Sub dgvTasks_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvTasks.UserDeletingRow
        'Cancels the deletion of a row
        e.Cancel = CancelDeleteDataGridRows(iRowsToDelete, dgvTasks, "tasks")

        ' The event fires once per selected row, so the count drops on every call, including
        ' cancelled ones.
        iRowsToDelete -= 1
    End Sub

    Private Sub dgvTasks_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles dgvTasks.CurrentCellDirtyStateChanged
        'Automatically saves the data in the data grid view after a checkbox value is changed
        If Not dgvTasks.IsCurrentCellDirty Then UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
    End Sub

    Private Sub dgvTasks_ColumnHeaderMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvTasks.ColumnHeaderMouseClick
        ' Turns off auto-size for a clicked header, so later auto-resizes leave that column's
        ' width alone.
        dgvTasks.Columns(e.ColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
    End Sub

    Private Sub dgvTasks_MouseDown(sender As Object, e As MouseEventArgs) Handles dgvTasks.MouseDown
        'Measure the row index on a mouse down event so that the ContextMenuStrip
        'knows what it should edit

        'Gets the row index of the mouse's current location
        Dim rowIndexClick As Integer = dgvTasks.HitTest(e.X, e.Y).RowIndex
        'If the row is not an empty selction (which would be -1)
        'then update the current cell to that row and the current column.
        If rowIndexClick >= 0 Then
            ' Keeps the current column and moves only the row, so the context menu acts on the row
            ' under the cursor.
            dgvTasks.CurrentCell = dgvTasks(dgvTasks.CurrentCell.ColumnIndex, rowIndexClick)
        End If
    End Sub
#End Region

#Region "Context Menu"
    ''' <summary>
    ''' Checks which context menu item was clicked and executes the appropriate procedure.
    ''' </summary> 
    Private Sub csTasks_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles csTasks.ItemClicked, csiTaskExcel.DropDownItemClicked, ToolStripMenuItem3.DropDownItemClicked
        Select Case e.ClickedItem.Name
            ' Info and Edit must save and refresh the other forms before the shared handler opens
            ' them, or they show stale rows.
            Case csiTaskInfo.Name, csiTaskEdit.Name
                'These context menu item names need all the other forms to be updated
                'Update the binding sources for the child and parent form
                UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
                LoadEditInfoForms()
        End Select

        'Perform the context menu item on the item clicked
        ClickTaskContextMenuButton(e.ClickedItem, dgvTasks, TasksTableAdapter)

        'Reload the list summary counts
        LoadListSummaryCounts()

        'Reloads the data if it needs an update after the ClickContextMenuButton Sub is ran
        If CType(Me.Tag, Boolean) Then LoadData()
    End Sub

    Private Sub csiTaskPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles csiTaskPreview.Click
        PreviewListTasks(dgvTasks, TasksTableAdapter, Me.Text)
    End Sub

    Private Sub csiTaskPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles csiTaskPrint.Click
        PrintListTasks(dgvTasks, TasksTableAdapter, Me.Text)
    End Sub

    Private Sub Button_Click(sender As Object, e As EventArgs) Handles btnTaskInProgress.Click, btnTaskHigh.Click, btnTaskMedium.Click, btnTaskLow.Click
        'Perform the context menu item on the item clicked
        ClickTaskContextMenuButton(sender, dgvTasks, TasksTableAdapter)

        'Reload the list summary counts
        LoadListSummaryCounts()

        ' The button action may set Tag True to ask for a full reload.
        If CType(Me.Tag, Boolean) Then LoadData()
    End Sub
#End Region

#Region "Procedures and Functions"
    ''' <summary>
    ''' Calls the database and updates the data 
    ''' </summary>
    Sub LoadData()
        ' RowID stays 0 when nothing is selected, which skips the restore step below.
        Dim RowID As Long
        Dim iCurrentCol As Integer = -1

        'Indicates that the data is loading so there is no need for it to be loaded again 
        Me.Tag = False

        ' Filling replaces every row because ClearBeforeFill is True, so the selection is kept by
        ' TaskID and column rather than by row index.
        If Not dgvTasks.CurrentCell Is Nothing Then
            'Stores the RowID (if it exists) containing the previously selected cell (if it exists)
            RowID = CType(CType(TasksBindingSource.Current, DataRowView).Row, TaskDBDataSet.TasksRow).TaskID
            iCurrentCol = dgvTasks.CurrentCell.ColumnIndex
        End If

        If Not TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd='<database-password>'") Then TasksTableAdapter.Connection.ConnectionString &= ";Pwd='<database-password>'"
        'Load the Update table data
        TasksTableAdapter.FillAssignPriority(Me.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)

        'Directs the user back in the datagrid view to the last cell if there
        'was a previously selected one
        If (RowID > 0 And iCurrentCol >= 0) Then
            'If there's only one thing in the list and it was deleted, index returns value -1, showing it is not found
            If TasksBindingSource.Find("TaskID", RowID) >= 0 Then dgvTasks.CurrentCell = dgvTasks(iCurrentCol, TasksBindingSource.Find("TaskID", RowID))
        End If

        'Resize the columns in the Datagridview control to window width
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)

        'Updates the summary count on the Left and completed Check Boxes
        LoadListSummaryCounts()
    End Sub

    Private Sub LoadListSummaryCounts()
        'Updates the summary count on the Left and completed Check Boxes
        Try
            ' Both counts use fixed filters, so they do not change with the checkboxes. Any
            ' failure hides both checkboxes rather than leaving old counts showing.
            chkSummaryTasksLeft.Text = TasksTableAdapter.GetDataAssignPriority(True, False).Count & " tasks left"
            chkSummaryTasksOrganized.Text = TasksTableAdapter.GetDataAssignPriority(False, True).Count & " tasks organized"
            chkSummaryTasksLeft.Visible = True
            chkSummaryTasksOrganized.Visible = True
        Catch ex As Exception
            chkSummaryTasksLeft.Visible = False
            chkSummaryTasksOrganized.Visible = False
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same checkbox filters as this grid, so the other forms hold the same set of rows.
    ''' </summary>
    Private Sub LoadEditInfoForms()
        'Update any forms in an active status that uses the task table data
        With frmEditTask
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd='<database-password>'") Then .TasksTableAdapter.Connection.ConnectionString &= ";Pwd='<database-password>'"
            .TasksTableAdapter.FillAssignPriority(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        End With
        With frmInfoTask
            If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd='<database-password>'") Then .TasksTableAdapter.Connection.ConnectionString &= ";Pwd='<database-password>'"
            .TasksTableAdapter.FillAssignPriority(.TaskDBDataSet.Tasks, chkSummaryTasksLeft.Checked, chkSummaryTasksOrganized.Checked)
        End With
    End Sub
#End Region
End Class
