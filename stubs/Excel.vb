' Stand-in for Microsoft Excel (Microsoft.Office.Interop.Excel), which can't run here. It keeps
' the cells written to each worksheet and saves the sheet, after each write, as a CSV file
' (BookN-SheetM.csv) in the folder named by the environment variable DRAROREL_EXCEL_DIR, or in
' the temp folder when that is unset. Only the members the program uses are here.
Imports System.Drawing
Imports System.IO
Imports System.Text

Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        ''' <summary>
        ''' Setting Visible shows nothing here, whereas in Excel it brings up the application
        ''' window.
        ''' </summary>
        Public Property Visible As Boolean
        Public ReadOnly Property Workbooks As New Workbooks()
    End Class

    Public Class Workbooks
        Private Shared _count As Integer

        Public Function Add() As Workbook
            _count += 1
            Return New Workbook("Book" & _count)
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly _name As String
        Private ReadOnly _sheets As New Dictionary(Of Integer, Worksheet)

        Friend Sub New(ByVal name As String)
            _name = name
        End Sub

        ''' <summary>
        ''' Any index makes a new sheet on first use. In Excel, an index past the workbook's
        ''' existing sheets fails.
        ''' </summary>
        Public ReadOnly Property Worksheets(ByVal index As Integer) As Worksheet
            Get
                If Not _sheets.ContainsKey(index) Then _sheets(index) = New Worksheet(_name & "-Sheet" & index)
                Return _sheets(index)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Private ReadOnly _name As String
        Private ReadOnly _cells As New Dictionary(Of Point, Range)

        Friend Sub New(ByVal name As String)
            _name = name
        End Sub

        Public ReadOnly Property Cells(ByVal row As Integer, ByVal column As Integer) As Range
            Get
                Dim key As New Point(column, row)
                If Not _cells.ContainsKey(key) Then _cells(key) = New Range(Me)
                Return _cells(key)
            End Get
        End Property

        Friend ReadOnly Property FileName As String
            Get
                Dim folder As String = Environment.GetEnvironmentVariable("DRAROREL_EXCEL_DIR")
                If String.IsNullOrEmpty(folder) Then folder = Path.GetTempPath()
                Return Path.Combine(folder, _name & ".csv")
            End Get
        End Property

        ' Rows and columns from 1 to the last one written; cells never written are empty.
        Friend Sub Save()
            Dim rows As Integer = 0, columns As Integer = 0
            For Each key As Point In _cells.Keys
                rows = Math.Max(rows, key.Y)
                columns = Math.Max(columns, key.X)
            Next
            Dim text As New StringBuilder()
            For r As Integer = 1 To rows
                Dim fields As New List(Of String)
                For c As Integer = 1 To columns
                    Dim cell As Range = Nothing
                    Dim value As String = ""
                    If _cells.TryGetValue(New Point(c, r), cell) AndAlso cell.Value IsNot Nothing Then value = cell.Value.ToString()
                    If value.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then value = """" & value.Replace("""", """""") & """"
                    fields.Add(value)
                Next
                text.AppendLine(String.Join(",", fields))
            Next
            Directory.CreateDirectory(Path.GetDirectoryName(FileName))
            File.WriteAllText(FileName, text.ToString())
        End Sub
    End Class

    Public Class Range
        Private ReadOnly _sheet As Worksheet
        Private _value As Object

        Friend Sub New(ByVal sheet As Worksheet)
            _sheet = sheet
        End Sub

        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                _value = value
                _sheet.Save()
            End Set
        End Property

        Public ReadOnly Property Font As New Font()
    End Class

    Public Class Font
        Public Property Bold As Boolean
    End Class

End Namespace
