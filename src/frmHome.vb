''' <summary>
''' Serves as a link menu: each link handler passes a different task form, together with frmMain, to
''' OpenForm, and the form refuses to be closed by the user so the menu stays available.
''' </summary>
Public Class frmHome

    Private Sub frmHome_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close started by the user is cancelled; closes for other reasons, such as
        ' application exit or Windows shutdown, still go through.
        If e.CloseReason = Windows.Forms.CloseReason.UserClosing Then
            e.Cancel = True
        End If
    End Sub

    Private Sub lnkWorkOn_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWorkOn.LinkClicked
        OpenForm(frmWorkOnTasks, frmMain)
    End Sub

    Private Sub lnkOrganize_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkOrganize.LinkClicked
        OpenForm(frmOrganize, frmMain)
    End Sub

    Private Sub lnkFind_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFind.LinkClicked
        OpenForm(frmFindTasks, frmMain)
    End Sub

    Private Sub lnkImport_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkImport.LinkClicked
        OpenForm(frmImportTasks, frmMain)
    End Sub

    Private Sub lnkExport_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkExport.LinkClicked
        OpenForm(frmExportTasks, frmMain)
    End Sub
End Class
