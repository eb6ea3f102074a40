' Opens an SSH session with a local port forward when the form loads, then copies data between the
' MySQL database reached through Login.connection and the TableAdapters of SyririaDataSet. Master
' tables come in from the database: each checksync method compares the highest id on both sides
' and, when they differ, calls its sync method, which fetches the rows above the adapter's highest
' id and inserts them through the adapter. Weighbridge, loading and revision rows go out the other
' way: Button1_Click_1 fills them through adapters, and each send method inserts every row into
' the database and then marks it through the adapter. The methods share the con, cmd and reader
' fields and the id fields, so a sync method depends on its checksync partner having stored the
' adapter's id first. The button handlers set the wait cursor, run methods in a fixed order and
' write finish to Label1.
Imports Renci.SshNet
Imports MySql.Data.MySqlClient
Imports System.Text.RegularExpressions

Public Class GetData
    ''' <summary>
    ''' Shared by every query method. Each method assigns a fresh MySqlConnection here before use
    ''' and closes and disposes it in its Finally, so no method can count on a connection left open
    ''' by another.
    ''' </summary>
    Dim con As MySqlConnection
    Dim con2 As MySqlConnection
    ''' <summary>
    ''' cmd and reader are overwritten by each query method. A reader stays usable only until the
    ''' Finally of the method that created it closes its connection.
    ''' </summary>
    Dim cmd As MySqlCommand
    Dim cmd2 As MySqlCommand
    Dim cmd3 As MySqlCommand
    Dim reader As MySqlDataReader
    Dim reader2 As MySqlDataReader
    Dim reader3 As MySqlDataReader
    ''' <summary>
    ''' Set up in GetData_Load and set again by Button1_Click. GetData_FormClosing disconnects and
    ''' disposes whatever client this field holds when the form closes.
    ''' </summary>
    Dim connectionInfo As PasswordConnectionInfo
    Dim client As SshClient
    ''' <summary>
    ''' Stays Nothing unless the SSH connect in GetData_Load succeeds. Both sendtes and
    ''' GetData_FormClosing stop it.
    ''' </summary>
    Dim portfw As ForwardedPortLocal
    ''' <summary>
    ''' Row count of the dataset table the current send method walks. Each send method overwrites it
    ''' before its loop.
    ''' </summary>
    Dim r As Integer
    Public sshClient As SshClient
    Dim sshConnectionInfo As PasswordConnectionInfo
    ''' <summary>
    ''' Highest ids read from the TableAdapters. A checksync method stores one here, and the
    ''' matching sync method reads it to build its WHERE clause. A sync method called on its own
    ''' therefore uses whatever value the last check left, which is 0 before any check has run, and
    ''' then fetches every row with an id above 0.
    ''' </summary>
    Dim laborId, unloadingCostId, vehicleId, vendorhandlingId, vendorHandlingCostId, vendorId, freightId, freightCostId, contractId, stockpileContractId, userId, surattugasId, mutasiId, shipmentId, salesId As Integer
    Dim ini As Integer = 0
    ''' <summary>
    ''' The SSH endpoint and the credentials come from application settings. hostport is the SSH
    ''' port that GetData_Load connects to.
    ''' </summary>
    Public host As String = My.Settings.SshHost
    Public hostport As Integer = 8181
    Public userssh As String = My.Settings.GetDataSshUser
    Public passh As String = My.Settings.GetDataSshPassword
    ''' <summary>
    ''' Highest ids on the database side, each compared with its counterpart in the adapter id list
    ''' above. vesselId sits in this list but holds the adapter-side maximum for master_vessel.
    ''' </summary>
    Dim maxHandlingCostId, maxUserId, maxStockpileContractId, maxContractId, maxFreightCostId, maxFreightId, maxVendorId, maxVendorHandlingId, maxVehicleId, maxLaborId, maxUnloadingCostId, maxShipmentId, maxSalesId, vesselId As Integer
    Dim DT As New DataTable
    ''' <summary>
    ''' Matches a whole string made only of ASCII letters, digits and spaces. The * quantifier also
    ''' lets the empty string match.
    ''' </summary>
    Dim str2 As String = "^[a-zA-Z0-9 ]*$"
    Dim spec_conv As New Regex(str2)
    Private Sub GetData_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.connectionInfo = New PasswordConnectionInfo(host, hostport, userssh, passh)
        ' Connect waits at most 30 seconds for the SSH session before throwing.
        Me.connectionInfo.Timeout = TimeSpan.FromSeconds(30)
        Me.client = New SshClient(Me.connectionInfo)

        ' A failed connect shows the error and returns early. That leaves portfw as Nothing and
        ' the cursor as it was, because the reset at the end of the method is skipped.
        Try
            Me.client.Connect()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        If Me.client.IsConnected Then
            ' The forward listens on the loopback address only, so it can be reached from this
            ' machine alone.
            Me.portfw = New ForwardedPortLocal("127.0.0.1", 3306, Login.localip, 3306)

            ' The port must be registered with the client before Start, because the forward runs
            ' through that client's session.
            Me.client.AddForwardedPort(Me.portfw)

            ' If local port 3306 is already in use, Start throws. The error is shown, but the form
            ' stays open with the SSH session up and no forward running.
            Try
                Me.portfw.Start()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Else
            ' The client reported no connection even though Connect returned. The client is
            ' released and the form is hidden, not closed, so FormClosing does not run here.
            MessageBox.Show("No Connection")
            ' On this path portfw has not been created during this load, so the Nothing check
            ' skips Stop.
            If Me.portfw IsNot Nothing Then Me.portfw.Stop()
            Me.client.Disconnect()
            Me.client.Dispose()
            Me.Hide()
        End If
        ' Reached on both the connected and the not-connected paths. Only the early exit after a
        ' connect exception skips it.
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Pings the SSH host named in settings. Any exception, such as a name that does not resolve,
    ''' becomes False instead of propagating.
    ''' </summary>
    Public Function HaveInternetConnection() As Boolean


        Try
            Return My.Computer.Network.Ping(My.Settings.SshHost)
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reads through the connection string in Login.connection2, and always ends by shutting down
    ''' the tunnel in its Finally.
    ''' </summary>
    Public Sub sendtes()

        Dim i As Integer
        Label1.Text = "transaction start"

        con = New MySqlConnection()
        con.ConnectionString = Login.connection2

        ' con is opened before the Try, so if Open throws, the Finally does not run and the tunnel
        ' stays up.
        con.Open()


        Try
            Dim query As String
            query = "select * from transaction_timbangan where sync_status ='0' and  truck_status='2' "

            Dim query2 As String

            ' i is declared in this method and no statement assigns it, so it keeps its default of
            ' 0. Only the Else branch with the already-sent message runs.
            If i > 0 Then
                MessageBox.Show(reader("permit_no").ToString)
                Stop
                While (reader.Read)
                    Try

                        query2 = "INSERT INTO `transaction_timbangan` (`stockpile_contract_id`,`transaction_date`,`loading_date`,`vehicle_no`, " &
                        "`labor_id`,`unloading_cost_id`,`freight_cost_id`, " &
                        "`transaction_type`,`vendor_id`,`send_weight`,`bruto_weight`, " &
                        "`tarra_weight`,`netto_weight`,`notes`,`driver`, " &
                        "`handling_quantity`,`quantity`,`shrink`,`delivery_status`, " &
                        "`block`, `sync_status`, `company_id`, `entry_by`, `entry_date`, " &
                        "`notim_status`, `truck_status`, `counter`, `transaction_in`, " &
                        "`transaction_out`, `stockpile_id`, `slip`,`mutasi_header_id`,`pecah_slip`,`ss_id`,`permit_no`,`user_name`) VALUES (" & reader2("stockpile_contract_id").ToString & ", " &
                        "'" & CDate(reader2("transaction_date")).ToString("yyyy-MM-dd") & "','" & CDate(reader2("loading_date")).ToString("yyyy-MM-dd") & "', @vehicle_no, " &
                        "" & reader2("labor_id").ToString & ", " & reader2("unloading_cost_id").ToString & ", " & reader2("freight_cost_id").ToString & ", " &
                        "" & reader2("transaction_type").ToString & ", " & reader2("vendor_id").ToString & ", " &
                        "" & reader2("send_weight").ToString & ", " & reader2("bruto_weight").ToString & ", " &
                        "" & reader2("tarra_weight").ToString & ", " & reader2("netto_weight").ToString & ", " &
                        "@notes, @driver, " &
                        "" & reader2("handling_quantity").ToString & ", " & reader2("quantity").ToString & ", " &
                        "" & reader2("shrink").ToString & ", " & reader2("delivery_status").ToString & ", " &
                        "@block, " & reader2("sync_status").ToString & ", " &
                        "" & reader2("company_id").ToString & ", " & reader2("entry_by").ToString & ", " &
                        "'" & CDate(reader2("entry_date")).ToString("yyyy-MM-dd HH:mm:ss") & "', " & reader2("notim_status").ToString & ", " &
                        "" & reader2("truck_status").ToString & ", @counter, " &
                        "'" & CDate(reader2("transaction_in")).ToString("yyyy-MM-dd HH:mm:ss") & "', '" & CDate(reader2("transaction_out")).ToString("yyyy-MM-dd HH:mm:ss") & "', " &
                        "" & reader2("stockpile_id").ToString & ", @slip, " &
                        "" & reader2("mutasi_id").ToString & "" & "," & reader2("pecah_slip").ToString & "" & "," & reader2("ss_id").ToString & "," & "@permit_no,@user_name) "
                        TextBox1.Text = query2

                        con2 = New MySqlConnection()
                        con2.ConnectionString = Login.connection

                        con2.Open()
                        cmd3 = New MySqlCommand(query2, con2)
                        cmd3.Parameters.AddWithValue("@vehicle_no", reader2("vehicle_no").ToString)
                        cmd3.Parameters.AddWithValue("@notes", reader2("notes").ToString)
                        cmd3.Parameters.AddWithValue("@driver", reader2("driver").ToString)
                        cmd3.Parameters.AddWithValue("@block", reader2("block").ToString)
                        cmd3.Parameters.AddWithValue("@counter", reader2("counter").ToString)
                        cmd3.Parameters.AddWithValue("@slip", reader2("slip").ToString)
                        cmd3.Parameters.AddWithValue("@permit_no", reader2("permit_no").ToString)
                        cmd3.Parameters.AddWithValue("@user_name", reader2("user_name").ToString)
                        reader3 = cmd3.ExecuteReader

                        Transaction_timbanganTableAdapter.UpdateQuerysync(reader("slip").ToString)
                    Catch ex As MySqlException
                        MessageBox.Show(ex.Message)
                    Finally
                        con2.Close()

                        con.Close()
                    End Try
                End While

            Else
                MessageBox.Show("Data Transaction Sudah Terkirim")
            End If
        Finally
            ' Runs on either branch. It disposes con, then stops the forward and disconnects and
            ' disposes the SSH client, so any database method called after sendtes in this form
            ' has no tunnel.
            con.Dispose()
            Me.portfw.Stop()
            Me.client.Disconnect()
            Me.client.Dispose()
        End Try
        con.Dispose()

    End Sub
    ''' <summary>
    ''' Pushes each loaded weighbridge row to the database at Login.connection as one INSERT,
    ''' opening and closing the connection once per row, and then marks that row's slip through the
    ''' adapter.
    ''' </summary>
    Public Sub sendData()
        ' sendData works only on rows already loaded into SyririaDataSet.transaction_timbangan,
        ' so the fill in the button handler must run first.
        r = SyririaDataSet.transaction_timbangan.Rows.Count
        Label1.Text = "transaction start"
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        ' With no loaded rows, only the already-sent message is shown and no connection is opened.
        If r > 0 Then
            For i = 0 To r - 1
                ' Each row has its own Try, so a MySqlException on one row shows a message and the
                ' loop moves on to the next row. Other exception types end the loop and the
                ' method, for example the InvalidCastException that CDate throws on a null date.
                Try
                    con.Open()
                    Dim query As String

                    ' Ids, weights and flags are spliced in as text, so a null column becomes an
                    ' empty string and leaves an empty slot in the VALUES list, which the server
                    ' rejects for that row. Free-text columns go through the @ parameters. Dates
                    ' become quoted literals in yyyy-MM-dd or yyyy-MM-dd HH:mm:ss form. The column
                    ' list and the VALUES list must stay in the same order pairwise. The dataset
                    ' column mutasi_id is written to mutasi_header_id.
                    query = "INSERT INTO `transaction_timbangan` (`stockpile_contract_id`,`transaction_date`,`loading_date`,`vehicle_no`, " &
                    "`labor_id`,`unloading_cost_id`,`freight_cost_id`, `permit_no`," &
                    "`transaction_type`,`vendor_id`,`send_weight`,`bruto_weight`, " &
                    "`tarra_weight`,`netto_weight`,`notes`,`driver`, " &
                    "`handling_quantity`,`quantity`,`shrink`,`delivery_status`, " &
                    "`block`, `sync_status`, `company_id`, `entry_by`, `entry_date`, " &
                    "`notim_status`, `truck_status`, `counter`, `transaction_in`, " &
                    "`transaction_out`, `stockpile_id`, `slip`,`mutasi_header_id`,`pecah_slip`,`ss_id`,`user_name`) VALUES (" & SyririaDataSet.transaction_timbangan.Rows(i)("stockpile_contract_id").ToString & ", " &
