Partial Public Class frmAddTasksUpcoming
    Dim bDeleteApproved As Boolean              'approved to delete selected tasks
    Dim iRowsToDelete As Int16                  'number of selected tasks to delete

    ''' <summary>
    ''' This handler is wired to MouseMove, which fires constantly, so it checks the Tag flag to
    ''' avoid a database fill on every move.
    ''' </summary>
    Private Sub UpdateForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated, dgvTasks.MouseMove
        If CBool(Me.Tag) Then
            LoadData()                      'load data
        End If
    End Sub

    Private Sub frmAddTasksUpcoming_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Show Initial Items
        LoadData()                      'load data
        LoadForm(Me)                    'load form settings
        frmOrganize.lnkQuickTasks.LinkVisited = True 'set link to lnkQuickTasks that was clicked to take user to this form to visited (black instead of blue)
    End Sub

    Private Sub frmAddTasksUpcoming_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ResizeEnd
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)  'Expand columns to fit displayed cell data only
    End Sub

    Private Sub btnAddTasks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddTasks.Click
        'Purpose: Add tasks entered to TasksTable and populate added tasks to datagrid
        Dim i As Integer                        'counter of tasks approved for adding to tasktable
        Dim drTask As TaskDBDataSet.TasksRow    'new task row
        Dim aData As String                     'text of lines entered still to process
        Dim sTitle As String = ""               'text to apply to task title

        'Add task data to TaskTable
        If txtNow.Lines.Count >= 1 Or txtLater.Lines.Count >= 1 Then
            If txtNow.Lines.Count >= 1 Then     'is there at least one line of text to process? 
                aData = Trim(Join(txtNow.Lines, vbNewLine))       'get text of lines (Mono breaks lines with LF alone)

                ' The loop ends because each NextLine call shortens aData, and the last line sets
                ' it to "".
                Do While aData <> ""
                    NextLine(aData, sTitle)     'get title text within current line
                    If sTitle <> "" Then        'has an item been chosen from current line?
                        ' Only the first character is upper-cased, and the rest keeps its typing.
                        ' The check above guarantees the title is not empty here.
                        sTitle = UCase(Microsoft.VisualBasic.Left(sTitle, 1)) & Mid(sTitle, 2)    'set to upper case

                        'Add to tasktable
                        drTask = TaskDBDataSet.Tasks.NewTasksRow
                        drTask.TimeAdded = Now()  'set to current time
                        drTask.Ttl = sTitle       'task title
                        ' Only now-tasks get a PlanDate. Later-tasks below leave it unassigned.
                        drTask.PlanDate = Today   'plan to work on today, but flag in red if past due as with delayed tasks
                        TaskDBDataSet.Tasks.Rows.Add(drTask)
                        i = i + 1           'add to count of tasks for messsage to user
                    End If
                Loop

                'Clear textbox
                txtNow.Text = ""
            End If

            If txtLater.Lines.Count >= 1 Then    'is there at least one line of text to process?
                aData = Trim(Join(txtLater.Lines, vbNewLine))     'get text of lines

                Do While aData <> ""
                    NextLine(aData, sTitle)     'get title text within current line
                    If sTitle <> "" Then        'has an item been chosen from current line?
                        sTitle = UCase(Microsoft.VisualBasic.Left(sTitle, 1)) & Mid(sTitle, 2)    'set to upper case

                        'Add to tasktable
                        drTask = TaskDBDataSet.Tasks.NewTasksRow
                        drTask.TimeAdded = Now()  'set to current time
                        drTask.Ttl = sTitle               'task title
                        TaskDBDataSet.Tasks.Rows.Add(drTask)
                        i = i + 1           'add to count of tasks for messsage to user
                    End If
                Loop

                'Clear textbox
                txtLater.Text = ""
            End If

            ' i counts only non-blank titles. If both boxes held only blank lines, they are still
            ' cleared, but nothing is saved and no message is shown.
            If i >= 1 Then      'at least one task approved by user to be added?
                'Add Tasks to TaskTable
                UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
                MsgBox(CType(i, String) & " tasks have been added to your list.", MsgBoxStyle.Information, "Tasks Added")

                'Change tab to Added and refresh data
                TabControl1.SelectedTab = tpAdded
                ' The refill shows only rows added today, so the tasks just saved appear in the
                ' grid.
                LoadData()
            End If
        Else
            MsgBox("Please enter one or more tasks to add, and try again.", MsgBoxStyle.Critical, "Add Tasks")
        End If

    End Sub

    Private Sub NextLine(ByRef sText As String, ByRef sTitle As String)
        'Purpose: Cut down text to its next line
        'Passed: ByRef sText - text to evaluate
        'Passed: ByRef sTitle - single line of text on which to focus
        'Returned: sTitle updated with first line of text in sText
        '          sText updated and cut down to text after first line

        If sText Like "*" & vbNewLine & "*" Then    'if at least two lines of text
            ' InStr is 1-based, so Left(pos - 1) takes the text before the line break, and Mid(pos
            ' + 2) skips the two-character CR LF. For "Pay bill" & vbNewLine & "Call", InStr gives
            ' 9, the title is the first 8 characters, and the remainder starts at 11.
            sTitle = Trim(Microsoft.VisualBasic.Left(sText, InStr(sText, vbNewLine) - 1))     'cut title down to text preceding first line break
            ' Trim strips spaces only, not line breaks. A blank line therefore leaves the
            ' remainder starting with vbNewLine, and the next call returns an empty title, which
            ' the caller skips.
            sText = Trim(Mid(sText, InStr(sText, vbNewLine) + 2))       'cut ongoing list down to text after first line break
        Else        'is only one line of text
            sTitle = sText  'return text as entered
            sText = ""      'no additional lines to process
        End If
    End Sub

    Private Sub txtNow_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNow.TextChanged
        ' Lines.Count counts raw lines, including blank ones and a trailing break, which the add
        ' step later skips. The summary can therefore show more than will be added.
        lblToday.Text = "Today (" & CType(txtNow.Lines.Count, String) & ")" 'update label to show number of lines of text
        lblSummaryTasksToAdd.Text = CStr(txtNow.Lines.Count + txtLater.Lines.Count) & " tasks to be added"
        ' The button stays disabled while both boxes are empty.
        btnAddTasks.Enabled = (txtNow.Lines.Count + txtLater.Lines.Count) > 0 'enable button if there is at least one line of text
    End Sub

    Private Sub txtLater_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLater.TextChanged
        lblLater.Text = "Can Wait Until Later (" & CType(txtLater.Lines.Count, String) & ")" 'update label to show number of lines of text
        lblSummaryTasksToAdd.Text = CStr(txtNow.Lines.Count + txtLater.Lines.Count) & " tasks to be added"
        btnAddTasks.Enabled = (txtNow.Lines.Count + txtLater.Lines.Count) > 0 'enable button if there is at least one line of text
    End Sub

