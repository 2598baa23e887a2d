''' <summary>
''' Form showing one task that keeps its caption and a notes line count in step with the text boxes
''' as they change. The edit and add buttons hide the form, hand off to EditTask or AddTask, and
''' close it once that call returns. Printing goes through PrintForm1, with each menu item setting
''' preview or printer before calling Print.
''' </summary>
Public Class frmInfoTask

    Private Sub txtTitle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTitle.TextChanged
        Me.Text = "Edit Task: " & Me.txtTitle.Text
    End Sub

    Private Sub txtNotes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNotes.TextChanged
        ' Empty notes give "0 line(s)".
        Me.lblNotesCount.Text = Me.txtNotes.Lines.Count & " line(s)"
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Me.Visible = False
        ' Passing this form's binding source and adapter lets EditTask work on the record
        ' currently shown.
        EditTask(Me.TasksBindingSource, Me.TasksTableAdapter)
        Me.Close()
    End Sub

    Private Sub bniAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bniAdd.Click
        Me.Visible = False
        AddTask()
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub lnkMoreNotes_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkMoreNotes.LinkClicked
        Me.TabControl1.SelectedTab = Me.tpNotes
    End Sub

    Private Sub msiPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msiPrintPreview.Click

        ' The action must be set before Print, because Print uses whichever action is current.
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview

        '注意開始執行列印 (遵循同一列印控制方式)
        '同様に、印刷プロセスを開始する (同じ印刷制御の使用)
        Me.PrintForm1.Print()


    End Sub

    Private Sub msiPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msiPrint.Click

        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.Print()

    End Sub

    Private Sub ShowHideControlsForPrint(ByVal bShow As Boolean)
        Dim ctl As Control
        Dim sName As String

        For Each ctl In Me.ToolStripContainer1.ContentPanel.Controls
            ' TypeName gives the bare runtime class name, so only these exact types match, not
            ' subclasses with other names.
            sName = TypeName(ctl)
            Select Case sName
                Case "Button", "LinkLabel", "BindingNavigator"
                    'Hide/show control 
                    'コントロールを隠し/表示
                    ctl.Visible = bShow
                Case Else
                    'Do Nothing
            End Select
        Next
    End Sub
End Class
