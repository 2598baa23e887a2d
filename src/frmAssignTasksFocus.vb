''' <summary>
''' Shows two task grids backed by one database: dgvTasks lists tasks filtered by the short, mid and
''' long term checkboxes, and dgvTasksFocus lists the tasks currently in focus. LoadData refills
''' both grids while keeping the selected cell, and it also refreshes the task counts shown on the
''' checkboxes. Edits typed into either grid are saved through UpdateTasksTable once a cell stops
''' being dirty. The context menu and print actions pick their grid from the dgv field, which holds
''' the last grid the mouse moved over. Me.Tag works as a reload flag: handlers call LoadData only
''' while it is true, and LoadData clears it.
''' </summary>
Public Class frmAssignTasksFocus
    Private Sub UpdateForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Reloads on activation only when the Tag flag is set, so the grids are not refilled each
        ' time the form gets focus.
        If Me.Tag Then
            LoadData()
        End If
    End Sub

    Private Sub frmAssignTasksFocus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' LoadData runs before LoadForm, so the grids already hold rows when the shared form setup
        ' runs.
        LoadData()
        LoadForm(Me)
        frmOrganize.lnkPlanningFocus.LinkVisited = True
    End Sub

    Private Sub frmAssignTasksFocus_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ResizeEnd
        ' Sizes columns to the rows on screen only, which keeps resizing cheap on long lists.
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub
    Private Sub chkSummaryTasks_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSummaryTasksShort.CheckedChanged, chkSummaryTasksMid.CheckedChanged, chkSummaryTasksLong.CheckedChanged
        ' The three checkboxes are filters passed to FillAssignFocus, so any change refills the
        ' grid.
        LoadData()
    End Sub
#Region "Tasks"
    Private Sub dgvTasks_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.DoubleClick
        'Loads data into the Tasks table
        UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
        'Reloads the info and edit fields
        LoadEditInfoForms()
        'Edit task
        EditTask(TasksBindingSource, TasksTableAdapter)
    End Sub
    Private Sub dgvTasks_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.Sorted
        ' Keeps the current cell on screen after the reorder.
        dgvTasks.FirstDisplayedCell = dgvTasks.CurrentCell
        ' Copies the grid's sort into the binding source so that refills keep the same order and
        ' positions from Find line up with grid rows; a descending sort on property P becomes "P
        ' DESC".
        TasksBindingSource.Sort = dgvTasks.SortedColumn.DataPropertyName
        If dgvTasks.SortOrder = SortOrder.Descending Then TasksBindingSource.Sort = TasksBindingSource.Sort & " DESC"
    End Sub
    Private Sub dgvTasks_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellChanged
        ' CType(True, Integer) is -1 in VB, which drops the blank new row from the total: with 5
        ' tasks plus the new row, Rows.Count is 6, and a current row at index 2 shows "Tasks
        ' (3/5)". When there is no current row, the exception falls back to the plain caption.
        Try : lblGridTasks.Text = "Tasks (" & dgvTasks.CurrentRow.Index + 1 & "/" & dgvTasks.Rows.Count + CType(dgvTasks.AllowUserToAddRows, Integer) & ")" : Catch ex As Exception : lblGridTasks.Text = "Tasks" : End Try
    End Sub
    Private Sub dgvTasks_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvTasks.DataError
        DisplayDataGridErrorMessage(e.Exception, "Task")
    End Sub
    Private Sub dgvTasks_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvTasks.CellFormatting
        DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, sender, dgcTaskTtl.Name)
    End Sub
    Private Sub dgvTasks_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvTasks.CellValidating
        ValidateTaskDataGridViewCell(TasksBindingSource, sender, e)
    End Sub
    Private Sub dgvTasks_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTasks.CellValidated
        ' Clears any row error set during validation once the cell passes.
        sender.Rows(e.RowIndex).ErrorText = ""
    End Sub
    ''' <summary>
    ''' Counter shared by both grids' delete handlers and passed to CancelDeleteDataGridRows; it
    ''' drops by one for each row event the grid raises.
    ''' </summary>
    Private iRowsToDelete As Int16
    Private Sub dgvTasks_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvTasks.UserDeletingRow
        e.Cancel = CancelDeleteDataGridRows(iRowsToDelete, dgvTasks, "tasks")
        iRowsToDelete -= 1
    End Sub
    Private Sub dgvTasks_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellDirtyStateChanged
        'Updates the modified row
        If dgvTasks.IsCurrentCellDirty = False Then
            ' IsCurrentCellDirty turning false means the edit was committed, so the row is saved
            ' at that point and not on every keystroke.
            UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
        End If
    End Sub
    Private Sub dgvTasks_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvTasks.ColumnHeaderMouseClick
        ' After a header click, that column stops auto-sizing and keeps its current width.
        dgvTasks.Columns(e.ColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
    End Sub
    Private Sub dgvTasks_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvTasks.MouseDown
        'Allow single right click on the grid and have it show the context menu
        Dim intNewCurrentRowIndex As Integer = dgvTasks.HitTest(e.X, e.Y).RowIndex
        ' HitTest gives a negative RowIndex for headers and empty space, and those are ignored;
        ' otherwise the clicked row becomes current while the column stays the same, so a
        ' right-click menu acts on the row under the pointer.
        If Not (intNewCurrentRowIndex < 0) Then dgvTasks.CurrentCell = dgvTasks(dgvTasks.CurrentCell.ColumnIndex, intNewCurrentRowIndex)
    End Sub
#End Region
#Region "Tasks Focus"
    Private Sub dgvTasksFocus_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasksFocus.DoubleClick
        'Loads data into the Tasks table
        UpdateTasksTable(TasksBindingSourceFocus, TasksTableAdapterFocus, TaskDBDataSetFocus)
        'Reloads the info and edit fields
        LoadEditInfoFormsFocus()
        'Edit task
        EditTask(TasksBindingSourceFocus, TasksTableAdapterFocus)
    End Sub
    Private Sub dgvTasksFocus_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasksFocus.Sorted
        dgvTasksFocus.FirstDisplayedCell = dgvTasksFocus.CurrentCell
        TasksBindingSourceFocus.Sort = dgvTasksFocus.SortedColumn.DataPropertyName
        If dgvTasksFocus.SortOrder = SortOrder.Descending Then TasksBindingSourceFocus.Sort = TasksBindingSourceFocus.Sort & " DESC"
    End Sub
    Private Sub dgvTasksFocus_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasksFocus.CurrentCellChanged
        ' Works the same as the dgvTasks counter label, applied to the focus grid.
        Try : lblGridTasksFocus.Text = "Focus Tasks (" & dgvTasksFocus.CurrentRow.Index + 1 & "/" & dgvTasksFocus.Rows.Count + CType(dgvTasksFocus.AllowUserToAddRows, Integer) & ")" : Catch ex As Exception : lblGridTasksFocus.Text = "Focus Tasks" : End Try
    End Sub
    Private Sub dgvTasksFocus_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvTasksFocus.DataError
        DisplayDataGridErrorMessage(e.Exception, "Task")
    End Sub
    Private Sub dgvTasksFocus_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvTasksFocus.CellFormatting
        DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, sender, dgcTaskTtlFocus.Name)
        ' Checks the plan date and due date columns separately and colours them red once the date
        ' has passed.
        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskPlanDateFocus.Name, e.CellStyle)
        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskDueDateFocus.Name, e.CellStyle)
    End Sub
    Private Sub dgvTasksFocus_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvTasksFocus.CellValidating
        ValidateTaskDataGridViewCell(TasksBindingSourceFocus, sender, e)
    End Sub
    Private Sub dgvTasksFocus_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTasksFocus.CellValidated
        sender.Rows(e.RowIndex).ErrorText = ""
    End Sub
    Private Sub dgvTasksFocus_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvTasksFocus.UserDeletingRow
        e.Cancel = CancelDeleteDataGridRows(iRowsToDelete, dgvTasksFocus, "tasks")
        ' Decrements the same counter the dgvTasks handler uses.
        iRowsToDelete -= 1
    End Sub
    Private Sub dgvTasksFocus_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasksFocus.CurrentCellDirtyStateChanged
        'Updates the modified row
        If dgvTasksFocus.IsCurrentCellDirty = False Then
            ' Saves through the focus adapter and dataset, which are separate from those behind
            ' dgvTasks.
            UpdateTasksTable(TasksBindingSourceFocus, TasksTableAdapterFocus, TaskDBDataSetFocus)
        End If
    End Sub
    Private Sub dgvTasksFocus_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvTasksFocus.ColumnHeaderMouseClick
        dgvTasksFocus.Columns(e.ColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
    End Sub
#End Region
#Region "Functions Tasks"
    ''' <summary>
    ''' Handles both the top-level menu and two of its dropdowns, so the item name decides the
    ''' action and dgv decides the grid.
    ''' </summary>
    Private Sub csTasks_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles csTasks.ItemClicked, csiTaskExcel.DropDownItemClicked, ToolStripMenuItem3.DropDownItemClicked
        'determines which data grid this context menu was opened from
        Dim sDgv As String = dgv.Name
        Select Case sDgv
            Case dgvTasks.Name
                Select Case e.ClickedItem.Name
                    ' Info and Edit need the row saved and the edit and info forms refilled before
                    ' ClickTaskContextMenuButton opens them.
                    Case "csiTaskInfo", "csiTaskEdit"
                        'Loads data into the Tasks table
                        UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
                        'Reloads the info and edit fields
                        LoadEditInfoForms()
                End Select
                ClickTaskContextMenuButton(e.ClickedItem, dgvTasks, TasksTableAdapter)
            Case dgvTasksFocus.Name
                Select Case e.ClickedItem.Name
                    Case "csiTaskInfo", "csiTaskEdit"
                        'Loads data into the Tasks table
                        UpdateTasksTable(TasksBindingSourceFocus, TasksTableAdapterFocus, TaskDBDataSetFocus)
                        'Reloads the info and edit fields
                        LoadEditInfoFormsFocus()
                End Select
                ClickTaskContextMenuButton(e.ClickedItem, dgvTasksFocus, TasksTableAdapter)
        End Select
        'Reloads the summary counts
        LoadListSummaryCounts()
        ' Refills the grids only while the Tag flag is set.
        If Me.Tag Then LoadData()
    End Sub
    Private Sub csiTaskPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles csiTaskPreview.Click
        'determines which data grid this context menu was opened from
        Dim sDgv As String = dgv.Name
        Select Case sDgv
            Case dgvTasks.Name
                ' The main grid uses the form's caption as the report title, while the focus grid
                ' uses a fixed title.
                PreviewListTasks(dgvTasks, TasksTableAdapter, Text)
            Case dgvTasksFocus.Name
                PreviewListTasks(dgvTasksFocus, TasksTableAdapter, "Current Tasks to Complete")
        End Select
    End Sub
    Private Sub csiTaskPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles csiTaskPrint.Click
        'determines which data grid this context menu was opened from
        Dim sDgv As String = dgv.Name
        Select Case sDgv
            Case dgvTasks.Name
                ' Chooses its title the same way the preview handler does.
                PrintListTasks(dgvTasks, TasksTableAdapter, Text)
            Case dgvTasksFocus.Name
                PrintListTasks(dgvTasksFocus, TasksTableAdapter, "Current Tasks to Complete")
        End Select
    End Sub
    Private Sub btnTaskFocus_Click(sender As Object, e As EventArgs) Handles btnTaskFocus.Click
        'Determines when to focus on an item thus adding it to the dgvTaskFocus list
        ClickTaskContextMenuButton(sender, dgvTasks, TasksTableAdapter)
        ' Whatever the button changed, the counts are refreshed right away, while the grids are
        ' refilled only when the Tag flag is set.
        LoadListSummaryCounts()
        If Me.Tag Then LoadData()
    End Sub
    Private Sub btnTaskRemoveFocus_Click(sender As Object, e As EventArgs) Handles btnTaskRemoveFocus.Click
        'determines when to cancel focus on an item thus removing it from the dgvTaskFocus list
        ClickTaskContextMenuButton(sender, dgvTasksFocus, TasksTableAdapterFocus)
        LoadListSummaryCounts()
        If Me.Tag Then LoadData()
    End Sub
    ''' <summary>
    ''' Keeps the cell of the row selected on a reload or update
    ''' </summary>
    Public Sub LoadData()
        ' Stays at -1 while no cell is selected, which together with iRowId = 0 skips the restore
        ' step after the refill.
        Dim iColIndx As Integer = -1
        ' Clears the reload flag, so later handlers skip LoadData until Tag is set again.
        Me.Tag = False
        Dim iRowId As Long
        With dgvTasks
            If .CurrentCell IsNot Nothing Then
                Dim currRowView As DataRowView = CType(TasksBindingSource.Current, DataRowView)
                Dim currRow As TaskDBDataSet.TasksRow = CType(currRowView.Row, TaskDBDataSet.TasksRow)
                ' The TaskID is stored because the row's position can change after the refill.
                iRowId = currRow.TaskID
                iColIndx = .CurrentCell.ColumnIndex
            End If
        End With
        Dim cn As SqlServerCe.SqlCeConnection = TasksTableAdapter.Connection
        ' Adds the password clause only when none is present, so repeated reloads do not append it
        ' again.
        If Not cn.ConnectionString.Contains(";Pwd=") Then cn.ConnectionString &= ";Pwd='<database-password>'"
        ' Refills dgvTasks with the three checkbox states as the term filters.
        TasksTableAdapter.FillAssignFocus(TaskDBDataSet.Tasks, chkSummaryTasksShort.Checked, chkSummaryTasksMid.Checked, chkSummaryTasksLong.Checked)
        If iRowId > 0 And iColIndx >= 0 Then
            ' Find returns -1 when the task is no longer in the filtered result, and in that case
            ' the selection is left where the refill put it.
            If Not TasksBindingSource.Find("TaskID", iRowId) < 0 Then
                dgvTasks.CurrentCell = dgvTasks(iColIndx, TasksBindingSource.Find("TaskID", iRowId))
            End If
        End If
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)

        cn = TasksTableAdapterFocus.Connection
        If Not cn.ConnectionString.Contains(";Pwd=") Then cn.ConnectionString &= ";Pwd='<database-password>'"
        ' The focus grid is refilled without any filter, and its selection is not restored.
        TasksTableAdapterFocus.FillFocus(TaskDBDataSetFocus.Tasks)
        dgvTasksFocus.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
        LoadListSummaryCounts()
    End Sub
    Private Sub LoadListSummaryCounts()
        'Loads the summary of the counts
        Try
            ' Each query turns on exactly one term flag, so each checkbox shows the size of its
            ' own group, for example "4 short term tasks".
            chkSummaryTasksShort.Text = TasksTableAdapter.GetDataAssignFocus(True, False, False).Count & " short term tasks"
            chkSummaryTasksMid.Text = TasksTableAdapter.GetDataAssignFocus(False, True, False).Count & " mid term tasks"
            chkSummaryTasksLong.Text = TasksTableAdapter.GetDataAssignFocus(False, False, True).Count & " long term tasks"
            chkSummaryTasksShort.Visible = True
            chkSummaryTasksMid.Visible = True
            chkSummaryTasksLong.Visible = True
        Catch ex As Exception
            ' If any count query fails, all three filter checkboxes are hidden and not left
            ' showing partial counts.
            chkSummaryTasksShort.Visible = False
            chkSummaryTasksMid.Visible = False
            chkSummaryTasksLong.Visible = False
        End Try
    End Sub
    Private Sub LoadEditInfoForms()
