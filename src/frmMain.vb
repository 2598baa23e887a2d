' Designer half of the main form: the constructor builds the controls through InitializeComponent,
' and Dispose releases the component container before handing off to the base form. The fields
' declare the form's menu items, toolbar button, task context menu, table adapter and colour
' dialog, plus the printing state. None of these fields has an initializer, so each stays Nothing
' until something assigns it.
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any event handler touches the WithEvents fields, since
    ''' they hold Nothing until then.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes MyBase.Dispose run even if disposing the container throws, so the
        ' form's own handle is still released.
        Try
            ' The container is released only on an explicit Dispose call (disposing True), not
            ' from finalization; the Nothing check covers a form whose container was never
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The same disposing flag is passed to the base class so it follows the same
            ' explicit-or-finalizer path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses wire events to these fields; if a field is assigned a new
    ''' object, the handlers move to that object.
    ''' </summary>
    Friend WithEvents msiTutorial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbTutorial As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents msiStartOrganizing As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents msiQuickSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msiCompletion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msiPreparation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msiPlanning As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msiApproveTaskNotes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msiApproveTaskPlanDates As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msiAssignTaskUrgency As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msiAddUpcomingTasks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msiFindTasks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents msiFindTaskCategories As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msiNewTask As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents msiNewTaskCategory As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddmultipleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msiAddMultipleTasks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msiReviewTutorial As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This adapter is typed to the project's own TaskDBDataSet adapters under the DraroRel
    ''' namespace.
    ''' </summary>
    Friend WithEvents TblTrialTableAdapter As DraroRel.TaskDBDataSetTableAdapters.tblTrialTableAdapter
    ''' <summary>
    ''' This context menu and the csi items below it are declared separately from the main menu
    ''' items, which use the msi prefix.
    ''' </summary>
    Friend WithEvents csTasks As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents csiTaskInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskImportanceHigh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskImportanceMedium As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskImportanceLow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskCompleted As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskInactive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskActive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents csiTaskPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskExcelList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiTaskExcelRows As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents csiTaskDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents msiCustomizeBackgroundColor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents msiWorkOnTasks As System.Windows.Forms.ToolStripMenuItem

    'printing code - declare needed variables
    Private oStringFormat As StringFormat
    ''' <summary>
    ''' This is a second StringFormat, kept apart from oStringFormat so that combo box text can be
    ''' formatted independently when printing.
    ''' </summary>
    Private oStringFormatComboBox As StringFormat
    ''' <summary>
    ''' These are single control references, not arrays, and default to Nothing.
    ''' </summary>
    Private oButton As Button
    Private oCheckbox As CheckBox
    Private oComboBox As ComboBox

#Region "Member Variables for Printing"

    ''' <summary>
    ''' Int16 tops out at 32767, so any width, row count or page number beyond that raises an
    ''' OverflowException while VB's default overflow checks are on.
    ''' </summary>
    Private nTotalWidth As Int16
    Private nRows As Int16
    Private nRowPos As Int16
    ''' <summary>
    ''' Defaults to False until printing code sets it.
    ''' </summary>
    Private NewPage As Boolean
    ''' <summary>
    ''' Starts at 0, the Int16 default, so the first page number depends on where printing code
    ''' increments it.
    ''' </summary>
    Private nPageNo As Int16

#End Region

End Class
