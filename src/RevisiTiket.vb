' Opens an SSH session on load and forwards local port 3306 to the central database host, then
' fills the dataset with the weighing transaction whose id Home.trxId holds. The user edits the
' weights, and calculate derives netto and shrink from them. Submitting first rejects a slip that
' already has a revision or is used by a transaction with notim_status 0. It then records a
' revision request with status 0 for that slip. Cancelling or closing the form stops the forward
' and releases the SSH client; a vendor picker reloads the PO list for the chosen vendor.
Imports MySql.Data.MySqlClient
Imports MySql.Data.Types
Imports System.Net.Mail
Imports Renci.SshNet


Public Class RevisiTiket

    Dim con As MySqlConnection
    Dim cmd As MySqlCommand
    Dim reader As MySqlDataReader
    Dim connectionInfo As PasswordConnectionInfo
    ''' <summary>
    ''' The client and portfw fields are created in Load and torn down by both Button4 and
    ''' FormClosing, so both handlers reach the same tunnel.
    ''' </summary>
    Dim client As SshClient
    Dim portfw As ForwardedPortLocal
    Dim r As Integer
    Public sshClient As SshClient
    Dim sshConnectionInfo As PasswordConnectionInfo
    'master data


    Dim laborId As Integer
    Dim unloadingCostId As Integer
    Dim vehicleId As Integer
    Dim vendorhandlingId As Integer
    Dim vendorHandlingCostId As Integer
    Dim vendorId As Integer
    Dim freightId As Integer
    Dim freightCostId As Integer
    Dim contractId As Integer
    Dim stockpileContractId As Integer
    Dim userId As Integer
    Dim surattugasId As Integer
    Dim shipmentId As Integer
    Dim salesId As Integer

    'Checking DO/DP
    Dim ini As Integer = 0
    Public host As String = My.Settings.SshHost
    ''' <summary>
    ''' SSH port used with the host, user and password from settings when Load builds the connection
    ''' info.
    ''' </summary>
    Public hostport As Integer = 8181
    Public userssh As String = My.Settings.RevisiTiketSshUser
    Public passh As String = My.Settings.RevisiTiketSshPassword
    'end checking


    'data untuk revisi
    Dim sendw As Integer
    ''' <summary>
    ''' Filled only by calculate; Button3 writes these values into the revision row, so calculate
    ''' must run before they are read.
    ''' </summary>
    Dim brutow As Integer
    Dim taraw As Integer
    Dim nettow As Integer
    Dim shrinkw As Integer
    Dim cekslip As Integer

    ''' <summary>
    ''' Netto is bruto minus tara, and shrink is send minus netto only when send is larger,
    ''' otherwise 0. For example, send 10000, bruto 15000 and tara 5200 give netto 9800 and shrink
    ''' 200, while a netto of 10100 gives shrink 0. Non-numeric box text makes the Integer
    ''' conversion throw InvalidCastException, which both callers catch.
    ''' </summary>
    Private Sub calculate()
        sendw = Send_weightTextBox.Text
        brutow = Bruto_weightTextBox.Text
        taraw = Tarra_weightTextBox.Text
        nettow = brutow - taraw
        Netto_weightTextBox.Text = nettow

        If sendw > nettow Then
            shrinkw = sendw - nettow
        Else
            shrinkw = 0

        End If

        ShrinkTextBox.Text = shrinkw
    End Sub

    Private Sub RevisiTiket_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        connectionInfo = New PasswordConnectionInfo(host, hostport, userssh, passh)
        ' Limits how long Connect waits before throwing; the catch then reports the error and
        ' skips the forward and the data fill.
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
            ' On this branch portfw is still Nothing, so the check guards against calling Stop on
            ' it.
            If portfw IsNot Nothing Then portfw.Stop()
            client.Disconnect()
            client.Dispose()
            Me.Hide()
        End If
        Me.Cursor = Cursors.Default
        Me.Transaction_timbanganTableAdapter.FillByID(Me.SyririaDataSet.transaction_timbangan, Home.trxId)

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Try
            ' Each teardown step has its own Try so that one failure, such as portfw being Nothing
            ' after a failed connect, does not skip the next step. Setting DialogResult closes the
            ' form, and FormClosing then repeats the same steps.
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
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Counts earlier revisions for this slip through the table adapter; any nonzero count
        ' stops the submit.
        cekslip = Transaction_timbanganTableAdapter.ScalarQueryceksliprevisi(SlipTextBox.Text)
        If cekslip <> 0 Then
            MessageBox.Show("Slip sudah pernah di revisi")
            Exit Sub
        End If

        con = New MySqlConnection
        con.ConnectionString = Login.connection
        Dim strsql As String

        Try
            con.Open()
            ' Counts transactions with notim_status 0 that point, through t_timbangan, to a
            ' weighing record carrying this slip.
            strsql = "select coalesce(count(1),0) as cnt from transaction where notim_status = 0 and `t_timbangan` in (select transaction_id from transaction_timbangan where slip = @slip)"
            cmd = New MySqlCommand(strsql, con)
            cmd.Parameters.AddWithValue("@slip", SlipTextBox.Text)
            reader = cmd.ExecuteReader()

            While reader.Read
                ' The query returns a single row, so this loop keeps its one count.
                cekslip = reader(0)
            End While
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
            Exit Sub
        Finally
            con.Close()
            con.Dispose()
        End Try

        If cekslip <> 0 Then
            MessageBox.Show("Slip sudah dipakai notim, harap contact HO untuk retur")
            Exit Sub
        End If

        Try
            ' Recalculating first means the saved netto and shrink always follow the current send,
            ' bruto and tara boxes.
            calculate()
            con = New MySqlConnection
            con.ConnectionString = Login.connection
            con.Open()
            ' The status column is written as 0 and entry_date as local time in yyyy-MM-dd
            ' HH:mm:ss.
            strsql = "INSERT INTO `transaction_timbangan_rev` (`send_weight`,`bruto_weight`,`tara_weight`,`netto_weight`, `shrink`,`driver`,`status`,`entry_by`, `entry_date`,`note`,`slip`) VALUES (" & sendw & ", " & brutow & "," & taraw & ", " & nettow & ", " & shrinkw & ", @driver, 0, @entry_by, '" & System.DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & "', @note, @slip) "
            cmd = New MySqlCommand(strsql, con)
            cmd.Parameters.AddWithValue("@driver", DriverTextBox.Text)
            cmd.Parameters.AddWithValue("@entry_by", Login.userId)
            cmd.Parameters.AddWithValue("@note", TextBox1.Text)
            cmd.Parameters.AddWithValue("@slip", SlipTextBox.Text)
            ' Insert query '' ganti '0' dlu biar gampang
            reader = cmd.ExecuteReader()

            ' Writes the same values, again with status "0", through the table adapter's
            ' InsertQueryrevisi.
            Transaction_timbanganTableAdapter.InsertQueryrevisi(sendw, brutow, taraw, nettow, shrinkw, DriverTextBox.Text, "0", Login.userId, Date.Now, TextBox1.Text, SlipTextBox.Text)
            MessageBox.Show("Pengajuan revisi terkirim")
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Catch ex As InvalidCastException
            MessageBox.Show(ex.Message)
            Exit Sub
        Finally
            con.Close()
        End Try
        con.Dispose()
        ' This line runs after a MySqlException as well, because only the InvalidCastException
        ' handler exits early.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Recomputes netto and shrink for display without saving anything.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            calculate()
        Catch ex As InvalidCastException
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub RevisiTiket_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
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

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Dim formData = New VendorData
        ' The picker lists vendors for this form's stockpile; on OK, cell 1 of the current row
        ' holds the vendor name and cell 0 holds the id.
        formData.stockpileId = Stockpile_idLabel1.Text
        formData.ShowDialog(Me)
        If formData.DialogResult = Windows.Forms.DialogResult.OK Then
            Try
                Vendor_nameTextBox.Text = formData.VendorDataGridView.CurrentRow.Cells(1).Value.ToString
                vendorId = formData.VendorDataGridView.CurrentRow.Cells(0).Value
                Try

                    Po_noComboBox.DataSource = TrxStockpileContractBindingSource
                    Po_noComboBox.DisplayMember = "po_no"
                    Po_noComboBox.ValueMember = "stockpile_contract_id"
                    ' The combo is bound before the fill, and the PO list is limited to this
                    ' stockpile and vendor. Setting SelectedIndex to -1 afterwards leaves no PO
                    ' preselected.
                    Me.TrxStockpileContractTableAdapter.FillBytrx(Me.SyririaDataSet.trxStockpileContract, Stockpile_idLabel1.Text, vendorId)
                    Po_noComboBox.SelectedIndex = -1
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
