' Keeps derived columns of the typed dataset's tables in step with edits through table events. On
' tasks, toggling the done, inactive and independence flags stamps or clears dates and flips the
' opposing flag, and new rows record their creation time. On the numbers and import tables, each
' committed, non-deleted row recomputes its derived columns from one source value.
Partial Class TaskDBDataSet
    Partial Class TasksDataTable

        Private Sub TasksDataTable_ColumnChanged(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanged
            ' Runs after a column changes. Marking a task done sets today as the done date and
            ' clears the inactive flag. Unmarking it clears the date only when the recurring-plan
            ' flag is false.
            Select Case e.Column.ColumnName
                Case DoneColumn.ColumnName
                    If CType(e.ProposedValue, Boolean) Then
                        e.Row.Item(DoneDateColumn) = DateAndTime.Today
                        If CType(e.Row.Item(InactvColumn), Boolean) = True Then e.Row.Item(InactvColumn) = False
                    ElseIf CType(Not e.Row.Item(RcrngPlanColumn), Boolean) Then
                        e.Row.Item(DoneDateColumn) = System.DBNull.Value
                    End If
                Case InactvColumn.ColumnName
                    ' Making a done task inactive unmarks it, so these two handlers keep done and
                    ' inactive from both being true.
                    If e.ProposedValue And e.Row.Item(DoneColumn) Then
                        e.Row.Item(DoneColumn) = False
                    End If
                Case IndpndtShortColumn.ColumnName, IndpndtMidColumn.ColumnName, IndpndtLongColumn.ColumnName
                    ' Turning on any of the three independence flags resets the start date to
                    ' today; turning one off leaves the date as it is.
                    If CType(e.ProposedValue, Boolean) Then e.Row.Item(IndpndtStartDateColumn) = DateAndTime.Today
            End Select
        End Sub

        Private Sub TasksDataTable_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles Me.TableNewRow
            e.Row(TimeAddedColumn.ColumnName) = DateAndTime.Now
        End Sub
    End Class

    Partial Class tblNumbersDataTable

        Private Sub tblNumbersDataTable_tblNumbersRowChanging(ByVal sender As Object, ByVal e As tblNumbersRowChangeEvent) Handles Me.tblNumbersRowChanging
            ' A filled number is both a day ahead (plan date lists) and a count of quarter hours
            ' (duration lists).
            If e.Action = DataRowAction.Commit And Not e.Row.RowState = DataRowState.Deleted Then
                With e.Row
                    .FtrDate = DateAndTime.Today.AddDays(.Num)
                    .DsplyFtrDate = Format(.FtrDate, "dddd M/d/yyyy")
                    ' Example: Num 3 gives 0.75 hours and "45 minutes", Num 4 gives "1 hour", and
                    ' Num 6 gives 1.5 hours. FtrDate counts from the day of the commit.
                    .DrtnHrs = CDec(.Num / 4)
                    If .DrtnHrs < 1 Then
                        .DsplyLngDrtnHrs = CStr(.Num * 15) & " minutes"
                    ElseIf .DrtnHrs = 1 Then
                        .DsplyLngDrtnHrs = "1 hour"
                    Else
                        .DsplyLngDrtnHrs = CStr(.DrtnHrs) & " hours"
                    End If
                End With
            End If
        End Sub
    End Class

    Partial Class tTasksImportDataTable

        Private Sub tTasksImportDataTable_tTasksImportRowChanging(ByVal sender As Object, ByVal e As tTasksImportRowChangeEvent) Handles Me.tTasksImportRowChanging
            ' DrtnHrs and Inactv as the plain Fill query computes them, for the queries that
            ' don't select them.
            If e.Action = DataRowAction.Commit And Not e.Row.RowState = DataRowState.Deleted Then
                With e.Row
                    ' TtlWrk 90 gives 1.5; a null, zero or negative total leaves DrtnHrs null.
                    If Not .IsTtlWrkNull AndAlso .TtlWrk > 0 Then
                        .DrtnHrs = .TtlWrk / 60
                    Else
                        .SetDrtnHrsNull()
                    End If
                    ' The match ignores case, and a null category gives False.
                    .Inactv = Not .IsCtgryNull AndAlso String.Compare(.Ctgry, "*Inactive", True) = 0
                End With
            End If
        End Sub
    End Class

End Class

''' <summary>
''' Values start at 1, so a zero byte matches no member.
''' </summary>
Public Enum recurtype As Byte
    WeeklyOnWeekdays = 1
    MonthlyNextDay = 2
    MonthlyPlaceInMonth = 3
    Daily = 4
    YearlyNextMonth = 5
    YearlyPlaceInMonth = 6
End Enum

Public Enum taskpriorities As Byte
    Low = 0
    Medium = 1
    High = 2
End Enum
