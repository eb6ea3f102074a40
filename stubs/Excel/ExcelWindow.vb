' Stand-in for the Excel program's window: a plain form with a grid of the active sheet's
' cells from A1 to the end of its used range (values, bold, borders, fitted columns, row
' heights). Application.Visible = True shows it.

Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.Office.Interop.Excel

    Friend Class ExcelWindow
        Inherits Form

        Private ReadOnly app As Application
        Private ReadOnly grid As New DataGridView
        Private sheet As Worksheet

        Friend Sub New(app As Application)
            Me.app = app
            Text = "Excel"
            Size = New Size(900, 500)
            grid.Dock = DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            grid.RowHeadersWidth = 60
            Controls.Add(grid)
            AddHandler grid.CellPainting, AddressOf PaintBorder
            AddHandler FormClosed, Sub() app.Window = Nothing
        End Sub

        ' Fills the grid from the workbook's sheet as it is now; Nothing leaves it empty.
        Friend Sub ShowBook(book As Workbook)
            grid.Rows.Clear()
            grid.Columns.Clear()
            sheet = Nothing
            Text = "Excel"
            If book Is Nothing Then Return
            Text = book.Name & " - Excel"
            sheet = book.ActiveSheet
            Dim used As Range = sheet.UsedRange
            For c As Integer = 1 To used.Col2
                Dim name As String = Worksheet.ColumnName(c)
                grid.Columns.Add(name, name)
                grid.Columns(c - 1).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            grid.RowCount = used.Row2
            For r As Integer = 1 To used.Row2
                grid.Rows(r - 1).HeaderCell.Value = r.ToString()
            Next
            For Each cell As Cell In sheet.Store.Values
                Dim gridCell As DataGridViewCell = grid.Rows(cell.Row - 1).Cells(cell.Column - 1)
                gridCell.Value = cell.Value
                If cell.Bold Then gridCell.Style.Font = New System.Drawing.Font(grid.Font, FontStyle.Bold)
            Next
            For Each span As Object() In sheet.RowHeights
                ' Points to pixels at 96 dots per inch.
                Dim height As Integer = CInt(CDbl(span(2)) * 96 / 72)
                For r As Integer = Math.Max(1, span(0)) To Math.Min(used.Row2, span(1))
                    grid.Rows(r - 1).Height = height
                Next
            Next
            For Each c As Integer In sheet.AutoFitColumns
                If c <= used.Col2 Then grid.AutoResizeColumn(c - 1, DataGridViewAutoSizeColumnMode.AllCells)
            Next
        End Sub

        ' A cell with a continuous border gets a black frame.
        Private Sub PaintBorder(sender As Object, e As DataGridViewCellPaintingEventArgs)
            If sheet Is Nothing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim cell As Cell = sheet.FindCell(e.RowIndex + 1, e.ColumnIndex + 1)
            If cell Is Nothing OrElse cell.LineStyle Is Nothing OrElse
               CInt(cell.LineStyle) <> XlLineStyle.xlContinuous Then Return
            e.Paint(e.ClipBounds, DataGridViewPaintParts.All)
            Dim b As Rectangle = e.CellBounds
            e.Graphics.DrawRectangle(Pens.Black, b.X - 1, b.Y - 1, b.Width, b.Height)
            e.Handled = True
        End Sub
    End Class

End Namespace
