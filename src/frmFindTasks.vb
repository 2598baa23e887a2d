' Partial form whose designer-generated half declares these grid columns and group box, builds
' them in the constructor via InitializeComponent, and frees the component container on disposal.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFindTasks
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these columns.
    ''' </summary>
    Friend WithEvents DoneDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CtgryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcTaskPlanDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcTaskDueDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DsplyLngPrtyTdyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Int16 caps any stored count at 32767.
    ''' </summary>
    Private iRowsToDelete As Int16

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The disposing check skips the container on finalizer calls.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form still disposes if the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
