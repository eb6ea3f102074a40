' Looks up a surat tugas record in MySQL and fills the weighing form from it, and shuts down the
' scale's serial port and SSH tunnel when the form closes. Button8_Click keeps the last eight
' characters of the entered number and stops if TrxTableAdapter already counts that number.
' Otherwise it queries through an SSH-forwarded local port when HaveInternetConnection is true, or
' directly through Login.connection2 when it is not. Button8_Click_1 runs the query through
' Login.connection3 and branches on contract_type. It closes the serial port before the lookup and
' reopens it afterwards. The handlers share class fields such as con, cmd, reader, client, portfw,
' noSuratTugas, stockpileId, vendorId and stockpileContractId, so whichever ran last decides their
' values.
Imports System.IO.Ports
Imports MySql.Data.MySqlClient
Imports System.Runtime.InteropServices
Imports Renci.SshNet

Partial Public Class Timbang
    Inherits System.Windows.Forms.Form

    Private Sub Button8_Click(sender As Object, e As EventArgs)
        ' Only the trailing eight characters become the key. For example, "ABCD-00001234" (13
        ' characters) gives Substring(5), which is "00001234", while a 6-character entry is used
        ' unchanged. This key feeds both the duplicate check and the counter clause of the query.
        If No_surattugasTextBox.Text.Length > 8 Then
            noSuratTugas = No_surattugasTextBox.Text.Substring(No_surattugasTextBox.Text.Length - 8)
        Else
            noSuratTugas = No_surattugasTextBox.Text
        End If

        ' A positive count stops the handler before useSuratTugas is set and before any connection
        ' or tunnel is opened.
        cekst = CInt(TrxTableAdapter.ScalarQuerycekSuratTugas(noSuratTugas))

        If cekst > 0 Then
            MessageBox.Show("Surat Tugas has been used")

            Exit Sub
        End If

        ' Set before the lookup runs, so it stays True even if the query fails or matches no row.
        useSuratTugas = True
        ' With internet, the query goes through an SSH tunnel using Login.connection. Without it,
        ' the same query runs against Login.connection2 with no tunnel.
        If HaveInternetConnection() Then
            connectionInfo = New PasswordConnectionInfo(GetData.host, GetData.hostport, GetData.userssh, GetData.passh)
            ' Bounds the SSH connect attempt to 30 seconds.
            connectionInfo.Timeout = TimeSpan.FromSeconds(30)
            client = New SshClient(connectionInfo)
            client.Connect()
            ' When IsConnected is False, no query runs and no message is shown.
            If (client.IsConnected) Then
                portfw = New ForwardedPortLocal("127.0.0.1", 3306, "127.0.0.1", 3306)
                client.AddForwardedPort(portfw)
                portfw.Start()

                ' A new connection object is made for each lookup, replacing the shared con field.
                con = New MySqlConnection
                con.ConnectionString = Login.connection
                Try
                    con.Open()

                    Dim qry As String
                    qry = "SELECT  st.`stockpile_contract_id`," _
                            & " c.`po_no`," _
                            & " c.`contract_no`," _
                            & " st.`no_surattugas`," _
                            & " st.vehicle_no ," _
                            & "st.supir , " _
                            & " ROUND(st.`send_weight`,0) AS send_weight," _
                            & " v.`vendor_id`," _
                            & " v.`vendor_name`," _
                            & " s.stockpile_name," _
                            & "s.stockpile_id, " _
                            & " day(from_unixtime(kirim_entry_date/1000)) as day, " _
                            & " month(from_unixtime(kirim_entry_date/1000)) as mo, " _
                            & " year(from_unixtime(kirim_entry_date/1000)) as year" _
                            & " FROM  surattugas st" _
                            & " LEFT JOIN stockpile_contract sc ON sc.`stockpile_contract_id` = st.`stockpile_contract_id`" _
                            & " LEFT JOIN contract c ON c.`contract_id` = sc.`contract_id`" _
                            & " LEFT JOIN vendor v ON v.`vendor_id` = c.`vendor_id`" _
                            & " LEFT JOIN stockpile s ON s.`stockpile_id` = sc.`stockpile_id`" _
                            & " WHERE st.counter = @noSuratTugas AND st.`status_srtgs`=0 "

                    cmd = New MySqlCommand(qry, con)
                    ' The letter number is bound as a parameter rather than concatenated into the
                    ' SQL text.
                    cmd.Parameters.AddWithValue("@noSuratTugas", noSuratTugas)
                    reader = cmd.ExecuteReader
                    ' Cleared before the loop so a PO from an earlier selection is not left
                    ' showing.
                    Po_noComboBox.SelectedIndex = -1
                    ' Each row overwrites the same fields and controls, so with several matches
                    ' the last row wins. With no match, the earlier values stay, apart from the
                    ' resets after the loop.
                    While reader.Read
                        stockpileContractId = CInt(reader.Item(0))
                        stockpileId = CInt(reader.Item("stockpile_id"))
                        Stockpile_nameComboBox.SelectedValue = reader.Item("stockpile_id")
                        vendorId = CInt(reader.Item("vendor_id"))
                        Vendor_nameTextBox.Text = reader.Item("vendor_name")
                        vendorId = CInt(reader.Item("vendor_id"))
                        Po_noComboBox.SelectedText = reader.Item("po_no")
                        Po_noComboBox.SelectedValue = reader.Item(0)
                        Contract_noTextBox.Text = reader.Item(2)
                        Vehicle_noTextBox.Text = reader.Item("vehicle_no")
                        DriverTextBox.Text = reader.Item("supir")
                        Send_weightTextBox.Text = reader.Item("send_weight")
                        ' The SQL divides kirim_entry_date by 1000 before from_unixtime, so the
                        ' column holds milliseconds since the Unix epoch. Day, month and year
                        ' arrive as separate columns and are rebuilt here as a Date at midnight.
                        Loading_dateDateTimePicker.Value = New Date(reader.Item("year"), reader.Item("mo"), reader.Item("day"))
                        ' Both cost tables are refilled for this row's stockpile and vendor. The
                        ' two combo boxes are then rebound so freight and handling choices match
                        ' the letter.
                        Trxvendor_handlingTableAdapter.FillBytrx(Me.SyririaDataSet.trxvendor_handling, reader.Item("stockpile_id"), reader.Item("vendor_id"))
                        TrxsupplierfreightTableAdapter.FillBytrx(Me.SyririaDataSet.trxsupplierfreight, reader.Item("stockpile_id"), reader.Item("vendor_id"))

                        Freight_codeComboBox.DataSource = TrxsupplierfreightBindingSource
                        Vendor_handling_codeComboBox.DataSource = Trxvendor_handlingBindingSource
                        Freight_codeComboBox.DisplayMember = "freight_code"
                        Freight_codeComboBox.ValueMember = "freight_cost_id"

                        Vendor_handling_codeComboBox.DisplayMember = "vendor_handling_code"
                        Vendor_handling_codeComboBox.ValueMember = "handling_cost_id"


                    End While
                    ' Runs whether or not a row was read. It locks the stockpile, PO, CheckBox1
                    ' and Button7 controls and zeroes the three weights for a new weighing.
                    Vehicle_nameComboBox.SelectedIndex = -1
                    Stockpile_nameComboBox.Enabled = False
                    Po_noComboBox.Enabled = False
                    CheckBox1.Enabled = False
                    Button7.Enabled = False

                    Bruto_weightTextBox.Text = "0"
                    Tarra_weightTextBox.Text = "0"
                    Netto_weightTextBox.Text = "0"
                    con.Close()

                Catch ex As MySqlException
                    ' Only MySqlException is reported here. Any other exception, such as an
                    ' invalid cast when a LEFT JOIN yields a NULL id, leaves the handler after the
                    ' Finally block has run.
                    MessageBox.Show(ex.Message)
                Finally
                    ' The tunnel is torn down after each lookup, also when it fails, and the next
                    ' lookup builds a new one.
                    con.Dispose()
                    portfw.Stop()
                    client.Disconnect()
                End Try


            End If
        Else
            ' Offline path: the same query and the same form filling, with no SSH client or
            ' forwarded port involved.
            con = New MySqlConnection
            con.ConnectionString = Login.connection2
            Try
                con.Open()

                Dim qry As String
                qry = "SELECT  st.`stockpile_contract_id`," _
                        & " c.`po_no`," _
                        & " c.`contract_no`," _
                        & " st.`no_surattugas`," _
                        & " st.vehicle_no ," _
                        & "st.supir , " _
                        & " ROUND(st.`send_weight`,0) AS send_weight," _
                        & " v.`vendor_id`," _
                        & " v.`vendor_name`," _
                        & " s.stockpile_name," _
                        & "s.stockpile_id, " _
                        & " day(from_unixtime(kirim_entry_date/1000)) as day, " _
                        & " month(from_unixtime(kirim_entry_date/1000)) as mo, " _
                        & " year(from_unixtime(kirim_entry_date/1000)) as year" _
                        & " FROM  surattugas st" _
                        & " LEFT JOIN stockpile_contract sc ON sc.`stockpile_contract_id` = st.`stockpile_contract_id`" _
                        & " LEFT JOIN contract c ON c.`contract_id` = sc.`contract_id`" _
                        & " LEFT JOIN vendor v ON v.`vendor_id` = c.`vendor_id`" _
                        & " LEFT JOIN stockpile s ON s.`stockpile_id` = sc.`stockpile_id`" _
                        & " WHERE st.counter = @noSuratTugas AND st.`status_srtgs`=0 "

                cmd = New MySqlCommand(qry, con)
                cmd.Parameters.AddWithValue("@noSuratTugas", noSuratTugas)
                reader = cmd.ExecuteReader
                Po_noComboBox.SelectedIndex = -1
                While reader.Read
                    stockpileContractId = CInt(reader.Item(0))
                    stockpileId = CInt(reader.Item("stockpile_id"))
                    Stockpile_nameComboBox.SelectedValue = reader.Item("stockpile_id")
                    vendorId = CInt(reader.Item("vendor_id"))
                    Vendor_nameTextBox.Text = reader.Item("vendor_name")
                    vendorId = CInt(reader.Item("vendor_id"))
                    Po_noComboBox.SelectedText = reader.Item("po_no")
                    Po_noComboBox.SelectedValue = reader.Item(0)
                    Contract_noTextBox.Text = reader.Item(2)
                    Vehicle_noTextBox.Text = reader.Item("vehicle_no")
                    DriverTextBox.Text = reader.Item("supir")
                    Send_weightTextBox.Text = reader.Item("send_weight")
                    Loading_dateDateTimePicker.Value = New Date(reader.Item("year"), reader.Item("mo"), reader.Item("day"))
                    Trxvendor_handlingTableAdapter.FillBytrx(Me.SyririaDataSet.trxvendor_handling, reader.Item("stockpile_id"), reader.Item("vendor_id"))
                    TrxsupplierfreightTableAdapter.FillBytrx(Me.SyririaDataSet.trxsupplierfreight, reader.Item("stockpile_id"), reader.Item("vendor_id"))

                    Freight_codeComboBox.DataSource = TrxsupplierfreightBindingSource
                    Vendor_handling_codeComboBox.DataSource = Trxvendor_handlingBindingSource
                    Freight_codeComboBox.DisplayMember = "freight_code"
                    Freight_codeComboBox.ValueMember = "freight_cost_id"

                    Vendor_handling_codeComboBox.DisplayMember = "vendor_handling_code"
                    Vendor_handling_codeComboBox.ValueMember = "handling_cost_id"


                End While
                ' Same locking and weight reset as the tunneled path.
                Vehicle_nameComboBox.SelectedIndex = -1
                Stockpile_nameComboBox.Enabled = False
                Po_noComboBox.Enabled = False
                CheckBox1.Enabled = False
                Button7.Enabled = False

                Bruto_weightTextBox.Text = "0"
                Tarra_weightTextBox.Text = "0"
                Netto_weightTextBox.Text = "0"
                con.Close()



            Catch ex As MySqlException
                MessageBox.Show(ex.Message)
            Finally
                ' Only the connection needs disposing here, since this path never starts a tunnel.
                con.Dispose()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Releases resources in order when the form closes: the scale's serial port first, then the
    ''' forwarded port, then the SSH client.
    ''' </summary>
    Private Sub Timbang_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If SerialPort1.IsOpen Then
            SerialPortClose_timbangan()
        End If
        Try
            ' portfw stays Nothing until a tunneled lookup has run, so this check can throw. The
            ' empty Catch absorbs that, and any Stop error, so closing continues to the SSH step.
            If portfw.IsStarted Then
                portfw.Stop()
            End If
        Catch ex As Exception

        End Try

        Try
            ' Guarded the same way, since client is also Nothing until a tunneled lookup has
            ' created it.
            If client.IsConnected Then
                client.Disconnect()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' When CheckBox3 is checked, the mutasi choice is cleared and mutasiId becomes 0.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged

        If CheckBox3.CheckState = CheckState.Checked Then
            mutasiComboBox1.Enabled = False
            mutasiComboBox1.SelectedIndex = -1
            mutasiId = 0
        Else
            ' Unchecking only re-enables the combo box. It does not restore the cleared selection
            ' or mutasiId.
            mutasiComboBox1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Reads the noSuratTugas field as already set; in this file only Button8_Click assigns it.
    ''' Queries Login.connection3 directly, with no tunnel, and pauses the scale's serial port while
    ''' the lookup runs.
    ''' </summary>
    Private Sub Button8_Click_1(sender As Object, e As EventArgs)
        ' The port is closed before the database work and reopened at the end of the handler.
        If SerialPort1.IsOpen Then
            SerialPortClose_timbangan()
        End If
        ' Without internet nothing is queried or reset, but the serial port is still reopened and
        ' the freight value set below.
        If HaveInternetConnection() Then
            con = New MySqlConnection
            con.ConnectionString = Login.connection3
            Try
                con.Open()

                Dim qry As String
                ' Same query as Button8_Click, with c.contract_type added so the loop can choose
                ' its branch.
                qry = "SELECT  st.`stockpile_contract_id`," _
                        & " c.`po_no`," _
                        & " c.`contract_no`," _
                        & " st.`no_surattugas`," _
                        & "c.`contract_type`," _
                        & " st.vehicle_no ," _
                        & "st.supir , " _
                        & " ROUND(st.`send_weight`,0) AS send_weight," _
                        & " v.`vendor_id`," _
                        & " v.`vendor_name`," _
                        & " s.stockpile_name," _
                        & "s.stockpile_id, " _
                        & " day(from_unixtime(kirim_entry_date/1000)) as day, " _
                        & " month(from_unixtime(kirim_entry_date/1000)) as mo, " _
                        & " year(from_unixtime(kirim_entry_date/1000)) as year" _
                        & " FROM  surattugas st" _
                        & " LEFT JOIN stockpile_contract sc ON sc.`stockpile_contract_id` = st.`stockpile_contract_id`" _
                        & " LEFT JOIN contract c ON c.`contract_id` = sc.`contract_id`" _
                        & " LEFT JOIN vendor v ON v.`vendor_id` = c.`vendor_id`" _
                        & " LEFT JOIN stockpile s ON s.`stockpile_id` = sc.`stockpile_id`" _
                        & " WHERE st.counter = @noSuratTugas AND st.`status_srtgs`=0 "

                cmd = New MySqlCommand(qry, con)
                cmd.Parameters.AddWithValue("@noSuratTugas", noSuratTugas)
                reader = cmd.ExecuteReader
                Po_noComboBox.SelectedIndex = -1
                ' Counts rows read so an empty result can be reported once the reader is done.
                Dim rowCount As Integer = 0
                While reader.Read
                    rowCount += 1
                    ' Only the exact value "C" takes this branch. There, no PO or contract is
                    ' used: stockpileContractId is forced to 0 and the PO box is cleared and
                    ' disabled, while stockpile, vendor, vehicle, weight, date and cost lists are
                    ' still filled from the row.
                    If reader.Item("contract_type") = "C" Then
                        contractType = "C"
                        Po_noComboBox.Enabled = False
                        Po_noComboBox.SelectedIndex = -1
                        stockpileContractId = 0
                        Contract_noTextBox.Text = ""
                        stockpileId = CInt(reader.Item("stockpile_id"))
                        Stockpile_nameComboBox.SelectedValue = reader.Item("stockpile_id")
                        vendorId = CInt(reader.Item("vendor_id"))
                        Vendor_nameTextBox.Text = reader.Item("vendor_name")
                        vendorId = CInt(reader.Item("vendor_id"))
                        Vehicle_noTextBox.Text = reader.Item("vehicle_no")
                        DriverTextBox.Text = reader.Item("supir")
                        Send_weightTextBox.Text = reader.Item("send_weight")
                        Loading_dateDateTimePicker.Value = New Date(reader.Item("year"), reader.Item("mo"), reader.Item("day"))
                        Trxvendor_handlingTableAdapter.FillBytrx(Me.SyririaDataSet.trxvendor_handling, reader.Item("stockpile_id"), reader.Item("vendor_id"))
                        TrxsupplierfreightTableAdapter.FillBytrx(Me.SyririaDataSet.trxsupplierfreight, reader.Item("stockpile_id"), reader.Item("vendor_id"))

                        Freight_codeComboBox.DataSource = TrxsupplierfreightBindingSource
                        Vendor_handling_codeComboBox.DataSource = Trxvendor_handlingBindingSource
                        Freight_codeComboBox.DisplayMember = "freight_code"
                        Freight_codeComboBox.ValueMember = "freight_cost_id"

                        Vendor_handling_codeComboBox.DisplayMember = "vendor_handling_code"
                        Vendor_handling_codeComboBox.ValueMember = "handling_cost_id"
                    Else
                        ' Every type other than "C" is recorded as "P" and fills the PO, contract
                        ' and stockpileContractId from the row, as Button8_Click does.
                        contractType = "P"
                        stockpileContractId = CInt(reader.Item(0))
                        stockpileId = CInt(reader.Item("stockpile_id"))
                        Stockpile_nameComboBox.SelectedValue = reader.Item("stockpile_id")
                        vendorId = CInt(reader.Item("vendor_id"))
                        Vendor_nameTextBox.Text = reader.Item("vendor_name")
                        vendorId = CInt(reader.Item("vendor_id"))
                        Po_noComboBox.SelectedText = reader.Item("po_no")
                        Po_noComboBox.SelectedValue = reader.Item(0)
                        Contract_noTextBox.Text = reader.Item(2)
                        Vehicle_noTextBox.Text = reader.Item("vehicle_no")
                        DriverTextBox.Text = reader.Item("supir")
                        Send_weightTextBox.Text = reader.Item("send_weight")
                        Loading_dateDateTimePicker.Value = New Date(reader.Item("year"), reader.Item("mo"), reader.Item("day"))
                        Trxvendor_handlingTableAdapter.FillBytrx(Me.SyririaDataSet.trxvendor_handling, reader.Item("stockpile_id"), reader.Item("vendor_id"))
                        TrxsupplierfreightTableAdapter.FillBytrx(Me.SyririaDataSet.trxsupplierfreight, reader.Item("stockpile_id"), reader.Item("vendor_id"))

                        Freight_codeComboBox.DataSource = TrxsupplierfreightBindingSource
                        Vendor_handling_codeComboBox.DataSource = Trxvendor_handlingBindingSource
                        Freight_codeComboBox.DisplayMember = "freight_code"
                        Freight_codeComboBox.ValueMember = "freight_cost_id"

                        Vendor_handling_codeComboBox.DisplayMember = "vendor_handling_code"
                        Vendor_handling_codeComboBox.ValueMember = "handling_cost_id"
                    End If

                End While
                ' Applied after either branch, so Po_noComboBox ends up disabled for "C" and "P"
                ' alike.
                Vehicle_nameComboBox.SelectedIndex = -1
                Stockpile_nameComboBox.Enabled = False
                Po_noComboBox.Enabled = False
                CheckBox1.Enabled = False
                Button7.Enabled = False

                Bruto_weightTextBox.Text = "0"
                Tarra_weightTextBox.Text = "0"
                Netto_weightTextBox.Text = "0"
                con.Close()
                ' The transaction-in time is taken from the local clock at the moment of lookup.
                Transaction_inDateTimePicker.Value = Date.Now
                ' When the number matched nothing, or only rows whose status_srtgs is not 0, the
                ' user is told and resetform runs after the weights were already zeroed.
                If rowCount = 0 Then
                    MessageBox.Show("Cannot find Surat Tugas/Rejected")
                    resetform()
                End If
            Catch ex As MySqlException
                MessageBox.Show(ex.Message)
            Finally
                con.Dispose()
            End Try
        End If


        ' Reopens the scale port whether or not the lookup ran. Open failures are swallowed so the
        ' handler still reaches the freight selection.
        If Not SerialPort1.IsOpen Then
            Try
                SerialPortOpen_timbangan()
            Catch ex As Exception

            End Try

        End If
        ' Runs on every path, including the offline one where the freight combo box was not
        ' rebound in this call.
        Freight_codeComboBox.SelectedValue = 3

    End Sub

End Class
