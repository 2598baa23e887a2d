' Declares the fields of a Windows Forms window that splits task-organizing actions across tab
' pages named for quick, preparation, planning and completion work, with link labels paired with
' plain labels and lbl-prefixed labels that show results. BackgroundWorker components named after
' the completion, preparation and planning sections sit beside a typed dataset, its Tasks table
' adapter and a chart. Integer arrays hold counters for those sections, laid out by the index
' lists written next to them. Every control field starts as Nothing, so any code that touches one
' depends on the constructor's InitializeComponent call having run. Dispose releases the
' designer's component container before handing off to the base Form.
Imports System.Data.SqlServerCe

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmOrganize
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls are declared WithEvents so handler methods can bind to them through Handles
    ''' clauses; assigning a new object to one of these fields moves those handlers onto the new
    ''' object.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lnkSectionQuick As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lnkSectionPreparation As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lnkSectionPlanning As System.Windows.Forms.LinkLabel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tpSections As System.Windows.Forms.TabPage
    Friend WithEvents tpQuick As System.Windows.Forms.TabPage
    Friend WithEvents tpPreparation As System.Windows.Forms.TabPage
    Friend WithEvents tpPlanning As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lnkQuickTasks As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkQuickImport As System.Windows.Forms.LinkLabel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lnkSectionCompletion As System.Windows.Forms.LinkLabel
    Friend WithEvents tpCompletion As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lnkCompletionAdvance As System.Windows.Forms.LinkLabel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lnkCompletionCategories As System.Windows.Forms.LinkLabel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lnkCompletionDurations As System.Windows.Forms.LinkLabel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lnkCompletionPriority As System.Windows.Forms.LinkLabel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lnkCompletionWorkOn As System.Windows.Forms.LinkLabel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lnkCompletionRelevance As System.Windows.Forms.LinkLabel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lnkPreparationPrint As System.Windows.Forms.LinkLabel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lnkPreparationExport As System.Windows.Forms.LinkLabel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lnkPreparationApprove As System.Windows.Forms.LinkLabel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lnkPreparationNotes As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lnkCompletionRepeats As System.Windows.Forms.LinkLabel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lnkCompletionDuplicates As System.Windows.Forms.LinkLabel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lnkCompletionDueDates As System.Windows.Forms.LinkLabel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lnkQuickTutorial As System.Windows.Forms.LinkLabel
    Friend WithEvents lblCompletionRelevance As System.Windows.Forms.Label
    ''' <summary>
    ''' A BackgroundWorker throws InvalidOperationException if RunWorkerAsync is called while it is
    ''' still busy, so each of these three workers can run only one job at a time.
    ''' </summary>
    Friend WithEvents bwCompletion As System.ComponentModel.BackgroundWorker
    Friend WithEvents bwPreparation As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' The typed dataset and its Tasks table adapter are form-level fields, so they live as long as
    ''' the form rather than for a single method call.
    ''' </summary>
    Friend WithEvents TaskDBDataSet As DraroRel.TaskDBDataSet
    Friend WithEvents TasksTableAdapter As DraroRel.TaskDBDataSetTableAdapters.TasksTableAdapter
    Friend WithEvents lblCompletionCategories As System.Windows.Forms.Label
    Friend WithEvents lblCompletionDuplicates As System.Windows.Forms.Label
    Friend WithEvents lblCompletionAdvance As System.Windows.Forms.Label
    Friend WithEvents lblCompletionDueDates As System.Windows.Forms.Label
    Friend WithEvents lblCompletionRepeats As System.Windows.Forms.Label
    Friend WithEvents lblCompletionWorkOn As System.Windows.Forms.Label
    Friend WithEvents lblCompletionPriority As System.Windows.Forms.Label
    Friend WithEvents lblCompletionDurations As System.Windows.Forms.Label
    Friend WithEvents lblPreparationNotes As System.Windows.Forms.Label
    Friend WithEvents lblPreparationApprove As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents lnkPlanningAssignUrgency As System.Windows.Forms.LinkLabel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lnkPlanningFocus As System.Windows.Forms.LinkLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lnkPlanningPlanDates As System.Windows.Forms.LinkLabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lnkPlanningReassignUrgency As System.Windows.Forms.LinkLabel
    Friend WithEvents bwPlanning As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblPlanningPlanDates As System.Windows.Forms.Label
    Friend WithEvents lblPlanningReassignUrgency As System.Windows.Forms.Label
    Friend WithEvents lblPlanningAssignUrgency As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents lnkQuickColor As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Chart comes from System.Windows.Forms.DataVisualization.Charting, and it is the only control
    ''' here outside the core Windows Forms namespace.
    ''' </summary>
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label9 As System.Windows.Forms.Label

    ''' <summary>
    ''' VB array declarations give the upper bound, not the length, so iCompletion(9) holds ten
    ''' Integer counters at indices 0 through 9, one per entry in the list, and each starts at 0.
    ''' </summary>
    Private iCompletion(9) As Integer '0=Delegations, 1=Advance, 2=Categories, 3=Durations,4=DueDate, 5=Priority, 6=Relevance, 7=Repeats, 8=WorkOn,9=Duplicates
    ''' <summary>
    ''' The declared bound of 4 gives five slots, indices 0 to 4, matching the five entries listed;
    ''' reading index 5 would throw IndexOutOfRangeException.
    ''' </summary>
    Private iPreparation(4) As Integer '0=Total, 1=Notes, 2=Completed, 3=Left, 4=Approve
    ''' <summary>
    ''' The declared bound of 5 gives six slots, indices 0 to 5, for the six listed counters.
    ''' </summary>
    Private iPlanning(5) As Integer '0=Total, 1=Focus, 2=Urgency Needed, 3=Urgency Incorrect, 4=Plan Dates, 5=Left
    ''' <summary>
    ''' iLeft(3) and iCompleted(3) each hold four Integer counters, indices 0 through 3, all
    ''' starting at 0.
    ''' </summary>
    Private iLeft(3) As Integer
    Private iCompleted(3) As Integer

    ''' <summary>
    ''' InitializeComponent must run before any other use of the control fields, because until then
    ''' they are all Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the component container
        ' throws.
        Try
            ' components is disposed only on an explicit Dispose call, where disposing is True,
            ' and not during finalization; the IsNot Nothing check covers a form that never
            ' created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The same disposing flag is passed on so the base Form can release its own controls
            ' and window handle.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
