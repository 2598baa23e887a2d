Imports DraroRel.My

''' <summary>
''' Starts the program's main window afresh on the UI thread, over a new database, as the
''' program's own start does (frmMain is the main form).
''' </summary>
Public Class ProgramTest
    Implements IDisposable

    Protected ReadOnly Db As New TestDb()

    Public Sub New()
        Ui.Answer = DialogResult.OK
        Ui.OnDialog = Nothing
        Ui.Messages.Clear()
    End Sub

    Friend Shared ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    Protected Shared Sub StartMain()
        Dim main As DraroRel.frmMain = Forms.frmMain
        main.Show()
        Ui.Pump()
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(Sub()
                   Forms.frmMain.Close()
                   Forms.frmMain = Nothing
                   ' The editors and the info screen are dialogs, which closing keeps: the next
                   ' start gets new ones, as a new run of the program does.
                   Forms.frmEditTask = Nothing
                   Forms.frmEditTaskCategory = Nothing
                   Forms.frmInfoTask = Nothing
                   Ui.Pump()
               End Sub)
        Db.Dispose()
    End Sub
End Class
