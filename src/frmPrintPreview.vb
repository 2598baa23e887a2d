Public Class frmPrintPreview

    Private Sub frmPrintPreview_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadForm(Me)
    End Sub

    ''' <summary>
    ''' The report is built again before each preview, so the pages are drawn anew when the
    ''' screen comes back to the front.
    ''' </summary>
    Private Sub frmPrintPreview_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Text = "Print Preview: " & TabularReport1.DocumentName
        PrintPreviewControl1.InvalidatePreview()
    End Sub

End Class
