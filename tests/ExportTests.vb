Imports System.IO

Public Class ExportTests
    Inherits ProgramTest

    ''' <summary>
    ''' The CSV folder sits under the test database folder. The constructor passes it to the program
    ''' through DRAROREL_EXCEL_DIR before any test starts the program.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Db.Folder, "excel")

    Public Sub New()
        Environment.SetEnvironmentVariable("DRAROREL_EXCEL_DIR", folder)
    End Sub

    ''' <summary>
    ''' Runs the chosen context-menu item on Work on tasks and returns the lines of the CSV in the
    ''' folder with the latest write time. A rowIndex of -1 leaves the grid selection as it is.
    ''' </summary>
    Private Function ExportedLines(ByVal item As Func(Of DraroRel.frmWorkOnTasks, ToolStripItem), Optional ByVal rowIndex As Integer = -1) As String()
        Ui.Run(Sub()
                   StartMain()
                   Forms.frmMain.msiWorkOnTasks.PerformClick()
                   Dim work = Forms.frmWorkOnTasks
                   If rowIndex >= 0 Then SelectRow(work.dgvTasks, rowIndex)
                   ClickItem(item(work))
               End Sub)
        Return File.ReadAllLines(Directory.GetFiles(folder, "*.csv").OrderBy(Function(f) File.GetLastWriteTime(f)).Last())
    End Function

    <Fact>
    Public Sub EntireListWritesHeadersAndEveryRowAsShown()
        TestDb.AddTask("Buy milk", Sub(r)
                                       r.PlanDate = #12/1/2026#
                                       r.Ctgry = "Errands"
                                   End Sub)
        TestDb.AddTask("Call Ann", Sub(r) r.PlanDate = #12/2/2026#)
        Dim lines = ExportedLines(Function(w) w.csiTaskExcelList)
        ' One header line plus one line per task: 2 tasks give 3 lines.
        Assert.Equal(3, lines.Length)
        Assert.StartsWith("In Progress,Done,Title,", lines(0))
        Assert.Contains(lines, Function(l) l.Contains("Buy milk") AndAlso l.Contains("Errands") AndAlso l.Contains(CStr(#12/1/2026#)))
        Assert.Contains(lines, Function(l) l.Contains("Call Ann"))
    End Sub

    <Fact>
    Public Sub SelectedRowsKeepTheirGridPositions()
        For Each title In {"One", "Two", "Three"}
            TestDb.AddTask(title, Sub(r) r.PlanDate = Today)
        Next
        ' Row index 2 selects the third of the three tasks.
        Dim lines = ExportedLines(Function(w) w.csiTaskExcelRows, 2)
        Assert.Equal(4, lines.Length)
        Assert.Matches("^,*$", lines(1))
        Assert.Matches("^,*$", lines(2))
        Assert.Contains("Two", lines(3))
    End Sub
End Class
