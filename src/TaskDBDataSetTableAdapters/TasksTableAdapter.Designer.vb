Namespace TaskDBDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TasksTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _transaction As Global.System.Data.SqlServerCe.SqlCeTransaction
        
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlServerCe.SqlCeTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Tasks"
            tableMapping.ColumnMappings.Add("TaskID", "TaskID")
            tableMapping.ColumnMappings.Add("TaskIDOutlk", "TaskIDOutlk")
            tableMapping.ColumnMappings.Add("TimeAdded", "TimeAdded")
            tableMapping.ColumnMappings.Add("TimeUpdtd", "TimeUpdtd")
            tableMapping.ColumnMappings.Add("TimeMdfd", "TimeMdfd")
            tableMapping.ColumnMappings.Add("Ttl", "Ttl")
            tableMapping.ColumnMappings.Add("Nts", "Nts")
            tableMapping.ColumnMappings.Add("Inactv", "Inactv")
            tableMapping.ColumnMappings.Add("Done", "Done")
            tableMapping.ColumnMappings.Add("DoneDate", "DoneDate")
            tableMapping.ColumnMappings.Add("IndpndtDue", "IndpndtDue")
            tableMapping.ColumnMappings.Add("DueDate", "DueDate")
            tableMapping.ColumnMappings.Add("IndpndtFocus", "IndpndtFocus")
            tableMapping.ColumnMappings.Add("Ctgry", "Ctgry")
            tableMapping.ColumnMappings.Add("DrtnHrs", "DrtnHrs")
            tableMapping.ColumnMappings.Add("PlanDate", "PlanDate")
            tableMapping.ColumnMappings.Add("AdvncDate", "AdvncDate")
            tableMapping.ColumnMappings.Add("PrtyTdy", "PrtyTdy")
            tableMapping.ColumnMappings.Add("Rmdr", "Rmdr")
            tableMapping.ColumnMappings.Add("RmdrTime", "RmdrTime")
            tableMapping.ColumnMappings.Add("AprvlNts", "AprvlNts")
            tableMapping.ColumnMappings.Add("Imprtnc", "Imprtnc")
            tableMapping.ColumnMappings.Add("SrcImprtOutlk", "SrcImprtOutlk")
            tableMapping.ColumnMappings.Add("InPrgrs", "InPrgrs")
            tableMapping.ColumnMappings.Add("Due", "Due")
            tableMapping.ColumnMappings.Add("RcrngPlan", "RcrngPlan")
            tableMapping.ColumnMappings.Add("RcrngPlanType", "RcrngPlanType")
            tableMapping.ColumnMappings.Add("RcrngPlanStartDate", "RcrngPlanStartDate")
            tableMapping.ColumnMappings.Add("RcrngPlanEndDate", "RcrngPlanEndDate")
            tableMapping.ColumnMappings.Add("RcrngPlanIntrvl", "RcrngPlanIntrvl")
            tableMapping.ColumnMappings.Add("RcrngPlanMo", "RcrngPlanMo")
            tableMapping.ColumnMappings.Add("RcrngPlanTu", "RcrngPlanTu")
            tableMapping.ColumnMappings.Add("RcrngPlanWe", "RcrngPlanWe")
            tableMapping.ColumnMappings.Add("RcrngPlanTh", "RcrngPlanTh")
            tableMapping.ColumnMappings.Add("RcrngPlanFr", "RcrngPlanFr")
            tableMapping.ColumnMappings.Add("RcrngPlanSa", "RcrngPlanSa")
            tableMapping.ColumnMappings.Add("RcrngPlanSu", "RcrngPlanSu")
            tableMapping.ColumnMappings.Add("RcrngPlanDate", "RcrngPlanDate")
            tableMapping.ColumnMappings.Add("PlanDateAprvd", "PlanDateAprvd")
            tableMapping.ColumnMappings.Add("RmdrDate", "RmdrDate")
            tableMapping.ColumnMappings.Add("DrtnTmCnsmg", "DrtnTmCnsmg")
            tableMapping.ColumnMappings.Add("IndpndtShort", "IndpndtShort")
            tableMapping.ColumnMappings.Add("IndpndtLong", "IndpndtLong")
            tableMapping.ColumnMappings.Add("IndpndtStartDate", "IndpndtStartDate")
            tableMapping.ColumnMappings.Add("IndpndtMid", "IndpndtMid")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Tasks] WHERE (([TaskID] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TaskID", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Tasks] ([TaskIDOutlk], [TimeAdded], [TimeUpdtd], [TimeMdfd], [Ttl], "& _ 
                "[Nts], [Inactv], [Done], [DoneDate], [IndpndtDue], [DueDate], [IndpndtFocus], [C"& _ 
                "tgry], [DrtnHrs], [PlanDate], [AdvncDate], [PrtyTdy], [Rmdr], [RmdrTime], [AprvlN"& _ 
                "ts], [Imprtnc], [SrcImprtOutlk], [InPrgrs], [Due], [RcrngPlan], [RcrngPlanType], "& _ 
                "[RcrngPlanStartDate], [RcrngPlanEndDate], [RcrngPlanIntrvl], [RcrngPlanMo], [Rcrn"& _ 
                "gPlanTu], [RcrngPlanWe], [RcrngPlanTh], [RcrngPlanFr], [RcrngPlanSa], [RcrngPlanS"& _ 
                "u], [RcrngPlanDate], [PlanDateAprvd], [RmdrDate], [DrtnTmCnsmg], [IndpndtShort], "& _ 
                "[IndpndtLong], [IndpndtStartDate], [IndpndtMid]) VALUES (@p1, @p2, @p3, @p4, @p5,"& _ 
                " @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, "& _ 
                "@p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29, @p30, @p31, @p32, @p3"& _ 
                "3, @p34, @p35, @p36, @p37, @p38, @p39, @p40, @p41, @p42, @p43, @p44)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TaskIDOutlk", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TimeAdded", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TimeUpdtd", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TimeMdfd", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Ttl", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p6", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Nts", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p7", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Inactv", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p8", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Done", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p9", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DoneDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p10", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndpndtDue", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p11", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DueDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p12", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndpndtFocus", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Ctgry", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DrtnHrs", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p15", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PlanDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p16", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "AdvncDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p17", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PrtyTdy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p18", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Rmdr", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p19", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RmdrTime", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p20", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "AprvlNts", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p21", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Imprtnc", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p22", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SrcImprtOutlk", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p23", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "InPrgrs", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p24", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Due", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p25", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlan", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p26", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanType", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p27", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanStartDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p28", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanEndDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p29", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanIntrvl", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p30", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanMo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p31", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanTu", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p32", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanWe", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p33", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanTh", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p34", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanFr", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p35", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanSa", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p36", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanSu", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p37", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p38", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PlanDateAprvd", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p39", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RmdrDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p40", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DrtnTmCnsmg", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p41", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndpndtShort", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p42", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndpndtLong", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p43", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndpndtStartDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p44", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndpndtMid", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Tasks] SET [TaskIDOutlk] = @p1, [TimeAdded] = @p2, [TimeUpdtd] = @p3, [Ti"& _ 
                "meMdfd] = @p4, [Ttl] = @p5, [Nts] = @p6, [Inactv] = @p7, [Done] = @p8, [DoneDate]"& _ 
                " = @p9, [IndpndtDue] = @p10, [DueDate] = @p11, [IndpndtFocus] = @p12, [Ctgry] = @"& _ 
                "p13, [DrtnHrs] = @p14, [PlanDate] = @p15, [AdvncDate] = @p16, [PrtyTdy] = @p17, ["& _ 
                "Rmdr] = @p18, [RmdrTime] = @p19, [AprvlNts] = @p20, [Imprtnc] = @p21, [SrcImprtO"& _ 
                "utlk] = @p22, [InPrgrs] = @p23, [Due] = @p24, [RcrngPlan] = @p25, [RcrngPlanType]"& _ 
                " = @p26, [RcrngPlanStartDate] = @p27, [RcrngPlanEndDate] = @p28, [RcrngPlanIntrv"& _ 
                "l] = @p29, [RcrngPlanMo] = @p30, [RcrngPlanTu] = @p31, [RcrngPlanWe] = @p32, [Rc"& _ 
                "rngPlanTh] = @p33, [RcrngPlanFr] = @p34, [RcrngPlanSa] = @p35, [RcrngPlanSu] = @p"& _ 
                "36, [RcrngPlanDate] = @p37, [PlanDateAprvd] = @p38, [RmdrDate] = @p39, [DrtnTmCns"& _ 
                "mg] = @p40, [IndpndtShort] = @p41, [IndpndtLong] = @p42, [IndpndtStartDate] = @p4"& _ 
                "3, [IndpndtMid] = @p44 WHERE (([TaskID] = @p45))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TaskIDOutlk", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TimeAdded", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TimeUpdtd", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TimeMdfd", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Ttl", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p6", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Nts", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p7", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Inactv", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p8", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Done", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p9", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DoneDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p10", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndpndtDue", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p11", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DueDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p12", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndpndtFocus", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Ctgry", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DrtnHrs", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p15", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PlanDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p16", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "AdvncDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p17", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PrtyTdy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p18", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Rmdr", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p19", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RmdrTime", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p20", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "AprvlNts", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p21", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Imprtnc", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p22", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SrcImprtOutlk", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p23", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "InPrgrs", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p24", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Due", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p25", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlan", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p26", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanType", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p27", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanStartDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p28", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanEndDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p29", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanIntrvl", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p30", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanMo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p31", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanTu", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p32", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanWe", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p33", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanTh", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p34", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanFr", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p35", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanSa", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p36", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanSu", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p37", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RcrngPlanDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p38", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PlanDateAprvd", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p39", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RmdrDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p40", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DrtnTmCnsmg", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p41", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndpndtShort", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p42", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndpndtLong", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p43", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndpndtStartDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p44", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndpndtMid", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p45", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TaskID", Global.System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = My.MySettings.Default.TaskDBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(19) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT * FROM Tasks"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (Inactv = 0)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (TimeAdded > GETDATE() - 1)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (RcrngPlan = 0) AND (Done = 0)"& _ 
                " AND (Inactv = 0) AND (PlanDate IS NOT NULL) AND (PlanDate <= GETDATE()) AND (@Le"& _ 
                "ft = 1) AND (AdvncDate IS NULL OR AdvncDate <= GETDATE() - 1) AND (PlanDate > GET"& _ 
                "DATE() - 1) OR (RcrngPlan = 0) AND (Done = 0) AND (Inactv = 0) AND (PlanDate IS N"& _ 
                "OT NULL) AND (PlanDate <= GETDATE() - 1) AND (@Left = 1) OR (RcrngPlan = 0) AND ("& _ 
                "Done = 0) AND (Inactv = 0) AND (PlanDate IS NOT NULL) AND (PlanDate <= GETDATE()"& _ 
                " + 7) AND (AdvncDate IS NOT NULL) AND (PlanDate > GETDATE() - 1) AND (@Done = 1) "& _ 
                "AND (AdvncDate > GETDATE() - 1) AND (AdvncDate <= GETDATE())"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Left", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Done", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(4) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (RcrngPlan = 0) AND (Done = 0)"& _ 
                " AND (Inactv = 0) AND (PlanDate IS NOT NULL) AND (PlanDate <= GETDATE() - DATEPA"& _ 
                "RT(dw, GETDATE() - 1) + 14) AND (@Left = 1) AND (AprvlNts IS NULL) AND (Nts IS NO"& _ 
                "T NULL) AND (DATALENGTH(Nts) / 2 <= 5) OR (RcrngPlan = 0) AND (Done = 0) AND (Ina"& _ 
                "ctv = 0) AND (PlanDate IS NOT NULL) AND (PlanDate <= GETDATE() - DATEPART(dw, GET"& _ 
                "DATE() - 1) + 14) AND (Nts IS NOT NULL) AND (DATALENGTH(Nts) / 2 > 5) AND (@Done "& _ 
                "= 1) OR (RcrngPlan = 0) AND (Done = 0) AND (Inactv = 0) AND (PlanDate IS NOT NULL"& _ 
                ") AND (PlanDate <= GETDATE() - DATEPART(dw, GETDATE() - 1) + 14) AND (@Left = 1) "& _ 
                "AND (AprvlNts IS NOT NULL) AND (Nts IS NOT NULL) AND (DATALENGTH(Nts) / 2 <= 5) A"& _ 
                "ND (DATALENGTH(Nts) / 2 < AprvlNts) OR (RcrngPlan = 0) AND (Done = 0) AND (Inactv"& _ 
                " = 0) AND (PlanDate IS NOT NULL) AND (PlanDate <= GETDATE() - DATEPART(dw, GETDAT"& _ 
                "E() - 1) + 14) AND (AprvlNts >= AprvlNts) AND (Nts IS NOT NULL) AND (DATALENGTH(N"& _ 
                "ts) / 2 >= AprvlNts) AND (@Done = 1) OR (RcrngPlan = 0) AND (Inactv = 0) AND (Pla"& _ 
                "nDate IS NOT NULL) AND (PlanDate <= GETDATE() - DATEPART(dw, GETDATE() - 1) + 14)"& _ 
                " AND (@Left = 1) AND (AprvlNts > 0) AND (Nts IS NULL) OR (RcrngPlan = 0) AND (Ina"& _ 
                "ctv = 0) AND (PlanDate IS NOT NULL) AND (PlanDate <= GETDATE() - DATEPART(dw, GET"& _ 
                "DATE() - 1) + 14) AND (@Left = 1) AND (AprvlNts IS NULL) AND (Nts IS NULL) OR (Rc"& _ 
                "rngPlan = 0) AND (Inactv = 0) AND (PlanDate IS NOT NULL) AND (PlanDate <= GETDATE"& _ 
                "() - DATEPART(dw, GETDATE() - 1) + 14) AND (AprvlNts = 0) AND (Nts IS NULL) AND ("& _ 
                "@Done = 1)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Left", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Done", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(5) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (Done = 0) AND (Inactv = 0) AN"& _ 
                "D (PlanDate <= GETDATE() - DATEPART(dw, GETDATE() - 1) + 14) AND (@Left = 1) AND "& _ 
                "(PlanDateAprvd IS NULL OR PlanDateAprvd <> PlanDate OR PlanDateAprvd <= GETDATE()"& _ 
                " - 1) AND (PlanDate IS NOT NULL) OR (Done = 0) AND (Inactv = 0) AND (PlanDate <= "& _ 
                "GETDATE() - DATEPART(dw, GETDATE() - 1) + 14) AND (@Left = 1) AND (PlanDate <= GE"& _ 
                "TDATE() - 1) AND (PlanDate IS NOT NULL) OR (Done = 0) AND (Inactv = 0) AND (PlanD"& _ 
                "ate <= GETDATE() - DATEPART(dw, GETDATE() - 1) + 14) AND (PlanDateAprvd IS NOT NU"& _ 
                "LL) AND (PlanDate > GETDATE() - 1) AND (PlanDate IS NOT NULL) AND (@Done = 1) AND"& _ 
                " (PlanDateAprvd = PlanDate)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Left", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Done", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(6) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (Done = 0) AND (Inactv = 0) AN"& _ 
                "D (PlanDate <= GETDATE() - DATEPART(dw, GETDATE() - 1) + 14) AND (@Left = 1) AND "& _ 
                "(Ctgry IS NULL) AND (TimeAdded <= GETDATE() - 1) OR (Done = 0) AND (Inactv = 0) A"& _ 
                "ND (PlanDate <= GETDATE() - DATEPART(dw, GETDATE() - 1) + 14) AND (Ctgry IS NOT N"& _ 
                "ULL) AND (TimeAdded <= GETDATE() - 1) AND (@Done = 1)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Left", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Done", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(7) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (Done = 0) AND (Inactv = 0) AN"& _ 
                "D (RcrngPlan = 0) AND (Due = 1) AND (PlanDate IS NULL OR PlanDate <= GETDATE() + "& _ 
                "7) AND (@Left = 1) AND (DueDate IS NULL) AND (TimeAdded <= GETDATE() - 1) OR (Don"& _ 
                "e = 0) AND (Inactv = 0) AND (RcrngPlan = 0) AND (PlanDate IS NULL OR PlanDate <= "& _ 
                "GETDATE() + 7) AND (@Left = 1) AND (DueDate IS NULL) AND (TimeAdded <= GETDATE()"& _ 
                " - 1) AND (IndpndtDue = 1) OR (Done = 0) AND (Inactv = 0) AND (RcrngPlan = 0) AND"& _ 
                " (Due = 1) AND (PlanDate IS NULL OR PlanDate <= GETDATE() + 7) AND (DueDate IS NO"& _ 
                "T NULL) AND (TimeAdded <= GETDATE() - 1) AND (@Done = 1) OR (Done = 0) AND (Inact"& _ 
                "v = 0) AND (RcrngPlan = 0) AND (PlanDate IS NULL OR PlanDate <= GETDATE() + 7) AN"& _ 
                "D (DueDate IS NOT NULL) AND (TimeAdded <= GETDATE() - 1) AND (IndpndtDue = 1) AND"& _ 
                " (@Done = 1)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Left", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Done", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(8) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (Done = 0) AND (Inactv = 0) AN"& _ 
                "D (PlanDate <= GETDATE() - DATEPART(dw, GETDATE() - 1) + 14) AND (@Left = 1) AND "& _ 
                "(DrtnHrs = 0) AND (DrtnTmCnsmg = 0) AND (TimeAdded <= GETDATE() - 1) OR (Done = 0"& _ 
                ") AND (Inactv = 0) AND (@Left = 1) AND (DrtnHrs = 0) AND (DrtnTmCnsmg = 0) AND (T"& _ 
                "imeAdded <= GETDATE() - 1) AND (DueDate <= GETDATE() - DATEPART(dw, GETDATE() - 1"& _ 
                ") + 14) OR (Done = 0) AND (Inactv = 0) AND (@Left = 1) AND (DrtnHrs = 0) AND (Drt"& _ 
                "nTmCnsmg = 0) AND (TimeAdded <= GETDATE() - 1) AND (IndpndtFocus = 1) OR (Done = "& _ 
                "0) AND (Inactv = 0) AND (PlanDate <= GETDATE() - DATEPART(dw, GETDATE() - 1) + 14"& _ 
                ") AND (DrtnHrs > 0) AND (TimeAdded <= GETDATE() - 1) AND (@Done = 1) OR (Done = 0"& _ 
                ") AND (Inactv = 0) AND (PlanDate <= GETDATE() - DATEPART(dw, GETDATE() - 1) + 14)"& _ 
                " AND (DrtnTmCnsmg = 1) AND (TimeAdded <= GETDATE() - 1) AND (@Done = 1) OR (Done "& _ 
                "= 0) AND (Inactv = 0) AND (DrtnHrs > 0) AND (TimeAdded <= GETDATE() - 1) AND (Due"& _ 
                "Date <= GETDATE() - DATEPART(dw, GETDATE() - 1) + 14) AND (@Done = 1) OR (Done = "& _ 
                "0) AND (Inactv = 0) AND (DrtnTmCnsmg = 1) AND (TimeAdded <= GETDATE() - 1) AND (D"& _ 
                "ueDate <= GETDATE() - DATEPART(dw, GETDATE() - 1) + 14) AND (@Done = 1) OR (Done "& _ 
                "= 0) AND (Inactv = 0) AND (DrtnHrs > 0) AND (TimeAdded <= GETDATE() - 1) AND (Ind"& _ 
                "pndtFocus = 1) AND (@Done = 1) OR (Done = 0) AND (Inactv = 0) AND (DrtnTmCnsmg = "& _ 
                "1) AND (TimeAdded <= GETDATE() - 1) AND (IndpndtFocus = 1) AND (@Done = 1)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Left", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Done", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(9) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (Done = 0) AND (Inactv = 0) AN"& _ 
                "D (IndpndtFocus = 0) AND (@Short = 1) AND (IndpndtShort = 1) OR (Done = 0) AND (I"& _ 
                "nactv = 0) AND (IndpndtFocus = 0) AND (@Intrmdt = 1) AND (IndpndtMid = 1) OR (Don"& _ 
                "e = 0) AND (Inactv = 0) AND (IndpndtFocus = 0) AND (@Long = 1) AND (IndpndtLong ="& _ 
                " 1)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Short", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Intrmdt", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Long", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(10) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (Done = 0) AND (Inactv = 0) AN"& _ 
                "D (IndpndtFocus = 1) AND (@Left = 1) AND (PlanDate IS NULL OR PlanDate > GETDATE("& _ 
                ") + 7) OR (Done = 0) AND (Inactv = 0) AND (IndpndtFocus = 1) AND (PlanDate IS NOT"& _ 
                " NULL) AND (@Done = 1) AND (PlanDate <= GETDATE() + 7)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Left", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Done", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(11) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (Done = 0) AND (Inactv = 0) AN"& _ 
                "D (PlanDate IS NOT NULL) AND (PlanDate <= GETDATE()) AND (DueDate IS NULL OR DueD"& _ 
                "ate >= GETDATE() + 7) AND (@Left = 1) AND (Imprtnc IS NULL) AND (InPrgrs = 0) AND"& _ 
                " (Rmdr = 0) OR (Done = 0) AND (Inactv = 0) AND (PlanDate IS NOT NULL) AND (PlanDa"& _ 
                "te <= GETDATE()) AND (DueDate IS NULL OR DueDate >= GETDATE() + 7) AND (Imprtnc I"& _ 
                "S NOT NULL) AND (@Done = 1) OR (Done = 0) AND (Inactv = 0) AND (PlanDate IS NOT N"& _ 
                "ULL) AND (PlanDate <= GETDATE()) AND (DueDate IS NULL OR DueDate >= GETDATE() + 7"& _ 
                ") AND (InPrgrs = 1) AND (@Done = 1) OR (Done = 0) AND (Inactv = 0) AND (PlanDate "& _ 
                "IS NOT NULL) AND (PlanDate <= GETDATE()) AND (DueDate IS NULL OR DueDate >= GETDA"& _ 
                "TE() + 7) AND (Rmdr = 1) AND (@Done = 1) AND (RmdrDate IS NOT NULL) AND (RmdrTime"& _ 
                " IS NOT NULL) OR (Done = 0) AND (Inactv = 0) AND (PlanDate IS NOT NULL) AND (Plan"& _ 
                "Date <= GETDATE()) AND (DueDate IS NULL OR DueDate >= GETDATE() + 7) AND (@Left ="& _ 
                " 1) AND (Imprtnc IS NULL) AND (InPrgrs = 0) AND (RmdrDate IS NULL) OR (Done = 0) "& _ 
                "AND (Inactv = 0) AND (PlanDate IS NOT NULL) AND (PlanDate <= GETDATE()) AND (DueD"& _ 
                "ate IS NULL OR DueDate >= GETDATE() + 7) AND (@Left = 1) AND (Imprtnc IS NULL) AN"& _ 
                "D (InPrgrs = 0) AND (RmdrTime IS NULL)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Left", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Done", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(12) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (PlanDate IS NOT NULL) AND (Do"& _ 
                "ne = 0) AND (Inactv = 0) AND (PlanDate <= GETDATE() - DATEPART(dw, GETDATE() - 1)"& _ 
                " + 14) AND (@Left = 1) AND (RcrngPlan = 0) AND (Due = 0) AND (IndpndtDue = 0) AND"& _ 
                " (IndpndtFocus = 0) AND (TimeAdded <= GETDATE() - 1) OR (PlanDate IS NOT NULL) AN"& _ 
                "D (Done = 0) AND (Inactv = 0) AND (PlanDate <= GETDATE() - DATEPART(dw, GETDATE("& _ 
                ") - 1) + 14) AND (RcrngPlan = 1) AND (TimeAdded <= GETDATE() - 1) AND (@Done = 1)"& _ 
                " OR (PlanDate IS NOT NULL) AND (Done = 0) AND (Inactv = 0) AND (PlanDate <= GETDA"& _ 
                "TE() - DATEPART(dw, GETDATE() - 1) + 14) AND (Due = 1) AND (TimeAdded <= GETDATE("& _ 
                ") - 1) AND (@Done = 1) OR (PlanDate IS NOT NULL) AND (Done = 0) AND (Inactv = 0) "& _ 
                "AND (PlanDate <= GETDATE() - DATEPART(dw, GETDATE() - 1) + 14) AND (IndpndtDue = "& _ 
                "1) AND (TimeAdded <= GETDATE() - 1) AND (@Done = 1) OR (PlanDate IS NOT NULL) AND"& _ 
                " (Done = 0) AND (Inactv = 0) AND (PlanDate <= GETDATE() - DATEPART(dw, GETDATE() "& _ 
                "- 1) + 14) AND (IndpndtFocus = 1) AND (TimeAdded <= GETDATE() - 1) AND (@Done = 1"& _ 
                ")"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Left", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Done", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(13) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (Done = 0) AND (Inactv = 0) AN"& _ 
                "D (RcrngPlan = 1) AND (PlanDate IS NULL OR PlanDate <= GETDATE() - DATEPART(dw, G"& _ 
                "ETDATE() - 1) + 21) AND (@Left = 1) AND (RcrngPlanStartDate IS NULL) AND (TimeAdd"& _ 
                "ed <= GETDATE() - 1) OR (Done = 0) AND (Inactv = 0) AND (RcrngPlan = 1) AND (Plan"& _ 
                "Date IS NULL OR PlanDate <= GETDATE() - DATEPART(dw, GETDATE() - 1) + 21) AND (@L"& _ 
                "eft = 1) AND (TimeAdded <= GETDATE() - 1) AND (RcrngPlanType IS NULL) OR (Done = "& _ 
                "0) AND (Inactv = 0) AND (RcrngPlan = 1) AND (PlanDate IS NULL OR PlanDate <= GETD"& _ 
                "ATE() - DATEPART(dw, GETDATE() - 1) + 21) AND (@Left = 1) AND (TimeAdded <= GETDA"& _ 
                "TE() - 1) AND (RcrngPlanIntrvl IS NULL) OR (Done = 0) AND (Inactv = 0) AND (RcrngP"& _ 
                "lan = 1) AND (PlanDate IS NULL OR PlanDate <= GETDATE() - DATEPART(dw, GETDATE() "& _ 
                "- 1) + 21) AND (@Left = 1) AND (TimeAdded <= GETDATE() - 1) AND (RcrngPlanDate IS"& _ 
                " NULL) OR (Done = 0) AND (Inactv = 0) AND (RcrngPlan = 1) AND (PlanDate IS NULL O"& _ 
                "R PlanDate <= GETDATE() - DATEPART(dw, GETDATE() - 1) + 21) AND (RcrngPlanStartDa"& _ 
                "te IS NOT NULL) AND (TimeAdded <= GETDATE() - 1) AND (RcrngPlanType IS NOT NULL) "& _ 
                "AND (RcrngPlanIntrvl IS NOT NULL) AND (RcrngPlanDate IS NOT NULL) AND (@Done = 1)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Left", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Done", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(14) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (Done = 0) AND (@Left = 1) AND"& _ 
                " (RcrngPlan = 0) AND (Due = 0) AND (IndpndtDue = 0) AND (IndpndtFocus = 0) AND (I"& _ 
                "ndpndtShort = 0) AND (IndpndtMid = 0) AND (IndpndtLong = 0) AND (Inactv = 0) AND ("& _ 
                "TimeAdded <= GETDATE() - DATEPART(d, GETDATE())) OR (Done = 0) AND (RcrngPlan = 1"& _ 
                ") AND (TimeAdded <= GETDATE() - DATEPART(d, GETDATE())) AND (@Done = 1) OR (Done "& _ 
                "= 0) AND (Due = 1) AND (TimeAdded <= GETDATE() - DATEPART(d, GETDATE())) AND (@Do"& _ 
                "ne = 1) OR (Done = 0) AND (IndpndtDue = 1) AND (TimeAdded <= GETDATE() - DATEPART"& _ 
                "(d, GETDATE())) AND (@Done = 1) OR (Done = 0) AND (IndpndtFocus = 1) AND (TimeAdd"& _ 
                "ed <= GETDATE() - DATEPART(d, GETDATE())) AND (@Done = 1) OR (Done = 0) AND (Indp"& _ 
                "ndtShort = 1) AND (TimeAdded <= GETDATE() - DATEPART(d, GETDATE())) AND (@Done = "& _ 
                "1) OR (Done = 0) AND (IndpndtMid = 1) AND (TimeAdded <= GETDATE() - DATEPART(d, G"& _ 
                "ETDATE())) AND (@Done = 1) OR (Done = 0) AND (IndpndtLong = 1) AND (TimeAdded <= "& _ 
                "GETDATE() - DATEPART(d, GETDATE())) AND (@Done = 1) OR (Done = 0) AND (Inactv = 1"& _ 
                ") AND (TimeAdded <= GETDATE() - DATEPART(d, GETDATE())) AND (@Done = 1)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Left", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Done", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(15) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (Inactv = 0) AND (Done = 0) AN"& _ 
                "D (PlanDate <= GETDATE() + 45) OR (Inactv = 0) AND (Done = 0) AND (RcrngPlanDate "& _ 
                "<= GETDATE() + 45) OR (Inactv = 0) AND (Done = 0) AND (IndpndtFocus = 1) OR (Inac"& _ 
                "tv = 0) AND (Done = 0) AND (DueDate IS NOT NULL) OR (Inactv = 0) AND (Done = 1) A"& _ 
                "ND (DoneDate >= GETDATE() - 14)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (Done = 0) AND (Inactv = 0) AN"& _ 
                "D (IndpndtFocus = 1)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (TaskIDOutlk IS NOT NULL)"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (Done = 0) AND (IndpndtStartDa"& _ 
                "te IS NOT NULL) AND (@Left = 1) AND (RcrngPlan = 0) AND (Due = 0) AND (IndpndtDue"& _ 
                " = 0) AND (IndpndtFocus = 0) AND (IndpndtShort = 0) AND (IndpndtMid = 0) AND (Ind"& _ 
                "pndtLong = 0) AND (Inactv = 0) OR (Done = 0) AND (IndpndtStartDate IS NOT NULL) A"& _ 
                "ND (IndpndtShort = 1) AND (GETDATE() >= DATEADD(month, 1, IndpndtStartDate) - DAT"& _ 
                "EPART(d, DATEADD(month, 1, IndpndtStartDate))) AND (@Done = 1) OR (Done = 0) AND "& _ 
                "(IndpndtStartDate IS NOT NULL) AND (IndpndtMid = 1) AND (GETDATE() >= DATEADD(mon"& _ 
                "th, 3, IndpndtStartDate) - DATEPART(d, DATEADD(month, 3, IndpndtStartDate))) AND ("& _ 
                "@Done = 1) OR (Done = 0) AND (IndpndtStartDate IS NOT NULL) AND (IndpndtLong = 1)"& _ 
                " AND (GETDATE() >= DATEADD(month, 12, IndpndtStartDate) - DATEPART(d, DATEADD(mon"& _ 
                "th, 12, IndpndtStartDate))) AND (@Done = 1)"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Left", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Done", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(19) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT AdvncDate, AprvlNts, Ctgry, Done, DoneDate, DrtnHrs, DrtnTmCnsmg, Due, Due"& _ 
                "Date, Imprtnc, InPrgrs, Inactv, IndpndtDue, IndpndtFocus, IndpndtLong, IndpndtMid"& _ 
                ", IndpndtShort, IndpndtStartDate, Nts, PlanDate, PlanDateAprvd, PrtyTdy, RcrngPla"& _ 
                "n, RcrngPlanDate, RcrngPlanEndDate, RcrngPlanFr, RcrngPlanIntrvl, RcrngPlanMo, Rc"& _ 
                "rngPlanSa, RcrngPlanStartDate, RcrngPlanSu, RcrngPlanTh, RcrngPlanTu, RcrngPlanTy"& _ 
                "pe, RcrngPlanWe, Rmdr, RmdrDate, RmdrTime, SrcImprtOutlk, TaskID, TaskIDOutlk, Ti"& _ 
                "meAdded, TimeMdfd, TimeUpdtd, Ttl FROM Tasks WHERE (Inactv = 0) AND (Done = 0) AN"& _ 
                "D (PlanDate <= GETDATE()) AND (@Left = 1) OR (Inactv = 0) AND (Done = 0) AND (Pla"& _ 
                "nDate IS NULL) AND (@Left = 1) AND (RcrngPlanDate <= GETDATE()) OR (Inactv = 0) A"& _ 
                "ND (Done = 1) AND (DoneDate > GETDATE() - 1) AND (@Done = 1) OR (Inactv = 0) AND "& _ 
                "(Done = 0) AND (PlanDate IS NULL) AND (@Left = 1) AND (RcrngPlanDate IS NULL) AND"& _ 
                " (DueDate <= GETDATE() + 7)"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Left", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Done", Global.System.Data.SqlDbType.Bit, 1024, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TaskDBDataSet.TasksDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillActive(ByVal dataTable As TaskDBDataSet.TasksDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataActive() As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAddedToday(ByVal dataTable As TaskDBDataSet.TasksDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataAddedToday() As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAdvancePlanDates(ByVal dataTable As TaskDBDataSet.TasksDataTable, ByVal Left As Boolean, ByVal Done As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataAdvancePlanDates(ByVal Left As Boolean, ByVal Done As Boolean) As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillApproveNotes(ByVal dataTable As TaskDBDataSet.TasksDataTable, ByVal Left As Boolean, ByVal Done As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataApproveNotes(ByVal Left As Boolean, ByVal Done As Boolean) As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillApprovePlanDates(ByVal dataTable As TaskDBDataSet.TasksDataTable, ByVal Left As Boolean, ByVal Done As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataApprovePlanDates(ByVal Left As Boolean, ByVal Done As Boolean) As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAssignCategories(ByVal dataTable As TaskDBDataSet.TasksDataTable, ByVal Left As Boolean, ByVal Done As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataAssignCategories(ByVal Left As Boolean, ByVal Done As Boolean) As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAssignDueDates(ByVal dataTable As TaskDBDataSet.TasksDataTable, ByVal Left As Boolean, ByVal Done As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataAssignDueDates(ByVal Left As Boolean, ByVal Done As Boolean) As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAssignDurations(ByVal dataTable As TaskDBDataSet.TasksDataTable, ByVal Left As Boolean, ByVal Done As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataAssignDurations(ByVal Left As Boolean, ByVal Done As Boolean) As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAssignFocus(ByVal dataTable As TaskDBDataSet.TasksDataTable, ByVal _Short As Boolean, ByVal Intrmdt As Boolean, ByVal _Long As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(_Short,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Intrmdt,Boolean)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(_Long,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataAssignFocus(ByVal _Short As Boolean, ByVal Intrmdt As Boolean, ByVal _Long As Boolean) As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(_Short,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Intrmdt,Boolean)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(_Long,Boolean)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAssignPlanDates(ByVal dataTable As TaskDBDataSet.TasksDataTable, ByVal Left As Boolean, ByVal Done As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataAssignPlanDates(ByVal Left As Boolean, ByVal Done As Boolean) As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAssignPriority(ByVal dataTable As TaskDBDataSet.TasksDataTable, ByVal Left As Boolean, ByVal Done As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataAssignPriority(ByVal Left As Boolean, ByVal Done As Boolean) As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAssignRelevance(ByVal dataTable As TaskDBDataSet.TasksDataTable, ByVal Left As Boolean, ByVal Done As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataAssignRelevance(ByVal Left As Boolean, ByVal Done As Boolean) As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAssignRepeats(ByVal dataTable As TaskDBDataSet.TasksDataTable, ByVal Left As Boolean, ByVal Done As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataAssignRepeats(ByVal Left As Boolean, ByVal Done As Boolean) As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAssignUrgency(ByVal dataTable As TaskDBDataSet.TasksDataTable, ByVal Left As Boolean, ByVal Done As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataAssignUrgency(ByVal Left As Boolean, ByVal Done As Boolean) As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillExport(ByVal dataTable As TaskDBDataSet.TasksDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataExport() As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillFocus(ByVal dataTable As TaskDBDataSet.TasksDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataFocus() As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillImport(ByVal dataTable As TaskDBDataSet.TasksDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(17)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataImport() As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(17)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillReassignUrgency(ByVal dataTable As TaskDBDataSet.TasksDataTable, ByVal Left As Boolean, ByVal Done As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(18)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataReassignUrgency(ByVal Left As Boolean, ByVal Done As Boolean) As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(18)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillWorkOn(ByVal dataTable As TaskDBDataSet.TasksDataTable, ByVal Left As Boolean, ByVal Done As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(19)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataWorkOn(ByVal Left As Boolean, ByVal Done As Boolean) As TaskDBDataSet.TasksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(19)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Left,Boolean)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Done,Boolean)
            Dim dataTable As TaskDBDataSet.TasksDataTable = New TaskDBDataSet.TasksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As TaskDBDataSet.TasksDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As TaskDBDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Tasks")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal p1 As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(p1,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal p1 As String, ByVal p2 As Date, ByVal p3 As Global.System.Nullable(Of Date), ByVal p4 As Global.System.Nullable(Of Date), ByVal p5 As String, ByVal p6 As String, ByVal p7 As Boolean, ByVal p8 As Boolean, ByVal p9 As Global.System.Nullable(Of Date), ByVal p10 As Boolean, ByVal p11 As Global.System.Nullable(Of Date), ByVal p12 As Boolean, ByVal p13 As String, ByVal p14 As Decimal, ByVal p15 As Global.System.Nullable(Of Date), ByVal p16 As Global.System.Nullable(Of Date), ByVal p17 As Global.System.Nullable(Of Byte), ByVal p18 As Boolean, ByVal p19 As Global.System.Nullable(Of Date), ByVal p20 As Global.System.Nullable(Of Short), ByVal p21 As Global.System.Nullable(Of Byte), ByVal p22 As Boolean, ByVal p23 As Boolean, ByVal p24 As Boolean, ByVal p25 As Boolean, ByVal p26 As Global.System.Nullable(Of Byte), ByVal p27 As Global.System.Nullable(Of Date), ByVal p28 As Global.System.Nullable(Of Date), ByVal p29 As Global.System.Nullable(Of Short), ByVal p30 As Boolean, ByVal p31 As Boolean, ByVal p32 As Boolean, ByVal p33 As Boolean, ByVal p34 As Boolean, ByVal p35 As Boolean, ByVal p36 As Boolean, ByVal p37 As Global.System.Nullable(Of Date), ByVal p38 As Global.System.Nullable(Of Date), ByVal p39 As Global.System.Nullable(Of Date), ByVal p40 As Boolean, ByVal p41 As Boolean, ByVal p42 As Boolean, ByVal p43 As Global.System.Nullable(Of Date), ByVal p44 As Boolean) As Integer
            If (p1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(p1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(p2,Date)
            If (p3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(p3.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (p4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(p4.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (p5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(p5,String)
            End If
            If (p6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(p6,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(p7,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(p8,Boolean)
            If (p9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(p9.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(p10,Boolean)
            If (p11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(p11.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(p12,Boolean)
            If (p13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(p13,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(p14,Decimal)
            If (p15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(p15.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (p16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(p16.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (p17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(p17.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(p18,Boolean)
            If (p19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(p19.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (p20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(p20.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (p21.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(p21.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(p22,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(p23,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(p24,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(p25,Boolean)
            If (p26.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(p26.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (p27.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(p27.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (p28.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(p28.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (p29.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(p29.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(p30,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(p31,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(p32,Boolean)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(p33,Boolean)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(p34,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(p35,Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(p36,Boolean)
            If (p37.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(p37.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (p38.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(p38.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (p39.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(p39.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(p40,Boolean)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(p41,Boolean)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(p42,Boolean)
            If (p43.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(p43.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(p44,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal p1 As String, ByVal p2 As Date, ByVal p3 As Global.System.Nullable(Of Date), ByVal p4 As Global.System.Nullable(Of Date), ByVal p5 As String, ByVal p6 As String, ByVal p7 As Boolean, ByVal p8 As Boolean, ByVal p9 As Global.System.Nullable(Of Date), ByVal p10 As Boolean, ByVal p11 As Global.System.Nullable(Of Date), ByVal p12 As Boolean, ByVal p13 As String, ByVal p14 As Decimal, ByVal p15 As Global.System.Nullable(Of Date), ByVal p16 As Global.System.Nullable(Of Date), ByVal p17 As Global.System.Nullable(Of Byte), ByVal p18 As Boolean, ByVal p19 As Global.System.Nullable(Of Date), ByVal p20 As Global.System.Nullable(Of Short), ByVal p21 As Global.System.Nullable(Of Byte), ByVal p22 As Boolean, ByVal p23 As Boolean, ByVal p24 As Boolean, ByVal p25 As Boolean, ByVal p26 As Global.System.Nullable(Of Byte), ByVal p27 As Global.System.Nullable(Of Date), ByVal p28 As Global.System.Nullable(Of Date), ByVal p29 As Global.System.Nullable(Of Short), ByVal p30 As Boolean, ByVal p31 As Boolean, ByVal p32 As Boolean, ByVal p33 As Boolean, ByVal p34 As Boolean, ByVal p35 As Boolean, ByVal p36 As Boolean, ByVal p37 As Global.System.Nullable(Of Date), ByVal p38 As Global.System.Nullable(Of Date), ByVal p39 As Global.System.Nullable(Of Date), ByVal p40 As Boolean, ByVal p41 As Boolean, ByVal p42 As Boolean, ByVal p43 As Global.System.Nullable(Of Date), ByVal p44 As Boolean, ByVal p45 As Integer) As Integer
            If (p1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(p1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(p2,Date)
            If (p3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(p3.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (p4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(p4.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (p5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(p5,String)
            End If
            If (p6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(p6,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(p7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(p8,Boolean)
            If (p9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(p9.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(p10,Boolean)
            If (p11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(p11.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(p12,Boolean)
            If (p13 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(p13,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(p14,Decimal)
            If (p15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(p15.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (p16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(p16.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (p17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(p17.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(p18,Boolean)
            If (p19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(p19.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (p20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(p20.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (p21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(p21.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(p22,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(p23,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(p24,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(p25,Boolean)
            If (p26.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(p26.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (p27.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(p27.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (p28.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(p28.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (p29.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(p29.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(p30,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(p31,Boolean)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(p32,Boolean)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(p33,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(p34,Boolean)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(p35,Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(p36,Boolean)
            If (p37.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(p37.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (p38.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(p38.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (p39.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(p39.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(p40,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(p41,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(p42,Boolean)
            If (p43.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(p43.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(p44,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(p45,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
