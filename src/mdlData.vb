''' <summary>
''' Shared helpers for the program's DataGridView screens: cell formatters that turn raw values into
''' display text, styling and tooltip rules that act only on one named column, confirmed row
''' deletion, export to a new Excel workbook, row-count captions, and escaping of text for Like
''' patterns. The formatters write their result into the event argument's StringValue rather than
''' returning it. The deletion helpers work through the grid's SelectedRows.
''' HoldListChangesWhileEditing is called once per grid and, from then on, holds back that grid's
''' list-change events during each cell edit.
''' </summary>
Module mdlData
    Public Const sPswd As String = ";Pwd='YOUR_DB_PASSWORD'"
    Public bPrintSelected As Boolean
    Public Sub FormatTextColumn(ByVal sender As Object, ByRef e As FormatColumnEventArgs)
        'Cell value may be DBNull or a string; convert the DBNull to a hyphen
        Dim sValue As String
        Dim sOut As String
        ' DBNull becomes a hyphen so empty cells still show a mark. Any other value is converted
        ' to String by implicit late-bound conversion.
        If Not IsDBNull(e.OriginalValue) Then
            sValue = e.OriginalValue
            sOut = sValue
        Else
            sOut = "-"
        End If
        e.StringValue = sOut
        Exit Sub
    End Sub
    Public Sub FormatCurrencyColumn(ByVal sender As Object, ByRef e As FormatColumnEventArgs)
        'Format numbers as currency with dollar sign and commas
        Dim cValue As Decimal
        Dim sOut As String
        If Not IsDBNull(e.OriginalValue) Then
            ' Unlike the text and date formatters, DBNull is shown as a zero amount here, not as a
            ' hyphen.
            cValue = e.OriginalValue
        Else
            cValue = 0D
        End If
        ' The C format follows the current culture. Under a US culture, 1234.5 becomes
        ' "$1,234.50".
        sOut = String.Format("{0:C}", cValue)
        e.StringValue = sOut
        Exit Sub
    End Sub
    Public Sub FormatDateColumn(ByVal sender As Object, ByRef e As FormatColumnEventArgs)
        'Cell value may be DBNull or a date
        Dim dValue As Date
        Dim sOut As String
        If Not IsDBNull(e.OriginalValue) Then
            dValue = e.OriginalValue
            ' The pattern gives the abbreviated weekday name, then the month and day without
            ' leading zeros, then the four-digit year.
            sOut = Format(dValue, "ddd M/d/yyyy")
        Else
            sOut = "-"
        End If
        e.StringValue = sOut
        Exit Sub
    End Sub
    Public Sub DisplayDataGridToolTips(ByVal iColumnIndex As Integer, ByVal iRowIndex As Integer, _
                                       ByVal oValue As Object, ByRef dgvDataGridView As DataGridView, _
                                       ByVal sColumnName As String)
        ' The tooltip is set only on cells of the named column. Nothing values are skipped, but
        ' DBNull is not, so it gets its ToString text.
        If iColumnIndex = dgvDataGridView.Columns(sColumnName).Index AndAlso _
           Not oValue Is Nothing Then
            dgvDataGridView.Rows(iRowIndex).Cells(iColumnIndex).ToolTipText = oValue.ToString
        End If
        Exit Sub
    End Sub
    Public Sub TurnPastDataGridDatesRed(ByVal iColumnIndex As Integer, ByVal oValue As Object, _
                                         ByVal dgvDataGridView As DataGridView, _
                                       ByVal sColumnName As String, ByRef csCellStyle As DataGridViewCellStyle)
        'Turn all dates in the past red
        If iColumnIndex = dgvDataGridView.Columns(sColumnName).Index AndAlso _
           Not oValue Is Nothing AndAlso Not oValue Is DBNull.Value Then
            ' Today is midnight of the current day, so a value from earlier today at any hour is
            ' not counted as past. The colour is only ever set to red here, never back to the
            ' default.
            If CDate(oValue) < Today Then csCellStyle.ForeColor = Color.Red '(255, 0, 0)
        End If
        Exit Sub
    End Sub
    Public Sub StrikeoutDoneDataGridItems(ByVal iColumnIndex As Integer, ByVal oValue As Object, _
                                           ByRef dgvDataGridView As DataGridView, ByVal iRowIndex As Integer)
        Dim fFont As Font = dgvDataGridView.DefaultCellStyle.Font
        ' The check keys on the column named dgcTaskDone. The style goes on the row's
        ' DefaultCellStyle, so the whole row is struck out and greyed, or restored, based on that
        ' one cell.
        If iColumnIndex = dgvDataGridView.Columns("dgcTaskDone").Index Then
            'Strikeout tasks which have been completed
            For Each dgcColumn As DataGridViewColumn In dgvDataGridView.Columns
                If CBool(oValue) = True Then
                    ' Each new font is built from the grid's default font, so only the style
                    ' changes, not the face or size.
                    dgvDataGridView.Rows(iRowIndex).DefaultCellStyle.Font = New Font(fFont, FontStyle.Strikeout)
                    dgvDataGridView.Rows(iRowIndex).DefaultCellStyle.ForeColor = Color.Gray '(128, 128, 128)
                Else
                    dgvDataGridView.Rows(iRowIndex).DefaultCellStyle.Font = New Font(fFont, FontStyle.Regular)
                    dgvDataGridView.Rows(iRowIndex).DefaultCellStyle.ForeColor = Color.Black '(0, 0, 0)
                End If
            Next
        End If
    End Sub
    Public Function DeleteDataGridRows(ByVal dgvDataGridView As DataGridView, _
                                        ByVal bsBindingSource As BindingSource, _
                                        ByVal sItems As String) As Boolean
        ' The first letter is capitalised for the dialog title, so "tasks" gives "Delete Tasks".
        ' The lower-case form is used inside the message text.
        Dim sDelete As String = UCase(Left(sItems, 1)) & Mid(sItems, 2)
        Dim sLower As String = LCase(sItems)
        If dgvDataGridView.SelectedRows.Count >= 1 Then
            ' DefaultButton2 makes Cancel the default button, so pressing Enter does not delete.
            If MsgBox("These " & dgvDataGridView.SelectedRows.Count & _
                      " selected " & sLower & " will be deleted.  Continue?  " & _
                      "This action cannot be undone.", MsgBoxStyle.Critical Or _
                      MsgBoxStyle.OkCancel Or MsgBoxStyle.DefaultButton2, _
                      "Delete " & sDelete) = MsgBoxResult.Ok Then
                frmMain.ActiveMdiChild.UseWaitCursor = True
                For Each row As DataGridViewRow In dgvDataGridView.SelectedRows
                    ' Through the binding source, which deletes the data row; Mono's grid only
                    ' drops its own row.
                    bsBindingSource.Remove(row.DataBoundItem)
                Next row
                frmMain.ActiveMdiChild.UseWaitCursor = False
                ' True is returned only when the user confirmed and the rows were removed. Both
                ' the cancel path and the no-selection path return False.
                Return True
            Else
                Return False
            End If
        Else
            MsgBox("Please select one or more " & sLower & " to delete, and try again.", _
                   MsgBoxStyle.Critical, "Delete " & sDelete)
            Return False
        End If
        Exit Function
    End Function
    Public Sub ExportDataGridToExcel(ByVal dgv As DataGridView, ByVal bSelected As Boolean)

        Dim xlApp As New Microsoft.Office.Interop.Excel.Application
        Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook
        Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet
        ' The workbook is shown before it is filled, so the user watches the cells being written.
        xlWorkBook = xlApp.Workbooks.Add
        xlWorkSheet = xlWorkBook.Worksheets(1)
        xlApp.Visible = True

        ' write out column headers
        For Each col As DataGridViewColumn In dgv.Columns
            ' Excel cells are 1-based, so grid column 0 goes to sheet column 1. Headers take row
            ' 1.
            With xlWorkSheet.Cells(1, col.Index + 1)
                .Value = col.HeaderText
                .Font.Bold = True
            End With
        Next

        ' write out data
        For Each col As DataGridViewColumn In dgv.Columns
            If bSelected Then
                ' selected rows only
                For Each row As DataGridViewRow In dgv.SelectedRows
                    ' Each row keeps its grid position at row.Index + 2. When only selected rows
                    ' are exported, the rows between them stay blank on the sheet.
                    With xlWorkSheet.Cells(row.Index + 2, col.Index + 1)
                        ' FormattedValue writes the text as the grid displays it, not the
                        ' underlying value.
                        .Value = dgv.Item(col.Index, row.Index).FormattedValue
                    End With
                Next row
            Else
                ' all rows
                For Each row As DataGridViewRow In dgv.Rows
                    With xlWorkSheet.Cells(row.Index + 2, col.Index + 1)
                        .Value = dgv.Item(col.Index, row.Index).FormattedValue
                    End With
                Next row
            End If
        Next col
    End Sub
    Public Sub UpdateRowCountForLinkLabel(ByRef lnkLinkLable As Object, ByVal dgvDataGridView As DataGridView, _
                                          ByVal sCaption As String)
        Try
            ' The target is late-bound, so any control with a Text property works. Any failure is
            ' silently ignored. With 5 rows and caption "Tasks", the text is "5 Tasks".
            lnkLinkLable.Text = dgvDataGridView.Rows.Count & " " & sCaption
        Catch ex As Exception
        End Try
        Exit Sub
    End Sub
    Public Sub UpdateRowCountForLabel(ByRef label As Label, ByVal dgvDataGridView As DataGridView, _
                                          ByVal sCaption As String)
        Try
            ' With 5 rows and caption "Tasks", the label reads "Tasks (5)". Rows.Count includes
            ' the grid's new-row placeholder when user row adding is on.
            label.Text = sCaption & " (" & dgvDataGridView.Rows.Count & ")"
        Catch ex As Exception
        End Try
        Exit Sub
    End Sub
    Public Sub DisplayDataGridErrorMessage(ByVal eException As Exception, ByVal sItem As String)
        Dim mrFinalResult As MsgBoxResult
        mrFinalResult = MsgBox(eException.Message, MsgBoxStyle.Critical, "Error Entering " & sItem & " Data")
        Exit Sub
    End Sub
    Public Function CancelDeleteDataGridRows(ByRef iRowsToDelete As Integer, ByVal dgvDataGridView As DataGridView, _
                                              ByVal sItems As String) As Boolean
        Dim sMessage As String
        Dim sTitle As String
        Dim msbButtons As MsgBoxStyle
        Dim mrFinalResult As MsgBoxResult
        ' iRowsToDelete is ByRef and acts as a flag between calls. Zero means the dialog has not
        ' been shown yet for this deletion, and any other value makes later calls pass straight
        ' through. The caller must set it back to zero before the next deletion.
        If iRowsToDelete = 0 Then
            'Dialog has not yet been shown
            'Record number of rows to delete before dialog is displayed, 
            'as BindingSource will remove rows before RowsRemoved event is triggered
            iRowsToDelete = dgvDataGridView.SelectedRows.Count

            'Display warning dialog
            sMessage = "Are you sure you want to delete the " & iRowsToDelete & " selected " & sItems & "?  " & _
                       "This action cannot be undone."
            msbButtons = MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation Or MsgBoxStyle.DefaultButton2
            sTitle = "Delete Tasks"
            mrFinalResult = MsgBox(sMessage, msbButtons, sTitle)
            ' The return value means "cancel". OK gives False so the deletion goes ahead, and any
            ' other choice gives True.
            If mrFinalResult = MsgBoxResult.Ok Then
                'Continue with row deletion
                Return False
            Else
                'User cancelled row deletion
                Return True
            End If
        Else
            'Second call to event handler
            Return False
        End If
        Exit Function
    End Function
    ''' <summary>
    ''' Mono's grid rebuilds its rows whenever its list re-sorts, and fails when that happens while it
    ''' ends a cell edit or moves to another row. The grid's binding source holds its list changes
    ''' from the start of a cell edit until the program is idle with no cell in edit, and then hands
    ''' them on at once.
    ''' </summary>
    Public Sub HoldListChangesWhileEditing(ByVal dgv As DataGridView)
        Dim release As EventHandler = Nothing
        ' The release handler runs on each idle pass. It does nothing while a cell is still in
        ' edit mode, and removes itself on the first idle pass after editing ends.
        release = Sub()
                      If dgv.IsCurrentCellInEditMode Then Exit Sub
                      RemoveHandler Application.Idle, release
                      ' DataSource is used late-bound, so it must be an object with
                      ' RaiseListChangedEvents and ResetBindings, such as a BindingSource.
                      dgv.DataSource.RaiseListChangedEvents = True
                      ' ResetBindings(False) makes bound controls re-read the list items while
                      ' keeping the schema, so every change held during the edit reaches the grid
                      ' as one refresh.
                      dgv.DataSource.ResetBindings(False)
                  End Sub
        ' This handler is added on each call, so calling the method twice for one grid would
        ' attach it twice.
        AddHandler dgv.CellBeginEdit, Sub()
                                          dgv.DataSource.RaiseListChangedEvents = False
                                          AddHandler Application.Idle, release
                                      End Sub
    End Sub
    ' Wrap characters that have special meaning in a Like pattern in brackets
    Public Function EscapeLikeText(ByVal sText As String) As String
        Dim sResult As String = ""
        For Each ch As Char In sText
            Select Case ch
                ' For example, "a*b" becomes "a[*]b". Brackets are wrapped too, so a literal "["
                ' cannot open a character class.
                Case "["c, "]"c, "*"c, "%"c
                    sResult &= "[" & ch & "]"
                Case Else
                    sResult &= ch
            End Select
        Next
        Return sResult
    End Function
End Module
