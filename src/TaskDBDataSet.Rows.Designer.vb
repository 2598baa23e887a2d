Partial Public Class TaskDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TasksRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRcrngPlanEndDateNull() As Boolean
            Return Me.IsNull(Me.tableTasks.RcrngPlanEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRcrngPlanEndDateNull()
            Me(Me.tableTasks.RcrngPlanEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRcrngPlanIntrvlNull() As Boolean
            Return Me.IsNull(Me.tableTasks.RcrngPlanIntrvlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRcrngPlanIntrvlNull()
            Me(Me.tableTasks.RcrngPlanIntrvlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRcrngPlanDateNull() As Boolean
            Return Me.IsNull(Me.tableTasks.RcrngPlanDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRcrngPlanDateNull()
            Me(Me.tableTasks.RcrngPlanDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanDateAprvdNull() As Boolean
            Return Me.IsNull(Me.tableTasks.PlanDateAprvdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanDateAprvdNull()
            Me(Me.tableTasks.PlanDateAprvdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRmdrDateNull() As Boolean
            Return Me.IsNull(Me.tableTasks.RmdrDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRmdrDateNull()
            Me(Me.tableTasks.RmdrDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRcrngPlanWkDyNull() As Boolean
            Return Me.IsNull(Me.tableTasks.RcrngPlanWkDyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRcrngPlanWkDyNull()
            Me(Me.tableTasks.RcrngPlanWkDyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRcrngPlanMthDyNull() As Boolean
            Return Me.IsNull(Me.tableTasks.RcrngPlanMthDyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRcrngPlanMthDyNull()
            Me(Me.tableTasks.RcrngPlanMthDyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRcrngPlanYrMthNull() As Boolean
            Return Me.IsNull(Me.tableTasks.RcrngPlanYrMthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRcrngPlanYrMthNull()
            Me(Me.tableTasks.RcrngPlanYrMthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanDateAllNull() As Boolean
            Return Me.IsNull(Me.tableTasks.PlanDateAllColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanDateAllNull()
            Me(Me.tableTasks.PlanDateAllColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIndpndtStartDateNull() As Boolean
            Return Me.IsNull(Me.tableTasks.IndpndtStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIndpndtStartDateNull()
            Me(Me.tableTasks.IndpndtStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIndpndtEndDateNull() As Boolean
            Return Me.IsNull(Me.tableTasks.IndpndtEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIndpndtEndDateNull()
            Me(Me.tableTasks.IndpndtEndDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblCategoriesTasksRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCategoriesTasks As tblCategoriesTasksDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCategoriesTasks = CType(Me.Table,tblCategoriesTasksDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CtgryID() As Integer
            Get
                Return CType(Me(Me.tabletblCategoriesTasks.CtgryIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCategoriesTasks.CtgryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ctgry() As String
            Get
                Return CType(Me(Me.tabletblCategoriesTasks.CtgryColumn),String)
            End Get
            Set
                Me(Me.tabletblCategoriesTasks.CtgryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTasksRows() As TasksRow()
            If (Me.Table.ChildRelations("tblCategoriesTasks_Tasks") Is Nothing) Then
                Return New TasksRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblCategoriesTasks_Tasks")),TasksRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblImportanceRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblImportance As tblImportanceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblImportance = CType(Me.Table,tblImportanceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImprtncID() As Byte
            Get
                Return CType(Me(Me.tabletblImportance.ImprtncIDColumn),Byte)
            End Get
            Set
                Me(Me.tabletblImportance.ImprtncIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ttl() As String
            Get
                Return CType(Me(Me.tabletblImportance.TtlColumn),String)
            End Get
            Set
                Me(Me.tabletblImportance.TtlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTasksRows() As TasksRow()
            If (Me.Table.ChildRelations("tblImportance_Tasks") Is Nothing) Then
                Return New TasksRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblImportance_Tasks")),TasksRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblRepeatMonthsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblRepeatMonths As tblRepeatMonthsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblRepeatMonths = CType(Me.Table,tblRepeatMonthsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MthID() As Byte
            Get
                Return CType(Me(Me.tabletblRepeatMonths.MthIDColumn),Byte)
            End Get
            Set
                Me(Me.tabletblRepeatMonths.MthIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ttl() As String
            Get
                Return CType(Me(Me.tabletblRepeatMonths.TtlColumn),String)
            End Get
            Set
                Me(Me.tabletblRepeatMonths.TtlColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblRepeatTypesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblRepeatTypes As tblRepeatTypesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblRepeatTypes = CType(Me.Table,tblRepeatTypesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeID() As Byte
            Get
                Return CType(Me(Me.tabletblRepeatTypes.TypeIDColumn),Byte)
            End Get
            Set
                Me(Me.tabletblRepeatTypes.TypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ttl() As String
            Get
                Return CType(Me(Me.tabletblRepeatTypes.TtlColumn),String)
            End Get
            Set
                Me(Me.tabletblRepeatTypes.TtlColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tTasksImportRow
        Inherits Global.System.Data.DataRow
        
        Private tabletTasksImport As tTasksImportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletTasksImport = CType(Me.Table,tTasksImportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeAdded() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.TimeAddedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeAdded' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.TimeAddedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntryID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.EntryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntryID' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.EntryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ttl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.TtlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ttl' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.TtlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.DueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DueDate' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.DueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nts() As String
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.NtsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nts' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.NtsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ctgry() As String
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.CtgryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ctgry' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.CtgryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Imprtnc() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.ImprtncColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imprtnc' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.ImprtncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TtlWrk() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.TtlWrkColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TtlWrk' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.TtlWrkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RmdrSet() As Boolean
            Get
                Return CType(Me(Me.tabletTasksImport.RmdrSetColumn),Boolean)
            End Get
            Set
                Me(Me.tabletTasksImport.RmdrSetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RmdrDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.RmdrDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RmdrDateTime' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.RmdrDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateCmpltd() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.DateCmpltdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateCmpltd' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.DateCmpltdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cmplt() As Boolean
            Get
                Return CType(Me(Me.tabletTasksImport.CmpltColumn),Boolean)
            End Get
            Set
                Me(Me.tabletTasksImport.CmpltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rcrng() As Boolean
            Get
                Return CType(Me(Me.tabletTasksImport.RcrngColumn),Boolean)
            End Get
            Set
                Me(Me.tabletTasksImport.RcrngColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcrngType() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.RcrngTypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcrngType' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.RcrngTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcrngWkDy() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.RcrngWkDyColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcrngWkDy' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.RcrngWkDyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcrngMthDy() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.RcrngMthDyColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcrngMthDy' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.RcrngMthDyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcrngYrMth() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.RcrngYrMthColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcrngYrMth' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.RcrngYrMthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcrngIntrvl() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.RcrngIntrvlColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcrngIntrvl' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.RcrngIntrvlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeMdfd() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.TimeMdfdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeMdfd' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.TimeMdfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcrngEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletTasksImport.RcrngEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcrngEndDate' in table 'tTasksImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletTasksImport.RcrngEndDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
