Imports DraroRel.mdlData
Imports DraroRel.mdlForms
Imports DraroRel.mdlTasks

Public Class frmImportTasks

    Private bDeleteApproved As Boolean
    Private iRowsToDelete As Short

#Region "Subs and Functions"

    Private Sub UpdateForm(sender As Object, e As EventArgs) Handles Me.Activated, dgvTasks.MouseMove
        'check to see if returning from another form or closing one of multiple instances of this same form
        If Me.Tag Then
            LoadData()
        End If
    End Sub

#End Region

#Region "General Form Events"

    Private Sub frmImportTasks_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'this form is loading

        'populate data on form
        Call LoadData()

        'load controls and display form
        Call LoadForm(Me)

        'record that there is data in Organize form
        frmOrganize.lnkSectionQuick.LinkVisited = True
        frmOrganize.lnkQuickImport.LinkVisited = True


    End Sub

    Private Sub frmImportTasks_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Call UpdateDatabase()
    End Sub

    Private Sub frmImportTasks_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub

#End Region

#Region "Tasks Table Form Events"

    Private Sub dgvTasks_Sorted(sender As Object, e As EventArgs) Handles dgvTasks.Sorted
        dgvTasks.FirstDisplayedCell = dgvTasks.CurrentCell
        TasksBindingSource.Sort = dgvTasks.SortedColumn.DataPropertyName
        If dgvTasks.SortOrder = Windows.Forms.SortOrder.Descending Then TasksBindingSource.Sort &= " DESC"

    End Sub

    Private Sub dgvTasks_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgvTasks.CellFormatting
        DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, sender, dgcTaskTtl.Name)
        TurnPastDataGridDatesRed(e.ColumnIndex, e.Value, sender, dgcTaskPlanDate.Name, e.CellStyle)
    End Sub

    Private Sub dgvTasks_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvTasks.ColumnHeaderMouseClick
        dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub

    Private Sub dgvTasks_MouseDown(sender As Object, e As MouseEventArgs) Handles dgvTasks.MouseDown
        Dim iRow As Integer = dgvTasks.HitTest(e.X, e.Y).RowIndex

        'was not on row heading or header
        If iRow >= 0 Then
            dgvTasks.CurrentCell = dgvTasks.Item(dgvTasks.CurrentCell.ColumnIndex, iRow)

        End If
    End Sub

    Private Sub TasksBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles TasksBindingSource.PositionChanged

        Try
            lblGridTasks.Text = "Current Tasks (" & dgvTasks.CurrentRow.Index + 1 & "/" & dgvTasks.Rows.Count + If(dgvTasks.AllowUserToAddRows, -1, 0) & ")"
        Catch ex As Exception
            'problem setting the current row
        End Try

    End Sub

    Private Sub csTasks_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles csTasks.ItemClicked, csiTaskExcel.DropDownItemClicked, ToolStripMenuItem3.DropDownItemClicked
        'a task context menu item was clicked
        'load edit and info forms upon button click
        Select Case e.ClickedItem.Name.ToString
            Case Me.csiTaskInfo.Name.ToString, Me.csiTaskEdit.Name.ToString
                Call UpdateTasksTable(TasksBindingSource, TasksTableAdapter, Me.TaskDBDataSet)
                Call LoadEditInfoForms()
        End Select

        'update data from database or when an item was deleted
        Call ClickTaskContextMenuButton(e.ClickedItem, dgvTasks, TasksTableAdapter)

        'update data back
        If Me.Tag Then LoadData()

    End Sub

    Private Sub csiTaskPreview_Click(sender As Object, e As EventArgs) Handles csiTaskPreview.Click
        Call PreviewListTasks(dgvTasks, TasksTableAdapter, Me.Text)
    End Sub

    Private Sub csiTaskPrint_Click(sender As Object, e As EventArgs) Handles csiTaskPrint.Click
        Call PrintListTasks(dgvTasks, TasksTableAdapter, Me.Text)
    End Sub

#End Region

