' Designer-generated partial form whose controls edit a task's repeat and in-progress flags,
' focus/due/unassigned radio choices, repeat start and end dates, repeat-date navigation and
' clearing links, and a reminder date. The constructor calls InitializeComponent, and Dispose
' releases the component container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmEditTask
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers bind to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents chkRepeat As System.Windows.Forms.CheckBox
    Friend WithEvents chkInProgress As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents rbFocus As System.Windows.Forms.RadioButton
    Friend WithEvents rbRelevanceUnassigned As System.Windows.Forms.RadioButton
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents dtpRepeatStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dtpRepeatEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtRepeatDate As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents lnkNextRepeatDate As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkPriorRepeatDate As System.Windows.Forms.LinkLabel
    Friend WithEvents tpPreparation As System.Windows.Forms.TabPage
    Friend WithEvents dtpReminderDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents rbDue As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lnkClearRepeatDate As System.Windows.Forms.LinkLabel

    'Variable containing the state of the data of the form. Used when the form is closed to check if the data has been saved.
    Dim bDirty As Boolean

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this generated constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally guarantees the base form is disposed even if disposing the container throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed components are
            ' left alone; components stays Nothing when the designer added no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Always runs last, so the base form releases its own resources after the container's.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