#Region "Edit Task"
        With frmEditTask
            Dim cn As SqlServerCe.SqlCeConnection = .TasksTableAdapter.Connection
            If Not cn.ConnectionString.Contains(";Pwd=") Then cn.ConnectionString &= ";Pwd='<database-password>'"
            ' Fills frmEditTask with the same query and checkbox filters as dgvTasks, so that form
            ' holds the same rows as the grid.
            .TasksTableAdapter.FillAssignFocus(.TaskDBDataSet.Tasks, chkSummaryTasksShort.Checked, chkSummaryTasksMid.Checked, chkSummaryTasksLong.Checked)
        End With
#End Region
#Region "Info Task"
        With frmInfoTask
            Dim cn As SqlServerCe.SqlCeConnection = .TasksTableAdapter.Connection
            If Not cn.ConnectionString.Contains(";Pwd=") Then cn.ConnectionString &= ";Pwd='<database-password>'"
            ' frmInfoTask is filled the same way, so both forms match dgvTasks.
            .TasksTableAdapter.FillAssignFocus(.TaskDBDataSet.Tasks, chkSummaryTasksShort.Checked, chkSummaryTasksMid.Checked, chkSummaryTasksLong.Checked)
        End With
#End Region
    End Sub
    Private Sub LoadEditInfoFormsFocus()
