Partial Public Class TaskDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TasksRow
        Inherits Global.System.Data.DataRow
        
        Private tableTasks As TasksDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeUpdtd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTasks.TimeUpdtdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeUpdtd' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.TimeUpdtdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeMdfd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTasks.TimeMdfdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeMdfd' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.TimeMdfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ttl() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.TtlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ttl' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.TtlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nts() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.NtsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nts' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.NtsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Inactv() As Boolean
            Get
                Return CType(Me(Me.tableTasks.InactvColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.InactvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Done() As Boolean
            Get
                Return CType(Me(Me.tableTasks.DoneColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.DoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DoneDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTasks.DoneDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoneDate' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.DoneDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndpndtDue() As Boolean
            Get
                Return CType(Me(Me.tableTasks.IndpndtDueColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.IndpndtDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTasks.DueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DueDate' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.DueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndpndtFocus() As Boolean
            Get
                Return CType(Me(Me.tableTasks.IndpndtFocusColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.IndpndtFocusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ctgry() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.CtgryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ctgry' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.CtgryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DrtnHrs() As Decimal
            Get
                Return CType(Me(Me.tableTasks.DrtnHrsColumn),Decimal)
            End Get
            Set
                Me(Me.tableTasks.DrtnHrsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTasks.PlanDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanDate' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.PlanDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdvncDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTasks.AdvncDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdvncDate' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.AdvncDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrtyTdy() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTasks.PrtyTdyColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrtyTdy' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.PrtyTdyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rmdr() As Boolean
            Get
                Return CType(Me(Me.tableTasks.RmdrColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.RmdrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RmdrTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTasks.RmdrTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RmdrTime' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.RmdrTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AprvlNts() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTasks.AprvlNtsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AprvlNts' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.AprvlNtsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Imprtnc() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTasks.ImprtncColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imprtnc' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.ImprtncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SrcImprtOutlk() As Boolean
            Get
                Return CType(Me(Me.tableTasks.SrcImprtOutlkColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.SrcImprtOutlkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InPrgrs() As Boolean
            Get
                Return CType(Me(Me.tableTasks.InPrgrsColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.InPrgrsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Actv() As Boolean
            Get
                Return CType(Me(Me.tableTasks.ActvColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.ActvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DsplyShrtSts() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.DsplyShrtStsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DsplyShrtSts' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.DsplyShrtStsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DsplyLngSts() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.DsplyLngStsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DsplyLngSts' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.DsplyLngStsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DsplyRlvnc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.DsplyRlvncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DsplyRlvnc' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.DsplyRlvncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DsplyIndpndt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.DsplyIndpndtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DsplyIndpndt' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.DsplyIndpndtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DsplyDrtnHrs() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.DsplyDrtnHrsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DsplyDrtnHrs' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.DsplyDrtnHrsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DsplyLngPrtyTdy() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.DsplyLngPrtyTdyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DsplyLngPrtyTdy' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.DsplyLngPrtyTdyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DsplyImprtnc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.DsplyImprtncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DsplyImprtnc' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.DsplyImprtncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DsplyUrgncy() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.DsplyUrgncyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DsplyUrgncy' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.DsplyUrgncyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MsngPrnt() As Boolean
            Get
                Return CType(Me(Me.tableTasks.MsngPrntColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.MsngPrntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DrtnHrsDflt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTasks.DrtnHrsDfltColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrtnHrsDflt' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.DrtnHrsDfltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NtsLngth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTasks.NtsLngthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NtsLngth' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.NtsLngthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Extrnl() As Boolean
            Get
                Return CType(Me(Me.tableTasks.ExtrnlColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.ExtrnlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DsplyRcrngPlan() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.DsplyRcrngPlanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DsplyRcrngPlan' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.DsplyRcrngPlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Due() As Boolean
            Get
                Return CType(Me(Me.tableTasks.DueColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.DueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcrngPlan() As Boolean
            Get
                Return CType(Me(Me.tableTasks.RcrngPlanColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.RcrngPlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcrngPlanType() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTasks.RcrngPlanTypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcrngPlanType' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.RcrngPlanTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcrngPlanStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTasks.RcrngPlanStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcrngPlanStartDate' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.RcrngPlanStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcrngPlanEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTasks.RcrngPlanEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcrngPlanEndDate' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.RcrngPlanEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcrngPlanIntrvl() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTasks.RcrngPlanIntrvlColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcrngPlanIntrvl' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.RcrngPlanIntrvlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcrngPlanMo() As Boolean
            Get
                Return CType(Me(Me.tableTasks.RcrngPlanMoColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.RcrngPlanMoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcrngPlanTu() As Boolean
            Get
                Return CType(Me(Me.tableTasks.RcrngPlanTuColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.RcrngPlanTuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcrngPlanWe() As Boolean
            Get
                Return CType(Me(Me.tableTasks.RcrngPlanWeColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.RcrngPlanWeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcrngPlanTh() As Boolean
            Get
                Return CType(Me(Me.tableTasks.RcrngPlanThColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.RcrngPlanThColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RcrngPlanFr() As Boolean
            Get
                Return CType(Me(Me.tableTasks.RcrngPlanFrColumn),Boolean)
            End Get
            Set
                Me(Me.tableTasks.RcrngPlanFrColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
