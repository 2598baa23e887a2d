''' <summary>
''' Provides a search window over the task category table, with a grid bound to a category binding
''' source. A search applies a "contains" filter to that source, and Clear resets it to an ID
''' filter. The Tag property acts as a reload flag: LoadData clears it, and the Activated, MouseMove
''' and menu handlers call LoadData again only while it is set. Renaming a category to a title that
''' already exists can merge it: tasks are moved to the surviving title, and the old category row is
''' deleted once the grid's edit has ended.
''' </summary>
Public Class frmFindCategoriesTasks

    Private Sub UpdateForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated, dgvCategories.MouseMove
        ' Both activating the form and moving the mouse over the grid come here, so a pending
        ' reload is picked up without a separate timer.
        If Me.Tag Then Call LoadData()
    End Sub

    Private iRowsToDelete As Short

    Private Sub frmFindCategoriesTasks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hold is set up before the first load, Load then fills the table, and Clear leaves the
        ' grid filtered down until a search is run.
        Call HoldListChangesWhileEditing(dgvCategories)
        Call LoadData()
        Call btnClear_Click(sender, e)
    End Sub
    Private Sub frmFindCategoriesTasks_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        dgvCategories.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub
    Private Sub ContainsChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtContains.TextChanged
        ' Typing search text ticks the box, so CreateFilter uses the text without a separate
        ' click.
        chkContains.Checked = True
    End Sub
    Private Sub dgvCategories_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvCategories.CurrentCellChanged
        Try
            ' CType(True, Integer) is -1 in VB, so the new-entry row is left out of the total: 6
            ' grid rows with adding allowed shows "/5". With no current row the property access
            ' throws and the label is blanked.
            lblGridCategories.Text = "Task Categories (" & (dgvCategories.CurrentRow.Index + 1) & "/" & (dgvCategories.Rows.Count + CType(dgvCategories.AllowUserToAddRows, Integer)) & ")"
        Catch ex As Exception
            lblGridCategories.Text = ""
        End Try
    End Sub
    Private Sub dgvCategories_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvCategories.DataError
        Call DisplayDataGridErrorMessage(e.Exception, "Task Category")
    End Sub

    Private Sub dgvCategories_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvCategories.CellFormatting
        Call DisplayDataGridToolTips(e.ColumnIndex, e.RowIndex, e.Value, dgvCategories, dgcCategoryCtgry.Name)
    End Sub

    Private Sub dgvCategories_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvCategories.UserDeletingRow
        ' The counter keeps its value between the per-row UserDeletingRow events and drops by one
        ' after each, so the helper sees a different count for every row of a multi-row delete.
        e.Cancel = CancelDeleteDataGridRows(iRowsToDelete, dgvCategories, "task categories")
        iRowsToDelete -= 1
    End Sub

    Private Sub dgvCategories_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvCategories.ColumnHeaderMouseClick
        ' Sorting by a header freezes that column's width instead of letting it resize with the
        ' new order.
        dgvCategories.Columns(e.ColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
    End Sub

    Private Sub dgvCategories_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvCategories.CellValidating
        ' SelectRow is captured here so the deferred delete below still targets the category that
        ' was being edited.
        Dim SelectRow As DraroRel.TaskDBDataSet.tblCategoriesTasksRow = CType(CType(TblCategoriesTasksBindingSource.Current, DataRowView).Row, TaskDBDataSet.tblCategoriesTasksRow)
        Dim dataRows As DataRow()
        Dim iLoop As Integer
        Dim TaskRow As TaskDBDataSet.TasksRow
        If e.FormattedValue.ToString() = "" Then
            dgvCategories.Rows(e.RowIndex).ErrorText = "Title is required."
            e.Cancel = True
        ElseIf TaskDBDataSet.tblCategoriesTasks.Compute("Count(CtgryID)", "Ctgry='" & Replace(e.FormattedValue, "'", "''") & "' and CtgryID<>" & SelectRow.CtgryID) > 0 Then
            If MsgBox("This title already exists so '" & SelectRow.Ctgry & "' will be merged into '" & e.FormattedValue & "'.  Continue?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Merge Task Categories") = MsgBoxResult.Ok Then
                ' Set Existing Title in tasks table to the new title
                frmMain.TasksTableAdapter.Fill(frmMain.TaskDBDataSet.Tasks) ' the tasks as saved now, so no old copy is written back
                ' Quotes in the old title are doubled so a title such as O'Neil still matches in
                ' the Select expression.
                dataRows = frmMain.TaskDBDataSet.Tasks.Select("Ctgry='" & Replace(SelectRow.Ctgry, "'", "''") & "'")
                For iLoop = 0 To dataRows.Length - 1
                    TaskRow = CType(dataRows(iLoop), TaskDBDataSet.TasksRow)
                    TaskRow.Ctgry = e.FormattedValue
                Next
                ' Renamed tasks go to the database before the category row is removed.
                frmMain.TasksTableAdapter.Update(frmMain.TaskDBDataSet)
                ' The grid's edit is cancelled, so the typed name is written nowhere, and the
                ' duplicate goes once the grid has ended it.
                dgvCategories.CancelEdit()
                e.Cancel = True
                ' The delete and save run after this validating handler has returned, not inside
                ' it.
                BeginInvoke(Sub()
                ' Remove the duplicate
                TblCategoriesTasksBindingSource.CancelEdit()
                SelectRow.Delete() ' the grid may have moved on to another row
                TblCategoriesTasksTableAdapter.Update(TaskDBDataSet)
                ' The edit has ended, so the grid is handed the list's changes now (HoldListChangesWhileEditing).
                TblCategoriesTasksBindingSource.RaiseListChangedEvents = True
                TblCategoriesTasksBindingSource.ResetBindings(False)
                Call UpdateForms()
                            End Sub)
            Else
                ' Cancelling keeps focus in the cell, and the row's error text stays until a later
                ' value validates.
                dgvCategories.Rows(e.RowIndex).ErrorText = "Title already exists.  Enter a different title."
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub dgvCategories_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCategories.CellValidated
        ' Runs only after validation passes, clearing any error left by a rejected value.
        dgvCategories.Rows(e.RowIndex).ErrorText = ""
    End Sub

    ' Select the row under the mouse so the popup menu acts on it
    Private Sub dgvCategories_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvCategories.MouseDown
        Dim iRowNumber As Integer
        ' HitTest gives -1 for headers and empty space, which leaves the selection unchanged.
        iRowNumber = dgvCategories.HitTest(e.X, e.Y).RowIndex
        If iRowNumber >= 0 Then
            dgvCategories.CurrentCell = dgvCategories.Item(dgvCategories.CurrentCell.ColumnIndex, iRowNumber)
        End If
    End Sub
    Private Sub csCategoriesTasks_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles csCategoriesTasks.ItemClicked, csiCategoryExcel.DropDownItemClicked
        Select Case e.ClickedItem.Name
            Case "csiCategoryInfo", "csiCategoryEdit"
                ' Pending category edits are saved and the edit form's dataset refilled before the
                ' shared click handler opens it, so it shows the saved rows.
                Call UpdateCategoriesTasksTable(TblCategoriesTasksBindingSource, TblCategoriesTasksTableAdapter, TaskDBDataSet)
                Call LoadEditInfoForms()
        End Select

        ' Every clicked item, including the Excel drop-down entries, goes through the shared
        ' handler after the Info/Edit preparation above.
        Call ClickTaskCategoryContextMenuButton(e.ClickedItem, dgvCategories, TblCategoriesTasksTableAdapter)
        ' Reloads only if the shared handler set the Tag flag.
        If Me.Tag Then Call LoadData()
    End Sub
    Private Sub csiCategoryPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csiCategoryPreview.Click
        Call PreviewListTaskCategories(dgvCategories, TblCategoriesTasksTableAdapter, Me.Text)
    End Sub
    Private Sub csiCategoryPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csiCategoryPrint.Click
        Call PrintListTaskCategories(dgvCategories, TblCategoriesTasksTableAdapter, Me.Text)
    End Sub
    Private Sub btnCategoryEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCategoryEdit.Click
        Call UpdateCategoriesTasksTable(TblCategoriesTasksBindingSource, TblCategoriesTasksTableAdapter, TaskDBDataSet)
        Call LoadEditInfoForms()
        Call ClickTaskCategoryContextMenuButton(sender, dgvCategories, TblCategoriesTasksTableAdapter)
        If Me.Tag Then Call LoadData()
    End Sub
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ' The new row is dropped while the filter changes, for the same Mono reason given in
        ' LoadData.
        dgvCategories.AllowUserToAddRows = False
        TblCategoriesTasksBindingSource.Filter = CreateFilter()
        dgvCategories.AllowUserToAddRows = True
        Call UpdateRowCountForLabel(lblGridCategories, dgvCategories, "Categories")
    End Sub
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Matches only rows whose ID is 0, so the grid shows nothing unless such a row exists.
        TblCategoriesTasksBindingSource.Filter = "CtgryID=0"
        Call UpdateRowCountForLabel(lblGridCategories, dgvCategories, "Categories")
        chkContains.Checked = False
    End Sub
    Public Sub LoadData()
        Dim iCurrentColumn As Integer
        Dim lCurrentRow As Long

        ' Reload task categories and try to keep same task category selected after loading
        iCurrentColumn = -1
        ' Clearing the flag first means a later Activated or MouseMove does not repeat this
        ' reload.
        Me.Tag = False
        If Not (dgvCategories.CurrentCell Is Nothing) Then
            ' Get current task category that is selected
            With CType((CType(TblCategoriesTasksBindingSource.Current, DataRowView)).Row, TaskDBDataSet.tblCategoriesTasksRow)
                ' The ID is kept rather than the row index, because rows can shift position after
                ' a refill.
                lCurrentRow = .CtgryID
            End With
            iCurrentColumn = dgvCategories.CurrentCell.ColumnIndex
        End If
        ' Load task categories
        ' Mono's grid starts a new row of its own when an emptied list fills again, so the new row
        ' is left out while the list changes.
        dgvCategories.AllowUserToAddRows = False
        Call LoadCategoriesTasks(TblCategoriesTasksTableAdapter, Me.TaskDBDataSet.tblCategoriesTasks)
        dgvCategories.AllowUserToAddRows = True
        ' Select current task category
        If lCurrentRow > 0 And iCurrentColumn >= 0 Then
            ' Find returns -1 if the category was deleted meanwhile, and then the selection is
            ' left where the reload put it.
            If TblCategoriesTasksBindingSource.Find("CtgryID", lCurrentRow) >= 0 Then dgvCategories.CurrentCell = dgvCategories(iCurrentColumn, TblCategoriesTasksBindingSource.Find("CtgryID", lCurrentRow))
        End If
        dgvCategories.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
    End Sub
    Private Sub LoadEditInfoForms()
        With DraroRel.frmEditTaskCategory
            With .TblCategoriesTasksTableAdapter.Connection
                ' The Pwd clause is appended only when none is present, so repeated opens do not
                ' add it twice.
                If InStr(.ConnectionString, ";Pwd=") = 0 Then .ConnectionString = .ConnectionString & ";Pwd='YOUR_DB_PASSWORD'"
            End With
            .TblCategoriesTasksTableAdapter.Fill(.TaskDBDataSet.tblCategoriesTasks)
        End With
    End Sub
    ' Setup filter based on criteria
    Private Function CreateFilter() As String
        If chkContains.Checked Then
            ' The text is wrapped in * wildcards for a substring match, and single quotes are
            ' doubled after escaping so the literal stays closed.
            CreateFilter = "Ctgry Like '*" & Replace(EscapeLikeText(txtContains.Text), "'", "''") & "*'"
        Else
            ' An empty filter shows every category.
            CreateFilter = ""
        End If
    End Function

End Class
