Imports DraroRel.DateHandler
Imports DraroRel.TaskDBDataSetTableAdapters

Partial Public Class frmFindTasks
  Inherits System.Windows.Forms.Form

#Region " Procedures, Events, and Functions "

#Region " General Procedures & Functions "

  ''' <summary>
  ''' Handles both Activated and MouseMove over the grid, so a reload requested through Me.Tag
  ''' happens as soon as the user comes back to the form. LoadData sets Tag to False, so each
  ''' request reloads once.
  ''' </summary>
  Private Sub UpdateForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, dgvTasks.MouseMove
    If Me.Tag Then LoadData()
  End Sub

  ''' <summary>
  ''' Only the search text is kept. The section check boxes are not saved, and Load unchecks them
  ''' again through btnClear_Click.
  ''' </summary>
  Private Sub frmFindTasks_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    'Parameters:  None
    'Purpose:  Save the user options when the form closes
    'Returns:  Nothing

    'DONE 2.8: don't leave the filter on save
    '            just save the criteria if they're hanging around when they don't want them
    My.Settings.CriteriaTasks = txtContains.Text
  End Sub

  ''' <summary>
  ''' The order matters. Every value set below raises a changed event that ticks a section check
  ''' box, and the closing btnClear_Click unticks them all.
  ''' </summary>
  Private Sub frmFindTasks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    'Parameters:  None
    'Purpose:  Load the data
    'Returns:  Nothing

    LoadData()

    'Add password for Information 
    TasksCategoriesTableAdapter.Connection.ConnectionString = TasksCategoriesTableAdapter.Connection.ConnectionString & ";Pwd='YOUR_DB_PASSWORD'"
    ' The categories must be filled before the loop below, because clbCategory is built from this
    ' table.
    TasksCategoriesTableAdapter.Fill(Me.TaskDBDataSet.TasksCategories)
    ' This raises TextChanged, which ticks chkContains. btnClear_Click at the end unticks it, so
    ' the restored text is shown but not applied.
    txtContains.Text = My.Settings.CriteriaTasks
    ' Selecting an index raises SelectedValueChanged, which sets nudDuration to its default for
    ' that unit. SelectionChangeCommitted is not raised by code, so only the nudDuration change
    ' ticks chkDuration here.
    cbxDurationMeasurement.SelectedIndex = 0
    cbxDurationComparison.SelectedIndex = 0
    With Me.TaskDBDataSet.TasksCategories
      ' The list items are the raw Ctgry strings, and CreateFilter puts them straight into its
      ' In(...) clause.
      For index As Integer = 0 To .Rows.Count - 1
        clbCategory.Items.Add(.Item(index).Ctgry)
      Next
    End With

    ' If a bound moves past the current Value, the picker changes its Value and ticks the section.
    ' The completed and added "To" pickers stop at today.
    dtpPlannedFrom.MinDate = Today.AddYears(-100)
    dtpPlannedFrom.MaxDate = Today.AddYears(100)
    dtpDueFrom.MinDate = Today.AddYears(-100)
    dtpDueTo.MaxDate = Today.AddYears(100)
    dtpCompletedFrom.MinDate = Today.AddYears(-100)
    dtpCompletedTo.MaxDate = Today
    dtpAddedFrom.MinDate = Today.AddYears(-100)
    dtpAddedTo.MaxDate = Today
    ' This is kept last so the grid opens empty and every section box ticked during loading is
    ' cleared.
    btnClear_Click(sender, e)
  End Sub

  ''' <summary>
  ''' This sizes the columns to the visible rows only, matching LoadData.
  ''' </summary>
  Private Sub frmFindTasks_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
    'Parameters:  None
    'Purpose:  Resize the column widths
    'Returns:  Nothing

    'SEEALSO  frmMyTasks.TasksBindingSource_CurrentChanged()
    dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
  End Sub

#End Region 'General Procedures & Functions

