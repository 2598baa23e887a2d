Imports System.Data.SqlServerCe
Imports Outlook = Microsoft.Office.Interop.Outlook

Public Class frmExportTasks

    Private bDeleteApproved As Boolean
    Private iRowsToDelete As Short
    Private Sub UpdateForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, dgvTasks.MouseMove
        ' Tag is only True after something outside LoadData sets it, and LoadData clears it. So
        ' activation or mouse movement reloads at most once per request. A Tag of Nothing converts
        ' to False.
        If CBool(Me.Tag) Then
            LoadData()
        End If
    End Sub

    Private Sub frmExportTasks_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'load data
        LoadData()
        'load form values
        mdlForms.LoadForm(Me)
        'set forward and back goto checking values
        frmOrganize.lnkSectionPreparation.LinkVisited = True
        frmOrganize.lnkPreparationExport.LinkVisited = True
    End Sub

    Private Sub frmExportTasks_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'update database
        UpdateDatabase()
    End Sub

    Private Sub frmExportTasks_ResizeEnd(sender As Object, e As System.EventArgs) Handles Me.ResizeEnd
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub

    Private Sub dgvTasks_Sorted(sender As Object, e As System.EventArgs) Handles dgvTasks.Sorted
        'set the correct starting cell
        dgvTasks.FirstDisplayedCell = dgvTasks.CurrentCell
        'add code so that the sort handles null values too
        Me.TasksBindingSource.Sort = Me.dgvTasks.SortedColumn.DataPropertyName
        'handle sorting by descending order
        If Me.dgvTasks.SortOrder = SortOrder.Descending Then
            ' The binding source sort replaces the grid's own sort, with DESC appended for a
            ' descending column, for example "PlanDate DESC".
            Me.TasksBindingSource.Sort += " DESC"
        End If
    End Sub

    Private Sub dgvTasks_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvTasks.CellFormatting
        'This turns past due dates to Red
        mdlData.DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, sender, dgcTaskTtl.Name)
        mdlData.TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskPlanDate.Name, e.CellStyle)
    End Sub

    Private Sub dgvTasks_ColumnHeaderMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvTasks.ColumnHeaderMouseClick
        'Autoresize Columns
        Me.dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub

    Private Sub dgvTasks_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles dgvTasks.MouseDown
        'Purpose: this sub moves the selected cell to the mouse pointer location
        Dim iRowIndx As Integer = dgvTasks.HitTest(e.X, e.Y).RowIndex
        ' HitTest gives -1 over headers or empty space, so those clicks leave the current cell
        ' alone. Otherwise the column is kept and only the row moves.
        If iRowIndx >= 0 Then dgvTasks.CurrentCell = dgvTasks.Item(dgvTasks.CurrentCell.ColumnIndex, iRowIndx)
    End Sub

    Private Sub TasksBindingSource_PositionChanged(sender As Object, e As System.EventArgs) Handles TasksBindingSource.PositionChanged
        'Label the Detail section with the current record count
        Try
            ' The new-row placeholder is left out of the total when adding rows is allowed. The
            ' Try covers a grid with no current row.
            Me.lblGridTasks.Text = "Current Tasks (" & (Me.dgvTasks.CurrentRow.Index + 1) & "/" & (Me.dgvTasks.Rows.Count + If(Me.dgvTasks.AllowUserToAddRows, -1, 0)) & ")"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handles clicks from both the main context menu and the Excel submenu.
    ''' </summary>
    Private Sub csTasks_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles csTasks.ItemClicked, csiTaskExcel.DropDownItemClicked, ToolStripMenuItem3.DropDownItemClicked
        Select Case e.ClickedItem.Name
            Case "csiTaskInfo", "csiTaskEdit"
                'update table
                mdlTasks.UpdateTasksTable(Me.TasksBindingSource, TasksTableAdapter, Me.TaskDBDataSet)
                ' Info and Edit save pending task changes and refill the edit and info forms
                ' before the shared handler acts on the click, so those forms show current data.
                LoadEditInfoForms()
        End Select
        'run sub to run click events
        mdlTasks.ClickTaskContextMenuButton(e.ClickedItem, dgvTasks, TasksTableAdapter)
        ' Reloads only when the shared handler has flagged a change through Tag.
        If CBool(Me.Tag) Then LoadData()
    End Sub
    Private Sub csiTaskPreview_Click(sender As System.Object, e As System.EventArgs) Handles csiTaskPreview.Click
        'runs preview list sub
        mdlTasks.PreviewListTasks(dgvTasks, TasksTableAdapter, Me.Text)
    End Sub

    Private Sub csiTaskPrint_Click(sender As System.Object, e As System.EventArgs) Handles csiTaskPrint.Click
        'runs print list sub
        mdlTasks.PrintListTasks(dgvTasks, TasksTableAdapter, Me.Text)
    End Sub

    Private Sub btnExport_Click(sender As System.Object, e As System.EventArgs) Handles btnExport.Click
        'verify user wants to export tasks to Outlook
        Dim mResponse As MsgBoxResult = MsgBox("These tasks will be exported to MS Outlook.  Any tasks in Outlook that are not in this list will be deleted from Outlook.  Continue?", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Export Tasks to Outlook")
        ' OK only starts stage 1. Each later stage is started from the previous stage's completed
        ' handler.
        If mResponse = vbOK Then
            DraroRel.frmMain.sslStatus.Text = "Process 1 of 4: Deleting tasks in temp table"
            'show wait cursor
            Me.UseWaitCursor = True
            'disable export button
            btnExport.Enabled = False
            'enable cancel button
            btnCancelExport.Enabled = True
            'run the background worker to delete old tasks
            bwExportTasks1.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' A worker's pending cancel is cleared when it starts, so cancelling all four only stops the
    ''' stage that is running.
    ''' </summary>
    Private Sub btnCancelExport_Click(sender As Object, e As System.EventArgs) Handles btnCancelExport.Click
        'cancel background worker
        If bwExportTasks1.WorkerSupportsCancellation Then bwExportTasks1.CancelAsync()
        If bwExportTasks2.WorkerSupportsCancellation Then bwExportTasks2.CancelAsync()
        If bwExportTasks3.WorkerSupportsCancellation Then bwExportTasks3.CancelAsync()
        If bwExportTasks4.WorkerSupportsCancellation Then bwExportTasks4.CancelAsync()
    End Sub

    ''' <summary>
    ''' All four stages share this handler, and each reports a percent from 0 to 100.
    ''' </summary>
    Private Sub ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles bwExportTasks1.ProgressChanged, bwExportTasks2.ProgressChanged, bwExportTasks3.ProgressChanged, bwExportTasks4.ProgressChanged
        DraroRel.frmMain.sspStatus.Value = CInt(e.ProgressPercentage * DraroRel.frmMain.sspStatus.Maximum / 100)
    End Sub

    ''' <summary>
    ''' Empties the export table. When the table is already empty, nothing is filled or saved.
    ''' </summary>
    Private Sub bwExportTasks1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwExportTasks1.DoWork
        'delete all tasks from temp table
        'set count of rows to delete
        Dim iCount As Integer = TTasksExportTableAdapter.GetData.Rows.Count

        'set initial value for progress indicator
        Invoke(Sub() ' the main window on the screen's thread, not a new one on the worker's
        DraroRel.frmMain.sspStatus.Value = 0
        DraroRel.frmMain.sspStatus.Minimum = 0
        DraroRel.frmMain.sspStatus.Maximum = iCount
               End Sub)

        'check if any rows exist
        If iCount > 0 Then
            'load all records
            TTasksExportTableAdapter.Fill(Me.TaskDBDataSet.tTasksExport)

            'delete rows
            Dim iRow As Integer
            ' Delete on freshly filled rows only marks them Deleted and leaves them in Rows, so
            ' the indexes stay valid while looping. The Update below then sends the deletes.
            For iRow = 0 To iCount - 1
                'check if cancel button clicked
                If bwExportTasks1.CancellationPending Then
                    e.Cancel = True
                    Exit Sub
                End If
                'delete current row
                Me.TaskDBDataSet.tTasksExport.Rows(iRow).Delete()
                'report progress percent to user
                bwExportTasks1.ReportProgress(Math.Round(100 * (iRow + 1) / iCount, 0))
            Next

            'update the database
            Try
                'save the database changes to the table
                TTasksExportTableAdapter.Update(Me.TaskDBDataSet)
                'disable database password
                Dim cn As SqlCeConnection = TTasksExportTableAdapter.Connection
                If Not cn.ConnectionString.Contains(";Pwd=") Then cn.ConnectionString &= ";Pwd='DB_PASSWORD'"
                'load all records
                TTasksExportTableAdapter.Fill(Me.TaskDBDataSet.tTasksExport)
            Catch ex As Exception
                'inform the user that the save was not completed successfully
                Invoke(Sub() MsgBox("Any changes were not saved.  " & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Changes Not Saved"))
            End Try
        End If
    End Sub

    Private Sub bwExportTasks1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwExportTasks1.RunWorkerCompleted
        'reset the progress bar
        DraroRel.frmMain.sspStatus.Value = 0
        'initialize variables
        Dim sMsg As String
        Dim sTitle As String = "Export Tasks to Outlook"
        Dim eStyle As MsgBoxStyle
        'check whether user cancelled the process
        If e.Cancelled = True Then
            sMsg = "Process has been cancelled."
            eStyle = MsgBoxStyle.Critical
        ElseIf Not e.Error Is Nothing Then
            sMsg = ("Error has occurred during this process: " & e.Error.Message & ".")
            eStyle = MsgBoxStyle.Critical
        Else
            'change task bar text
            DraroRel.frmMain.sslStatus.Text = "Process 2 of 4: Selecting tasks to be exported to MS Outlook"
            'run the background worker to export tasks
            bwExportTasks2.RunWorkerAsync()
            Exit Sub
        End If
        'show any messages to user
        MsgBox(sMsg, eStyle, sTitle)
        'reenable export button
        btnExport.Enabled = True
        'disable cancel button
        btnCancelExport.Enabled = False
        'hide wait cursor
        Me.UseWaitCursor = False
        'reset main form text
        DraroRel.frmMain.sslStatus.Text = "Ready"
    End Sub

    ''' <summary>
    ''' Copies every task returned by GetDataExport into the export table.
    ''' </summary>
    Private Sub bwExportTasks2_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwExportTasks2.DoWork
        'set count of rows to export
        Dim iCount As Integer = TasksTableAdapter.GetDataExport.Rows.Count

        'set initial value for progress indicator
        Invoke(Sub() ' the main window on the screen's thread, not a new one on the worker's
        DraroRel.frmMain.sspStatus.Value = 0
        DraroRel.frmMain.sspStatus.Minimum = 0
        DraroRel.frmMain.sspStatus.Maximum = iCount
               End Sub)

        'find tasks to export
        Dim iRow As Integer
        For Each rwTasksRow As TaskDBDataSet.TasksRow In TasksTableAdapter.GetDataExport.Rows
            'check if cancel button clicked
            If bwExportTasks2.CancellationPending Then
                e.Cancel = True
                Exit Sub
            End If
            'export the current row
            AddTaskForOutlook(rwTasksRow)
            'report progress percent to user
            bwExportTasks2.ReportProgress(Math.Round(100 * (iRow + 1) / iCount, 0))
            iRow += 1
        Next

        'update the database
        Try
            'save the database changes to the table
            TTasksExportTableAdapter.Update(Me.TaskDBDataSet)
            'disable database password
            Dim cn As SqlCeConnection = TTasksExportTableAdapter.Connection
            If Not cn.ConnectionString.Contains(";Pwd=") Then cn.ConnectionString &= ";Pwd='DB_PASSWORD'"
            'load all records
            TTasksExportTableAdapter.Fill(Me.TaskDBDataSet.tTasksExport)
        Catch ex As Exception
            'inform the user that the save was not completed successfully
            MsgBox("Any changes were not saved.  " & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Changes Not Saved")
        End Try
    End Sub

    Private Sub bwExportTasks2_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwExportTasks2.RunWorkerCompleted
        'reset the progress bar
        DraroRel.frmMain.sspStatus.Value = 0
        'initialize variables
        Dim sMsg As String
        Dim sTitle As String = "Export Tasks from Outlook"
        Dim eStyle As MsgBoxStyle
        'check whether user cancelled the process
        If e.Cancelled = True Then
            sMsg = "Process has been cancelled."
            eStyle = MsgBoxStyle.Critical
        ElseIf Not e.Error Is Nothing Then
            sMsg = "Error has occurred during this process: " & e.Error.Message
            eStyle = MsgBoxStyle.Critical
        ElseIf DraroRel.frmMain.sspStatus.Maximum = 0 Then
            sMsg = "There are no tasks in Outlook to Export."
            eStyle = MsgBoxStyle.Critical
        Else
            'change task bar text
            DraroRel.frmMain.sslStatus.Text = "Process 3 of 4: Deleting tasks in MS Outlook"
            'run the background worker to delete tasks
            bwExportTasks3.RunWorkerAsync()
            Exit Sub
        End If
        'show any messages to user
        MsgBox(sMsg, eStyle, sTitle)
        'reenable export button
        btnExport.Enabled = True
        'disable cancel button
        btnCancelExport.Enabled = False
        'hide wait cursor
        Me.UseWaitCursor = False
        'reset main form text
        DraroRel.frmMain.sslStatus.Text = "Ready"
    End Sub

    ''' <summary>
    ''' Opens Outlook's default Tasks folder, sizes the progress bar from its item count and deletes
    ''' each task that the export table does not hold with the same EntryID and title, clearing that
    ''' EntryID from the tasks so stage 4 adds them again. An Outlook failure here is shown as a message.
    ''' </summary>
    Private Sub bwExportTasks3_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwExportTasks3.DoWork
        'create application & folder variables
        Dim olkApp As Outlook.Application
        Dim olkNmspc As Outlook.NameSpace
        Dim olkFldr As Outlook.MAPIFolder
        Dim olkTsk As Outlook.TaskItem
        Dim iCount As Integer

        'starting a new instance of Outlook and NameSpace object
        Try
            olkApp = New Outlook.Application
            olkNmspc = olkApp.GetNamespace("MAPI")

            'access task folder
            olkFldr = olkNmspc.GetDefaultFolder(Outlook.OlDefaultFolders.olFolderTasks)

            'get count of tasks
            iCount = olkFldr.Items.Count

            'set initial value for progress indicator
            Invoke(Sub() ' the main window on the screen's thread, not a new one on the worker's
            DraroRel.frmMain.sspStatus.Value = 0
            DraroRel.frmMain.sspStatus.Minimum = 0
            DraroRel.frmMain.sspStatus.Maximum = iCount
                   End Sub)

            'delete tasks not in the export list (Outlook items are indexed from 1; going from the last keeps the indexes valid)
            Dim iRow As Integer
            For iRow = iCount To 1 Step -1
                'check if cancel button clicked
                If bwExportTasks3.CancellationPending Then
                    e.Cancel = True
                    Exit Sub
                End If
                olkTsk = olkFldr.Items(iRow)
                If Me.TaskDBDataSet.tTasksExport.Select("TaskIDOutlk='" & Replace(olkTsk.EntryID, "'", "''") & "' AND Ttl='" & Replace(olkTsk.Subject, "'", "''") & "'").Length = 0 Then
                    ClearTaskOutlookInfo(olkTsk.EntryID)
                    olkTsk.Delete()
                End If
                'report progress percent to user
                bwExportTasks3.ReportProgress(Math.Round(100 * (iCount - iRow + 1) / iCount, 0))
            Next
        Catch ex As Exception
            Invoke(Sub() MsgBox("The following error occurred.  Make sure Microsoft Outlook is installed, and try again." & vbNewLine & _
                   vbNewLine & ex.Message, MsgBoxStyle.Critical, "Error While Exporting"))
            bwExportTasks3.CancelAsync()
        End Try
    End Sub

    Private Sub bwExportTasks3_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwExportTasks3.RunWorkerCompleted
        'reset the progress bar
        DraroRel.frmMain.sspStatus.Value = 0
        'initialize variables
        Dim sMsg As String
        Dim sTitle As String = "Export Tasks from Outlook"
        Dim eStyle As MsgBoxStyle
        'check whether user cancelled the process
        If e.Cancelled = True Then
            sMsg = "Process has been cancelled."
            eStyle = MsgBoxStyle.Critical
        ElseIf Not e.Error Is Nothing Then
            sMsg = "Error has occurred during this process: " & e.Error.Message & "."
            eStyle = MsgBoxStyle.Critical
        Else
            'change task bar text
            DraroRel.frmMain.sslStatus.Text = "Process 4 of 4: Updating tasks in MS Outlook"
            'run the background worker
            bwExportTasks4.RunWorkerAsync()
            Exit Sub
        End If
        'show any messages to user
        MsgBox(sMsg, eStyle, sTitle)
        'reenable export button
        btnExport.Enabled = True
        'disable cancel button
        btnCancelExport.Enabled = False
        'hide wait cursor
        Me.UseWaitCursor = False
        'reset main form text
        DraroRel.frmMain.sslStatus.Text = "Ready"
    End Sub

    ''' <summary>
    ''' Goes through the tasks to export and updates or adds each one in Outlook. Outlook errors are
    ''' shown as a message and end the loop.
    ''' </summary>
    Private Sub bwExportTasks4_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwExportTasks4.DoWork
        'Purpose: updates tasks in MS Outlook with values in the Tasks Table

        'initialize variables
        Dim iRow As Integer
        Dim olkApp As Outlook.Application
        Dim olkNmspc As Outlook.NameSpace
        Dim olkFldr As Outlook.MAPIFolder
        Dim iCount As Integer

        'starting a new instance of Outlook and NameSpace object
        Try
            olkApp = New Outlook.Application
            olkNmspc = olkApp.GetNamespace("MAPI")

            'access task folder
            olkFldr = olkNmspc.GetDefaultFolder(Outlook.OlDefaultFolders.olFolderTasks)
            'get count of tasks to export
            iCount = TasksTableAdapter.GetDataExport.Rows.Count

            'set initial value for progress indicator
            Invoke(Sub() ' the main window on the screen's thread, not a new one on the worker's
            DraroRel.frmMain.sspStatus.Value = 0
            DraroRel.frmMain.sspStatus.Minimum = 0
            DraroRel.frmMain.sspStatus.Maximum = iCount
                   End Sub)

            'update Tasks in Outlook
            For Each rwTaskRow As TaskDBDataSet.TasksRow In TasksTableAdapter.GetDataExport.Rows
                If bwExportTasks4.CancellationPending Then
                    e.Cancel = True
                    Exit Sub
                End If
                'update task
                UpdateAddTaskInOutlook(rwTaskRow)
                'report to user row is complete
                bwExportTasks4.ReportProgress(Math.Round(100 * (iRow + 1) / iCount, 0))
                iRow += 1
            Next
            'save the Outlook ids and times written into the tasks
            Invoke(Sub() TasksTableAdapter.Update(Me.TaskDBDataSet.Tasks))
        Catch ex As Exception
            Invoke(Sub() MsgBox("The following error occurred.  Make sure Microsoft Outlook is installed, and try again." & vbNewLine & _
                   vbNewLine & ex.Message, MsgBoxStyle.Critical, "Error While Exporting"))
            bwExportTasks4.CancelAsync()
        End Try
    End Sub

    Private Sub bwExportTasks4_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwExportTasks4.RunWorkerCompleted
        'reset the progress bar
        DraroRel.frmMain.sspStatus.Value = 0
        'initialize variables
        Dim sMsg As String
        Dim sTitle As String = "Export Tasks from Outlook"
        Dim eStyle As MsgBoxStyle
        'check whether user cancelled the process
        If e.Cancelled = True Then
            sMsg = "Process has been cancelled."
            eStyle = MsgBoxStyle.Critical
        ElseIf Not e.Error Is Nothing Then
            sMsg = "Error has occurred during this process: " & e.Error.Message & "."
            eStyle = MsgBoxStyle.Critical
        Else
            sTitle = "Tasks Exported to Outlook"
            sMsg = "Process is complete."
            eStyle = MsgBoxStyle.Information
        End If
        'show any messages to user
        MsgBox(sMsg, eStyle, sTitle)
        'reenable export button
        btnExport.Enabled = True
        'disable cancel button
        btnCancelExport.Enabled = False
        'hide wait cursor
        Me.UseWaitCursor = False
        'reset main form text
        DraroRel.frmMain.sslStatus.Text = "Ready"
        'update forms in case tasks were updated during export process
        mdlForms.UpdateForms()
    End Sub

    ''' <summary>
    ''' Refills the export and task tables and puts the grid back on the same task and column.
    ''' </summary>
    Public Sub LoadData()
        Dim TaskID As Long
        Dim nDsplyGrpVl As Integer = -1
        'set tag to so forgrid is not loaded when mouse hovers over menu
        Me.Tag = False

        'turn off password
        Dim cn As SqlCeConnection = Me.TTasksExportTableAdapter.Connection
        If Not cn.ConnectionString.Contains(";Pwd=") Then cn.ConnectionString &= ";Pwd='DB_PASSWORD'"
        'fill export table
        Me.TTasksExportTableAdapter.Fill(Me.TaskDBDataSet.tTasksExport)

        'get existing row and cell to move back to after refresh
        If Not dgvTasks.CurrentCell Is Nothing Then
            ' The position is captured before the refill, because ClearBeforeFill empties the
            ' table and the grid loses its place.
            TaskID = CType(CType(TasksBindingSource.Current, DataRowView).Row, TaskDBDataSet.TasksRow).TaskID
            nDsplyGrpVl = dgvTasks.CurrentCell.ColumnIndex
        End If

        'turn off password
        cn = Me.TasksTableAdapter.Connection
        If Not cn.ConnectionString.Contains(";Pwd=") Then cn.ConnectionString &= ";Pwd='DB_PASSWORD'"
        'fill tasks table
        Me.TasksTableAdapter.FillExport(Me.TaskDBDataSet.Tasks)

        'move back to the correct current cell
        If TaskID > 0 And nDsplyGrpVl >= 0 Then
            ' The grid only moves when the task is still in the refreshed list.
            If TasksBindingSource.Find("TaskID", TaskID) >= 0 Then dgvTasks.CurrentCell = dgvTasks.Item(nDsplyGrpVl, TasksBindingSource.Find("TaskID", TaskID))
        End If
        'resize the datagrid to display only the important columns
        Try
            dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
        Catch ex As Exception

        End Try
        'update forms linklabel
        mdlData.UpdateRowCountForLinkLabel(lblSummaryTasks, dgvTasks, "tasks to be exported")
        mdlData.UpdateRowCountForLabel(lblGridTasks, dgvTasks, "Tasks to Be Exported")
    End Sub

#Region "Private Methods"
    ''' <summary>
    ''' On close, saves the export table first and then the task table.
    ''' </summary>
    Private Sub UpdateDatabase()
        'Purpose: This updates the database on closing

        'save changes to the database
        Try
            'save the database changes to the table
            TTasksExportTableAdapter.Update(Me.TaskDBDataSet)
        Catch ex As Exception
            'inform the user that the save was not completed successfully
            MsgBox("Any changes were not saved.  " & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Changes Not Saved")
        End Try

        'update Tasks Table
        mdlTasks.UpdateTasksTable(Me.TasksBindingSource, TasksTableAdapter, Me.TaskDBDataSet)
    End Sub

    ''' <summary>
    ''' Refills the task lists of the edit and info forms with the same export query this form uses.
    ''' </summary>
    Private Sub LoadEditInfoForms()
        'updates the datagrids that are used as options on the Tasks table on the edit and info tasks forms
        With frmEditTask
            'turn off password validation
            Dim cn As SqlCeConnection = .TasksTableAdapter.Connection
            If Not cn.ConnectionString.Contains(";Pwd=") Then cn.ConnectionString &= ";Pwd='DB_PASSWORD'"
            'fill table
            .TasksTableAdapter.FillExport(.TaskDBDataSet.Tasks)
        End With
        With frmInfoTask
            'turn off password validation
            Dim cn As SqlCeConnection = .TasksTableAdapter.Connection
            If Not cn.ConnectionString.Contains(";Pwd=") Then cn.ConnectionString &= ";Pwd='DB_PASSWORD'"
            'fill table
            .TasksTableAdapter.FillExport(.TaskDBDataSet.Tasks)
        End With
    End Sub

    ''' <summary>
    ''' Queues one row in the export table with the task's id, Outlook id and title, leaving null
    ''' fields unset. The Update after the loop in the caller writes these rows.
    ''' </summary>
    Private Sub AddTaskForOutlook(ByVal oldTasksRow As TaskDBDataSet.TasksRow)
        'purpose of this is update Outlook.

        Dim newExportRow As TaskDBDataSet.tTasksExportRow
        newExportRow = Me.TaskDBDataSet.tTasksExport.NewtTasksExportRow()
        newExportRow.TaskID = oldTasksRow.TaskID
        If Not oldTasksRow.IsTaskIDOutlkNull Then newExportRow.TaskIDOutlk = oldTasksRow.TaskIDOutlk
        If Not oldTasksRow.IsTtlNull Then newExportRow.Ttl = oldTasksRow.Ttl
        Me.TaskDBDataSet.tTasksExport.Rows.Add(newExportRow)
    End Sub

    ''' <summary>
    ''' Removes the Outlook id and both timestamps from every row holding this EntryID, so the next
    ''' export treats those rows as not in Outlook. Single quotes are doubled for the Select filter.
    ''' </summary>
    Private Sub ClearTaskOutlookInfo(ByVal sEntryID As String)
        If InvokeRequired Then Invoke(Sub() ClearTaskOutlookInfo(sEntryID)) : Exit Sub ' from the worker: the bound tasks change on the screen's thread
        'clears task information in tasks table to indicate it is not in outlook
        Dim TasksRow As TaskDBDataSet.TasksRow
        'get all rows
        Dim foundRows() As DataRow = Me.TaskDBDataSet.Tasks.Select("TaskIDOutlk='" & Replace(sEntryID, "'", "''") & "'")
        'cycle through rows and clear data for sent tasks
        Dim iRow As Integer
        'clear Outlook information from rows
        For iRow = 0 To foundRows.Length - 1
            TasksRow = foundRows(iRow)
            TasksRow.BeginEdit()
            TasksRow.SetTaskIDOutlkNull()
            TasksRow.SetTimeMdfdNull()
            TasksRow.SetTimeUpdtdNull()
            TasksRow.EndEdit()
        Next
    End Sub

    ''' <summary>
    ''' Rows with an Outlook id are updated in place when found. Rows without one, or whose Outlook
    ''' task cannot be found, are added as new tasks.
    ''' </summary>
    Private Sub UpdateAddTaskInOutlook(ByVal oldTasksRow As TaskDBDataSet.TasksRow)
        If InvokeRequired Then Invoke(Sub() UpdateAddTaskInOutlook(oldTasksRow)) : Exit Sub ' from the worker: the bound tasks change on the screen's thread
        'Exports new tasks to the MS Outlook

        If Not oldTasksRow.IsTaskIDOutlkNull Then
            If Not UpdateTaskInOutlook(oldTasksRow) Then
                AddTaskToOutlook(oldTasksRow)
            End If
        Else
            AddTaskToOutlook(oldTasksRow)
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when an Outlook task with the same subject and EntryID was found and
    ''' brought in line with the row. False leads the caller to add a new task.
    ''' </summary>
    Private Function UpdateTaskInOutlook(ByVal oldTasksRow As TaskDBDataSet.TasksRow) As Boolean
        'update task in outlook

        Dim bExisting As Boolean
        Dim olkApp As Outlook.Application
        Dim olkPttrn As Outlook.RecurrencePattern
        Dim olkFldrTsks As Outlook.MAPIFolder
        Dim olkTsk As Outlook.TaskItem
        Dim bUpdate As Boolean

        'check if task is stored in Outlook
        olkApp = New Outlook.Application
        olkFldrTsks = olkApp.Application.ActiveExplorer.Session.GetDefaultFolder(Outlook.OlDefaultFolders.olFolderTasks)
        bExisting = False

        'cycle through all tasks matching subject line
        For Each olkTsk In olkFldrTsks.Items.Restrict("[Subject]=""" & Replace(oldTasksRow.Ttl, """", """""") & """")
            If oldTasksRow.TaskIDOutlk = olkTsk.EntryID Then
                'update fields
                'completed status
                If oldTasksRow.Done And Not olkTsk.Complete Then
                    ' MarkComplete sets its own completion date, so the stored done date is
                    ' written after it to replace that date.
                    olkTsk.MarkComplete()
                    If Not oldTasksRow.IsDoneDateNull Then olkTsk.DateCompleted = oldTasksRow.DoneDate
                ElseIf Not oldTasksRow.Done And olkTsk.Complete Then
                    olkTsk.Complete = False
                End If

                'inactivate
                If oldTasksRow.Inactv And Not olkTsk.Categories = "*Inactive" Then
                    olkTsk.Categories = "*Inactive"
                ElseIf Not oldTasksRow.Inactv And Not olkTsk.Categories = oldTasksRow.Ctgry Then
                    olkTsk.Categories = oldTasksRow.Ctgry
                End If

                'importance
                If Not oldTasksRow.IsImprtncNull AndAlso olkTsk.Importance <> oldTasksRow.Imprtnc Then olkTsk.Importance = oldTasksRow.Imprtnc

                'notes
                If oldTasksRow.IsNtsNull And olkTsk.Body <> "" Or Not oldTasksRow.IsNtsNull And olkTsk.Body = "" Then
                    'if one has notes and other does not
                    bUpdate = True
                ElseIf (Not oldTasksRow.IsNtsNull And olkTsk.Body <> "") AndAlso olkTsk.Body <> oldTasksRow.Nts Then
                    'if both have notes, but they are different
                    bUpdate = True
                End If

                'update row if needed
                If bUpdate Then
                    If oldTasksRow.IsNtsNull Then
                        olkTsk.Body = ""
                    Else
                        olkTsk.Body = oldTasksRow.Nts
                    End If
                    bUpdate = False
                End If

                'reminder setting
                If (olkTsk.ReminderSet <> oldTasksRow.Rmdr) And Not oldTasksRow.Done And (Not oldTasksRow.IsPlanDateNull) Then
                    olkTsk.ReminderSet = oldTasksRow.Rmdr
                ElseIf olkTsk.ReminderSet And (oldTasksRow.Done Or oldTasksRow.IsPlanDateNull) Then
                    olkTsk.ReminderSet = False
                End If

                'reminder time
                If oldTasksRow.Rmdr And Not oldTasksRow.Done And Not oldTasksRow.IsRmdrDateNull And Not oldTasksRow.IsRmdrTimeNull And (Not oldTasksRow.IsPlanDateNull Or Not oldTasksRow.IsRcrngPlanDateNull) AndAlso olkTsk.ReminderTime <> oldTasksRow.RmdrDate + oldTasksRow.RmdrTime.TimeOfDay Then
                    ' The reminder is the reminder date plus the time-of-day part of RmdrTime. For
                    ' example, 3/5 with 9:30 AM gives 3/5 9:30 AM.
                    olkTsk.ReminderTime = oldTasksRow.RmdrDate + oldTasksRow.RmdrTime.TimeOfDay
                ElseIf olkTsk.ReminderSet And (oldTasksRow.Done Or oldTasksRow.IsPlanDateNull) Then
                    ' 1/1/4501 is the date Outlook uses for "no date". Setting it clears the
                    ' reminder time when the task is done or has no plan date.
                    olkTsk.ReminderTime = #1/1/4501#
                End If

                'drtnactl (duration field)
                If (oldTasksRow.DrtnHrs = 0 And olkTsk.TotalWork > 0) Or (oldTasksRow.DrtnHrs > 0 And olkTsk.TotalWork = 0) Then
                    'if one has time indcated for duration and other does not
                    bUpdate = True
                ElseIf oldTasksRow.DrtnHrs > 0 And olkTsk.TotalWork > 0 AndAlso olkTsk.TotalWork <> oldTasksRow.DrtnHrs * 60 Then
                    'if both have durations, but they are different
                    bUpdate = True
                End If

                'update row if needed
                If bUpdate Then
                    ' CInt rounds to whole minutes. For example, 0.25 hours becomes 15, and 0
                    ' hours clears the work time.
                    olkTsk.TotalWork = CInt(oldTasksRow.DrtnHrs * 60)
                    bUpdate = False
                End If

                'plan date (duedate field)
                If (oldTasksRow.IsPlanDateNull And olkTsk.DueDate <> #1/1/4501#) Or (Not oldTasksRow.IsPlanDateNull And olkTsk.DueDate = #1/1/4501#) Then
                    'if one has a plan date and other does not
                    bUpdate = True
                ElseIf (Not oldTasksRow.IsPlanDateNull And olkTsk.DueDate <> #1/1/4501#) AndAlso olkTsk.DueDate <> oldTasksRow.PlanDate Then
                    'if both have plan dates, but they are different
                    bUpdate = True
                End If

                'update row if needed
                If bUpdate Then
                    ' Any recurrence is cleared before the due date changes. When RcrngPlan is
                    ' set, the recurrence block below builds the pattern again.
                    If olkTsk.IsRecurring Then olkTsk.ClearRecurrencePattern()
                    If oldTasksRow.IsPlanDateNull Then
                        olkTsk.DueDate = #1/1/4501#
                    Else
                        olkTsk.DueDate = oldTasksRow.PlanDate
                    End If
                    bUpdate = False
                End If

                'recurrence pattern
                If olkTsk.IsRecurring Or oldTasksRow.RcrngPlan Then
                    ' Recurrence is removed when the local task no longer recurs, is done, or has
                    ' neither a plan date nor a due date.
                    If (Not oldTasksRow.RcrngPlan Or oldTasksRow.Done Or (oldTasksRow.IsPlanDateNull And oldTasksRow.IsDueDateNull)) And olkTsk.IsRecurring Then
                        olkTsk.ClearRecurrencePattern()
                    Else
                        olkPttrn = olkTsk.GetRecurrencePattern
                        ' The task is not recurring yet, so the pattern is written without
                        ' comparing.
                        If (Not olkTsk.IsRecurring) Then
                            'if this is the first recurrence to be set, create it
                            olkPttrn.RecurrenceType = oldTasksRow.RcrngPlanType
                            olkPttrn.DayOfWeekMask = oldTasksRow.RcrngPlanWkDy
                            If Not oldTasksRow.IsRcrngPlanMthDyNull Then olkPttrn.DayOfMonth = oldTasksRow.RcrngPlanMthDy
                            If Not oldTasksRow.IsRcrngPlanYrMthNull Then olkPttrn.MonthOfYear = oldTasksRow.RcrngPlanYrMth
                            olkPttrn.Interval = oldTasksRow.RcrngPlanIntrvl
                        ElseIf olkTsk.IsRecurring Then
                            'compare values
                            If olkPttrn.RecurrenceType <> oldTasksRow.RcrngPlanType Or olkPttrn.DayOfWeekMask <> oldTasksRow.RcrngPlanWkDy Or (Not oldTasksRow.IsRcrngPlanMthDyNull AndAlso olkPttrn.DayOfMonth <> oldTasksRow.RcrngPlanMthDy) Or _
                                (Not oldTasksRow.IsRcrngPlanYrMthNull AndAlso olkPttrn.MonthOfYear <> oldTasksRow.RcrngPlanYrMth) Or olkPttrn.Interval <> oldTasksRow.RcrngPlanIntrvl Then
                                'clear recurrence pattern
                                olkTsk.ClearRecurrencePattern()
                                ' Each property is set in its own Try, so a value that does not
                                ' fit the recurrence type is skipped without losing the rest of
                                ' the pattern.
                                olkPttrn.RecurrenceType = oldTasksRow.RcrngPlanType
                                'set values based on current database, if the recurrence type is invalid, clear the recurrence pattern
                                Try
                                    olkPttrn.DayOfWeekMask = oldTasksRow.RcrngPlanWkDy
                                Catch ex As Exception
                                    'don't do anything
                                End Try
                                Try
                                    olkPttrn.DayOfMonth = oldTasksRow.RcrngPlanMthDy
                                Catch ex As Exception
                                    'don't do anything
                                End Try
                                Try
                                    olkPttrn.MonthOfYear = oldTasksRow.RcrngPlanYrMth
                                Catch ex As Exception
                                    'don't do anything
                                End Try
                                Try
                                    olkPttrn.Interval = oldTasksRow.RcrngPlanIntrvl
                                Catch ex As Exception
                                    'don't do anything
                                End Try
                            End If
                        End If
                    End If
                End If

                'save task
                If Not olkTsk.Saved Then
                    'save the outlook task
                    olkTsk.Save()
                    'update the table to reflect the updated outlook task
                    Dim rwTasksRow() As DataRow = Me.TaskDBDataSet.Tasks.Select("TaskID=" & oldTasksRow.TaskID)
                    Dim rwTasksRow2 As TaskDBDataSet.TasksRow
                    Dim iRow As Integer
                    For iRow = 0 To rwTasksRow.Length - 1
                        rwTasksRow2 = CType(rwTasksRow(iRow), TaskDBDataSet.TasksRow)
                        rwTasksRow2.BeginEdit()
                        If olkTsk.LastModificationTime = #1/1/4501# Then
                            rwTasksRow2.SetTimeMdfdNull()
                        Else
                            rwTasksRow2.TimeMdfd = olkTsk.LastModificationTime
                        End If
                        rwTasksRow2.EndEdit()
                    Next
                End If
                'update date updated
                Dim rwTasksRow3() As DataRow = Me.TaskDBDataSet.Tasks.Select("TaskID=" & oldTasksRow.TaskID)
                Dim rwTasksRow4 As TaskDBDataSet.TasksRow
                Dim iRow2 As Integer
                For iRow2 = 0 To rwTasksRow3.Length - 1
                    rwTasksRow4 = CType(rwTasksRow3(iRow2), TaskDBDataSet.TasksRow)
                    rwTasksRow4.BeginEdit()
                    rwTasksRow4.TimeUpdtd = DateAndTime.Now
                    rwTasksRow4.EndEdit()
                Next
                'indicate the task is in Outlook
                bExisting = True
                ' The first task with the matching EntryID ends the search. Returning True stops
                ' the caller from adding a duplicate.
                Exit For
            End If
        Next
        Return bExisting
    End Function

    Private Sub AddTaskToOutlook(ByVal oldTasksRow As TaskDBDataSet.TasksRow)
        'purpose: this sub adds a task for outlook
        Dim olkApp As Outlook.Application
        Dim olkPttrn As Outlook.RecurrencePattern
        Dim olkTsk As Outlook.TaskItem
        Dim myTasksRow As TaskDBDataSet.TasksRow

        'add task to outlook
        olkApp = New Outlook.Application
        'adding action this way cause the app variable to open yet Outlook is not shown
        olkApp = CreateObject("Outlook.Application")

        'create new task
        olkTsk = olkApp.CreateItem(Outlook.OlItemType.olTaskItem)

        'populate new task with values
        olkTsk.Subject = oldTasksRow.Ttl
        If oldTasksRow.Done Then
            olkTsk.MarkComplete()
            If Not oldTasksRow.IsDoneDateNull Then olkTsk.DateCompleted = oldTasksRow.DoneDate
        End If
        ' PlanDate takes priority over DueDate for the Outlook due date.
        If Not oldTasksRow.IsPlanDateNull Then
            olkTsk.DueDate = oldTasksRow.PlanDate
        ElseIf Not oldTasksRow.IsDueDateNull Then
            olkTsk.DueDate = oldTasksRow.DueDate
        End If
        If oldTasksRow.RcrngPlan Then
            'set recurrence type
            olkPttrn = olkTsk.GetRecurrencePattern
            olkPttrn.RecurrenceType = oldTasksRow.RcrngPlanType
            olkPttrn.DayOfWeekMask = oldTasksRow.RcrngPlanWkDy
            If Not oldTasksRow.IsRcrngPlanMthDyNull Then olkPttrn.DayOfMonth = oldTasksRow.RcrngPlanMthDy
            If Not oldTasksRow.IsRcrngPlanYrMthNull Then olkPttrn.MonthOfYear = oldTasksRow.RcrngPlanYrMth
            olkPttrn.Interval = oldTasksRow.RcrngPlanIntrvl
        End If
        If Not oldTasksRow.IsImprtncNull Then olkTsk.Importance = oldTasksRow.Imprtnc
        If Not oldTasksRow.IsNtsNull Then olkTsk.Body = oldTasksRow.Nts
        If oldTasksRow.Rmdr And Not oldTasksRow.Done And Not oldTasksRow.IsPlanDateNull Then olkTsk.ReminderSet = oldTasksRow.Rmdr
        If oldTasksRow.Rmdr And Not oldTasksRow.IsRmdrTimeNull And Not oldTasksRow.Done And Not oldTasksRow.IsPlanDateNull Then olkTsk.ReminderTime = oldTasksRow.PlanDate + oldTasksRow.RmdrTime.TimeOfDay
        ' TotalWork is always written, so a task with no duration gets zero work time.
        olkTsk.TotalWork = CInt(oldTasksRow.DrtnHrs * 60)
        If oldTasksRow.Inactv Then
            olkTsk.Categories = "*Inactive"
        ElseIf Not oldTasksRow.IsCtgryNull Then
            olkTsk.Categories = oldTasksRow.Ctgry
        End If
        olkTsk.Save()

        'update the table indicating the task was saved to outlook.  set time modified and timeupdated to the same value
        Dim rwTasksRow() As DataRow = Me.TaskDBDataSet.Tasks.Select("TaskID=" & oldTasksRow.TaskID)
        Dim iRow As Integer
        For iRow = 0 To rwTasksRow.Length - 1
            myTasksRow = CType(rwTasksRow(iRow), TaskDBDataSet.TasksRow)
            myTasksRow.BeginEdit()
            ' Later exports match on this stored EntryID, so they update this task instead of
            ' adding it again.
            myTasksRow.TaskIDOutlk = olkTsk.EntryID
            If olkTsk.LastModificationTime = #1/1/4501# Then
                myTasksRow.SetTimeMdfdNull()
            Else
                myTasksRow.TimeMdfd = olkTsk.LastModificationTime
            End If
            myTasksRow.TimeUpdtd = DateAndTime.Now
            myTasksRow.EndEdit()
        Next
    End Sub
#End Region

End Class
