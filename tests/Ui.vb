Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs test code on one UI thread with a message loop, where the program's default form
''' instances live, and answers the program's message boxes as a user would.
''' </summary>
Public Module Ui
    Private marshal As Control
    Private ReadOnly started As New ManualResetEventSlim()

    ''' <summary>The button that answers each message box (its text is kept in Messages).</summary>
    Public Property Answer As DialogResult = DialogResult.OK
    Public ReadOnly Property Messages As New List(Of String)

    ''' <summary>What the user does in the next modal screen the program opens (it is then closed).</summary>
    Public Property OnDialog As Action(Of Form)

    Public Sub Run(ByVal action As Action)
        SyncLock started
            If marshal Is Nothing Then
                Dim t As New Thread(AddressOf MessageLoop)
                t.SetApartmentState(ApartmentState.STA)
                t.IsBackground = True
                t.Start()
                started.Wait()
            End If
        End SyncLock
        Dim failure As ExceptionDispatchInfo = Nothing
        marshal.Invoke(Sub()
                           Try
                               ' Background workers report back through the context that started them.
                               SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                               action()
                           Catch ex As Exception
                               failure = ExceptionDispatchInfo.Capture(ex)
                           End Try
                       End Sub)
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    Private Sub MessageLoop()
        marshal = New Control()
        marshal.CreateControl()
        Dim timer As New System.Windows.Forms.Timer() With {.Interval = 50}
        AddHandler timer.Tick, AddressOf AnswerMessageBoxes
        timer.Start()
        started.Set()
        Application.Run()
    End Sub

    Private Sub AnswerMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = Answer
            ElseIf f.Modal AndAlso f.Visible AndAlso OnDialog IsNot Nothing Then
                Dim handler As Action(Of Form) = OnDialog
                OnDialog = Nothing
                ' Run after this tick, so that the timer answers what the handler's clicks open.
                marshal.BeginInvoke(Sub()
                                        handler(f)
                                        If f.Visible Then f.Close()
                                    End Sub)
            End If
        Next
    End Sub

    ''' <summary>Lets the program handle its pending events until the condition holds.</summary>
    Public Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20)
        Dim until As Date = Now.AddSeconds(seconds)
        Do Until condition()
            If Now > until Then Throw New TimeoutException("The program did not finish in time.")
            Application.DoEvents()
            ' Idle between looks, as the program's own loop is: the import's workers touch the screen.
            Thread.Sleep(50)
        Loop
    End Sub

    Public Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
            Thread.Sleep(10)
        Next
    End Sub
End Module

''' <summary>Clicks as a user does on controls that have no PerformClick.</summary>
Public Module Clicks
    Public Sub ClickLink(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Ui.Pump()
    End Sub

    ''' <summary>Selects one grid row, as a click on it does.</summary>
    Public Sub SelectRow(ByVal grid As DataGridView, ByVal index As Integer)
        grid.ClearSelection()
        grid.Rows(index).Selected = True
    End Sub

    ''' <summary>Types into a grid cell and goes on to the next row, as Enter does.</summary>
    Public Sub TypeInCell(ByVal grid As DataGridView, ByVal column As DataGridViewColumn, ByVal row As Integer, ByVal text As String)
        grid.CurrentCell = grid(column.Index, row)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.CurrentCell = grid(column.Index, row + 1)
        Ui.Pump()
    End Sub

    ''' <summary>A left click at a spot of a control, which takes the focus first, as a user's does.</summary>
    Public Sub Press(ByVal control As Control, ByVal x As Integer, ByVal y As Integer)
        control.Focus()
        Dim m As New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
        For Each name In {"OnMouseDown", "OnMouseUp"}
            GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {m})
        Next
    End Sub

    ''' <summary>A menu item's click, as its menu reports it when shown (Mono reports it only then).</summary>
    Public Sub ClickItem(ByVal item As ToolStripItem)
        item.PerformClick()
        GetType(ToolStrip).GetMethod("OnItemClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item.Owner, {New ToolStripItemClickedEventArgs(item)})
        Ui.Pump()
    End Sub
End Module
