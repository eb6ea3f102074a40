' Lets the user search transactions by date range and vehicle number, export them to Excel, and
' open other forms for the selected transaction. The search button fills the grid through the
' table adapter and shows a row count and a netto total. The export button works out the same end
' date, runs its own MySQL query, and writes a title row, a header row, one row per transaction
' and two totals rows into a new Excel workbook. The other buttons copy the first cell of the
' current grid row into a shared field on another form, then open that form modally. The end date
' is held in the shared field date2, which both the search and the export set before they use it.
Imports MySql.Data.MySqlClient
Imports Excel = Microsoft.Office.Interop.Excel
Public Class Report
    ''' <summary>
    ''' End of the search range. When both pickers show today it is the day after today; otherwise
    ''' it is the second picker's date.
    ''' </summary>
    Dim date2 As Date
    Dim myConn As MySqlConnection
    Dim myConn2 As MySqlConnection
    Dim myCmd As MySqlCommand
    Dim myCmd2 As MySqlCommand
    Dim myReader As MySqlDataReader
    Dim results As String
    ''' <summary>
    ''' Row count and netto sum for the sheet being exported. Both are reset at the start of each
    ''' export, so a second export does not add to the first one's totals.
    ''' </summary>
    Dim totalrit As Integer
    Dim r As Integer
    Dim c As Integer
    Dim totalnetto As Integer

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' And evaluates both sides. The end bound moves forward only when the two pickers match
        ' and also equal today: with both on day D, date2 becomes D+1. Any other pair, such as D-1
        ' to D, keeps the second picker's date.
        If DateTimePicker1.Value.Date = DateTimePicker2.Value.Date And DateTimePicker1.Value.Date = Date.Now.Date Then
            date2 = DateTimePicker1.Value.Date.AddDays(1)
        Else
            date2 = DateTimePicker2.Value.Date
        End If
        ' The grid fill, the count and the sum all receive the same three arguments, so the two
        ' text boxes describe exactly the rows shown in the grid.
        TrxTableAdapter.FillBybetweenTransactionDate(SyririaDataSet.trx, DateTimePicker1.Value.Date, date2, txtnopol.Text)
        txtcount.Text = TrxTableAdapter.ScalarQueryCountMobil(DateTimePicker1.Value.Date, date2, txtnopol.Text)
        ' The scalar sum is converted to Int32 and shown with the current culture's group
        ' separator. Under en-US, 12345 is shown as "12,345".
        txtnetto.Text = Convert.ToInt32(TrxTableAdapter.ScalarQuerySumNetto(DateTimePicker1.Value.Date, date2, txtnopol.Text)).ToString("N0")
    End Sub

    Private Sub Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The four columns are looked up by their designer names, so renaming them in the designer
        ' means renaming them here too.
        TrxDataGridView.Columns.Item("DataGridViewTextBoxColumn66").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        TrxDataGridView.Columns.Item("DataGridViewTextBoxColumn67").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        TrxDataGridView.Columns.Item("DataGridViewTextBoxColumn68").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        TrxDataGridView.Columns.Item("DataGridViewTextBoxColumn69").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.WindowState = FormWindowState.Maximized
        PicPictureBox.SizeMode = PictureBoxSizeMode.Zoom
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' An empty grid has no current row, and the handler returns before reading any cell.
        If TrxDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' The field is written before ShowDialog, so the ticket-copy form can read the chosen id
        ' while it is open.
        Home.trxId = TrxDataGridView.CurrentRow.Cells.Item(0).Value.ToString()
        PrintTicketCopy.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim sql As String = ""
        ' The end date is worked out from the pickers as Search does, so the export covers the
        ' range the pickers show even before any Search.
        If DateTimePicker1.Value.Date = DateTimePicker2.Value.Date And DateTimePicker1.Value.Date = Date.Now.Date Then
            date2 = DateTimePicker1.Value.Date.AddDays(1)
        Else
            date2 = DateTimePicker2.Value.Date
        End If
        ' A new connection is created on each export and disposed in Finally.
        myConn = New MySqlConnection(Login.connection2)
        Try
            Dim appXL As Excel.Application
            Dim wbXl As Excel.Workbook
            Dim shXL As Excel.Worksheet
            Dim raXL As Excel.Range

            ' Start Excel and get Application object.
            appXL = CreateObject("Excel.Application")
            ' Excel is shown at once, so the user can watch the sheet fill.
            appXL.Visible = True

            ' Get a new workbook.
            wbXl = appXL.Workbooks.Add
            shXL = wbXl.ActiveSheet

            ' Add table headers going cell by cell.
            myConn.Open()
            sql = ""
            ' Left joins keep transactions that have no matching contract, vendor, cost or
            ' shipment, and those columns come back as DBNull. The inner join on user leaves out
            ' transactions whose entry_by matches no user. The weights come back as formatted text
            ' rather than numbers. Both bounds are sent as yyyy-MM-dd text to an inclusive
            ' BETWEEN.
            sql = "SELECT " & _
                "t.transaction_id, " & _
                "t.slip_no, " & _
                "t.slip_retur, " & _
                "t.slip_upload, " & _
                "t.product_id, t.stockpile_contract_id, t.shipment_id, t.transaction_date, t.loading_date, t.vehicle_no, t.labor_id, t.unloading_cost_id, t.unloading_date, t.handling_cost_id, t.freight_cost_id, t.permit_no, t.do_no, t.transaction_type, t.vendor_id, format(t.send_weight, 0) AS send_weight, format(t.bruto_weight, 0) AS bruto_weight, format(t.tarra_weight, 0) AS tarra_weight, format(t.netto_weight, 0) AS netto_weight, t.notes, t.driver, t.handling_quantity, t.freight_quantity, t.quantity, t.shrink, t.freight_price, t.unloading_price, t.unit_price, t.inventory_value, t.cust_tax_id, t.curah_tax_id, t.uc_tax_id, t.fc_tax_id, " & _
            "t.delivery_status, " & _
            "t.block, " & _
            "t.payment_id, " & _
            "t.fc_payment_id, " & _
            "t.hc_payment_id, " & _
            "t.uc_payment_id, " & _
            "t.sync_status, " & _
            "t.company_id, " & _
            "t.entry_by, " & _
            "t.entry_date, " & _
            "t.modify_by, " & _
            "t.modify_date, " & _
            "t.notim_status, " & _
            "t.truck_status, " & _
            "t.counter, " & _
            "DATE_FORMAT(t.transaction_date, '%d %b %Y') AS transaction_date2, " & _
            "DATE_FORMAT(t.loading_date, '%d %b %Y') AS loading_date2, " & _
            "DATE_FORMAT(t.entry_date, '%d %b %Y %H:%i:%s') AS entry_date2, " & _
            "u.user_name, " & _
            "con.contract_no, " & _
            "v.vendor_name, " & _
            "'IN' AS transaction_type2, " & _
            "con.po_no, " & _
            "s.stockpile_name, " & _
            "DATE_FORMAT(t.unloading_date, '%d %b %Y') AS unloading_date2, " & _
            "vh.vehicle_name, " & _
            "f.freight_code, " & _
            "fc.price AS freight_cost, " & _
            "uc.price AS unloading_cost, " & _
            "vhd.vendor_handling_code, " & _
            "vhc.price AS handling_price, " & _
            "sl.sales_no, " & _
            "cust.customer_name, " & _
            "st.no_surattugas, " & _
            "format(con.quantity, 0) AS balance, " & _
            "l.labor_name, " & _
            "t.transaction_in, " & _
            "t.transaction_out, " & _
            "t.stockpile_id, " & _
            "t.slip " & _
            "" & _
            "FROM " & _
            "  transaction_timbangan t " & _
            "  LEFT OUTER JOIN stockpile_contract sc ON " & _
            "    sc.stockpile_contract_id = t.stockpile_contract_id " & _
            "  LEFT OUTER JOIN stockpile s ON " & _
            "    s.stockpile_id = t.stockpile_id " & _
            "  LEFT OUTER JOIN contract con ON " & _
            "    con.contract_id = sc.contract_id " & _
            "  LEFT OUTER JOIN vendor v ON " & _
            "    v.vendor_id = t.vendor_id " & _
            "  LEFT OUTER JOIN unloading_cost uc ON " & _
            "    uc.unloading_cost_id = t.unloading_cost_id " & _
            "  LEFT OUTER JOIN vehicle vh ON " & _
            "    vh.vehicle_id = uc.vehicle_id " & _
            "  LEFT OUTER JOIN freight_cost fc ON " & _
            "    fc.freight_cost_id = t.freight_cost_id " & _
            "  LEFT OUTER JOIN freight f ON " & _
            "    f.freight_id = fc.freight_id " & _
            "  LEFT OUTER JOIN shipment sh ON " & _
            "    sh.shipment_id = t.shipment_id " & _
            "  LEFT OUTER JOIN sales sl ON " & _
            "    sl.sales_id = sh.sales_id " & _
            "  LEFT OUTER JOIN stockpile s2 ON " & _
            "    s2.stockpile_id = sl.stockpile_id " & _
            "  LEFT OUTER JOIN customer cust ON " & _
            "    cust.customer_id = sl.customer_id " & _
            "  LEFT OUTER JOIN vendor_handling_cost vhc ON " & _
            "    vhc.handling_cost_id = t.handling_cost_id " & _
            "  LEFT OUTER JOIN vendor_handling vhd ON " & _
            "    vhd.vendor_handling_id = vhc.vendor_handling_id " & _
            "  INNER JOIN `user` u ON " & _
            "    u.user_id = t.entry_by " & _
            "  LEFT OUTER JOIN surattugas st ON " & _
            "    st.counter = t.counter " & _
            "  LEFT OUTER JOIN labor l ON " & _
            "    l.labor_id = t.labor_id " & _
            "WHERE " & _
            "(t.transaction_date BETWEEN '" & DateTimePicker1.Value.ToString("yyyy-MM-dd") & "' AND '" & date2.ToString("yyyy-MM-dd") & "') AND (t.vehicle_no LIKE @nopol)"
            myCmd = New MySqlCommand(sql, myConn)
            ' The vehicle text is wrapped in % for a contains match, so "B 12" matches "B 1234
            ' XY". An empty box matches every non-null vehicle number.
            myCmd.Parameters.AddWithValue("@nopol", "%" & txtnopol.Text & "%")
            myReader = myCmd.ExecuteReader
            Dim colIndex As Integer = 1
            Dim rowIndex As Integer = 1
            ' Row 1 shows the two picker dates as d-MM-yyyy, not date2. When the end bound was
            ' moved to tomorrow, the title still shows today.
            shXL.Cells(rowIndex, colIndex).Font.Bold = True
            shXL.Cells(rowIndex, colIndex).Value = "Laporan tanggal "
            shXL.Cells(rowIndex, colIndex + 1).Value = DateTimePicker1.Value.Date.ToString("d-MM-yyyy")
            shXL.Cells(rowIndex, colIndex + 2).Value = DateTimePicker2.Value.Date.ToString("d-MM-yyyy")
            rowIndex += 1
            ' Row 2 holds 19 headers in columns A to S. The data loop below writes its values in
            ' this same order, so a header and its value must be added or moved together.
            shXL.Cells(rowIndex, colIndex).Value = "Vendor"
            colIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "Surat Tugas"
            colIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "PO"
            colIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "Contract"
            colIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "Transaction Date"
            colIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "Loading Date"
            colIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "Vehicle No"
            colIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "Driver"
            colIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "Send Weight"
            colIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "Bruto"
            colIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "TARA"
            colIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "Netto"
            colIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "Block"
            colIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "Vehicle"
            colIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "Freight"
            colIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "Handling"
            colIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "IN"
            colIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "OUT"
            colIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "SLIP"
            rowIndex += 1
            colIndex = 1
            totalrit = 0
            totalnetto = 0
            ' format(...,0) in the query returns text such as "12,345", so a weight is read back
            ' with the invariant culture's comma group separator.
            Dim weight = Function(column As String) Integer.Parse(myReader(column).ToString(), NumberStyles.Number, CultureInfo.InvariantCulture)
            ' Each result row fills columns A to S from column 1, and its vendor cell is bold.
            Do While myReader.Read
                'tambahkan data di sini
                shXL.Cells(rowIndex, colIndex).Font.Bold = True
                shXL.Cells(rowIndex, colIndex).Value = myReader("vendor_name")
                colIndex += 1
                shXL.Cells(rowIndex, colIndex).Value = myReader("no_surattugas")
                colIndex += 1
                shXL.Cells(rowIndex, colIndex).Value = myReader("po_no")
                colIndex += 1
                shXL.Cells(rowIndex, colIndex).Value = myReader("contract_no")
                colIndex += 1
                shXL.Cells(rowIndex, colIndex).Value = myReader("transaction_date2")
                colIndex += 1
                shXL.Cells(rowIndex, colIndex).Value = myReader("loading_date2")
                colIndex += 1
                shXL.Cells(rowIndex, colIndex).Value = myReader("vehicle_no")
                colIndex += 1
                shXL.Cells(rowIndex, colIndex).Value = myReader("driver")
                colIndex += 1
                ' Weights are parsed to integers and written back as N0 text in the current
                ' culture.
                shXL.Cells(rowIndex, colIndex).Value = weight("send_weight").ToString("N0")
                colIndex += 1
                shXL.Cells(rowIndex, colIndex).Value = weight("bruto_weight").ToString("N0")
                colIndex += 1
                shXL.Cells(rowIndex, colIndex).Value = weight("tarra_weight").ToString("N0")
                colIndex += 1
                shXL.Cells(rowIndex, colIndex).Value = weight("netto_weight").ToString("N0")
                colIndex += 1
                shXL.Cells(rowIndex, colIndex).Value = myReader("block")
                colIndex += 1
                shXL.Cells(rowIndex, colIndex).Value = myReader("vehicle_name")
                colIndex += 1
                shXL.Cells(rowIndex, colIndex).Value = myReader("freight_code")
                colIndex += 1
                shXL.Cells(rowIndex, colIndex).Value = myReader("vendor_handling_code")
                colIndex += 1
                shXL.Cells(rowIndex, colIndex).Value = myReader("transaction_in")
                colIndex += 1
                shXL.Cells(rowIndex, colIndex).Value = myReader("transaction_out")
                colIndex += 1
                ' The leading apostrophe makes Excel store the slip as text. Without it, leading
                ' zeros or long digit strings would be changed.
                shXL.Cells(rowIndex, colIndex).Value = "'" + myReader("slip")
                ' colIndex goes back to 1 after each row, so the totals below also start in column
                ' A.
                colIndex = 1
                totalrit += 1
                totalnetto += weight("netto_weight")
                rowIndex += 1
            Loop
            ' Closing the connection also ends the open reader.
            myConn.Close()
            ' The totals sit directly under the last data row. With no matching rows they land on
            ' rows 3 and 4, showing 0.
            shXL.Cells(rowIndex, colIndex).Value = "Total Rit"
            shXL.Cells(rowIndex, colIndex + 1).Value = totalrit
            rowIndex += 1
            shXL.Cells(rowIndex, colIndex).Value = "Total Netto"
            shXL.Cells(rowIndex, colIndex + 1).Value = totalnetto.ToString("N0")

            ' S is the nineteenth column, so this range covers every filled column down to the
            ' Total Netto row.
            Dim Hrange1 As String = "S" & rowIndex.ToString
            Dim Hrange2 As String = "H" & rowIndex.ToString

            ' AutoFit columns.
            raXL = shXL.Range("A1", Hrange1)
            raXL.EntireColumn.AutoFit()
            ' Setting RowHeight through EntireColumn gives every row in those columns a height of
            ' 15.
            raXL.EntireColumn.RowHeight = 15

            ' UsedRange begins at A1 here, so its row count is also the index of the last used
            ' row, and its column count is 19.
            Dim lastRow As Long = wbXl.ActiveSheet.UsedRange.Rows.Count
            Dim lastCol As Long = wbXl.ActiveSheet.UsedRange.Columns.Count


            ' A row in column A from row 2 down gets borders out to lastCol only when its column A
            ' cell is non-empty. The header row and both totals rows qualify. A data row whose
            ' vendor came back null stays without borders.
            For Each nrow In shXL.Range("A2" & ":A" & lastRow)
                If nrow.Value <> "" And nrow.value > "" Then
                    r = nrow.Row
                    c = nrow.Column

                    ' The borders are set through Select and appXL.Selection, which act on the
                    ' active sheet of the running Excel.
                    shXL.Range(shXL.Cells(r, c), shXL.Cells(r, lastCol)).Select()
                    appXL.Selection.Borders.LineStyle = Excel.XlLineStyle.xlContinuous
                End If
            Next

            ' Make sure Excel is visible and give the user control
            ' of Microsoft Excel's lifetime.
            appXL.Visible = True
            ' UserControl keeps Excel open under the user's control after the references below are
            ' dropped.
            appXL.UserControl = True


            ' Make sure you release object references.
            raXL = Nothing
            shXL = Nothing
            wbXl = Nothing
            appXL = Nothing
        Catch myerror As MySqlException
            MessageBox.Show(myerror.Message)
            Exit Sub
        Finally
            myConn.Dispose()
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If TrxDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' As with the ticket copy, the shared field is set before the revision dialog opens.
        Home.trxId = TrxDataGridView.CurrentRow.Cells.Item(0).Value.ToString()
        Revisi.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If TrxDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' This dialog reads its id from its own field rather than from Home.
        Foto_DO.idtrx = TrxDataGridView.CurrentRow.Cells.Item(0).Value.ToString()
        Foto_DO.ShowDialog()
    End Sub
End Class
