Partial Class TaskDBDataSet
    Partial Class TasksDataTable

        Private Sub TasksDataTable_ColumnChanged(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs)
            Select Case e.Column.ColumnName
                Case DoneColumn.ColumnName
                    If CType(e.ProposedValue, Boolean) Then
                        e.Row.Item(DoneDateColumn) = DateAndTime.Today
                        If CType(e.Row.Item(InactvColumn), Boolean) = True Then e.Row.Item(InactvColumn) = False
                    ElseIf CType(Not e.Row.Item(RcrngPlanColumn), Boolean) Then
                        ' A repeating task keeps its last completion date when unmarked.
                        e.Row.Item(DoneDateColumn) = System.DBNull.Value
                    End If
                Case InactvColumn.ColumnName
                    ' Marking inactive clears Done, which re-enters this handler and clears
                    ' DoneDate unless the task repeats.
                    If e.ProposedValue And e.Row.Item(DoneColumn) Then
                        e.Row.Item(DoneColumn) = False
                    End If
                Case IndpndtShortColumn.ColumnName, IndpndtMidColumn.ColumnName, IndpndtLongColumn.ColumnName
                    ' Clearing a level leaves its start date unchanged.
                    If CType(e.ProposedValue, Boolean) Then e.Row.Item(IndpndtStartDateColumn) = DateAndTime.Today
            End Select
        End Sub

        Private Sub TasksDataTable_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs)
            ' Stores the time of day, unlike the date-only stamps above.
            e.Row(TimeAddedColumn.ColumnName) = DateAndTime.Now
        End Sub
    End Class

End Class
