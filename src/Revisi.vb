' Files a revision request for one weighing transaction: the slip, its weights, driver, vehicle,
' vendor and PO contract. On load, the form opens an SSH session and forwards local port 3306 to
' the central database host. It then loads the transaction chosen in Home into the bound dataset.
' The user may pick a new vendor and PO and recalculate netto and shrink. Submitting checks that
' the slip has not already been revised or used by a transaction with notim_status 0, then writes
' a revision row with status 0. Either closing path stops the forwarded port and disposes the SSH
' client.
Imports MySql.Data.MySqlClient
Imports Renci.SshNet

Public Class Revisi

    Dim con As MySqlConnection
    Dim cmd As MySqlCommand
    Dim reader As MySqlDataReader
    Dim connectionInfo As Renci.SshNet.PasswordConnectionInfo
    Dim client As Renci.SshNet.SshClient
    Dim portfw As Renci.SshNet.ForwardedPortLocal
    Dim r As Integer
    '
    Public sshClient As SshClient
    Dim sshConnectionInfo As PasswordConnectionInfo
    '
    Dim laborId, unloadingCostId, vehicleId, vendorhandlingId, vendorHandlingCostId As Integer
    Dim vendorId As Integer
    Dim freightId, freightCostId, contractId, stockpileContractId, userId As Integer
    Dim surattugasId, shipmentId, salesId As Integer
    Dim ini As Integer = 0
    Public host As String = My.Settings.SshHost
    Public hostport As Integer = 8181
    Public userssh As String = My.Settings.RevisiSshUser
    Public passh As String = My.Settings.RevisiSshPassword
    '
    Dim sendw, brutow, taraw, nettow, shrinkw, cekslip As Integer
    ''' <summary>
    ''' Stays 0 until a vendor is picked through Button7, so the PO combo's handler skips its
    ''' contract lookup while the form is binding or clearing the combo.
    ''' </summary>
    Dim revtiket = 0


    Private Sub Revisi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Report reopens this same form for each request, so the vendor and PO picked for the last
        ' one are cleared.
        vendorId = 0
        stockpileContractId = 0

        ' The timeout bounds how long Connect can block the form's load; hostport is the SSH port,
        ' separate from the forwarded database port.
        connectionInfo = New PasswordConnectionInfo(host, hostport, userssh, passh) With {.Timeout = TimeSpan.FromSeconds(30)}
        client = New SshClient(connectionInfo)
        Try
            ' A failed connect exits before the dataset fill, so the form shows no transaction
            ' data.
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
            If portfw IsNot Nothing Then portfw.Stop()
            client.Disconnect()
            client.Dispose()
            Me.Hide()
        End If

        Me.Cursor = Cursors.Default

        ' The fill still runs when the client is not connected, since the Else branch only hides
        ' the form.
        TrxTableAdapter.FillBytransactionId(Me.SyririaDataSet.trx, Home.trxId)

    End Sub

    Private Sub calculate()
        ' Implicit Text-to-Integer conversion throws InvalidCastException on blank or non-numeric
        ' input, which Button1 catches. Example: send 10000, bruto 25000, tara 15500 gives netto
        ' 9500 and shrink 500; with send 9000 shrink is 0, so it is never negative.
        sendw = Send_weightTextBox.Text
        brutow = Bruto_weightTextBox.Text
        taraw = Tarra_weightTextBox.Text


        nettow = (brutow - taraw)
        Netto_weightTextBox.Text = nettow
        If sendw > nettow Then
            shrinkw = (sendw - nettow)

        Else
            shrinkw = 0
        End If
        ShrinkTextBox.Text = (shrinkw)


    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Checking the box clears the PO, and Integer Nothing makes stockpileContractId 0.
        If CheckBox1.CheckState = CheckState.Checked Then
            Po_noComboBox.Enabled = False
            Po_noComboBox.SelectedIndex = -1
            stockpileContractId = Nothing
            Contract_noTextBox.Text = ""
        Else
            Po_noComboBox.Enabled = True
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        revtiket = 1
        Dim gw As New VendorData
        gw.stockpileId = CInt(Stockpile_idLabel1.Text)
        gw.ShowDialog(Me)

        If gw.DialogResult = Windows.Forms.DialogResult.OK Then
            Try
                Vendor_nameTextBox.Text = gw.VendorDataGridView.CurrentRow.Cells(1).Value.ToString
                vendorId = gw.VendorDataGridView.CurrentRow.Cells(0).Value

                Try
                    Po_noComboBox.DataSource = TrxStockpileContractBindingSource
                    Po_noComboBox.DisplayMember = "po_no"
                    Po_noComboBox.ValueMember = "stockpile_contract_id"

                    TrxStockpileContractTableAdapter.FillBytrx(Me.SyririaDataSet.trxStockpileContract, Stockpile_idLabel1.Text, vendorId)
                    Po_noComboBox.SelectedIndex = -1

                Catch ex As Exception
                    MessageBox.Show(ex.Message)

                End Try

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        End If
    End Sub

    Private Sub Po_noComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Po_noComboBox.SelectedIndexChanged

        Dim data As String
        Try
            ' And evaluates both sides, but the query runs only when an item is selected and a
            ' vendor has been chosen.
            If Po_noComboBox.SelectedIndex <> -1 And revtiket = 1 Then
                con = New MySqlConnection
                con.ConnectionString = Login.connection2
                con.Open()
                data = "SELECT con.contract_no, con.contract_type FROM stockpile_contract sc INNER JOIN contract con ON con.contract_id = sc.contract_id left join `transaction_timbangan` t on t.`stockpile_contract_id` = sc.`stockpile_contract_id` WHERE sc.stockpile_contract_id = @stockpile_contract_id"

                cmd = New MySqlCommand(data, con)
                cmd.Parameters.AddWithValue("@stockpile_contract_id", Po_noComboBox.SelectedValue)
                reader = cmd.ExecuteReader()
                ' When the left join yields several rows, the text box keeps the last row's
                ' contract number.
                While reader.Read()
                    Contract_noTextBox.Text = CType(reader(0), String)
                End While
                con.Close()
            End If
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            If con IsNot Nothing Then con.Dispose()
        End Try

        ' Runs even with no selection, when SelectedValue is Nothing and converts to 0.
        stockpileContractId = Po_noComboBox.SelectedValue
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            calculate()
        Catch ex As InvalidCastException
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' A nonzero count means a revision already exists for this slip; vbEmpty is 0, so the
        ' check reads as "not zero".
        cekslip = TrxTableAdapter.ScalarQuerycekRevisiSlip(SlipLabel1.Text)

        If Not cekslip = vbEmpty Then
            MessageBox.Show("Slip sudah pernah di revisi")
        Else


            con = New MySqlConnection
            con.ConnectionString = Login.connection
            Dim data As String
            Try
                con.Open()
                ' Counts transactions with notim_status 0 whose t_timbangan is a weighing with
                ' this slip; any match blocks the revision.
                data = "select coalesce(count(1),0) as cnt from transaction where notim_status = 0 and `t_timbangan` in (select transaction_id from transaction_timbangan where slip = @slip)"
                cmd = New MySqlCommand(data, con)
                cmd.Parameters.AddWithValue("@slip", SlipLabel1.Text)
                reader = cmd.ExecuteReader()
                While reader.Read()
                    cekslip = CType(reader(0), Integer)
                End While
            Catch ex As MySqlException
                MessageBox.Show(ex.Message)
                ' Exit Sub inside Try still runs Finally, so the connection is closed before
                ' leaving.
                Exit Sub
            Finally
                con.Close()
                con.Dispose()
            End Try

            If Not cekslip = vbEmpty Then
                MessageBox.Show("Slip sudah dipakai notim, harap contact HO untuk retur")
                Exit Sub
            Else

                Dim data2 As String

                Try
                    Dim vendorIdnew, stockpileContractIdnew As String

                    ' The string is converted to Boolean, so "0" (no vendor picked in this
                    ' session) is False and the vendor and contract fall back to Label2 and
                    ' Label3.
                    If vendorId.ToString Then
                        vendorIdnew = vendorId.ToString
                        stockpileContractIdnew = stockpileContractId
                    Else
                        vendorIdnew = Label2.Text
                        stockpileContractIdnew = Label3.Text
                    End If

                    ' Recalculating here makes the inserted weights match the text boxes even if
                    ' Button1 was never pressed; bad input lands in the InvalidCastException
                    ' handler and stops the submit.
                    calculate()
                    con = New MySqlConnection
                    con.ConnectionString = Login.connection
                    con.Open()


                    ' Status is fixed at 0 for a new request; entry_date is formatted as a MySQL
                    ' DATETIME string.
                    data2 = "INSERT INTO `transaction_timbangan_rev` (`send_weight`,`bruto_weight`,`tara_weight`,`netto_weight`, `shrink`,`driver`,`status`,`entry_by`,`vehicle_no`, `entry_date`,`note`,`slip`,`vendor_id`,`stockpile_contract_id`,`pecah_slip`) VALUES (@send_weight, @bruto_weight, @tara_weight, @netto_weight, @shrink, @driver, 0, @entry_by, @vehicle_no, @entry_date, @note, @slip, @vendor_id, @stockpile_contract_id, @pecah_slip) "

                    cmd = New MySqlCommand(data2, con)
                    cmd.Parameters.AddWithValue("@send_weight", sendw)
                    cmd.Parameters.AddWithValue("@bruto_weight", brutow)
                    cmd.Parameters.AddWithValue("@tara_weight", taraw)
                    cmd.Parameters.AddWithValue("@netto_weight", nettow)
                    cmd.Parameters.AddWithValue("@shrink", shrinkw)
                    cmd.Parameters.AddWithValue("@driver", DriverTextBox.Text)
                    cmd.Parameters.AddWithValue("@entry_by", Login.userId)
                    cmd.Parameters.AddWithValue("@vehicle_no", Vehicle_noTextBox.Text)
                    cmd.Parameters.AddWithValue("@entry_date", DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"))
                    cmd.Parameters.AddWithValue("@note", TextBox1.Text)
                    cmd.Parameters.AddWithValue("@slip", SlipLabel1.Text)
                    cmd.Parameters.AddWithValue("@vendor_id", vendorIdnew)
                    cmd.Parameters.AddWithValue("@stockpile_contract_id", stockpileContractIdnew)
                    ' CheckState as Integer gives 0 for Unchecked, 1 for Checked and 2 for
                    ' Indeterminate.
                    cmd.Parameters.AddWithValue("@pecah_slip", CInt(CheckBox4.CheckState))
                    reader = cmd.ExecuteReader()
                    TrxTableAdapter.InsertQuerytransactionrev(sendw, brutow, taraw, nettow, shrinkw, DriverTextBox.Text, "0", Login.userId, DateTime.Now, TextBox1.Text, SlipLabel1.Text, vendorIdnew, stockpileContractIdnew, CheckBox4.CheckState)

                    MessageBox.Show("Pengajuan revisi terkirim")

                Catch ex As MySqlException
                    MessageBox.Show(ex.Message)
                Catch ex As InvalidCastException
                    MessageBox.Show(ex.Message)
                    ' On a cast error the dialog stays open so the values can be corrected; on a
                    ' MySqlException the code still goes on to close the dialog.
                    Exit Sub
                Finally
                    con.Close()


                End Try
                con.Dispose()
                ' Closes the dialog as Cancel does, so FormClosing tears the tunnel down.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Each teardown step has its own Try, so a failure in one step, or a port or client that
        ' was never created, does not skip the steps after it.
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

        ' Setting DialogResult closes the modal form, which raises FormClosing and repeats the
        ' teardown; the repeated calls on already stopped or disposed objects end in the empty
        ' handlers.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub


    Private Sub Revisi_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Runs for every close path, including Button3's OK and the window's close box, so the
        ' local port 3306 is released before Report reopens the form.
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


End Class