#Region "Import Tasks from Outlook"

    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click

        'confirm you want to import
        Select Case MsgBox("Your tasks will be imported from MS Outlook.  Continue?", _
               vbQuestion + vbOKCancel, "Import Tasks from Outlook")
            Case MsgBoxResult.Ok

                'show status of process
                frmMain.sslStatus.Text = "Process 1 of 4: Deleting tasks in temp table"
                Me.UseWaitCursor = True

                'enable processing buttons
                btnImport.Enabled = False
                btnCancelImport.Enabled = True

                'begin background procress
                bwImportTasks1.RunWorkerAsync()

        End Select

    End Sub

    Private Sub btnCancelImport_Click(sender As Object, e As EventArgs) Handles btnCancelImport.Click
        'cancel any of the background processes
        If bwImportTasks1.WorkerSupportsCancellation Then
            bwImportTasks1.CancelAsync()
        End If

        If bwImportTasks2.WorkerSupportsCancellation Then
            bwImportTasks2.CancelAsync()
        End If

        If bwImportTasks3.WorkerSupportsCancellation Then
            bwImportTasks3.CancelAsync()
        End If

        If bwImportTasks4.WorkerSupportsCancellation Then
            bwImportTasks4.CancelAsync()
        End If

    End Sub

    Private Sub ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) _
                Handles bwImportTasks1.ProgressChanged, bwImportTasks2.ProgressChanged, _
                bwImportTasks3.ProgressChanged, bwImportTasks4.ProgressChanged
        'the progress bar has changed...change the value in the status strip

        'convert to percent complete
        frmMain.sspStatus.Value = CInt(e.ProgressPercentage * frmMain.sspStatus.Maximum / 100)

    End Sub

#Region "Background Worker 1 (bwImportTasks1): Delete imported tasks from temp table"

    Private Sub bwImportTasks1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwImportTasks1.DoWork

        'determine number of rows in TTasksImport
        Dim iRowsCount As Integer = TTasksImportTableAdapter.GetData().Rows.Count()

        'initialize progress bar properties
        Invoke(Sub() ' the main window on the screen's thread, not a new one on the worker's
        frmMain.sspStatus.Value = 0
        frmMain.sspStatus.Minimum = 0
        frmMain.sspStatus.Maximum = iRowsCount
               End Sub)

        'confirm there are rows to process
        If iRowsCount > 0 Then

            'Load data from TTasksImport
            Call TTasksImportTableAdapter.Fill(Me.TaskDBDataSet.tTasksImport)

            'delete all rows in TTasksImport table
            For iCurrRow = 0 To iRowsCount - 1

                'check for cancelling thread
                If bwImportTasks1.CancellationPending Then
                    'save any current changes
                    Call UpdateDatabase()

                    'refresh the form
                    Call LoadData()

                    'show cancel status
                    e.Cancel = True

                    Exit Sub

                End If

                'delete row from TTasksImport
                Me.TaskDBDataSet.tTasksImport.Rows(iCurrRow).Delete()

                'change the progress bar to new percent complete
                bwImportTasks1.ReportProgress(100 * (iCurrRow + 1) / iRowsCount)
            Next

            'save changes to TTasksImport
            Call UpdateDatabase()

            'refresh the form
            Call LoadData()
        End If

    End Sub

    Private Sub bwImportTasks1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwImportTasks1.RunWorkerCompleted

        'check completion status of this background worker, then start next process, and so on...

        'reset progress bar
        frmMain.sspStatus.Value = 0

        'cleanup time (in case started from Outlook, we need to know tasks in table to delete)...run second background worker
        Dim sMsg As String
        Dim sTitle As String = "Import Tasks from Outlook"
        Dim msgType As MsgBoxStyle

        If e.Cancelled Then
            sMsg = "Process has been cancelled."
            msgType = vbCritical
        ElseIf e.Error IsNot Nothing Then
            sMsg = "Error has occurred during this process: " & e.Error.Message & "."
            msgType = vbCritical
        Else

            'task deleted without problems...on to the next step
            frmMain.sslStatus.Text = "Process 2 of 4: Importing tasks from MS Outlook"

            'run process
            bwImportTasks2.RunWorkerAsync()

            Exit Sub
        End If

        'display message
        MsgBox(sMsg, msgType, sTitle)

        'always end next background worker
        btnImport.Enabled = True
        btnCancelImport.Enabled = False
        Me.UseWaitCursor = False

        'update status bar
        frmMain.sslStatus.Text = "Ready"

    End Sub

