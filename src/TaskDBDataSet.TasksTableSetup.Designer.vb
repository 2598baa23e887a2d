Option Strict Off
Option Explicit On

Partial Public Class TaskDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TasksDataTable
        Inherits Global.System.Data.TypedTableBase(Of TasksRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTaskID = New Global.System.Data.DataColumn("TaskID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskID)
            Me.columnTaskIDOutlk = New Global.System.Data.DataColumn("TaskIDOutlk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskIDOutlk)
            Me.columnTimeAdded = New Global.System.Data.DataColumn("TimeAdded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeAdded)
            Me.columnTimeUpdtd = New Global.System.Data.DataColumn("TimeUpdtd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeUpdtd)
            Me.columnTimeMdfd = New Global.System.Data.DataColumn("TimeMdfd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeMdfd)
            Me.columnTtl = New Global.System.Data.DataColumn("Ttl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtl)
            Me.columnNts = New Global.System.Data.DataColumn("Nts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNts)
            Me.columnInactv = New Global.System.Data.DataColumn("Inactv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactv)
            Me.columnDone = New Global.System.Data.DataColumn("Done", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDone)
            Me.columnDoneDate = New Global.System.Data.DataColumn("DoneDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoneDate)
            Me.columnIndpndtDue = New Global.System.Data.DataColumn("IndpndtDue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndpndtDue)
            Me.columnDueDate = New Global.System.Data.DataColumn("DueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDueDate)
            Me.columnIndpndtFocus = New Global.System.Data.DataColumn("IndpndtFocus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndpndtFocus)
            Me.columnCtgry = New Global.System.Data.DataColumn("Ctgry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtgry)
            Me.columnDrtnHrs = New Global.System.Data.DataColumn("DrtnHrs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrtnHrs)
            Me.columnPlanDate = New Global.System.Data.DataColumn("PlanDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanDate)
            Me.columnAdvncDate = New Global.System.Data.DataColumn("AdvncDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdvncDate)
            Me.columnPrtyTdy = New Global.System.Data.DataColumn("PrtyTdy", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrtyTdy)
            Me.columnRmdr = New Global.System.Data.DataColumn("Rmdr", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRmdr)
            Me.columnRmdrTime = New Global.System.Data.DataColumn("RmdrTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRmdrTime)
            Me.columnAprvlNts = New Global.System.Data.DataColumn("AprvlNts", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAprvlNts)
            Me.columnImprtnc = New Global.System.Data.DataColumn("Imprtnc", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImprtnc)
            Me.columnSrcImprtOutlk = New Global.System.Data.DataColumn("SrcImprtOutlk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSrcImprtOutlk)
            Me.columnInPrgrs = New Global.System.Data.DataColumn("InPrgrs", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInPrgrs)
            Me.columnActv = New Global.System.Data.DataColumn("Actv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActv)
            Me.columnDsplyShrtSts = New Global.System.Data.DataColumn("DsplyShrtSts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDsplyShrtSts)
            Me.columnDsplyLngSts = New Global.System.Data.DataColumn("DsplyLngSts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDsplyLngSts)
            Me.columnDsplyRlvnc = New Global.System.Data.DataColumn("DsplyRlvnc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDsplyRlvnc)
            Me.columnDsplyIndpndt = New Global.System.Data.DataColumn("DsplyIndpndt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDsplyIndpndt)
            Me.columnDsplyDrtnHrs = New Global.System.Data.DataColumn("DsplyDrtnHrs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDsplyDrtnHrs)
            Me.columnDsplyLngPrtyTdy = New Global.System.Data.DataColumn("DsplyLngPrtyTdy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDsplyLngPrtyTdy)
            Me.columnDsplyImprtnc = New Global.System.Data.DataColumn("DsplyImprtnc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDsplyImprtnc)
            Me.columnDsplyUrgncy = New Global.System.Data.DataColumn("DsplyUrgncy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDsplyUrgncy)
            Me.columnMsngPrnt = New Global.System.Data.DataColumn("MsngPrnt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsngPrnt)
            Me.columnDrtnHrsDflt = New Global.System.Data.DataColumn("DrtnHrsDflt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrtnHrsDflt)
            Me.columnNtsLngth = New Global.System.Data.DataColumn("NtsLngth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNtsLngth)
            Me.columnExtrnl = New Global.System.Data.DataColumn("Extrnl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtrnl)
            Me.columnDsplyRcrngPlan = New Global.System.Data.DataColumn("DsplyRcrngPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDsplyRcrngPlan)
            Me.columnDue = New Global.System.Data.DataColumn("Due", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDue)
            Me.columnRcrngPlan = New Global.System.Data.DataColumn("RcrngPlan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngPlan)
            Me.columnRcrngPlanType = New Global.System.Data.DataColumn("RcrngPlanType", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngPlanType)
            Me.columnRcrngPlanStartDate = New Global.System.Data.DataColumn("RcrngPlanStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngPlanStartDate)
            Me.columnRcrngPlanEndDate = New Global.System.Data.DataColumn("RcrngPlanEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngPlanEndDate)
            Me.columnRcrngPlanIntrvl = New Global.System.Data.DataColumn("RcrngPlanIntrvl", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngPlanIntrvl)
            Me.columnRcrngPlanMo = New Global.System.Data.DataColumn("RcrngPlanMo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngPlanMo)
            Me.columnRcrngPlanTu = New Global.System.Data.DataColumn("RcrngPlanTu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngPlanTu)
            Me.columnRcrngPlanWe = New Global.System.Data.DataColumn("RcrngPlanWe", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngPlanWe)
            Me.columnRcrngPlanTh = New Global.System.Data.DataColumn("RcrngPlanTh", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngPlanTh)
            Me.columnRcrngPlanFr = New Global.System.Data.DataColumn("RcrngPlanFr", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngPlanFr)
            Me.columnRcrngPlanSa = New Global.System.Data.DataColumn("RcrngPlanSa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngPlanSa)
            Me.columnRcrngPlanSu = New Global.System.Data.DataColumn("RcrngPlanSu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngPlanSu)
            Me.columnRcrngPlanDate = New Global.System.Data.DataColumn("RcrngPlanDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngPlanDate)
            Me.columnPlanDateAprvd = New Global.System.Data.DataColumn("PlanDateAprvd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanDateAprvd)
            Me.columnRmdrDate = New Global.System.Data.DataColumn("RmdrDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRmdrDate)
            Me.columnRcrngPlanWkDy = New Global.System.Data.DataColumn("RcrngPlanWkDy", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngPlanWkDy)
            Me.columnRcrngPlanMthDy = New Global.System.Data.DataColumn("RcrngPlanMthDy", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngPlanMthDy)
            Me.columnRcrngPlanYrMth = New Global.System.Data.DataColumn("RcrngPlanYrMth", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcrngPlanYrMth)
            Me.columnDrtnTmCnsmg = New Global.System.Data.DataColumn("DrtnTmCnsmg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrtnTmCnsmg)
            Me.columnPlanDateAll = New Global.System.Data.DataColumn("PlanDateAll", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanDateAll)
            Me.columnIndpndtShort = New Global.System.Data.DataColumn("IndpndtShort", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndpndtShort)
            Me.columnIndpndtLong = New Global.System.Data.DataColumn("IndpndtLong", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndpndtLong)
            Me.columnIndpndtStartDate = New Global.System.Data.DataColumn("IndpndtStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndpndtStartDate)
            Me.columnIndpndtEndDate = New Global.System.Data.DataColumn("IndpndtEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndpndtEndDate)
            Me.columnIndpndtMid = New Global.System.Data.DataColumn("IndpndtMid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndpndtMid)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTaskID}, true))
            Me.columnTaskID.AutoIncrement = true
            Me.columnTaskID.AutoIncrementSeed = -1
            Me.columnTaskID.AutoIncrementStep = -1
            Me.columnTaskID.AllowDBNull = false
            Me.columnTaskID.ReadOnly = true
            Me.columnTaskID.Unique = true
            Me.columnTaskID.Caption = "Task ID"
            Me.columnTaskIDOutlk.Caption = "Task ID from Outlook"
            Me.columnTaskIDOutlk.MaxLength = 250
            Me.columnTimeAdded.AllowDBNull = false
            Me.columnTimeAdded.Caption = "Time Added"
            Me.columnTimeUpdtd.Caption = "Time Updated"
            Me.columnTimeMdfd.Caption = "Time Modified"
            Me.columnTtl.Caption = "Title"
            Me.columnTtl.MaxLength = 150
            Me.columnNts.Caption = "Notes"
            Me.columnNts.MaxLength = 536870911
            Me.columnInactv.AllowDBNull = false
            Me.columnInactv.Caption = "Inactive"
            Me.columnInactv.DefaultValue = false
            Me.columnDone.AllowDBNull = false
            Me.columnDone.Caption = "Complete"
            Me.columnDone.DefaultValue = false
            Me.columnDoneDate.Caption = "Date Completed"
            Me.columnIndpndtDue.AllowDBNull = false
            Me.columnIndpndtDue.DefaultValue = false
            Me.columnIndpndtFocus.AllowDBNull = false
            Me.columnIndpndtFocus.DefaultValue = false
            Me.columnCtgry.Caption = "Category"
            Me.columnCtgry.MaxLength = 50
            Me.columnDrtnHrs.AllowDBNull = false
            Me.columnDrtnHrs.Caption = "Duration"
            Me.columnDrtnHrs.DefaultValue = CType(0,Decimal)
            Me.columnPlanDate.Caption = "Date Planned"
            Me.columnAdvncDate.Caption = "Advance Date"
            Me.columnPrtyTdy.Caption = "Priority Today"
            Me.columnRmdr.AllowDBNull = false
            Me.columnRmdr.Caption = "Reminder Set"
            Me.columnRmdr.DefaultValue = false
            Me.columnRmdrTime.Caption = "Reminder Time"
            Me.columnAprvlNts.Caption = "Notes Length Approved"
            Me.columnImprtnc.Caption = "Importance"
            Me.columnSrcImprtOutlk.AllowDBNull = false
            Me.columnSrcImprtOutlk.DefaultValue = false
            Me.columnInPrgrs.AllowDBNull = false
            Me.columnInPrgrs.Caption = "In Progress"
            Me.columnInPrgrs.DefaultValue = false
            Me.columnActv.AllowDBNull = false
            Me.columnActv.Caption = "Active"
            Me.columnActv.DefaultValue = false
            Me.columnDsplyShrtSts.Caption = "Status"
            Me.columnDsplyLngSts.Caption = "Status"
            Me.columnDsplyRlvnc.Caption = "Relevance"
            Me.columnDsplyIndpndt.Caption = "Independent"
            Me.columnDsplyDrtnHrs.Caption = "Duration"
            Me.columnDsplyLngPrtyTdy.Caption = "Priority Today"
            Me.columnDsplyImprtnc.Caption = "Importance"
            Me.columnDsplyUrgncy.Caption = "Urgency"
            Me.columnMsngPrnt.AllowDBNull = false
            Me.columnMsngPrnt.DefaultValue = false
            Me.columnNtsLngth.Caption = "Notes Length"
            Me.columnExtrnl.AllowDBNull = false
            Me.columnExtrnl.DefaultValue = false
            Me.columnDsplyRcrngPlan.Caption = "Repeat Pattern"
            Me.columnDue.AllowDBNull = false
            Me.columnDue.DefaultValue = false
            Me.columnRcrngPlan.AllowDBNull = false
            Me.columnRcrngPlan.Caption = "Repeat Set"
            Me.columnRcrngPlan.DefaultValue = false
            Me.columnRcrngPlanType.Caption = "Repeat Frequency"
            Me.columnRcrngPlanStartDate.Caption = "Repeat Start Date"
            Me.columnRcrngPlanEndDate.Caption = "Repeat End Date"
            Me.columnRcrngPlanIntrvl.Caption = "Repeat Interval"
            Me.columnRcrngPlanMo.AllowDBNull = false
            Me.columnRcrngPlanMo.Caption = "Monday"
            Me.columnRcrngPlanMo.DefaultValue = false
            Me.columnRcrngPlanTu.AllowDBNull = false
            Me.columnRcrngPlanTu.Caption = "Tuesday"
            Me.columnRcrngPlanTu.DefaultValue = false
            Me.columnRcrngPlanWe.AllowDBNull = false
            Me.columnRcrngPlanWe.Caption = "Wednesday"
            Me.columnRcrngPlanWe.DefaultValue = false
            Me.columnRcrngPlanTh.AllowDBNull = false
            Me.columnRcrngPlanTh.Caption = "Thursday"
            Me.columnRcrngPlanTh.DefaultValue = false
            Me.columnRcrngPlanFr.AllowDBNull = false
            Me.columnRcrngPlanFr.Caption = "Friday"
            Me.columnRcrngPlanFr.DefaultValue = false
            Me.columnRcrngPlanSa.AllowDBNull = false
            Me.columnRcrngPlanSa.Caption = "Saturday"
            Me.columnRcrngPlanSa.DefaultValue = false
            Me.columnRcrngPlanSu.AllowDBNull = false
            Me.columnRcrngPlanSu.Caption = "Sunday"
            Me.columnRcrngPlanSu.DefaultValue = false
            Me.columnRcrngPlanDate.Caption = "Repeat Date"
            Me.columnPlanDateAprvd.Caption = "Plan Date Approved"
            Me.columnRmdrDate.Caption = "Reminder Date"
            Me.columnDrtnTmCnsmg.AllowDBNull = false
            Me.columnDrtnTmCnsmg.Caption = "Time Consuming"
            Me.columnDrtnTmCnsmg.DefaultValue = false
            Me.columnIndpndtShort.AllowDBNull = false
            Me.columnIndpndtShort.DefaultValue = false
            Me.columnIndpndtLong.AllowDBNull = false
            Me.columnIndpndtLong.DefaultValue = false
            Me.columnIndpndtMid.AllowDBNull = false
            Me.columnIndpndtMid.DefaultValue = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTasksRow() As TasksRow
            Return CType(Me.NewRow,TasksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TasksRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TasksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TasksRowChanged(Me, New TasksRowChangeEvent(CType(e.Row,TasksRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TasksRowChanging(Me, New TasksRowChangeEvent(CType(e.Row,TasksRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TasksRowDeleted(Me, New TasksRowChangeEvent(CType(e.Row,TasksRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TasksRowDeleting(Me, New TasksRowChangeEvent(CType(e.Row,TasksRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTasksRow(ByVal row As TasksRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TaskDBDataSet = New TaskDBDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TasksDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
