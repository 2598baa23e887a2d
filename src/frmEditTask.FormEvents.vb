' Event handlers for the task edit form. btnSave.Enabled acts as the unsaved-changes flag.
' User-input events (clicks, key presses, committed selections, ModifiedChanged) set it; Load,
' Undo and FormClosing clear it; FormClosing reads it to decide whether to prompt. Each move of
' TasksBindingSource opens an edit on the current row and copies its null and non-null columns
' into the date pickers' Checked state and the "unassigned" radio buttons. Controls on the repeat
' tab call CalcRepeatPattern and ValidateRepeat or ValidateRepeatDate after each change.
Imports System.Data.SqlServerCe

Partial Public Class frmEditTask
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disposing the adapter here runs after any save or cancel done in FormClosing, which always
    ''' runs first.
    ''' </summary>
    Private Sub frmEditTask_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        'release all data from the data adapters upon exit to release locks in the database
        TasksTableAdapter.Dispose()
    End Sub
    ''' <summary>
    ''' Each lookup adapter gets the password appended before its Fill, because Fill opens that
    ''' adapter's connection.
    ''' </summary>
    Private Sub frmEditTask_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        'UPDATE CONNECTION STRINGS TO INCLUDE PASSWORD
        TblImportanceTableAdapter.Connection.ConnectionString += ";Pwd='YOUR_DB_PASSWORD'"
        TblImportanceTableAdapter.Fill(Me.TaskDBDataSet.tblImportance)
        TblRepeatTypesTableAdapter.Connection.ConnectionString += ";Pwd='YOUR_DB_PASSWORD'"

        TblRepeatTypesTableAdapter.Fill(Me.TaskDBDataSet.tblRepeatTypes)
        TblCategoriesTasksTableAdapter.Connection.ConnectionString += ";Pwd='YOUR_DB_PASSWORD'"
        TblCategoriesTasksTableAdapter.Fill(Me.TaskDBDataSet.tblCategoriesTasks)
        PushBoundControls(Me, TasksBindingSource, True) ' the lists' refill cleared the boxes' choices


        ' Filling and pushing the bound controls is not a user edit, so the form opens with
        ' nothing to save.
        btnSave.Enabled = False



    End Sub

    ''' <summary>
    ''' A form closed with DialogResult.OK skips the prompt. Otherwise the prompt appears only while
    ''' btnSave is enabled. Cancel keeps the form open. Yes also keeps it open if SaveChanges
    ''' returns False. No falls through and discards the edit.
    ''' </summary>
    Private Sub frmEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim response As MsgBoxResult
        If DialogResult <> Windows.Forms.DialogResult.OK Then
            If btnSave.Enabled = True Then
                response = MsgBox("Do you want to save your changes?",
                            MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question,
                            "Save Changes")

                If response = MsgBoxResult.Cancel Then
                    e.Cancel = True
                    Exit Sub
                End If

                If response = MsgBoxResult.Yes Then
                    If SaveChanges() = False Then
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            End If
        End If
        ' UpdateForms runs only when bDirty is set, whether or not this close saved anything.
        If bDirty = True Then
            mdlForms.UpdateForms()
        End If

        ' This ends the edit that TasksBindingSource_PositionChanged opened with BeginEdit.
        ' Without it the row would stay in edit after the form is gone.
        TasksBindingSource.CancelEdit()


        ' Save and the error marks are reset so nothing from this session shows on the next
        ' display.
        btnSave.Enabled = False
        ErrorProvider1.SetError(dtpDueDate, String.Empty)
        ErrorProvider1.SetError(lblNotes, String.Empty)
        ErrorProvider1.SetError(chkRepeat, String.Empty)
    End Sub

    '*******************************************************************************
    Private Sub TabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Tabs are compared by Name. The repeat pattern is recalculated only when the repeat tab
        ' is the one being shown.
        If TabControl1.SelectedTab.Name = tpRepeat.Name Then
            CalcRepeatPattern()
            ValidateRepeatDate()
        End If
    End Sub
    Private Sub chkRepeat1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkRepeat.CheckedChanged
        'SET ERROR PROVIDER TO BLANK ON TAB 2
        ErrorProvider1.SetError(chkRepeat, String.Empty)

        ' The frequency and the repeat start and end dates can only be edited while repeating is
        ' on.
        cbxFrequency.Enabled = chkRepeat.Checked
        dtpRepeatStartDate.Enabled = chkRepeat.Checked
        dtpRepeatEndDate.Enabled = chkRepeat.Checked
        CalcRepeatPattern()
    End Sub
    Private Sub chkRepeat2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkRepeat.KeyPress, chkRepeat.MouseClick
        ' KeyPress and MouseClick fire only on user input, so a checkbox state written by binding
        ' does not clear the next repeat date.
        txtRepeatDate.Text = "" 'cannot determine if next repeat is prior to planned date or due date until the planned and due dates are selected
        ValidateRepeatDate()
    End Sub
    Private Sub Repeat_CheckboxChanged(sender As System.Object, e As System.EventArgs) Handles _
        chkRepeatSu.MouseClick, chkRepeatMo.MouseClick, chkRepeatTu.MouseClick, chkRepeatWe.MouseClick, _
        chkRepeatTh.MouseClick, chkRepeatFr.MouseClick, chkRepeatSa.MouseClick, _
        chkRepeatSu.KeyPress, chkRepeatMo.KeyPress, chkRepeatTu.KeyPress, chkRepeatWe.KeyPress, _
        chkRepeatTh.KeyPress, chkRepeatFr.KeyPress, chkRepeatSa.KeyPress

        ' CheckboxChanged also handles these same weekday events and enables Save, so both
        ' handlers run on each click.
        CalcRepeatPattern()
        txtRepeatDate.Text = "" 'cannot determine if next repeat is prior to planned date or due date until the planned and due dates are selected
        ValidateRepeat()
    End Sub
    Private Sub CheckboxChanged(sender As System.Object, e As System.EventArgs) _
        Handles chkReminderSet.MouseClick, chkReminderSet.KeyPress, chkRepeatSu.MouseClick, chkRepeatMo.MouseClick, chkRepeatTu.MouseClick, _
            chkRepeatWe.MouseClick, chkRepeatTh.MouseClick, chkRepeatFr.MouseClick, chkRepeatSa.MouseClick, _
            chkRepeatSu.KeyPress, chkRepeatMo.KeyPress, chkRepeatTu.KeyPress, chkRepeatWe.KeyPress, _
            chkRepeatTh.KeyPress, chkRepeatFr.KeyPress, chkRepeatSa.KeyPress, _
            chkRepeat.KeyPress, chkRepeat.MouseClick, chkInProgress.KeyPress, chkInProgress.MouseClick
        ' MouseClick and KeyPress are used instead of CheckedChanged, so checkboxes set from the
        ' row by binding or by code do not mark the form unsaved.
        btnSave.Enabled = True

    End Sub
    Private Sub RadioButtonChanged(sender As System.Object, e As System.EventArgs) Handles _
    rbCompleted.KeyPress, rbInactive.KeyPress, rbActive.KeyPress, rbLong.KeyPress, rbShort.KeyPress, rbUrgencyUnassigned.KeyPress, rbIndependentDue.KeyPress, _
    rbCompleted.MouseClick, rbInactive.MouseClick, rbActive.MouseClick, rbLong.MouseClick, rbShort.MouseClick, rbUrgencyUnassigned.MouseClick, rbIndependentDue.MouseClick, _
    rbFocus.KeyPress, rbFocus.MouseClick, rbRelevanceUnassigned.KeyPress, rbRelevanceUnassigned.MouseClick, rbDue.KeyPress, rbDue.MouseClick

        btnSave.Enabled = True

    End Sub
    ''' <summary>
    ''' This also handles chkRepeat.CheckedChanged, so turning repeating off disables the interval
    ''' and weekday controls. The frequency branch below then does not run.
    ''' </summary>
    Private Sub cbxFrequency_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbxFrequency.SelectedIndexChanged, chkRepeat.CheckedChanged

        nudInterval.Enabled = chkRepeat.Checked
        gbxWeekdays.Enabled = chkRepeat.Checked

        If chkRepeat.Checked = True Then
            Select Case cbxFrequency.SelectedValue
                ' Weekly, monthly by weekday place and yearly by place keep the weekday group
                ' enabled. The other three frequencies clear it and disable it.
                Case recurtype.WeeklyOnWeekdays  'weekly
                    lblInterval.Text = "weeks"
                    nudInterval.Increment = 1
                Case recurtype.MonthlyNextDay 'monthly by date
                    CheckWeekdays(False, False)
                    gbxWeekdays.Enabled = False
                    lblInterval.Text = "months"
                    nudInterval.Increment = 1
                Case recurtype.MonthlyPlaceInMonth 'monthly by weekdays
                    lblInterval.Text = "months"
                    nudInterval.Increment = 1
                Case recurtype.Daily 'daily
                    CheckWeekdays(False, False)
                    gbxWeekdays.Enabled = False
                    lblInterval.Text = "days"
                    nudInterval.Increment = 1
                Case recurtype.YearlyNextMonth 'yearly on a given date
                    CheckWeekdays(False, False)
                    gbxWeekdays.Enabled = False
                    ' Yearly intervals are counted in months, with Increment set to 12. One arrow
                    ' press from 12 goes to 24, which is two years.
                    lblInterval.Text = "months"
                    nudInterval.Increment = 12
                Case recurtype.YearlyPlaceInMonth
                    lblInterval.Text = "months"
                    nudInterval.Increment = 12
            End Select
        End If
        CalcRepeatPattern()
    End Sub
    Private Sub EditableComboBoxChanged(sender As System.Object, e As System.EventArgs) Handles _
        cbxCategory.TextUpdate

        btnSave.Enabled = True

    End Sub
    ''' <summary>
    ''' SelectionChangeCommitted fires only when the user picks an item, not when binding or code
    ''' sets SelectedValue.
    ''' </summary>
    Private Sub NonEditableComboBoxChanged(sender As System.Object, e As System.EventArgs) Handles _
        cbxImportance.SelectionChangeCommitted, cbxFrequency.SelectionChangeCommitted

        btnSave.Enabled = True

    End Sub
    Private Sub Repeat_NonEditableComboBoxChanged(sender As System.Object, e As System.EventArgs) Handles _
        cbxFrequency.SelectionChangeCommitted
        CalcRepeatPattern()
        txtRepeatDate.Text = "" 'cannot determine if next repeat is prior to planned date or due date until the planned and due dates are selected
    End Sub
    Private Sub cbxCategory_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles cbxCategory.KeyDown
        ' Delete clears the chosen category by setting SelectedIndex to -1. When nothing is
        ' selected (index -1), the key does nothing here.
        If e.KeyCode = Keys.Delete And cbxCategory.SelectedIndex >= 0 Then
            cbxCategory.SelectedIndex = -1
            btnSave.Enabled = True
        End If

    End Sub
    Private Sub cbxFrequency_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles cbxFrequency.KeyDown
        ' Clearing the frequency also recalculates the pattern and blanks the next repeat date, as
        ' changing it does.
        If e.KeyCode = Keys.Delete And cbxFrequency.SelectedIndex >= 0 Then
            cbxFrequency.SelectedIndex = -1
            btnSave.Enabled = True
            CalcRepeatPattern()
            txtRepeatDate.Text = "" 'cannot determine if next repeat is prior to planned date or due date until the planned and due dates are selected
        End If

    End Sub
    Private Sub NumericUpDownChanged(sender As System.Object, e As System.EventArgs) Handles _
        nudDuration.KeyPress, nudDuration.Click, nudInterval.KeyPress, nudInterval.Click
        ' Click and KeyPress are user input, so values loaded from the row do not enable Save. The
        ' interval's ValueChanged, handled separately, still revalidates the repeat.
        btnSave.Enabled = True
        CalcRepeatPattern()
        ValidateRepeat()
        txtRepeatDate.Text = "" 'cannot determine if next repeat is prior to planned date or due date until the planned and due dates are selected
    End Sub
    ''' <summary>
    ''' ModifiedChanged fires when a box's Modified flag flips, so only the first edit after
    ''' UnmodifyControls reaches here. The sender's Name is read late-bound.
    ''' </summary>
    Private Sub TextBoxChanged(sender As System.Object, e As System.EventArgs) Handles txtTitle.ModifiedChanged, txtNotes.ModifiedChanged
        If sender.name = txtNotes.Name Then
            ErrorProvider1.SetError(lblNotes, String.Empty)

        End If
        btnSave.Enabled = True

    End Sub
    Private Sub txtTitle_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtTitle.TextChanged

        ' The caption follows the title as it is typed or loaded. An empty title shows "Edit Task:
        ' ".
        Me.Text = "Edit Task: " & txtTitle.Text


    End Sub
    Private Sub txtNotes_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtNotes.TextChanged
        ' Lines splits on line breaks: empty notes show "0 line(s)", and "a", a line break, then
        ' "b" shows "2 line(s)".
        lblNotesCount.Text = txtNotes.Lines.Count & " line(s)"
    End Sub
    Private Sub txtTitle_Validated(sender As System.Object, e As System.EventArgs) Handles txtTitle.Validated

        ' This runs after validation has succeeded, so an empty title only shows the error mark.
        ' Focus still moves on.
        If txtTitle.Text = "" Then
            Me.ErrorProvider1.SetError(txtTitle, "Title is required")
            Exit Sub
        Else
            Me.ErrorProvider1.SetError(txtTitle, String.Empty)
        End If


    End Sub
    ''' <summary>
    ''' Picker interactions such as DropDown, MouseDown and KeyPress are used instead of
    ''' ValueChanged. Values written in TasksBindingSource_PositionChanged therefore do not enable
    ''' Save.
    ''' </summary>
    Private Sub DateChanged(sender As System.Object, e As System.EventArgs) Handles dtpDueDate.DropDown, dtpDueDate.MouseDown, dtpDueDate.KeyPress, _
         dtpDatePlanned.DropDown, dtpDatePlanned.MouseDown, dtpDatePlanned.KeyPress, _
         dtpDateCompleted.DropDown, dtpDateCompleted.MouseDown, dtpDateCompleted.KeyPress, _
         dtpReminderDate.DropDown, dtpReminderDate.MouseDown, dtpReminderDate.KeyPress, _
         dtpReminderTime.DropDown, dtpReminderTime.MouseDown, dtpReminderTime.KeyPress, _
         dtpRepeatStartDate.DropDown, dtpRepeatStartDate.MouseDown, dtpRepeatStartDate.KeyPress, _
         dtpRepeatEndDate.DropDown, dtpRepeatEndDate.MouseDown, dtpRepeatEndDate.KeyPress

        ' Only the due date's error mark is cleared here. Errors on the other pickers are left as
        ' they are.
        If sender.name = dtpDueDate.Name Then
            ErrorProvider1.SetError(dtpDueDate, String.Empty)
        End If
        btnSave.Enabled = True

    End Sub
    Private Sub dtpRepeatStartDate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dtpRepeatStartDate.ValueChanged
        CalcRepeatPattern()
        ValidateRepeat()
    End Sub

    Private Sub nudInterval_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles nudInterval.Validating
        ' The mark is cleared first so that a corrected value removes the previous error.
        ErrorProvider1.SetError(lblInterval, String.Empty)
        ' For frequency values 5 and 6 the interval must divide evenly by 12. For example, 18 Mod
        ' 12 = 6 is rejected and 24 Mod 12 = 0 passes. e.Cancel keeps focus in nudInterval until
        ' the value is fixed.
        If cbxFrequency.SelectedValue = 5 OrElse cbxFrequency.SelectedValue = 6 Then
            If nudInterval.Value Mod 12 > 0 Then
                ErrorProvider1.SetError(lblInterval, "Value must be factor of 12")
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub nudInterval_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudInterval.ValueChanged
        ValidateRepeat()
    End Sub

    Private Sub bniPosition_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles bniPosition.Validating
        ' Leaving the navigator's position box needs a successful save. When SaveChanges returns
        ' False, focus stays so the user cannot move to another row.
        If SaveChanges() = False Then
            e.Cancel = True
        End If

    End Sub

    Private Sub TasksBindingSource_PositionChanged(sender As Object, e As System.EventArgs) Handles TasksBindingSource.PositionChanged

        Dim rowView As DataRowView  'used to access the current rowview
        Dim CurrentDataRow As TaskDBDataSet.TasksRow  'used to access the datarow itself from the rowview
        Dim AdoConnection As SqlCeConnection

        If TasksTableAdapter.Connection.State <> ConnectionState.Open Then
            AdoConnection = TasksTableAdapter.Connection
            ' The Contains check stops the password being appended again on every later move while
            ' the connection is closed.
            If Not AdoConnection.ConnectionString.Contains(";Pwd=") Then AdoConnection.ConnectionString += ";Pwd='YOUR_DB_PASSWORD'"
        End If

        ' When the list is empty or has no current row, the else branch below disables all four
        ' navigation buttons. For example, with Count 3 and Position 0, First and Previous are
        ' disabled and Next and Last are enabled. At Position 2, Next and Last are disabled
        ' instead.
        If Me.TasksBindingSource.Count >= 1 And Me.TasksBindingSource.Position >= 0 Then
            bniMoveFirst.Enabled = Me.TasksBindingSource.Position > 0
            bniMoveLast.Enabled = (Me.TasksBindingSource.Position < Me.TasksBindingSource.Count - 1)
            bniMoveNext.Enabled = (Me.TasksBindingSource.Position < Me.TasksBindingSource.Count - 1)
            bniMovePrevious.Enabled = (Me.TasksBindingSource.Position > 0)

            'BE SURE ALL DATE/TIME COMBOX BOXES ARE CHECKED IF AN ENTRY IS ASSOCIATED WITH THAT COLUMN
            rowView = CType(TasksBindingSource.Current, DataRowView)
            rowView.BeginEdit() ' Mono writes a bound value at once, and would re-sort the list under the edit
            CurrentDataRow = rowView.Row

            ' The unassigned urgency radio is checked only when all four urgency flags are False.
            ' Any one True flag leaves it unchecked.
            rbUrgencyUnassigned.Checked = Not (CurrentDataRow.IndpndtDue) And Not (CurrentDataRow.IndpndtShort) And Not (CurrentDataRow.IndpndtMid) And Not (CurrentDataRow.IndpndtLong)
            rbRelevanceUnassigned.Checked = Not (CurrentDataRow.IndpndtFocus) And Not (CurrentDataRow.Due)

            ' A picker's Checked box stands for whether the column is null, since the picker
            ' itself cannot show a null value.
            dtpDatePlanned.Checked = Not (CurrentDataRow.IsPlanDateNull())
            dtpDueDate.Checked = Not (CurrentDataRow.IsDueDateNull())
            dtpDateCompleted.Checked = Not (CurrentDataRow.IsDoneDateNull())
            dtpReminderDate.Checked = Not (CurrentDataRow.IsRmdrDateNull())
            dtpReminderTime.Checked = Not (CurrentDataRow.IsRmdrTimeNull())
            dtpRepeatStartDate.Checked = Not (CurrentDataRow.IsRcrngPlanStartDateNull())
            dtpRepeatEndDate.Checked = Not (CurrentDataRow.IsRcrngPlanEndDateNull())

            ' Values are read only for non-null columns. Reading the typed property of a null
            ' column throws, and Value cannot hold DBNull. For a null column the picker keeps its
            ' previous value, shown unchecked.
            If Not (CurrentDataRow.IsPlanDateNull()) Then dtpDatePlanned.Value = CurrentDataRow.PlanDate
            If Not (CurrentDataRow.IsDueDateNull()) Then dtpDueDate.Value = CurrentDataRow.DueDate
            If Not (CurrentDataRow.IsDoneDateNull()) Then dtpDateCompleted.Value = CurrentDataRow.DoneDate
            If Not (CurrentDataRow.IsRmdrDateNull()) Then dtpReminderDate.Value = CurrentDataRow.RmdrDate
            If Not (CurrentDataRow.IsRmdrTimeNull()) Then dtpReminderTime.Value = CurrentDataRow.RmdrTime
            If Not (CurrentDataRow.IsRcrngPlanStartDateNull()) Then dtpRepeatStartDate.Value = CurrentDataRow.RcrngPlanStartDate
            If Not (CurrentDataRow.IsRcrngPlanEndDateNull()) Then dtpRepeatEndDate.Value = CurrentDataRow.RcrngPlanEndDate

            ' The tab handler is called directly so the repeat pattern is recalculated for the new
            ' row when the repeat tab is already open.
            TabControl1_SelectedIndexChanged(sender, e)
        Else
            'only executed when all items are deleted
            bniMoveFirst.Enabled = False
            bniMoveLast.Enabled = False
            bniMoveNext.Enabled = False
            bniMovePrevious.Enabled = False
        End If


    End Sub

    Private Sub bniUndo_Click(sender As System.Object, e As System.EventArgs) Handles bniUndo.Click
        ' Drops the row's pending edit (a new row stays), shows the row again in every control and
        ' clears the unsaved flag.
        Dim drvShown As DataRowView = TasksBindingSource.Current
        If drvShown IsNot Nothing AndAlso Not drvShown.IsNew Then drvShown.CancelEdit()
        TasksBindingSource_PositionChanged(sender, e) ' the pickers and radios, and the row held in edit again
        ' ResetCurrentItem makes the bindings reread the current row after the cancelled edit.
        TasksBindingSource.ResetCurrentItem()
        PushBoundControls(Me, TasksBindingSource, True)
        UnmodifyControls() ' so that the next typing sets the unsaved flag again
        btnSave.Enabled = False
    End Sub

    Private Sub lnkImportanceHigh_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkImportanceHigh.LinkClicked
        ' Setting SelectedValue in code does not raise SelectionChangeCommitted, so Save is
        ' enabled here directly. The same applies to the Med and Low links.
        cbxImportance.SelectedValue = CByte(2)
        btnSave.Enabled = True
    End Sub

    Private Sub lnkImportanceMed_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkImportanceMed.LinkClicked
        cbxImportance.SelectedValue = CByte(1)
        btnSave.Enabled = True
    End Sub

    Private Sub lnkImportanceLow_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkImportanceLow.LinkClicked
        cbxImportance.SelectedValue = CByte(0)
        btnSave.Enabled = True
    End Sub


    Private Sub bniSave_Click(sender As System.Object, e As System.EventArgs) Handles bniSave.Click
        ' The result is ignored. If the save fails, Save stays as it was and the close prompt
        ' still applies.
        SaveChanges()
    End Sub

    Private Sub bniDelete_Click(sender As System.Object, e As System.EventArgs) Handles bniDelete.Click
        ' The navigator's delete removes the row only from the bound list. Enabling Save makes
        ' closing ask whether to keep the deletion.
        btnSave.Enabled = True

    End Sub
End Class