"'" & CDate(SyririaDataSet.transaction_timbangan.Rows(i)("transaction_date")).ToString("yyyy-MM-dd") & "','" & CDate(SyririaDataSet.transaction_timbangan.Rows(i)("loading_date")).ToString("yyyy-MM-dd") & "', @vehicle_no, " &
"" & SyririaDataSet.transaction_timbangan.Rows(i)("labor_id").ToString & ", " & SyririaDataSet.transaction_timbangan.Rows(i)("unloading_cost_id").ToString & ", " & SyririaDataSet.transaction_timbangan.Rows(i)("freight_cost_id").ToString & ", @permit_no, " &
"" & SyririaDataSet.transaction_timbangan.Rows(i)("transaction_type").ToString & ", " & SyririaDataSet.transaction_timbangan.Rows(i)("vendor_id").ToString & ", " &
"" & SyririaDataSet.transaction_timbangan.Rows(i)("send_weight").ToString & ", " & SyririaDataSet.transaction_timbangan.Rows(i)("bruto_weight").ToString & ", " &
"" & SyririaDataSet.transaction_timbangan.Rows(i)("tarra_weight").ToString & ", " & SyririaDataSet.transaction_timbangan.Rows(i)("netto_weight").ToString & ", " &
"@notes, @driver, " &
"" & SyririaDataSet.transaction_timbangan.Rows(i)("handling_quantity").ToString & ", " & SyririaDataSet.transaction_timbangan.Rows(i)("quantity").ToString & ", " &
"" & SyririaDataSet.transaction_timbangan.Rows(i)("shrink").ToString & ", " & SyririaDataSet.transaction_timbangan.Rows(i)("delivery_status").ToString & ", " &
"@block, " & SyririaDataSet.transaction_timbangan.Rows(i)("sync_status").ToString & ", " &
"" & SyririaDataSet.transaction_timbangan.Rows(i)("company_id").ToString & ", " & SyririaDataSet.transaction_timbangan.Rows(i)("entry_by").ToString & ", '" &
"" & CDate(SyririaDataSet.transaction_timbangan.Rows(i)("entry_date")).ToString("yyyy-MM-dd HH:mm:ss") & "', " & SyririaDataSet.transaction_timbangan.Rows(i)("notim_status").ToString & ", " &
"" & SyririaDataSet.transaction_timbangan.Rows(i)("truck_status").ToString & ", @counter, '" &
"" & CDate(SyririaDataSet.transaction_timbangan.Rows(i)("transaction_in")).ToString("yyyy-MM-dd HH:mm:ss") & "', '" & CDate(SyririaDataSet.transaction_timbangan.Rows(i)("transaction_out")).ToString("yyyy-MM-dd HH:mm:ss") & "', " &
"" & SyririaDataSet.transaction_timbangan.Rows(i)("stockpile_id").ToString & ", @slip, " &
"" & SyririaDataSet.transaction_timbangan.Rows(i)("mutasi_id").ToString & "," & SyririaDataSet.transaction_timbangan.Rows(i)("pecah_slip").ToString() & "," & SyririaDataSet.transaction_timbangan.Rows(i)("ss_id").ToString() & ",@user_name) "
                    ' Shows the SQL text with the parameter names still in it, not the bound
                    ' values.
                    TextBox1.Text = query

                    ' The parameter names must match the placeholders in the query exactly. Any
                    ' placeholder without a value fails the whole row's INSERT.
                    cmd = New MySqlCommand(query, con)
                    cmd.Parameters.AddWithValue("@vehicle_no", SyririaDataSet.transaction_timbangan.Rows(i)("vehicle_no").ToString)
                    cmd.Parameters.AddWithValue("@permit_no", SyririaDataSet.transaction_timbangan.Rows(i)("permit_no").ToString)
                    cmd.Parameters.AddWithValue("@notes", SyririaDataSet.transaction_timbangan.Rows(i)("notes").ToString)
                    cmd.Parameters.AddWithValue("@driver", SyririaDataSet.transaction_timbangan.Rows(i)("driver").ToString)
                    cmd.Parameters.AddWithValue("@block", SyririaDataSet.transaction_timbangan.Rows(i)("block").ToString)
                    cmd.Parameters.AddWithValue("@counter", SyririaDataSet.transaction_timbangan.Rows(i)("counter").ToString)
                    cmd.Parameters.AddWithValue("@slip", SyririaDataSet.transaction_timbangan.Rows(i)("slip").ToString)
                    cmd.Parameters.AddWithValue("@user_name", SyririaDataSet.transaction_timbangan.Rows(i)("user_name").ToString)

                    ' ExecuteReader runs the INSERT and nothing is read back. The connection is
                    ' closed straight afterwards, before the adapter call.
                    reader = cmd.ExecuteReader
                    con.Close()
                    ' Reached only if the INSERT did not throw, so a row the server rejected is
                    ' not marked through UpdateQuerysync.
                    Transaction_timbanganTableAdapter.UpdateQuerysync(SyririaDataSet.transaction_timbangan.Rows(i)("slip").ToString)
                Catch ex As MySqlException
                    MessageBox.Show(ex.Message)
                Finally
                    ' Covers the path where the INSERT threw. Closing an ADO.NET connection that
                    ' is already closed does nothing, so the second Close on the success path has
                    ' no effect.
                    con.Close()

                End Try
            Next

        Else
            MessageBox.Show("Data Sudah Terkirim")
        End If
        ' Disposed once after the loop, not once per row. The same connection object is reopened
        ' on every iteration, which a closed MySqlConnection allows.
        con.Dispose()
    End Sub
    ''' <summary>
    ''' Uses the same per-row insert-then-mark pattern as sendData for the revision table. It marks
    ''' each row by its transaction_rev_id, not by its slip.
    ''' </summary>
    Public Sub sendDataRevised()
        r = SyririaDataSet.transaction_timbangan_rev.Rows.Count
        Label1.Text = "transaction start"
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        If r > 0 Then
            For i = 0 To r - 1
                Try
                    con.Open()
                    Dim query As String

                    ' bruto_weight and tara_weight are concatenated as objects without ToString,
                    ' and late binding turns them into text the same way. vendor_id and
                    ' stockpile_contract_id are sent as quoted strings, which leaves the
                    ' conversion to the server. The revision table spells the column tara_weight,
                    ' while sendData writes tarra_weight.
                    query = "INSERT INTO `transaction_timbangan_rev` (`send_weight`,`bruto_weight`,`tara_weight`,`netto_weight`, " &
                    "`shrink`,`driver`,`status`,`entry_by`, " &
                        "`entry_date`,`note`,`slip`,`vendor_id`,`stockpile_contract_id`) VALUES (" & SyririaDataSet.transaction_timbangan_rev.Rows(i)("send_weight").ToString & ", " & SyririaDataSet.transaction_timbangan_rev.Rows(i)("bruto_weight") & "," & SyririaDataSet.transaction_timbangan_rev.Rows(i)("tara_weight") & ", " &
