Imports System.Drawing.Printing

Public Class PrintTests
    Inherits ProgramTest

    ''' <summary>Prints the report to page images, as the preview does.</summary>
    Private Shared Function Pages(ByVal report As DraroRel.TabularReport) As PreviewPageInfo()
        ' A PreviewPrintController draws each page to an image instead of sending it to a printer.
        ' GetPreviewPageInfo returns one entry per page printed.
        Dim controller As New PreviewPrintController()
        report.PrintController = controller
        report.Print()
        Return controller.GetPreviewPageInfo()
    End Function

    ''' <summary>Starts the program on Work on tasks and builds its list's report.</summary>
    Private Shared Function WorkOnReport() As DraroRel.TabularReport
        StartMain()
        Forms.frmMain.msiWorkOnTasks.PerformClick()
        Dim work = Forms.frmWorkOnTasks
        ' The list report is built from the grid and its adapter, then read off the print preview
        ' form.
        DraroRel.mdlTasks.PrePrintListTasks(work.dgvTasks, work.TasksTableAdapter, work.Text)
        Return Forms.frmPrintPreview.TabularReport1
    End Function

    ''' <summary>A report row's cells as the report prints them.</summary>
    Private Shared Function Cells(ByVal report As DraroRel.TabularReport, ByVal row As Integer) As String()
        ' The column list is read by reflection from the report's non-public _columns field.
        ' Applying each column's FormatValue to the row's field gives the cell text as printed.
        Dim columns = CType(GetType(DraroRel.TabularReport).GetField("_columns", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(report), List(Of DraroRel.ColumnInformation))
        Return columns.Select(Function(c) c.FormatValue(report.DataTable.Rows(row)(c.Field))).ToArray()
    End Function

    <Fact>
    Public Sub TaskListPrintsTheGridsTasksOverAsManyPagesAsTheyNeed()
        For i As Integer = 1 To 70
            TestDb.AddTask("Task " & i.ToString("00"), Sub(r) r.PlanDate = #12/1/2026#)
        Next
        Ui.Run(Sub()
                   Dim report = WorkOnReport()
                   Assert.Equal(70, report.DataTable.Rows.Count)
                   ' The first row prints the 1 Dec 2026 plan date as "Tue 12/1/2026", with "-" in
                   ' the other columns.
                   Assert.Equal({"-", "Task 01", "Tue 12/1/2026", "-", "-"}, Cells(report, 0))
                   ' 70 rows are expected to fill exactly two pages.
                   Assert.Equal(2, Pages(report).Length)
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintWhileThePreviewIsOpenGoesToThePrinter()
        TestDb.AddTask("Pay rent", Sub(r) r.PlanDate = Today)
        Dim previewOnly As Boolean = True
        Ui.Run(Sub()
                   StartMain()
                   Forms.frmMain.msiWorkOnTasks.PerformClick()
                   Dim work = Forms.frmWorkOnTasks
                   ClickItem(work.csiTaskPreview)
                   Dim report = Forms.frmPrintPreview.TabularReport1
                   ' Print is clicked only once the preview's controller is in place. The handler
                   ' then records whether the page printed by Print still went through a preview
                   ' controller.
                   Ui.WaitFor(Function() report.PrintController.IsPreview)
                   AddHandler report.PrintPage, Sub() previewOnly = report.PrintController.IsPreview
                   ClickItem(work.csiTaskPrint)
               End Sub)
        Assert.False(previewOnly)
    End Sub

    <Fact>
    Public Sub TheHeaderRuleLeavesTheFirstRowClear()
        TestDb.AddTask("Prune the roses", Sub(r) r.PlanDate = Today)
        Dim page As Bitmap = Nothing
        Ui.Run(Sub() page = New Bitmap(Pages(WorkOnReport())(0).Image))
        ' The rule is the first line dark across most of the page; the row's text starts below it.
        Dim dark = Function(y As Integer) Enumerable.Range(0, page.Width).Count(Function(x) page.GetPixel(x, y).GetBrightness() < 0.5)
        ' The rule is the first pixel row that is dark across more than half the page width.
        Dim rule = Enumerable.Range(0, page.Height).First(Function(y) dark(y) > page.Width / 2)
        ' Pixel rows two and three below the rule must hold no dark pixels at all.
        Assert.Equal(0, dark(rule + 2) + dark(rule + 3))
    End Sub
End Class
