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

    ''' <summary>The titles a grid lists, from its column bound to Ttl, in order.</summary>
    Public Shared Function Titles(ByVal grid As DataGridView) As String()
        Dim title As DataGridViewColumn = grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "Ttl")
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(title.Index).Value)).OrderBy(Function(t) t).ToArray()
    End Function

    ''' <summary>Saves new task categories with the names.</summary>
    Public Shared Sub AddCategories(ByVal ParamArray names() As String)
        Dim table As New TaskDBDataSet.tblCategoriesTasksDataTable()
        For Each name As String In names
            table.AddtblCategoriesTasksRow(name)
        Next
        Call New tblCategoriesTasksTableAdapter().Update(table)
    End Sub

    ''' <summary>The saved category names, in order.</summary>
    Public Shared Function Categories() As String()
        Return New tblCategoriesTasksTableAdapter().GetData().Select(Function(c) c.Ctgry).OrderBy(Function(c) c).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
