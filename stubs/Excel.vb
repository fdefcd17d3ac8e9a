' Stand-in for Microsoft Excel (Microsoft.Office.Interop.Excel), which can't be had here.
' It keeps the cells that the record forms' Export to Excel writes and, whenever a cell changes,
' writes the first sheet of the workbook as Excel/BookN.csv beside the program (N counts the
' workbooks added in this run). Formatting and selection calls do nothing.
Imports System.IO

Namespace Global.Microsoft.Office.Interop.Excel

    Public Class Application
        Public Property Visible As Boolean
        Private ReadOnly _workbooks As New Workbooks

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return _workbooks
            End Get
        End Property
    End Class

    Public Class Workbooks
        Private Shared _count As Integer

        Public Function Add() As Workbook
            _count += 1
            Return New Workbook(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Excel", "Book" & _count & ".csv"))
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly _worksheets As Sheets

        Friend Sub New(ByVal csvPath As String)
            _worksheets = New Sheets(csvPath)
        End Sub

        Public ReadOnly Property Worksheets As Sheets
            Get
                Return _worksheets
            End Get
        End Property
    End Class

    Public Class Sheets
        Private ReadOnly _sheets As New List(Of Worksheet)

        Friend Sub New(ByVal csvPath As String)
            _sheets.Add(New Worksheet(csvPath))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Object) As Worksheet
            Get
                ' Takes only a 1-based number; Excel also accepts a sheet's name, which would
                ' throw here on CInt.
                Return _sheets(CInt(index) - 1)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Private ReadOnly _csvPath As String
        Friend ReadOnly Values As New Dictionary(Of Point, Object)

        Friend Sub New(ByVal csvPath As String)
            _csvPath = csvPath
        End Sub

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 0, 0)
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(Me, 0, 0)
            End Get
        End Property

        ''' <summary>Writes the used cells, from A1, as comma-separated lines.</summary>
        Friend Sub Save()
            Dim lastRow As Integer = 0, lastCol As Integer = 0
            For Each cell As Point In Values.Keys
                lastRow = Math.Max(lastRow, cell.Y)
                lastCol = Math.Max(lastCol, cell.X)
            Next
            Dim lines As New List(Of String)
            For r As Integer = 1 To lastRow
                Dim fields As New List(Of String)
                For c As Integer = 1 To lastCol
                    Dim value As Object = Nothing
                    Values.TryGetValue(New Point(c, r), value)
                    Dim text As String = If(value Is Nothing, "", Convert.ToString(value))
                    If text.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then text = """" & text.Replace("""", """""") & """"
                    fields.Add(text)
                Next
                lines.Add(String.Join(",", fields))
            Next
            Directory.CreateDirectory(Path.GetDirectoryName(_csvPath))
            File.WriteAllLines(_csvPath, lines)
        End Sub
    End Class

    ''' <summary>A single cell (row and column from 1), or the whole sheet (0, 0).</summary>
    Public Class Range
        Private ReadOnly _sheet As Worksheet
        Private ReadOnly _row As Integer
        Private ReadOnly _col As Integer

        Friend Sub New(ByVal sheet As Worksheet, ByVal row As Integer, ByVal col As Integer)
            _sheet = sheet
            _row = row
            _col = col
        End Sub

        Default Public ReadOnly Property Item(ByVal rowIndex As Object, Optional ByVal columnIndex As Object = Nothing) As Range
            Get
                ' One argument, such as Rows("1:1"), gives the whole sheet here; in Excel it gives
                ' the range the address names.
                If columnIndex Is Nothing Then Return New Range(_sheet, 0, 0)
                Return New Range(_sheet, CInt(rowIndex), CInt(columnIndex))
            End Get
        End Property

        ''' <summary>
        ''' Write-only here; Excel's Value can also be read.
        ''' </summary>
        Public WriteOnly Property Value As Object
            Set(ByVal v As Object)
                _sheet.Values(New Point(_col, _row)) = v
                _sheet.Save()
            End Set
        End Property

        ''' <summary>Clears the sheet's cells (the forms delete only the whole sheet's).</summary>
        Public Function Delete() As Object
            _sheet.Values.Clear()
            _sheet.Save()
            Return True
        End Function

        Public Function [Select]() As Object
            Return True
        End Function

        Public Function AutoFit() As Object
            Return True
        End Function

        Public ReadOnly Property Columns As Range
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property EntireColumn As Range
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return New Font
            End Get
        End Property
    End Class

    Public Class Font
        Public Property FontStyle As Object
        Public Property Size As Object
    End Class

End Namespace
