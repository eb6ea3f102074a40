' Stand-in for Excel's Range, Font, Borders and XlLineStyle (Microsoft.Office.Interop.Excel),
' with only the members src/Report.vb and src/ReportOut.vb call. A Range is a rectangle of
' cells on a Worksheet; it reads and writes the sheet's cell store.

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlLineStyle
        xlContinuous = 1
    End Enum

    Public Class Range
        Implements IEnumerable

        Friend ReadOnly Sheet As Worksheet
        Friend ReadOnly Row1, Col1, Row2, Col2 As Integer
        ' What Count counts: "cells", or "rows"/"columns" for the Rows and Columns properties.
        Private ReadOnly counts As String

        Friend Sub New(sheet As Worksheet, row1 As Integer, col1 As Integer, row2 As Integer, col2 As Integer,
                       Optional counts As String = "cells")
            Me.Sheet = sheet
            Me.Row1 = row1
            Me.Col1 = col1
            Me.Row2 = row2
            Me.Col2 = col2
            Me.counts = counts
        End Sub

        ' Reads the first cell (Nothing when empty); writes every cell. A text with a leading
        ' apostrophe is stored as text without it, and DBNull (a NULL from a data reader) leaves
        ' the cell empty, as Excel does.
        Public Property Value As Object
            Get
                Dim cell As Cell = Sheet.FindCell(Row1, Col1)
                If cell Is Nothing Then Return Nothing
                Return cell.Value
            End Get
            Set(v As Object)
                If TypeOf v Is String AndAlso CStr(v).StartsWith("'") Then v = CStr(v).Substring(1)
                If TypeOf v Is DBNull Then v = Nothing
                For Each cell As Cell In StoredCells()
                    cell.Value = v
                Next
            End Set
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return New Font(Me)
            End Get
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                Return New Borders(Me)
            End Get
        End Property

        Public ReadOnly Property Row As Integer
            Get
                Return Row1
            End Get
        End Property

        Public ReadOnly Property Column As Integer
            Get
                Return Col1
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(Sheet, Row1, Col1, Row2, Col2, "rows")
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(Sheet, Row1, Col1, Row2, Col2, "columns")
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                If counts = "rows" Then Return Row2 - Row1 + 1
                If counts = "columns" Then Return Col2 - Col1 + 1
                Return (Row2 - Row1 + 1) * (Col2 - Col1 + 1)
            End Get
        End Property

        ' Every row of this range's columns.
        Public ReadOnly Property EntireColumn As Range
            Get
                Return New Range(Sheet, 1, Col1, Worksheet.LastRow, Col2)
            End Get
        End Property

        ' This range's columns get the width of their longest text.
        Public Sub AutoFit()
            For c As Integer = Col1 To Col2
                Sheet.AutoFitColumns.Add(c)
            Next
        End Sub

        ' Height in points of this range's rows.
        Public WriteOnly Property RowHeight As Object
            Set(v As Object)
                Sheet.RowHeights.Add(New Object() {Row1, Row2, CDbl(v)})
            End Set
        End Property

        ' Makes this range the application's Selection.
        Public Sub [Select]()
            Sheet.Workbook.Application.SelectedRange = Me
        End Sub

        ' The sheet's cells of this range, added to its store where they are not yet.
        Friend Iterator Function StoredCells() As IEnumerable(Of Cell)
            For r As Integer = Row1 To Row2
                For c As Integer = Col1 To Col2
                    Yield Sheet.GetCell(r, c)
                Next
            Next
        End Function

        ' The cells one by one, row after row, each as a one-cell Range.
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Dim list As New List(Of Range)
            For r As Integer = Row1 To Row2
                For c As Integer = Col1 To Col2
                    list.Add(New Range(Sheet, r, c, r, c))
                Next
            Next
            Return list.GetEnumerator()
        End Function
    End Class

    Public Class Font
        Private ReadOnly range As Range

        Friend Sub New(range As Range)
            Me.range = range
        End Sub

        Public WriteOnly Property Bold As Boolean
            Set(v As Boolean)
                For Each cell As Cell In range.StoredCells()
                    cell.Bold = v
                Next
            End Set
        End Property
    End Class

    ' The edges around each cell of the range.
    Public Class Borders
        Private ReadOnly range As Range

        Friend Sub New(range As Range)
            Me.range = range
        End Sub

        Public WriteOnly Property LineStyle As Object
            Set(v As Object)
                For Each cell As Cell In range.StoredCells()
                    cell.LineStyle = v
                Next
            End Set
        End Property
    End Class

End Namespace
