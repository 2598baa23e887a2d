<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTutorial
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tpSections = New System.Windows.Forms.TabPage()
        Me.lblSections = New System.Windows.Forms.Label()
        Me.tpQuick = New System.Windows.Forms.TabPage()
        Me.lblQuick = New System.Windows.Forms.Label()
        Me.tpCompletion = New System.Windows.Forms.TabPage()
        Me.lblCompletion = New System.Windows.Forms.Label()
        Me.tpPreparation = New System.Windows.Forms.TabPage()
        Me.lblPreparation = New System.Windows.Forms.Label()
        Me.tpPlanning = New System.Windows.Forms.TabPage()
        Me.lblPlanning = New System.Windows.Forms.Label()
        Me.tpFAQ = New System.Windows.Forms.TabPage()
        Me.lblFAQ = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.tpSections.SuspendLayout()
        Me.tpQuick.SuspendLayout()
        Me.tpCompletion.SuspendLayout()
        Me.tpPreparation.SuspendLayout()
        Me.tpPlanning.SuspendLayout()
        Me.tpFAQ.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tpSections)
        Me.TabControl1.Controls.Add(Me.tpQuick)
        Me.TabControl1.Controls.Add(Me.tpCompletion)
        Me.TabControl1.Controls.Add(Me.tpPreparation)
        Me.TabControl1.Controls.Add(Me.tpPlanning)
        Me.TabControl1.Controls.Add(Me.tpFAQ)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(744, 393)
        Me.TabControl1.TabIndex = 0
        '
        'tpSections
        '
        Me.tpSections.Controls.Add(Me.lblSections)
        Me.tpSections.Location = New System.Drawing.Point(4, 25)
        Me.tpSections.Name = "tpSections"
        Me.tpSections.Padding = New System.Windows.Forms.Padding(10)
        Me.tpSections.Size = New System.Drawing.Size(736, 364)
        Me.tpSections.TabIndex = 0
        Me.tpSections.Text = "Sections"
        Me.tpSections.UseVisualStyleBackColor = True
        '
        'lblSections
        '
        Me.lblSections.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSections.Location = New System.Drawing.Point(10, 10)
        Me.lblSections.Name = "lblSections"
        Me.lblSections.Size = New System.Drawing.Size(716, 344)
        Me.lblSections.TabIndex = 0
        Me.lblSections.Text = "Complete each section." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Quick Setup: Import and enter your upcoming tasks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Completion: Get your current tasks completed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Preparation: Prepare to complete your upcoming tasks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. Planning: Indicate how and when you plan to complete important items."
        '
        'tpQuick
        '
        Me.tpQuick.Controls.Add(Me.lblQuick)
        Me.tpQuick.Location = New System.Drawing.Point(4, 25)
        Me.tpQuick.Name = "tpQuick"
        Me.tpQuick.Padding = New System.Windows.Forms.Padding(10)
        Me.tpQuick.Size = New System.Drawing.Size(736, 364)
        Me.tpQuick.TabIndex = 1
        Me.tpQuick.Text = "1. Quick Setup"
        Me.tpQuick.UseVisualStyleBackColor = True
        '
        'lblQuick
        '
        Me.lblQuick.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQuick.Location = New System.Drawing.Point(10, 10)
        Me.lblQuick.Name = "lblQuick"
        Me.lblQuick.Size = New System.Drawing.Size(716, 344)
        Me.lblQuick.TabIndex = 0
        Me.lblQuick.Text = "Import and enter your upcoming tasks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Customize background color: Change the background to your favorite color.  Or do it later using the Tools menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Review Tutorial: Walk through the basics of what you need to know to get the most out of this system." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Import Tasks from Microsoft Outlook: If you currently use Outlook on this PC, you can easily retrieve any tasks from there." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. Add upcoming tasks: Enter any tasks you want to track and complete soon."
        '
        'tpCompletion
        '
        Me.tpCompletion.Controls.Add(Me.lblCompletion)
        Me.tpCompletion.Location = New System.Drawing.Point(4, 25)
        Me.tpCompletion.Name = "tpCompletion"
        Me.tpCompletion.Padding = New System.Windows.Forms.Padding(10)
        Me.tpCompletion.Size = New System.Drawing.Size(736, 364)
        Me.tpCompletion.TabIndex = 2
        Me.tpCompletion.Text = "2. Completion"
        Me.tpCompletion.UseVisualStyleBackColor = True
        '
        'lblCompletion
        '
        Me.lblCompletion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCompletion.Location = New System.Drawing.Point(10, 10)
        Me.lblCompletion.Name = "lblCompletion"
        Me.lblCompletion.Size = New System.Drawing.Size(716, 344)
        Me.lblCompletion.TabIndex = 0
        Me.lblCompletion.Text = "Get your current tasks completed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Assign Task Relevance: Indicate how important your tasks are to you." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Assign Task Due Dates: Indicate when tasks must be completed by." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Assign Task Repeats: Indicate how often tasks occur." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. Remove Task Duplicates: Combine or delete tasks with identical titles" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5. Advance Task Plan Dates: Reassign past plan dates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6. Assign Task Categories: Group similar tasks based on how and where you would complete them." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7. Assign Task Durations: Indicate how long your tasks will take to complete." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8. Assign Task Priority: Indicate the order you plan to complete your tasks today in." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9. Work On Tasks: Complete your current tasks."
        '
        'tpPreparation
        '
        Me.tpPreparation.Controls.Add(Me.lblPreparation)
        Me.tpPreparation.Location = New System.Drawing.Point(4, 25)
        Me.tpPreparation.Name = "tpPreparation"
        Me.tpPreparation.Padding = New System.Windows.Forms.Padding(10)
        Me.tpPreparation.Size = New System.Drawing.Size(736, 364)
        Me.tpPreparation.TabIndex = 3
        Me.tpPreparation.Text = "3. Preparation"
        Me.tpPreparation.UseVisualStyleBackColor = True
        '
        'lblPreparation
        '
        Me.lblPreparation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPreparation.Location = New System.Drawing.Point(10, 10)
        Me.lblPreparation.Name = "lblPreparation"
        Me.lblPreparation.Size = New System.Drawing.Size(716, 344)
        Me.lblPreparation.TabIndex = 0
        Me.lblPreparation.Text = "Prepare to complete your upcoming tasks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Approve Task Plan Dates: Reassign upcoming plan dates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Enter Task Notes: Obtain and enter information needed to complete upcoming tasks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Print Task Lists: Print lists of current, future and past tasks." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. Export Tasks to Microsoft Outlook: If you currently use Outlook on this PC, you can easily send upcoming tasks to there."
        '
        'tpPlanning
        '
        Me.tpPlanning.Controls.Add(Me.lblPlanning)
        Me.tpPlanning.Location = New System.Drawing.Point(4, 25)
        Me.tpPlanning.Name = "tpPlanning"
        Me.tpPlanning.Padding = New System.Windows.Forms.Padding(10)
        Me.tpPlanning.Size = New System.Drawing.Size(736, 364)
        Me.tpPlanning.TabIndex = 4
        Me.tpPlanning.Text = "4. Planning"
        Me.tpPlanning.UseVisualStyleBackColor = True
        '
        'lblPlanning
        '
        Me.lblPlanning.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlanning.Location = New System.Drawing.Point(10, 10)
        Me.lblPlanning.Name = "lblPlanning"
        Me.lblPlanning.Size = New System.Drawing.Size(716, 344)
        Me.lblPlanning.TabIndex = 0
        Me.lblPlanning.Text = "Indicate how and when you plan to complete important items." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Assign Task Urgency: Group your tasks based on how soon you want them completed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Reassign Task Urgency: Regroup your tasks based on how soon you want them completed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Assign Tasks to Focus On: Indicate what tasks you want to complete within 1 week." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. Assign Task Plan Dates: Indicate what date you plan to work on and complete tasks."
        '
        'tpFAQ
        '
        Me.tpFAQ.Controls.Add(Me.lblFAQ)
        Me.tpFAQ.Location = New System.Drawing.Point(4, 25)
        Me.tpFAQ.Name = "tpFAQ"
        Me.tpFAQ.Padding = New System.Windows.Forms.Padding(10)
        Me.tpFAQ.Size = New System.Drawing.Size(736, 364)
        Me.tpFAQ.TabIndex = 5
        Me.tpFAQ.Text = "FAQ"
        Me.tpFAQ.UseVisualStyleBackColor = True
        '
        'lblFAQ
        '
        Me.lblFAQ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFAQ.Location = New System.Drawing.Point(10, 10)
        Me.lblFAQ.Name = "lblFAQ"
        Me.lblFAQ.Size = New System.Drawing.Size(716, 344)
        Me.lblFAQ.TabIndex = 0
        Me.lblFAQ.Text = "How do I move through the steps?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use Next and Back on the toolbar, or the links on the Organize page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "How do I change the background color?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use Customize background color on the Tools menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I don't use Microsoft Outlook." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Skip the import and export steps."
        '
        'frmTutorial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = My.MySettings.Default.FormBackColor
        Me.ClientSize = New System.Drawing.Size(744, 393)
        Me.Controls.Add(Me.TabControl1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "FormBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmTutorial"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Tutorial"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.tpSections.ResumeLayout(False)
        Me.tpQuick.ResumeLayout(False)
        Me.tpCompletion.ResumeLayout(False)
        Me.tpPreparation.ResumeLayout(False)
        Me.tpPlanning.ResumeLayout(False)
        Me.tpFAQ.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tpSections As System.Windows.Forms.TabPage
    Friend WithEvents lblSections As System.Windows.Forms.Label
    Friend WithEvents tpQuick As System.Windows.Forms.TabPage
    Friend WithEvents lblQuick As System.Windows.Forms.Label
    Friend WithEvents tpCompletion As System.Windows.Forms.TabPage
    Friend WithEvents lblCompletion As System.Windows.Forms.Label
    Friend WithEvents tpPreparation As System.Windows.Forms.TabPage
    Friend WithEvents lblPreparation As System.Windows.Forms.Label
    Friend WithEvents tpPlanning As System.Windows.Forms.TabPage
    Friend WithEvents lblPlanning As System.Windows.Forms.Label
    Friend WithEvents tpFAQ As System.Windows.Forms.TabPage
    Friend WithEvents lblFAQ As System.Windows.Forms.Label
End Class
