' Quick searches that reset the search form, turn on one date filter, set its bound relative to
' today, and run the search. Each helper calls btnClear_Click first, so earlier criteria are
' dropped, and btnSearch_Click last, so the search sees only the new filter. Switching to the
' simple tab also marks two links on frmOrganize as visited.
Partial Public Class frmFindTasks
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets only an upper bound: with iMonths 2, plans dated up to two months from today match.
    ''' </summary>
    Private Sub SearchPlanDateMonths(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs, ByVal iMonths As Integer)
        Me.btnClear_Click(sender, e)
        Me.chkPlanned.Checked = True
        Me.dtpPlannedTo.Checked = True
        Me.dtpPlannedTo.Value = Today.AddMonths(iMonths)
        Me.btnSearch_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Due filter also uses an upper bound counted forward from today by days.
    ''' </summary>
    Private Sub SearchDueDateDays(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs, ByVal iDays As Integer)
        Me.btnClear_Click(sender, e)
        Me.chkDue.Checked = True
        Me.dtpDueTo.Checked = True
        Me.dtpDueTo.Value = Today.AddDays(iDays)
        Me.btnSearch_Click(sender, e)
    End Sub

    Private Sub SearchDueDateMonths(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs, ByVal iMonths As Integer)
        Me.btnClear_Click(sender, e)
        Me.chkDue.Checked = True
        Me.dtpDueTo.Checked = True
        Me.dtpDueTo.Value = Today.AddMonths(iMonths)
        Me.btnSearch_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Completed filters set a lower bound counted back from today: iDays 7 sets the From date to
    ''' seven days ago.
    ''' </summary>
    Private Sub SearchCompletedDays(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs, ByVal iDays As Integer)
        Me.btnClear_Click(sender, e)
        Me.chkCompleted.Checked = True
        Me.dtpCompletedFrom.Checked = True
        Me.dtpCompletedFrom.Value = Today.AddDays(-iDays)
        Me.btnSearch_Click(sender, e)
    End Sub

    Private Sub SearchCompletedMonths(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs, ByVal iMonths As Integer)
        Me.btnClear_Click(sender, e)
        Me.chkCompleted.Checked = True
        Me.dtpCompletedFrom.Checked = True
        Me.dtpCompletedFrom.Value = Today.AddMonths(-iMonths)
        Me.btnSearch_Click(sender, e)
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Matches the selected tab by name against tpSimple.
        If Me.TabControl1.SelectedTab.Name = Me.tpSimple.Name Then
            My.Forms.frmOrganize.lnkSectionPreparation.LinkVisited = True
            My.Forms.frmOrganize.lnkPreparationPrint.LinkVisited = True
        End If
    End Sub

End Class
