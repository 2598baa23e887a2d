<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFindCategoriesTasks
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnCategoryEdit = New System.Windows.Forms.Button()
        Me.lblGridCategories = New System.Windows.Forms.Label()
        Me.dgvCategories = New System.Windows.Forms.DataGridView()
        Me.dgcCategoryCtgry = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.csCategoriesTasks = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.csiCategoryEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiCategoryAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.csiCategoryPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiCategoryPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiCategoryExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiCategoryExcelList = New System.Windows.Forms.ToolStripMenuItem()
        Me.csiCategoryExcelRows = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.csiCategoryDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.TblCategoriesTasksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaskDBDataSet = New DraroRel.TaskDBDataSet()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkContains = New System.Windows.Forms.CheckBox()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.txtContains = New System.Windows.Forms.TextBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TblCategoriesTasksTableAdapter = New DraroRel.TaskDBDataSetTableAdapters.tblCategoriesTasksTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvCategories, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.csCategoriesTasks.SuspendLayout()
        CType(Me.TblCategoriesTasksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(4)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnCategoryEdit)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblGridCategories)
        Me.SplitContainer1.Panel2.Controls.Add(Me.dgvCategories)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainer1.Size = New System.Drawing.Size(573, 293)
        Me.SplitContainer1.SplitterDistance = 200
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(183, 88)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Objective"
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(3, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(177, 67)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Search for task categories by entering criteria so you can edit them."
        '
        'btnCategoryEdit
        '
        Me.btnCategoryEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCategoryEdit.Location = New System.Drawing.Point(265, 195)
        Me.btnCategoryEdit.Name = "btnCategoryEdit"
        Me.btnCategoryEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnCategoryEdit.TabIndex = 5
        Me.btnCategoryEdit.Text = "Edit"
        Me.ToolTip1.SetToolTip(Me.btnCategoryEdit, "Edit: Change details of task")
        Me.btnCategoryEdit.UseVisualStyleBackColor = True
        '
        'lblGridCategories
        '
        Me.lblGridCategories.AutoSize = True
        Me.lblGridCategories.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGridCategories.Location = New System.Drawing.Point(9, 176)
        Me.lblGridCategories.Name = "lblGridCategories"
        Me.lblGridCategories.Size = New System.Drawing.Size(122, 16)
        Me.lblGridCategories.TabIndex = 3
        Me.lblGridCategories.Text = "Task Categories"
        '
        'dgvCategories
        '
        Me.dgvCategories.AllowUserToOrderColumns = True
        Me.dgvCategories.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvCategories.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvCategories.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvCategories.AutoGenerateColumns = False
        Me.dgvCategories.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvCategories.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCategories.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgcCategoryCtgry})
        Me.dgvCategories.ContextMenuStrip = Me.csCategoriesTasks
        Me.dgvCategories.DataSource = Me.TblCategoriesTasksBindingSource
        Me.dgvCategories.GridColor = System.Drawing.Color.LightGray
        Me.dgvCategories.Location = New System.Drawing.Point(12, 195)
        Me.dgvCategories.Name = "dgvCategories"
        Me.dgvCategories.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCategories.Size = New System.Drawing.Size(247, 91)
        Me.dgvCategories.TabIndex = 4
        '
        'dgcCategoryCtgry
        '
        Me.dgcCategoryCtgry.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.dgcCategoryCtgry.DataPropertyName = "Ctgry"
        Me.dgcCategoryCtgry.HeaderText = "Category"
        Me.dgcCategoryCtgry.MaxInputLength = 50
        Me.dgcCategoryCtgry.Name = "dgcCategoryCtgry"
        Me.dgcCategoryCtgry.Width = 89
        '
        'csCategoriesTasks
        '
        Me.csCategoriesTasks.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.csiCategoryEdit, Me.csiCategoryAdd, Me.ToolStripSeparator1, Me.csiCategoryPrint, Me.csiCategoryPreview, Me.csiCategoryExcel, Me.ToolStripSeparator3, Me.csiCategoryDelete})
        Me.csCategoriesTasks.Name = "cmsTasks"
        Me.csCategoriesTasks.Size = New System.Drawing.Size(159, 148)
        '
        'csiCategoryEdit
        '
        Me.csiCategoryEdit.Name = "csiCategoryEdit"
        Me.csiCategoryEdit.Size = New System.Drawing.Size(158, 22)
        Me.csiCategoryEdit.Text = "&Edit"
        '
        'csiCategoryAdd
        '
        Me.csiCategoryAdd.Name = "csiCategoryAdd"
        Me.csiCategoryAdd.Size = New System.Drawing.Size(158, 22)
        Me.csiCategoryAdd.Text = "&Add new"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(155, 6)
        '
        'csiCategoryPrint
        '
        Me.csiCategoryPrint.Name = "csiCategoryPrint"
        Me.csiCategoryPrint.Size = New System.Drawing.Size(158, 22)
        Me.csiCategoryPrint.Text = "&Print"
        '
        'csiCategoryPreview
        '
        Me.csiCategoryPreview.Name = "csiCategoryPreview"
        Me.csiCategoryPreview.Size = New System.Drawing.Size(158, 22)
        Me.csiCategoryPreview.Text = "Print previe&w"
        '
        'csiCategoryExcel
        '
        Me.csiCategoryExcel.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.csiCategoryExcelList, Me.csiCategoryExcelRows})
        Me.csiCategoryExcel.Name = "csiCategoryExcel"
        Me.csiCategoryExcel.Size = New System.Drawing.Size(158, 22)
        Me.csiCategoryExcel.Text = "E&xport to Excel"
        '
        'csiCategoryExcelList
        '
        Me.csiCategoryExcelList.Name = "csiCategoryExcelList"
        Me.csiCategoryExcelList.Size = New System.Drawing.Size(152, 22)
        Me.csiCategoryExcelList.Text = "&Entire list"
        '
        'csiCategoryExcelRows
        '
        Me.csiCategoryExcelRows.Name = "csiCategoryExcelRows"
        Me.csiCategoryExcelRows.Size = New System.Drawing.Size(152, 22)
        Me.csiCategoryExcelRows.Text = "&Selected rows"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(155, 6)
        '
        'csiCategoryDelete
        '
        Me.csiCategoryDelete.Name = "csiCategoryDelete"
        Me.csiCategoryDelete.Size = New System.Drawing.Size(158, 22)
        Me.csiCategoryDelete.Text = "&Delete"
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
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.chkContains)
        Me.GroupBox2.Controls.Add(Me.btnClear)
        Me.GroupBox2.Controls.Add(Me.txtContains)
        Me.GroupBox2.Controls.Add(Me.btnSearch)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 104)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(331, 56)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Criteria"
        '
        'chkContains
        '
        Me.chkContains.AutoSize = True
        Me.chkContains.Location = New System.Drawing.Point(168, 24)
        Me.chkContains.Name = "chkContains"
        Me.chkContains.Size = New System.Drawing.Size(70, 17)
        Me.chkContains.TabIndex = 2
        Me.chkContains.Text = "Contains:"
        Me.chkContains.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClear.Location = New System.Drawing.Point(6, 20)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 0
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'txtContains
        '
        Me.txtContains.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtContains.Location = New System.Drawing.Point(259, 21)
        Me.txtContains.Name = "txtContains"
        Me.txtContains.Size = New System.Drawing.Size(66, 22)
        Me.txtContains.TabIndex = 3
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(87, 21)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 1
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(237, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Find Task Categories"
        '
        'TblCategoriesTasksTableAdapter
        '
        Me.TblCategoriesTasksTableAdapter.ClearBeforeFill = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 35)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(348, 63)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Instructions"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(149, 32)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "1. Enter criteria below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Click Search."
        '
        'frmFindCategoriesTasks
        '
        Me.AcceptButton = Me.btnSearch
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = My.MySettings.Default.FormBackColor
        Me.CancelButton = Me.btnClear
        Me.ClientSize = New System.Drawing.Size(573, 293)
        Me.Controls.Add(Me.SplitContainer1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "FormBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmFindCategoriesTasks"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Find Task Categories"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dgvCategories, System.ComponentModel.ISupportInitialize).EndInit()
        Me.csCategoriesTasks.ResumeLayout(False)
        CType(Me.TblCategoriesTasksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaskDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblCategoriesTasksBindingSource.Sort = "Ctgry"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkContains As System.Windows.Forms.CheckBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents txtContains As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TaskDBDataSet As DraroRel.TaskDBDataSet
    Friend WithEvents TblCategoriesTasksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblCategoriesTasksTableAdapter As DraroRel.TaskDBDataSetTableAdapters.tblCategoriesTasksTableAdapter
    Friend WithEvents dgvCategories As System.Windows.Forms.DataGridView
    Friend WithEvents lblGridCategories As System.Windows.Forms.Label
    Friend WithEvents csCategoriesTasks As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents csiCategoryEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiCategoryAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents csiCategoryPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiCategoryExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents csiCategoryDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiCategoryExcelList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csiCategoryExcelRows As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnCategoryEdit As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents dgcCategoryCtgry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents csiCategoryPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
