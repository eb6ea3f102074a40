' Stand-in for Excel's Worksheet (Microsoft.Office.Interop.Excel): a store of the cells that
' are written or formatted, with only the members src/Report.vb and src/ReportOut.vb call.

Namespace Microsoft.Office.Interop.Excel

    Public Class Worksheet
        Friend Const LastRow As Integer = 1048576
        Friend ReadOnly Workbook As Workbook
        ' Cells by "row,column"; a cell is here once it was written or formatted.
        Friend ReadOnly Store As New Dictionary(Of String, Cell)
        ' Columns whose width fits their text (Range.AutoFit).
        Friend ReadOnly AutoFitColumns As New List(Of Integer)
        ' Row heights in points as {first row, last row, height}, in the order they were set.
        Friend ReadOnly RowHeights As New List(Of Object())

        Friend Sub New(book As Workbook)
            Workbook = book
        End Sub

        Public ReadOnly Property Cells(row As Integer, column As Integer) As Range
            Get
                Return New Range(Me, row, column, row, column)
            End Get
        End Property

        ' Range("A1", "S7"), Range("A2:A7") or Range(Cells(r, c), Cells(r, c2)): the smallest
        ' range holding both arguments.
        Public ReadOnly Property Range(cell1 As Object, Optional cell2 As Object = Nothing) As Range
            Get
                Dim a As Range = ToRange(cell1)
                If cell2 Is Nothing Then Return a
                Dim b As Range = ToRange(cell2)
                Return New Range(Me, Math.Min(a.Row1, b.Row1), Math.Min(a.Col1, b.Col1),
                                 Math.Max(a.Row2, b.Row2), Math.Max(a.Col2, b.Col2))
            End Get
        End Property

        ' From the first to the last row and column that hold a cell; A1 on an empty sheet.
        Public ReadOnly Property UsedRange As Range
            Get
                If Store.Count = 0 Then Return New Range(Me, 1, 1, 1, 1)
                Dim r1 As Integer = Integer.MaxValue, c1 As Integer = Integer.MaxValue
                Dim r2 As Integer = 0, c2 As Integer = 0
                For Each cell As Cell In Store.Values
                    r1 = Math.Min(r1, cell.Row)
                    c1 = Math.Min(c1, cell.Column)
                    r2 = Math.Max(r2, cell.Row)
                    c2 = Math.Max(c2, cell.Column)
                Next
                Return New Range(Me, r1, c1, r2, c2)
            End Get
        End Property

        Friend Function FindCell(row As Integer, column As Integer) As Cell
            Dim cell As Cell = Nothing
            Store.TryGetValue(row & "," & column, cell)
            Return cell
        End Function

        Friend Function GetCell(row As Integer, column As Integer) As Cell
            Dim cell As Cell = FindCell(row, column)
            If cell Is Nothing Then
                cell = New Cell With {.Row = row, .Column = column}
                Store.Add(row & "," & column, cell)
            End If
            Return cell
        End Function

        ' 1 -> "A", 26 -> "Z", 27 -> "AA".
        Friend Shared Function ColumnName(column As Integer) As String
            Dim name As String = ""
            Do While column > 0
                name = Chr(Asc("A"c) + (column - 1) Mod 26) & name
                column = (column - 1) \ 26
            Loop
            Return name
        End Function

        ' A Range as it is, or an address such as "S7" or "A2:A7".
        Private Function ToRange(x As Object) As Range
            If TypeOf x Is Range Then Return x
            Dim parts() As String = CStr(x).Split(":"c)
            Dim first As Integer() = ParseCell(parts(0))
            Dim last As Integer() = ParseCell(parts(parts.Length - 1))
            Return New Range(Me, Math.Min(first(0), last(0)), Math.Min(first(1), last(1)),
                             Math.Max(first(0), last(0)), Math.Max(first(1), last(1)))
        End Function

        ' "S7" -> {7, 19}
        Private Shared Function ParseCell(address As String) As Integer()
            Dim column As Integer = 0
            Dim i As Integer = 0
            address = address.Trim().ToUpperInvariant()
            Do While i < address.Length AndAlso Char.IsLetter(address(i))
                column = column * 26 + (Asc(address(i)) - Asc("A"c) + 1)
                i += 1
            Loop
            Return New Integer() {CInt(address.Substring(i)), column}
        End Function
    End Class

    Friend Class Cell
        Public Row As Integer
        Public Column As Integer
        Public Value As Object
        Public Bold As Boolean
        Public LineStyle As Object
    End Class

End Namespace
