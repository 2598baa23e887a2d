Option Strict Off
Option Explicit On

Partial Public Class TaskDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TasksDataTable
        Inherits Global.System.Data.TypedTableBase(Of TasksRow)
        
        Private Sub TasksDataTable_TasksRowChanging(ByVal sender As Object, ByVal e As TasksRowChangeEvent) Handles Me.TasksRowChanging
            'Code to calculate column values
            'Doing a Commit on the row if not Deleted. If Deleted the row (and all children) get removed and committing throws an error
            If e.Action = DataRowAction.Commit And Not e.Row.RowState = DataRowState.Deleted Then

                With e.Row
                    '..................columns determined by other table columns..................
                    CalcActv(e.Row)
                    CalcDsplyShrtSts(e.Row)
                    CalcDsplyLngSts(e.Row)
                    CalcDsplyRlvnc(e.Row)
                    CalcDsplyIndpndt(e.Row)
                    CalcDsplyDrtnHrs(e.Row)
                    CalcDsplyLngPrtyTdy(e.Row)
                    CalcDsplyImprtnc(e.Row)
                    CalcDsplyUrgncy(e.Row)
                    CalcNtsLngth(e.Row)
                    CalcDrtnHrsDflt(e.Row)
                    CalcExtrnl(e.Row)
                    CalcRcrngPlanWkDy(e.Row)
                    CalcRcrngPlanMthDy(e.Row)
                    CalcRcrngPlanYrMth(e.Row)
                    CalcDsplyRcrngPlan(e.Row)
                    CalcPlanDateAll(e.Row)
                    CalcIndpndtEndDate(e.Row)


                End With
            End If
        End Sub


        Private Sub CalcDsplyShrtSts(ByRef row As TasksRow)

            With row

                If .Done Then
                    .DsplyShrtSts = "+"
                ElseIf .Inactv Then
                    .DsplyShrtSts = ""
                Else
                    .DsplyShrtSts = "-"
                End If

            End With
        End Sub

        Private Sub CalcDsplyLngSts(ByRef row As TasksRow)

            With row
                If .Done Then
                    .DsplyLngSts = "Completed"
                ElseIf .Inactv Then
                    .DsplyLngSts = "Inactive"
                Else
                    .DsplyLngSts = "Active"
                End If

            End With
        End Sub
        Private Sub CalcDsplyRlvnc(ByRef row As TasksRow)
            'Only relevant when it's actually relevant, not when it's actually not relevant.
            With row

                If .RcrngPlan Then
                    .DsplyRlvnc = "Repeating"
                ElseIf .Due Or .IndpndtDue Or Not .IsDueDateNull Then
                    .DsplyRlvnc = "Due"
                ElseIf .IndpndtFocus Then
                    .DsplyRlvnc = "Focus"
                Else
                    .DsplyRlvnc = ""
                End If

            End With
        End Sub
        Private Sub CalcDsplyIndpndt(ByRef row As TasksRow)

            With row
                If .IndpndtFocus Then
                    .DsplyIndpndt = "Focus"
                ElseIf .IndpndtDue Then
                    .DsplyIndpndt = "Due"
                ElseIf .IndpndtShort Then
                    .DsplyIndpndt = "Short term"
                ElseIf .IndpndtMid Then
                    .DsplyIndpndt = "Intermediate term"
                ElseIf .IndpndtLong Then
                    .DsplyIndpndt = "Long term"
                Else
                    .DsplyIndpndt = ""
                End If

            End With
        End Sub
        Private Sub CalcDsplyDrtnHrs(ByRef row As TasksRow)

            With row
                If .DrtnHrs >= 1 Then
                    .DsplyDrtnHrs = CStr(.DrtnHrs) & "h"
                ElseIf .DrtnHrs = 0 Then
                    .DsplyDrtnHrs = "-"
                ElseIf .DrtnHrs < 1 Then
                    .DsplyDrtnHrs = Format(.DrtnHrs * 60, "0") & "m"

                Else
                    .DsplyDrtnHrs = ""
                End If

            End With
        End Sub

        Private Sub CalcDsplyLngPrtyTdy(ByRef row As TasksRow)

            With row

                If .InPrgrs Then
                    .DsplyLngPrtyTdy = "In progress"
                ElseIf Not .IsImprtncNull Then
                    Select Case .Imprtnc
                        Case taskpriorities.High
                            .DsplyLngPrtyTdy = "High"
                        Case taskpriorities.Low
                            .DsplyLngPrtyTdy = "Low"

                        Case Else
                            .DsplyLngPrtyTdy = "Not started"

                    End Select
                Else

                    .DsplyLngPrtyTdy = "Not started"
                End If

            End With
        End Sub
        Private Sub CalcDsplyImprtnc(ByRef row As TasksRow)

            With row
                If Not .IsImprtncNull Then
                    Select Case .Imprtnc
                        Case taskpriorities.High
                            .DsplyImprtnc = "High"
                        Case taskpriorities.Medium
                            .DsplyImprtnc = "Medium"
                        Case taskpriorities.Low
                            .DsplyImprtnc = "Low"
                        Case Else
                            .DsplyImprtnc = ""

                    End Select
                Else
                    .DsplyImprtnc = ""
                End If

            End With
        End Sub

        Private Sub CalcDsplyUrgncy(ByRef row As TasksRow)

            With row

                If .IndpndtShort Then
                    .DsplyUrgncy = "Short term"
                ElseIf .IndpndtMid Then
                    .DsplyUrgncy = "Mid term"
                ElseIf .IndpndtLong Then
                    .DsplyUrgncy = "Long term"
                Else
                    .DsplyUrgncy = ""
                End If

            End With
        End Sub
        Private Sub CalcDsplyRcrngPlan(ByRef row As TasksRow)

            With row
                If .RcrngPlan And Not .IsRcrngPlanIntrvlNull And Not .IsRcrngPlanStartDateNull Then
                    Select Case .RcrngPlanType
                        Case recurtype.WeeklyOnWeekdays

                            If .RcrngPlanIntrvl = 1 Then
                                .DsplyRcrngPlan = "Weekly on " & RepeatWeekdays(.RcrngPlanMo, .RcrngPlanTu, .RcrngPlanWe, .RcrngPlanTh, .RcrngPlanFr, .RcrngPlanSa, .RcrngPlanSu)
                            Else
                                .DsplyRcrngPlan = "Every " & CStr(CInt(.RcrngPlanIntrvl)) & " weeks on " & RepeatWeekdays(.RcrngPlanMo, .RcrngPlanTu, .RcrngPlanWe, .RcrngPlanTh, .RcrngPlanFr, .RcrngPlanSa, .RcrngPlanSu)
                            End If


                        Case recurtype.MonthlyNextDay, recurtype.YearlyNextMonth
                            If .RcrngPlanIntrvl = 1 Or .RcrngPlanIntrvl Mod 12 = 0 Then
                                If .RcrngPlanIntrvl Mod 12 = 0 Then
                                    If (.RcrngPlanIntrvl / 12) = 1 Then
                                        .DsplyRcrngPlan = "Yearly on " & Format(.RcrngPlanStartDate, "M/d")
                                    Else
                                        .DsplyRcrngPlan = "Every " & CStr(.RcrngPlanIntrvl / 12) & " years on " & Format(.RcrngPlanStartDate, "M/d")

                                    End If

                                Else
                                    .DsplyRcrngPlan = "Monthly on day " & CStr(CInt(.RcrngPlanStartDate.Day))
                                End If

                            Else
                                .DsplyRcrngPlan = "Every " & CStr(CInt(.RcrngPlanIntrvl)) & " months on day " & CStr(CInt(.RcrngPlanStartDate.Day))
                            End If

                        Case recurtype.YearlyPlaceInMonth, recurtype.MonthlyPlaceInMonth
                            If .RcrngPlanIntrvl = 1 Or .RcrngPlanIntrvl Mod 12 = 0 Then
                                If .RcrngPlanIntrvl Mod 12 = 0 Then
                                    If (.RcrngPlanIntrvl / 12) = 1 Then
                                        .DsplyRcrngPlan = "Yearly in " & Format(.RcrngPlanStartDate, "MMMM") & " in week " & CStr(RepeatMonthWeek(.RcrngPlanStartDate)) & " on " & RepeatWeekdays(.RcrngPlanMo, .RcrngPlanTu, .RcrngPlanWe, .RcrngPlanTh, .RcrngPlanFr, .RcrngPlanSa, .RcrngPlanSu)

                                    Else
                                        .DsplyRcrngPlan = "Every " & .RcrngPlanIntrvl / 12 & " years in " & Format(.RcrngPlanStartDate, "MMMM") & " in week " & CStr(RepeatMonthWeek(.RcrngPlanStartDate)) & " on " & RepeatWeekdays(.RcrngPlanMo, .RcrngPlanTu, .RcrngPlanWe, .RcrngPlanTh, .RcrngPlanFr, .RcrngPlanSa, .RcrngPlanSu)
                                    End If
                                Else

                                    .DsplyRcrngPlan = "Monthly in week " & CStr(RepeatMonthWeek(.RcrngPlanStartDate)) & " on " & RepeatWeekdays(.RcrngPlanMo, .RcrngPlanTu, .RcrngPlanWe, .RcrngPlanTh, .RcrngPlanFr, .RcrngPlanSa, .RcrngPlanSu)
                                End If
                            Else
                                .DsplyRcrngPlan = "Every " & CStr(CInt(.RcrngPlanIntrvl)) & " months in week " & CStr(RepeatMonthWeek(.RcrngPlanStartDate)) & " on " & RepeatWeekdays(.RcrngPlanMo, .RcrngPlanTu, .RcrngPlanWe, .RcrngPlanTh, .RcrngPlanFr, .RcrngPlanSa, .RcrngPlanSu)

                            End If


                        Case recurtype.Daily
                            If .RcrngPlanIntrvl = 1 Then
                                .DsplyRcrngPlan = "Daily"
                            Else
                                .DsplyRcrngPlan = "Every " & CStr(CInt(.RcrngPlanIntrvl)) & " days"
                            End If
                        Case Else
                            .DsplyRcrngPlan = ""
                    End Select
                Else
                    .DsplyRcrngPlan = ""
                End If
            End With
        End Sub
        Private Sub CalcActv(ByRef row As TasksRow)

            With row

                .Actv = Not .Done And Not .Inactv

            End With
        End Sub
        Private Sub CalcExtrnl(ByRef row As TasksRow)
            With row
                .Extrnl = Not .IsTaskIDOutlkNull
            End With
        End Sub
        Private Sub CalcDrtnHrsDflt(ByRef row As TasksRow)
            With row
                If .DrtnHrs = 0 Then
                    .DrtnHrsDflt = CDec(0.25)
                Else
                    .DrtnHrsDflt = .DrtnHrs
                End If
            End With
        End Sub
        Private Sub CalcNtsLngth(ByRef row As TasksRow)
            With row
                If Not .IsNtsNull Then
                    .NtsLngth = Len(.Nts)
                Else
                    .NtsLngth = 0
                End If

            End With
        End Sub

        Private Sub CalcRcrngPlanWkDy(ByRef row As TasksRow)

            With row
                .RcrngPlanWkDy = CByte(CInt(.RcrngPlanSu) * -1 + CInt(.RcrngPlanMo) * -2 + CInt(.RcrngPlanTu) * -4 + CInt(.RcrngPlanWe) * -8 + CInt(.RcrngPlanTh) * -16 + CInt(.RcrngPlanFr) * -32 + CInt(.RcrngPlanSa) * -64)
            End With
        End Sub
        Private Sub CalcRcrngPlanMthDy(ByRef row As TasksRow)
            With row
                If (Not .IsRcrngPlanTypeNull And Not .IsRcrngPlanStartDateNull) AndAlso (.RcrngPlanType = recurtype.MonthlyNextDay Or .RcrngPlanType = recurtype.YearlyNextMonth) Then
                    .RcrngPlanMthDy = CByte(.RcrngPlanStartDate.Day)
                End If
            End With
        End Sub
        Private Sub CalcRcrngPlanYrMth(ByRef row As TasksRow)
            With row
                If (Not .IsRcrngPlanTypeNull And Not .IsRcrngPlanStartDateNull) AndAlso (.RcrngPlanType = recurtype.YearlyNextMonth Or .RcrngPlanType = recurtype.YearlyPlaceInMonth) Then
                    .RcrngPlanYrMth = CByte(.RcrngPlanStartDate.Month)
                End If
            End With
        End Sub
        
        Private Sub CalcPlanDateAll(ByRef row As TasksRow)

            With row

                If Not .IsPlanDateNull Then
                    .PlanDateAll = CStr(.PlanDate)
                ElseIf Not .IsRcrngPlanDateNull Then
                    .PlanDateAll = CStr(.RcrngPlanDate)
                Else
                    .SetPlanDateAllNull()
                End If

            End With
        End Sub
        Private Sub CalcIndpndtEndDate(ByRef row As TasksRow)
            With row
                If Not .IsIndpndtStartDateNull Then
                    If .IndpndtShort Then
                        .IndpndtEndDate = .IndpndtStartDate.AddMonths(1)
                    ElseIf .IndpndtMid Then
                        .IndpndtEndDate = .IndpndtStartDate.AddMonths(3)
                    ElseIf .IndpndtLong Then
                        .IndpndtEndDate = .IndpndtStartDate.AddMonths(12)
                    Else
                        .SetIndpndtEndDateNull()
                    End If
                Else
                    .SetIndpndtEndDateNull()
                End If

            End With
        End Sub


    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblCategoriesTasksDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCategoriesTasksRow)
        
        Private columnCtgryID As Global.System.Data.DataColumn
        
        Private columnCtgry As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCategoriesTasks"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CtgryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtgryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CtgryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtgry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCategoriesTasksRow
            Get
                Return CType(Me.Rows(index),tblCategoriesTasksRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCategoriesTasksRowChanging As tblCategoriesTasksRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCategoriesTasksRowChanged As tblCategoriesTasksRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCategoriesTasksRowDeleting As tblCategoriesTasksRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCategoriesTasksRowDeleted As tblCategoriesTasksRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblCategoriesTasksRow(ByVal row As tblCategoriesTasksRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblCategoriesTasksRow(ByVal Ctgry As String) As tblCategoriesTasksRow
            Dim rowtblCategoriesTasksRow As tblCategoriesTasksRow = CType(Me.NewRow,tblCategoriesTasksRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Ctgry}
            rowtblCategoriesTasksRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblCategoriesTasksRow)
            Return rowtblCategoriesTasksRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCtgryID(ByVal CtgryID As Integer) As tblCategoriesTasksRow
            Return CType(Me.Rows.Find(New Object() {CtgryID}),tblCategoriesTasksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblCategoriesTasksDataTable = CType(MyBase.Clone,tblCategoriesTasksDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblCategoriesTasksDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCtgryID = MyBase.Columns("CtgryID")
            Me.columnCtgry = MyBase.Columns("Ctgry")
        End Sub
        
    End Class
    
End Class