#Region " Page 1 Procedures & Functions "

  Private Sub lnkPlannedWeek_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPlannedWeek.LinkClicked
    'Parameters:  None
    'Purpose:  Search for tasks
    'Returns:  Nothing
    SearchPlanDateDays(sender, e, 7)
  End Sub

  Private Sub lnkPlannedMonth_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPlannedMonth.LinkClicked
    'Parameters:  None
    'Purpose:  Search for tasks
    'Returns:  Nothing
    SearchPlanDateMonths(sender, e, 1)
  End Sub

  Private Sub lnkPlanned3Months_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPlanned3Months.LinkClicked
    'Parameters:  None
    'Purpose:  Search for tasks
    'Returns:  Nothing
    SearchPlanDateMonths(sender, e, 3)
  End Sub

  ''' <summary>
  ''' An offset of -1 gives a planned "To" date of yesterday, so only tasks planned before today
  ''' match.
  ''' </summary>
  Private Sub lnkPlannedOverdue_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPlannedOverdue.LinkClicked
    'Parameters:  None
    'Purpose:  Search for tasks
    'Returns:  Nothing
    SearchPlanDateDays(sender, e, -1)
  End Sub

  Private Sub lnkPlannedAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPlannedAll.LinkClicked
    'Parameters:  None
    'Purpose:  Search for tasks
    'Returns:  Nothing
    btnClear_Click(sender, e)
    ' No "To" date is set here, so any task with a plan date matches unless a date picker is
    ' already checked.
    chkPlanned.Checked = True
    btnSearch_Click(sender, e)
  End Sub

#End Region 'Page 1 Procedures & Functions

#Region " Page 2 Procedures & Functions "

  Private Sub lnkDueWeek_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDueWeek.LinkClicked
    'Parameters:  None
    'Purpose:  Search for tasks
    'Returns:  Nothing
    SearchDueDateDays(sender, e, 7)
  End Sub

  Private Sub lnkDueMonth_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDueMonth.LinkClicked
    'Parameters:  None
    'Purpose:  Search for tasks
    'Returns:  Nothing
    SearchDueDateMonths(sender, e, 1)
  End Sub

  Private Sub lnkDue3Months_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDue3Months.LinkClicked
    'Parameters:  None
    'Purpose:  Search for tasks
    'Returns:  Nothing
    SearchDueDateMonths(sender, e, 3)
  End Sub

  Private Sub lnkDueOverdue_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDueOverdue.LinkClicked
    'Parameters:  None
    'Purpose:  Search for tasks
    'Returns:  Nothing
    SearchDueDateDays(sender, e, -1)
  End Sub

  Private Sub lnkDueAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDueAll.LinkClicked
    'Parameters:  None
    'Purpose:  Search for tasks
    'Returns:  Nothing
    btnClear_Click(sender, e)
    chkDue.Checked = True
    ' Switches to the advanced tab so the criteria used for the search are visible.
    lnkAdvanced_LinkClicked(sender, e)
    btnSearch_Click(sender, e)
  End Sub

#End Region 'Page 2 Procedures & Functions

#Region " Page 3 Procedures & Functions "

  Private Sub lnkCompletedWeek_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCompletedWeek.LinkClicked
    'Parameters:  None
    'Purpose:  Search for tasks
    'Returns:  Nothing
    SearchCompletedDays(sender, e, 7)
  End Sub

  Private Sub lnkCompletedMonth_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCompletedMonth.LinkClicked
    'Parameters:  None
    'Purpose:  Search for tasks
    'Returns:  Nothing
    SearchCompletedMonths(sender, e, 1)
  End Sub

  Private Sub lnkCompleted3Months_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCompleted3Months.LinkClicked
    'Parameters:  None
    'Purpose:  Search for tasks
    'Returns:  Nothing
    SearchCompletedMonths(sender, e, 3)
  End Sub

  Private Sub lnkCompletedAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCompletedAll.LinkClicked
    'Parameters:  None
    'Purpose:  Search for tasks
    'Returns:  Nothing
    btnClear_Click(sender, e)
    chkCompleted.Checked = True
    lnkAdvanced_LinkClicked(sender, e)
    btnSearch_Click(sender, e)
  End Sub

#End Region 'Page 3 Procedures & Functions

