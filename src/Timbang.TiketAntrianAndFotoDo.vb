' Loads a weighing transaction from a scanned queue ticket and attaches photos to it. The scan
' handler first clears the form and trims the scanned text into a ticket id. It checks that id
' through the table adapter and stops on a used or already-unloaded ticket. Otherwise it reads one
' scan_security row over MySQL into shared form fields such as noSuratTugas, contractType,
' stockpileId and vendorId. The scale's serial port is closed during the lookup and reopened
' afterwards, while the photo handler copies two images from a modal Form1.
Imports MySql.Data.MySqlClient
Imports System.Net.NetworkInformation
Imports System.IO.Ports


Partial Public Class Timbang
    Inherits System.Windows.Forms.Form

    Public Delegate Sub SetReceivedText(ByVal ReceivedData As String)
    Public Delegate Sub settextcallback(text As String)

    ''' <summary>
    ''' Contract, PO, stockpile and grid are cleared before the dialog opens, so a cancelled or
    ''' empty scan leaves a cleared form with no ticket loaded.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Contract_noTextBox.Text = ""
        Po_noComboBox.Text = ""
        Vehicle_noTextBox.ReadOnly = False
        TrxDataGridView.DataSource = Nothing
        Stockpile_nameComboBox.DataSource = Nothing
        Stockpile_nameComboBox.Text = ""

        Using Scan As New Scan
        Scan.ShowDialog(Me)
        If Scan.DialogResult = Windows.Forms.DialogResult.OK Then
            If Scan.TextBox1.Text = "" Then
                Exit Sub
            Else
                ' Only the last eight characters form the ticket id; for example "QA-12345678" (11
                ' characters) gives Substring(3) = "12345678", while text of eight characters or
                ' fewer is used whole.
                If Scan.TextBox1.Text.Length > 8 Then
                    noSuratTugas = Scan.TextBox1.Text.Substring(Scan.TextBox1.Text.Length - 8)
                Else
                    noSuratTugas = Scan.TextBox1.Text
                End If
            End If

            ' The used-ticket count is tested first, so a ticket counted by both queries is
            ' treated as used. The unloaded case only refills the transaction table for this
            ' ticket and the logged-in user, then stops before any field is filled from the
            ' database.
            cekst = TrxTableAdapter.ScalarQuerycekAntrianTerpakai(noSuratTugas)
            cekstbongkar = TrxTableAdapter.ScalarQuerycekAntrianKeluar(noSuratTugas)
            If cekst > 0 Then
                MessageBox.Show("Tiket Antrian Sudah Terpakai")
                resetform()
                Exit Sub
            ElseIf cekstbongkar > 0 Then
                MessageBox.Show("Mobil selesai bongkar")
                Try
                    Me.TrxTableAdapter.FillBytiketAntrian(Me.SyririaDataSet.trx, noSuratTugas, Login.userId)
                Catch ex As System.Exception
                    MessageBox.Show(ex.Message)
                End Try
                Exit Sub
            End If


            ' The field receives the full scanned text, while every lookup uses the trimmed
            ' noSuratTugas.
            useSuratTugas = True
            No_surattugasTextBox.Text = Scan.TextBox1.Text


        Else
            Exit Sub
        End If
        End Using
        cekstat = 0

        ' Closing the port here means the scale is released during the lookup; it is reopened
        ' further down whether or not the lookup succeeds.
        If SerialPort1.IsOpen = True Then
            SerialPort1.Close()
        End If

        ' When HaveInternetConnection returns False the lookup is skipped, yet the port still
        ' reopens and the dates are still stamped.
        If HaveInternetConnection() Then

            Me.con = New MySqlConnection()

            Me.con.ConnectionString = Login.connection3

            Try

                Me.con.Open()
                ' Left joins lead from the security scan through contract vehicle, vendor
                ' contract, freight cost, vendor, freight, stockpile contract, contract and
                ' stockpile, so a missing link gives NULL columns rather than no row. LIMIT 1
                ' keeps the loop to at most one pass.
                qry = "select ss.no_delivery,ss.no_urut,vv.id as vehicle_id, sc.stockpile_contract_id, fc.freight_cost_id, " &
                "CONCAT(f.freight_supplier, '-', v.vendor_code, '-', f.freight_code) AS freight_code," &
                  "c.`contract_type`,sc.`stockpile_id`,v.`vendor_id`, ss.`no_polisi` as vehicle_no,ss.`driver` as supir," &
                  "ss.`send_weight`,v.vendor_name,c.po_no,s.stockpile_name,c.contract_no,ss.no_delivery,vc.stockpile_contract_id" &
                  " from scan_security ss left join contract_vehicle cv on ss.contract_vehicle_id = cv.id left join vendor_vehicles vv on cv.vendor_vehicle_id=vv.id" &
                  " left join vendor_contract vc on cv.vendor_contract_id=vc.vendor_contract_id left join freight_cost fc on vc.freight_cost_id = fc.freight_cost_id" &
                  " left join vendor v ON v.vendor_id = fc.vendor_id left join freight f on f.`freight_id`=fc.`freight_id` " &
                  "left join stockpile_contract sc on vc.stockpile_contract_id = sc.stockpile_contract_id left join contract c on c.contract_id = sc.contract_id " &
                  "left join stockpile s on s.stockpile_id = sc.stockpile_id where ss.id= @id limit 1 "
                Me.cmd = New MySqlCommand(qry, con)
                Me.cmd.Parameters.AddWithValue("@id", noSuratTugas)
                Me.reader = cmd.ExecuteReader()
                Me.Po_noComboBox.SelectedIndex = -1
                Dim c As Integer = 0
                ' c counts the rows read; zero leads to the not-found message after the connection
                ' closes.
                While reader.Read
                    c = c + 1
                    ' Contract type "C" disables the PO combo, zeroes stockpileContractId, blanks
                    ' the contract number and also fills the supplier freight table. Any other
                    ' type is stored as "P" and takes its PO, contract number and stockpile
                    ' contract id from the row. A NULL column from the left joins typically raises
                    ' InvalidCastException when assigned to text, leaving the fields partly
                    ' filled.
                    If reader("contract_type") = "C" Then
                        Stockpile_nameComboBox.DataSource = Nothing
                        contractType = "C"
                        Po_noComboBox.Enabled = False
                        Po_noComboBox.SelectedIndex = -1
                        stockpileContractId = 0
                        Contract_noTextBox.Text = ""
                        stockpileId = reader("stockpile_id")
                        Stockpile_nameComboBox.Text = reader("stockpile_name")
                        vendorId = reader("vendor_id")
                        Vendor_nameTextBox.Text = reader("vendor_name")
                        Vehicle_noTextBox.Text = reader("vehicle_no")
                        DriverTextBox.Text = reader("supir")
                        Send_weightTextBox.Text = reader("send_weight")
                        Trxvendor_handlingTableAdapter.FillBytrx(SyririaDataSet.trxvendor_handling, reader("stockpile_id"), reader("vendor_id"))
                        TrxsupplierfreightTableAdapter.FillBytrx(SyririaDataSet.trxsupplierfreight, reader("stockpile_id"), reader("vendor_id"))
                        Vendor_handling_codeComboBox.DataSource = Trxvendor_handlingBindingSource
                        Freight_codeComboBox.Text = reader("freight_code")
                        Freight_codeComboBox.SelectedText = reader("freight_code")
                        Freight_codeComboBox.SelectedValue = reader("freight_cost_id")
                        Vendor_handling_codeComboBox.DisplayMember = "vendor_handling_code"
                        Vendor_handling_codeComboBox.ValueMember = "handling_cost_id"
                        TrxvehicleTableAdapter.FillByselectedStockpileId(SyririaDataSet.trxvehicle, stockpileId)
                        Vehicle_nameComboBox.SelectedIndex = -1
                        Permit_noTextBox.Text = reader("no_delivery")
                        freight_id_val.Text = reader("freight_cost_id")
                    Else
                        Stockpile_nameComboBox.DataSource = Nothing
                        contractType = "P"
                        stockpileContractId = reader("stockpile_contract_id")
                        stockpileId = reader("stockpile_id")
                        Stockpile_nameComboBox.SelectedText = reader("stockpile_name")
                        vendorId = reader("vendor_id")
                        Vendor_nameTextBox.Text = reader("vendor_name")
                        vendorId = reader("vendor_id")
                        Po_noComboBox.SelectedText = reader("po_no")
                        Po_noComboBox.SelectedValue = reader("stockpile_contract_id")
                        Contract_noTextBox.Text = reader("contract_no")
                        Vehicle_noTextBox.Text = reader("vehicle_no")
                        DriverTextBox.Text = reader("supir")
                        Send_weightTextBox.Text = reader("send_weight")
                        Trxvendor_handlingTableAdapter.FillBytrx(SyririaDataSet.trxvendor_handling, reader("stockpile_id"), reader("vendor_id"))
                        Vendor_handling_codeComboBox.DataSource = Trxvendor_handlingBindingSource
                        Freight_codeComboBox.Text = reader("freight_code")
                        Freight_codeComboBox.SelectedValue = reader("freight_cost_id")
                        Vendor_handling_codeComboBox.DisplayMember = "vendor_handling_code"
                        Vendor_handling_codeComboBox.ValueMember = "handling_cost_id"
                        TrxvehicleTableAdapter.FillByselectedStockpileId(SyririaDataSet.trxvehicle, stockpileId)
                        Vehicle_nameComboBox.SelectedIndex = -1
                        Permit_noTextBox.Text = reader("no_delivery")
                        freight_id_val.Text = reader("freight_cost_id")
                    End If
                End While
                ' After the read, the stockpile, PO, checkbox and Button7 are locked and all three
                ' weights are zeroed, so the weights must come from a new scale reading.
                Vehicle_nameComboBox.SelectedIndex = -1
                Stockpile_nameComboBox.Enabled = False
                Po_noComboBox.Enabled = False
                CheckBox1.Enabled = False
                Button7.Enabled = False
                Bruto_weightTextBox.Text = "0"
                Tarra_weightTextBox.Text = "0"
                Netto_weightTextBox.Text = "0"

                Me.con.Close()
                ' The entry time is set only when the query completed without an exception.
                Transaction_inDateTimePicker.Value = DateTime.Now
                ' resetform clears the loaded state when the id matches no security scan.
                If c = 0 Then
                    MessageBox.Show("Cannot find Surat Tugas/Rejected")
                    resetform()
                End If

            Catch ex As MySqlException
                MessageBox.Show(ex.Message)

            Catch ex As InvalidCastException
                MessageBox.Show(ex.Message)

            Finally

                ' Dispose in Finally releases the connection even when an exception skipped the
                ' Close above.
                Me.con.Dispose()

            End Try
        End If

        ' A failure to reopen the scale port is swallowed, so the form stays usable without a live
        ' weight.
        If SerialPort1.IsOpen = False Then
            Try
                SerialPortOpen_timbangan()
            Catch ex As Exception
            End Try
        End If

        ' The transaction date is stamped on every completed scan, including offline or failed
        ' lookups.
        Transaction_dateDateTimePicker.Value = DateTime.Now

        ' The epoch value is treated as an unset loading date and is replaced with the current
        ' time; any other value is kept.
        Dim dateToCompare As New DateTime(1970, 1, 1)  ' buat variabel dateToCompare
        If Loading_dateDateTimePicker.Value = dateToCompare Then
            Loading_dateDateTimePicker.Value = DateTime.Now
        End If

    End Sub

    ''' <summary>
    ''' ShowDialog blocks until Form1 closes, so its two captured images are ready to be read
    ''' afterwards. Zoom fits each whole photo inside its box, and TopMost then keeps this form
    ''' above other windows.
    ''' </summary>
    Private Sub Button8_Click_2(sender As Object, e As EventArgs) Handles Button8.Click
        Form1.ShowDialog()
        PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
        PictureBox1.Image = Form1.PictureBox1.Image
        PictureBox2.SizeMode = PictureBoxSizeMode.Zoom
        PictureBox2.Image = Form1.PictureBox2.Image
        Me.TopMost = True

    End Sub

    Private Sub TimbangTextBox_TextChanged(sender As Object, e As EventArgs) Handles TimbangTextBox.TextChanged

    End Sub
End Class
