Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TaskDBDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class TaskDBDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTasks As TasksDataTable
    
    Private tabletblCategoriesTasks As tblCategoriesTasksDataTable
    
    Private tabletblImportance As tblImportanceDataTable
    
    Private tabletblRepeatMonths As tblRepeatMonthsDataTable
    
    Private tabletblRepeatTypes As tblRepeatTypesDataTable
    
    Private tabletTasksImport As tTasksImportDataTable
    
    Private tableTasksCategories As TasksCategoriesDataTable
    
    Private tableTasksTitles As TasksTitlesDataTable
    
    Private tabletblNumbers As tblNumbersDataTable
    
    Private tabletTasksExport As tTasksExportDataTable
    
    Private tabletblTrial As tblTrialDataTable
    
    Private relationtblCategoriesTasks_Tasks As Global.System.Data.DataRelation
    
    Private relationtblImportance_Tasks As Global.System.Data.DataRelation
    
    Private relationtTasksImport_Tasks As Global.System.Data.DataRelation
    
    Private relationTasksCategories_Tasks As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Tasks")) Is Nothing) Then
                MyBase.Tables.Add(New TasksDataTable(ds.Tables("Tasks")))
            End If
            If (Not (ds.Tables("tblCategoriesTasks")) Is Nothing) Then
                MyBase.Tables.Add(New tblCategoriesTasksDataTable(ds.Tables("tblCategoriesTasks")))
            End If
            If (Not (ds.Tables("tblImportance")) Is Nothing) Then
                MyBase.Tables.Add(New tblImportanceDataTable(ds.Tables("tblImportance")))
            End If
            If (Not (ds.Tables("tblRepeatMonths")) Is Nothing) Then
                MyBase.Tables.Add(New tblRepeatMonthsDataTable(ds.Tables("tblRepeatMonths")))
            End If
            If (Not (ds.Tables("tblRepeatTypes")) Is Nothing) Then
                MyBase.Tables.Add(New tblRepeatTypesDataTable(ds.Tables("tblRepeatTypes")))
            End If
            If (Not (ds.Tables("tTasksImport")) Is Nothing) Then
                MyBase.Tables.Add(New tTasksImportDataTable(ds.Tables("tTasksImport")))
            End If
            If (Not (ds.Tables("TasksCategories")) Is Nothing) Then
                MyBase.Tables.Add(New TasksCategoriesDataTable(ds.Tables("TasksCategories")))
            End If
            If (Not (ds.Tables("TasksTitles")) Is Nothing) Then
                MyBase.Tables.Add(New TasksTitlesDataTable(ds.Tables("TasksTitles")))
            End If
            If (Not (ds.Tables("tblNumbers")) Is Nothing) Then
                MyBase.Tables.Add(New tblNumbersDataTable(ds.Tables("tblNumbers")))
            End If
            If (Not (ds.Tables("tTasksExport")) Is Nothing) Then
                MyBase.Tables.Add(New tTasksExportDataTable(ds.Tables("tTasksExport")))
            End If
            If (Not (ds.Tables("tblTrial")) Is Nothing) Then
                MyBase.Tables.Add(New tblTrialDataTable(ds.Tables("tblTrial")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tasks() As TasksDataTable
        Get
            Return Me.tableTasks
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCategoriesTasks() As tblCategoriesTasksDataTable
        Get
            Return Me.tabletblCategoriesTasks
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblImportance() As tblImportanceDataTable
        Get
            Return Me.tabletblImportance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblRepeatMonths() As tblRepeatMonthsDataTable
        Get
            Return Me.tabletblRepeatMonths
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblRepeatTypes() As tblRepeatTypesDataTable
        Get
            Return Me.tabletblRepeatTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tTasksImport() As tTasksImportDataTable
        Get
            Return Me.tabletTasksImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TasksCategories() As TasksCategoriesDataTable
        Get
            Return Me.tableTasksCategories
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TasksTitles() As TasksTitlesDataTable
        Get
            Return Me.tableTasksTitles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNumbers() As tblNumbersDataTable
        Get
            Return Me.tabletblNumbers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tTasksExport() As tTasksExportDataTable
        Get
            Return Me.tabletTasksExport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTrial() As tblTrialDataTable
        Get
            Return Me.tabletblTrial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As TaskDBDataSet = CType(MyBase.Clone,TaskDBDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Tasks")) Is Nothing) Then
                MyBase.Tables.Add(New TasksDataTable(ds.Tables("Tasks")))
            End If
            If (Not (ds.Tables("tblCategoriesTasks")) Is Nothing) Then
                MyBase.Tables.Add(New tblCategoriesTasksDataTable(ds.Tables("tblCategoriesTasks")))
            End If
            If (Not (ds.Tables("tblImportance")) Is Nothing) Then
                MyBase.Tables.Add(New tblImportanceDataTable(ds.Tables("tblImportance")))
            End If
            If (Not (ds.Tables("tblRepeatMonths")) Is Nothing) Then
                MyBase.Tables.Add(New tblRepeatMonthsDataTable(ds.Tables("tblRepeatMonths")))
            End If
            If (Not (ds.Tables("tblRepeatTypes")) Is Nothing) Then
                MyBase.Tables.Add(New tblRepeatTypesDataTable(ds.Tables("tblRepeatTypes")))
            End If
            If (Not (ds.Tables("tTasksImport")) Is Nothing) Then
                MyBase.Tables.Add(New tTasksImportDataTable(ds.Tables("tTasksImport")))
            End If
            If (Not (ds.Tables("TasksCategories")) Is Nothing) Then
                MyBase.Tables.Add(New TasksCategoriesDataTable(ds.Tables("TasksCategories")))
            End If
            If (Not (ds.Tables("TasksTitles")) Is Nothing) Then
                MyBase.Tables.Add(New TasksTitlesDataTable(ds.Tables("TasksTitles")))
            End If
            If (Not (ds.Tables("tblNumbers")) Is Nothing) Then
                MyBase.Tables.Add(New tblNumbersDataTable(ds.Tables("tblNumbers")))
            End If
            If (Not (ds.Tables("tTasksExport")) Is Nothing) Then
                MyBase.Tables.Add(New tTasksExportDataTable(ds.Tables("tTasksExport")))
            End If
            If (Not (ds.Tables("tblTrial")) Is Nothing) Then
                MyBase.Tables.Add(New tblTrialDataTable(ds.Tables("tblTrial")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTasks = CType(MyBase.Tables("Tasks"),TasksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTasks) Is Nothing) Then
                Me.tableTasks.InitVars
            End If
        End If
        Me.tabletblCategoriesTasks = CType(MyBase.Tables("tblCategoriesTasks"),tblCategoriesTasksDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCategoriesTasks) Is Nothing) Then
                Me.tabletblCategoriesTasks.InitVars
            End If
        End If
        Me.tabletblImportance = CType(MyBase.Tables("tblImportance"),tblImportanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblImportance) Is Nothing) Then
                Me.tabletblImportance.InitVars
            End If
        End If
        Me.tabletblRepeatMonths = CType(MyBase.Tables("tblRepeatMonths"),tblRepeatMonthsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblRepeatMonths) Is Nothing) Then
                Me.tabletblRepeatMonths.InitVars
            End If
        End If
        Me.tabletblRepeatTypes = CType(MyBase.Tables("tblRepeatTypes"),tblRepeatTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblRepeatTypes) Is Nothing) Then
                Me.tabletblRepeatTypes.InitVars
            End If
        End If
        Me.tabletTasksImport = CType(MyBase.Tables("tTasksImport"),tTasksImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTasksImport) Is Nothing) Then
                Me.tabletTasksImport.InitVars
            End If
        End If
        Me.tableTasksCategories = CType(MyBase.Tables("TasksCategories"),TasksCategoriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTasksCategories) Is Nothing) Then
                Me.tableTasksCategories.InitVars
            End If
        End If
        Me.tableTasksTitles = CType(MyBase.Tables("TasksTitles"),TasksTitlesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTasksTitles) Is Nothing) Then
                Me.tableTasksTitles.InitVars
            End If
        End If
        Me.tabletblNumbers = CType(MyBase.Tables("tblNumbers"),tblNumbersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNumbers) Is Nothing) Then
                Me.tabletblNumbers.InitVars
            End If
        End If
        Me.tabletTasksExport = CType(MyBase.Tables("tTasksExport"),tTasksExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTasksExport) Is Nothing) Then
                Me.tabletTasksExport.InitVars
            End If
        End If
        Me.tabletblTrial = CType(MyBase.Tables("tblTrial"),tblTrialDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTrial) Is Nothing) Then
                Me.tabletblTrial.InitVars
            End If
        End If
        Me.relationtblCategoriesTasks_Tasks = Me.Relations("tblCategoriesTasks_Tasks")
        Me.relationtblImportance_Tasks = Me.Relations("tblImportance_Tasks")
        Me.relationtTasksImport_Tasks = Me.Relations("tTasksImport_Tasks")
        Me.relationTasksCategories_Tasks = Me.Relations("TasksCategories_Tasks")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "TaskDBDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TaskDBDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTasks = New TasksDataTable()
        MyBase.Tables.Add(Me.tableTasks)
        Me.tabletblCategoriesTasks = New tblCategoriesTasksDataTable()
        MyBase.Tables.Add(Me.tabletblCategoriesTasks)
        Me.tabletblImportance = New tblImportanceDataTable()
        MyBase.Tables.Add(Me.tabletblImportance)
        Me.tabletblRepeatMonths = New tblRepeatMonthsDataTable()
        MyBase.Tables.Add(Me.tabletblRepeatMonths)
        Me.tabletblRepeatTypes = New tblRepeatTypesDataTable()
        MyBase.Tables.Add(Me.tabletblRepeatTypes)
        Me.tabletTasksImport = New tTasksImportDataTable()
        MyBase.Tables.Add(Me.tabletTasksImport)
        Me.tableTasksCategories = New TasksCategoriesDataTable()
        MyBase.Tables.Add(Me.tableTasksCategories)
        Me.tableTasksTitles = New TasksTitlesDataTable()
        MyBase.Tables.Add(Me.tableTasksTitles)
        Me.tabletblNumbers = New tblNumbersDataTable()
        MyBase.Tables.Add(Me.tabletblNumbers)
        Me.tabletTasksExport = New tTasksExportDataTable()
        MyBase.Tables.Add(Me.tabletTasksExport)
        Me.tabletblTrial = New tblTrialDataTable()
        MyBase.Tables.Add(Me.tabletblTrial)
        Me.relationtblCategoriesTasks_Tasks = New Global.System.Data.DataRelation("tblCategoriesTasks_Tasks", New Global.System.Data.DataColumn() {Me.tabletblCategoriesTasks.CtgryColumn}, New Global.System.Data.DataColumn() {Me.tableTasks.CtgryColumn}, false)
        Me.Relations.Add(Me.relationtblCategoriesTasks_Tasks)
        Me.relationtblImportance_Tasks = New Global.System.Data.DataRelation("tblImportance_Tasks", New Global.System.Data.DataColumn() {Me.tabletblImportance.ImprtncIDColumn}, New Global.System.Data.DataColumn() {Me.tableTasks.ImprtncColumn}, false)
        Me.Relations.Add(Me.relationtblImportance_Tasks)
        Me.relationtTasksImport_Tasks = New Global.System.Data.DataRelation("tTasksImport_Tasks", New Global.System.Data.DataColumn() {Me.tabletTasksImport.EntryIDColumn}, New Global.System.Data.DataColumn() {Me.tableTasks.TaskIDOutlkColumn}, false)
        Me.Relations.Add(Me.relationtTasksImport_Tasks)
        Me.relationTasksCategories_Tasks = New Global.System.Data.DataRelation("TasksCategories_Tasks", New Global.System.Data.DataColumn() {Me.tableTasksCategories.CtgryColumn}, New Global.System.Data.DataColumn() {Me.tableTasks.CtgryColumn}, false)
        Me.Relations.Add(Me.relationTasksCategories_Tasks)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTasks() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCategoriesTasks() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblImportance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblRepeatMonths() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblRepeatTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetTasksImport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTasksCategories() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTasksTitles() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblNumbers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetTasksExport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblTrial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
