' Builds a plain-English summary of a task's repeat settings and writes it to txtRepeatPattern.
' CalcRepeatPattern reads the repeat checkbox, start date, interval, frequency and weekday
' checkboxes, and gets the weekday list and week-of-month text from mdlTasks helpers. Each call
' rebuilds the text from scratch.
Imports System.Data.SqlServerCe
Imports System.Math

Partial Public Class frmEditTask
    Inherits System.Windows.Forms.Form

#Region "Repeat group"

#Region "Calculate repeat pattern"
    Private Sub CalcRepeatPattern()

        ' Cleared first, so the box is left empty rather than stale when a condition below fails
        ' or no frequency case matches.
        txtRepeatPattern.Text = ""

        ' Text is produced only when the start date and repeat are both checked and the interval
        ' is at least 1.
        If dtpRepeatStartDate.Checked And chkRepeat.Checked And nudInterval.Value >= 1 Then

            ' A SelectedValue that matches none of the recurtype cases falls through and leaves
            ' the text empty.
            Select Case cbxFrequency.SelectedValue

                Case recurtype.WeeklyOnWeekdays  'Week
                    If nudInterval.Value = 1 Then
                        ' The seven flags go to RepeatWeekdays in Monday-to-Sunday order.
                        txtRepeatPattern.Text = "Weekly on " & mdlTasks.RepeatWeekdays(chkRepeatMo.Checked, chkRepeatTu.Checked, chkRepeatWe.Checked, chkRepeatTh.Checked, chkRepeatFr.Checked, chkRepeatSa.Checked, chkRepeatSu.Checked)
                    Else
                        txtRepeatPattern.Text = "Every " & nudInterval.Value & " weeks on " & mdlTasks.RepeatWeekdays(chkRepeatMo.Checked, chkRepeatTu.Checked, chkRepeatWe.Checked, chkRepeatTh.Checked, chkRepeatFr.Checked, chkRepeatSa.Checked, chkRepeatSu.Checked)
                    End If


                Case recurtype.MonthlyNextDay, recurtype.YearlyNextMonth  'Month, Quarter; same day
                    ' The multiple-of-12 test runs before the interval-1 test, so 12 reads as
                    ' yearly rather than "Every 12 months". Since 1 is never a multiple of 12,
                    ' interval 1 still gets the monthly wording.
                    If nudInterval.Value Mod 12 = 0 Then  'If repeates every twelfth month
                        If nudInterval.Value / 12 = 1 Then
                            txtRepeatPattern.Text = "Yearly on " & Format(dtpRepeatStartDate.Value, "M/d")
                        Else
                            ' Interval 24 gives 24 / 12 = 2, so the text reads "Every 2 years on "
                            ' plus the start date as month/day, such as 3/15.
                            txtRepeatPattern.Text = "Every " & nudInterval.Value / 12 & " years on " & Format(dtpRepeatStartDate.Value, "M/d")
                        End If
                    ElseIf nudInterval.Value = 1 Then
                        ' The day number is taken from the start date, so a start on the 15th
                        ' gives "Monthly on day 15".
                        txtRepeatPattern.Text = "Monthly on day " & dtpRepeatStartDate.Value.Day
                    Else
                        txtRepeatPattern.Text = "Every " & nudInterval.Value & " months on day " & dtpRepeatStartDate.Value.Day
                    End If


                ' Uses the same year and month split as above, but describes the week of the month
                ' and the weekdays instead of a fixed day.
                Case recurtype.MonthlyPlaceInMonth, recurtype.YearlyPlaceInMonth  'Monthly, Quarter; same weekday 
                    If nudInterval.Value Mod 12 = 0 Then  'If repeates every twelfth month
                        If nudInterval.Value / 12 = 1 Then
                            ' MMMM gives the start date's full month name.
                            txtRepeatPattern.Text = "Yearly in " & Format(dtpRepeatStartDate.Value, "MMMM") & " in week " & mdlTasks.RepeatMonthWeek(dtpRepeatStartDate.Value) & " on " & mdlTasks.RepeatWeekdays(chkRepeatMo.Checked, chkRepeatTu.Checked, chkRepeatWe.Checked, chkRepeatTh.Checked, chkRepeatFr.Checked, chkRepeatSa.Checked, chkRepeatSu.Checked)
                        Else
                            txtRepeatPattern.Text = "Every " & nudInterval.Value / 12 & " years in " & Format(dtpRepeatStartDate.Value, "MMMM") & " in week " & mdlTasks.RepeatMonthWeek(dtpRepeatStartDate.Value) & " on " & mdlTasks.RepeatWeekdays(chkRepeatMo.Checked, chkRepeatTu.Checked, chkRepeatWe.Checked, chkRepeatTh.Checked, chkRepeatFr.Checked, chkRepeatSa.Checked, chkRepeatSu.Checked)
                        End If
                    ElseIf nudInterval.Value = 1 Then
                        txtRepeatPattern.Text = "Monthly in week " & mdlTasks.RepeatMonthWeek(dtpRepeatStartDate.Value) & " on " & mdlTasks.RepeatWeekdays(chkRepeatMo.Checked, chkRepeatTu.Checked, chkRepeatWe.Checked, chkRepeatTh.Checked, chkRepeatFr.Checked, chkRepeatSa.Checked, chkRepeatSu.Checked)
                    Else
                        txtRepeatPattern.Text = "Every " & nudInterval.Value & " months in week " & mdlTasks.RepeatMonthWeek(dtpRepeatStartDate.Value) & " on " & mdlTasks.RepeatWeekdays(chkRepeatMo.Checked, chkRepeatTu.Checked, chkRepeatWe.Checked, chkRepeatTh.Checked, chkRepeatFr.Checked, chkRepeatSa.Checked, chkRepeatSu.Checked)
                    End If

                Case recurtype.Daily  'Daily
                    ' Interval 1 gives "Daily" and interval 5 gives "Every 5 days".
                    If nudInterval.Value = 1 Then
                        txtRepeatPattern.Text = "Daily"
                    Else
                        txtRepeatPattern.Text = "Every " & nudInterval.Value & " days"
                    End If

            End Select

        End If

    End Sub
#End Region

#End Region

End Class
