Imports MySql.Data.MySqlClient
Imports Renci.SshNet

''' <summary>
''' The form opens an SSH tunnel on load and closes it when the form closes; the button fills a grid
''' with completed loadings for the chosen date range, limited to the current user's stockpiles.
''' </summary>
Public Class ReportLoading
    Dim con As MySqlConnection
    Dim cmd As MySqlCommand
    Dim reader As MySqlDataReader
    ''' <summary>
    ''' The adapter and table are built once per form and reused on every click, while the
    ''' connection and command are built fresh each time.
    ''' </summary>
    Dim adp As New MySqlDataAdapter
    Dim dt As New DataTable

    ''' <summary>
    ''' Load creates these three and FormClosing tears them down.
    ''' </summary>
    Dim connectionInfo As PasswordConnectionInfo
    Dim client As SshClient
    Dim portfw As ForwardedPortLocal

    'settting untuk ssh
    Public sshClient As SshClient
    Private sshConnectionInfo As PasswordConnectionInfo
    'setingan awal ssh
    Public host As String = My.Settings.SshHost
    ''' <summary>
    ''' This is the SSH server's port, not the database port.
    ''' </summary>
    Public hostport As Integer = 8181
    Public userssh As String = My.Settings.ReportLoadingSshUser
    Public passh As String = My.Settings.ReportLoadingSshPassword

    Private Sub ReportLoading_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WindowState = FormWindowState.Maximized

        'eksekusi ssh
        connectionInfo = New PasswordConnectionInfo(host, hostport, userssh, passh)
        ' Connect gives up after 30 seconds and throws, which the Catch below turns into a message
        ' box.
        connectionInfo.Timeout = TimeSpan.FromSeconds(30)

        client = New SshClient(connectionInfo)
        Try
            client.Connect()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        If client.IsConnected Then
            portfw = New ForwardedPortLocal("127.0.0.1", 3306, My.Settings.CentralDbHost, 3306)
            client.AddForwardedPort(portfw)
            Try
                portfw.Start()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        Else
            MessageBox.Show("No Connection")
            ' On this path the forward was never created, so the guard avoids calling Stop on
            ' Nothing.
            If portfw IsNot Nothing Then portfw.Stop()
            client.Disconnect()
            client.Dispose()
            Me.Hide()
        End If
    End Sub

    ' The tunnel closes with the form, as in ReportOut, so local port 3306 is free for the next form.
    Private Sub ReportLoading_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Any exception, including one from a tunnel that was never set up, is swallowed so
        ' closing always proceeds.
        Try
            portfw.Stop()
            client.Disconnect()
            client.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The grid stays bound to this one table, so its rows are cleared first; without this,
        ' each search would add to the previous one.
        dt.Clear()
        con = New MySqlConnection
        con.ConnectionString = Login.connection
        Try
            con.Open()

            Dim query As String
            ' Inner joins drop any loading that has no matching shipment, sales, stockpile or user
            ' row. Only truck_status 3 is returned.
            query = "SELECT   transaction_loading.transaction_loading_id, transaction_loading.bruto_weight, transaction_loading.tara_weight, transaction_loading.netto_weight, transaction_loading.shipment_id, transaction_loading.entry_by, " _
                                     & "transaction_loading.entry_date, transaction_loading.truck_status, transaction_loading.sync, shipment.shipment_no AS shipment_code, stockpile.stockpile_id, stockpile.stockpile_name, " _
                                      & "transaction_loading.vehicle_no, transaction_loading.transaction_in, " _
                                     & "transaction_loading.transaction_out, transaction_loading.slip_out, transaction_loading.driver, `user`.user_name, transaction_loading.nl " _
                                    & "FROM     transaction_loading INNER JOIN " _
                                      & "shipment ON transaction_loading.shipment_id = shipment.shipment_id INNER JOIN " _
                                     & "sales ON shipment.sales_id = sales.sales_id INNER JOIN " _
                                    & "stockpile ON sales.stockpile_id = stockpile.stockpile_id INNER JOIN " _
                          & "`user` ON transaction_loading.entry_by = `user`.user_id " _
                                & "WHERE   (transaction_loading.transaction_in BETWEEN @dateFrom AND @dateTo) AND (stockpile.stockpile_id IN " _
                      & "(SELECT   stockpile_id " _
                       & "FROM user_stockpile " _
                       & "WHERE   (user_id = @userId))) and truck_status=3 "

            cmd = New MySqlCommand(query, con)
            ' The time of day is dropped, and the upper bound is the day after To at midnight, so the
            ' To day's loadings are included. A From date later than To returns no rows.
            cmd.Parameters.AddWithValue("@dateFrom", DateTimePicker1.Value.Date.ToString("yyyy-MM-dd"))
            ' BETWEEN includes both ends. For From day 5 and To day 7, the bounds are day 5 00:00
            ' and day 8 00:00.
            cmd.Parameters.AddWithValue("@dateTo", DateTimePicker2.Value.Date.AddDays(1).ToString("yyyy-MM-dd"))
            cmd.Parameters.AddWithValue("@userId", Login.userId)
            adp.SelectCommand = cmd
            adp.Fill(dt)
            TrxLoadingDataGridView.DataSource = dt
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Disposing here closes the connection whether or not Fill succeeded. The filled table
            ' keeps its rows afterwards.
            con.Dispose()
        End Try
    End Sub
End Class