#Region " Page 5 Procedures & Functions "

  Private Sub lnkDurationBrief_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDurationBrief.LinkClicked
    'Parameters:  None
    'Purpose:  Search for brief tasks
    'Returns:  Nothing
    btnClear_Click(sender, e)
    chkDuration.Checked = True
    cbxDurationComparison.SelectedItem = "Less than or equal to"
    cbxDurationMeasurement.SelectedItem = "Minutes"
    ' The value must be set after the unit, because changing the unit resets nudDuration to 15 or
    ' 1.
    nudDuration.Value = 15
    lnkAdvanced_LinkClicked(sender, e)
    btnSearch_Click(sender, e)
  End Sub

  Private Sub lnkDurationTimeConsuming_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDurationTimeConsuming.LinkClicked
    'Parameters:  None
    'Purpose:  Search for time consuming tasks
    'Returns:  Nothing
    btnClear_Click(sender, e)
    chkDuration.Checked = True
    cbxDurationComparison.SelectedItem = "Greater than or equal to"
    cbxDurationMeasurement.SelectedItem = "Hours"
    nudDuration.Value = 1
    lnkAdvanced_LinkClicked(sender, e)
    btnSearch_Click(sender, e)
  End Sub

#End Region 'Page 5 Procedures & Functions

#Region " ToolTip Text Procedures "

  ''' <summary>
  ''' Editing any criterion ticks its section, so CreateFilter includes that section without a
  ''' separate click. Toggling chkNotes counts as editing the text search.
  ''' </summary>
  Private Sub ContainsChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtContains.TextChanged, chkNotes.CheckedChanged
    'Parameters:  None
    'Returns:  Nothing
    chkContains.Checked = True
  End Sub

  Private Sub PlannedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpPlannedFrom.ValueChanged, dtpPlannedTo.ValueChanged
    'Parameters:  None
    'Returns:  Nothing
    chkPlanned.Checked = True
  End Sub

  Private Sub DueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDueFrom.ValueChanged, dtpDueTo.ValueChanged
    'Parameters:  None
    'Returns:  Nothing
    chkDue.Checked = True
  End Sub

  Private Sub CompletedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpCompletedFrom.ValueChanged, dtpCompletedTo.ValueChanged
    'Parameters:  None
    'Returns:  Nothing
    chkCompleted.Checked = True
  End Sub

  Private Sub AddedFrom_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dtpAddedTo.ValueChanged, dtpAddedFrom.ValueChanged
    'Parameters:  None
    'Returns:  Nothing
    chkAdded.Checked = True
  End Sub

  Private Sub Relevance_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRelevanceLong.CheckedChanged, chkRelevanceShort.CheckedChanged, chkRelevanceDue.CheckedChanged, chkRelevanceRepeat.CheckedChanged, chkRelevanceFocus.CheckedChanged, chkRelevanceMid.CheckedChanged, chkRelevanceInactive.CheckedChanged
    'Parameters:  None
    'Returns:  Nothing
    chkRelevance.Checked = True
  End Sub

  ''' <summary>
  ''' ItemCheck fires before the check state changes, but this handler only ticks the section, so
  ''' the timing does not matter.
  ''' </summary>
  Private Sub CategoryChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clbCategory.ItemCheck
    'Parameters:  None
    'Returns:  Nothing
    chkCategory.Checked = True
  End Sub

  ''' <summary>
  ''' SelectionChangeCommitted fires only on user picks, which keeps the SelectedIndex assignments
  ''' in Load from ticking this section.
  ''' </summary>
  Private Sub DurationChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTimeConsuming.CheckedChanged, cbxDurationComparison.SelectionChangeCommitted, nudDuration.ValueChanged, cbxDurationMeasurement.SelectionChangeCommitted
    'Parameters:  None
    'Returns:  Nothing
    chkDuration.Checked = True
  End Sub

#End Region 'ToolTip Text Procedures

