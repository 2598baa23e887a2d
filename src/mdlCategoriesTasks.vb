''' <summary>
''' Handles the task category screen: one dispatcher routes each menu item or button to edit, add,
''' export, delete or print, and the other procedures load, save, filter and print
''' tblCategoriesTasks rows. The grid's BindingSource and the dataset behind it are the shared
''' state. Edits and deletes are committed through EndEdit and then the table adapter's Update. The
''' filter and print routines read rows through that binding, so they follow the grid's current
''' filter and sort. Printing first fills the report on frmPrintPreview, then either previews it or
''' prints it directly.
''' </summary>
Module mdlCategoriesTasks

#Region " CategoriesTasks Form "
    Public Sub ClickTaskCategoryContextMenuButton(ByVal sender As Object, _
                                                  ByVal dgv As DataGridView, _
                                                  ByRef taTableAdapter As TaskDBDataSetTableAdapters.tblCategoriesTasksTableAdapter)

        ' Dispatches on the late-bound Name of the clicked control, so items sharing a case must
        ' keep these exact names; any other name falls into the empty Case Else and does nothing.
        Select Case sender.Name
            Case "csiCategoryEdit", "btnCategoryEdit"
                EditTaskCategory(dgv.DataSource, taTableAdapter)
            Case "csiCategoryAdd"
                ' Pending grid edits are saved before the add form opens; a failed save only shows
                ' a message, and the add form still opens.
                UpdateCategoriesTasksTable(dgv.DataSource, taTableAdapter, dgv.DataSource.DataSource)

                AddTaskCategory()
            Case "csiCategoryExcelList"
                ExportDataGridToExcel(dgv, False)
            Case "csiCategoryExcelRows"
                ExportDataGridToExcel(dgv, True)
            Case "csiCategoryDelete"
                ' The table is saved and the MDI child forms are flagged only when the delete
                ' helper returns True.
                If DeleteDataGridRows(dgv, dgv.DataSource, "task categories") Then
                    UpdateCategoriesTasksTable(dgv.DataSource, taTableAdapter, _
                                               dgv.DataSource.DataSource)
                    UpdateForms()
                End If
            Case Else

        End Select
    End Sub

    Public Function GetCtgryIDForTaskCategoryRow(ByVal bsBindingSource As BindingSource) As String
        ' A Position of -1 means the binding has no current row, as with an empty list, so 0 is
        ' returned instead of reading Current.
        If bsBindingSource.Position >= 0 Then
            Dim oRow As TaskDBDataSet.tblCategoriesTasksRow = _
                CType(CType(bsBindingSource.Current, DataRowView).Row, TaskDBDataSet.tblCategoriesTasksRow)

            GetCtgryIDForTaskCategoryRow = oRow.CtgryID
        Else
            GetCtgryIDForTaskCategoryRow = 0
        End If
    End Function

    Public Sub LoadCategoriesTasks(ByRef taTableAdapter As TaskDBDataSetTableAdapters.tblCategoriesTasksTableAdapter, _
                                   ByVal tCategoriesTable As DataTable)
        With taTableAdapter

            'Set the sql connection to use a password.
            If Not .Connection.ConnectionString.Contains(";Pwd=") Then .Connection.ConnectionString = .Connection.ConnectionString + ";Pwd='YOUR_DB_PASSWORD'"

            .Fill(tCategoriesTable)
        End With
    End Sub

    Public Sub UpdateCategoriesTasksTable(ByRef bsBindingSource As BindingSource, _
                                          ByRef taTableAdapter As TaskDBDataSetTableAdapters.tblCategoriesTasksTableAdapter, _
                                          ByRef dsDataSet As DataSet)

        ' Errors are reported here rather than raised, so callers carry on after a failed save.
        Try
            'End the current edit so the table adapter can save it.
            bsBindingSource.EndEdit()

            'Update dataset with changes, if any.  DataGridView changes are already converted into dataset changes.
            taTableAdapter.Update(dsDataSet)
        Catch ex As Exception
            MsgBox("Any changes were not saved.  " & ex.Message, MsgBoxStyle.Critical, "Changes Not Saved")
        End Try
    End Sub

    Public Function CreateTaskCategoryFilter(ByVal dgvDataGridView As DataGridView, _
                                             ByVal taTableAdapter As TaskDBDataSetTableAdapters.tblCategoriesTasksTableAdapter) As String

        Dim i As Integer
        Dim sReturnString As String = ""

        ' CType(True, Integer) is -1 in VB, so when the grid shows its new-row placeholder the
        ' loop stops one row early: with RowCount 5 it reads rows 0 to 3 and skips the
        ' placeholder, which has no bound DataRowView.
        For i = 0 To dgvDataGridView.RowCount - 1 + CType(dgvDataGridView.AllowUserToAddRows, Integer) Step 1
            sReturnString = sReturnString & "," & CType(CType(dgvDataGridView.Rows(i).DataBoundItem, DataRowView).Row, TaskDBDataSet.tblCategoriesTasksRow).CtgryID
        Next

        'Create filter string of category ID numbers in comma delimited format, without the leading comma
        Return ("CtgryID In(" & Mid(sReturnString, 2) & ")")
    End Function

    Public Sub PrePrintListTaskCategories(ByVal dgv As DataGridView, _
                                          ByRef taTableAdapter As TaskDBDataSetTableAdapters.tblCategoriesTasksTableAdapter, _
                                          ByVal sHeaderText As String)

        Dim drRows() As DataRow
        ' Clone copies only the schema, so the print table starts empty and receives copies of the
        ' selected rows, leaving the bound table untouched.
        Dim dtPrintTable As DataTable = dgv.DataSource.DataSource.tblCategoriesTasks.Clone()
        Dim dr As DataRow

        'Filter and sort tblCategoriesTasks based on datagridview's current sort and filter settings.
        drRows = dgv.DataSource.DataSource.tblCategoriesTasks.Select(dgv.DataSource.Filter, dgv.DataSource.Sort)

        For Each dr In drRows
            dtPrintTable.ImportRow(dr)
        Next

        Dim dCmToInches As Double

        If DraroRel.frmPrintPreview.TabularReport1.DefaultPageSettings.Landscape Then
            dCmToInches = 11
        Else
            dCmToInches = 8.5
        End If

        ' Margins are in hundredths of an inch, so the single column gets the full printable
        ' width; portrait with 100 on each side gives 8.5 - 2 = 6.5.
        dCmToInches = dCmToInches - (((DraroRel.frmPrintPreview.TabularReport1.DefaultPageSettings.Margins.Left + DraroRel.frmPrintPreview.TabularReport1.DefaultPageSettings.Margins.Right) / 100))

        Dim col1 As New ColumnInformation("Ctgry", "Category", CType(dCmToInches, Single), StringAlignment.Near)

        AddHandler col1.FormatColumn, AddressOf mdlData.FormatTextColumn

        With DraroRel.frmPrintPreview.TabularReport1
            ' Add columns to report
            .ClearColumns()
            .AddColumn(col1)

            ' Set report DataTable
            .DataTable = dtPrintTable

            ' Set report title
            .DocumentName = sHeaderText
        End With
    End Sub

    Public Sub PreviewListTaskCategories(ByVal dgv As DataGridView, _
                                         ByRef taTableAdapter As TaskDBDataSetTableAdapters.tblCategoriesTasksTableAdapter, _
                                         ByVal sHeaderText As String)
        ' The report must be filled before the preview form is shown as an MDI child of frmMain.
        PrePrintListTaskCategories(dgv, taTableAdapter, sHeaderText)
        OpenForm(DraroRel.frmPrintPreview, DraroRel.frmMain)
    End Sub

    Public Sub PrintListTaskCategories(ByVal dgv As DataGridView, _
                                       ByRef taTableAdapter As TaskDBDataSetTableAdapters.tblCategoriesTasksTableAdapter, _
                                       ByVal sHeaderText As String)
        PrePrintListTaskCategories(dgv, taTableAdapter, sHeaderText)

        ' StandardPrintController sends the pages to the printer without the print-progress
        ' dialog.
        DraroRel.frmPrintPreview.TabularReport1.PrintController = New Printing.StandardPrintController() ' as in mdlTasks
        DraroRel.frmPrintPreview.TabularReport1.Print()
    End Sub
#End Region

End Module