#Region "Edit Task"
        With frmEditTask
            Dim cn As SqlServerCe.SqlCeConnection = .TasksTableAdapter.Connection
            If Not cn.ConnectionString.Contains(";Pwd=") Then cn.ConnectionString &= ";Pwd='<database-password>'"
            ' Uses FillFocus so frmEditTask holds the focus grid's rows.
            .TasksTableAdapter.FillFocus(.TaskDBDataSet.Tasks)
        End With
#End Region
#Region "Info Task"
        With frmInfoTask
            Dim cn As SqlServerCe.SqlCeConnection = .TasksTableAdapter.Connection
            If Not cn.ConnectionString.Contains(";Pwd=") Then cn.ConnectionString &= ";Pwd='<database-password>'"
            ' Uses FillFocus so frmInfoTask holds the focus grid's rows.
            .TasksTableAdapter.FillFocus(.TaskDBDataSet.Tasks)
        End With
#End Region
    End Sub
#End Region
    ''' <summary>
    ''' The grid the context menu and print handlers act on, set by whichever grid last received a
    ''' mouse move.
    ''' </summary>
    Private dgv As DataGridView
    Private Sub dgv_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvTasks.MouseMove, dgvTasksFocus.MouseMove
        ' Moving over either grid before right-clicking makes that grid the target of the context
        ' menu.
        dgv = sender
    End Sub

End Class
