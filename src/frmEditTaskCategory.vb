''' <summary>
''' Edits task category rows one at a time in a modal dialog. ShowAdd opens it on a new row, and
''' ShowEdit opens it on a filtered, sorted set positioned at one category. The Save button's
''' Enabled state serves as the unsaved-changes flag: typing, deleting and adding set it, while a
''' successful save, Undo or closing clear it. Navigation, Add and closing first go through
''' SaveChanges, which runs ValidateChanges, writes through the table adapter and sets bDirty so
''' UpdateForms runs on close. ValidateChanges resolves a duplicate title by moving the old
''' category's tasks to the existing title and removing the current row.
''' </summary>
Public Class frmEditTaskCategory
    ''' <summary>
    ''' Set to True by each successful save and never cleared here; FormClosing reads it to decide
    ''' whether UpdateForms runs.
    ''' </summary>
    Private bDirty As Boolean

    Private Sub frmEditTaskCategory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'disable save button
        btnSave.Enabled = False
    End Sub


    Private Sub frmEdit_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' An OK result means btnSave_Click has already saved, so only other closes, such as Cancel
        ' or the window's close box, can prompt. Choosing No falls through and discards the edit,
        ' while Cancel or a failed save keeps the form open.
        If Me.DialogResult <> Windows.Forms.DialogResult.OK Then
            If btnSave.Enabled = True Then
                Select Case MsgBox("Do you want to save your changes?", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, "Save Changes")
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                        Exit Sub
                    Case MsgBoxResult.Yes
                        If Not SaveChanges() Then
                            e.Cancel = True
                            Exit Sub
                        End If
                End Select
            End If
        End If

        ' This runs even after No, because earlier saves in this session may already have written
        ' rows.
        If bDirty Then UpdateForms()

        'restore db
        TblCategoriesTasksBindingSource.CancelEdit()
        btnSave.Enabled = False
    End Sub

    ''' <summary>
    ''' ModifiedChanged fires only when Modified flips, which is why UnmodifyControls must reset it
    ''' after a save or undo.
    ''' </summary>
    Private Sub TextBoxChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCategory.ModifiedChanged
        btnSave.Enabled = True
    End Sub

    Private Sub txtCategory_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCategory.TextChanged
        Me.Text = "Edit Task Category: " + txtCategory.Text
    End Sub

    ''' <summary>
    ''' This only marks the field; ValidateChanges is what blocks an empty title from being saved.
    ''' </summary>
    Private Sub txtCategory_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCategory.Validated
        If txtCategory.Text = "" Then
            Me.ErrorProvider1.SetError(txtCategory, "Title is required")
        Else
            Me.ErrorProvider1.SetError(txtCategory, String.Empty)
        End If
    End Sub

    Private Sub tblCategoriesTasksBindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblCategoriesTasksBindingSource.PositionChanged
        ' A password clause is appended only when the connection string lacks one, so repeated
        ' moves never add it twice.
        If TblCategoriesTasksTableAdapter.Connection.State <> ConnectionState.Open Then
            With TblCategoriesTasksTableAdapter.Connection
                If Not .ConnectionString.Contains(";Pwd=") Then .ConnectionString = .ConnectionString + ";Pwd='YOUR_DB_PASSWORD'"
            End With
        End If
        ' For example, at Position 0 of Count 3, First and Previous are disabled while Next and
        ' Last are enabled. With no rows or no current item, all four are disabled.
        If TblCategoriesTasksTableAdapter.GetData().Count >= 1 And TblCategoriesTasksBindingSource.Position >= 0 Then
            bniMoveFirst.Enabled = (TblCategoriesTasksBindingSource.Position > 0)
            bniMoveLast.Enabled = (TblCategoriesTasksBindingSource.Position < TblCategoriesTasksBindingSource.Count - 1)

            bniMoveNext.Enabled = (TblCategoriesTasksBindingSource.Position < TblCategoriesTasksBindingSource.Count - 1)
            bniMovePrevious.Enabled = (TblCategoriesTasksBindingSource.Position > 0)
            ' Holding the row in edit keeps field changes pending until EndEdit commits them or
            ' CancelEdit drops them.
            CType(TblCategoriesTasksBindingSource.Current, DataRowView).BeginEdit() ' as in frmEditTask
        Else
            bniMoveFirst.Enabled = False
            bniMoveLast.Enabled = False
            bniMoveNext.Enabled = False
            bniMovePrevious.Enabled = False
        End If
    End Sub


    Private Sub bniUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bniUndo.Click
        Dim drvShown As DataRowView = TblCategoriesTasksBindingSource.Current ' its pending edit is dropped, as in frmEditTask
        ' New rows are skipped because CancelEdit on an added DataRowView would discard the row
        ' itself.
        If drvShown IsNot Nothing AndAlso Not drvShown.IsNew Then drvShown.CancelEdit()
        ' Rerunning this restores the button states and reopens the edit that was just cancelled.
        tblCategoriesTasksBindingSource_PositionChanged(sender, e) ' held in edit again
        TblCategoriesTasksBindingSource.ResetCurrentItem()
        PushBoundControls(Me, TblCategoriesTasksBindingSource, True)
        UnmodifyControls() ' so that the next typing sets the unsaved flag again
        btnSave.Enabled = False
    End Sub

    Private Sub bniSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bniSave.Click
        SaveChanges()
    End Sub


    Private Sub bniDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bniDelete.Click
        btnSave.Enabled = True
    End Sub

    Private Sub bniAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bniAdd.Click
        'save changes to existing record.  If successful add new record.
        If SaveChanges() Then
            AddRecord()
            ' The new blank row counts as unsaved, so moving away or closing goes through
            ' SaveChanges or the prompt.
            btnSave.Enabled = True
        End If

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If SaveChanges() Then
            ' Setting OK before Close makes FormClosing skip its save prompt.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub


    Private Sub bniMoveFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bniMoveFirst.Click
        ' With pending changes, the move happens only if the save succeeds, so failed validation
        ' leaves the user on the same record.
        If btnSave.Enabled Then
            If Not SaveChanges() Then
                Exit Sub
            Else
                TblCategoriesTasksBindingSource.Position = 0
            End If
        Else
            TblCategoriesTasksBindingSource.Position = 0
        End If
    End Sub

    Private Sub bniMoveLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bniMoveLast.Click
        If btnSave.Enabled Then
            If Not SaveChanges() Then
                Exit Sub
            Else
                TblCategoriesTasksBindingSource.Position = TblCategoriesTasksBindingSource.Count - 1
            End If
        Else
            TblCategoriesTasksBindingSource.Position = TblCategoriesTasksBindingSource.Count - 1
        End If

    End Sub

    Private Sub bniMovePrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bniMovePrevious.Click
        If btnSave.Enabled Then
            If Not SaveChanges() Then
                Exit Sub
            Else
                TblCategoriesTasksBindingSource.Position -= 1
            End If
        Else
            ' PositionChanged disables Previous at index 0, so this cannot go below the first row.
            TblCategoriesTasksBindingSource.Position -= 1
        End If
    End Sub

    Private Sub bniMoveNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bniMoveNext.Click
        If btnSave.Enabled Then
            If Not SaveChanges() Then
                Exit Sub
            Else
                TblCategoriesTasksBindingSource.Position += 1
            End If
        Else
            TblCategoriesTasksBindingSource.Position += 1
        End If
    End Sub


    Private Function SaveChanges() As Boolean
        If ValidateChanges() Then
            Dim drvShown As DataRowView = TblCategoriesTasksBindingSource.Current
            ' Opening an edit on the underlying row lets EndEdit commit the values pushed from the
            ' controls as one change.
            drvShown.Row.BeginEdit() ' as in frmEditTask
            Try
                PushBoundControls(Me, TblCategoriesTasksBindingSource)
                TblCategoriesTasksBindingSource.EndEdit()
                ' Update writes every pending insert, change and deletion in the dataset's
                ' category table, including rows removed by Delete or a merge.
                TblCategoriesTasksTableAdapter.Update(Me.TaskDBDataSet)
                ' The committed row's index can shift under the active sort, so the row is located
                ' again by reference.
                TblCategoriesTasksBindingSource.Position = TblCategoriesTasksBindingSource.IndexOf(drvShown) ' as in frmEditTask
                Me.bDirty = True
                UnmodifyControls()
                btnSave.Enabled = False
                Return True
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Save Changes")
                Return False
            End Try
        Else
            Return False
        End If
    End Function
    Private Function ValidateChanges() As Boolean
        Dim sError As String = ""
        Dim sTmp As String = ""


        'reset error provider
        Me.ErrorProvider1.SetError(Me.txtCategory, String.Empty)

        'validate fields
        If txtCategory.Text = "" Then
            sTmp = "Title is required"
            Me.ErrorProvider1.SetError(Me.txtCategory, sTmp)
            sError &= vbCrLf & "-" & sTmp
        Else
            'merge categories
            Dim drvCtgry As DataRowView = Me.TblCategoriesTasksBindingSource.Current
            Dim rowCtgry As TaskDBDataSet.tblCategoriesTasksRow = drvCtgry.Row
            ' For example, typing O'Neil in the row with CtgryID 7 counts rows matching
            ' Ctgry='O''Neil' and CtgryID<>7. Doubling quotes keeps the filter valid, and
            ' excluding the row's own ID stops it from matching itself.
            If Me.TaskDBDataSet.tblCategoriesTasks.Compute("Count(CtgryID)", "Ctgry='" + Replace(Me.txtCategory.Text, "'", "''") + "' and CtgryID<>" + CStr(rowCtgry.CtgryID)) > 0 Then
                ' The saved name: the typed one may already stand in the row.
                Dim sOldCtgry As String = rowCtgry("Ctgry", If(rowCtgry.HasVersion(DataRowVersion.Original), DataRowVersion.Original, DataRowVersion.Default))
                If MsgBox("This title already exists so '" + sOldCtgry + "' will be merged into '" + Me.txtCategory.Text + "'.  Continue?", MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, "Merge Task Categories") = MsgBoxResult.Ok Then
                    'update existing tasks with new category
                    frmMain.TasksTableAdapter.Fill(frmMain.TaskDBDataSet.Tasks) ' as in frmFindCategoriesTasks
                    Dim rowsTask As DataRow() = frmMain.TaskDBDataSet.Tasks.Select("Ctgry='" + Replace(sOldCtgry, "'", "''") + "'")
                    For i As Integer = 0 To rowsTask.Length - 1
                        Dim rowTask As TaskDBDataSet.TasksRow = rowsTask(i)
                        rowTask.Ctgry = Me.txtCategory.Text
                    Next
                    frmMain.TasksTableAdapter.Update(frmMain.TaskDBDataSet)

                    'delete existing category changes
                    TblCategoriesTasksBindingSource.CancelEdit()
                    TblCategoriesTasksBindingSource.RemoveCurrent()
                    UpdateForms()
                Else
                    sTmp = "Title already exists.  Enter a different title."
                    Me.ErrorProvider1.SetError(Me.txtCategory, sTmp)
                    sError &= vbCrLf & "-" & sTmp
                End If
            End If
        End If

        ' Mid(sError, 3) drops only the leading vbCrLf, so a single error shows as "-Title is
        ' required".
        If sError <> "" Then
            MsgBox("The following errors occurred:" & vbCrLf & vbCrLf & Mid(sError, 3), MsgBoxStyle.Critical, "Error Saving Changes")
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub UnmodifyControls()
        Me.txtCategory.Modified = False
    End Sub


    ''' <summary>
    ''' AddNew returns the added item, and moving to its index makes that item current, which fires
    ''' PositionChanged to set the buttons and begin the edit.
    ''' </summary>
    Private Sub AddRecord()
        'add record
        Me.TblCategoriesTasksBindingSource.Position = Me.TblCategoriesTasksBindingSource.IndexOf(Me.TblCategoriesTasksBindingSource.AddNew())
    End Sub

    ''' <summary>
    ''' Unlike ShowEdit, this does not fill the table, so the new row joins whatever the dataset
    ''' already holds.
    ''' </summary>
    Public Sub ShowAdd()
        'add record
        AddRecord()
        'display dialog
        Me.ShowDialog()

    End Sub

    Public Sub ShowEdit(ByVal CtgryID As String, ByVal sFilter As String, ByVal sSort As String)

        ' An empty or whitespace-only ID shows nothing.
        If CtgryID.Trim.Length > 0 Then
            'fill db
            With Me.TblCategoriesTasksTableAdapter.Connection
                If Not .ConnectionString.Contains(";Pwd=") Then .ConnectionString = .ConnectionString + ";Pwd='YOUR_DB_PASSWORD'"
            End With
            Me.TblCategoriesTasksTableAdapter.Fill(Me.TaskDBDataSet.tblCategoriesTasks)
            'filter record
            Me.TblCategoriesTasksBindingSource.Filter = sFilter
            Me.TblCategoriesTasksBindingSource.Sort = sSort
            ' Find searches the view after Filter and Sort apply, so those must be set first.
            Me.TblCategoriesTasksBindingSource.Position = Me.TblCategoriesTasksBindingSource.Find("CtgryID", CtgryID)
            'display dialog
            Me.ShowDialog()
        End If
    End Sub
End Class