"" & SyririaDataSet.transaction_timbangan_rev.Rows(i)("netto_weight").ToString & ", " & SyririaDataSet.transaction_timbangan_rev.Rows(i)("shrink").ToString & ", @driver, " &
"" & SyririaDataSet.transaction_timbangan_rev.Rows(i)("status").ToString & ", " & SyririaDataSet.transaction_timbangan_rev.Rows(i)("entry_by").ToString & ", " &
"'" & CDate(SyririaDataSet.transaction_timbangan_rev.Rows(i)("entry_date")).ToString("yyyy-MM-dd HH:mm:ss") & "', @note, @slip, '" & SyririaDataSet.transaction_timbangan_rev.Rows(i)("vendor_id").ToString & "', " &
"'" & SyririaDataSet.transaction_timbangan_rev.Rows(i)("stockpile_contract_id").ToString & "') "

                    ' Only driver, note and slip are bound as parameters. Every other value is
                    ' already part of the query text.
                    cmd = New MySqlCommand(query, con)
                    cmd.Parameters.AddWithValue("@driver", SyririaDataSet.transaction_timbangan_rev.Rows(i)("driver").ToString)
                    cmd.Parameters.AddWithValue("@note", SyririaDataSet.transaction_timbangan_rev.Rows(i)("note").ToString)
                    cmd.Parameters.AddWithValue("@slip", SyririaDataSet.transaction_timbangan_rev.Rows(i)("slip").ToString)

                    reader = cmd.ExecuteReader
                    ' CInt of the id text throws InvalidCastException if the text is empty or not
                    ' a number. That is not a MySqlException, so it ends the loop. The mark runs
                    ' only after a successful insert.
                    Transaction_timbangan_revTableAdapter.UpdateQuerysync(CInt(SyririaDataSet.transaction_timbangan_rev.Rows(i)("transaction_rev_id").ToString()))
                Catch ex As MySqlException
                    MessageBox.Show(ex.Message)
                Finally
                    con.Close()

                End Try
            Next

        Else
            ' Shown only when the fill loaded no revision rows. No connection is opened on this
            ' path.
            MessageBox.Show("Data Revisi Sudah Terkirim")
        End If
        con.Dispose()
    End Sub

    ''' <summary>
    ''' Sends each loaded truck loading row to the database, then marks it through the adapter by
    ''' its slip_out value.
    ''' </summary>
    Public Sub sendDataloading()
        r = SyririaDataSet.transaction_loading.Rows.Count
        Label1.Text = "transaction loading start"
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        If r > 0 Then
            For i = 0 To r - 1
                Try
                    con.Open()
                    Dim query As String

                    ' shipment_id, nl and the status and sync flags are spliced in as text, while
                    ' vehicle_no, slip_out and driver are parameters. The entry, in and out times
                    ' use yyyy-MM-dd HH:mm:ss, and a null in any of them makes CDate throw before
                    ' the query is sent.
                    query = "insert into `transaction_loading` " &
       "(`bruto_weight`, " &
        " `tara_weight`, " &
        " `netto_weight`, " &
        " `shipment_id`, " &
        " `entry_by`, " &
        "`entry_date`, " &
        " `truck_status`, " &
        " `sync`, " &
        " `vehicle_no`, " &
        " `transaction_in`, " &
        "`transaction_out`, " &
        " `slip_out`," &
        "`driver`," &
        "`nl`) " &
        "VALUES( " &
        "" & SyririaDataSet.transaction_loading.Rows(i)("bruto_weight").ToString & ", " &
        "" & SyririaDataSet.transaction_loading.Rows(i)("tara_weight").ToString & ", " &
        "" & SyririaDataSet.transaction_loading.Rows(i)("netto_weight").ToString & ", " &
        "" & SyririaDataSet.transaction_loading.Rows(i)("shipment_id").ToString & ", " &
        "" & SyririaDataSet.transaction_loading.Rows(i)("entry_by").ToString & "," &
        " '" & CDate(SyririaDataSet.transaction_loading.Rows(i)("entry_date")).ToString("yyyy-MM-dd HH:mm:ss") & "', " &
        "" & SyririaDataSet.transaction_loading.Rows(i)("truck_status").ToString & ", " &
        "" & SyririaDataSet.transaction_loading.Rows(i)("sync").ToString & ", @vehicle_no, '" &
        "" & CDate(SyririaDataSet.transaction_loading.Rows(i)("transaction_in")).ToString("yyyy-MM-dd HH:mm:ss") & "', '" &
        "" & CDate(SyririaDataSet.transaction_loading.Rows(i)("transaction_out")).ToString("yyyy-MM-dd HH:mm:ss") & "', " &
        "@slip_out, @driver, " &
        "" & SyririaDataSet.transaction_loading.Rows(i)("nl").ToString & ") "



                    cmd = New MySqlCommand(query, con)
                    cmd.Parameters.AddWithValue("@vehicle_no", SyririaDataSet.transaction_loading.Rows(i)("vehicle_no").ToString)
                    cmd.Parameters.AddWithValue("@slip_out", SyririaDataSet.transaction_loading.Rows(i)("slip_out").ToString)
                    cmd.Parameters.AddWithValue("@driver", SyririaDataSet.transaction_loading.Rows(i)("driver").ToString)

                    reader = cmd.ExecuteReader
                    ' Reached only when the insert did not throw, so a rejected loading row keeps
                    ' its adapter-side state.
                    Transaction_loadingTableAdapter.UpdateQuerySlipOut(SyririaDataSet.transaction_loading.Rows(i)("slip_out").ToString)
                Catch ex As MySqlException
                    MessageBox.Show(ex.Message)
                Finally
                    con.Close()
                End Try
            Next
        Else
            MessageBox.Show("Data Loading Sudah Terkirim")
        End If
        con.Dispose()
    End Sub
    ''' <summary>
    ''' Copies surattugas rows whose id is above the adapter's highest id. There is no check step,
    ''' so it always queries the database, even when nothing is new.
    ''' </summary>
    Public Sub syncSuratTugas()
        Label1.Text = "surat tugas start"
        Dim query As String
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try
            ' Read before con opens. If the scalar comes back as Nothing, CInt gives 0 and every
            ' database row is fetched.
            surattugasId = CInt(SurattugasTableAdapter.ScalarQueryMaxIdSuratTugas)

            con.Open()

            ' The id is an Integer, so the concatenated text can only hold digits and a minus
            ' sign.
            query = "select * from surattugas where idsurattugas > " & surattugasId & ""
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read())
                ' Text columns go through ToString, so a NULL there becomes an empty string. The
                ' other columns are passed as raw objects, so a NULL in them reaches the adapter
                ' as DBNull.Value.
                SurattugasTableAdapter.InsertQuerySuratTugasSync(reader("idsurattugas"), reader("no_surattugas"), reader("stockpile_contract_id"), reader("vehicle_no").ToString, reader("supir").ToString, reader("send_weight"), reader("status"), reader("print"), reader("kirim_entry_by"), reader("kirim_entry_date"), reader("terima_entry_by"), reader("terima_entry_date"), reader("status_srtgs"), reader("month"), reader("year"), reader("stockpile_code"), reader("counter"), reader("note").ToString, reader("notetext").ToString)
            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            ' The port forward opened in GetData_Load stays up for the form's life;
            ' GetData_FormClosing tears it down.
            con.Close()
            con.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Compares the adapter's highest user_id with the database's and calls syncUser only when they
    ''' differ. syncUser reads the userId stored here.
    ''' </summary>
    Public Sub checksyncUser()

        Label1.Text = "unloading cost start"
        Dim query As String
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try

            userId = CInt(UserTableAdapter.ScalarQuerymaxUserId)

            con.Open()
            query = "select max(user_id) as maxid from user"
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)
                ' MAX returns exactly one row. On an empty table its value is NULL, which cannot
                ' convert to Integer. The resulting InvalidCastException is not a MySqlException,
                ' so it leaves this method after the Finally.
                maxUserId = reader(0)

            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
        ' Example: adapter maximum 120 and database maximum 125 shows sync start, and syncUser
        ' fetches ids 121 to 125. Equal values show the all-synced message. If the database query
        ' threw, maxUserId still holds the value from the previous call.
        If (maxUserId = userId) Then
            MessageBox.Show("all data sync")
        Else
            MessageBox.Show("sync start")
            syncUser()
        End If
    End Sub
    ''' <summary>
    ''' Relies on the userId field set by checksyncUser. Called alone, it uses whatever value that
    ''' field last held.
    ''' </summary>
    Public Sub syncUser()
        Label1.Text = "unloading cost start"

        Dim query As String
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try


            con.Open()
            ' Each row is inserted through the adapter as soon as it is read. A failure part way
            ' leaves the earlier rows already inserted, and the next check then starts from the
            ' new adapter maximum.
            query = "select * from user where user_id > " & userId & ""

            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)
                ' Only four user columns are copied to the adapter.
                UserTableAdapter.InsertQueryusersync(reader("user_id"), reader("user_name"), reader("active"), reader("stockpile_id"))
            End While
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Same check pattern for stockpile_contract. It stores the adapter maximum in
    ''' stockpileContractId for syncStockpileContract.
    ''' </summary>
    Public Sub checksyncStockpileContract()

        Label1.Text = "stockpile contract start"
        Dim query As String
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try

            stockpileContractId = CInt(Stockpile_contractTableAdapter.ScalarQueryMaxStockpileContractId)

            con.Open()
            query = "select MAX(stockpile_contract_id)as maxid from stockpile_contract"
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)
                ' An empty stockpile_contract table gives a NULL maximum, which cannot convert to
                ' Integer and ends the method with an InvalidCastException.
                maxStockpileContractId = reader(0)

            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
        ' If the database query threw a MySqlException, maxStockpileContractId keeps the previous
        ' call's value, so the comparison may use stale data.
        If (maxStockpileContractId = stockpileContractId) Then
            MessageBox.Show("all data sync")
        Else
            MessageBox.Show("sync start")
            syncStockpileContract()
        End If
    End Sub
    ''' <summary>
    ''' Fetches stockpile contracts above the id stored by checksyncStockpileContract and inserts
    ''' them through the adapter.
    ''' </summary>
    Public Sub syncStockpileContract()
        Label1.Text = "stockpile contract start"

        Dim query As String
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try

            con.Open()
            query = "select * from stockpile_contract where stockpile_contract_id > " & stockpileContractId & ""

            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)

                ' Copies only the id, contract, stockpile and quantity columns.
                Stockpile_contractTableAdapter.InsertQueryStockpileContractSyncv(reader("stockpile_contract_id"), reader("contract_id"), reader("stockpile_id"), reader("quantity"))

            End While
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Same check pattern for contract. It stores the adapter maximum in contractId for
    ''' syncContract.
    ''' </summary>
    Public Sub checksyncContract()
        Label1.Text = "contract Start"
        Dim query As String
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try


            contractId = CInt(ContractTableAdapter.ScalarQueryMaxContractId)

            con.Open()
            query = "select MAX(contract_id) as maxid from contract "
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)
                maxContractId = reader(0)

            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try

        ' Example: adapter maximum 40 and database maximum 40 shows the all-synced message and
        ' syncContract is not called.
        If (maxContractId = contractId) Then
            MessageBox.Show("all data sync")
        Else
            MessageBox.Show("sync start")
            syncContract()

        End If

    End Sub
    ''' <summary>
    ''' Fetches contract rows above contractId and inserts them through the adapter.
    ''' </summary>
    Public Sub syncContract()
        Label1.Text = "contract Start"
        Dim query As String
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try

            con.Open()
            query = "select * from contract where contract_id > " & contractId & ""

            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)
                ' Passes five contract columns as raw objects, so a NULL in any of them reaches
                ' the adapter as DBNull.Value.
                ContractTableAdapter.InsertQueryContractsync(reader("contract_id"), reader("vendor_id"), reader("contract_no"), reader("po_no"), reader("contract_type"))

            End While
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Besides the id check, this writes the active flag of every freight_cost row for the user's
    ''' stockpile through the adapter, and does so before the new-row sync runs.
    ''' </summary>
    Public Sub checksyncFreightCost()
        Label1.Text = "freight cost Start"
        Dim query As String
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try

            ' The adapter maximum is stored in freightCostId for syncFreightCost.
            freightCostId = CInt(Freight_costTableAdapter.ScalarQueryMaxFreightCostId)
            con.Open()
            query = "select MAX(freight_cost_id) as maxid from freight_cost"
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)
                maxFreightCostId = reader(0)

            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
        Try

            con.Open()
            Dim query2 As String
            ' Login.userStockpileId is concatenated into the SQL, which limits the rows to that
            ' stockpile. Every matching row's active value is written on each run, whether or not
            ' it changed.
            query2 = "select * from freight_cost where stockpile_id=" & Login.userStockpileId & " "

            cmd = New MySqlCommand(query2, con)
            reader2 = cmd.ExecuteReader
            While (reader2.Read)

                Freight_costTableAdapter.UpdateQueryFreightCostStatus(reader2("freight_cost_id"), reader2("active"))

            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try

        ' The status pass above runs before syncFreightCost. The insert in syncFreightCost passes
        ' no active value, so rows copied now get their active flag only on a later run.
        If (maxFreightCostId = freightCostId) Then
            MessageBox.Show("all data sync")
        Else
            MessageBox.Show("sync start")
            syncFreightCost()
        End If

    End Sub
    ''' <summary>
    ''' Fetches freight_cost rows above freightCostId and inserts them through the adapter.
    ''' </summary>
    Public Sub syncFreightCost()
        Label1.Text = "freight cost Start"
        Dim query As String
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try

            con.Open()
            query = "select * from freight_cost where freight_cost_id > " & freightCostId & ""
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)

                ' Copies four columns: the cost id, freight, stockpile and vendor.
                Freight_costTableAdapter.InsertQueryFreightCostsync(reader("freight_cost_id"), reader("freight_id"), reader("stockpile_id"), reader("vendor_id"))

            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' Same check pattern for freight. It stores the adapter maximum in freightId for syncFreight.
    ''' </summary>
    Public Sub checksyncFreight()
        Dim query As String
        Label1.Text = "freight Start"
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try

            freightId = CInt(FreightTableAdapter.ScalarQueryMaxFreightId)
            con.Open()
            query = "select max(freight_id) as maxid from freight"
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)
                maxFreightId = reader(0)
            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try

        ' An empty freight table never reaches this comparison, because its NULL maximum throws
        ' during the assignment above.
        If (maxFreightId = freightId) Then
            MessageBox.Show("all data sync")
        Else
            MessageBox.Show("sync start")
            syncFreight()

        End If

    End Sub
    ''' <summary>
    ''' Fetches freight rows above freightId and inserts them through the adapter.
    ''' </summary>
    Public Sub syncFreight()
        Dim query As String
        Label1.Text = "freight Start"
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try

            con.Open()
            query = "select * from freight where freight_id > " & freightId & ""

            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)
                ' The last argument is the constant "1" for every copied row, not a value from the
                ' database row.
                FreightTableAdapter.InsertQueryfreightsync(reader("freight_id"), reader("freight_code"), reader("freight_supplier"), reader("pph_tax_id"), reader("active"), "1")

            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' Same check pattern for vendor. It stores the adapter maximum in vendorId for syncVendor.
    ''' </summary>
    Public Sub checksyncVendor()

        Label1.Text = "vendor Start"
        Dim query As String
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try

            vendorId = CInt(VendorTableAdapter.ScalarQueryMaxVendorId)


            con.Open()
            ' The MAX column has no alias, so the loop below reads it by position.
            query = "select MAX(vendor_id) from vendor"
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)

                maxVendorId = reader(0)
            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
        If (maxVendorId = vendorId) Then
            MessageBox.Show("all data sync")
        Else
            MessageBox.Show("sync start")
            syncVendor()

        End If
    End Sub
    ''' <summary>
    ''' Fetches vendor rows above vendorId and inserts them through the adapter.
    ''' </summary>
    Public Sub syncVendor()

        Label1.Text = "vendor Start"
        Dim query As String
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try


            con.Open()
            query = "select * from vendor where vendor_id > " & vendorId & ""
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)
                ' Only the id, code and name are copied.
                VendorTableAdapter.InsertQueryvendorSync(reader("vendor_id"), reader("vendor_code"), reader("vendor_name"))
            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' Same check pattern for vendor_handling_cost. The adapter maximum is stored in
    ''' vendorHandlingCostId for syncVendorHandlingCost.
    ''' </summary>
    Public Sub checksyncVendorHandlingCost()

        Label1.Text = "vendor handling cost start"
        Dim query As String
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try

            vendorHandlingCostId = CInt(Vendor_handling_costTableAdapter.ScalarQueryMaxVendorHandlingId)

            con.Open()
            query = "select max(handling_cost_id) as maxid from vendor_handling_cost"
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)

                ' Reads the value by its alias maxid rather than by position, so the alias in the
                ' query above must stay maxid.
                maxHandlingCostId = reader("maxid")


            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
        If (maxHandlingCostId = vendorHandlingCostId) Then
            MessageBox.Show("all data sync")
        Else
            MessageBox.Show("sync start")
            syncVendorHandlingCost()

        End If

    End Sub
    ''' <summary>
    ''' Fetches vendor_handling_cost rows above vendorHandlingCostId and inserts them through the
    ''' adapter.
    ''' </summary>
    Public Sub syncVendorHandlingCost()
        Dim query As String
        Label1.Text = "vendor handling cost start"
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try

            con.Open()
            query = "select * from vendor_handling_cost where handling_cost_id > " & vendorHandlingCostId & ""
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)
                ' Copies the handling cost id, vendor handling, stockpile and vendor columns.
                Vendor_handling_costTableAdapter.InsertQueryVendorHadnlingCostsync(reader("handling_cost_id"), reader("vendor_handling_id"), reader("stockpile_id"), reader("vendor_id"))

            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' Same check pattern for vendor_handling. It stores the adapter maximum in vendorhandlingId
    ''' for syncVendorHandling.
    ''' </summary>
    Public Sub checksyncVendorHandling()
        Label1.Text = "vendor handling start"
        Dim query As String
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try

            vendorhandlingId = CInt(Vendor_handlingTableAdapter.ScalarQueryMaxVendorHandlingId)
            con.Open()
            query = "select MAX(vendor_handling_id) as maxid from vendor_handling"
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)

                maxVendorHandlingId = reader(0)

            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try

        If (maxVendorHandlingId = vendorhandlingId) Then
            MessageBox.Show("all data sync")
        Else
            MessageBox.Show("sync start")
            syncVendorHandling()

        End If

    End Sub
    ''' <summary>
    ''' Fetches vendor_handling rows above vendorhandlingId and inserts them through the adapter.
    ''' </summary>
    Public Sub syncVendorHandling()

        Label1.Text = "vendor handling start"
        Dim query As String
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try


            con.Open()
            query = "select * from vendor_handling where vendor_handling_id > " & vendorhandlingId & ""

            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)


                ' Passes six columns, including the tax id and the rule, as raw objects.
                Vendor_handlingTableAdapter.InsertQueryVendorHandlingsync(reader("vendor_handling_id"), reader("vendor_handling_name"), reader("vendor_handling_code"), reader("active"), reader("pph_tax_id"), reader("vendor_handling_rule"))
            End While
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Same check pattern for vehicle. It stores the adapter maximum in vehicleId for syncVehicle.
    ''' </summary>
    Public Sub checksyncVehicle()
        Dim query As String
        Label1.Text = "vehicle start"
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try

            vehicleId = CInt(VehicleTableAdapter.ScalarQueryMaxVehicleId)
            'find max vehicle id on database

            con.Open()
            query = "select max(vehicle_id) as maxid from vehicle"
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)
                maxVehicleId = reader(0)

            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try

        ' Example: adapter maximum 0 and database maximum 7 starts the sync, and every vehicle
        ' with an id from 1 to 7 is copied.
        If (maxVehicleId = vehicleId) Then
            MessageBox.Show("all data sync")
        Else
            MessageBox.Show("sync start")
            syncVehicle()
        End If

    End Sub
    ''' <summary>
    ''' Fetches vehicle rows above vehicleId and inserts only the id and the name through the
    ''' adapter.
    ''' </summary>
    Public Sub syncVehicle()
        Dim query As String
        Label1.Text = "vehicle start"
        con = New MySqlConnection()
        con.ConnectionString = Login.connection

        Try

            con.Open()
            query = "select * from vehicle where vehicle_id > " & vehicleId & ""
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)
                VehicleTableAdapter.InsertQueryvehiclesync(reader("vehicle_id"), reader("vehicle_name"))

            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' Same check pattern for labor. It stores the adapter maximum in laborId for syncLabor.
    ''' </summary>
    Public Sub checksyncLabor()
        Dim query As String
        Label1.Text = "labor start"
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try

            laborId = CInt(LaborTableAdapter.ScalarQueryMaxLaborId)

            con.Open()
            query = "select max(labor_id) as maxid from labor"
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)

                maxLaborId = reader(0)


            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
        If (maxLaborId = laborId) Then
            MessageBox.Show("all data sync")
        Else
            MessageBox.Show("sync start")
            syncLabor()
        End If
    End Sub
    ''' <summary>
    ''' Fetches labor rows above laborId and inserts the id, the name and the tax id through the
    ''' adapter.
    ''' </summary>
    Public Sub syncLabor()
        Dim query As String
        Label1.Text = "labor start"
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try

            con.Open()
            query = "select * from labor where labor_id > " & laborId & ""

            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)
                LaborTableAdapter.InsertQuerylaborsync(reader("labor_id"), reader("labor_name"), reader("pph_tax_id"))
            End While
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Same check pattern for unloading_cost, with unloadingCostId as the adapter maximum.
    ''' </summary>
    Public Sub checksyncUnloadingCost()

        Label1.Text = "unloading cost start"
        Dim query As String
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try
            unloadingCostId = CInt(Unloading_costTableAdapter.ScalarQueryMaxUnloadingCostId())

            con.Open()
            query = "select MAX(unloading_cost_id) maxid from unloading_cost"
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)

                maxUnloadingCostId = reader(0)


            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
        If (maxUnloadingCostId = unloadingCostId) Then
            MessageBox.Show("all data sync")
        Else
            MessageBox.Show("sync start")
            syncUnloadingCost()
        End If
    End Sub
    Public Sub syncUnloadingCost()
        Dim query As String
        Label1.Text = "unloading cost start"
        con = New MySqlConnection()
        con.ConnectionString = Login.connection

        Try
            ' Reads the adapter maximum again itself. Unlike the other sync methods, it does not
            ' depend on its checksync partner having run first.
            unloadingCostId = CInt(Unloading_costTableAdapter.ScalarQueryMaxUnloadingCostId())


            con.Open()
            query = "select * from unloading_cost where unloading_cost_id > " & unloadingCostId & ""
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)
                ' Copies vehicle, stockpile, currency and price with each id.
                Unloading_costTableAdapter.InsertQueryunloadingcostsync(reader("unloading_cost_id"), reader("vehicle_id"), reader("stockpile_id"), reader("currency_id"), reader("price"))

            End While
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try


    End Sub
    ''' <summary>
    ''' Has no check partner. It always queries master_vessel for ids above the adapter's highest
    ''' id, even when there are none.
    ''' </summary>
    Public Sub syncVessel()
        Dim query As String
        Label1.Text = "Vessel start"
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try
            vesselId = CInt(Master_vesselTableAdapter.ScalarQuerymaxVesselId())

            con.Open()

            query = "select * from master_vessel where master_vessel_id > " & vesselId & ""
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader

            While (reader.Read)

                ' vessel_name goes through ToString, so a NULL name is stored as an empty string.
                Master_vesselTableAdapter.InsertQuerysyncVessel(reader("master_vessel_id"), reader("vessel_name").ToString)
            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Copies mutasi_header rows above the adapter's highest id. Like syncVessel, it reads that id
    ''' itself and always queries.
    ''' </summary>
    Public Sub syncMutasi()
        Dim query As String
        Label1.Text = "Mutasi start"
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try
            mutasiId = CInt(Mutasi_headerTableAdapter.ScalarQuerymutasiId())

            con.Open()

            query = "select * from mutasi_header where mutasi_header_id > " & mutasiId & ""
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader

            While (reader.Read)

                ' Seven header columns are passed as raw objects, so NULLs reach the adapter as
                ' DBNull.Value.
                Mutasi_headerTableAdapter.InsertQuery(reader("mutasi_header_id"), reader("kode_mutasi"), reader("total"), reader("stockpile_from"), reader("stockpile_to"), reader("tanggal_mutasi"), reader("keterangan"))
            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Calls UpdateQuerystatusMutasi for every header whose status is 1 on the database side. It
    ''' does this on each run, including for headers handled by earlier runs.
    ''' </summary>
    Public Sub syncupdateMutasi()
        Label1.Text = "Mutasi start"
        Dim query As String
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try
            con.Open()
            query = "select mutasi_header_id from mutasi_header where  status = 1"
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)
                Mutasi_headerTableAdapter.UpdateQuerystatusMutasi(reader("mutasi_header_id"))

            End While
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' First copies shipment rows above the adapter's highest id, then writes the current
    ''' shipment_status of database rows through the adapter.
    ''' </summary>
    Public Sub syncShipment()
        Dim query As String
        Label1.Text = "Shipment start"
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try
            shipmentId = CInt(ShipmentTableAdapter.ScalarQuerymaxshipmentId())

            con.Open()

            query = "select * from shipment where shipment_id > " & shipmentId & ""
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader

            While (reader.Read)

                ' Copies the shipment id, code, number and sales id.
                ShipmentTableAdapter.InsertQuerysyncShipment(reader("shipment_id"), reader("shipment_code"), reader("shipment_no"), reader("sales_id"))
            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
        Try
            con.Open()
            Dim query2 As String

            ' In MySQL a bare column in WHERE is evaluated as a truth value, so this selects every
            ' row whose shipment_id is neither 0 nor NULL. With positive ids that means every row.
            query2 = "select * from shipment where shipment_id"
            cmd = New MySqlCommand(query2, con)
            reader = cmd.ExecuteReader
            While (reader.Read)

                ShipmentTableAdapter.UpdateQueryShipmentStatus(reader("shipment_status"), reader("shipment_id"))

            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Copies sales rows above the adapter's highest sales_id. It always queries and has no check
    ''' step.
    ''' </summary>
    Public Sub syncSales()
        Dim query As String
        Label1.Text = "Sales start"
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try
            salesId = CInt(SalesTableAdapter.ScalarQuerymaxSalesId())

            con.Open()

            query = "select * from sales where sales_id > " & salesId & ""
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader

            While (reader.Read)
                Dim code As String
                ' A NULL salesCode is turned into Nothing instead of being passed on as
                ' DBNull.Value.
                If Not IsDBNull(reader("salesCode")) Then
                    code = reader("salesCode")
                Else
                    code = Nothing
                End If

                SalesTableAdapter.InsertQuerysyncSales(reader("sales_id"), reader("sales_no"), reader("stockpile_id"), code)

            End While

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Walks every sales row, not just new ones. It writes each row's stockpile_id through
    ''' ShipmentTableAdapter, keyed by sales_id, on every run.
    ''' </summary>
    Public Sub syncupdateSales()
        Label1.Text = "Update Sales start"
        Dim query As String
        con = New MySqlConnection()
        con.ConnectionString = Login.connection
        Try
            con.Open()
            query = "select sales_id, stockpile_id from sales"
            cmd = New MySqlCommand(query, con)
            reader = cmd.ExecuteReader
            While (reader.Read)
                ShipmentTableAdapter.UpdateQuerySalesStockpile(reader("stockpile_id"), reader("sales_id"))

            End While
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
            con.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Replaces connectionInfo and client with a fresh session to the settings host on port 8181
    ''' and reports whether it connected. No port forward is added to this client, and the form no
    ''' longer holds the client created in GetData_Load.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Me.connectionInfo = New PasswordConnectionInfo(My.Settings.SshHost, 8181, userssh, passh)
        Me.connectionInfo.Timeout = TimeSpan.FromSeconds(30)
        Me.client = New SshClient(Me.connectionInfo)

        Try
            Me.client.Connect()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        If Me.client.IsConnected = True Then
            MessageBox.Show("Connected")
        Else
            MessageBox.Show("Fail")
        End If

    End Sub


    ''' <summary>
    ''' Runs the contract, stockpile contract and vendor checks in turn. Each check shows at least
    ''' one modal message box before the next one starts.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Cursor = Cursors.WaitCursor

        checksyncContract()
        checksyncStockpileContract()
        checksyncVendor()
        Me.Cursor = Cursors.Default
        Label1.Text = "finish"
    End Sub

    ''' <summary>
    ''' Order matters here. The send methods read only SyririaDataSet tables, so each Fill must load
    ''' its table right before the send that walks it.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Cursor = Cursors.WaitCursor
        Try

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
        Transaction_timbanganTableAdapter.FillBysyncstatusNew(SyririaDataSet.transaction_timbangan)

        sendData()

        Transaction_loadingTableAdapter.FillBysync(SyririaDataSet.transaction_loading)
        sendDataloading()
        Transaction_timbangan_revTableAdapter.FillBysync(SyririaDataSet.transaction_timbangan_rev)
        sendDataRevised()
        ' Runs after all three send passes have finished, whatever happened to their individual
        ' rows.
        Transaction_timbanganTableAdapter.TransferTransactionTimbangan()
        Me.Cursor = Cursors.Default
        Label1.Text = "finish"
    End Sub

    ''' <summary>
    ''' Freight is checked before freight cost. Each check pauses on its own message box.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Cursor = Cursors.WaitCursor
        checksyncFreight()
        checksyncFreightCost()
        Me.Cursor = Cursors.Default
        Label1.Text = "finish"

    End Sub

    ''' <summary>
    ''' Checks labor and runs syncLabor when the maxima differ.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Me.Cursor = Cursors.WaitCursor
        checksyncLabor()
        Me.Cursor = Cursors.Default
        Label1.Text = "finish"


    End Sub

    ''' <summary>
    ''' Checks vehicle and runs syncVehicle when the maxima differ.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Cursor = Cursors.WaitCursor
        checksyncVehicle()

        Me.Cursor = Cursors.Default
        Label1.Text = "finish"

    End Sub

    ''' <summary>
    ''' Checks unloading cost and runs syncUnloadingCost when the maxima differ.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Cursor = Cursors.WaitCursor
        checksyncUnloadingCost()
        Me.Cursor = Cursors.Default
        Label1.Text = "finish"


    End Sub

    ''' <summary>
    ''' Vendor handling is checked before vendor handling cost. Each check runs its own sync when
    ''' its maxima differ.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Me.Cursor = Cursors.WaitCursor
        checksyncVendorHandling()


        checksyncVendorHandlingCost()

        Me.Cursor = Cursors.Default
        Label1.Text = "finish"

    End Sub

    ''' <summary>
    ''' Each teardown step has its own Try, so a failure in one step does not skip the others.
    ''' An example is portfw being Nothing after a failed connect.
    ''' </summary>
    Private Sub GetData_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            Me.portfw.Stop()
        Catch ex As Exception

        End Try

        ' Acts on whatever client the field holds at closing time, which is the one from
        ' Button1_Click if that handler ran.
        Try
            Me.client.Disconnect()
        Catch ex As Exception

        End Try

        Try
            Me.client.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Full master-data run: ten checksync calls, each followed by its sync when the ids differ,
    ''' then syncShipment and syncSales, which always query. Each check shows a message box, so the
    ''' run waits for the user at every step.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Me.Cursor = Cursors.WaitCursor

        checksyncContract()
        checksyncStockpileContract()
        checksyncVendor()
        checksyncFreight()
        checksyncFreightCost()
        checksyncLabor()
        checksyncVehicle()

        checksyncUnloadingCost()
        checksyncVendorHandling()
        checksyncVendorHandlingCost()
        syncShipment()
        syncSales()
        Me.Cursor = Cursors.Default
        Label1.Text = "finish"

    End Sub

    ''' <summary>
    ''' Shipments and sales are copied first, then the stockpile of every sale is rewritten through
    ''' ShipmentTableAdapter.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.Cursor = Cursors.WaitCursor
        syncShipment()
        syncSales()
        syncupdateSales()
        Me.Cursor = Cursors.Default
        Label1.Text = "finish"
    End Sub

    ''' <summary>
    ''' New headers are inserted before the status pass, so headers copied in this click are already
    ''' present when syncupdateMutasi runs.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Cursor = Cursors.WaitCursor
        syncMutasi()
        syncupdateMutasi()
        Me.Cursor = Cursors.Default
        Label1.Text = "finish"
    End Sub

    ''' <summary>
    ''' Runs only the surat tugas copy.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Me.Cursor = Cursors.WaitCursor
        syncSuratTugas()
        Me.Cursor = Cursors.Default
        Label1.Text = "finish"
    End Sub

    ''' <summary>
    ''' Runs only the mutasi status pass, with no header copy first.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Me.Cursor = Cursors.WaitCursor
        syncupdateMutasi()
        Me.Cursor = Cursors.Default
        Label1.Text = "finish"
    End Sub

    ''' <summary>
    ''' Runs the weighbridge part of Button1_Click_1 on its own: fill, send and transfer, without
    ''' the loading and revision passes.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs)
        Me.Cursor = Cursors.WaitCursor
        Try

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
        Transaction_timbanganTableAdapter.FillBysyncstatusNew(SyririaDataSet.transaction_timbangan)

        sendData()

        Transaction_timbanganTableAdapter.TransferTransactionTimbangan()
        Me.Cursor = Cursors.Default
        Label1.Text = "finish"
    End Sub

    ''' <summary>
    ''' Runs sendtes, which ends by stopping the port forward and disposing the SSH client.
    ''' </summary>
    Private Sub Button13_Click_1(sender As Object, e As EventArgs)
        sendtes()
    End Sub

    ''' <summary>
    ''' Same as Button13_Click_1: after this call the form has no tunnel.
    ''' </summary>
    Private Sub Button13_Click_2(sender As Object, e As EventArgs)
        sendtes()
    End Sub
End Class
