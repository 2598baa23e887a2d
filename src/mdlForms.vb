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
                If Not .IsHandleCreated Then KeepARowCurrent(fChild)
                .Show()
                .Activate()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Open Form")
        End Try

    End Sub

    ''' <summary>
    ''' Mono's grid makes no row current when its list is filled again without its current row,
    ''' where .NET's makes the list's current row current; the screens' MouseDown handlers read
    ''' CurrentCell. After each refill, once the program's own code has run (its reselect wins), a
    ''' grid with rows and no current cell gets one. Each grid is joined before the form first shows.
    ''' </summary>
    Private Sub KeepARowCurrent(ByVal ctl As Control)
        For Each child As Control In ctl.Controls
            Dim dgv As DataGridView = TryCast(child, DataGridView)
            If dgv IsNot Nothing Then
                AddHandler CType(dgv.DataSource, BindingSource).ListChanged,
                    Sub(sender, e) If e.ListChangedType = System.ComponentModel.ListChangedType.Reset AndAlso dgv.IsHandleCreated Then dgv.BeginInvoke(Sub() MakeARowCurrent(dgv))
            End If
            KeepARowCurrent(child)
        Next
    End Sub

    Private Sub MakeARowCurrent(ByVal dgv As DataGridView)
        If Not dgv.IsDisposed AndAlso dgv.CurrentCell Is Nothing AndAlso dgv.DataSource.Position >= 0 Then
            dgv.CurrentCell = dgv(dgv.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index, dgv.DataSource.Position)
        End If
    End Sub

#End Region

End Module