#End Region

#Region "Background Worker 2 (bwImportTasks2): Get Tasks from Outlook"

    Private Sub bwImportTasks2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwImportTasks2.DoWork
        Dim oOutlook As Microsoft.Office.Interop.Outlook.Application
        Dim oNameSpace As Microsoft.Office.Interop.Outlook.NameSpace
        Dim oFolder As Microsoft.Office.Interop.Outlook.MAPIFolder
        Dim oTask As Microsoft.Office.Interop.Outlook.TaskItem
        Dim iRowsCount As Integer
        Dim iCurrRow As Integer

        Try
            'open Outlook
            oOutlook = New Microsoft.Office.Interop.Outlook.Application
            oNameSpace = oOutlook.GetNamespace("MAPI")
            oFolder = oNameSpace.GetDefaultFolder(Microsoft.Office.Interop.Outlook.OlDefaultFolders.olFolderTasks)

            'determine row count
            iRowsCount = oFolder.Items.Count

            'set progress bar
            Invoke(Sub() ' the main window on the screen's thread, not a new one on the worker's
            frmMain.sspStatus.Value = 0
            frmMain.sspStatus.Minimum = 0
            frmMain.sspStatus.Maximum = iRowsCount
                   End Sub)

            If iRowsCount > 0 Then

                For iCurrRow = 0 To oFolder.Items.Count - 1

                    'check for cancelling thread
                    If bwImportTasks1.CancellationPending Then
                        'save any current changes
                        Call UpdateDatabase()

                        'refresh the form
                        Call LoadData()

                        'show cancel status
                        e.Cancel = True

                        Exit Sub

                    End If

                    'add new row to Table (Outlook items are indexed from 1)
                    Try
                        oTask = oFolder.Items(iCurrRow + 1)

                        Call GetTaskFromOutlook(oTask)
                    Catch ex As Exception
                        'not a task item...move along to next row
                    End Try

                    'change the progress bar to new percent complete
                    bwImportTasks2.ReportProgress(100 * (iCurrRow + 1) / iRowsCount)
                Next

                'save changes to TTasks table
                UpdateDatabase()

                'refresh the form
                LoadData()
            End If

        Catch ex As Exception
            Invoke(Sub() MsgBox("The following error occurred.  Make sure Microsoft Outlook is installed, and try again.", _
                   vbCritical, "Error While Importing"))
            bwImportTasks2.CancelAsync()
        End Try

    End Sub

    Private Sub bwImportTasks2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwImportTasks2.RunWorkerCompleted
        'check completion status of this background worker, then start next process, and so on...

        'reset progress bar
        frmMain.sspStatus.Value = 0

        'cleanup time...run second background worker
        Dim sMsg As String
        Dim sTitle As String = "Import Tasks from Outlook"
        Dim msgType As MsgBoxStyle

        If e.Cancelled Then
            sMsg = "Process has been cancelled."
            msgType = vbCritical
        ElseIf e.Error IsNot Nothing Then
            sMsg = "Error has occurred during this process: " & e.Error.Message
            msgType = vbCritical
        ElseIf frmMain.sspStatus.Maximum = 0 Then
            sMsg = "There are no tasks in Outlook to import."
            msgType = vbCritical
        Else

            'task imported without problems...on to the next step
            frmMain.sslStatus.Text = "Process 3 of 4: Updating tasks from MS Outlook"

            'run process
            bwImportTasks3.RunWorkerAsync()

            Exit Sub
        End If

        'display message
        MsgBox(sMsg, msgType, sTitle)

        'always end next background worker
        btnImport.Enabled = True
        btnCancelImport.Enabled = False
        Me.UseWaitCursor = False

        'update status bar
        frmMain.sslStatus.Text = "Ready"

    End Sub

#End Region

