Module mdlForms

#Region " UpdateForms "
    ''' <summary>
    ''' Flags every open MDI child for refresh by setting its Tag to True.
    ''' </summary>
    Public Sub UpdateForms()
        Dim frmChild As Form
        For Each frmChild In frmMain.MdiChildren
            frmChild.Tag = True
        Next frmChild
    End Sub
#End Region

#Region " TabFunctions "

    Public Sub LoadForm(ByRef f As Form)
        f.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Errors while opening are shown in a message box and not passed on to the caller.
    ''' </summary>
    Public Sub OpenForm(ByRef fChild As Form, fParent As Form)
        Try
            With fChild
                ' The parent is set before Show so the form opens inside the parent window.
                .MdiParent = fParent
                .Show()
                .Activate()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Open Form")
        End Try

    End Sub

#End Region

End Module
