Public Class frmTutorial

    ''' <summary>
    ''' Next and Back on the main toolbar step through the pages (frmMain.tsbNext_Click and
    ''' tsbBack_Click).
    ''' </summary>
    Private Sub frmTutorial_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Bold link on Organize page
        Call LoadForm(Me)
        frmOrganize.lnkQuickTutorial.LinkVisited = True

    End Sub

End Class