#Region "ALL: Gridview"

    Private Sub dgvTasks_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.DoubleClick
        'Purpose: Set editing row information when user double clicks a row
        UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
        ' Order matters here. Save first, then refill the edit and info forms, then open the
        ' editor on the current row.
        LoadEditInfoForms() 'load info on edit/info forms of selected task
        EditTask(TasksBindingSource, TasksTableAdapter)
    End Sub

    Private Sub dgvTasks_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.Sorted
        'Purpose: Sort listview when column header is clicked and set sort direction

        'Display selected row at top for better usability
        dgvTasks.FirstDisplayedCell = dgvTasks.CurrentCell

        'Sort by selected column
        TasksBindingSource.Sort = dgvTasks.SortedColumn.DataPropertyName
        ' The binding source sort uses the "Column DESC" syntax. Mirroring the grid's sort keeps
        ' the order when LoadData refills the table.
        If dgvTasks.SortOrder = System.Windows.Forms.SortOrder.Descending Then
            TasksBindingSource.Sort &= " DESC"
        End If
    End Sub

    Private Sub dgvTasks_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvTasks.DataError
        'Display error message from a datagridview (ex. string too long for column or invalid date)
        DisplayDataGridErrorMessage(e.Exception, "Task")
    End Sub

    Private Sub dgvTasks_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvTasks.CellFormatting
        'Purpose:   Present ToolTips on the data
        'Source:    http://msdn.microsoft.com/en-us/library/ms171624(v=vs.110).aspx
        'NOTE: Valid Indexes cannot be less than 0. 


        DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, sender, dgcTaskTtl.Name)
        ' Each call acts only on the column it names, so both run for every cell.
        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskPlanDate.Name, e.CellStyle)
        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskDueDate.Name, e.CellStyle)

    End Sub

    Private Sub dgvTasks_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvTasks.CellValidating
        ValidateTaskDataGridViewCell(TasksBindingSource, sender, e)     'validate user-entered value for cell; if invalid, flag the row and publish ErrorText tooltip
    End Sub

    Private Sub dgvTasks_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTasks.CellValidated
        sender.Rows(e.RowIndex).ErrorText = ""   'clear errortext ToolTip when value entry is valid
    End Sub

    Private Sub dgvTasks_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvTasks.UserDeletingRow
        ' UserDeletingRow fires once per selected row, so the counter is counted down across the
        ' rows of a single delete.
        e.Cancel = CancelDeleteDataGridRows(iRowsToDelete, dgvTasks, "tasks")
        iRowsToDelete -= 1
    End Sub

    Private Sub dgvTasks_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvTasks.CurrentCellDirtyStateChanged, dgvTasks.CellEndEdit
        'Purpose: As soon as the value of a checkbox field has changed, the system can commit the new value so that other environments can view the change immediately
        'Source:  http://msdn.microsoft.com/en-us/library/7y0565k8(v=vs.110).aspx

        'End current edit row on grid
        If dgvTasks.IsCurrentCellDirty = False Then
            ' This event fires on both dirty and clean transitions. Saving only on the change back
            ' to clean writes after the cell value has been committed.
            UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
        End If
    End Sub

    Private Sub dgvTasks_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvTasks.ColumnHeaderMouseClick
        ' After a header click, the column keeps its width, so sorting does not resize it.
        dgvTasks.Columns(e.ColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.None  'do not allow columns to adjust width to the width of visible cell data
    End Sub

    Private Sub dgvTasks_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvTasks.MouseDown
        Dim iRow As Integer
        iRow = dgvTasks.HitTest(e.X, e.Y).RowIndex 'determine the row given the x,y value.

        If iRow >= 0 Then  'item exists; note that valid indexes cannot be less than 0
            ' The current column is kept and only the row changes, so a right-click selects the
            ' row under the pointer before the context menu acts on it.
            dgvTasks.CurrentCell = dgvTasks(dgvTasks.CurrentCell.ColumnIndex, iRow)  'set the row as the selected row in the grid
        End If
    End Sub

#End Region

#Region "ALL: Gridview Plug-in - Context Menu"

    ''' <summary>
    ''' CurrentRow is Nothing when the grid has no rows. The Catch then blanks the label.
    ''' </summary>
    Private Sub TasksBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TasksBindingSource.PositionChanged
        'Purpose: Update current and count to label reliably - positionchanged event for tablerowindex fails when column clicked and resorted

        'If rows exist, get count
        Try
            'Set Text
            lblGridTasks.Text = "Current Tasks (" & CStr(dgvTasks.CurrentRow.Index + 1) & "/" & CStr(dgvTasks.Rows.Count - If(dgvTasks.AllowUserToAddRows = True, 1, 0)) & ")" 'get number of rows shown  in datagrid (do not include one row if user can click there to add a new row)
        Catch ex As Exception
            'Set label to default text
            lblGridTasks.Text = ""
        End Try
    End Sub

    Private Sub csTasks_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles csTasks.ItemClicked, csiTaskExcel.DropDownItemClicked, ToolStripMenuItem3.DropDownItemClicked
        'Purpose: Handle click event for context menu

        'Save any changed values prior to making changes
        If {"csiTaskInfo", "csiTaskEdit"}.Contains(e.ClickedItem.Name) Then
            ' Pending edits are saved and the edit and info forms are refilled before they open,
            ' so they work on the same rows as this grid.
            UpdateTasksTable(TasksBindingSource, TasksTableAdapter, TaskDBDataSet)
            LoadEditInfoForms() 'load info on edit/info forms of selected task
        End If

        'Handle click action
        ClickTaskContextMenuButton(e.ClickedItem, dgvTasks, TasksTableAdapter)

        'Refresh gridview so complete/delete tasks disappear
        If CBool(Me.Tag) Then
            LoadData()
        End If
    End Sub

    Private Sub csiTaskPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csiTaskPreview.Click
        PreviewListTasks(dgvTasks, TasksTableAdapter, Me.Text)
    End Sub

    Private Sub csiTaskPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csiTaskPrint.Click
        PrintListTasks(dgvTasks, TasksTableAdapter, Me.Text)
    End Sub

#End Region

    Sub LoadData()
        'Purpose: Load datagridview

        Dim iCol As Integer = -1                'column on which last left user on edit info items
        ' Clearing the flag means UpdateForm and the context-menu handler reload only after
        ' something sets Tag back to True. Without this, every Activated and MouseMove event would
        ' refill the grid.
        Me.Tag = False      'set flag to not reload when form is activated; reload manually instead
        Dim lRow As Long                'row at which last left user on edit info items
        Dim drv As DataRowView
        Dim dr As TaskDBDataSet.TasksRow

        'Get datarowview
        If dgvTasks.CurrentCell IsNot Nothing Then 'was a row on a grid selected?
            drv = CType(TasksBindingSource.Current, DataRowView)   'get current datarowview object
            dr = CType(drv.Row, TaskDBDataSet.TasksRow)             'Get the datarow from the datarowview
            ' The TaskID is kept instead of the row index, because the refill and any sort change
            ' the row positions.
            lRow = dr.TaskID    'get primary key of active record
            iCol = dgvTasks.CurrentCell.ColumnIndex      'grab current column for user
        End If

        'Update Variables to Database
        With TasksTableAdapter.Connection
            If Not .ConnectionString.Contains(";Pwd=") Then .ConnectionString = .ConnectionString & ";Pwd='YOUR_DB_PASSWORD'"       'add password to connection string
        End With

        'Fill TaskTable
        TasksTableAdapter.FillAddedToday(TaskDBDataSet.Tasks)

        'If datarowview not empty, then return user to the prior column on the prior row
        If lRow > 0 And iCol >= 0 Then      'was record and column moved by user prior to sorting datagridview
            'Return focus to record user last clicked
            Dim i As Integer = TasksBindingSource.Find("TaskID", lRow)  'Find row on which to focus
            ' Find returns -1 when the task is no longer among today's rows, and the selection is
            ' then left as the refill set it.
            If i >= 0 Then     'task found?
                dgvTasks.CurrentCell = dgvTasks(iCol, i) 'set as current cell
            End If
        End If

        'Format Title Datagrid to Auto Size Column Widths
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)  'Expand columns to fit displayed cell data only

        'Label Summary
        UpdateRowCountForLinkLabel(lblSummaryTasksAdded, dgvTasks, "tasks added today")    'format count for no matches, one match and all matches

        'Label Grid Count
        UpdateRowCountForLabel(lblGridTasks, dgvTasks, "Tasks Added Today")

    End Sub

    Private Sub LoadEditInfoForms()
        'Purpose: load info on edit/info forms of selected task so everything is in sync 

        With frmEditTask
            With .TasksTableAdapter.Connection
                If Not .ConnectionString.Contains(";Pwd=") Then .ConnectionString = .ConnectionString & ";Pwd='YOUR_DB_PASSWORD'"     'add pw to connstring
            End With
            .TasksTableAdapter.FillAddedToday(.TaskDBDataSet.Tasks) 'add tasks added today to edit task form
        End With
        With frmInfoTask
            With .TasksTableAdapter.Connection
                If Not .ConnectionString.Contains(";Pwd=") Then .ConnectionString = .ConnectionString & ";Pwd='YOUR_DB_PASSWORD'"     'add pw to connstring
            End With
            .TasksTableAdapter.FillAddedToday(.TaskDBDataSet.Tasks) 'add tasks added today to info task form
        End With

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        'Purpose: add tasks in textboxes if user forgets to click button
        If TabControl1.SelectedTab.Name = tpAdded.Name And (txtNow.Text <> "" Or txtLater.Text <> "") Then  'is user selecting added tab and are there tasks to be added
            ' btnAddTasks_Click clears both boxes before it selects tpAdded again, so the
            ' condition above is false if this handler is reached a second time.
            btnAddTasks_Click(sender, e)    'add tasks
        End If
    End Sub

End Class
