Option Strict Off
Option Explicit On

Partial Public Class TaskDBDataSet
    Inherits Global.System.Data.DataSet

    Public Delegate Sub TasksRowChangeEventHandler(ByVal sender As Object, ByVal e As TasksRowChangeEvent)

    Public Delegate Sub tblCategoriesTasksRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCategoriesTasksRowChangeEvent)

    Public Delegate Sub tblImportanceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblImportanceRowChangeEvent)

    Public Delegate Sub tblRepeatMonthsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblRepeatMonthsRowChangeEvent)

    Public Delegate Sub tblRepeatTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblRepeatTypesRowChangeEvent)

    Public Delegate Sub tTasksImportRowChangeEventHandler(ByVal sender As Object, ByVal e As tTasksImportRowChangeEvent)

    Public Delegate Sub TasksCategoriesRowChangeEventHandler(ByVal sender As Object, ByVal e As TasksCategoriesRowChangeEvent)

    Public Delegate Sub TasksTitlesRowChangeEventHandler(ByVal sender As Object, ByVal e As TasksTitlesRowChangeEvent)

    Public Delegate Sub tblNumbersRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNumbersRowChangeEvent)

    Public Delegate Sub tTasksExportRowChangeEventHandler(ByVal sender As Object, ByVal e As tTasksExportRowChangeEvent)

    Public Delegate Sub tblTrialRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTrialRowChangeEvent)

    Partial Public Class TasksDataTable

        Private columnTaskID As Global.System.Data.DataColumn

        Private columnTaskIDOutlk As Global.System.Data.DataColumn

        Private columnTimeAdded As Global.System.Data.DataColumn

        Private columnTimeUpdtd As Global.System.Data.DataColumn

        Private columnTimeMdfd As Global.System.Data.DataColumn

        Private columnTtl As Global.System.Data.DataColumn

        Private columnNts As Global.System.Data.DataColumn

        Private columnInactv As Global.System.Data.DataColumn

        Private columnDone As Global.System.Data.DataColumn

        Private columnDoneDate As Global.System.Data.DataColumn

        Private columnIndpndtDue As Global.System.Data.DataColumn

        Private columnDueDate As Global.System.Data.DataColumn

        Private columnIndpndtFocus As Global.System.Data.DataColumn

        Private columnCtgry As Global.System.Data.DataColumn

        Private columnDrtnHrs As Global.System.Data.DataColumn

        Private columnPlanDate As Global.System.Data.DataColumn

        Private columnAdvncDate As Global.System.Data.DataColumn

        Private columnPrtyTdy As Global.System.Data.DataColumn

        Private columnRmdr As Global.System.Data.DataColumn

        Private columnRmdrTime As Global.System.Data.DataColumn

        Private columnAprvlNts As Global.System.Data.DataColumn

        Private columnImprtnc As Global.System.Data.DataColumn

        Private columnSrcImprtOutlk As Global.System.Data.DataColumn

        Private columnInPrgrs As Global.System.Data.DataColumn

        Private columnActv As Global.System.Data.DataColumn

        Private columnDsplyShrtSts As Global.System.Data.DataColumn

        Private columnDsplyLngSts As Global.System.Data.DataColumn

        Private columnDsplyRlvnc As Global.System.Data.DataColumn

        Private columnDsplyIndpndt As Global.System.Data.DataColumn

        Private columnDsplyDrtnHrs As Global.System.Data.DataColumn

        Private columnDsplyLngPrtyTdy As Global.System.Data.DataColumn

        Private columnDsplyImprtnc As Global.System.Data.DataColumn

        Private columnDsplyUrgncy As Global.System.Data.DataColumn

        Private columnMsngPrnt As Global.System.Data.DataColumn

        Private columnDrtnHrsDflt As Global.System.Data.DataColumn

        Private columnNtsLngth As Global.System.Data.DataColumn

        Private columnExtrnl As Global.System.Data.DataColumn

        Private columnDsplyRcrngPlan As Global.System.Data.DataColumn

        Private columnDue As Global.System.Data.DataColumn

        Private columnRcrngPlan As Global.System.Data.DataColumn

        Private columnRcrngPlanType As Global.System.Data.DataColumn

        Private columnRcrngPlanStartDate As Global.System.Data.DataColumn

        Private columnRcrngPlanEndDate As Global.System.Data.DataColumn

        Private columnRcrngPlanIntrvl As Global.System.Data.DataColumn

        Private columnRcrngPlanMo As Global.System.Data.DataColumn

        Private columnRcrngPlanTu As Global.System.Data.DataColumn

        Private columnRcrngPlanWe As Global.System.Data.DataColumn

        Private columnRcrngPlanTh As Global.System.Data.DataColumn

        Private columnRcrngPlanFr As Global.System.Data.DataColumn

        Private columnRcrngPlanSa As Global.System.Data.DataColumn

        Private columnRcrngPlanSu As Global.System.Data.DataColumn

        Private columnRcrngPlanDate As Global.System.Data.DataColumn

        Private columnPlanDateAprvd As Global.System.Data.DataColumn

        Private columnRmdrDate As Global.System.Data.DataColumn

        Private columnRcrngPlanWkDy As Global.System.Data.DataColumn

        Private columnRcrngPlanMthDy As Global.System.Data.DataColumn

        Private columnRcrngPlanYrMth As Global.System.Data.DataColumn

        Private columnDrtnTmCnsmg As Global.System.Data.DataColumn

        Private columnPlanDateAll As Global.System.Data.DataColumn

        Private columnIndpndtShort As Global.System.Data.DataColumn

        Private columnIndpndtLong As Global.System.Data.DataColumn

        Private columnIndpndtStartDate As Global.System.Data.DataColumn

        Private columnIndpndtEndDate As Global.System.Data.DataColumn

        Private columnIndpndtMid As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Tasks"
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

        Public ReadOnly Property TaskIDOutlkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskIDOutlk
            End Get
        End Property

        Public ReadOnly Property TimeAddedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeAdded
            End Get
        End Property

        Public ReadOnly Property TimeUpdtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeUpdtd
            End Get
        End Property

        Public ReadOnly Property TimeMdfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeMdfd
            End Get
        End Property

        Public ReadOnly Property TtlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTtl
            End Get
        End Property

        Public ReadOnly Property NtsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNts
            End Get
        End Property

        Public ReadOnly Property InactvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInactv
            End Get
        End Property

        Public ReadOnly Property DoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDone
            End Get
        End Property

        Public ReadOnly Property DoneDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoneDate
            End Get
        End Property

        Public ReadOnly Property IndpndtDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndpndtDue
            End Get
        End Property

        Public ReadOnly Property DueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDueDate
            End Get
        End Property

        Public ReadOnly Property IndpndtFocusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndpndtFocus
            End Get
        End Property

        Public ReadOnly Property CtgryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtgry
            End Get
        End Property

        Public ReadOnly Property DrtnHrsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrtnHrs
            End Get
        End Property

        Public ReadOnly Property PlanDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanDate
            End Get
        End Property

        Public ReadOnly Property AdvncDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdvncDate
            End Get
        End Property

        Public ReadOnly Property PrtyTdyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrtyTdy
            End Get
        End Property

        Public ReadOnly Property RmdrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRmdr
            End Get
        End Property

        Public ReadOnly Property RmdrTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRmdrTime
            End Get
        End Property

        Public ReadOnly Property AprvlNtsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAprvlNts
            End Get
        End Property

        Public ReadOnly Property ImprtncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImprtnc
            End Get
        End Property

        Public ReadOnly Property SrcImprtOutlkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSrcImprtOutlk
            End Get
        End Property

        Public ReadOnly Property InPrgrsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInPrgrs
            End Get
        End Property

        Public ReadOnly Property ActvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActv
            End Get
        End Property

        Public ReadOnly Property DsplyShrtStsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDsplyShrtSts
            End Get
        End Property

        Public ReadOnly Property DsplyLngStsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDsplyLngSts
            End Get
        End Property

        Public ReadOnly Property DsplyRlvncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDsplyRlvnc
            End Get
        End Property

        Public ReadOnly Property DsplyIndpndtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDsplyIndpndt
            End Get
        End Property

        Public ReadOnly Property DsplyDrtnHrsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDsplyDrtnHrs
            End Get
        End Property

        Public ReadOnly Property DsplyLngPrtyTdyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDsplyLngPrtyTdy
            End Get
        End Property

        Public ReadOnly Property DsplyImprtncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDsplyImprtnc
            End Get
        End Property

        Public ReadOnly Property DsplyUrgncyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDsplyUrgncy
            End Get
        End Property

        Public ReadOnly Property MsngPrntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsngPrnt
            End Get
        End Property

        Public ReadOnly Property DrtnHrsDfltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrtnHrsDflt
            End Get
        End Property

        Public ReadOnly Property NtsLngthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNtsLngth
            End Get
        End Property

        Public ReadOnly Property ExtrnlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtrnl
            End Get
        End Property

        Public ReadOnly Property DsplyRcrngPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDsplyRcrngPlan
            End Get
        End Property

        Public ReadOnly Property DueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDue
            End Get
        End Property

        Public ReadOnly Property RcrngPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngPlan
            End Get
        End Property

        Public ReadOnly Property RcrngPlanTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngPlanType
            End Get
        End Property

        Public ReadOnly Property RcrngPlanStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngPlanStartDate
            End Get
        End Property

        Public ReadOnly Property RcrngPlanEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngPlanEndDate
            End Get
        End Property

        Public ReadOnly Property RcrngPlanIntrvlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngPlanIntrvl
            End Get
        End Property

        Public ReadOnly Property RcrngPlanMoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngPlanMo
            End Get
        End Property

        Public ReadOnly Property RcrngPlanTuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngPlanTu
            End Get
        End Property

        Public ReadOnly Property RcrngPlanWeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngPlanWe
            End Get
        End Property

        Public ReadOnly Property RcrngPlanThColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngPlanTh
            End Get
        End Property

        Public ReadOnly Property RcrngPlanFrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngPlanFr
            End Get
        End Property

        Public ReadOnly Property RcrngPlanSaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngPlanSa
            End Get
        End Property

        Public ReadOnly Property RcrngPlanSuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngPlanSu
            End Get
        End Property

        Public ReadOnly Property RcrngPlanDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngPlanDate
            End Get
        End Property

        Public ReadOnly Property PlanDateAprvdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanDateAprvd
            End Get
        End Property

        Public ReadOnly Property RmdrDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRmdrDate
            End Get
        End Property

        Public ReadOnly Property RcrngPlanWkDyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngPlanWkDy
            End Get
        End Property

        Public ReadOnly Property RcrngPlanMthDyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngPlanMthDy
            End Get
        End Property

        Public ReadOnly Property RcrngPlanYrMthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcrngPlanYrMth
            End Get
        End Property

        Public ReadOnly Property DrtnTmCnsmgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrtnTmCnsmg
            End Get
        End Property

        Public ReadOnly Property PlanDateAllColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanDateAll
            End Get
        End Property

        Public ReadOnly Property IndpndtShortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndpndtShort
            End Get
        End Property

        Public ReadOnly Property IndpndtLongColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndpndtLong
            End Get
        End Property

        Public ReadOnly Property IndpndtStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndpndtStartDate
            End Get
        End Property

        Public ReadOnly Property IndpndtEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndpndtEndDate
            End Get
        End Property

        Public ReadOnly Property IndpndtMidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndpndtMid
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As TasksRow
            Get
                Return CType(Me.Rows(index),TasksRow)
            End Get
        End Property
        
        Public Event TasksRowChanging As TasksRowChangeEventHandler
        
        Public Event TasksRowChanged As TasksRowChangeEventHandler
        
        Public Event TasksRowDeleting As TasksRowChangeEventHandler
        
        Public Event TasksRowDeleted As TasksRowChangeEventHandler
        
        Public Overloads Sub AddTasksRow(ByVal row As TasksRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByTaskID(ByVal TaskID As Integer) As TasksRow
            Return CType(Me.Rows.Find(New Object() {TaskID}),TasksRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TasksDataTable = CType(MyBase.Clone,TasksDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TasksDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTaskID = MyBase.Columns("TaskID")
            Me.columnTaskIDOutlk = MyBase.Columns("TaskIDOutlk")
            Me.columnTimeAdded = MyBase.Columns("TimeAdded")
            Me.columnTimeUpdtd = MyBase.Columns("TimeUpdtd")
            Me.columnTimeMdfd = MyBase.Columns("TimeMdfd")
            Me.columnTtl = MyBase.Columns("Ttl")
            Me.columnNts = MyBase.Columns("Nts")
            Me.columnInactv = MyBase.Columns("Inactv")
            Me.columnDone = MyBase.Columns("Done")
            Me.columnDoneDate = MyBase.Columns("DoneDate")
            Me.columnIndpndtDue = MyBase.Columns("IndpndtDue")
            Me.columnDueDate = MyBase.Columns("DueDate")
            Me.columnIndpndtFocus = MyBase.Columns("IndpndtFocus")
            Me.columnCtgry = MyBase.Columns("Ctgry")
            Me.columnDrtnHrs = MyBase.Columns("DrtnHrs")
            Me.columnPlanDate = MyBase.Columns("PlanDate")
            Me.columnAdvncDate = MyBase.Columns("AdvncDate")
            Me.columnPrtyTdy = MyBase.Columns("PrtyTdy")
            Me.columnRmdr = MyBase.Columns("Rmdr")
            Me.columnRmdrTime = MyBase.Columns("RmdrTime")
            Me.columnAprvlNts = MyBase.Columns("AprvlNts")
            Me.columnImprtnc = MyBase.Columns("Imprtnc")
            Me.columnSrcImprtOutlk = MyBase.Columns("SrcImprtOutlk")
            Me.columnInPrgrs = MyBase.Columns("InPrgrs")
            Me.columnActv = MyBase.Columns("Actv")
            Me.columnDsplyShrtSts = MyBase.Columns("DsplyShrtSts")
            Me.columnDsplyLngSts = MyBase.Columns("DsplyLngSts")
            Me.columnDsplyRlvnc = MyBase.Columns("DsplyRlvnc")
            Me.columnDsplyIndpndt = MyBase.Columns("DsplyIndpndt")
            Me.columnDsplyDrtnHrs = MyBase.Columns("DsplyDrtnHrs")
            Me.columnDsplyLngPrtyTdy = MyBase.Columns("DsplyLngPrtyTdy")
            Me.columnDsplyImprtnc = MyBase.Columns("DsplyImprtnc")
            Me.columnDsplyUrgncy = MyBase.Columns("DsplyUrgncy")
            Me.columnMsngPrnt = MyBase.Columns("MsngPrnt")
            Me.columnDrtnHrsDflt = MyBase.Columns("DrtnHrsDflt")
            Me.columnNtsLngth = MyBase.Columns("NtsLngth")
            Me.columnExtrnl = MyBase.Columns("Extrnl")
            Me.columnDsplyRcrngPlan = MyBase.Columns("DsplyRcrngPlan")
            Me.columnDue = MyBase.Columns("Due")
            Me.columnRcrngPlan = MyBase.Columns("RcrngPlan")
            Me.columnRcrngPlanType = MyBase.Columns("RcrngPlanType")
            Me.columnRcrngPlanStartDate = MyBase.Columns("RcrngPlanStartDate")
            Me.columnRcrngPlanEndDate = MyBase.Columns("RcrngPlanEndDate")
            Me.columnRcrngPlanIntrvl = MyBase.Columns("RcrngPlanIntrvl")
            Me.columnRcrngPlanMo = MyBase.Columns("RcrngPlanMo")
            Me.columnRcrngPlanTu = MyBase.Columns("RcrngPlanTu")
            Me.columnRcrngPlanWe = MyBase.Columns("RcrngPlanWe")
            Me.columnRcrngPlanTh = MyBase.Columns("RcrngPlanTh")
            Me.columnRcrngPlanFr = MyBase.Columns("RcrngPlanFr")
            Me.columnRcrngPlanSa = MyBase.Columns("RcrngPlanSa")
            Me.columnRcrngPlanSu = MyBase.Columns("RcrngPlanSu")
            Me.columnRcrngPlanDate = MyBase.Columns("RcrngPlanDate")
            Me.columnPlanDateAprvd = MyBase.Columns("PlanDateAprvd")
            Me.columnRmdrDate = MyBase.Columns("RmdrDate")
            Me.columnRcrngPlanWkDy = MyBase.Columns("RcrngPlanWkDy")
            Me.columnRcrngPlanMthDy = MyBase.Columns("RcrngPlanMthDy")
            Me.columnRcrngPlanYrMth = MyBase.Columns("RcrngPlanYrMth")
            Me.columnDrtnTmCnsmg = MyBase.Columns("DrtnTmCnsmg")
            Me.columnPlanDateAll = MyBase.Columns("PlanDateAll")
            Me.columnIndpndtShort = MyBase.Columns("IndpndtShort")
            Me.columnIndpndtLong = MyBase.Columns("IndpndtLong")
            Me.columnIndpndtStartDate = MyBase.Columns("IndpndtStartDate")
            Me.columnIndpndtEndDate = MyBase.Columns("IndpndtEndDate")
            Me.columnIndpndtMid = MyBase.Columns("IndpndtMid")
        End Sub
    End Class

    Partial Public Class tblRepeatTypesDataTable

        Private Sub InitClass()
            Me.columnTypeID = New Global.System.Data.DataColumn("TypeID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeID)
            Me.columnTtl = New Global.System.Data.DataColumn("Ttl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtl)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTypeID}, true))
            Me.columnTypeID.AllowDBNull = false
            Me.columnTypeID.Unique = true
        End Sub

        Public Function NewtblRepeatTypesRow() As tblRepeatTypesRow
            Return CType(Me.NewRow,tblRepeatTypesRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblRepeatTypesRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblRepeatTypesRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblRepeatTypesRowChanged(Me, New tblRepeatTypesRowChangeEvent(CType(e.Row,tblRepeatTypesRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblRepeatTypesRowChanging(Me, New tblRepeatTypesRowChangeEvent(CType(e.Row,tblRepeatTypesRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblRepeatTypesRowDeleted(Me, New tblRepeatTypesRowChangeEvent(CType(e.Row,tblRepeatTypesRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblRepeatTypesRowDeleting(Me, New tblRepeatTypesRowChangeEvent(CType(e.Row,tblRepeatTypesRow), e.Action))
        End Sub
        
        Public Sub RemovetblRepeatTypesRow(ByVal row As tblRepeatTypesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TasksRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTasks = CType(Me.Table,TasksDataTable)
        End Sub

        Public Property TaskID() As Integer
            Get
                Return CType(Me(Me.tableTasks.TaskIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTasks.TaskIDColumn) = value
            End Set
        End Property

        Public Property TaskIDOutlk() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.TaskIDOutlkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskIDOutlk' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.TaskIDOutlkColumn) = value
            End Set
        End Property

        Public Property TimeAdded() As Date
            Get
                Return CType(Me(Me.tableTasks.TimeAddedColumn),Date)
            End Get
            Set
                Me(Me.tableTasks.TimeAddedColumn) = value
            End Set
        End Property

        Public Property RcrngPlanSa() As Boolean
            Get
                Return CType(Me(Me.tableTasks.RcrngPlanSaColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.RcrngPlanSaColumn) = value
            End Set
        End Property

        Public Property RcrngPlanSu() As Boolean
            Get
                Return CType(Me(Me.tableTasks.RcrngPlanSuColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.RcrngPlanSuColumn) = value
            End Set
        End Property

        Public Property RcrngPlanDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTasks.RcrngPlanDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcrngPlanDate' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.RcrngPlanDateColumn) = value
            End Set
        End Property

        Public Property PlanDateAprvd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTasks.PlanDateAprvdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanDateAprvd' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.PlanDateAprvdColumn) = value
            End Set
        End Property

        Public Property RmdrDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTasks.RmdrDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RmdrDate' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.RmdrDateColumn) = value
            End Set
        End Property

        Public Property RcrngPlanWkDy() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTasks.RcrngPlanWkDyColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcrngPlanWkDy' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.RcrngPlanWkDyColumn) = value
            End Set
        End Property

        Public Property RcrngPlanMthDy() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTasks.RcrngPlanMthDyColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcrngPlanMthDy' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.RcrngPlanMthDyColumn) = value
            End Set
        End Property

        Public Property RcrngPlanYrMth() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTasks.RcrngPlanYrMthColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcrngPlanYrMth' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.RcrngPlanYrMthColumn) = value
            End Set
        End Property

        Public Property DrtnTmCnsmg() As Boolean
            Get
                Return CType(Me(Me.tableTasks.DrtnTmCnsmgColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.DrtnTmCnsmgColumn) = value
            End Set
        End Property

        Public Property PlanDateAll() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.PlanDateAllColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanDateAll' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.PlanDateAllColumn) = value
            End Set
        End Property

        Public Property IndpndtShort() As Boolean
            Get
                Return CType(Me(Me.tableTasks.IndpndtShortColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.IndpndtShortColumn) = value
            End Set
        End Property

        Public Property IndpndtLong() As Boolean
            Get
                Return CType(Me(Me.tableTasks.IndpndtLongColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.IndpndtLongColumn) = value
            End Set
        End Property

        Public Property IndpndtStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTasks.IndpndtStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndpndtStartDate' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.IndpndtStartDateColumn) = value
            End Set
        End Property

        Public Property IndpndtEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTasks.IndpndtEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndpndtEndDate' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.IndpndtEndDateColumn) = value
            End Set
        End Property

        Public Property IndpndtMid() As Boolean
            Get
                Return CType(Me(Me.tableTasks.IndpndtMidColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.IndpndtMidColumn) = value
            End Set
        End Property

        Public Function IsTaskIDOutlkNull() As Boolean
            Return Me.IsNull(Me.tableTasks.TaskIDOutlkColumn)
        End Function
        
        Public Sub SetTaskIDOutlkNull()
            Me(Me.tableTasks.TaskIDOutlkColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTimeUpdtdNull() As Boolean
            Return Me.IsNull(Me.tableTasks.TimeUpdtdColumn)
        End Function
        
        Public Sub SetTimeUpdtdNull()
            Me(Me.tableTasks.TimeUpdtdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTimeMdfdNull() As Boolean
            Return Me.IsNull(Me.tableTasks.TimeMdfdColumn)
        End Function
        
        Public Sub SetTimeMdfdNull()
            Me(Me.tableTasks.TimeMdfdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTtlNull() As Boolean
            Return Me.IsNull(Me.tableTasks.TtlColumn)
        End Function
        
        Public Sub SetTtlNull()
            Me(Me.tableTasks.TtlColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNtsNull() As Boolean
            Return Me.IsNull(Me.tableTasks.NtsColumn)
        End Function
        
        Public Sub SetNtsNull()
            Me(Me.tableTasks.NtsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDoneDateNull() As Boolean
            Return Me.IsNull(Me.tableTasks.DoneDateColumn)
        End Function
        
        Public Sub SetDoneDateNull()
            Me(Me.tableTasks.DoneDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDueDateNull() As Boolean
            Return Me.IsNull(Me.tableTasks.DueDateColumn)
        End Function
        
        Public Sub SetDueDateNull()
            Me(Me.tableTasks.DueDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCtgryNull() As Boolean
            Return Me.IsNull(Me.tableTasks.CtgryColumn)
        End Function
        
        Public Sub SetCtgryNull()
            Me(Me.tableTasks.CtgryColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPlanDateNull() As Boolean
            Return Me.IsNull(Me.tableTasks.PlanDateColumn)
        End Function
        
        Public Sub SetPlanDateNull()
            Me(Me.tableTasks.PlanDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRmdrTimeNull() As Boolean
            Return Me.IsNull(Me.tableTasks.RmdrTimeColumn)
        End Function
        
        Public Sub SetRmdrTimeNull()
            Me(Me.tableTasks.RmdrTimeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImprtncNull() As Boolean
            Return Me.IsNull(Me.tableTasks.ImprtncColumn)
        End Function
        
        Public Sub SetImprtncNull()
            Me(Me.tableTasks.ImprtncColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRcrngPlanTypeNull() As Boolean
            Return Me.IsNull(Me.tableTasks.RcrngPlanTypeColumn)
        End Function
        
        Public Sub SetRcrngPlanTypeNull()
            Me(Me.tableTasks.RcrngPlanTypeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRcrngPlanStartDateNull() As Boolean
            Return Me.IsNull(Me.tableTasks.RcrngPlanStartDateColumn)
        End Function
        
        Public Sub SetRcrngPlanStartDateNull()
            Me(Me.tableTasks.RcrngPlanStartDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Partial Public Class tTasksImportRow

        Public Property RcrngStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.RcrngStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcrngStartDate' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.RcrngStartDateColumn) = value
            End Set
        End Property

        Public Property DrtnHrs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.DrtnHrsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrtnHrs' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.DrtnHrsColumn) = value
            End Set
        End Property

        Public Property TimeUpdtd() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.TimeUpdtdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeUpdtd' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.TimeUpdtdColumn) = value
            End Set
        End Property

        Public Property Inactv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.InactvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inactv' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.InactvColumn) = value
            End Set
        End Property

        Public Function IsTtlNull() As Boolean
            Return Me.IsNull(Me.tabletTasksImport.TtlColumn)
        End Function
        
        Public Sub SetTtlNull()
            Me(Me.tabletTasksImport.TtlColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDueDateNull() As Boolean
            Return Me.IsNull(Me.tabletTasksImport.DueDateColumn)
        End Function
        
        Public Sub SetDueDateNull()
            Me(Me.tabletTasksImport.DueDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNtsNull() As Boolean
            Return Me.IsNull(Me.tabletTasksImport.NtsColumn)
        End Function
        
        Public Sub SetNtsNull()
            Me(Me.tabletTasksImport.NtsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCtgryNull() As Boolean
            Return Me.IsNull(Me.tabletTasksImport.CtgryColumn)
        End Function
        
        Public Sub SetCtgryNull()
            Me(Me.tabletTasksImport.CtgryColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImprtncNull() As Boolean
            Return Me.IsNull(Me.tabletTasksImport.ImprtncColumn)
        End Function
        
        Public Sub SetImprtncNull()
            Me(Me.tabletTasksImport.ImprtncColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTtlWrkNull() As Boolean
            Return Me.IsNull(Me.tabletTasksImport.TtlWrkColumn)
        End Function
        
        Public Sub SetTtlWrkNull()
            Me(Me.tabletTasksImport.TtlWrkColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRmdrDateTimeNull() As Boolean
            Return Me.IsNull(Me.tabletTasksImport.RmdrDateTimeColumn)
        End Function
        
        Public Sub SetRmdrDateTimeNull()
            Me(Me.tabletTasksImport.RmdrDateTimeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDateCmpltdNull() As Boolean
            Return Me.IsNull(Me.tabletTasksImport.DateCmpltdColumn)
        End Function
        
        Public Sub SetDateCmpltdNull()
            Me(Me.tabletTasksImport.DateCmpltdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRcrngWkDyNull() As Boolean
            Return Me.IsNull(Me.tabletTasksImport.RcrngWkDyColumn)
        End Function
        
        Public Sub SetRcrngWkDyNull()
            Me(Me.tabletTasksImport.RcrngWkDyColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRcrngEndDateNull() As Boolean
            Return Me.IsNull(Me.tabletTasksImport.RcrngEndDateColumn)
        End Function
        
        Public Sub SetRcrngEndDateNull()
            Me(Me.tabletTasksImport.RcrngEndDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDrtnHrsNull() As Boolean
            Return Me.IsNull(Me.tabletTasksImport.DrtnHrsColumn)
        End Function
        
        Public Sub SetDrtnHrsNull()
            Me(Me.tabletTasksImport.DrtnHrsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsInactvNull() As Boolean
            Return Me.IsNull(Me.tabletTasksImport.InactvColumn)
        End Function
        
        Public Sub SetInactvNull()
            Me(Me.tabletTasksImport.InactvColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TasksRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TasksRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TasksRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TasksRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblCategoriesTasksRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblCategoriesTasksRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblCategoriesTasksRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblCategoriesTasksRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblImportanceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblImportanceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblImportanceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblImportanceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblRepeatMonthsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblRepeatMonthsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblRepeatMonthsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblRepeatMonthsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblRepeatTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblRepeatTypesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblRepeatTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblRepeatTypesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tTasksImportRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tTasksImportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tTasksImportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tTasksImportRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TasksCategoriesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TasksCategoriesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TasksCategoriesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TasksCategoriesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TasksTitlesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TasksTitlesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TasksTitlesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TasksTitlesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblNumbersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblNumbersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblNumbersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblNumbersRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tTasksExportRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tTasksExportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tTasksExportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tTasksExportRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblTrialRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblTrialRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblTrialRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblTrialRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