#Region " DataGridView Procedures & Functions "

  Private Sub cbxDurationMeasurement_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxDurationMeasurement.SelectedValueChanged
    'Parameters:  None
    'Purpose:  Change duration increment of nudDuration when cbxDurationMeasurement item changed
    'Returns:  Nothing
    Select Case cbxDurationMeasurement.Text
      ' Minutes step by 15 and hours by 1. Switching the unit throws away the amount already
      ' entered.
      Case "Minutes"
        nudDuration.Value = 15
        nudDuration.Increment = 15
      Case "Hours"
        nudDuration.Value = 1
        nudDuration.Increment = 1
    End Select
  End Sub

  Private Sub dgvTasks_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvTasks.DoubleClick
    'Parameters:  None
    'Purpose:  Edit the information
    'Returns:  Nothing
    UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
    ' Changes are saved first, then the edit and info forms are refilled, so the dialog opens on
    ' the saved data.
    LoadEditInfoForms()                                                       'TASK2.Dev.4.9: Especially so this dialogue box won't skip something someone wants to change
    EditTask(TasksBindingSource, TasksTableAdapter)
  End Sub

  ''' <summary>
  ''' Keeps the view on the current cell after sorting. It also copies the grid order into the
  ''' BindingSource, giving for example "DueDate DESC".
  ''' </summary>
  Private Sub dgvTasks_Sorted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvTasks.Sorted
    'Parameters:  None
    'Purpose:  Formats the BindingSource Sort property to work with the Sorted column of the DataGridView
    'Returns:  Nothing

    'used to fix a bug where the very last column would become the visible column after a sort
    dgvTasks.FirstDisplayedCell = dgvTasks.CurrentCell

    'set the BindingSource.Sort
    TasksBindingSource.Sort = dgvTasks.SortedColumn.DataPropertyName
    If dgvTasks.SortOrder = SortOrder.Descending Then
      TasksBindingSource.Sort &= " DESC"
    End If
  End Sub

  Private Sub dgvTasks_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellChanged
    'Parameters:  None
    'Returns:  Nothing

    'sets the lblGridTasks to mach the grid
    'http://www.devarticles.com/c/a/Visual-Basic/Responding-to-Events-in-VB-NET/1/
    'Purpose:  Shows the current row of all rows.
    'DONE: If the last row is selected, but the allow add rows is turned off, then an exception occures
    Try
      ' CInt(True) is -1 in VB, so the new-record row is left out of the count. For example, 10
      ' tasks plus the new row gives 11 rows and shows "(3/10)". When there is no current row,
      ' CurrentRow is Nothing and the label falls back to "Tasks".
      lblGridTasks.Text = "Tasks" & " (" & dgvTasks.CurrentRow.Index + 1 & "/" &
                                           dgvTasks.Rows.Count + CInt(dgvTasks.AllowUserToAddRows) & ")"
    Catch ex As Exception
      lblGridTasks.Text = "Tasks"
    End Try
  End Sub

  Private Sub dgvTasks_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvTasks.DataError
    'Returns:  Nothing

    DisplayDataGridErrorMessage(e.Exception, "Task")
  End Sub

  Private Sub dgvTasks_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvTasks.CellFormatting
    ' This runs for every formatted cell. Each helper receives a column name and the cell's column
    ' index.
    DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, dgvTasks, dgcTaskTtl.Name)
    TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, dgvTasks, dgcTaskPlanDate.Name, e.CellStyle)
    TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, dgvTasks, dgcTaskDueDate.Name, e.CellStyle)
  End Sub

  Private Sub dgvTasks_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvTasks.UserDeletingRow
    ' UserDeletingRow fires once per selected row, and the shared iRowsToDelete counter goes down
    ' by one for each row.
    e.Cancel = CancelDeleteDataGridRows(iRowsToDelete, dgvTasks, "tasks")
    iRowsToDelete -= 1
  End Sub

  ''' <summary>
  ''' Once a header is clicked, that column keeps the width the user gives it.
  ''' </summary>
  Private Sub dgvTasks_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvTasks.ColumnHeaderMouseClick
    'set this column to not auto resize, so it can have a manual width
    'SEEALSO  frmFindTasks.TasksBindingSource_CurrentChanged()
    dgvTasks.Columns(e.ColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
  End Sub

  ''' <summary>
  ''' Moves the current row to the row under the mouse before the context menu acts. The column
  ''' stays the same.
  ''' </summary>
  Private Sub dgvTasks_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvTasks.MouseDown
    'Returns:  Nothing
    Dim iRowIndex As Integer = dgvTasks.HitTest(e.X, e.Y).RowIndex

    ' HitTest returns -1 on the header or on empty space below the rows, and the selection is then
    ' left alone.
    If iRowIndex >= 0 Then
      dgvTasks.CurrentCell = dgvTasks(dgvTasks.CurrentCell.ColumnIndex,
                                      iRowIndex)
    End If
  End Sub

#End Region 'DataGridView Procedures & Functions

#Region " Tasks Contex Strip Menu Procedures & Functions "

  Private Sub csTasks_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles csTasks.ItemClicked, csiTaskPreview.DropDownItemClicked, csiTaskPrint.DropDownItemClicked, csiTaskExcel.DropDownItemClicked, ToolStripMenuItem3.DropDownItemClicked
    'Parameters:  None
    'Purpose:  Provides the menu interface to the user
    'Returns:  Nothing

    If e.ClickedItem.Name = "csiTaskInfo" OrElse e.ClickedItem.Name = "csiTaskEdit" Then
      UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
      LoadEditInfoForms()                                                       'TASK2.Dev.4.9: Especially so this dialogue box won't skip something someone wants to change
    End If

    ClickTaskContextMenuButton(e.ClickedItem, dgvTasks, TasksTableAdapter)
    If Me.Tag Then LoadData()
  End Sub

  Private Sub csiTaskPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csiTaskPreview.Click
    PreviewListTasks(dgvTasks, TasksTableAdapter, Me.Text)
  End Sub

  Private Sub csiTaskPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csiTaskPrint.Click
    PrintListTasks(dgvTasks, TasksTableAdapter, Me.Text)
  End Sub

#End Region 'Tasks Contex Strip Menu Procedures & Functions

#Region " Tasks Button Procedures & Functions "

  Private Sub btnTaskEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTaskEdit.Click
    'Parameters:  None
    'Purpose:  Edit tasks from the form
    'Returns:  Nothing
    UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
    LoadEditInfoForms()
    ClickTaskContextMenuButton(sender, dgvTasks, TasksTableAdapter)
    If Me.Tag Then LoadData()
  End Sub

  Private Sub btnTaskPreviewList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTaskPreviewList.Click
    'Parameters:  None
    'Purpose:  Preview the list of tasks from the form
    'Returns:  Nothing
    PreviewListTasks(dgvTasks, TasksTableAdapter, Me.Text)
  End Sub

#End Region 'Tasks Button Procedures & Functions

#Region " Button Press Procedures "

  Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
    'Parameters:  None
    'Purpose:  Find the tasks
    'Returns:  Nothing

    TasksBindingSource.Filter = CreateFilter()

    'set the lblGridTasks to mach the grid
    dgvTasks_CurrentCellChanged(sender, e)
  End Sub

  ''' <summary>
  ''' The filter TaskID=0 leaves the grid empty until a search, provided no task has ID 0. LoadData
  ''' also treats IDs above 0 as real.
  ''' </summary>
  Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click
    'Parameters:  None
    'Purpose:  Clears out the form
    'Returns:  Nothing
    TasksBindingSource.Filter = "TaskID=0"

    'set the lblGridTasks to mach the grid
    dgvTasks_CurrentCellChanged(sender, e)

    ' Only the section boxes are reset. Texts, dates and choices stay, so ticking a section again
    ' reuses them.
    chkContains.Checked = False
    chkPlanned.Checked = False
    chkDue.Checked = False
    chkCompleted.Checked = False
    chkCategory.Checked = False
    chkDuration.Checked = False
    chkAdded.Checked = False
    chkRelevance.Checked = False
  End Sub

  Private Sub lnkSimple_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSimple.LinkClicked
    'Parameters:  None
    'Purpose:  Go to the simple tab
    'Returns:  Nothing
    TabControl1.SelectedTab = tpSimple
  End Sub

  Private Sub lnkAdvanced_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAdvanced.LinkClicked
    'Parameters:  None
    'Purpose:  Go to the advanced tab
    'Returns:  Nothing
    TabControl1.SelectedTab = tpAdvanced
  End Sub

#End Region 'Button Press Procedures

#End Region 'Procedures, Events, and Functions

#Region "Subs and Functions"

#Region "General Subs and Functoins"

  ''' <summary>
  ''' Reloads the tasks and puts the user back on the same task and column, matched by TaskID,
  ''' because the refill loses the position.
  ''' </summary>
  Public Sub LoadData()

    ' This stays 0 when there is no current cell, which skips the restore below.
    Dim lTaskID As Long
    Dim iColumn As Integer = -1

    ' Cleared first, so the Activated and MouseMove handlers do not start another reload while
    ' this one runs.
    Me.Tag = False
    If dgvTasks.CurrentCell IsNot Nothing Then
      Dim tRow As TaskDBDataSet.TasksRow =
            CType((CType(TasksBindingSource.Current, DataRowView)).Row, TaskDBDataSet.TasksRow)
      lTaskID = CLng(tRow.TaskID)
      iColumn = dgvTasks.CurrentCell.ColumnIndex
    End If

    'Add password for Information 
    If Not TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then TasksTableAdapter.Connection.ConnectionString = TasksTableAdapter.Connection.ConnectionString & ";Pwd='YOUR_DB_PASSWORD'"
    TasksTableAdapter.Fill(Me.TaskDBDataSet.Tasks)

    If lTaskID > 0 And iColumn >= 0 Then
      ' Find returns -1 when the task was deleted or is hidden by the filter. The selection is
      ' then left where the refill put it.
      If TasksBindingSource.Find("TaskID", lTaskID) >= 0 Then _
                 dgvTasks.CurrentCell = dgvTasks.Item(iColumn, TasksBindingSource.Find("TaskID", lTaskID))
    End If

    'set the col sizes
    dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)

    'set the lblGridTasks to mach the grid
    dgvTasks_CurrentCellChanged(Nothing, Nothing)
  End Sub

  ''' <summary>
  ''' The edit and info forms keep their own datasets, so they are refilled here to show the current
  ''' rows.
  ''' </summary>
  Private Sub LoadEditInfoForms()
    'Parameters:  None
    'Purpose:  Loads the forms that show the user information
    '           or allow the user to edit information
    'Returns:  Nothing

    'Load frmEditTask
    With (frmEditTask)
      'Add password for Information 
      If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then .TasksTableAdapter.Connection.ConnectionString = .TasksTableAdapter.Connection.ConnectionString & ";Pwd='YOUR_DB_PASSWORD'"
      .TasksTableAdapter.Fill(.TaskDBDataSet.Tasks)
    End With

    'Load frmInfoTask
    With (frmInfoTask)
      'Add password for Information 
      If Not .TasksTableAdapter.Connection.ConnectionString.Contains(";Pwd=") Then .TasksTableAdapter.Connection.ConnectionString = .TasksTableAdapter.Connection.ConnectionString & ";Pwd='YOUR_DB_PASSWORD'"
      .TasksTableAdapter.Fill(.TaskDBDataSet.Tasks)
    End With
  End Sub

  ''' <summary>
  ''' Every clause starts with " and " (5 characters), and the last line strips the first one. With
  ''' no section ticked the result is "", and the grid shows all tasks. Single quotes are doubled,
  ''' so O'Neil becomes O''Neil.
  ''' </summary>
  Private Function CreateFilter() As String
    'Parameters:  None
    'Purpose:  Builds the criteria for searching
    'Returns:  Criteria for searching
    Dim strCriteria As String = ""
    Dim strCategories As String = ""
    Dim strRelevance As String = ""

    'If you want to search the notes, but not the title, have the criteria have 6 spaces after and
    ' then insert " and (Ttl Like '*" and ending in " or Nts Like '*" somewhere between the 1st 2 " and "
    If chkContains.Checked Then
      If chkNotes.Checked Then
        'Reference:  http://forums.mysql.com/read.php?11,49958,50000#msg-50000
        strCriteria &= " and (Ttl Like '*" & Replace(EscapeLikeText(txtContains.Text), "'", "''") &
                         "*' or Nts Like '*" & Replace(EscapeLikeText(txtContains.Text), "'", "''") & "*')"
      Else
        strCriteria &= " and Ttl Like '*" & Replace(EscapeLikeText(txtContains.Text), "'", "''") & "*'"
      End If
    End If
    If chkPlanned.Checked Then
      strCriteria &= " and PlanDate is not null"
      If dtpPlannedFrom.Checked Then
        strCriteria &= " and PlanDate>=#" & dtpPlannedFrom.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & "#"
      End If
      If dtpPlannedTo.Checked Then
        strCriteria &= " and PlanDate<=#" & dtpPlannedTo.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & "#"
      End If
    End If
    If chkDue.Checked Then
      strCriteria &= " and DueDate is not null"
      If dtpDueFrom.Checked Then
        strCriteria &= " and DueDate>=#" & dtpDueFrom.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & "#"
      End If
      If dtpDueTo.Checked Then
        strCriteria &= " and DueDate<=#" & dtpDueTo.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & "#"
      End If
    End If
    If chkCompleted.Checked Then
      ' chkCompleted is always checked inside this branch, so this always appends " and
      ' Done=True".
      strCriteria &= " and Done=" & chkCompleted.Checked
      If dtpCompletedFrom.Checked Then
        strCriteria &= " and DoneDate>=#" & dtpCompletedFrom.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & "#"
      End If
      If dtpCompletedTo.Checked Then
        strCriteria &= " and DoneDate<=#" & dtpCompletedTo.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & "#"
      End If
    End If
    If chkAdded.Checked Then
      If dtpAddedFrom.Checked Then
        strCriteria &= " and TimeAdded>=#" & dtpAddedFrom.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & "#"
      End If
      If dtpAddedTo.Checked Then
        strCriteria &= " and TimeAdded<=#" & dtpAddedTo.Value.ToString(System.Globalization.CultureInfo.InvariantCulture) & "#"
      End If
    End If
    ' The ticked relevance flags are joined with "or", so a task matches if it has any one of
    ' them.
    If chkRelevance.Checked Then
      If chkRelevanceDue.Checked Then
        ' A task counts as due if either flag is set or it has a due date.
        strRelevance &= " or (Due or IndpndtDue or DueDate is not null)"
      End If
      If chkRelevanceMid.Checked Then
        strRelevance &= " or IndpndtMid"
      End If
      If chkRelevanceFocus.Checked Then
        strRelevance &= " or IndpndtFocus"
      End If
      If chkRelevanceLong.Checked Then
        strRelevance &= " or IndpndtLong"
      End If
      If chkRelevanceInactive.Checked Then
        strRelevance &= " or Inactv"
      End If
      If chkRelevanceRepeat.Checked Then
        strRelevance &= " or RcrngPlan"
      End If
      If chkRelevanceShort.Checked Then
        strRelevance &= " or IndpndtShort"
      End If
      If strRelevance <> "" Then
        strCriteria &= " and (" & Mid(strRelevance, 5) & ")"
      End If
    End If
    If chkCategory.Checked Then
      For index As Integer = 0 To clbCategory.CheckedItems.Count - 1
        strCategories &= ", '" & Replace(CStr(clbCategory.CheckedItems(index)), "'", "''") & "'"
      Next
      ' When the section is ticked but no category is checked, no category clause is added, so
      ' every category matches.
      If strCategories <> "" Then
        ' Mid(...,3) drops the leading ", ". For example, ", 'Home', 'Work'" becomes "'Home',
        ' 'Work'".
        strCriteria &= " and Ctgry In(" & Mid(strCategories, 3) & ")"
      End If
    End If
    If chkDuration.Checked Then
      ' The duration is stored in hours. Minutes are divided by 60, so 15 minutes is compared as
      ' 0.25.
      strCriteria &= " and DrtnHrs"

      Select Case cbxDurationComparison.Text
        Case Is = "Less than or equal to"
          strCriteria &= "<="
        Case Is = "Greater than or equal to"
          strCriteria &= ">="
        Case Is = "Less than"
          strCriteria &= "<"
        Case Is = "Greater than"
          strCriteria &= ">"
        Case Is = "Equal to"
          strCriteria &= "="
      End Select

      Select Case cbxDurationMeasurement.Text
        Case Is = "Minutes"
          strCriteria &= (nudDuration.Value / 60).ToString(System.Globalization.CultureInfo.InvariantCulture)
        Case Is = "Hours"
          strCriteria &= nudDuration.Value
      End Select

      ' This is ANDed with the duration comparison, not ORed.
      If chkTimeConsuming.Checked Then strCriteria &= " and DrtnTmCnsmg"

    End If

    ' For example, " and Ttl Like '*milk*'" becomes "Ttl Like '*milk*'".
    Return Mid(strCriteria, 6)
  End Function
#End Region 'Subs and Functoins

#Region " Page 1 Subs and Functions "
  ''' <summary>
  ''' The form is cleared first, then only the planned section is set. A positive iDays lets the
  ''' search reach ahead, and -1 gives yesterday.
  ''' </summary>
  Private Sub SearchPlanDateDays(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs, ByVal iDays As Integer)
    'Purpose:  Search for tasks
    'Returns:  Nothing
    btnClear_Click(sender, e)
    chkPlanned.Checked = True
    dtpPlannedTo.Checked = True
    ' Today has no time part, so the bound is midnight of the target day. Setting it also raises
    ' PlannedChanged, which does no harm here.
    dtpPlannedTo.Value = Today.AddDays(iDays)
    btnSearch_Click(sender, e)
  End Sub

#End Region 'Page 1 Subs and Functions

#End Region 'Subs and Functions

End Class
