Option Strict Off
Option Explicit On

Partial Public Class TaskDBDataSet
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TasksCategoriesDataTable
        Inherits Global.System.Data.TypedTableBase(Of TasksCategoriesRow)

        Private columnCtgry As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TasksCategories"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CtgryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtgry
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As TasksCategoriesRow
            Get
                Return CType(Me.Rows(index),TasksCategoriesRow)
            End Get
        End Property
        
        Public Event TasksCategoriesRowChanging As TasksCategoriesRowChangeEventHandler
        
        Public Event TasksCategoriesRowChanged As TasksCategoriesRowChangeEventHandler
        
        Public Event TasksCategoriesRowDeleting As TasksCategoriesRowChangeEventHandler
        
        Public Event TasksCategoriesRowDeleted As TasksCategoriesRowChangeEventHandler
        
        Public Overloads Sub AddTasksCategoriesRow(ByVal row As TasksCategoriesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TasksCategoriesDataTable = CType(MyBase.Clone,TasksCategoriesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TasksCategoriesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCtgry = MyBase.Columns("Ctgry")
        End Sub

        Private Sub InitClass()
            Me.columnCtgry = New Global.System.Data.DataColumn("Ctgry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtgry)
            Me.columnCtgry.MaxLength = 50
        End Sub

        Public Function NewTasksCategoriesRow() As TasksCategoriesRow
            Return CType(Me.NewRow,TasksCategoriesRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TasksCategoriesRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TasksCategoriesRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TasksCategoriesRowChanged(Me, New TasksCategoriesRowChangeEvent(CType(e.Row,TasksCategoriesRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TasksCategoriesRowChanging(Me, New TasksCategoriesRowChangeEvent(CType(e.Row,TasksCategoriesRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TasksCategoriesRowDeleted(Me, New TasksCategoriesRowChangeEvent(CType(e.Row,TasksCategoriesRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TasksCategoriesRowDeleting(Me, New TasksCategoriesRowChangeEvent(CType(e.Row,TasksCategoriesRow), e.Action))
        End Sub
        
        Public Sub RemoveTasksCategoriesRow(ByVal row As TasksCategoriesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TasksTitlesDataTable
        Inherits Global.System.Data.TypedTableBase(Of TasksTitlesRow)

        Private columnTtl As Global.System.Data.DataColumn

        Private columnTaskCnt As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TasksTitles"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TtlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTtl
            End Get
        End Property

        Public ReadOnly Property TaskCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskCnt
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As TasksTitlesRow
            Get
                Return CType(Me.Rows(index),TasksTitlesRow)
            End Get
        End Property
        
        Public Event TasksTitlesRowChanging As TasksTitlesRowChangeEventHandler
        
        Public Event TasksTitlesRowChanged As TasksTitlesRowChangeEventHandler
        
        Public Event TasksTitlesRowDeleting As TasksTitlesRowChangeEventHandler
        
        Public Event TasksTitlesRowDeleted As TasksTitlesRowChangeEventHandler
        
        Public Overloads Sub AddTasksTitlesRow(ByVal row As TasksTitlesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TasksTitlesDataTable = CType(MyBase.Clone,TasksTitlesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TasksTitlesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTtl = MyBase.Columns("Ttl")
            Me.columnTaskCnt = MyBase.Columns("TaskCnt")
        End Sub

        Private Sub InitClass()
            Me.columnTtl = New Global.System.Data.DataColumn("Ttl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtl)
            Me.columnTaskCnt = New Global.System.Data.DataColumn("TaskCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskCnt)
            Me.columnTtl.MaxLength = 150
        End Sub

        Public Function NewTasksTitlesRow() As TasksTitlesRow
            Return CType(Me.NewRow,TasksTitlesRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TasksTitlesRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TasksTitlesRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TasksTitlesRowChanged(Me, New TasksTitlesRowChangeEvent(CType(e.Row,TasksTitlesRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TasksTitlesRowChanging(Me, New TasksTitlesRowChangeEvent(CType(e.Row,TasksTitlesRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TasksTitlesRowDeleted(Me, New TasksTitlesRowChangeEvent(CType(e.Row,TasksTitlesRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TasksTitlesRowDeleting(Me, New TasksTitlesRowChangeEvent(CType(e.Row,TasksTitlesRow), e.Action))
        End Sub
        
        Public Sub RemoveTasksTitlesRow(ByVal row As TasksTitlesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblNumbersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNumbersRow)

        Private columnNum As Global.System.Data.DataColumn

        Private columnFtrDate As Global.System.Data.DataColumn

        Private columnDsplyFtrDate As Global.System.Data.DataColumn

        Private columnDrtnHrs As Global.System.Data.DataColumn

        Private columnDsplyLngDrtnHrs As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblNumbers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum
            End Get
        End Property

        Public ReadOnly Property FtrDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFtrDate
            End Get
        End Property

        Public ReadOnly Property DsplyFtrDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDsplyFtrDate
            End Get
        End Property

        Public ReadOnly Property DrtnHrsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrtnHrs
            End Get
        End Property

        Public ReadOnly Property DsplyLngDrtnHrsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDsplyLngDrtnHrs
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNumbersRow
            Get
                Return CType(Me.Rows(index),tblNumbersRow)
            End Get
        End Property
        
        Public Event tblNumbersRowChanging As tblNumbersRowChangeEventHandler
        
        Public Event tblNumbersRowChanged As tblNumbersRowChangeEventHandler
        
        Public Event tblNumbersRowDeleting As tblNumbersRowChangeEventHandler
        
        Public Event tblNumbersRowDeleted As tblNumbersRowChangeEventHandler
        
        Public Overloads Sub AddtblNumbersRow(ByVal row As tblNumbersRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNumbersDataTable = CType(MyBase.Clone,tblNumbersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNumbersDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNum = MyBase.Columns("Num")
            Me.columnFtrDate = MyBase.Columns("FtrDate")
            Me.columnDsplyFtrDate = MyBase.Columns("DsplyFtrDate")
            Me.columnDrtnHrs = MyBase.Columns("DrtnHrs")
            Me.columnDsplyLngDrtnHrs = MyBase.Columns("DsplyLngDrtnHrs")
        End Sub

        Private Sub InitClass()
            Me.columnNum = New Global.System.Data.DataColumn("Num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum)
            Me.columnFtrDate = New Global.System.Data.DataColumn("FtrDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFtrDate)
            Me.columnDsplyFtrDate = New Global.System.Data.DataColumn("DsplyFtrDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDsplyFtrDate)
            Me.columnDrtnHrs = New Global.System.Data.DataColumn("DrtnHrs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrtnHrs)
            Me.columnDsplyLngDrtnHrs = New Global.System.Data.DataColumn("DsplyLngDrtnHrs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDsplyLngDrtnHrs)
            Me.columnNum.AllowDBNull = false
        End Sub

        Public Function NewtblNumbersRow() As tblNumbersRow
            Return CType(Me.NewRow,tblNumbersRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNumbersRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNumbersRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblNumbersRowChanged(Me, New tblNumbersRowChangeEvent(CType(e.Row,tblNumbersRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblNumbersRowChanging(Me, New tblNumbersRowChangeEvent(CType(e.Row,tblNumbersRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblNumbersRowDeleted(Me, New tblNumbersRowChangeEvent(CType(e.Row,tblNumbersRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblNumbersRowDeleting(Me, New tblNumbersRowChangeEvent(CType(e.Row,tblNumbersRow), e.Action))
        End Sub
        
        Public Sub RemovetblNumbersRow(ByVal row As tblNumbersRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tTasksExportDataTable
        Inherits Global.System.Data.TypedTableBase(Of tTasksExportRow)

        Private columnTaskID As Global.System.Data.DataColumn

        Private columnTtl As Global.System.Data.DataColumn

        Private columnTaskIDOutlk As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tTasksExport"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TaskIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskID
            End Get
        End Property

        Public ReadOnly Property TtlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTtl
            End Get
        End Property

        Public ReadOnly Property TaskIDOutlkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskIDOutlk
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tTasksExportRow
            Get
                Return CType(Me.Rows(index),tTasksExportRow)
            End Get
        End Property
        
        Public Event tTasksExportRowChanging As tTasksExportRowChangeEventHandler
        
        Public Event tTasksExportRowChanged As tTasksExportRowChangeEventHandler
        
        Public Event tTasksExportRowDeleting As tTasksExportRowChangeEventHandler
        
        Public Event tTasksExportRowDeleted As tTasksExportRowChangeEventHandler
        
        Public Overloads Sub AddtTasksExportRow(ByVal row As tTasksExportRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByTaskID(ByVal TaskID As Integer) As tTasksExportRow
            Return CType(Me.Rows.Find(New Object() {TaskID}),tTasksExportRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tTasksExportDataTable = CType(MyBase.Clone,tTasksExportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tTasksExportDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTaskID = MyBase.Columns("TaskID")
            Me.columnTtl = MyBase.Columns("Ttl")
            Me.columnTaskIDOutlk = MyBase.Columns("TaskIDOutlk")
        End Sub

        Private Sub InitClass()
            Me.columnTaskID = New Global.System.Data.DataColumn("TaskID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskID)
            Me.columnTtl = New Global.System.Data.DataColumn("Ttl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtl)
            Me.columnTaskIDOutlk = New Global.System.Data.DataColumn("TaskIDOutlk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskIDOutlk)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTaskID}, true))
            Me.columnTaskID.AllowDBNull = false
            Me.columnTaskID.Unique = true
            Me.columnTtl.MaxLength = 150
            Me.columnTaskIDOutlk.MaxLength = 250
        End Sub

        Public Function NewtTasksExportRow() As tTasksExportRow
            Return CType(Me.NewRow,tTasksExportRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tTasksExportRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tTasksExportRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tTasksExportRowChanged(Me, New tTasksExportRowChangeEvent(CType(e.Row,tTasksExportRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tTasksExportRowChanging(Me, New tTasksExportRowChangeEvent(CType(e.Row,tTasksExportRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tTasksExportRowDeleted(Me, New tTasksExportRowChangeEvent(CType(e.Row,tTasksExportRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tTasksExportRowDeleting(Me, New tTasksExportRowChangeEvent(CType(e.Row,tTasksExportRow), e.Action))
        End Sub
        
        Public Sub RemovetTasksExportRow(ByVal row As tTasksExportRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblTrialDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTrialRow)

        Private columnTrialID As Global.System.Data.DataColumn

        Private columnStartDateTime As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblTrial"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TrialIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrialID
            End Get
        End Property

        Public ReadOnly Property StartDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDateTime
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTrialRow
            Get
                Return CType(Me.Rows(index),tblTrialRow)
            End Get
        End Property
        
        Public Event tblTrialRowChanging As tblTrialRowChangeEventHandler
        
        Public Event tblTrialRowChanged As tblTrialRowChangeEventHandler
        
        Public Event tblTrialRowDeleting As tblTrialRowChangeEventHandler
        
        Public Event tblTrialRowDeleted As tblTrialRowChangeEventHandler
        
        Public Overloads Sub AddtblTrialRow(ByVal row As tblTrialRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByTrialID(ByVal TrialID As Integer) As tblTrialRow
            Return CType(Me.Rows.Find(New Object() {TrialID}),tblTrialRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTrialDataTable = CType(MyBase.Clone,tblTrialDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTrialDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTrialID = MyBase.Columns("TrialID")
            Me.columnStartDateTime = MyBase.Columns("StartDateTime")
        End Sub

        Private Sub InitClass()
            Me.columnTrialID = New Global.System.Data.DataColumn("TrialID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrialID)
            Me.columnStartDateTime = New Global.System.Data.DataColumn("StartDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTrialID}, true))
            Me.columnTrialID.AllowDBNull = false
            Me.columnTrialID.Unique = true
        End Sub

        Public Function NewtblTrialRow() As tblTrialRow
            Return CType(Me.NewRow,tblTrialRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTrialRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTrialRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblTrialRowChanged(Me, New tblTrialRowChangeEvent(CType(e.Row,tblTrialRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblTrialRowChanging(Me, New tblTrialRowChangeEvent(CType(e.Row,tblTrialRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblTrialRowDeleted(Me, New tblTrialRowChangeEvent(CType(e.Row,tblTrialRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblTrialRowDeleting(Me, New tblTrialRowChangeEvent(CType(e.Row,tblTrialRow), e.Action))
        End Sub
        
        Public Sub RemovetblTrialRow(ByVal row As tblTrialRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tTasksImportDataTable
        Inherits Global.System.Data.TypedTableBase(Of tTasksImportRow)

        Private columnTimeAdded As Global.System.Data.DataColumn

        Private columnEntryID As Global.System.Data.DataColumn

        Private columnTtl As Global.System.Data.DataColumn

        Private columnDueDate As Global.System.Data.DataColumn

        Private columnNts As Global.System.Data.DataColumn

        Private columnCtgry As Global.System.Data.DataColumn

        Private columnImprtnc As Global.System.Data.DataColumn

        Private columnTtlWrk As Global.System.Data.DataColumn

        Private columnRmdrSet As Global.System.Data.DataColumn

        Private columnRmdrDateTime As Global.System.Data.DataColumn

        Private columnDateCmpltd As Global.System.Data.DataColumn

        Private columnCmplt As Global.System.Data.DataColumn

        Private columnRcrng As Global.System.Data.DataColumn

        Private columnRcrngType As Global.System.Data.DataColumn

        Private columnRcrngWkDy As Global.System.Data.DataColumn

        Private columnRcrngMthDy As Global.System.Data.DataColumn

        Private columnRcrngYrMth As Global.System.Data.DataColumn

        Private columnRcrngIntrvl As Global.System.Data.DataColumn

        Private columnTimeMdfd As Global.System.Data.DataColumn

        Private columnRcrngEndDate As Global.System.Data.DataColumn

        Private columnRcrngStartDate As Global.System.Data.DataColumn

        Private columnDrtnHrs As Global.System.Data.DataColumn

        Private columnTimeUpdtd As Global.System.Data.DataColumn

        Private columnInactv As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tTasksImport"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TimeAddedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeAdded
            End Get
        End Property

        Public ReadOnly Property EntryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntryID
            End Get
        End Property

        Public ReadOnly Property TtlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTtl
            End Get
        End Property

        Public ReadOnly Property DueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDueDate
            End Get
        End Property

        Public ReadOnly Property NtsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNts
            End Get
        End Property

        Public ReadOnly Property CtgryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtgry
            End Get
        End Property

        Public ReadOnly Property ImprtncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImprtnc
            End Get
        End Property

        Public ReadOnly Property TtlWrkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTtlWrk
            End Get
        End Property

        Public ReadOnly Property RmdrSetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRmdrSet
            End Get
        End Property

        Public ReadOnly Property RmdrDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRmdrDateTime
            End Get
        End Property

        Public ReadOnly Property DateCmpltdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCmpltd
            End Get
        End Property

        Public ReadOnly Property CmpltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmplt
            End Get
        End Property

        Public ReadOnly Property RcrngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrng
            End Get
        End Property

        Public ReadOnly Property RcrngTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngType
            End Get
        End Property

        Public ReadOnly Property RcrngWkDyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngWkDy
            End Get
        End Property

        Public ReadOnly Property RcrngMthDyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngMthDy
            End Get
        End Property

        Public ReadOnly Property RcrngYrMthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngYrMth
            End Get
        End Property

        Public ReadOnly Property RcrngIntrvlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngIntrvl
            End Get
        End Property

        Public ReadOnly Property TimeMdfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeMdfd
            End Get
        End Property

        Public ReadOnly Property RcrngEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngEndDate
            End Get
        End Property

        Public ReadOnly Property RcrngStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngStartDate
            End Get
        End Property

        Public ReadOnly Property DrtnHrsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrtnHrs
            End Get
        End Property

        Public ReadOnly Property TimeUpdtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeUpdtd
            End Get
        End Property

        Public ReadOnly Property InactvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInactv
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tTasksImportRow
            Get
                Return CType(Me.Rows(index),tTasksImportRow)
            End Get
        End Property
        
        Public Event tTasksImportRowChanging As tTasksImportRowChangeEventHandler
        
        Public Event tTasksImportRowChanged As tTasksImportRowChangeEventHandler
        
        Public Event tTasksImportRowDeleting As tTasksImportRowChangeEventHandler
        
        Public Event tTasksImportRowDeleted As tTasksImportRowChangeEventHandler
        
        Public Overloads Sub AddtTasksImportRow(ByVal row As tTasksImportRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tTasksImportDataTable = CType(MyBase.Clone,tTasksImportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tTasksImportDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTimeAdded = MyBase.Columns("TimeAdded")
            Me.columnEntryID = MyBase.Columns("EntryID")
            Me.columnTtl = MyBase.Columns("Ttl")
            Me.columnDueDate = MyBase.Columns("DueDate")
            Me.columnNts = MyBase.Columns("Nts")
            Me.columnCtgry = MyBase.Columns("Ctgry")
            Me.columnImprtnc = MyBase.Columns("Imprtnc")
            Me.columnTtlWrk = MyBase.Columns("TtlWrk")
            Me.columnRmdrSet = MyBase.Columns("RmdrSet")
            Me.columnRmdrDateTime = MyBase.Columns("RmdrDateTime")
            Me.columnDateCmpltd = MyBase.Columns("DateCmpltd")
            Me.columnCmplt = MyBase.Columns("Cmplt")
            Me.columnRcrng = MyBase.Columns("Rcrng")
            Me.columnRcrngType = MyBase.Columns("RcrngType")
            Me.columnRcrngWkDy = MyBase.Columns("RcrngWkDy")
            Me.columnRcrngMthDy = MyBase.Columns("RcrngMthDy")
            Me.columnRcrngYrMth = MyBase.Columns("RcrngYrMth")
            Me.columnRcrngIntrvl = MyBase.Columns("RcrngIntrvl")
            Me.columnTimeMdfd = MyBase.Columns("TimeMdfd")
            Me.columnRcrngEndDate = MyBase.Columns("RcrngEndDate")
            Me.columnRcrngStartDate = MyBase.Columns("RcrngStartDate")
            Me.columnDrtnHrs = MyBase.Columns("DrtnHrs")
            Me.columnTimeUpdtd = MyBase.Columns("TimeUpdtd")
            Me.columnInactv = MyBase.Columns("Inactv")
        End Sub

        Private Sub InitClass()
            Me.columnTimeAdded = New Global.System.Data.DataColumn("TimeAdded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeAdded)
            Me.columnEntryID = New Global.System.Data.DataColumn("EntryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntryID)
            Me.columnTtl = New Global.System.Data.DataColumn("Ttl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtl)
            Me.columnDueDate = New Global.System.Data.DataColumn("DueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDueDate)
            Me.columnNts = New Global.System.Data.DataColumn("Nts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNts)
            Me.columnCtgry = New Global.System.Data.DataColumn("Ctgry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtgry)
            Me.columnImprtnc = New Global.System.Data.DataColumn("Imprtnc", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImprtnc)
            Me.columnTtlWrk = New Global.System.Data.DataColumn("TtlWrk", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtlWrk)
            Me.columnRmdrSet = New Global.System.Data.DataColumn("RmdrSet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRmdrSet)
            Me.columnRmdrDateTime = New Global.System.Data.DataColumn("RmdrDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRmdrDateTime)
            Me.columnDateCmpltd = New Global.System.Data.DataColumn("DateCmpltd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCmpltd)
            Me.columnCmplt = New Global.System.Data.DataColumn("Cmplt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmplt)
            Me.columnRcrng = New Global.System.Data.DataColumn("Rcrng", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrng)
            Me.columnRcrngType = New Global.System.Data.DataColumn("RcrngType", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngType)
            Me.columnRcrngWkDy = New Global.System.Data.DataColumn("RcrngWkDy", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngWkDy)
            Me.columnRcrngMthDy = New Global.System.Data.DataColumn("RcrngMthDy", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngMthDy)
            Me.columnRcrngYrMth = New Global.System.Data.DataColumn("RcrngYrMth", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngYrMth)
            Me.columnRcrngIntrvl = New Global.System.Data.DataColumn("RcrngIntrvl", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngIntrvl)
            Me.columnTimeMdfd = New Global.System.Data.DataColumn("TimeMdfd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeMdfd)
            Me.columnRcrngEndDate = New Global.System.Data.DataColumn("RcrngEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngEndDate)
            Me.columnRcrngStartDate = New Global.System.Data.DataColumn("RcrngStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngStartDate)
            Me.columnDrtnHrs = New Global.System.Data.DataColumn("DrtnHrs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrtnHrs)
            Me.columnTimeUpdtd = New Global.System.Data.DataColumn("TimeUpdtd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeUpdtd)
            Me.columnInactv = New Global.System.Data.DataColumn("Inactv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactv)
            Me.columnEntryID.MaxLength = 250
            Me.columnRmdrSet.AllowDBNull = false
            Me.columnRmdrSet.DefaultValue = false
            Me.columnCmplt.AllowDBNull = false
            Me.columnCmplt.DefaultValue = false
            Me.columnRcrng.AllowDBNull = false
            Me.columnRcrng.DefaultValue = false
        End Sub

        Public Function NewtTasksImportRow() As tTasksImportRow
            Return CType(Me.NewRow,tTasksImportRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tTasksImportRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tTasksImportRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tTasksImportRowChanged(Me, New tTasksImportRowChangeEvent(CType(e.Row,tTasksImportRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tTasksImportRowChanging(Me, New tTasksImportRowChangeEvent(CType(e.Row,tTasksImportRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tTasksImportRowDeleted(Me, New tTasksImportRowChangeEvent(CType(e.Row,tTasksImportRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tTasksImportRowDeleting(Me, New tTasksImportRowChangeEvent(CType(e.Row,tTasksImportRow), e.Action))
        End Sub
        
        Public Sub RemovetTasksImportRow(ByVal row As tTasksImportRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TasksCategoriesRow
        Inherits Global.System.Data.DataRow
        
        Private tableTasksCategories As TasksCategoriesDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTasksCategories = CType(Me.Table,TasksCategoriesDataTable)
        End Sub

        Public Property Ctgry() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasksCategories.CtgryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ctgry' in table 'TasksCategories' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasksCategories.CtgryColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TasksTitlesRow
        Inherits Global.System.Data.DataRow
        
        Private tableTasksTitles As TasksTitlesDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTasksTitles = CType(Me.Table,TasksTitlesDataTable)
        End Sub

        Public Property Ttl() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasksTitles.TtlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ttl' in table 'TasksTitles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasksTitles.TtlColumn) = value
            End Set
        End Property

        Public Property TaskCnt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTasksTitles.TaskCntColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskCnt' in table 'TasksTitles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasksTitles.TaskCntColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNumbersRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNumbers As tblNumbersDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNumbers = CType(Me.Table,tblNumbersDataTable)
        End Sub

        Public Property Num() As Integer
            Get
                Return CType(Me(Me.tabletblNumbers.NumColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNumbers.NumColumn) = value
            End Set
        End Property

        Public Property FtrDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNumbers.FtrDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FtrDate' in table 'tblNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNumbers.FtrDateColumn) = value
            End Set
        End Property

        Public Property DsplyFtrDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNumbers.DsplyFtrDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DsplyFtrDate' in table 'tblNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNumbers.DsplyFtrDateColumn) = value
            End Set
        End Property

        Public Property DrtnHrs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblNumbers.DrtnHrsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrtnHrs' in table 'tblNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNumbers.DrtnHrsColumn) = value
            End Set
        End Property

        Public Property DsplyLngDrtnHrs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNumbers.DsplyLngDrtnHrsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DsplyLngDrtnHrs' in table 'tblNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNumbers.DsplyLngDrtnHrsColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tTasksExportRow
        Inherits Global.System.Data.DataRow
        
        Private tabletTasksExport As tTasksExportDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTasksExport = CType(Me.Table,tTasksExportDataTable)
        End Sub

        Public Property TaskID() As Integer
            Get
                Return CType(Me(Me.tabletTasksExport.TaskIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletTasksExport.TaskIDColumn) = value
            End Set
        End Property

        Public Property Ttl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletTasksExport.TtlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ttl' in table 'tTasksExport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksExport.TtlColumn) = value
            End Set
        End Property

        Public Property TaskIDOutlk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletTasksExport.TaskIDOutlkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskIDOutlk' in table 'tTasksExport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksExport.TaskIDOutlkColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblTrialRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTrial As tblTrialDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTrial = CType(Me.Table,tblTrialDataTable)
        End Sub

        Public Property TrialID() As Integer
            Get
                Return CType(Me(Me.tabletblTrial.TrialIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTrial.TrialIDColumn) = value
            End Set
        End Property

        Public Property StartDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTrial.StartDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDateTime' in table 'tblTrial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTrial.StartDateTimeColumn) = value
            End Set
        End Property
    End Class

End Class