#Region "Background Worker 3 (bwImportTasks3): Update tasks from Outlook"

    Private Sub bwImportTasks3_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwImportTasks3.DoWork

        'update tasks in TTasks and Tasks table
        Dim iRowsCount As Integer = TTasksImportTableAdapter.GetDataUpdateTasks.Rows.Count
        Dim iCurrRow As Integer

        'set progress bar
        Invoke(Sub() ' the main window on the screen's thread, not a new one on the worker's
        frmMain.sspStatus.Value = 0
        frmMain.sspStatus.Minimum = 0
        frmMain.sspStatus.Maximum = iRowsCount
               End Sub)

        If iRowsCount >= 1 Then
            For Each OldTasksRow As TaskDBDataSet.tTasksImportRow In TTasksImportTableAdapter.GetDataUpdateTasks.Rows

                'check for cancelling thread
                If bwImportTasks3.CancellationPending Then
                    'save any current changes
                    UpdateDatabase()

                    'refresh the form
                    LoadData()

                    'show cancel status
                    e.Cancel = True

                    Exit Sub

                End If

                'get data for row
                UpdateTaskFromOutlook(OldTasksRow)

                'change the progress bar to new percent complete
                bwImportTasks3.ReportProgress(100 * (iCurrRow + 1) / iRowsCount)

                iCurrRow += 1
            Next

            'save changes
            UpdateDatabase()

            'refresh the form
            LoadData()

        End If

    End Sub

    Private Sub bwImportTasks3_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwImportTasks3.RunWorkerCompleted
        'check completion status of this background worker, then start next process, and so on...

        'reset progress bar
        frmMain.sspStatus.Value = 0

        'cleanup time

        Dim sMsg As String
        Dim sTitle As String = "Import Tasks from Outlook"
        Dim msgType As MsgBoxStyle

        If e.Cancelled Then
            sMsg = "Process has been cancelled."
            msgType = vbCritical
        ElseIf e.Error IsNot Nothing Then
            sMsg = "Error has occurred during this process: " & e.Error.Message & "."
            msgType = vbCritical
        Else

            'task imported without problems...on to the next step
            frmMain.sslStatus.Text = "Process 4 of 4: Adding tasks from MS Outlook"

            'run process
            bwImportTasks4.RunWorkerAsync()

            Exit Sub
        End If

        'display message
        MsgBox(sMsg, msgType, sTitle)

        'always end next background worker
        btnImport.Enabled = True
        btnCancelImport.Enabled = False
        Me.UseWaitCursor = False

        'update status bar
        frmMain.sslStatus.Text = "Ready"

    End Sub

#End Region

#Region "Background Worker 4 (bwImportTasks4): Add tasks from Outlook"

    Private Sub bwImportTasks4_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwImportTasks4.DoWork
        'add tasks from TTasks into Tasks table

        Dim iRowsCount As Integer = TTasksImportTableAdapter.GetDataAddTasks.Rows.Count
        Dim iCurrRow As Integer

        'set progress bar
        Invoke(Sub() ' the main window on the screen's thread, not a new one on the worker's
        frmMain.sspStatus.Value = 0
        frmMain.sspStatus.Minimum = 0
        frmMain.sspStatus.Maximum = iRowsCount
               End Sub)

        If iRowsCount >= 1 Then
            For Each OldTasksRow As TaskDBDataSet.tTasksImportRow In TTasksImportTableAdapter.GetDataAddTasks.Rows

                'check for cancelling thread
                If bwImportTasks4.CancellationPending Then
                    'save any current changes
                    UpdateDatabase()

                    'refresh the form
                    LoadData()

                    'show cancel status
                    e.Cancel = True

                    Exit Sub

                End If

                AddTaskFromOutlook(OldTasksRow)

                'change the progress bar to new percent complete
                bwImportTasks4.ReportProgress(100 * (iCurrRow + 1) / iRowsCount)

                iCurrRow += 1
            Next

            'save changes
            UpdateDatabase()

            'refresh the form
            LoadData()

        End If
    End Sub

    Private Sub bwImportTasks4_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwImportTasks4.RunWorkerCompleted
        'show completion status of this background worker

        'reset progress bar
        frmMain.sspStatus.Value = 0

        'declarations for message box display
        Dim sTitle As String = "Import Tasks from Outlook"
        Dim sMsg As String
        Dim msgType As MsgBoxStyle

        If e.Cancelled Then
            sMsg = "Process has been cancelled."
            msgType = vbCritical
        ElseIf e.Error IsNot Nothing Then
            sMsg = "Error has occurred during this process: " & e.Error.Message & "."
            msgType = vbCritical
        Else
            sTitle = "Tasks Imported from Outlook"
            sMsg = "Process is complete."
            msgType = vbInformation
        End If

        'display message
        MsgBox(sMsg, msgType, sTitle)

        'enable visibility
        btnImport.Enabled = True
        btnCancelImport.Enabled = False
        Me.UseWaitCursor = False

        'update status bar
        frmMain.sslStatus.Text = "Ready"

        'change tag on all forms to signal the need for an update
        UpdateForms()

    End Sub

