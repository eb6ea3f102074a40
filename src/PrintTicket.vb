''' <summary>
''' The weighing ticket of Home.trxId. The same drawing goes to the screen and, on Print, to the
''' printer, so what shows is what prints.
''' </summary>
Public Class PrintTicket
    ''' <summary>
    ''' The ticket's title and its lines, read on every Load.
    ''' </summary>
    Protected title As String = "TIKET TIMBANG"
    Protected lines As New List(Of String)

    ''' <summary>
    ''' Rebuilds the page on each Load: lines is emptied first, so rows from an earlier showing of
    ''' this instance are not drawn twice.
    ''' </summary>
    Private Sub PrintTicket_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lines.Clear()
        ReadTicket()
        ' The bitmap takes PictureBox1's size, so anything drawn beyond it is cut off on screen.
        Dim page As New Bitmap(PictureBox1.Width, PictureBox1.Height)
        Using g As Graphics = Graphics.FromImage(page)
            g.Clear(Color.White)
            DrawTicket(g)
        End Using
        PictureBox1.Image = page
    End Sub

    ''' <summary>
    ''' Subclasses override this to read other rows. Each row read adds its lines, so several rows
    ''' stack one after another.
    ''' </summary>
    Protected Overridable Sub ReadTicket()
        Dim trx As New syririaDataSetTableAdapters.trxTableAdapter
        ' With no matching row, lines stays empty and only the title is drawn.
        For Each r As DataRow In trx.GetDataBytransactionId(Home.trxId).Rows
            lines.Add("Slip         : " & r("slip").ToString)
            lines.Add("Masuk        : " & r("transaction_in").ToString)
            lines.Add("Keluar       : " & r("transaction_out").ToString)
            lines.Add("No Kendaraan : " & r("vehicle_no").ToString)
            lines.Add("Supir        : " & r("driver").ToString)
            lines.Add("Vendor       : " & r("vendor_name").ToString)
            lines.Add("PO           : " & r("po_no").ToString)
            lines.Add("Stockpile    : " & r("stockpile_name").ToString)
            lines.Add("Berat Kirim  : " & r("send_weight").ToString)
            lines.Add("Bruto        : " & r("bruto_weight").ToString)
            lines.Add("Tarra        : " & r("tarra_weight").ToString)
            lines.Add("Netto        : " & r("netto_weight").ToString)
        Next
    End Sub

    Private Sub DrawTicket(g As Graphics)
        Using titleFont As New Font(FontFamily.GenericMonospace, 12, FontStyle.Bold), lineFont As New Font(FontFamily.GenericMonospace, 10)
            g.DrawString(title, titleFont, Brushes.Black, 10, 10)
            ' Lines start at y 45 and step 24 apart, so the twelfth line of one row starts at 45 +
            ' 11 × 24 = 309.
            Dim y As Single = 45
            For Each line As String In lines
                g.DrawString(line, lineFont, Brushes.Black, 10, y)
                y += 24
            Next
        End Using
    End Sub

    ''' <summary>
    ''' HasMorePages is never set, so the ticket prints as one page and lines past its bottom are
    ''' lost.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        DrawTicket(e.Graphics)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A printing failure is shown as a message and the form stays open.
        Try
            PrintDocument1.Print()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
