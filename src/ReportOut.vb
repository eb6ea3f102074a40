' Lists truck loading transactions for a date range and exports them to an Excel workbook. Rows
' come either from the local dataset through table adapters or from a central MySQL database
' reached over an SSH local port forward. Load fills the shipment list and opens the tunnel. The
' central Search reuses the tunnel and reopens it when it is down, while the local Search never
' touches it. Export stops the tunnel and reads through a second connection string. The print
' button always passes the current row's first cell, and passes the whole row only when the grid
' shows the central results table.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports Renci.SshNet


Public Class ReportOut
    Dim con As MySqlConnection
    Dim cmd As MySqlCommand
    Dim reader As MySqlDataReader
    ''' <summary>
    ''' adp and dt live across central searches; dt is the grid source whose identity the print
    ''' button tests.
    ''' </summary>
    Dim adp As New MySqlDataAdapter
    Dim dt As New DataTable
    ''' <summary>
    ''' connectionInfo, client and portfw hold the tunnel state shared by OpenTunnel, FormClosing
    ''' and Export.
    ''' </summary>
    Dim connectionInfo As PasswordConnectionInfo
    Dim client As SshClient
    Dim portfw As ForwardedPortLocal

    Public sshClient As SshClient
    Dim sshConnectionInfo As PasswordConnectionInfo

    Public host As String = My.Settings.SshHost
    ''' <summary>
    ''' This is the SSH server's port, passed to PasswordConnectionInfo; the database port is set in
    ''' the forward.
    ''' </summary>
    Public hostport As Integer = 8181
    Public userssh As String = My.Settings.ReportOutSshUser
    Public passh As String = My.Settings.ReportOutSshPassword
    ''' <summary>
    ''' totalrit and totalnetto are the export's row count and netto sum; r and c hold the cell
    ''' position in the border loop.
    ''' </summary>
    Dim totalrit, r, c, totalnetto As Integer

    Private Sub ReportOut_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' If the fill fails or returns no rows, setting SelectedIndex to 0 throws and the
            ' empty Catch swallows it, so the form still opens the tunnel.
            Me.ShipmentTableAdapter.FillBytrx(Me.SyririaDataSet.shipment, CType(Login.userId, Integer?))
            ' Under Mono the list shows its first item with no SelectedValue until one is picked.
            Shipment_codeComboBox.SelectedIndex = 0
        Catch ex As Exception

        End Try
        ' The tunnel opens at load so the first central Search can connect without waiting for
        ' one.
        OpenTunnel()
        Me.WindowState = FormWindowState.Maximized

    End Sub

    ''' <summary>
    ''' The central Search goes through this tunnel (local port 3306); FormClosing and Export
    ''' close it, and Search opens it again when it is down.
    ''' </summary>
    Private Sub OpenTunnel()
        ' A started forward is reused; otherwise a new client and forward are built, so a failed
        ' or stopped tunnel is retried on the next call.
        If portfw IsNot Nothing AndAlso portfw.IsStarted Then Return
        connectionInfo = New PasswordConnectionInfo(host, hostport, userssh, passh)
        client = New SshClient(connectionInfo)
        Try
            client.Connect()
            portfw = New ForwardedPortLocal("127.0.0.1", 3306, My.Settings.CentralDbHost, 3306)
            client.AddForwardedPort(portfw)
            portfw.Start()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Central Search: reads from the database behind Login.connection into dt and binds the grid
    ''' to dt.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        OpenTunnel()
        ' Clear drops the earlier rows but keeps dt's columns, so Fill adds only this search's
        ' rows.
        dt.Clear()
        Dim strsql As String
        con = New MySqlConnection
        con.ConnectionString = Login.connection
        Try
            con.Open()
            ' shipment_id holds either a shipment id or a sales id. When no shipment matches, the
            ' code comes from sales.salesCode and the sales row is joined directly. Rows whose
            ' stockpile is not linked to the user in user_stockpile drop out, because a missing
            ' stockpile fails the IN test.
            strsql = "SELECT transaction_loading.transaction_loading_id, transaction_loading.bruto_weight, transaction_loading.tara_weight, " _
   & "transaction_loading.netto_weight, transaction_loading.shipment_id, transaction_loading.entry_by, transaction_loading.entry_date, " _
   & "transaction_loading.truck_status, transaction_loading.sync, transaction_loading.vehicle_no, transaction_loading.transaction_in, " _
   & "transaction_loading.transaction_out, transaction_loading.slip_out, transaction_loading.driver, transaction_loading.nl," _
   & "case when (select shipment_no FROM shipment where shipment_id=transaction_loading.shipment_id) is null then (select salesCode from sales where sales_id= transaction_loading.shipment_id) " _
   & "else (select shipment_no FROM shipment where shipment_id=transaction_loading.shipment_id) end as shipment_code,sales.stockpile_id, stockpile.stockpile_name " _
   & "FROM   transaction_loading left join sales on sales.sales_id=case when (select shipment_no FROM shipment where shipment_id=transaction_loading.shipment_id) is null then (select sales_id from sales where sales_id= transaction_loading.shipment_id) " _
   & "else(select sales_id FROM shipment where shipment_id=transaction_loading.shipment_id) end left join stockpile on sales.stockpile_id= stockpile.stockpile_id where  (transaction_loading.transaction_out BETWEEN @dateFrom AND @dateTo) " _
   & "AND(stockpile.stockpile_id IN (SELECT   stockpile_id " _
   & "FROM user_stockpile WHERE   (user_id = @userId))) and truck_status=2"
            cmd = New MySqlCommand(strsql, con)
            cmd.Parameters.AddWithValue("@dateFrom", DateTimePicker1.Value.Date.ToString("yyyy-MM-dd"))
            ' The end bound is the day after the To date at midnight. So BETWEEN covers the whole
            ' To day, plus any row stamped exactly at that next midnight.
            cmd.Parameters.AddWithValue("@dateTo", DateTimePicker2.Value.Date.AddDays(1).ToString("yyyy-MM-dd"))
            cmd.Parameters.AddWithValue("@userId", Login.userId)
            adp.SelectCommand = cmd
            adp.Fill(dt)
            TrxLoadingDataGridView.DataSource = dt
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Disposing in Finally closes the connection on success and on failure; dt keeps the
            ' filled rows.
            con.Dispose()
        End Try
    End Sub

    Private Sub searchlocal()
        Try
            If Shipment_codeComboBox.Text = "" Then
                ' An empty shipment box searches all shipments. Otherwise SelectedValue is the
                ' shipment_id from ValueMember. If the typed text matches no item, this throws, the
                ' Catch shows the error and the grid stays as it was.
                Me.TrxLoadingTableAdapter.FillBytrxloadingdate(Me.SyririaDataSet.trxLoading, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date.AddDays(1), 2, CType(Login.userId, Integer?))
            Else
                ' Both branches pass the day after the To date as the end, so the whole To day is
                ' included.
                Me.TrxLoadingTableAdapter.FillBytrxloadingdateandshipment(Me.SyririaDataSet.trxLoading, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date.AddDays(1), 2, CType(Shipment_codeComboBox.SelectedValue.ToString, Integer?), CType(Login.userId, Integer?))
            End If

            ' Rebinding to the BindingSource takes the grid off dt, so the print button no longer
            ' hands over a DataRow.
            TrxLoadingDataGridView.DataSource = TrxLoadingBindingSource
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Home.trxLoadingId = TrxLoadingDataGridView.CurrentRow.Cells(0).Value.ToString
        PrintTicketLoading.ShowDialog()
    End Sub

    ''' <summary>
    ''' portfw or client can be Nothing when the tunnel never came up. Each teardown step has its
    ''' own Try, so one failure does not skip the rest.
    ''' </summary>
    Private Sub ReportOut_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            portfw.Stop()
        Catch ex As Exception

        End Try

        Try
            client.Disconnect()
        Catch ex As Exception

        End Try
        Try
            client.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        ' Cell 0 of the current row goes to the print form through Home.trxLoadingId; a grid with
        ' no current row throws here.
        Home.trxLoadingId = TrxLoadingDataGridView.CurrentRow.Cells(0).Value.ToString
        ' After the central Search the grid shows central rows, which the local database lacks.
        If TrxLoadingDataGridView.DataSource Is dt Then PrintTicketLoading.row = CType(TrxLoadingDataGridView.CurrentRow.DataBoundItem, DataRowView).Row
        PrintTicketLoading.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        searchlocal()
    End Sub

    ''' <summary>
    ''' Export stops the tunnel first. The next central Search finds portfw not started and builds a
    ''' new one.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            portfw.Stop()
        Catch ex As Exception

        End Try

        Try
            client.Disconnect()
        Catch ex As Exception

        End Try
        Try
            client.Dispose()
        Catch ex As Exception

        End Try

        Dim strsql As String
        strsql = ""
        ' The export reads through Login.connection2, not the tunnelled connection used by the
        ' central Search.
        con = New MySqlConnection(Login.connection2)

        Try
            Dim xlApp As Microsoft.Office.Interop.Excel.Application
            ' Excel is created by late binding and shown at once, so the user sees the sheet fill.
            xlApp = CreateObject("Excel.Application")
            xlApp.Visible = True
            Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook
            Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet
            xlWorkBook = xlApp.Workbooks.Add
            xlWorkSheet = xlWorkBook.ActiveSheet
            con.Open()
            ' An empty shipment box exports every shipment. Both queries filter on transaction_in,
            ' while the central Search filters on transaction_out.
            If Shipment_codeComboBox.Text = "" Then
                strsql = "SELECT transaction_loading.transaction_loading_id, transaction_loading.bruto_weight, transaction_loading.tara_weight, " _
    & "transaction_loading.netto_weight, transaction_loading.shipment_id, transaction_loading.entry_by, transaction_loading.entry_date, " _
    & "transaction_loading.truck_status, transaction_loading.sync, transaction_loading.vehicle_no, transaction_loading.transaction_in, " _
    & "transaction_loading.transaction_out, transaction_loading.slip_out, transaction_loading.driver, transaction_loading.nl," _
    & "CASE WHEN (SELECT shipment_no FROM shipment " _
    & "WHERE shipment_id=transaction_loading.shipment_id) IS NULL " _
    & "THEN (SELECT salesCode FROM sales " _
    & "WHERE sales_id = transaction_loading.shipment_id) ELSE " _
    & "(SELECT shipment_no FROM shipment " _
    & "WHERE shipment_id=transaction_loading.shipment_id) END AS shipment_code,sales.stockpile_id, stockpile.stockpile_name " _
    & "FROM   transaction_loading LEFT JOIN " _
    & "sales ON sales.sales_id=CASE " _
    & "WHEN (SELECT shipment_no FROM shipment " _
    & "WHERE shipment_id=transaction_loading.shipment_id) IS NULL " _
    & "THEN (SELECT sales_id FROM sales " _
    & "WHERE sales_id= transaction_loading.shipment_id) ELSE " _
    & "(SELECT sales_id FROM shipment " _
    & "WHERE shipment_id=transaction_loading.shipment_id) END " _
    & "LEFT JOIN stockpile ON sales.stockpile_id= stockpile.stockpile_id " _
    & "WHERE   (transaction_loading.transaction_in BETWEEN @dateFrom AND @dateTo) " _
    & "AND (stockpile.stockpile_id IN (SELECT   stockpile_id " _
    & "FROM user_stockpile WHERE   (user_id = @userId))) and truck_status=2 "
            Else
                strsql = "SELECT transaction_loading.transaction_loading_id, transaction_loading.bruto_weight, transaction_loading.tara_weight, " _
   & "transaction_loading.netto_weight, transaction_loading.shipment_id, transaction_loading.entry_by, transaction_loading.entry_date, " _
   & "transaction_loading.truck_status, transaction_loading.sync, transaction_loading.vehicle_no, transaction_loading.transaction_in, " _
   & "transaction_loading.transaction_out, transaction_loading.slip_out, transaction_loading.driver, transaction_loading.nl," _
   & "CASE WHEN (SELECT shipment_no FROM shipment " _
   & "WHERE shipment_id=transaction_loading.shipment_id) IS NULL " _
   & "THEN (SELECT salesCode FROM sales " _
   & "WHERE sales_id= transaction_loading.shipment_id) ELSE " _
   & "(SELECT shipment_no FROM shipment " _
   & "WHERE shipment_id=transaction_loading.shipment_id) END AS shipment_code,sales.stockpile_id, stockpile.stockpile_name " _
   & "FROM   transaction_loading LEFT JOIN " _
   & "sales ON sales.sales_id=CASE " _
   & "WHEN (SELECT shipment_no FROM shipment " _
   & "WHERE shipment_id=transaction_loading.shipment_id) IS NULL " _
   & "THEN (SELECT sales_id FROM sales " _
   & "WHERE sales_id= transaction_loading.shipment_id) ELSE " _
   & "(SELECT sales_id FROM shipment " _
   & "WHERE shipment_id=transaction_loading.shipment_id) END " _
   & "LEFT JOIN stockpile ON sales.stockpile_id= stockpile.stockpile_id " _
   & "WHERE   (transaction_loading.transaction_in BETWEEN @dateFrom AND @dateTo) " _
   & "AND (stockpile.stockpile_id IN (SELECT   stockpile_id " _
   & "FROM user_stockpile WHERE   (user_id = @userId))) and truck_status=2 and transaction_loading.shipment_id=@shipmentId "
            End If
            cmd = New MySqlCommand(strsql, con)
            cmd.Parameters.AddWithValue("@dateFrom", DateTimePicker1.Value.ToString("yyyy-MM-dd"))
            cmd.Parameters.AddWithValue("@dateTo", DateTimePicker2.Value.AddDays(1).ToString("yyyy-MM-dd"))
            cmd.Parameters.AddWithValue("@userId", Login.userId)
            If Shipment_codeComboBox.Text <> "" Then
                ' @shipmentId is added only for the filtered query, which is the only one that
                ' names it.
                cmd.Parameters.AddWithValue("@shipmentId", Shipment_codeComboBox.SelectedValue.ToString())
            End If
            ' The reader keeps the connection busy until con.Close after the loop.
            reader = cmd.ExecuteReader
            Dim y, x As Integer
            x = 1
            ' Layout: row 1 is the title with both picker dates, row 2 the headers in columns A to
            ' H, and data from row 3.
            y = 1
            xlWorkSheet.Cells(y, x).Font.Bold = True
            xlWorkSheet.Cells(y, x).Value = "Laporan tanggal "
            xlWorkSheet.Cells(y, x + 1).Value = DateTimePicker1.Value.Date.ToString("d-MM-yyyy")
            xlWorkSheet.Cells(y, x + 2).Value = DateTimePicker2.Value.Date.ToString("d-MM-yyyy")
            y = y + 1
            xlWorkSheet.Cells(y, x).Value = "nl"
            x = x + 1
            xlWorkSheet.Cells(y, x).Value = "Shipment Code"
            x = x + 1
            xlWorkSheet.Cells(y, x).Value = "Vehicle No"
            x = x + 1
            xlWorkSheet.Cells(y, x).Value = "Driver"
            x = x + 1
            xlWorkSheet.Cells(y, x).Value = "Bruto"
            x = x + 1
            xlWorkSheet.Cells(y, x).Value = "Tara"
            x = x + 1
            xlWorkSheet.Cells(y, x).Value = "Netto"
            x = x + 1
            xlWorkSheet.Cells(y, x).Value = "SLIP"
            y = y + 1
            x = 1
            totalrit = 0
            totalnetto = 0
            While reader.Read()
                xlWorkSheet.Cells(y, x).Value = reader.Item("nl")
                x = x + 1
                xlWorkSheet.Cells(y, x).Value = reader.Item("shipment_code")
                x = x + 1
                xlWorkSheet.Cells(y, x).Value = reader.Item("vehicle_no")
                x = x + 1
                xlWorkSheet.Cells(y, x).Value = reader.Item("driver")
                x = x + 1
                Dim tei As Integer
                ' Each weight is converted to Integer and written as N0 text. For example, 12345
                ' becomes 12,345 under an English culture.
                tei = CInt(reader.Item("bruto_weight"))
                xlWorkSheet.Cells(y, x).Value = tei.ToString("N0")
                x = x + 1
                tei = CInt(reader.Item("tara_weight"))
                xlWorkSheet.Cells(y, x).Value = tei.ToString("N0")
                x = x + 1
                tei = CInt(reader.Item("netto_weight"))
                xlWorkSheet.Cells(y, x).Value = tei.ToString("N0")
                x = x + 1
                ' The leading apostrophe makes Excel keep the slip number as text instead of
                ' converting it.
                xlWorkSheet.Cells(y, x).Value = "'" + reader.Item("slip_out")
                ' x returns to 1 for every row, so after the loop the totals start in column A.
                x = 1
                totalrit = totalrit + 1
                ' The total adds the unformatted netto values, not the N0 text.
                totalnetto = totalnetto + CInt(reader.Item("netto_weight"))
                y = y + 1
            End While
            con.Close()
            ' With two data rows in rows 3 and 4, y is 5: Total Rit goes in row 5 and Total Netto
            ' in row 6.
            xlWorkSheet.Cells(y, x).Value = "Total Rit"

            xlWorkSheet.Cells(y, x + 1).Value = totalrit
            y = y + 1
            xlWorkSheet.Cells(y, x).Value = "Total Netto"
            xlWorkSheet.Cells(y, x + 1).Value = totalnetto.ToString("N0")
            Dim stext As String
            Dim stxt As String
            ' For that example stxt is S6, so the autofit range A1:S6 covers every written cell.
            stxt = "S" + y.ToString
            stext = "H" + y.ToString

            Dim xlRange As Microsoft.Office.Interop.Excel.Range
            xlRange = xlWorkSheet.Range("A1", stxt)
            xlRange.EntireColumn.AutoFit()
            xlRange.EntireColumn.RowHeight = 15
            ' UsedRange starts at A1 here, so its row and column counts equal the last used row
            ' and column.
            Dim intRowFin As Long = xlWorkBook.ActiveSheet.UsedRange.Rows.Count
            Dim intColFin As Long = xlWorkBook.ActiveSheet.UsedRange.Columns.Count
            Dim grid As Object
            For Each grid In xlWorkSheet.Range("A2:A" & intRowFin)
                ' CStr of an empty cell gives an empty string, so only rows with a value in column
                ' A are bordered. These are the header row, every data row with an nl value, and
                ' both total rows.
                If CStr(grid.Value) <> "" And CStr(grid.value) > "" Then
                    r = grid.Row
                    c = grid.Column
                    ' The border is applied through the application's Selection, so the range is
                    ' selected first on the active sheet.
                    xlWorkSheet.Range(xlWorkSheet.Cells(r, c), xlWorkSheet.Cells(r, intColFin)).Select()
                    With xlApp.Selection.Borders
                        .LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                    End With
                End If
            Next
            xlApp.Visible = True
            ' UserControl leaves Excel open for the user after the references below are released.
            xlApp.UserControl = True
            xlRange = Nothing
            xlWorkSheet = Nothing
            xlWorkBook = Nothing
            xlApp = Nothing

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            ' The Catch handles only MySqlException; other exceptions still pass through Finally,
            ' which disposes the connection.
            con.Dispose()
        End Try
    End Sub

    Private Sub Shipment_codeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Shipment_codeComboBox.SelectedIndexChanged

    End Sub
End Class
