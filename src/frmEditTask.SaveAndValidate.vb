' Saves, navigates and validates task records on the edit form, and computes the next or prior
' date of a recurring task. Every button that leaves or closes the current record runs SaveChanges
' first. SaveChanges validates the title, copies the date pickers into the bound TasksRow, fills
' an empty repeat date from the Prior-date walk, pushes the bound controls and writes the dataset
' through the table adapter. btnSave.Enabled also serves as the unsaved-changes flag: navigation
' saves only while it is on, and a successful save turns it off. The repeat links walk occurrences
' from the repeat start date, using the frequency, interval and day boxes read from the controls,
' and put the chosen date into txtRepeatDate.
Partial Public Class frmEditTask
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the current task first, and a failed validation or save leaves the form on it. Save is
    ''' switched on afterwards so that leaving the new blank row saves it too.
    ''' </summary>
    Private Sub bniAdd_Click(sender As System.Object, e As System.EventArgs) Handles bniAdd.Click
        If SaveChanges() Then
            AddRecord()
            btnSave.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Closes with DialogResult OK only after a successful save; on failure the form stays open
    ''' with the error already shown.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If SaveChanges() Then
            DialogResult = Windows.Forms.DialogResult.OK
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Closes without saving and without setting DialogResult here.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    ''' <summary>
    ''' btnSave.Enabled marks unsaved changes; the move is refused when that save fails, so the
    ''' edits are not left behind.
    ''' </summary>
    Private Sub bniMoveFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bniMoveFirst.Click
        If btnSave.Enabled Then
            If Not SaveChanges() Then Return
        End If
        TasksBindingSource.Position = 0
    End Sub

    ''' <summary>
    ''' Same save-before-move rule as bniMoveFirst_Click; the last row is at Count - 1.
    ''' </summary>
    Private Sub bniMoveLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bniMoveLast.Click
        If btnSave.Enabled Then
            If Not SaveChanges() Then Return
        End If
        TasksBindingSource.Position = TasksBindingSource.Count - 1
    End Sub

    ''' <summary>
    ''' Steps one row back after the same save guard.
    ''' </summary>
    Private Sub bniMovePrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bniMovePrevious.Click
        If btnSave.Enabled Then
            If Not SaveChanges() Then Return
        End If
        TasksBindingSource.Position -= 1
    End Sub

    Private Sub bniMoveNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bniMoveNext.Click
        If btnSave.Enabled Then
            If Not SaveChanges() Then Return
        End If
        TasksBindingSource.Position += 1
    End Sub

   ''' <summary>
   ''' The two flags given to CheckWeekdays set Monday–Friday and Saturday–Sunday separately; here
   ''' both sets are checked. The two handlers are then called with the link as sender and
   ''' link-click arguments, so they must not rely on the sender being a checkbox.
   ''' </summary>
   Private Sub lnkAll_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAll.LinkClicked
    CheckWeekdays(True, True)
    Repeat_CheckboxChanged(sender, e)
    CheckboxChanged(sender, e)
  End Sub

  ''' <summary>
  ''' Weekends only: Saturday and Sunday are checked, and Monday to Friday are cleared.
  ''' </summary>
  Private Sub lnkWeekends_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWeekends.LinkClicked
    CheckWeekdays( False, True)
    Repeat_CheckboxChanged(sender, e)
    CheckboxChanged(sender, e)
  End Sub

  ''' <summary>
  ''' Monday to Friday are checked, and Saturday and Sunday are cleared.
  ''' </summary>
  Private Sub lnkWeekdays_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWeekdays.LinkClicked
    CheckWeekdays( True, False)
    Repeat_CheckboxChanged(sender, e)
    CheckboxChanged(sender, e)
  End Sub

  ''' <summary>
  ''' Clears every day box. For weekly or place-in-month repeats this leaves nothing for the date
  ''' walk to reach, so RepeatDate_LinkClicked then leaves the date box as it is.
  ''' </summary>
  Private Sub lnkNone_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNone.LinkClicked
    CheckWeekdays( False, False)
    Repeat_CheckboxChanged(sender, e)
    CheckboxChanged(sender, e)
  End Sub

  ''' <summary>
  ''' Empties the repeat date. A later SaveChanges either refills it with the Prior date or, if no
  ''' date can be computed, stores the field as null.
  ''' </summary>
  Private Sub lnkClearRepeatDate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkClearRepeatDate.LinkClicked
        txtRepeatDate.Text = ""
        ValidateRepeat()
    End Sub

    ''' <summary>
    ''' Both links share this handler and are told apart by sender.name. It steps through
    ''' occurrences from the repeat start date until one falls on or after a finish date, keeping
    ''' the previous step in dtRepeatDateTime and the latest in dtEndDateTime; Prior shows the
    ''' former and Next the latter. Example: daily, interval 3, start on day 0 and finish on day 7;
    ''' the walk visits days 0, 3, 6 and 9, then stops, so Prior gives day 6 and Next gives day 9.
    ''' </summary>
    Private Sub RepeatDate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNextRepeatDate.LinkClicked, lnkPriorRepeatDate.LinkClicked
        Dim dtRepeatDateTime As Date
        Dim dtEndDateTime As Date
        Dim dtStartDate As Date
        Dim dtFinishDate As Date

        ' Changing the repeat date counts as an unsaved edit, so navigation will save first.
        btnSave.Enabled = True
        With DirectCast(DirectCast(Me.TasksBindingSource.Current, System.Data.DataRowView).Row, TaskDBDataSet.TasksRow)
            ' Writing the shown date back first is what lets Next advance, since the finish date
            ' below is pushed past this stored date. CDate throws on text that is not a date.
            If txtRepeatDate.Text <> "" Then
                .RcrngPlanDate = CDate(txtRepeatDate.Text)
            End If
            If dtpRepeatStartDate.Checked Then
                .RcrngPlanStartDate = dtpRepeatStartDate.Value.Date
            Else
                .SetRcrngPlanStartDateNull()
            End If
            ' Each of these four values must be set, the interval above 0 and, for the frequencies
            ' that walk the weekday boxes, a day checked (else no walk reaches the finish date);
            ' otherwise the links leave the text box unchanged.
            If .RcrngPlan And Not .IsRcrngPlanTypeNull And _
              Not .IsRcrngPlanStartDateNull And _
              Not .IsRcrngPlanIntrvlNull AndAlso _
              RepeatReachesADay(cbxFrequency.SelectedValue, nudInterval.Value, chkRepeatMo.Checked, chkRepeatTu.Checked, chkRepeatWe.Checked, chkRepeatTh.Checked, chkRepeatFr.Checked, chkRepeatSa.Checked, chkRepeatSu.Checked) Then
                ' Counts whole periods (weeks or months of the interval) past the start. The Do
                ' loops below raise it before their first pass, so the first full period scanned
                ' is index 1.
                Dim index As Integer
                ' The finish date is the latest of today, the repeat start, the planned date and
                ' the day after completion, then capped by the repeat end date.
                dtFinishDate = Today
                If Not .IsRcrngPlanStartDateNull AndAlso _
                   .RcrngPlanStartDate > dtFinishDate Then
                    dtFinishDate = .RcrngPlanStartDate
                End If
                If Not .IsPlanDateNull AndAlso _
                   .PlanDate > dtFinishDate Then
                    dtFinishDate = .PlanDate
                End If
                If Not .IsDoneDateNull AndAlso _
                   (.DoneDate.AddDays(1) > dtFinishDate) Then
                    dtFinishDate = .DoneDate.AddDays(1)
                End If
                ' Only Next also moves past the stored repeat date, so repeated Next clicks step
                ' forward one occurrence each. Prior ignores it and returns the last occurrence
                ' before the other bounds.
                If sender.name = lnkNextRepeatDate.Name And _
                   Not .IsRcrngPlanDateNull AndAlso _
                   (.RcrngPlanDate.AddDays(1) > dtFinishDate) Then
                    dtFinishDate = .RcrngPlanDate.AddDays(1)
                End If
                ' The end date overrides every bound above, so a capped walk stops at the end date
                ' even when that is earlier than today.
                If Not .IsRcrngPlanEndDateNull AndAlso _
                   .RcrngPlanEndDate < dtFinishDate Then
                    dtFinishDate = .RcrngPlanEndDate
                End If

                ' When the start is already on or after the finish, no walk runs and both links
                ' give the start date itself.
                dtEndDateTime = .RcrngPlanStartDate
                dtRepeatDateTime = dtEndDateTime
                If dtEndDateTime < dtFinishDate Then
                    Select Case cbxFrequency.SelectedValue
                        ' Weekday returns 1 for Sunday through 7 for Saturday. First the rest of
                        ' the start's own week is scanned: a Wednesday start (4) tries Thursday,
                        ' Friday and Saturday of that week, while a Saturday start has no days
                        ' left and skips this part.
                        Case recurtype.WeeklyOnWeekdays  ' Weekly
                            If Weekday(dtEndDateTime) <= vbFriday Then
                                For varDay As Byte = Weekday(dtEndDateTime) + 1 To vbSaturday
                                    dtStartDate = dtEndDateTime.AddDays(-Weekday(dtEndDateTime) + varDay)
                                    If (varDay = vbSunday And chkRepeatSu.Checked) Or _
                                       (varDay = vbMonday And chkRepeatMo.Checked) Or _
                                       (varDay = vbTuesday And chkRepeatTu.Checked) Or _
                                       (varDay = vbWednesday And chkRepeatWe.Checked) Or _
                                       (varDay = vbThursday And chkRepeatTh.Checked) Or _
                                       (varDay = vbFriday And chkRepeatFr.Checked) Or _
                                       (varDay = vbSaturday And chkRepeatSa.Checked) Then
                                        dtRepeatDateTime = dtEndDateTime
                                        dtEndDateTime = dtStartDate
                                        If dtEndDateTime >= dtFinishDate Then Exit Select
                                    End If
                                Next
                            End If
                      ' Then the week index*interval weeks after the start's week is scanned from
                      ' Sunday to Saturday; with interval 2, the weeks scanned are two, four, six
                      ' weeks on. The loop's only exit is Exit Select on reaching the finish date.
                      Do
                        index += 1
                        For varWeekday As Byte = vbSunday To vbSaturday
                            dtStartDate = .RcrngPlanStartDate.AddDays(-Weekday(.RcrngPlanStartDate) + varWeekday + nudInterval.Value * 7 * index)
                            If (varWeekday = vbSunday And chkRepeatSu.Checked) Or _
                               (varWeekday = vbMonday And chkRepeatMo.Checked) Or _
                               (varWeekday = vbTuesday And chkRepeatTu.Checked) Or _
                               (varWeekday = vbWednesday And chkRepeatWe.Checked) Or _
                               (varWeekday = vbThursday And chkRepeatTh.Checked) Or _
                               (varWeekday = vbFriday And chkRepeatFr.Checked) Or _
                               (varWeekday = vbSaturday And chkRepeatSa.Checked) Then
                              dtRepeatDateTime = dtEndDateTime
                              dtEndDateTime = dtStartDate
                              If dtEndDateTime >= dtFinishDate Then Exit Select
                            End If
                        Next
                      Loop
              ' Steps a whole interval of months on each pass. AddMonths clamps to the month's
              ' last day, and each step builds on the previous result, so a day-31 start with
              ' interval 1 drops to day 30 after a 30-day month and never returns to day 31.
              Case recurtype.MonthlyNextDay, recurtype.YearlyNextMonth
                Do
                  dtRepeatDateTime = dtEndDateTime
                  dtEndDateTime = dtEndDateTime.AddMonths(nudInterval.Value)
                  If dtEndDateTime >= dtFinishDate Then Exit Select
                Loop
                        ' Place in month works on 7-day blocks of the month: days 1–7, 8–14, 15–21
                        ' and so on. This part scans the rest of the start's block and checks each
                        ' date's real weekday; a start on day 10 (10 Mod 7 = 3) tries days 11 to
                        ' 14. A start on day 7, 14, 21 or 28 gives Mod 7 = 0, fails the test
                        ' against vbSunday (1) and goes straight to the next period.
                        Case recurtype.MonthlyPlaceInMonth, recurtype.YearlyPlaceInMonth
                            If dtEndDateTime.Day Mod 7 >= vbSunday Then
                                For varDay As Byte = dtEndDateTime.Day Mod 7 + 1 To vbSaturday
                                    dtStartDate = dtEndDateTime.AddDays(-dtEndDateTime.Day Mod 7 + varDay)
                                    If (Weekday(dtStartDate) = vbSunday And chkRepeatSu.Checked) Or _
                                       (Weekday(dtStartDate) = vbMonday And chkRepeatMo.Checked) Or _
                                       (Weekday(dtStartDate) = vbTuesday And chkRepeatTu.Checked) Or _
                                       (Weekday(dtStartDate) = vbWednesday And chkRepeatWe.Checked) Or _
                                       (Weekday(dtStartDate) = vbThursday And chkRepeatTh.Checked) Or _
                                       (Weekday(dtStartDate) = vbFriday And chkRepeatFr.Checked) Or _
                                       (Weekday(dtStartDate) = vbSaturday And chkRepeatSa.Checked) Then
                                        dtRepeatDateTime = dtEndDateTime
                                        dtEndDateTime = dtStartDate
                                        If dtEndDateTime >= dtFinishDate Then Exit Select
                                    End If
                                Next
                            End If
                            ' Each pass moves index*interval months from the start, backs up (Day
                            ' - 1) Mod 7 days to the first day of the same block and scans its
                            ' seven days. For a day-10 start with interval 1, the next month gives
                            ' (10 - 1) Mod 7 = 2, so the days scanned are 8 to 14.
                            Do
                                index += 1
                                For varWeekday As Byte = vbSunday To vbSaturday
                                    dtStartDate = .RcrngPlanStartDate.AddMonths(nudInterval.Value * index).AddDays(-((.RcrngPlanStartDate.AddMonths(nudInterval.Value * index).Day - 1) Mod 7) - 1 + varWeekday)
                                    If (Weekday(dtStartDate) = vbSunday And chkRepeatSu.Checked) Or _
                                       (Weekday(dtStartDate) = vbMonday And chkRepeatMo.Checked) Or _
                                       (Weekday(dtStartDate) = vbTuesday And chkRepeatTu.Checked) Or _
                                       (Weekday(dtStartDate) = vbWednesday And chkRepeatWe.Checked) Or _
                                       (Weekday(dtStartDate) = vbThursday And chkRepeatTh.Checked) Or _
                                       (Weekday(dtStartDate) = vbFriday And chkRepeatFr.Checked) Or _
                                       (Weekday(dtStartDate) = vbSaturday And chkRepeatSa.Checked) Then
                                        dtRepeatDateTime = dtEndDateTime
                                        dtEndDateTime = dtStartDate
                                        If dtEndDateTime >= dtFinishDate Then Exit Select
                                    End If
                                Next
                            Loop
                        ' Adds the interval in days on each pass; Exit Do ends this case just as
                        ' Exit Select does in the others.
                        Case recurtype.Daily
                            Do
                                dtRepeatDateTime = dtEndDateTime
                                dtEndDateTime = dtEndDateTime.AddDays(nudInterval.Value)
                                If dtEndDateTime >= dtFinishDate Then Exit Do
                            Loop
                    End Select
                End If
                ' The Date is converted implicitly to text; Option Strict is off here, as the
                ' late-bound sender.name also requires.
                Select Case sender.name
                    Case lnkPriorRepeatDate.Name : txtRepeatDate.Text = dtRepeatDateTime
                    Case lnkNextRepeatDate.Name : txtRepeatDate.Text = dtEndDateTime
                End Select
                ' Refreshes the repeat error markers; it does not check the date box itself.
                ValidateRepeat()
            End If
        End With

    End Sub

  ''' <summary>
  ''' Returns False without saving when the title fails validation or the write throws. The dates go
  ''' into the row before the empty-date fallback, and the bound controls are pushed before the null
  ''' is forced, so the binding's parsed value is overwritten.
  ''' </summary>
  Private Function SaveChanges() As Boolean

    If ValidateChanges() Then
      Dim drvShown As DataRowView = TasksBindingSource.Current
      drvShown.Row.BeginEdit() ' held in edit until EndEdit, so no value the save writes re-sorts it away
      SaveDates()
      ' An empty repeat date is filled with the Prior date; RepeatDate_LinkClicked leaves it empty
      ' when the repeat is off or incomplete.
      If txtRepeatDate.Text = "" Then
        RepeatDate_LinkClicked(lnkPriorRepeatDate, Nothing)
      End If
      Try
        PushBoundControls(Me, TasksBindingSource)
        If txtRepeatDate.Text = "" Then DirectCast(drvShown.Row, TaskDBDataSet.TasksRow).SetRcrngPlanDateNull() ' an empty box is no date (its binding parses it as the first date)
        TasksBindingSource.EndEdit()
        ' Writes the pending changes of the Tasks table, not only those of the shown task.
        TasksTableAdapter.Update(Me.TaskDBDataSet)
        ' EndEdit can re-sort the list; the task shown stays current, so no later save writes into another.
        TasksBindingSource.Position = TasksBindingSource.IndexOf(drvShown)
        ' Set after every successful save and never cleared in this code.
        bDirty = True
        UnmodifyControls()
        btnSave.Enabled = False
        Return True
      Catch ex As Exception
        ' On failure Save stays enabled, and the callers neither move nor close.
        MsgBox(ex.Message, MsgBoxStyle.Critical, "Save Changes")
        Return False
      End Try
    Else
      Return False
    End If

  End Function

  ''' <summary>
  ''' Only the title is checked, so repeat errors marked by ValidateRepeat do not block a save.
  ''' Messages are gathered into one string so that all errors are listed at once.
  ''' </summary>
  Private Function ValidateChanges() As Boolean
    Dim message As String = ""
    Dim error1 As String = ""

    ErrorProvider1.SetError(txtTitle, String.Empty)
    If txtTitle.Text = "" Then
      error1 = "Title is required"
      ErrorProvider1.SetError(txtTitle, error1)
      message &= vbCrLf & "-" & error1
    Else
      With DirectCast(DirectCast(TasksBindingSource.Current, System.Data.DataRowView).Row, TaskDBDataSet.TasksRow)
        ' Counts other rows with the same title. Doubling single quotes keeps the title a literal
        ' in the DataTable filter, and TaskID<> excludes the row being edited, so saving an
        ' unchanged title passes.
        If Me.TaskDBDataSet.Tasks.Compute("Count(TaskID)", _
           "Ttl='" & Replace(txtTitle.Text, "'", "''") & "' and TaskID<>" & .TaskID) > 0 Then
          error1 = "Title already exists.  Enter a different title."
          ErrorProvider1.SetError(txtTitle, error1)
          message &= vbCrLf & "-" & error1
        End If
      End With
    End If
    If message <> "" Then
      ' Each message starts with a CrLf and a dash; Mid from position 3 drops the first CrLf, so
      ' the list begins with the dash.
      MsgBox("The following errors occurred:" & vbCrLf & vbCrLf & Mid(message, 3), MsgBoxStyle.Critical, "Error Saving Changes")
      Return False
    End If
    Return True
  End Function

  ''' <summary>
  ''' Copies each checked picker into the row and stores null for unchecked ones. Date pickers store
  ''' Value.Date, so no time part is kept, while the reminder time keeps the full Value. Errors are
  ''' shown but not returned, so SaveChanges carries on after a failure here.
  ''' </summary>
  Private Sub SaveDates()
    Try
      With DirectCast(DirectCast(TasksBindingSource.Current, System.Data.DataRowView).Row, TaskDBDataSet.TasksRow)
        If dtpDateCompleted.Checked Then
          .DoneDate = dtpDateCompleted.Value.Date
        Else
          .SetDoneDateNull()
        End If
        If dtpDueDate.Checked Then
          .DueDate = dtpDueDate.Value.Date
        Else
          .SetDueDateNull()
        End If
        If dtpDatePlanned.Checked Then
          .PlanDate = dtpDatePlanned.Value.Date
        Else
          .SetPlanDateNull()
        End If
        If dtpReminderDate.Checked Then
          .RmdrDate = dtpReminderDate.Value.Date
        Else
          .SetRmdrDateNull()
        End If
        If dtpReminderTime.Checked Then
          .RmdrTime = dtpReminderTime.Value
        Else
          .SetRmdrTimeNull()
        End If
        If dtpRepeatStartDate.Checked Then
          .RcrngPlanStartDate = dtpRepeatStartDate.Value.Date
        Else
          .SetRcrngPlanStartDateNull()
        End If
        If dtpRepeatEndDate.Checked Then
          .RcrngPlanEndDate = dtpRepeatEndDate.Value.Date
        Else
          .SetRcrngPlanEndDateNull()
        End If
      End With
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.Critical, "Error Occurred")
    End Try
  End Sub

  ''' <summary>
  ''' Clears the Modified flags of the two text boxes, so they report only edits made after this
  ''' save.
  ''' </summary>
  Private Sub UnmodifyControls()
    txtTitle.Modified = False
    txtNotes.Modified = False
  End Sub

  ''' <summary>
  ''' AddNew returns the new row view, and IndexOf finds its index so that the new row becomes
  ''' current.
  ''' </summary>
  Public Sub AddRecord()
    TasksBindingSource.Position = TasksBindingSource.IndexOf(TasksBindingSource.AddNew())
  End Sub

    ''' <summary>
    ''' The first flag sets Monday to Friday, and the second sets Saturday and Sunday.
    ''' </summary>
    Private Sub CheckWeekdays(bWeekdays As Boolean, bWeekends As Boolean)
        chkRepeatMo.Checked = bWeekdays
        chkRepeatTu.Checked = bWeekdays
        chkRepeatWe.Checked = bWeekdays
        chkRepeatTh.Checked = bWeekdays
        chkRepeatFr.Checked = bWeekdays
        chkRepeatSa.Checked = bWeekends
        chkRepeatSu.Checked = bWeekends
    End Sub

    ''' <summary>
    ''' Only marks controls through ErrorProvider1 and returns nothing, so it never stops a save.
    ''' All four markers are cleared first, so a corrected field loses its mark, and with Repeat off
    ''' nothing is marked. The next-day, next-month and daily frequencies need no day boxes, so they
    ''' have no case here.
    ''' </summary>
    Public Sub ValidateRepeat()
        ErrorProvider1.SetError(cbxFrequency, String.Empty)
        ErrorProvider1.SetError(dtpRepeatStartDate, String.Empty)
        ErrorProvider1.SetError(lblInterval, String.Empty)
        ErrorProvider1.SetError(gbxWeekdays, String.Empty)
        If chkRepeat.Checked Then
            If cbxFrequency.SelectedIndex < 0 Then
                ErrorProvider1.SetError(cbxFrequency, "Frequency is required while Repeat is set")
            End If
            If Not dtpRepeatStartDate.Checked Then
                ErrorProvider1.SetError(dtpRepeatStartDate, "Start Date is required while Repeat is set")
            End If
            If nudInterval.Value = 0 Then
                ErrorProvider1.SetError(lblInterval, "Interval is required while Repeat is set")
            End If
            Select Case cbxFrequency.SelectedValue
                Case recurtype.WeeklyOnWeekdays
                    If RepeatWeekdaysChecked(chkRepeatMo.Checked, chkRepeatTu.Checked, chkRepeatWe.Checked, chkRepeatTh.Checked, chkRepeatFr.Checked, chkRepeatSa.Checked, chkRepeatSu.Checked) = 0 Then
                        ErrorProvider1.SetError(gbxWeekdays, "Weekdays are required while Repeat Frequency is weekly")
                    End If
                Case recurtype.MonthlyPlaceInMonth
                    If RepeatWeekdaysChecked(chkRepeatMo.Checked, chkRepeatTu.Checked, chkRepeatWe.Checked, chkRepeatTh.Checked, chkRepeatFr.Checked, chkRepeatSa.Checked, chkRepeatSu.Checked) = 0 Then
                        ErrorProvider1.SetError(gbxWeekdays, "Weekdays are required while Repeat is monthly by weekday")
                    End If
                Case recurtype.YearlyPlaceInMonth
                    If RepeatWeekdaysChecked(chkRepeatMo.Checked, chkRepeatTu.Checked, chkRepeatWe.Checked, chkRepeatTh.Checked, chkRepeatFr.Checked, chkRepeatSa.Checked, chkRepeatSu.Checked) = 0 Then
                        ErrorProvider1.SetError(gbxWeekdays, "Weekdays are required while Repeat is yearly by weekday")
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Separate from ValidateRepeat: marks the Next link when Repeat is on and the repeat date box
    ''' is empty.
    ''' </summary>
    Public Sub ValidateRepeatDate()
        ErrorProvider1.SetError(lnkNextRepeatDate, String.Empty)
        If chkRepeat.Checked Then
            If txtRepeatDate.Text = "" Then
                ErrorProvider1.SetError(lnkNextRepeatDate, "Repeat Date is required while Repeat is set")
            End If
        End If
    End Sub

End Class