#End Region


#End Region

#Region "Main Form Updates"

    Public Sub LoadData()
        If InvokeRequired Then Invoke(Sub() LoadData()) : Exit Sub ' from a worker: the bound tables and the screen change on its own thread
        Dim bTTasksImportFound As Boolean
        Dim lUpdatePKIDRow As Long = -1
        Dim iCurrColumn As Integer = -1

        'temporarily stop updates while data load is in process
        Me.Tag = False

        'connect to the databases
        Dim cnTTasksImport As SqlServerCe.SqlCeConnection
        cnTTasksImport = TTasksImportTableAdapter.Connection
        If Not cnTTasksImport.ConnectionString.Contains(";Pwd=") Then cnTTasksImport.ConnectionString &= ";Pwd='<database-password>'"
        TTasksImportTableAdapter.Fill(Me.TaskDBDataSet.tTasksImport)

        'record current row and column
        If dgvTasks.CurrentCell IsNot Nothing Then
            Dim myRow As TaskDBDataSet.TasksRow = CType(CType(TasksBindingSource.Current, DataRowView).Row, TaskDBDataSet.TasksRow)
            lUpdatePKIDRow = CLng(myRow.TaskID)
            iCurrColumn = dgvTasks.CurrentCell.ColumnIndex
        End If


        Dim cnTasks As SqlServerCe.SqlCeConnection
        cnTasks = TasksTableAdapter.Connection
        If Not cnTasks.ConnectionString.Contains(";Pwd=") Then cnTasks.ConnectionString &= ";Pwd='<database-password>'"
        TasksTableAdapter.FillImport(Me.TaskDBDataSet.Tasks)

        'if tasks table exists, then
        'return to previous selected row, then column if described
        If lUpdatePKIDRow > 0 And iCurrColumn >= 0 Then
            If TasksBindingSource.Find("TaskID", lUpdatePKIDRow) >= 0 Then
                dgvTasks.CurrentCell = dgvTasks.Item(iCurrColumn, _
                        TasksBindingSource.Find("TaskID", lUpdatePKIDRow))
            End If
        End If

        'align text in columns to fit within the datagridview
        Try
            dgvTasks.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
        Catch ex As Exception
            'do nothing
        End Try

        'update row counts of imported tasks
        Call UpdateRowCountForLinkLabel(lblSummaryTasks, dgvTasks, "imported tasks")

        Call UpdateRowCountForLabel(lblGridTasks, dgvTasks, "Imported Tasks")

    End Sub

    Private Sub UpdateDatabase()
        If InvokeRequired Then Invoke(Sub() UpdateDatabase()) : Exit Sub ' from a worker: the bound tables and the screen change on its own thread
        'saves all data to database
        Try
            Me.TTasksImportTableAdapter.Update(Me.TaskDBDataSet)
        Catch ex As Exception
            MsgBox("Any changes were not saved.  " & ex.Message, vbCritical, "Changes Not Saved")
        End Try

        'update Tasks table for use elsewhere in Main Form
        Call UpdateTasksTable(TasksBindingSource, TasksTableAdapter, Me.TaskDBDataSet)

    End Sub

    Private Sub LoadEditInfoForms()
        'change the datasources of the parameter tables
        'on frmEditTask and frmInfoTasks
        Dim frmDefault As frmEditTask = frmEditTask

        'ensure tasks data is connected (since the currently-connected editTasks Form is likely not the one showing)
        Dim c As SqlServerCe.SqlCeConnection
        c = frmDefault.TasksTableAdapter.Connection
        If Not c.ConnectionString.Contains(";Pwd=") Then c.ConnectionString &= ";Pwd='<database-password>'"
        frmDefault.TasksTableAdapter.FillImport(frmDefault.TaskDBDataSet.Tasks)

        frmDefault = Nothing

        'InfoTasks table
        Dim frmAlt As frmInfoTask = frmInfoTask

        'ensure tasks data is connected (since the currently-connected editTasks Form is likely not the one showing)

        c = frmAlt.TasksTableAdapter.Connection
        If Not c.ConnectionString.Contains(";Pwd=") Then c.ConnectionString &= ";Pwd='<database-password>'"
        frmAlt.TasksTableAdapter.FillImport(frmAlt.TaskDBDataSet.Tasks)

        frmAlt = Nothing

    End Sub

