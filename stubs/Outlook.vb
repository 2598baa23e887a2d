' Stand-in for Microsoft Outlook (Microsoft.Office.Interop.Outlook), which can't run here.
' Its Tasks folder is a file: the path in the environment variable DRAROREL_OUTLOOK_TASKS, or
' OutlookTasks.xml in the user's application data folder when that is unset. A saved task gets
' an EntryID that stays; #1/1/4501# is "no date", as in Outlook. CreateObject("Outlook.Application")
' makes the same Application. Only the types and members the program uses are here.
Imports System.Data
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Namespace Microsoft.Office.Interop.Outlook

    Public Enum OlDefaultFolders
        olFolderTasks = 13
    End Enum

    Public Enum OlItemType
        olTaskItem = 3
    End Enum

    <ProgId("Outlook.Application")>
    Public Class Application
        ''' <summary>
        ''' The type argument is ignored here, whereas Outlook supports only "MAPI" as a namespace
        ''' type.
        ''' </summary>
        Public Function GetNamespace(ByVal type As String) As [NameSpace]
            Return New [NameSpace]()
        End Function

        ''' <summary>
        ''' A new Explorer is always returned. Outlook returns Nothing when no explorer window is
        ''' open.
        ''' </summary>
        Public Function ActiveExplorer() As Explorer
            Return New Explorer()
        End Function

        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        ''' <summary>
        ''' The item type is ignored and a TaskItem always comes back, whereas Outlook creates an
        ''' item of the type asked for.
        ''' </summary>
        Public Function CreateItem(ByVal itemType As OlItemType) As Object
            Return New TaskItem()
        End Function
    End Class

    Public Class Explorer
        Public ReadOnly Property Session As New [NameSpace]()
    End Class

    Public Class [NameSpace]
        ''' <summary>
        ''' The folder type is ignored and the tasks file always backs the folder, whereas Outlook
        ''' returns the folder asked for.
        ''' </summary>
        Public Function GetDefaultFolder(ByVal folderType As OlDefaultFolders) As MAPIFolder
            Return New MAPIFolder()
        End Function
    End Class

    Public Class MAPIFolder
        ''' <summary>
        ''' The tasks are read from the file once, when the folder object is made, so tasks saved or
        ''' deleted later do not show in this Items. Outlook's Items follow the folder.
        ''' </summary>
        Public ReadOnly Property Items As New Items(TaskStore.Load())
    End Class

    Public Class Items
        Implements IEnumerable

        Private ReadOnly _tasks As List(Of TaskItem)

        Friend Sub New(ByVal tasks As List(Of TaskItem))
            _tasks = tasks
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _tasks.Count
            End Get
        End Property

        ' Items are numbered from 1.
        Default Public ReadOnly Property Item(ByVal index As Object) As Object
            Get
                Return _tasks(CInt(index) - 1)
            End Get
        End Property

        ' A filter of the form [Subject]="text", quotes in the text doubled.
        Public Function Restrict(ByVal filter As String) As Items
            ' Only this one filter form is understood and any other throws. Outlook takes its full
            ' filter syntax.
            Dim m As Match = Regex.Match(filter, "^\[Subject\]\s*=\s*""(.*)""$")
            If Not m.Success Then Throw New ArgumentException("Unsupported filter: " & filter)
            Dim subject As String = m.Groups(1).Value.Replace("""""", """")
            Return New Items(_tasks.FindAll(Function(t) String.Compare(t.Subject, subject, True) = 0))
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _tasks.GetEnumerator()
        End Function
    End Class

    Public Class TaskItem
        Friend Shared ReadOnly NoDate As Date = #1/1/4501#

        ' The item's fields by name, as the folder file keeps them.
        Friend ReadOnly Values As New Dictionary(Of String, Object) From {
            {"EntryID", ""}, {"CreationTime", NoDate}, {"LastModificationTime", NoDate},
            {"Subject", ""}, {"Body", ""}, {"Categories", ""}, {"Importance", 1}, {"TotalWork", 0},
            {"DueDate", NoDate}, {"ReminderSet", False}, {"ReminderTime", NoDate},
            {"DateCompleted", NoDate}, {"Complete", False}, {"IsRecurring", False},
            {"RecurrenceType", 1}, {"DayOfWeekMask", 0}, {"DayOfMonth", 0}, {"MonthOfYear", 0},
            {"Interval", 1}, {"PatternStartDate", NoDate}, {"PatternEndDate", NoDate}}

        Public Property Saved As Boolean = True

        Friend Sub SetValue(ByVal name As String, ByVal value As Object)
            Values(name) = Convert.ChangeType(value, Values(name).GetType())
            Saved = False
        End Sub

        Public ReadOnly Property EntryID As String
            Get
                Return Values("EntryID")
            End Get
        End Property

        Public ReadOnly Property CreationTime As Date
            Get
                Return Values("CreationTime")
            End Get
        End Property

        Public ReadOnly Property LastModificationTime As Date
            Get
                Return Values("LastModificationTime")
            End Get
        End Property

        Public Property Subject As String
            Get
                Return Values("Subject")
            End Get
            Set(ByVal value As String)
                SetValue("Subject", value)
            End Set
        End Property

        Public Property Body As String
            Get
                Return Values("Body")
            End Get
            Set(ByVal value As String)
                SetValue("Body", value)
            End Set
        End Property

        Public Property Categories As String
            Get
                Return Values("Categories")
            End Get
            Set(ByVal value As String)
                SetValue("Categories", value)
            End Set
        End Property

        Public Property Importance As Integer
            Get
                Return Values("Importance")
            End Get
            Set(ByVal value As Integer)
                SetValue("Importance", value)
            End Set
        End Property

        ' Minutes of work.
        Public Property TotalWork As Integer
            Get
                Return Values("TotalWork")
            End Get
            Set(ByVal value As Integer)
                SetValue("TotalWork", value)
            End Set
        End Property

        Public Property DueDate As Date
            Get
                Return Values("DueDate")
            End Get
            Set(ByVal value As Date)
                SetValue("DueDate", value)
            End Set
        End Property

        Public Property ReminderSet As Boolean
            Get
                Return Values("ReminderSet")
            End Get
            Set(ByVal value As Boolean)
                SetValue("ReminderSet", value)
            End Set
        End Property

        Public Property ReminderTime As Date
            Get
                Return Values("ReminderTime")
            End Get
            Set(ByVal value As Date)
                SetValue("ReminderTime", value)
            End Set
        End Property

        Public Property DateCompleted As Date
            Get
                Return Values("DateCompleted")
            End Get
            Set(ByVal value As Date)
                SetValue("DateCompleted", value)
            End Set
        End Property

        ' Completing a task dates it today; reopening it clears the date.
        Public Property Complete As Boolean
            Get
                Return Values("Complete")
            End Get
            Set(ByVal value As Boolean)
                SetValue("Complete", value)
                SetValue("DateCompleted", If(value, Date.Today, NoDate))
            End Set
        End Property

        Public Sub MarkComplete()
            Complete = True
        End Sub

        Public ReadOnly Property IsRecurring As Boolean
            Get
                Return Values("IsRecurring")
            End Get
        End Property

        ' Makes the task recurring, weekly from its due date (or today) until it is changed.
        Public Function GetRecurrencePattern() As RecurrencePattern
            If Not IsRecurring Then
                Dim start As Date = If(DueDate = NoDate, Date.Today, DueDate)
                SetValue("IsRecurring", True)
                SetValue("RecurrenceType", 1)
                SetValue("DayOfWeekMask", 1 << start.DayOfWeek)
                SetValue("DayOfMonth", start.Day)
                SetValue("MonthOfYear", start.Month)
                SetValue("Interval", 1)
                SetValue("PatternStartDate", start)
                SetValue("PatternEndDate", NoDate)
            End If
            Return New RecurrencePattern(Me)
        End Function

        Public Sub ClearRecurrencePattern()
            SetValue("IsRecurring", False)
        End Sub

        ' Writes the task into the folder file; a new task gets its EntryID and creation time.
        Public Sub Save()
            If EntryID = "" Then
                Values("EntryID") = Guid.NewGuid().ToString("N").ToUpperInvariant()
                Values("CreationTime") = Date.Now
            End If
            Values("LastModificationTime") = Date.Now
            TaskStore.Save(Me)
            Saved = True
        End Sub

        ' Takes the task out of the folder file.
        Public Sub Delete()
            TaskStore.Delete(Me)
        End Sub
    End Class

    Public Class RecurrencePattern
        Private ReadOnly _task As TaskItem

        Friend Sub New(ByVal task As TaskItem)
            _task = task
        End Sub

        Public Property RecurrenceType As Integer
            Get
                Return _task.Values("RecurrenceType")
            End Get
            Set(ByVal value As Integer)
                _task.SetValue("RecurrenceType", value)
            End Set
        End Property

        ' Weekdays as bits: Sunday 1, Monday 2, ... Saturday 64.
        Public Property DayOfWeekMask As Integer
            Get
                Return _task.Values("DayOfWeekMask")
            End Get
            Set(ByVal value As Integer)
                _task.SetValue("DayOfWeekMask", value)
            End Set
        End Property

        Public Property DayOfMonth As Integer
            Get
                Return _task.Values("DayOfMonth")
            End Get
            Set(ByVal value As Integer)
                _task.SetValue("DayOfMonth", value)
            End Set
        End Property

        Public Property MonthOfYear As Integer
            Get
                Return _task.Values("MonthOfYear")
            End Get
            Set(ByVal value As Integer)
                _task.SetValue("MonthOfYear", value)
            End Set
        End Property

        Public Property Interval As Integer
            Get
                Return _task.Values("Interval")
            End Get
            Set(ByVal value As Integer)
                _task.SetValue("Interval", value)
            End Set
        End Property

        Public Property PatternStartDate As Date
            Get
                Return _task.Values("PatternStartDate")
            End Get
            Set(ByVal value As Date)
                _task.SetValue("PatternStartDate", value)
            End Set
        End Property

        Public Property PatternEndDate As Date
            Get
                Return _task.Values("PatternEndDate")
            End Get
            Set(ByVal value As Date)
                _task.SetValue("PatternEndDate", value)
            End Set
        End Property
    End Class

    ' The folder file: a table with a row a task and a column a field.
    Friend Module TaskStore
        Private Function FilePath() As String
            Dim path As String = Environment.GetEnvironmentVariable("DRAROREL_OUTLOOK_TASKS")
            If String.IsNullOrEmpty(path) Then
                path = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "DraroRel", "OutlookTasks.xml")
            End If
            Return path
        End Function

        Private Function Table() As DataTable
            Dim dt As New DataTable("Task")
            For Each field As KeyValuePair(Of String, Object) In New TaskItem().Values
                dt.Columns.Add(field.Key, field.Value.GetType())
            Next
            If File.Exists(FilePath()) Then dt.ReadXml(FilePath())
            Return dt
        End Function

        Public Function Load() As List(Of TaskItem)
            Dim tasks As New List(Of TaskItem)
            For Each row As DataRow In Table().Rows
                Dim task As New TaskItem()
                For Each col As DataColumn In row.Table.Columns
                    task.Values(col.ColumnName) = row(col)
                Next
                tasks.Add(task)
            Next
            Return tasks
        End Function

        Public Sub Save(ByVal task As TaskItem)
            Dim dt As DataTable = Table()
            Dim rows() As DataRow = dt.Select("EntryID='" & task.EntryID & "'")
            Dim row As DataRow = If(rows.Length > 0, rows(0), dt.Rows.Add())
            For Each field As KeyValuePair(Of String, Object) In task.Values
                row(field.Key) = field.Value
            Next
            Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(FilePath())))
            dt.WriteXml(FilePath(), XmlWriteMode.WriteSchema)
        End Sub

        Public Sub Delete(ByVal task As TaskItem)
            Dim dt As DataTable = Table()
            For Each row As DataRow In dt.Select("EntryID='" & task.EntryID & "'")
                dt.Rows.Remove(row)
            Next
            dt.WriteXml(FilePath(), XmlWriteMode.WriteSchema)
        End Sub
    End Module

End Namespace
