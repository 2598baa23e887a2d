Imports System.IO
Imports DraroRel.TaskDBDataSetTableAdapters

''' <summary>
''' Gives a test its own copy of a new database (TaskDB.sdf, built from src/TaskDB.sql) by
''' pointing |DataDirectory| at a new folder, and adds tasks through the program's adapter.
''' </summary>
Public Class TestDb
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "DraroRelTests", Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Folder)
        File.Copy(Path.Combine(Path.GetDirectoryName(GetType(TestDb).Assembly.Location), "TaskDB.sdf"), Path.Combine(Folder, "TaskDB.sdf"))
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
    End Sub

    ''' <summary>Saves a new task with the title, after setup has set its other columns.</summary>
    Public Shared Function AddTask(ByVal title As String, Optional ByVal setup As Action(Of TaskDBDataSet.TasksRow) = Nothing) As Integer
        Dim table As New TaskDBDataSet.TasksDataTable()
        Dim row As TaskDBDataSet.TasksRow = table.NewTasksRow()
        row.Ttl = title
        If setup IsNot Nothing Then setup(row)
        table.AddTasksRow(row)
        Dim adapter As New TasksTableAdapter()
        adapter.Update(table)
        Return adapter.GetData().Max(Function(r) r.TaskID)
    End Function

    Public Shared Function Titles(ByVal table As DataTable) As String()
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Ttl"))).OrderBy(Function(t) t).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
