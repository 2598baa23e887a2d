Imports DraroRel.TaskDBDataSetTableAdapters

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class DataLayerTests
    Implements IDisposable

    Private ReadOnly db As New TestDb()

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub

    <Fact>
    Public Sub WorkOnListsTasksPlannedUpToTodayAndThoseDoneToday()
        TestDb.AddTask("yesterday", Sub(r) r.PlanDate = Today.AddDays(-1))
        TestDb.AddTask("today", Sub(r) r.PlanDate = Today)
        TestDb.AddTask("next week", Sub(r) r.PlanDate = Today.AddDays(7))
        TestDb.AddTask("done today", Sub(r)
                                         r.PlanDate = Today
                                         r.Done = True
                                     End Sub)
        TestDb.AddTask("done yesterday", Sub(r)
                                             r.Done = True
                                             r.DoneDate = Today.AddDays(-1)
                                         End Sub)
        TestDb.AddTask("due in a week", Sub(r) r.DueDate = Today.AddDays(6))

        Dim adapter As New TasksTableAdapter()
        ' GetDataWorkOn(True, False) returns the tasks planned up to today or due within the week,
        ' and GetDataWorkOn(False, True) returns only those done today. So "next week", planned
        ' seven days ahead, appears in neither list, and neither does "done yesterday". "done
        ' today" is planned for today but is done, so it appears only in the second list.
        Assert.Equal({"due in a week", "today", "yesterday"}, TestDb.Titles(adapter.GetDataWorkOn(True, False)))
        Assert.Equal({"done today"}, TestDb.Titles(adapter.GetDataWorkOn(False, True)))
    End Sub

    <Fact>
    Public Sub TaskRoundTripSetsTimeAddedDoneDateAndDisplayColumns()
        ' Only Done is set here, with no DoneDate; the assertion on DoneDate below shows the done
        ' date being filled in with today.
        Dim id As Integer = TestDb.AddTask("Call the bank", Sub(r)
                                                                r.Done = True
                                                                r.DrtnHrs = 0.5D
                                                                r.PlanDate = Today
                                                            End Sub)
        Dim adapter As New TasksTableAdapter()
        Dim table As TaskDBDataSet.TasksDataTable = adapter.GetData()
        Dim row As TaskDBDataSet.TasksRow = table.FindByTaskID(id)
        ' TimeAdded is never set by the test, so a value from the last minute shows it was stamped
        ' when the row was inserted.
        Assert.InRange(row.TimeAdded, Now.AddMinutes(-1), Now)
        Assert.Equal(Today, row.DoneDate)
        Assert.Equal("+", row.DsplyShrtSts)
        Assert.Equal("Completed", row.DsplyLngSts)
        ' A DrtnHrs of 0.5 is shown as minutes, "30m", rather than as a fraction of an hour.
        Assert.Equal("30m", row.DsplyDrtnHrs)
        Assert.Equal(CStr(Today), row.PlanDateAll)

        ' Reopening a task clears its done date, and removing its plan date clears the date shown; deleting removes it.
        row.Done = False
        row.SetPlanDateNull()
        adapter.Update(table)
        ' This is checked on the same row object straight after Update, before any refetch, so the
        ' row has already picked up the cleared display column.
        Assert.True(row.IsPlanDateAllNull)
        ' The row is read again from the database to see the done date cleared there when Done
        ' went back to False.
        row = adapter.GetData().FindByTaskID(id)
        Assert.True(row.IsDoneDateNull)
        Assert.Equal("Active", row.DsplyLngSts)
        table = adapter.GetData()
        table.FindByTaskID(id).Delete()
        adapter.Update(table)
        ' A count of zero here holds only if this test's task was the only one in the table.
        Assert.Equal(0, adapter.GetData().Count)
    End Sub

    <Fact>
    Public Sub CategoryIsRenamed()
        Dim adapter As New tblCategoriesTasksTableAdapter()
        Dim table As New TaskDBDataSet.tblCategoriesTasksDataTable()
        ' The category is inserted and then read back, so the rename goes through Update as a
        ' change to an existing row and not as a new row.
        table.AddtblCategoriesTasksRow("Errands")
        adapter.Update(table)
        table = adapter.GetData()
        table(0).Ctgry = "Shopping"
        adapter.Update(table)
        ' Exactly one name comes back, so the rename replaced "Errands" rather than adding
        ' "Shopping" beside it.
        Assert.Equal({"Shopping"}, adapter.GetData().Select(Function(r) r.Ctgry).ToArray())
    End Sub

    <Fact>
    Public Sub ImportRowsGetDurationUpdateTimeAndInactive()
        Dim adapter As New tTasksImportTableAdapter()
        Dim table As New TaskDBDataSet.tTasksImportDataTable()
        ' Row A has 90 of work and the "*inactive" category; row B has zero work and an ordinary
        ' category, so the two rows cover both sides of each rule.
        For Each values In {New With {.Id = "A", .Work = 90D, .Category = "*inactive"}, New With {.Id = "B", .Work = 0D, .Category = "Home"}}
            Dim row As TaskDBDataSet.tTasksImportRow = table.NewtTasksImportRow()
            row.EntryID = values.Id
            row.Ttl = "Task " & values.Id
            row.TtlWrk = values.Work
            row.Ctgry = values.Category
            table.Rows.Add(row)
        Next
        adapter.Update(table)

        Dim filled As TaskDBDataSet.tTasksImportDataTable = adapter.GetData()
        Dim a = filled.First(Function(r) r.EntryID = "A")
        Dim b = filled.First(Function(r) r.EntryID = "B")
        ' 90 becomes 1.5 hours, which is 90 divided by 60, and the "*inactive" category sets
        ' Inactv.
        Assert.Equal(1.5D, a.DrtnHrs)
        Assert.True(a.Inactv)
        Assert.InRange(a.TimeUpdtd, Now.AddMinutes(-1), Now)
        ' Zero work leaves DrtnHrs null rather than 0, and an ordinary category leaves the row
        ' active.
        Assert.True(b.IsDrtnHrsNull)
        Assert.False(b.Inactv)

        ' The query for new tasks doesn't select them; the rows still get them.
        Dim added = adapter.GetDataAddTasks().First(Function(r) r.EntryID = "A")
        Assert.Equal(1.5D, added.DrtnHrs)
        Assert.True(added.Inactv)
    End Sub

    <Fact>
    Public Sub NumbersAreDaysAheadAndQuarterHours()
        Dim adapter As New tblNumbersTableAdapter()
        Dim ds As New TaskDBDataSet()
        adapter.FillByDays(ds.tblNumbers, 7)
        ' A parameter of 7 yields 8 rows, one more than the number passed.
        Assert.Equal(8, ds.tblNumbers.Count)
        Dim day3 = ds.tblNumbers.First(Function(r) r.Num = 3)
        ' The row with Num 3 is the date three days from today; its display text is that date with
        ' the weekday name in front.
        Assert.Equal(Today.AddDays(3), day3.FtrDate)
        Assert.Equal(Format(Today.AddDays(3), "dddd M/d/yyyy"), day3.DsplyFtrDate)

        adapter.FillDurationHours(ds.tblNumbers)
        ' After the second fill the table holds 64 rows. Num counts quarter hours: 1 is "15
        ' minutes", 4 is "1 hour", and 6 is "1.5 hours" with a DrtnHrs of 1.5.
        Assert.Equal(64, ds.tblNumbers.Count)
        Assert.Equal({"15 minutes", "1 hour", "1.5 hours"}, {1, 4, 6}.Select(Function(n) ds.tblNumbers.First(Function(r) r.Num = n).DsplyLngDrtnHrs).ToArray())
        Assert.Equal(1.5D, ds.tblNumbers.First(Function(r) r.Num = 6).DrtnHrs)
    End Sub

    <Fact>
    Public Sub EveryAdapterQueryRuns()
        ' Every type in the adapter namespace is created, and each of its methods whose name
        ' starts with GetData is called. The only check is that each call returns something rather
        ' than throwing.
        For Each adapterType In GetType(TasksTableAdapter).Assembly.GetTypes().Where(Function(t) t.Namespace = GetType(TasksTableAdapter).Namespace)
            Dim adapter = Activator.CreateInstance(adapterType)
            For Each method In adapterType.GetMethods().Where(Function(m) m.Name.StartsWith("GetData"))
                ' Boolean parameters get True, and every other parameter gets a default instance
                ' of its type, such as 0 for Integer.
                Dim args = method.GetParameters().Select(Function(p) If(p.ParameterType Is GetType(Boolean), True, Activator.CreateInstance(p.ParameterType))).ToArray()
                Dim result = method.Invoke(adapter, args)
                Assert.NotNull(result)
            Next
        Next
    End Sub
End Class
