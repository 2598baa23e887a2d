Imports DraroRel.TaskDBDataSetTableAdapters

''' <summary>
''' Giving a category the name of another merges the two, in the category editor or in the grid
''' of Find task categories: its tasks move to the other name and it is deleted.
''' </summary>
Public Class CategoryMergeTests
    Inherits ProgramTest

    Public Sub New()
        TestDb.AddCategories("Errands", "Hobby", "Shopping")
        TestDb.AddTask("Buy milk", Sub(r) r.Ctgry = "Shopping")
    End Sub

    Private Shared Function Task(ByVal title As String) As TaskDBDataSet.TasksRow
        Return New TasksTableAdapter().GetData().First(Function(r) r.Ttl = title)
    End Function

    ''' <summary>Starts the program, lists every category and makes the named one current.</summary>
    Private Shared Function FindCategory(ByVal name As String) As DraroRel.frmFindCategoriesTasks
        StartMain()
        Forms.frmMain.msiFindTaskCategories.PerformClick()
        Dim find = Forms.frmFindCategoriesTasks
        find.btnSearch.PerformClick()
        Dim row = find.dgvCategories.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(find.dgcCategoryCtgry.Index).Value) = name)
        find.dgvCategories.CurrentCell = row.Cells(find.dgcCategoryCtgry.Index)
        Return find
    End Function

    <Fact>
    Public Sub EditorMergeNamesBothCategoriesAndMovesTheTasks()
        Ui.Run(Sub()
                   Dim find = FindCategory("Shopping")
                   Ui.OnDialog = Sub(f)
                                     Dim edit = CType(f, DraroRel.frmEditTaskCategory)
                                     edit.txtCategory.Text = "Errands"
                                     edit.txtCategory.Modified = True
                                     ' The focus leaving the box writes it into the row.
                                     edit.txtCategory.DataBindings("Text").WriteValue()
                                     edit.btnSave.PerformClick()
                                 End Sub
                   find.btnCategoryEdit.PerformClick()
               End Sub)
        Assert.Contains("'Shopping' will be merged into 'Errands'", Ui.Messages.Single())
        Assert.Equal({"Errands", "Hobby"}, TestDb.Categories())
        Assert.Equal("Errands", Task("Buy milk").Ctgry)
    End Sub

    <Fact>
    Public Sub GridMergeListsEachCategoryOnceWithoutAnError()
        Dim listed As String() = Nothing
        Dim screen As DraroRel.frmFindCategoriesTasks = Nothing
        Ui.Run(Sub()
                   screen = FindCategory("Shopping")
                   TypeInCell(screen.dgvCategories, screen.dgcCategoryCtgry, screen.dgvCategories.CurrentCell.RowIndex, "Errands")
               End Sub)
        ' The program's own loop hands the grid its list's changes once it is idle.
        Dim released As Boolean
        For i As Integer = 1 To 100
            Threading.Thread.Sleep(50)
            Ui.Run(Sub() released = screen.TblCategoriesTasksBindingSource.RaiseListChangedEvents)
            If released Then Exit For
        Next
        Ui.Run(Sub()
                   listed = screen.dgvCategories.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(screen.dgcCategoryCtgry.Index).Value)).ToArray()
               End Sub)
        Assert.Equal("", String.Join(" | ", Ui.Messages.Skip(1)))
        Assert.Equal({"Errands", "Hobby"}, listed)
        Assert.Equal({"Errands", "Hobby"}, TestDb.Categories())
    End Sub

    <Fact>
    Public Sub MergeChangesOnlyTheCategoryOfTheTasksAsTheyAreNow()
        TestDb.AddCategories("Work")
        Ui.Run(Sub()
                   Dim find = FindCategory("Shopping")
                   ' Changed after the start, as another screen saves them.
                   Dim tasks As New TasksTableAdapter()
                   Dim table = tasks.GetData()
                   table.First(Function(r) r.Ttl = "Buy milk").Done = True
                   tasks.Update(table)
                   TestDb.AddTask("Buy bread", Sub(r) r.Ctgry = "Shopping")
                   TypeInCell(find.dgvCategories, find.dgcCategoryCtgry, find.dgvCategories.CurrentCell.RowIndex, "Errands")
               End Sub)
        Assert.True(Task("Buy milk").Done)
        Assert.Equal("Errands", Task("Buy milk").Ctgry)
        Assert.Equal("Errands", Task("Buy bread").Ctgry)
    End Sub
End Class