#End Region

#Region "Import Tasks from Outlook"

    Private Sub GetTaskFromOutlook(oTask As Microsoft.Office.Interop.Outlook.TaskItem)
        Dim RecurPattern As Microsoft.Office.Interop.Outlook.RecurrencePattern
        Dim w_TTasksImport As TaskDBDataSet.tTasksImportRow

        With oTask
            'create new tasks row
            w_TTasksImport = Me.TaskDBDataSet.tTasksImport.NewtTasksImportRow

            'fill data for table line

            'migrate data from Outlook to TTasksImport table
            If .CreationTime <> #1/1/4501# Then w_TTasksImport.TimeAdded = .CreationTime
            w_TTasksImport.EntryID = .EntryID
            w_TTasksImport.Ttl = Replace(.Subject, ControlChars.Quote, "'")
            If .DueDate <> #1/1/4501# Then w_TTasksImport.DueDate = .DueDate
            w_TTasksImport.Nts = Strings.Left(Replace(.Body, ControlChars.Quote, "'"), 65536) 'make sure text fits here
            w_TTasksImport.Ctgry = .Categories
            w_TTasksImport.Imprtnc = CInt(.Importance)
            w_TTasksImport.TtlWrk = CDec(.TotalWork)
            w_TTasksImport.RmdrSet = .ReminderSet
            If .ReminderTime <> #1/1/4501# Then w_TTasksImport.RmdrDateTime = .ReminderTime
            If .DateCompleted <> #1/1/4501# Then _
                    w_TTasksImport.DateCmpltd = .DateCompleted
            w_TTasksImport.Cmplt = .Complete
            If .LastModificationTime <> #1/1/4501# Then w_TTasksImport.TimeMdfd = .LastModificationTime

            'recurrence settings
            If .IsRecurring = True Then
                'record exist values
                RecurPattern = .GetRecurrencePattern
                w_TTasksImport.Rcrng = .IsRecurring
                w_TTasksImport.RcrngType = CInt(RecurPattern.RecurrenceType)
                w_TTasksImport.RcrngWkDy = CInt(RecurPattern.DayOfWeekMask)
                w_TTasksImport.RcrngMthDy = RecurPattern.DayOfMonth
                w_TTasksImport.RcrngYrMth = RecurPattern.MonthOfYear
                w_TTasksImport.RcrngIntrvl = RecurPattern.Interval
                w_TTasksImport.RcrngStartDate = RecurPattern.PatternStartDate
                w_TTasksImport.RcrngEndDate = RecurPattern.PatternEndDate
            Else
                w_TTasksImport.Rcrng = False
            End If

            'place in import table
            Me.TaskDBDataSet.tTasksImport.Rows.Add(w_TTasksImport)

        End With


    End Sub

    Private Sub UpdateTaskFromOutlook(oldTasksRow As TaskDBDataSet.tTasksImportRow)
        If InvokeRequired Then Invoke(Sub() UpdateTaskFromOutlook(oldTasksRow)) : Exit Sub ' from a worker: the bound tables and the screen change on its own thread
        'change existing row in Tasks
        Dim aRows() As DataRow

        'find row in Tasks table
        aRows = Me.TaskDBDataSet.Tasks.Select("TaskIDOutlk='" & Replace(oldTasksRow.EntryID, "'", "''") & "'")

        'replace corresponding columns in Tasks table with those from TTasksImportTable
        Dim row As TaskDBDataSet.TasksRow
        For i = 0 To aRows.Length - 1

            'assign pointer to row
            row = CType(aRows(i), TaskDBDataSet.TasksRow)

            'fill data for table line
            row.BeginEdit()
            row.TimeAdded = oldTasksRow.TimeAdded
            row.TimeUpdtd = Now()

            row.Ttl = oldTasksRow.Ttl
            row.Nts = oldTasksRow.Nts
            Select Case oldTasksRow.Imprtnc
                Case 0, 2
                    row.Imprtnc = oldTasksRow.Imprtnc
                Case 1 ' if not changed, remain at low
                    If Not row.IsImprtncNull Then row.Imprtnc = oldTasksRow.Imprtnc
            End Select

            row.Rmdr = oldTasksRow.RmdrSet
            row.Done = oldTasksRow.Cmplt
            row.TimeMdfd = oldTasksRow.TimeMdfd
            row.Inactv = oldTasksRow.Inactv <> 0
            If oldTasksRow.Ctgry <> "*Inactive" Then row.Ctgry = oldTasksRow.Ctgry 'don't create task record in inactive category
            If Not oldTasksRow.IsRcrngEndDateNull AndAlso _
                        oldTasksRow.RcrngEndDate < Today.AddYears(300) Then row.DueDate = oldTasksRow.RcrngEndDate 'date portion only
            If Not oldTasksRow.IsDrtnHrsNull Then row.DrtnHrs = oldTasksRow.DrtnHrs
            If Not oldTasksRow.IsDateCmpltdNull AndAlso oldTasksRow.DateCmpltd < Today.AddYears(300) Then row.DoneDate = oldTasksRow.DateCmpltd
            If Not oldTasksRow.IsDueDateNull Then
                If oldTasksRow.Rcrng Then
                    row.RcrngPlanDate = oldTasksRow.DueDate
                    row.SetPlanDateNull()
                Else
                    If oldTasksRow.DueDate < Today.AddYears(300) Then row.PlanDate = oldTasksRow.DueDate
                End If
            Else
                row.SetPlanDateNull()
            End If
            If Not oldTasksRow.IsRmdrDateTimeNull And Not oldTasksRow.IsDueDateNull Then
                row.RmdrDate = oldTasksRow.RmdrDateTime.Date
                row.RmdrTime = oldTasksRow.RmdrDateTime
            Else
                row.SetRmdrDateNull()
                row.SetRmdrTimeNull()
            End If
            row.RcrngPlan = oldTasksRow.Rcrng
            If oldTasksRow.Rcrng Then
                row.RcrngPlanType = oldTasksRow.RcrngType
                If Not oldTasksRow.IsRcrngWkDyNull Then
                    row.RcrngPlanMo = RepeatTypeHasWeekday(oldTasksRow.RcrngWkDy, 2)
                    row.RcrngPlanTu = RepeatTypeHasWeekday(oldTasksRow.RcrngWkDy, 3)
                    row.RcrngPlanWe = RepeatTypeHasWeekday(oldTasksRow.RcrngWkDy, 4)
                    row.RcrngPlanTh = RepeatTypeHasWeekday(oldTasksRow.RcrngWkDy, 5)
                    row.RcrngPlanFr = RepeatTypeHasWeekday(oldTasksRow.RcrngWkDy, 6)
                    row.RcrngPlanSa = RepeatTypeHasWeekday(oldTasksRow.RcrngWkDy, 7)
                    row.RcrngPlanSu = RepeatTypeHasWeekday(oldTasksRow.RcrngWkDy, 1)
                Else
                    row.RcrngPlanMo = False
                    row.RcrngPlanTu = False
                    row.RcrngPlanWe = False
                    row.RcrngPlanTh = False
                    row.RcrngPlanFr = False
                    row.RcrngPlanSa = False
                    row.RcrngPlanSu = False
                End If
                row.RcrngPlanIntrvl = oldTasksRow.RcrngIntrvl
                row.RcrngPlanStartDate = oldTasksRow.RcrngStartDate
                row.RcrngPlanEndDate = oldTasksRow.RcrngEndDate
            Else
                row.SetRcrngPlanTypeNull()
                row.RcrngPlanTu = False
                row.RcrngPlanWe = False
                row.RcrngPlanTh = False
                row.RcrngPlanFr = False
                row.RcrngPlanSa = False
                row.RcrngPlanSu = False
                row.SetRcrngPlanIntrvlNull()
                row.SetRcrngPlanStartDateNull()
                row.SetRcrngPlanEndDateNull()
            End If
            row.EndEdit()

        Next
    End Sub

    Private Sub AddTaskFromOutlook(oldTasksRow As TaskDBDataSet.tTasksImportRow)
        If InvokeRequired Then Invoke(Sub() AddTaskFromOutlook(oldTasksRow)) : Exit Sub ' from a worker: the bound tables and the screen change on its own thread
        'add new rows to Tasks
        Dim row As TaskDBDataSet.TasksRow = Me.TaskDBDataSet.Tasks.NewTasksRow

        'fill data for table line
        row.TimeAdded = oldTasksRow.TimeAdded
        row.TimeUpdtd = Now()
        row.TaskIDOutlk = oldTasksRow.EntryID
        row.Ttl = oldTasksRow.Ttl
        row.Nts = oldTasksRow.Nts
        Select Case oldTasksRow.Imprtnc
            Case 0, 2
                row.Imprtnc = oldTasksRow.Imprtnc
        End Select
        row.Rmdr = oldTasksRow.RmdrSet
        row.Done = oldTasksRow.Cmplt
        row.TimeMdfd = oldTasksRow.TimeMdfd
        row.Inactv = oldTasksRow.Inactv <> 0
        If oldTasksRow.Ctgry <> "*Inactive" Then row.Ctgry = oldTasksRow.Ctgry 'don't create task record in inactive category
        If Not oldTasksRow.IsRcrngEndDateNull AndAlso _
                    oldTasksRow.RcrngEndDate < Today.AddYears(300) Then row.DueDate = oldTasksRow.RcrngEndDate 'date portion only
        If Not oldTasksRow.IsDrtnHrsNull Then row.DrtnHrs = oldTasksRow.DrtnHrs
        If Not oldTasksRow.IsDateCmpltdNull AndAlso oldTasksRow.DateCmpltd < Today.AddYears(300) Then row.DoneDate = oldTasksRow.DateCmpltd
        If Not oldTasksRow.IsDueDateNull Then
            If oldTasksRow.Rcrng Then
                row.RcrngPlanDate = oldTasksRow.DueDate
            Else
                If oldTasksRow.DueDate < Today.AddYears(300) Then row.PlanDate = oldTasksRow.DueDate
            End If
        End If
        If Not oldTasksRow.IsRmdrDateTimeNull And Not oldTasksRow.IsDueDateNull Then
            row.RmdrDate = oldTasksRow.RmdrDateTime.Date
            row.RmdrTime = oldTasksRow.RmdrDateTime
        End If
        row.RcrngPlan = oldTasksRow.Rcrng
        If oldTasksRow.Rcrng Then
            row.RcrngPlanType = oldTasksRow.RcrngType
            If Not oldTasksRow.IsRcrngWkDyNull Then
                row.RcrngPlanMo = RepeatTypeHasWeekday(oldTasksRow.RcrngWkDy, 2)
                row.RcrngPlanTu = RepeatTypeHasWeekday(oldTasksRow.RcrngWkDy, 3)
                row.RcrngPlanWe = RepeatTypeHasWeekday(oldTasksRow.RcrngWkDy, 4)
                row.RcrngPlanTh = RepeatTypeHasWeekday(oldTasksRow.RcrngWkDy, 5)
                row.RcrngPlanFr = RepeatTypeHasWeekday(oldTasksRow.RcrngWkDy, 6)
                row.RcrngPlanSa = RepeatTypeHasWeekday(oldTasksRow.RcrngWkDy, 7)
                row.RcrngPlanSu = RepeatTypeHasWeekday(oldTasksRow.RcrngWkDy, 1)
            End If
            row.RcrngPlanIntrvl = oldTasksRow.RcrngIntrvl
            row.RcrngPlanStartDate = oldTasksRow.RcrngStartDate
            row.RcrngPlanEndDate = oldTasksRow.RcrngEndDate
        Else
            'nothing is set for Plan info
        End If

        'add new row to the Tasks table
        Me.TaskDBDataSet.Tasks.Rows.Add(row)

    End Sub

#End Region

End Class
