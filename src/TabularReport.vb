Imports System.Drawing.Printing

''' <summary>
''' Prints DataTable in the columns added, a row a line, under DocumentName as the title and a
''' header line, running over as many pages as the rows need within DefaultPageSettings' margins.
''' </summary>
Public Class TabularReport
    Inherits PrintDocument

    Private ReadOnly _columns As New List(Of ColumnInformation)
    Private _row As Integer

    Public Property DataTable As DataTable

    Public Sub ClearColumns()
        _columns.Clear()
    End Sub

    Public Sub AddColumn(ByVal column As ColumnInformation)
        _columns.Add(column)
    End Sub

    Protected Overrides Sub OnBeginPrint(ByVal e As PrintEventArgs)
        MyBase.OnBeginPrint(e)
        _row = 0
    End Sub

    ' Page units are hundredths of an inch, so a column's width in inches is times 100. Mono
    ' prints text in points instead (and draws none into a layout rectangle), though lines in
    ' hundredths: there the text is scaled to hundredths of an inch and its fonts enlarged by as
    ' much, so that the printed pages are those of the preview.
    Protected Overrides Sub OnPrintPage(ByVal e As PrintPageEventArgs)
        MyBase.OnPrintPage(e)
        Dim scale As Single = If(Type.GetType("Mono.Runtime") IsNot Nothing AndAlso Not PrintController.IsPreview, 0.72F, 1.0F)
        Dim bounds As Rectangle = e.MarginBounds
        e.Graphics.ScaleTransform(scale, scale)
        Using titleFont As New Font("Georgia", 14 / scale, FontStyle.Bold), headerFont As New Font("Georgia", 10 / scale, FontStyle.Bold), rowFont As New Font("Georgia", 10 / scale)
            Dim y As Single = bounds.Top
            e.Graphics.DrawString(DocumentName, titleFont, Brushes.Black, bounds.Left, y)
            y += titleFont.GetHeight(100) * scale * 1.5F
            DrawLine(e.Graphics, headerFont, y, bounds.Left, Nothing)
            y += headerFont.GetHeight(100) * scale
            e.Graphics.ResetTransform()
            e.Graphics.DrawLine(Pens.Black, bounds.Left, y, bounds.Right, y)
            y += headerFont.GetHeight(100) * scale / 3 ' the rows begin clear of the rule
            e.Graphics.ScaleTransform(scale, scale)
            Dim lineHeight As Single = rowFont.GetHeight(100) * scale
            Do While _row < DataTable.Rows.Count AndAlso y + lineHeight <= bounds.Bottom
                DrawLine(e.Graphics, rowFont, y, bounds.Left, DataTable.Rows(_row))
                y += lineHeight
                _row += 1
            Loop
        End Using
        e.HasMorePages = _row < DataTable.Rows.Count
    End Sub

    ' The headers when row is Nothing, else the row's values as each column formats them; a text
    ' too wide for its column is cut short with an ellipsis.
    Private Sub DrawLine(ByVal g As Graphics, ByVal font As Font, ByVal y As Single, ByVal x As Single, ByVal row As DataRow)
        For Each column As ColumnInformation In _columns
            Dim width As Single = column.Width * 100
            Dim text As String = If(row Is Nothing, column.Header, column.FormatValue(row(column.Field)))
            Do While text.Length > 1 AndAlso g.MeasureString(text, font).Width > width
                text = text.Remove(text.Length - 2) & ChrW(&H2026)
            Loop
            Dim space As Single = width - g.MeasureString(text, font).Width
            Select Case column.Alignment
                Case StringAlignment.Center : g.DrawString(text, font, Brushes.Black, x + space / 2, y)
                Case StringAlignment.Far : g.DrawString(text, font, Brushes.Black, x + space, y)
                Case Else : g.DrawString(text, font, Brushes.Black, x, y)
            End Select
            x += width
        Next
    End Sub
End Class

''' <summary>
''' A column of a TabularReport: the DataTable field it prints, its header, its width in inches
''' and its alignment. FormatColumn lets a handler turn each value into its text; a column with no
''' handler prints the value as text.
''' </summary>
Public Class ColumnInformation

    Public Event FormatColumn(ByVal sender As Object, ByRef e As FormatColumnEventArgs)

    Public Sub New(ByVal field As String, ByVal header As String, ByVal width As Single, ByVal alignment As StringAlignment)
        Me.Field = field
        Me.Header = header
        Me.Width = width
        Me.Alignment = alignment
    End Sub

    Public ReadOnly Property Field As String
    Public ReadOnly Property Header As String
    Public ReadOnly Property Width As Single
    Public ReadOnly Property Alignment As StringAlignment

    Friend Function FormatValue(ByVal value As Object) As String
        Dim e As New FormatColumnEventArgs With {.OriginalValue = value, .StringValue = Convert.ToString(value)}
        RaiseEvent FormatColumn(Me, e)
        Return e.StringValue
    End Function
End Class

Public Class FormatColumnEventArgs
    Inherits EventArgs

    Public Property OriginalValue As Object
    Public Property StringValue As String
End Class
