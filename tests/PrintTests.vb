Imports System.Drawing.Printing

Public Class PrintTests
    Inherits ProgramTest

    ''' <summary>Prints the report to page images, as the preview does.</summary>
    Private Shared Function PageCount(ByVal report As DraroRel.TabularReport) As Integer
        Dim controller As New PreviewPrintController()
        report.PrintController = controller
        report.Print()
        Return controller.GetPreviewPageInfo().Length
    End Function

    ''' <summary>A report row's cells as the report prints them.</summary>
    Private Shared Function Cells(ByVal report As DraroRel.TabularReport, ByVal row As Integer) As String()
        Dim columns = CType(GetType(DraroRel.TabularReport).GetField("_columns", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(report), List(Of DraroRel.ColumnInformation))
        Return columns.Select(Function(c) c.FormatValue(report.DataTable.Rows(row)(c.Field))).ToArray()
    End Function

    <Fact>
    Public Sub TaskListPrintsTheGridsTasksOverAsManyPagesAsTheyNeed()
        For i As Integer = 1 To 70
            TestDb.AddTask("Task " & i.ToString("00"), Sub(r) r.PlanDate = #12/1/2026#)
        Next
        Ui.Run(Sub()
                   StartMain()
                   Forms.frmMain.msiWorkOnTasks.PerformClick()
                   Dim work = Forms.frmWorkOnTasks
                   DraroRel.mdlTasks.PrePrintListTasks(work.dgvTasks, work.TasksTableAdapter, work.Text)
                   Dim report = Forms.frmPrintPreview.TabularReport1
                   Assert.Equal(70, report.DataTable.Rows.Count)
                   Assert.Equal({"-", "Task 01", "Tue 12/1/2026", "-", "-"}, Cells(report, 0))
                   Assert.Equal(2, PageCount(report))
               End Sub)
    End Sub
End Class
