' Replacement for SQL Server Compact (System.Data.SqlServerCe), which can't run here.
' It hands every command on to SQLite through Mono.Data.Sqlite: the .sdf named by the
' connection string is a SQLite file, dates are stored as Julian day numbers, and GETDATE,
' DATEPART, DATEADD and DATALENGTH are given SQL Server's meanings. Only the members the
' program calls are here.
Imports System.Data
Imports System.Data.Common
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeTransaction
    End Class

    Public Class SqlCeConnection
        Private _inner As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(SqlGetDate))
            SqliteFunction.RegisterFunction(GetType(SqlDatePart))
            SqliteFunction.RegisterFunction(GetType(SqlDateAdd))
            SqliteFunction.RegisterFunction(GetType(SqlDataLength))
        End Sub

        Public Property ConnectionString As String = ""

        Public ReadOnly Property State As ConnectionState
            Get
                If _inner Is Nothing Then Return ConnectionState.Closed
                Return _inner.State
            End Get
        End Property

        ''' <summary>
        ''' On an already open connection this opens a second SQLite connection in place of the
        ''' first. SQL Server Compact throws InvalidOperationException there.
        ''' </summary>
        Public Sub Open()
            _inner = New SqliteConnection("Data Source=" & DataFile() & ";DateTimeFormat=JulianDay")
            _inner.Open()
        End Sub

        Public Sub Close()
            If _inner IsNot Nothing Then _inner.Close()
            _inner = Nothing
        End Sub

        Friend ReadOnly Property Inner As SqliteConnection
            Get
                Return _inner
            End Get
        End Property

        ' The Data Source of the connection string, with |DataDirectory| resolved; the
        ' password and other keys are ignored.
        Private Function DataFile() As String
            For Each part As String In ConnectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    Dim dir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                    If String.IsNullOrEmpty(dir) Then dir = AppDomain.CurrentDomain.BaseDirectory
                    Dim file As String = pair(1).Trim().Replace("|DataDirectory|", dir & IO.Path.DirectorySeparatorChar)
                    Return IO.Path.GetFullPath(file.Replace("\"c, IO.Path.DirectorySeparatorChar))
                End If
            Next
            Throw New ArgumentException("The connection string names no Data Source.")
        End Function
    End Class

    Public Class SqlCeParameter
        ''' <summary>
        ''' Only the name, source column, source version and value are kept. The type, size,
        ''' direction, nullability, precision and scale are dropped, whereas the library's parameter
        ''' keeps and uses them.
        ''' </summary>
        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            Me.ParameterName = parameterName
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Property ParameterName As String
        Public Property SourceColumn As String
        Public Property SourceVersion As DataRowVersion
        Public Property Value As Object
    End Class

    Public Class SqlCeCommand
        Private Shared ReadOnly DatePartWord As New Regex("\b(DATEPART|DATEADD)\(\s*(\w+)\s*,", RegexOptions.IgnoreCase)

        Public Property Connection As SqlCeConnection
        Public Property CommandText As String
        ''' <summary>
        ''' CommandType and Transaction are stored but ToSqlite reads neither, so every command runs
        ''' as plain text outside any transaction. In SQL Server Compact, a command joins its
        ''' transaction and is committed or rolled back with it.
        ''' </summary>
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Transaction As SqlCeTransaction
        Public ReadOnly Property Parameters As New List(Of SqlCeParameter)

        Public Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Friend Function ExecuteReader() As SqliteDataReader
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteReader()
            End Using
        End Function

        ' The date-part words, which SQLite would read as column names, become strings.
        Private Function ToSqlite() As SqliteCommand
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command's connection is not open.")
            End If
            Dim cmd As SqliteCommand = Connection.Inner.CreateCommand()
            cmd.CommandText = DatePartWord.Replace(CommandText, "$1('$2',")
            For Each p As SqlCeParameter In Parameters
                Dim value As Object = p.Value
                If value Is Nothing Then value = DBNull.Value
                cmd.Parameters.Add(New SqliteParameter(p.ParameterName, value))
            Next
            Return cmd
        End Function
    End Class

    Public Class SqlCeDataAdapter
        Public Property SelectCommand As SqlCeCommand
        Public Property InsertCommand As SqlCeCommand
        Public Property UpdateCommand As SqlCeCommand
        Public Property DeleteCommand As SqlCeCommand
        Public ReadOnly Property TableMappings As New DataTableMappingCollection()

        ' Loads the rows of the select command into the table, each value converted to its
        ' column's type (a computed date comes back from SQLite as a Julian day number);
        ' rows with the key of a loaded row replace it. Each row is accepted, as in .NET.
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim count As Integer = 0
            Dim cn As SqlCeConnection = SelectCommand.Connection
            Dim wasClosed As Boolean = cn.State <> ConnectionState.Open
            If wasClosed Then cn.Open()
            Try
                Using reader As SqliteDataReader = SelectCommand.ExecuteReader()
                    Dim columns(reader.FieldCount - 1) As DataColumn
                    For i As Integer = 0 To reader.FieldCount - 1
                        Dim name As String = ColumnName(reader.GetName(i))
                        columns(i) = dataTable.Columns(name)
                        If columns(i) Is Nothing Then columns(i) = dataTable.Columns.Add(name, reader.GetFieldType(i))
                    Next
                    Do While reader.Read()
                        Dim values(dataTable.Columns.Count - 1) As Object
                        For i As Integer = 0 To columns.Length - 1
                            values(columns(i).Ordinal) = ToColumnType(reader.GetValue(i), columns(i).DataType)
                        Next
                        dataTable.LoadDataRow(values, True)
                        count += 1
                    Loop
                End Using
            Finally
                If wasClosed Then cn.Close()
            End Try
            Return count
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Update(dataTable.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted))
        End Function

        ''' <summary>
        ''' Here srcTable is taken as the DataSet's own table name. The .NET adapter reads it as a
        ''' source table name and maps it to a DataSet table through TableMappings.
        ''' </summary>
        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Update(dataSet.Tables(srcTable))
        End Function

        ' Runs the insert, update or delete command for each changed row, with parameter
        ' values from the row, and accepts the row; a change that reaches no record throws.
        ' The connections opened here stay open for all the rows and are closed at the end.
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            Dim count As Integer = 0
            Dim opened As New List(Of SqlCeConnection)
            Try
                For Each row As DataRow In dataRows
                    Dim cmd As SqlCeCommand
                    Select Case row.RowState
                        Case DataRowState.Added : cmd = InsertCommand
                        Case DataRowState.Modified : cmd = UpdateCommand
                        Case DataRowState.Deleted : cmd = DeleteCommand
                        Case Else : Continue For
                    End Select
                    For Each p As SqlCeParameter In cmd.Parameters
                        If Not String.IsNullOrEmpty(p.SourceColumn) Then
                            Dim version As DataRowVersion = If(row.RowState = DataRowState.Deleted, DataRowVersion.Original, p.SourceVersion)
                            p.Value = row(ColumnName(p.SourceColumn), version)
                        End If
                    Next
                    If cmd.Connection.State <> ConnectionState.Open Then
                        cmd.Connection.Open()
                        opened.Add(cmd.Connection)
                    End If
                    If cmd.ExecuteNonQuery() = 0 Then
                        Throw New DBConcurrencyException("Concurrency violation: the command affected 0 of the expected 1 records.", Nothing, New DataRow() {row})
                    End If
                    If row.RowState = DataRowState.Added Then RefreshIdentity(row, cmd.Connection)
                    row.AcceptChanges()
                    count += 1
                Next
            Finally
                For Each cn As SqlCeConnection In opened
                    cn.Close()
                Next
            End Try
            Return count
        End Function

        ' An inserted row takes the key the database gave it in place of its temporary one.
        Private Shared Sub RefreshIdentity(ByVal row As DataRow, ByVal cn As SqlCeConnection)
            For Each col As DataColumn In row.Table.Columns
                If col.AutoIncrement Then
                    Using cmd As SqliteCommand = cn.Inner.CreateCommand()
                        cmd.CommandText = "SELECT last_insert_rowid()"
                        Dim wasReadOnly As Boolean = col.ReadOnly
                        col.ReadOnly = False
                        row(col) = Convert.ChangeType(cmd.ExecuteScalar(), col.DataType, CultureInfo.InvariantCulture)
                        col.ReadOnly = wasReadOnly
                    End Using
                End If
            Next
        End Sub

        Private Function ColumnName(ByVal sourceColumn As String) As String
            Dim i As Integer = TableMappings.IndexOf("Table")
            If i >= 0 AndAlso TableMappings(i).ColumnMappings.Contains(sourceColumn) Then
                Return TableMappings(i).ColumnMappings(sourceColumn).DataSetColumn
            End If
            Return sourceColumn
        End Function

        Private Shared Function ToColumnType(ByVal value As Object, ByVal type As Type) As Object
            If value Is DBNull.Value OrElse value.GetType() Is type Then Return value
            If type Is GetType(Date) AndAlso TypeOf value Is Double Then Return Julian.ToDate(CDbl(value))
            Return Convert.ChangeType(value, type, CultureInfo.InvariantCulture)
        End Function
    End Class

    Friend Module Julian
        Private Const OADateOffset As Double = 2415018.5

        Public Function ToDate(ByVal day As Double) As Date
            Return Date.FromOADate(day - OADateOffset)
        End Function

        Public Function FromDate(ByVal value As Date) As Double
            Return value.ToOADate() + OADateOffset
        End Function

        Public Function ArgDate(ByVal value As Object) As Date
            If TypeOf value Is String Then Return Date.Parse(CStr(value), CultureInfo.InvariantCulture)
            Return ToDate(Convert.ToDouble(value, CultureInfo.InvariantCulture))
        End Function
    End Module

    ' GETDATE(): the local date and time now.
    <SqliteFunction(Name:="GETDATE", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Friend Class SqlGetDate
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return Julian.FromDate(Date.Now)
        End Function
    End Class

    ' DATEPART(dw, x): the weekday, Sunday = 1; DATEPART(d, x): the day of the month.
    <SqliteFunction(Name:="DATEPART", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class SqlDatePart
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(1) Is DBNull.Value Then Return DBNull.Value
            Dim value As Date = Julian.ArgDate(args(1))
            ' Only dw and d are known here, and other date parts throw NotSupportedException. SQL
            ' Server Compact accepts them, such as year or month.
            Select Case CStr(args(0)).ToLowerInvariant()
                Case "dw" : Return CLng(value.DayOfWeek) + 1
                Case "d" : Return CLng(value.Day)
            End Select
            Throw New NotSupportedException("DATEPART " & CStr(args(0)))
        End Function
    End Class

    ' DATEADD(month, n, x): n months later, on the month's last day where x's day is past it.
    <SqliteFunction(Name:="DATEADD", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class SqlDateAdd
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(1) Is DBNull.Value OrElse args(2) Is DBNull.Value Then Return DBNull.Value
            Dim value As Date = Julian.ArgDate(args(2))
            Dim n As Integer = Convert.ToInt32(args(1), CultureInfo.InvariantCulture)
            ' Only month is known here, and other date parts throw. SQL Server Compact also adds
            ' days, years and other parts.
            If CStr(args(0)).ToLowerInvariant() <> "month" Then Throw New NotSupportedException("DATEADD " & CStr(args(0)))
            Return Julian.FromDate(value.AddMonths(n))
        End Function
    End Class

    ' DATALENGTH(x): the bytes of a Unicode text, two a character.
    <SqliteFunction(Name:="DATALENGTH", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class SqlDataLength
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(0) Is DBNull.Value Then Return DBNull.Value
            ' A number or other non-text value is measured as its text here, two bytes a
            ' character. SQL Server Compact gives the storage size of its type instead, such as 4
            ' for an int.
            Return CLng(Convert.ToString(args(0), CultureInfo.InvariantCulture).Length * 2)
        End Function
    End Class

End Namespace
