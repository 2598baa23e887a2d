''' <summary>
''' Gathers the task grid's actions. ClickTaskContextMenuButton routes each menu item or button by
''' its Name to a routine that edits the selected TasksRow objects. When that routine returns True,
''' UpdateTasksTable commits the binding source and writes the data set through the table adapter.
''' Each bulk routine reads the selection through SelectedTasks before changing anything, and shows
''' a message and returns False when no row is selected. Repeating tasks are described by a weekday
''' bit mask, an interval and a pattern type, and CompleteDataGridTasks uses AdvanceRepeatPlanDate
''' to move a repeating task to its next occurrence instead of closing it.
''' </summary>
Module mdlTasks

    ''' <summary>
    ''' Filter expression for a BindingSource that keeps only rows whose TaskID equals 0.
    ''' </summary>
    Public Const sFilterTasksNone As String = "TaskID=0"

    ''' <summary>
    ''' Dispatches on the late-bound Name of the clicked context menu item ("csi" names) or toolbar
    ''' button ("btn" names), so sender must expose a Name property. dgv.DataSource is used both as
    ''' the BindingSource passed to the row routines and, through its own DataSource, as the DataSet
    ''' handed to the adapter. A save happens only when the row routine returns True, that is, when
    ''' at least one row was selected. A name that matches no Case does nothing.
    ''' </summary>
    Public Sub ClickTaskContextMenuButton(ByVal sender As Object, ByVal dgv As DataGridView, ByRef taTableAdapter As TaskDBDataSetTableAdapters.TasksTableAdapter)

        Select Case sender.Name
            Case "csiTaskInfo"
                InfoTask(dgv.DataSource, taTableAdapter)
            Case "csiTaskEdit", "btnTaskEdit"
                EditTask(dgv.DataSource, taTableAdapter)
            Case "csiTaskAdd", "btnTaskAdd"
                ' Pending edits are saved before AddTask runs, so an unsaved change in the grid is
                ' written first.
                UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
                AddTask()
            Case "csiTaskImportanceHigh", "btnTaskHigh"
                ' Importance is stored as a number: 2 for high, 1 for medium and 0 for low, as the
                ' next two cases show.
                If ImportanceDataGridTasks(dgv, dgv.DataSource, 2) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "csiTaskImportanceMedium", "btnTaskMedium"
                If ImportanceDataGridTasks(dgv, dgv.DataSource, 1) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "csiTaskImportanceLow", "btnTaskLow"
                If ImportanceDataGridTasks(dgv, dgv.DataSource, 0) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "csiTaskCompleted", "btnTaskComplete"
                If CompleteDataGridTasks(dgv, dgv.DataSource) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "csiTaskInactive", "btnTaskInactive"
                If InactiveDataGridTasks(dgv, dgv.DataSource) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "csiTaskActive"
                If ActiveDataGridTasks(dgv, dgv.DataSource) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "csiTaskExcelList"
                ' The second argument is False for the list item and True for the rows item;
                ' ExportDataGridToExcel interprets it.
                ExportDataGridToExcel(dgv, False)
            Case "csiTaskExcelRows"
                ExportDataGridToExcel(dgv, True)
            Case "csiTaskDelete"
                ' The "tasks" text is handed to DeleteDataGridRows along with the grid and binding
                ' source. A save follows only when it returns True.
                If DeleteDataGridRows(dgv, dgv.DataSource, "tasks") Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)

            Case "btnTaskInProgress"
                If InProgressDataGridTasks(dgv, dgv.DataSource) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "btnTaskDue"
                If DueDataGridTasks(dgv, dgv.DataSource) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "btnTaskEnterDueDate"
                ' The edit form is set up first, with the due date picker selected and flagged by
                ' the error provider. EditTask is then called with that state already in place.
                ' The two repeat and notes cases below follow the same order.
                frmEditTask.dtpDueDate.Select()
                frmEditTask.ErrorProvider1.SetError(frmEditTask.dtpDueDate, "Select a due date")
                EditTask(dgv.DataSource, taTableAdapter)
            Case "btnTaskNotDue"
                If NotDueDataGridTasks(dgv, dgv.DataSource) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "btnTaskEnterRepeat"
                ' Switches to the repeat tab before selecting its check box, so the selected
                ' control is on the visible page.
                frmEditTask.TabControl1.SelectedTab = frmEditTask.tpRepeat
                frmEditTask.chkRepeat.Select()
                frmEditTask.ErrorProvider1.SetError(frmEditTask.chkRepeat, "Set a repeat frequency")
                EditTask(dgv.DataSource, taTableAdapter)
            Case "btnTaskNotRepeating"
                If NotRepeatingDataGridTasks(dgv, dgv.DataSource) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "btnTaskTimeConsuming"
                If TimeConsumingDataGridTasks(dgv, dgv.DataSource) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "btnTaskEnterNotes"
                frmEditTask.TabControl1.SelectedTab = frmEditTask.tpPreparation
                frmEditTask.txtNotes.Select()
                ' The error icon is set on the notes label rather than on the text box that
                ' receives focus.
                frmEditTask.ErrorProvider1.SetError(frmEditTask.lblNotes, "Paste or type in notes")
                EditTask(dgv.DataSource, taTableAdapter)
            Case "btnTaskApproveNotes"
                If ApproveNotesDataGridTasks(dgv, dgv.DataSource) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "btnTaskDueIndependent"
                If DueIndependentDataGridTasks(dgv, dgv.DataSource) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "btnTaskShort"
                If ShortTermDataGridTasks(dgv, dgv.DataSource) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "btnTaskMid"
                If MidTermDataGridTasks(dgv, dgv.DataSource) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "btnTaskLong"
                If LongTermDataGridTasks(dgv, dgv.DataSource) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "btnTaskRemoveFocus"
                If RemoveFocusDataGridTasks(dgv, dgv.DataSource) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "btnTaskRemoveDates"
                If RemoveDatesDataGridTasks(dgv, dgv.DataSource) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "btnTaskRemovePlanDate"
                ' Passing False keeps the due date and clears only the plan date. The case above
                ' uses the default True and clears both.
                If RemoveDatesDataGridTasks(dgv, dgv.DataSource, False) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "btnTaskFocus"
                If FocusDataGridTasks(dgv, dgv.DataSource) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)
            Case "btnTaskRepeat"
                If RepeatDataGridTasks(dgv, dgv.DataSource) Then UpdateTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)

        End Select

    End Sub

    ''' <summary>
    ''' Reads a weekday bit mask in which 1, 2, 4, 8, 16, 32 and 64 mark days 1 to 7. It peels the
    ''' bits off from the highest down, subtracting each one it finds, and then returns the flag for
    ''' bWeekday. For example, bType 21 is 16 + 4 + 1, which sets days 5, 3 and 1, so a bWeekday of
    ''' 3 gives True and 2 gives False. Index 0 is never set, so a bWeekday of 0 returns False, and
    ''' a value above 7 is outside the array.
    ''' </summary>
    Public Function RepeatTypeHasWeekday(ByVal bType As Byte, ByVal bWeekday As Byte) As Boolean

        ' Declares indices 0 through 7, so the weekday numbers can be used directly as indices.
        Dim bDays(7) As Boolean

        If bType >= 64 Then
            bDays(7) = True
            bType -= 64
        End If
        If bType >= 32 Then
            bDays(6) = True
            bType -= 32
        End If
        If bType >= 16 Then
            bDays(5) = True
            bType -= 16
        End If
        If bType >= 8 Then
            bDays(4) = True
            bType -= 8
        End If
        If bType >= 4 Then
            bDays(3) = True
            bType -= 4
        End If
        If bType >= 2 Then
            bDays(2) = True
            bType -= 2
        End If
        If bType >= 1 Then
            bDays(1) = True
            bType -= 1
        End If

        Return bDays(bWeekday)

    End Function

    ''' <summary>
    ''' In Visual Basic, CShort(True) is -1, so negating and summing the seven conversions counts
    ''' the checked days. The result ranges from 0 to 7; for example, Mo, We and Fr checked gives 3.
    ''' </summary>
    Public Function RepeatWeekdaysChecked(ByVal bMo As Boolean, ByVal bTu As Boolean, ByVal bWe As Boolean, ByVal bTh As Boolean, ByVal bFr As Boolean, ByVal bSa As Boolean, ByVal bSu As Boolean) As Byte

        Return CByte(-CShort(bMo) - CShort(bTu) - CShort(bWe) - CShort(bTh) - CShort(bFr) - CShort(bSa) - CShort(bSu))

    End Function

    ''' <summary>
    ''' Whether a repeat's walk can reach a day: its interval is above 0 and, for the types that walk
    ''' the weekdays, a day is checked. Else the walk never ends, or runs past the calendar's end.
    ''' </summary>
    Public Function RepeatReachesADay(ByVal bType As recurtype, ByVal iInterval As Integer, ByVal bMo As Boolean, ByVal bTu As Boolean, ByVal bWe As Boolean, ByVal bTh As Boolean, ByVal bFr As Boolean, ByVal bSa As Boolean, ByVal bSu As Boolean) As Boolean

        ' Types outside the three weekday-walking types pass with no day checked, because they
        ' step by days or months alone. An interval of 0 or below always fails.
        Return iInterval > 0 AndAlso _
               (RepeatWeekdaysChecked(bMo, bTu, bWe, bTh, bFr, bSa, bSu) > 0 OrElse _
                Not {recurtype.WeeklyOnWeekdays, recurtype.MonthlyPlaceInMonth, recurtype.YearlyPlaceInMonth}.Contains(bType))

    End Function

    ''' <summary>
    ''' Builds a display label from the checked days. Exactly Saturday and Sunday gives "Weekends",
    ''' and five days with neither Saturday nor Sunday gives "Weekdays". A single day gives its full
    ''' name, any other mix gives comma-joined abbreviations, and no day gives an empty string.
    ''' </summary>
    Public Function RepeatWeekdays(ByVal bMo As Boolean, ByVal bTu As Boolean, ByVal bWe As Boolean, ByVal bTh As Boolean, ByVal bFr As Boolean, ByVal bSa As Boolean, ByVal bSu As Boolean) As String

        Dim bChecked As Byte
        Dim sWeekdays As String = ""

        bChecked = RepeatWeekdaysChecked(bMo, bTu, bWe, bTh, bFr, bSa, bSu)

        If bChecked >= 1 Then
            ' A count of 2 combined with both weekend flags means nothing else is checked.
            ' Likewise, a count of 5 without either weekend day can only be Monday through Friday.
            If bChecked = 2 And bSa = True And bSu = True Then
                Return "Weekends"
            ElseIf bChecked = 5 And bSa = False And bSu = False Then
                Return "Weekdays"
            ElseIf bChecked = 1 Then
                If bMo = True Then Return "Monday"
                If bTu = True Then Return "Tuesday"
                If bWe = True Then Return "Wednesday"
                If bTh = True Then Return "Thursday"
                If bFr = True Then Return "Friday"
                If bSa = True Then Return "Saturday"
                If bSu = True Then Return "Sunday"
                Return ""
            Else
                ' Every abbreviation is prefixed with a comma; Mid(..., 2) then drops the first
                ' one. For example, Mo, We and Sa gives ",Mon,Wed,Sat", which becomes
                ' "Mon,Wed,Sat".
                If bMo = True Then sWeekdays &= ",Mon"
                If bTu = True Then sWeekdays &= ",Tue"
                If bWe = True Then sWeekdays &= ",Wed"
                If bTh = True Then sWeekdays &= ",Thu"
                If bFr = True Then sWeekdays &= ",Fri"
                If bSa = True Then sWeekdays &= ",Sat"
                If bSu = True Then sWeekdays &= ",Sun"
                Return Mid(sWeekdays, 2)
            End If
        Else
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Gives the 7-day block of the month that the date falls in: days 1–7 give 1, 8–14 give 2, and
    ''' so on, up to 5 for days 29–31. For day 15, (15 - 1) / 7 = 2, Int keeps 2, and adding 1 gives
    ''' 3. The "/" is floating-point division, so Int is what truncates it.
    ''' </summary>
    Public Function RepeatMonthWeek(ByVal dStart As DateTime) As Byte

        Return CByte(Int((dStart.Day - 1) / 7) + 1)

    End Function

    ''' <summary>
    ''' EndEdit must run first so that a cell still being edited is pushed into its DataRow before
    ''' Update. Without it, that edit would be missed. The adapter then writes the added, changed
    ''' and deleted rows of the data set. UpdateForms runs only when the write succeeds. On any
    ''' exception the message is shown and the changes remain in the data set without reaching the
    ''' database.
    ''' </summary>
    Public Sub UpdateTasksTable(ByRef bsBindingSource As BindingSource, ByRef taTableAdapter As TaskDBDataSetTableAdapters.TasksTableAdapter, ByRef dsDataSet As DataSet)

        Try
            bsBindingSource.EndEdit()
            taTableAdapter.Update(dsDataSet)
            UpdateForms()
        Catch ex As Exception
            MsgBox("Any changes were not saved.  " & ex.Message, MsgBoxStyle.Critical, "Changes Not Saved")
        End Try

    End Sub

    ''' <summary>
    ''' The selected tasks, read before any is changed: a change can re-sort or filter the list,
    ''' and the grid then rebuilds its rows and selection.
    ''' </summary>
    Private Function SelectedTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource) As List(Of TaskDBDataSet.TasksRow)

        ' Each selected grid row's Index is used as a position in the binding source, so this
        ' relies on the grid being bound to that same binding source. The late-bound Row of each
        ' item is collected as a TasksRow.
        Dim lRows As New List(Of TaskDBDataSet.TasksRow)
        For Each row As DataGridViewRow In dgvDataGridView.SelectedRows
            lRows.Add(bsBindingSource(row.Index).Row)
        Next
        Return lRows

    End Function

    ''' <summary>
    ''' Reverses both completion and inactivity: Done is cleared, the done date is set to null and
    ''' Inactv is cleared. The True result tells ClickTaskContextMenuButton to save.
    ''' </summary>
    Public Function ActiveDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            ' Assumes an MDI child is active; ActiveMdiChild is Nothing otherwise. The wait cursor
            ' stays on for the duration of the loop.
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                drRow.Done = False
                drRow.SetDoneDateNull()
                drRow.Inactv = False
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to mark as active, and try again.", MsgBoxStyle.Critical, "Mark Tasks Active")
            Return False
        End If

    End Function

    ''' <summary>
    ''' Stamps AdvncDate with today's date and sets both the plan date and the approved plan date to
    ''' d, so the two match afterwards.
    ''' </summary>
    Public Function AdvancePlanDatesDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource, ByVal d As DateTime) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                drRow.AdvncDate = Today
                drRow.PlanDate = d
                drRow.PlanDateAprvd = d
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to advance plan dates for, and try again.", MsgBoxStyle.Critical, "Advance Task Plan Dates")
            Return False
        End If

    End Function

    Public Function ApproveNotesDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                ' Records the current notes length as the approved length. CShort throws an
                ' OverflowException when the length is above 32767.
                drRow.AprvlNts = CShort(drRow.NtsLngth)
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to approve notes for, and try again.", MsgBoxStyle.Critical, "Approve Task Notes")
            Return False
        End If

    End Function

    ''' <summary>
    ''' Writes the same date to the approved and working plan date fields, so a later difference
    ''' between them reflects a change made after approval.
    ''' </summary>
    Public Function ApprovePlanDatesDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource, ByVal dPlanDate As DateTime) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                drRow.PlanDateAprvd = dPlanDate
                drRow.PlanDate = dPlanDate
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to approve plan dates for, and try again.", MsgBoxStyle.Critical, "Approve Task Plan Dates")
            Return False
        End If

    End Function

    Public Function AssignCategoryDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource, ByVal sCategory As String) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                ' The text is stored as given; an empty string is stored as an empty string, not
                ' as null.
                drRow.Ctgry = sCategory
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to assign categories for, and try again.", MsgBoxStyle.Critical, "Assign Task Categories")
            Return False
        End If

    End Function

    Public Function AssignDurationDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource, ByVal dDurationHours As Decimal) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                ' Every selected task receives the same duration, in hours.
                drRow.DrtnHrs = dDurationHours
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to assign categories for, and try again.", MsgBoxStyle.Critical, "Assign Task Categories")
            Return False
        End If

    End Function

    ''' <summary>
    ''' A non-repeating task is simply marked Done, and its done date is left as it was. A repeating
    ''' task stays open instead. Its next occurrence is computed first, and only then is the plan
    ''' date cleared and today recorded as the done date. This order matters because
    ''' AdvanceRepeatPlanDate reads the plan date and the done date as lower bounds.
    ''' </summary>
    Public Function CompleteDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                If drRow.RcrngPlan = False Then
                    drRow.Done = True
                Else
                    AdvanceRepeatPlanDate(drRow)
                    drRow.SetPlanDateNull()
                    drRow.DoneDate = Today
                End If
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to mark as complete, and try again.", MsgBoxStyle.Critical, "Mark Tasks Complete")
            Return False
        End If

    End Function

    ''' <summary>
    ''' Stores in RcrngPlanDate the first occurrence of the repeat pattern that falls on or after a
    ''' lower bound d. The row is left unchanged unless it is repeating and has a type, a start date
    ''' and an interval above 0 set, and, for the types that walk the weekdays, a weekday.
    ''' </summary>
    Private Sub AdvanceRepeatPlanDate(ByRef row As TaskDBDataSet.TasksRow)

        ' d is the lower bound that the next occurrence must reach.
        Dim d As DateTime
        Dim dPlan As DateTime
        Dim dLastPlanDate As DateTime
        Dim dNext As DateTime
        Dim i As Integer

        With row
            ' The guard keeps the loops below finite. Without a positive interval, or without a
            ' checked day for the weekday types, no step would ever reach d.
            If .RcrngPlan = True And .IsRcrngPlanTypeNull = False And .IsRcrngPlanStartDateNull = False And .IsRcrngPlanIntrvlNull = False AndAlso _
               RepeatReachesADay(.RcrngPlanType, .RcrngPlanIntrvl, .RcrngPlanMo, .RcrngPlanTu, .RcrngPlanWe, .RcrngPlanTh, .RcrngPlanFr, .RcrngPlanSa, .RcrngPlanSu) Then
                ' d becomes the latest of these: today, the start date, the current plan date, the
                ' day after the last done date, and the day after the previous occurrence. That
                ' last bound means a task completed again moves to a later occurrence rather than
                ' the same one.
                d = Today
                If .IsRcrngPlanStartDateNull = False AndAlso .RcrngPlanStartDate > d Then d = .RcrngPlanStartDate
                If .IsPlanDateNull = False AndAlso .PlanDate > d Then d = .PlanDate
                If .IsDoneDateNull = False Then If .DoneDate.AddDays(1) > d Then d = .DoneDate.AddDays(1)
                If .IsRcrngPlanDateNull = False Then If .RcrngPlanDate.AddDays(1) > d Then d = .RcrngPlanDate.AddDays(1)
                ' When the end date is earlier than all of those, d drops to the end date, and the
                ' walk stops at the first occurrence that reaches it.
                If .IsRcrngPlanEndDateNull = False AndAlso .RcrngPlanEndDate < d Then d = .RcrngPlanEndDate
                dPlan = .RcrngPlanStartDate
                dLastPlanDate = dPlan
                ' Every walk starts from the start date. When the start date already reaches d, it
                ' is stored unchanged. A type that matches no Case below also leaves the start
                ' date as the result.
                If dPlan < d Then
                    Select Case .RcrngPlanType
                        Case recurtype.WeeklyOnWeekdays
                            ' Weekday uses Sunday = 1 through Saturday = 7. The first pass scans
                            ' the days after the start date within its own Sunday-based week. A
                            ' Saturday start has no later days in that week and skips this pass.
                            If Weekday(dPlan) <= 6 Then
                                For j As Byte = Weekday(dPlan) + 1 To 7
                                    ' Subtracting the start's weekday and adding j gives day j of
                                    ' that week; j equal to the start's weekday would give the
                                    ' start date itself.
                                    dNext = dPlan.AddDays(-Weekday(dPlan) + j)
                                    ' In Visual Basic, And binds tighter than Or, so each "j = n
                                    ' And flag" pair is evaluated as one term.
                                    If (j = 1 And .RcrngPlanSu = True Or j = 2 And .RcrngPlanMo = True Or j = 3 And .RcrngPlanTu = True Or j = 4 And .RcrngPlanWe = True Or j = 5 And .RcrngPlanTh = True Or j = 6 And .RcrngPlanFr = True Or j = 7 And .RcrngPlanSa = True) Then
                                        dLastPlanDate = dPlan
                                        dPlan = dNext
                                        If dPlan >= d Then GoTo LastPlanDateFound
                                    End If
                                Next
                            End If
                            ' Scans the whole week lying interval × 7 × i days after the start's
                            ' week, taking its checked days in order. For example, start on a
                            ' Wednesday with an interval of 2 and Monday and Friday checked. The
                            ' first pass finds the start + 2 days. Week i = 1 then gives the start
                            ' + 12 and the start + 16 days.
                            Do
                                i += 1
                                For j As Byte = 1 To 7
                                    dNext = .RcrngPlanStartDate.AddDays(-Weekday(.RcrngPlanStartDate) + j + (.RcrngPlanIntrvl * 7 * i))
                                    If (j = 1 And .RcrngPlanSu = True Or j = 2 And .RcrngPlanMo = True Or j = 3 And .RcrngPlanTu = True Or j = 4 And .RcrngPlanWe = True Or j = 5 And .RcrngPlanTh = True Or j = 6 And .RcrngPlanFr = True Or j = 7 And .RcrngPlanSa = True) Then
                                        dLastPlanDate = dPlan
                                        dPlan = dNext
                                        If dPlan >= d Then GoTo LastPlanDateFound
                                    End If
                                Next
                            Loop
                        Case recurtype.MonthlyPlaceInMonth, recurtype.YearlyPlaceInMonth
                            ' The first pass scans the later days of the start's 7-day block (days
                            ' 1–7, 8–14 and so on), keeping those whose weekday is checked. For
                            ' day 10, 10 Mod 7 = 3, so j runs from 4 to 7 and gives days 11 to 14.
                            ' A day that is a multiple of 7 ends its block, so nothing is scanned.
                            If dPlan.Day Mod 7 >= 1 Then
                                For j As Byte = dPlan.Day Mod 7 + 1 To 7
                                    dNext = dPlan.AddDays(-(dPlan.Day Mod 7) + j)
                                    If Weekday(dNext) = 1 And .RcrngPlanSu = True Or Weekday(dNext) = 2 And .RcrngPlanMo = True Or Weekday(dNext) = 3 And .RcrngPlanTu = True Or Weekday(dNext) = 4 And .RcrngPlanWe = True Or Weekday(dNext) = 5 And .RcrngPlanTh = True Or Weekday(dNext) = 6 And .RcrngPlanFr = True Or Weekday(dNext) = 7 And .RcrngPlanSa = True Then
                                        dLastPlanDate = dPlan
                                        dPlan = dNext
                                        If dPlan >= d Then GoTo LastPlanDateFound
                                    End If
                                Next
                            End If
                            ' Both types step by RcrngPlanIntrvl months. For each step, the
                            ' same-numbered block of the target month is scanned. The block's
                            ' first day is Day - ((Day - 1) Mod 7). For example, a target on day
                            ' 10 gives 10 - 2 = 8, and j from 1 to 7 then yields days 8 to 14.
                            Do
                                i += 1
                                For j As Byte = 1 To 7
                                    dNext = .RcrngPlanStartDate.AddMonths(.RcrngPlanIntrvl * i).AddDays(-((.RcrngPlanStartDate.AddMonths(.RcrngPlanIntrvl * i).Day - 1) Mod 7) - 1 + j)
                                    If Weekday(dNext) = 1 And .RcrngPlanSu = True Or Weekday(dNext) = 2 And .RcrngPlanMo = True Or Weekday(dNext) = 3 And .RcrngPlanTu = True Or Weekday(dNext) = 4 And .RcrngPlanWe = True Or Weekday(dNext) = 5 And .RcrngPlanTh = True Or Weekday(dNext) = 6 And .RcrngPlanFr = True Or Weekday(dNext) = 7 And .RcrngPlanSa = True Then
                                        dLastPlanDate = dPlan
                                        dPlan = dNext
                                        If dPlan >= d Then GoTo LastPlanDateFound
                                    End If
                                Next
                            Loop
                        ' Each step adds months to the previous result. AddMonths clamps to the
                        ' end of a shorter month, so the clamped day carries forward: the 31st
                        ' becomes the 30th in April, and stays the 30th in May.
                        Case recurtype.MonthlyNextDay, recurtype.YearlyNextMonth
                            Do
                                dLastPlanDate = dPlan
                                dPlan = dPlan.AddMonths(.RcrngPlanIntrvl)
                                If dPlan >= d Then GoTo LastPlanDateFound
                            Loop
                        ' Steps forward by the interval in days until d is reached; the guard
                        ' ensures the interval is above 0.
                        Case recurtype.Daily
                            Do
                                dLastPlanDate = dPlan
                                dPlan = dPlan.AddDays(.RcrngPlanIntrvl)
                                If dPlan >= d Then GoTo LastPlanDateFound
                            Loop
                    End Select
LastPlanDateFound:
                End If
                ' Only RcrngPlanDate is written here; the caller decides what happens to the plan
                ' date and the done date.
                .RcrngPlanDate = dPlan
            End If
        End With

    End Sub

    Public Function DueDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                ' Only the Due flag is set; no date is changed.
                drRow.Due = True
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to mark as due, and try again.", MsgBoxStyle.Critical, "Mark Tasks Due")
            Return False
        End If

    End Function

    Public Function DueIndependentDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                ' Sets IndpndtDue, a field separate from the Due flag set by DueDataGridTasks.
                drRow.IndpndtDue = True
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to mark as due, and try again.", MsgBoxStyle.Critical, "Mark Tasks Due")
            Return False
        End If

    End Function

    Public Function MidTermDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                ' Sets IndpndtMid and leaves the short and long flags as they are, so several of
                ' them can be on at once.
                drRow.IndpndtMid = True
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to mark as Mid, and try again.", MsgBoxStyle.Critical, "Mid Term Tasks")
            Return False
        End If

    End Function

    Public Function FocusDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                ' Only IndpndtFocus is set; RemoveFocusDataGridTasks clears it again.
                drRow.IndpndtFocus = True
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to focus on within 1 week, and try again.", MsgBoxStyle.Critical, "Focus on Tasks")
            Return False
        End If

    End Function

    Public Function LongTermDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                ' Sets IndpndtLong and leaves IndpndtShort and IndpndtMid unchanged.
                drRow.IndpndtLong = True
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to make long term, and try again.", MsgBoxStyle.Critical, "Long Term Tasks")
            Return False
        End If

    End Function

    Public Function ImportanceDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource, ByVal bImportance As Byte) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                ' bImportance is stored as given; the dispatcher passes 2, 1 or 0.
                drRow.Imprtnc = bImportance
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to change the importance for, and try again.", MsgBoxStyle.Critical, "Change Task Importance")
            Return False
        End If

    End Function

    Public Function InactiveDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            ' Mirrors ActiveDataGridTasks: completion is undone in the same way, but Inactv is set
            ' rather than cleared.
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                drRow.Done = False
                drRow.SetDoneDateNull()
                drRow.Inactv = True
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to mark as inactive, and try again.", MsgBoxStyle.Critical, "Mark Tasks Inactive")
            Return False
        End If

    End Function

    Public Function InProgressDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                ' Only the in-progress flag is set; nothing clears it in this module.
                drRow.InPrgrs = True
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to mark as in progress, and try again.", MsgBoxStyle.Critical, "Mark Tasks In Progress")
            Return False
        End If

    End Function

    Public Function NotDueDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                ' Clears only the Due flag; IndpndtDue is a separate field and stays as it is.
                drRow.Due = False
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to mark as not due, and try again.", MsgBoxStyle.Critical, "Mark Tasks Not Due")
            Return False
        End If

    End Function

    Public Function NotRepeatingDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                ' Only the repeat flag is cleared. The type, interval, weekdays and dates are
                ' kept, so RepeatDataGridTasks turns the same pattern back on.
                drRow.RcrngPlan = False
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to mark as not repeating, and try again.", MsgBoxStyle.Critical, "Mark Tasks Not Repeating")
            Return False
        End If

    End Function

    ''' <summary>
    ''' Builds the report from a copy of the tasks table. Clone copies only the schema, and
    ''' ImportRow copies only the rows that pass the binding source's current Filter, in its current
    ''' Sort order. The printout therefore lists what the grid shows.
    ''' </summary>
    Public Sub PrePrintListTasks(ByVal dgv As DataGridView, ByRef taTableAdapter As TaskDBDataSetTableAdapters.TasksTableAdapter, ByVal sHeaderText As String)

        Dim dtTable As DataTable
        Dim drList() As DataRow
        Dim drRow As DataRow
        Dim ciStatusBullet As ColumnInformation
        Dim ciTitle As ColumnInformation
        Dim ciPlanDate As ColumnInformation
        Dim ciDueDate As ColumnInformation
        Dim ciCategory As ColumnInformation
        Dim dMiscWidth As Double
        Dim dMarginLeftRight As Double

        dtTable = dgv.DataSource.DataSource.Tasks.Clone
        With dgv.DataSource.DataSource.Tasks
            drList = .Select(dgv.DataSource.Filter, dgv.DataSource.Sort)
        End With
        For Each drRow In drList
            dtTable.ImportRow(drRow)
        Next
        ' The page width is taken as 11 in landscape or 8.5 otherwise. Margins are in hundredths
        ' of an inch, hence the division by 100. The column widths below therefore share that
        ' unit.
        If frmPrintPreview.TabularReport1.DefaultPageSettings.Landscape Then dMiscWidth = 11 Else dMiscWidth = 8.5
        dMarginLeftRight = CDbl(frmPrintPreview.TabularReport1.DefaultPageSettings.Margins.Left + frmPrintPreview.TabularReport1.DefaultPageSettings.Margins.Right) / 100
        ciStatusBullet = New ColumnInformation("DsplyShrtSts", "+/-", 0.375, StringAlignment.Center)
        ' The title column takes whatever width the four fixed columns leave, which together come
        ' to 4.125. In portrait with two 100-hundredths margins, that gives 8.5 - 2 - 4.125 =
        ' 2.375; in landscape it gives 4.875.
        ciTitle = New ColumnInformation("Ttl", "Task", dMiscWidth - dMarginLeftRight - 0.375 - 1.375 - 1.375 - 1, StringAlignment.Near)
        ' The status column gets no format handler; the other four use the text or date handler
        ' according to their content.
        AddHandler ciTitle.FormatColumn, AddressOf FormatTextColumn
        ciPlanDate = New ColumnInformation("PlanDateAll", "Date Planned", 1.375, StringAlignment.Near)
        AddHandler ciPlanDate.FormatColumn, AddressOf FormatDateColumn
        ciDueDate = New ColumnInformation("DueDate", "Due Date", 1.375, StringAlignment.Near)
        AddHandler ciDueDate.FormatColumn, AddressOf FormatDateColumn
        ciCategory = New ColumnInformation("Ctgry", "Category", 1, StringAlignment.Near)
        AddHandler ciCategory.FormatColumn, AddressOf FormatTextColumn
        With frmPrintPreview.TabularReport1
            ' Columns from an earlier report are cleared before these five are added, so repeated
            ' calls do not stack columns.
            .ClearColumns()
            .AddColumn(ciStatusBullet)
            .AddColumn(ciTitle)
            .AddColumn(ciPlanDate)
            .AddColumn(ciDueDate)
            .AddColumn(ciCategory)
            .DataTable = dtTable
            .DocumentName = sHeaderText
        End With

    End Sub

    Public Sub PreviewListTasks(ByVal dgv As DataGridView, ByRef taTableAdapter As TaskDBDataSetTableAdapters.TasksTableAdapter, ByVal sHeaderText As String)

        ' The report must be set up before the preview form opens, because the preview shows
        ' whatever is loaded at that moment.
        PrePrintListTasks(dgv, taTableAdapter, sHeaderText)
        OpenForm(frmPrintPreview, frmMain)

    End Sub

    Public Sub PrintListTasks(ByVal dgv As DataGridView, ByRef taTableAdapter As TaskDBDataSetTableAdapters.TasksTableAdapter, ByVal sHeaderText As String)

        PrePrintListTasks(dgv, taTableAdapter, sHeaderText)
        frmPrintPreview.TabularReport1.PrintController = New Printing.StandardPrintController() ' a preview leaves its own in place
        ' Printing starts directly, without opening the preview form.
        frmPrintPreview.TabularReport1.Print()

    End Sub

    ''' <summary>
    ''' bDueDate defaults to True, which clears both dates. With False, the due date is kept and
    ''' only the plan date is set to null. The message below mentions both dates in either case.
    ''' </summary>
    Public Function RemoveDatesDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource, Optional ByVal bDueDate As Boolean = True) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                drRow.SetPlanDateNull()
                If bDueDate Then drRow.SetDueDateNull()
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to remove plan and due dates for, and try again.", MsgBoxStyle.Critical, "Remove Task Dates")
            Return False
        End If

    End Function

    Public Function RemoveFocusDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                ' Clears the flag that FocusDataGridTasks sets; no other field is touched.
                drRow.IndpndtFocus = False
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to remove focus from, and try again.", MsgBoxStyle.Critical, "Remove Task Focus")
            Return False
        End If

    End Function

    Public Function RepeatDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                ' Turns the repeat flag back on; the existing repeat settings are what
                ' AdvanceRepeatPlanDate reads later.
                drRow.RcrngPlan = True
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to mark as repeating, and try again.", MsgBoxStyle.Critical, "Mark Tasks Repeat")
            Return False
        End If

    End Function

    Public Function TimeConsumingDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                ' Sets only the time-consuming flag; the duration in hours is left unchanged.
                drRow.DrtnTmCnsmg = True
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to mark as being time-consuming, and try again.", MsgBoxStyle.Critical, "Mark Tasks Time-Consuming")
            Return False
        End If

    End Function

    Public Function ShortTermDataGridTasks(ByVal dgvDataGridView As DataGridView, ByVal bsBindingSource As BindingSource) As Boolean

        Dim drRow As TaskDBDataSet.TasksRow

        If dgvDataGridView.SelectedRows.Count >= 1 Then
            frmMain.ActiveMdiChild.UseWaitCursor = True
            For Each drRow In SelectedTasks(dgvDataGridView, bsBindingSource)
                ' Sets IndpndtShort, leaving the mid and long flags as they are.
                drRow.IndpndtShort = True
            Next
            frmMain.ActiveMdiChild.UseWaitCursor = False
            Return True
        Else
            MsgBox("Select one or more tasks to make short term, and try again.", MsgBoxStyle.Critical, "Short Term Tasks")
            Return False
        End If

    End Function

    ''' <summary>
    ''' Checks a cell's formatted text against the column's bound field. The row's ErrorText shows
    ''' the message, and e.Cancel keeps the cell in edit mode until its value passes.
    ''' </summary>
    Public Sub ValidateTaskDataGridViewCell(ByRef bsBindingSource As BindingSource, ByRef sender As DataGridView, ByRef e As DataGridViewCellValidatingEventArgs)

        Dim sText As String

        'Trap for sender set to last row due to leaving empty cells
        If e.RowIndex < sender.Rows.Count - 1 Then
            ' Clears any earlier message first, because the checks below only set errors and never
            ' remove them.
            sender.Rows(e.RowIndex).ErrorText = ""
            Select Case sender.Columns(e.ColumnIndex).DataPropertyName
                Case "Ttl"
                    ' Only Title is required; the date and number columns accept an empty value,
                    ' which stands for null.
                    If e.FormattedValue.ToString = "" Then sender.Rows(e.RowIndex).ErrorText = "Title is required."
                Case "PlanDate"
                    If e.FormattedValue.ToString <> "" Then
                        If Not IsDate(e.FormattedValue.ToString) Then sender.Rows(e.RowIndex).ErrorText = "Plan Date is not a valid date."
                    End If
                Case "DueDate"
                    If e.FormattedValue.ToString <> "" And Not IsDate(e.FormattedValue.ToString) Then sender.Rows(e.RowIndex).ErrorText = "Due Date is not a valid date."
                Case "DrtnHrs"
                    If e.FormattedValue.ToString <> "" Then
                        sText = e.FormattedValue.ToString
                        ' Strips the " hrs" suffix that the duration display adds before checking
                        ' the number. For "2.5 hrs", InStr finds "hrs" at position 5, and Left
                        ' keeps 5 - 2 = 3 characters, giving "2.5". The search is case-sensitive.
                        If sText Like "* hrs" Then sText = Left(sText, InStr(sText, "hrs", CompareMethod.Binary) - 2)
                        If Not IsNumeric(sText) Then sender.Rows(e.RowIndex).ErrorText = "Duration is not a valid number."
                    End If
                Case "PrtyFocus"
                    If e.FormattedValue.ToString <> "" And Not IsNumeric(e.FormattedValue.ToString) Then sender.Rows(e.RowIndex).ErrorText = "Focus Priority is not a valid number."
            End Select
            ' Any message set above cancels the validation, so focus stays in the cell.
            If sender.Rows(e.RowIndex).ErrorText <> "" Then e.Cancel = True
        End If

    End Sub
End Module
