Imports System.IO
Imports DraroRel.TaskDBDataSetTableAdapters
Imports Outlook = Microsoft.Office.Interop.Outlook

Public Class OutlookTests
    Inherits ProgramTest

    Public Sub New()
        ' DRAROREL_OUTLOOK_TASKS is set to an XML file in the test database folder before any test
        ' starts the program.
        Environment.SetEnvironmentVariable("DRAROREL_OUTLOOK_TASKS", Path.Combine(Db.Folder, "OutlookTasks.xml"))
    End Sub

    Private Shared Function Folder() As List(Of Outlook.TaskItem)
        ' Reads every item in the default Tasks folder through the Outlook object model. The cast
        ' to TaskItem throws if any item there is not a task.
        Return New Outlook.Application().GetNamespace("MAPI").GetDefaultFolder(Outlook.OlDefaultFolders.olFolderTasks).Items.Cast(Of Outlook.TaskItem)().ToList()
    End Function

    ''' <summary>Runs the screen's four workers from its button, and waits for the last.</summary>
    Private Shared Sub RunChain(ByVal start As Button, ByVal lastWorker As ComponentModel.BackgroundWorker)
        Dim finished As Boolean = False
        ' The completion handler is added before the click, so the last worker's end cannot be
        ' missed. The wait then also needs the button enabled again and a message starting with
        ' "Process", with 60 passed as the limit.
        AddHandler lastWorker.RunWorkerCompleted, Sub() finished = True
        start.PerformClick()
        Ui.WaitFor(Function() finished AndAlso start.Enabled AndAlso Ui.Messages.Any(Function(m) m.StartsWith("Process")), 60)
    End Sub

    <Fact>
    Public Sub ImportBringsInOutlookTasksAndASecondImportUpdatesThem()
        Dim app As New Outlook.Application()
        ' The three Outlook items cover a completed task, a weekly repeat, and a task with every
        ' field the import maps.
        Dim done As Outlook.TaskItem = app.CreateItem(Outlook.OlItemType.olTaskItem)
        done.Subject = "Pay rent"
        done.MarkComplete()
        done.Save()
        Dim gym As Outlook.TaskItem = app.CreateItem(Outlook.OlItemType.olTaskItem)
        gym.Subject = "Gym"
        gym.DueDate = Today
        With gym.GetRecurrencePattern()
            .RecurrenceType = DraroRel.recurtype.WeeklyOnWeekdays
            ' In Outlook's day flags, 2 is Monday and 8 is Wednesday, which the import must show
            ' as "Weekly on Mon,Wed".
            .DayOfWeekMask = 2 + 8
            .Interval = 1
        End With
        gym.Save()
        Dim report As Outlook.TaskItem = app.CreateItem(Outlook.OlItemType.olTaskItem)
        report.Subject = "Report"
        report.DueDate = Today.AddDays(2)
        report.Categories = "Work"
        ' Outlook importance 2 is high and is expected to arrive unchanged in Imprtnc.
        report.Importance = 2
        report.Body = "Figures for March"
        ' TotalWork is in minutes, so 90 must become 1.5 in DrtnHrs.
        report.TotalWork = 90
        report.ReminderSet = True
        report.ReminderTime = Today.AddDays(2).AddHours(9)
        report.Save()

        ' Each import starts the program afresh, runs the four-worker chain and closes the screen,
        ' so the second call repeats the whole path.
        Dim importOnce = Sub()
                             Ui.Run(Sub()
                                        StartMain()
                                        Forms.frmMain.tsbImportTasks.PerformClick()
                                        Dim import = Forms.frmImportTasks
                                        RunChain(import.btnImport, import.bwImportTasks4)
                                        import.Close()
                                    End Sub)
                         End Sub
        importOnce()
        Assert.Contains("Process is complete.", Ui.Messages)
        Dim tasks = New TasksTableAdapter().GetData()
        Assert.Equal(3, tasks.Count)
        Dim paid = tasks.First(Function(t) t.Ttl = "Pay rent")
        Assert.True(paid.Done)
        ' The completed task's DoneDate is expected to be today, the day MarkComplete ran.
        Assert.Equal(Today, paid.DoneDate)
        Dim weekly = tasks.First(Function(t) t.Ttl = "Gym")
        Assert.Equal("Weekly on Mon,Wed", weekly.DsplyRcrngPlan)
        Assert.Equal(Today, weekly.RcrngPlanDate)
        Dim work = tasks.First(Function(t) t.Ttl = "Report")
        Assert.Equal({"Work", "Figures for March", CStr(Today.AddDays(2)), CStr(Today.AddDays(2).AddHours(9))}, {work.Ctgry, work.Nts, CStr(work.PlanDate), CStr(work.RmdrTime)})
        Assert.Equal(2, work.Imprtnc)
        Assert.Equal(1.5D, work.DrtnHrs)
        Assert.True(work.Rmdr)

        ' After the rename, a second import must keep three tasks and update the row carrying the
        ' report's EntryID instead of adding one.
        report.Subject = "Quarterly report"
        report.Save()
        importOnce()
        tasks = New TasksTableAdapter().GetData()
        Assert.Equal(3, tasks.Count)
        Assert.Contains(tasks, Function(t) t.Ttl = "Quarterly report" AndAlso t.TaskIDOutlk = report.EntryID)
    End Sub

    <Fact>
    Public Sub ImportFromAnEmptyFolderSaysThereIsNothingToImport()
        Ui.Run(Sub()
                   StartMain()
                   Forms.frmMain.tsbImportTasks.PerformClick()
                   Dim import = Forms.frmImportTasks
                   import.btnImport.PerformClick()
                   ' The confirmation, then the chain's last word.
                   Ui.WaitFor(Function() import.btnImport.Enabled AndAlso Ui.Messages.Count = 2, 60)
                   import.Close()
               End Sub)
        Assert.Equal("There are no tasks in Outlook to import.", Ui.Messages.Last())
        ' With nothing in the folder, no task may be written.
        Assert.Equal(0, New TasksTableAdapter().GetData().Count)
    End Sub

    <Fact>
    Public Sub ExportWritesTheSelectedTasksAndASecondExportUpdatesThem()
        ' Of these four tasks, the export must send only the first three. The task planned 100
        ' days out stays out of Outlook.
        TestDb.AddTask("Paint fence", Sub(r)
                                          r.PlanDate = Today.AddDays(3)
                                          r.Imprtnc = 2
                                          r.Nts = "White"
                                          r.Ctgry = "Home"
                                          r.DrtnHrs = 2
                                          r.Rmdr = True
                                          r.RmdrTime = #1/1/2000 10:30:00 AM#
                                      End Sub)
        TestDb.AddTask("Swim", Sub(r)
                                   r.RcrngPlan = True
                                   r.RcrngPlanType = DraroRel.recurtype.WeeklyOnWeekdays
                                   r.RcrngPlanIntrvl = 1
                                   r.RcrngPlanMo = True
                                   r.RcrngPlanFr = True
                                   r.RcrngPlanStartDate = Today
                                   r.RcrngPlanDate = Today.AddDays(1)
                               End Sub)
        TestDb.AddTask("Filed taxes", Sub(r) r.Done = True)
        TestDb.AddTask("Next year", Sub(r) r.PlanDate = Today.AddDays(100))

        Dim linked As Integer
        Dim exportOnce = Sub()
                             Ui.Run(Sub()
                                        StartMain()
                                        Forms.frmMain.tsbExportTasks.PerformClick()
                                        Dim export = Forms.frmExportTasks
                                        RunChain(export.btnExport, export.bwExportTasks4)
                                        ' linked counts the rows holding an Outlook ID after the
                                        ' export, so all three exported tasks must be tied to
                                        ' their items.
                                        linked = New TasksTableAdapter().GetData().Where(Function(t) Not t.IsTaskIDOutlkNull).Count()
                                        export.Close()
                                    End Sub)
                         End Sub
        exportOnce()
        Assert.Contains("Process is complete.", Ui.Messages)
        Dim items = Folder()
        Assert.Equal({"Filed taxes", "Paint fence", "Swim"}, items.Select(Function(t) t.Subject).OrderBy(Function(t) t).ToArray())
        Dim fence = items.First(Function(t) t.Subject = "Paint fence")
        ' DrtnHrs 2 becomes TotalWork 120 minutes. The reminder's time of day, 10:30, is moved
        ' onto the plan date, giving that date plus 10.5 hours, so the stored 1 Jan 2000 date part
        ' is dropped.
        Assert.Equal({CStr(Today.AddDays(3)), "White", "Home", "2", "120", CStr(Today.AddDays(3).AddHours(10.5))}, {CStr(fence.DueDate), fence.Body, fence.Categories, CStr(fence.Importance), CStr(fence.TotalWork), CStr(fence.ReminderTime)})
        Assert.True(fence.ReminderSet)
        Dim swim = items.First(Function(t) t.Subject = "Swim")
        Assert.True(swim.IsRecurring)
        ' Monday and Friday ticks give 2 + 32 in Outlook's day flags.
        Assert.Equal(2 + 32, swim.GetRecurrencePattern().DayOfWeekMask)
        Assert.True(items.First(Function(t) t.Subject = "Filed taxes").Complete)
        Assert.Equal(3, linked)

        exportOnce()
        ' A second export must leave exactly three items, updating the linked items instead of
        ' adding copies.
        Assert.Equal(3, Folder().Count)
    End Sub

    <Fact>
    Public Sub ExportDeletesOutlookTasksOutsideTheListAndAddsARenamedTaskAgain()
        Dim app As New Outlook.Application()
        ' The errand exists only in Outlook. The report item is linked by EntryID to a task whose
        ' title has since changed.
        Dim errand As Outlook.TaskItem = app.CreateItem(Outlook.OlItemType.olTaskItem)
        errand.Subject = "Outlook-only errand"
        errand.Save()
        Dim report As Outlook.TaskItem = app.CreateItem(Outlook.OlItemType.olTaskItem)
        report.Subject = "Send weekly report"
        report.Save()
        TestDb.AddTask("Send weekly status report", Sub(r)
                                                        r.PlanDate = Today.AddDays(3)
                                                        r.TaskIDOutlk = report.EntryID
                                                    End Sub)
        Ui.Run(Sub()
                   StartMain()
                   Forms.frmMain.tsbExportTasks.PerformClick()
                   RunChain(Forms.frmExportTasks.btnExport, Forms.frmExportTasks.bwExportTasks4)
                   Forms.frmExportTasks.Close()
               End Sub)
        Dim item As Outlook.TaskItem = Assert.Single(Folder())
        Assert.Equal("Send weekly status report", item.Subject)
        ' Only one item is left, carrying the task's current title, and the task's stored Outlook
        ' ID must equal that item's EntryID.
        Assert.Equal(item.EntryID, New TasksTableAdapter().GetData().Single().TaskIDOutlk)
    End Sub
End Class
