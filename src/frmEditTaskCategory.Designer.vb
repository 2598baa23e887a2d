<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditTaskCategory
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
        Me.components = New System.ComponentModel.Container()
        Dim CtgryLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditTaskCategory))
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer()
        Me.txtCategory = New System.Windows.Forms.TextBox()
        Me.TblCategoriesTasksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaskDBDataSet = New DraroRel.TaskDBDataSet()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.TblCategoriesTasksBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.bniDelete = New System.Windows.Forms.ToolStripButton()
        Me.bniMoveFirst = New System.Windows.Forms.ToolStripButton()
        Me.bniMovePrevious = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.bniPosition = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.bniMoveNext = New System.Windows.Forms.ToolStripButton()
        Me.bniMoveLast = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.bniUndo = New System.Windows.Forms.ToolStripMenuItem()
        Me.bniAdd = New System.Windows.Forms.ToolStripButton()
        Me.bniSave = New System.Windows.Forms.ToolStripButton()
        Me.TblCategoriesTasksTableAdapter = New DraroRel.TaskDBDataSetTableAdapters.tblCategoriesTasksTableAdapter()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CtgryLabel = New System.Windows.Forms.Label()
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        CType(Me.TblCategoriesTasksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblCategoriesTasksBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblCategoriesTasksBindingNavigator.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CtgryLabel
        '
        CtgryLabel.AutoSize = True
        CtgryLabel.Location = New System.Drawing.Point(3, 16)
        CtgryLabel.Name = "CtgryLabel"
        CtgryLabel.Size = New System.Drawing.Size(68, 16)
        CtgryLabel.TabIndex = 0
        CtgryLabel.Text = "Category:"
        '
        'ToolStripContainer1
        '
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.AutoScroll = True
        Me.ToolStripContainer1.ContentPanel.Controls.Add(CtgryLabel)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.txtCategory)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.btnCancel)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.btnSave)
        Me.ToolStripContainer1.ContentPanel.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(594, 543)
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer1.LeftToolStripPanelVisible = False
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.RightToolStripPanelVisible = False
        Me.ToolStripContainer1.Size = New System.Drawing.Size(594, 568)
        Me.ToolStripContainer1.TabIndex = 0
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.TblCategoriesTasksBindingNavigator)
        '
        'txtCategory
        '
        Me.txtCategory.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCategory.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCategoriesTasksBindingSource, "Ctgry", True))
        Me.txtCategory.Location = New System.Drawing.Point(77, 13)
        Me.txtCategory.MaxLength = 50
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.Size = New System.Drawing.Size(380, 22)
        Me.txtCategory.TabIndex = 1
        '
        'TblCategoriesTasksBindingSource
        '
        Me.TblCategoriesTasksBindingSource.DataMember = "tblCategoriesTasks"
        Me.TblCategoriesTasksBindingSource.DataSource = Me.TaskDBDataSet
        '
        'TaskDBDataSet
        '
        Me.TaskDBDataSet.DataSetName = "TaskDBDataSet"
        Me.TaskDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(477, 41)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(105, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Enabled = False
        Me.btnSave.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(477, 13)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(105, 23)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Save && close"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'TblCategoriesTasksBindingNavigator
        '
        Me.TblCategoriesTasksBindingNavigator.AddNewItem = Nothing
        Me.TblCategoriesTasksBindingNavigator.BindingSource = Me.TblCategoriesTasksBindingSource
        Me.TblCategoriesTasksBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblCategoriesTasksBindingNavigator.DeleteItem = Me.bniDelete
        Me.TblCategoriesTasksBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.TblCategoriesTasksBindingNavigator.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TblCategoriesTasksBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bniMoveFirst, Me.bniMovePrevious, Me.BindingNavigatorSeparator, Me.bniPosition, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.bniMoveNext, Me.bniMoveLast, Me.BindingNavigatorSeparator2, Me.bniDelete, Me.bniUndo, Me.bniAdd, Me.bniSave})
        Me.TblCategoriesTasksBindingNavigator.Location = New System.Drawing.Point(3, 0)
        Me.TblCategoriesTasksBindingNavigator.MoveFirstItem = Nothing
        Me.TblCategoriesTasksBindingNavigator.MoveLastItem = Nothing
        Me.TblCategoriesTasksBindingNavigator.MoveNextItem = Nothing
        Me.TblCategoriesTasksBindingNavigator.MovePreviousItem = Nothing
        Me.TblCategoriesTasksBindingNavigator.Name = "TblCategoriesTasksBindingNavigator"
        Me.TblCategoriesTasksBindingNavigator.PositionItem = Me.bniPosition
        Me.TblCategoriesTasksBindingNavigator.Size = New System.Drawing.Size(315, 25)
        Me.TblCategoriesTasksBindingNavigator.TabIndex = 0
        Me.TblCategoriesTasksBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'bniDelete
        '
        Me.bniDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bniDelete.Image = CType(resources.GetObject("bniDelete.Image"), System.Drawing.Image)
        Me.bniDelete.Name = "bniDelete"
        Me.bniDelete.RightToLeftAutoMirrorImage = True
        Me.bniDelete.Size = New System.Drawing.Size(23, 22)
        Me.bniDelete.Text = "Delete"
        '
        'bniMoveFirst
        '
        Me.bniMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bniMoveFirst.Image = CType(resources.GetObject("bniMoveFirst.Image"), System.Drawing.Image)
        Me.bniMoveFirst.Name = "bniMoveFirst"
        Me.bniMoveFirst.RightToLeftAutoMirrorImage = True
        Me.bniMoveFirst.Size = New System.Drawing.Size(23, 22)
        Me.bniMoveFirst.Text = "Move first"
        '
        'bniMovePrevious
        '
        Me.bniMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bniMovePrevious.Image = CType(resources.GetObject("bniMovePrevious.Image"), System.Drawing.Image)
        Me.bniMovePrevious.Name = "bniMovePrevious"
        Me.bniMovePrevious.RightToLeftAutoMirrorImage = True
        Me.bniMovePrevious.Size = New System.Drawing.Size(23, 22)
        Me.bniMovePrevious.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'bniPosition
        '
        Me.bniPosition.AccessibleName = "Position"
        Me.bniPosition.AutoSize = False
        Me.bniPosition.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bniPosition.Name = "bniPosition"
        Me.bniPosition.Size = New System.Drawing.Size(50, 22)
        Me.bniPosition.Text = "0"
        Me.bniPosition.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'bniMoveNext
        '
        Me.bniMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bniMoveNext.Image = CType(resources.GetObject("bniMoveNext.Image"), System.Drawing.Image)
        Me.bniMoveNext.Name = "bniMoveNext"
        Me.bniMoveNext.RightToLeftAutoMirrorImage = True
        Me.bniMoveNext.Size = New System.Drawing.Size(23, 22)
        Me.bniMoveNext.Text = "Move next"
        '
        'bniMoveLast
        '
        Me.bniMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bniMoveLast.Image = CType(resources.GetObject("bniMoveLast.Image"), System.Drawing.Image)
        Me.bniMoveLast.Name = "bniMoveLast"
        Me.bniMoveLast.RightToLeftAutoMirrorImage = True
        Me.bniMoveLast.Size = New System.Drawing.Size(23, 22)
        Me.bniMoveLast.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'bniUndo
        '
        Me.bniUndo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bniUndo.Image = CType(resources.GetObject("bniUndo.Image"), System.Drawing.Image)
        Me.bniUndo.ImageTransparentColor = System.Drawing.Color.Black
        Me.bniUndo.Name = "bniUndo"
        Me.bniUndo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.bniUndo.Size = New System.Drawing.Size(28, 25)
        Me.bniUndo.Text = "&Undo"
        '
        'bniAdd
        '
        Me.bniAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bniAdd.Image = CType(resources.GetObject("bniAdd.Image"), System.Drawing.Image)
        Me.bniAdd.Name = "bniAdd"
        Me.bniAdd.RightToLeftAutoMirrorImage = True
        Me.bniAdd.Size = New System.Drawing.Size(23, 22)
        Me.bniAdd.Text = "Add new"
        '
        'bniSave
        '
        Me.bniSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bniSave.Image = CType(resources.GetObject("bniSave.Image"), System.Drawing.Image)
        Me.bniSave.Name = "bniSave"
        Me.bniSave.Size = New System.Drawing.Size(23, 22)
        Me.bniSave.Text = "Save Data"
        '
        'TblCategoriesTasksTableAdapter
        '
        Me.TblCategoriesTasksTableAdapter.ClearBeforeFill = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmEditTaskCategory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = My.MySettings.Default.FormBackColor
        Me.ClientSize = New System.Drawing.Size(594, 568)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "FormBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimizeBox = False
        Me.Name = "frmEditTaskCategory"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edit Task Category"
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.ContentPanel.PerformLayout()
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        CType(Me.TblCategoriesTasksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblCategoriesTasksBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblCategoriesTasksBindingNavigator.ResumeLayout(False)
        Me.TblCategoriesTasksBindingNavigator.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents TaskDBDataSet As DraroRel.TaskDBDataSet
    Friend WithEvents TblCategoriesTasksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblCategoriesTasksTableAdapter As DraroRel.TaskDBDataSetTableAdapters.tblCategoriesTasksTableAdapter
    Friend WithEvents txtCategory As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents TblCategoriesTasksBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents bniDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents bniMoveFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents bniMovePrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bniPosition As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bniMoveNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents bniMoveLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bniUndo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bniAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents bniSave As System.Windows.Forms.ToolStripButton
End Class
