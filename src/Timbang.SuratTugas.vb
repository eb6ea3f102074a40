' Loads a weighing transaction into this weighbridge form from a scanned surat tugas number, and
' handles stockpile and PO selection and the reset button. Button2 clears part of the form, shows
' the Scan dialog, trims the scanned text to a shorter number, and checks two table adapter counts
' before querying MySQL for that letter's contract, vendor, vehicle and sent weight. It chooses
' Login.connection or Login.connection2 depending on HaveInternetConnection. The handlers share
' the class-level fields con, cmd, reader, noSuratTugas, useSuratTugas, stockpileId, vendorId and
' stockpileContractId. The scale's serial port is closed before the database work and reopened
' through SerialPortOpen_timbangan once a lookup has run.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Partial Public Class Timbang
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Exit Sub between the dialog and the database work leaves the Using block, so the Scan
    ''' dialog is disposed and the serial port is left as it was.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        Contract_noTextBox.Text = ""
        Po_noComboBox.Text = ""
        Vehicle_noTextBox.ReadOnly = False
        TrxDataGridView.DataSource = Nothing


        Using popupScan As Scan = New Scan
        popupScan.ShowDialog(Me)

        If popupScan.DialogResult = Windows.Forms.DialogResult.OK Then


            ' An empty scan ends the handler after the contract, PO, vehicle and grid fields have
            ' already been cleared above.
            If popupScan.TextBox1.Text = "" Then
                Exit Sub
            ElseIf (popupScan.TextBox1.Text.Length > 8) And (popupScan.TextBox1.Text.Length = 21) Then
                noSuratTugas = popupScan.TextBox1.Text.Substring(popupScan.TextBox1.Text.Length - 9)
            ElseIf (popupScan.TextBox1.Text.Length > 8) And (popupScan.TextBox1.Text.Length = 20) Then
                noSuratTugas = popupScan.TextBox1.Text.Substring(popupScan.TextBox1.Text.Length - 8)
            Else

                noSuratTugas = popupScan.TextBox1.Text
            End If

            ' Both counts are fetched before branching. A positive cekst wins over cekstbongkar,
            ' so a letter matching both checks gets only the "already used" message and a full
            ' form reset.
            cekst = TrxTableAdapter.ScalarQuerycekSuratTugas(noSuratTugas)

            cekstbongkar = TrxTableAdapter.ScalarQuerycekSuratTugasKeluar(noSuratTugas)

            If cekst > 0 Then
                MessageBox.Show("Surat Tugas Sudah Terpakai")
                resetform()
                Exit Sub

            ElseIf cekstbongkar > 0 Then

                MessageBox.Show("Mobil selesai bongkar")

                ' Fills the trx table for this number and the logged-in user so it can be
                ' displayed. cekvh is set to 0, and the handler ends without loading contract
                ' details or touching the serial port.
                Me.TrxTableAdapter.FillBycounterSuratTugas(Me.SyririaDataSet.trx, noSuratTugas, Login.userId)
                Try

                    Me.TrxTableAdapter.FillBycounterSuratTugas(Me.SyririaDataSet.trx, noSuratTugas, Login.userId)

                Catch ex As System.Exception
                    System.Windows.Forms.MessageBox.Show(ex.Message)
                End Try

                cekvh = 0
                Exit Sub

            Else
                ' useSuratTugas stops Po_noComboBox_SelectedIndexChanged from running its own
                ' contract lookup while the PO combo is filled below. The text box keeps the
                ' untrimmed scan, not noSuratTugas.
                useSuratTugas = True
                No_surattugasTextBox.Text = popupScan.TextBox1.Text
            End If


        Else
            Exit Sub
        End If
        End Using


        ' The port stays closed while the queries run and is reopened near the end of the handler.
        If SerialPort1.IsOpen = True Then
            SerialPort1.Close()
        End If


        ' The online branch checks the stockpile's vendor_portal flag and reads contract_type. The
        ' offline branch uses connection2, treats every row as a P-type contract and never reports
        ' a missing letter.
        If HaveInternetConnection() Then
            con = New MySqlConnection

            con.ConnectionString = Login.connection
            Try
                con.Open()
                Dim fquery As String
                fquery = "select * from stockpile where stockpile_id=@stockpileId"

                cmd = New MySqlCommand(fquery, con)
                cmd.Parameters.AddWithValue("@stockpileId", Login.userStockpileId)

                reader = cmd.ExecuteReader
                Po_noComboBox.SelectedIndex = -1
                Dim a As Integer = 0

                While reader.Read


                    ' If any stockpile row has vendor_portal = 1, the whole handler ends here. The
                    ' Finally still disposes the connection, but the serial port is not reopened.
                    If reader("vendor_portal") = 1 Then
                        MessageBox.Show("Wajib menggunakan vendor portal")
                        Exit Sub
                    End If
                End While
            Catch myerror As MySqlException
                MessageBox.Show(myerror.Message)
            Finally
                con.Dispose()
            End Try

            Try
                con.Open()

                Dim Query As String
                ' Matches st.counter against the trimmed number and accepts only status_srtgs = 0.
                ' kirim_entry_date is divided by 1000, so it is treated as milliseconds since the
                ' epoch (1700000000000 becomes 1700000000 seconds), then split into day, mo and
                ' year columns.
                Query = "SELECT  st.`stockpile_contract_id`, c.`po_no`, c.`contract_no`, st.`no_surattugas`,c.`contract_type`, st.vehicle_no ,st.supir ,  ROUND(st.`send_weight`,0) AS send_weight, v.`vendor_id`, v.`vendor_name`, s.stockpile_name,s.stockpile_id,  day(from_unixtime(kirim_entry_date/1000)) as day,  month(from_unixtime(kirim_entry_date/1000)) as mo,  year(from_unixtime(kirim_entry_date/1000)) as year, fc.freight_cost_Id FROM  surattugas st LEFT JOIN stockpile_contract sc ON sc.`stockpile_contract_id` = st.`stockpile_contract_id` LEFT JOIN contract c ON c.`contract_id` = sc.`contract_id` LEFT JOIN vendor v ON v.`vendor_id` = c.`vendor_id` LEFT JOIN stockpile s ON s.`stockpile_id` = sc.`stockpile_id` LEFT JOIN freight_cost fc on fc.`freight_id` =  sc.`stockpile_contract_id` WHERE st.counter = @noSuratTugas AND st.`status_srtgs`=0 "

                cmd = New MySqlCommand(Query, con)
                cmd.Parameters.AddWithValue("@noSuratTugas", noSuratTugas)

                reader = cmd.ExecuteReader
                Po_noComboBox.SelectedIndex = -1
                Dim a As Integer = 0

                ' a counts the matched rows. If several rows match, each one overwrites the form,
                ' so the last row's values remain.
                While reader.Read
                    a = a + 1
                    ' A C-type contract has no PO, so the PO combo is disabled,
                    ' stockpileContractId is set to 0 and the contract number is cleared. All
                    ' other types take the P path below.
                    If reader("contract_type") = "C" Then
                        contractType = "C"
                        Po_noComboBox.Enabled = False
                        Po_noComboBox.SelectedIndex = -1
                        stockpileContractId = 0
                        Contract_noTextBox.Text = ""
                        stockpileId = reader("stockpile_id")
                        Stockpile_nameComboBox.SelectedValue = reader("stockpile_id")

                        vendorId = reader("vendor_id")
                        Vendor_nameTextBox.Text = reader("vendor_name")
                        vendorId = reader("vendor_id")
                        Vehicle_noTextBox.Text = reader("vehicle_no")
                        DriverTextBox.Text = reader("supir")
                        Send_weightTextBox.Text = reader("send_weight")

                        ' A NULL entry date yields DBNull in these columns, and the conversion to
                        ' Date then throws the InvalidCastException that is handled after the
                        ' loop.
                        Loading_dateDateTimePicker.Value = New Date(reader("year"), reader("mo"), reader("day"))

                        ' Freight and handling options depend on both stockpile and vendor, so
                        ' both tables are refilled and the combos are rebound for every row.
                        Me.Trxvendor_handlingTableAdapter.FillBytrx(Me.SyririaDataSet.trxvendor_handling, reader("stockpile_id"), reader("vendor_id"))
                        Me.TrxsupplierfreightTableAdapter.FillBytrx(Me.SyririaDataSet.trxsupplierfreight, reader("stockpile_id"), reader("vendor_id"))

                        Freight_codeComboBox.DataSource = TrxsupplierfreightBindingSource
                        Vendor_handling_codeComboBox.DataSource = Trxvendor_handlingBindingSource
                        Freight_codeComboBox.DisplayMember = "freight_code"
                        Freight_codeComboBox.ValueMember = "freight_cost_id"
                        Vendor_handling_codeComboBox.DisplayMember = "vendor_handling_code"
                        Vendor_handling_codeComboBox.ValueMember = "handling_cost_id"
                        ' ToString turns a missing freight_cost match from the LEFT JOIN into text
                        ' instead of a failed cast.
                        freight_id_val.Text = reader("freight_cost_id").ToString

                    Else
                        contractType = "P"
                        ' reader(0) and reader(2) are read by position in the SELECT list
                        ' (stockpile_contract_id and contract_no), so reordering the query's
                        ' columns changes what lands here.
                        stockpileContractId = reader(0)
                        stockpileId = reader("stockpile_id")
                        Stockpile_nameComboBox.SelectedValue = reader("stockpile_id")
                        vendorId = reader("vendor_id")
                        Vendor_nameTextBox.Text = reader("vendor_name")
                        vendorId = reader("vendor_id")
                        Po_noComboBox.SelectedText = reader("po_no")
                        Po_noComboBox.SelectedValue = reader(0)
                        Contract_noTextBox.Text = reader(2)
                        Vehicle_noTextBox.Text = reader("vehicle_no")
                        DriverTextBox.Text = reader("supir")
                        Send_weightTextBox.Text = reader("send_weight")

                        Loading_dateDateTimePicker.Value = New Date(reader("year"), reader("mo"), reader("day"))

                        Me.Trxvendor_handlingTableAdapter.FillBytrx(Me.SyririaDataSet.trxvendor_handling, reader("stockpile_id"), reader("vendor_id"))
                        Me.TrxsupplierfreightTableAdapter.FillBytrx(Me.SyririaDataSet.trxsupplierfreight, reader("stockpile_id"), reader("vendor_id"))

                        Freight_codeComboBox.DataSource = TrxsupplierfreightBindingSource
                        Vendor_handling_codeComboBox.DataSource = Trxvendor_handlingBindingSource
                        Freight_codeComboBox.DisplayMember = "freight_code"
                        Freight_codeComboBox.ValueMember = "freight_cost_id"
                        Vendor_handling_codeComboBox.DisplayMember = "vendor_handling_code"
                        Vendor_handling_codeComboBox.ValueMember = "handling_cost_id"
                        freight_id_val.Text = reader("freight_cost_id").ToString

                    End If

                End While

                ' Once the letter has loaded, stockpile and PO are locked and the three weights
                ' start at "0" for the new weighing.
                Vehicle_nameComboBox.SelectedIndex = -1

                Stockpile_nameComboBox.Enabled = False
                Po_noComboBox.Enabled = False
                CheckBox1.Enabled = False
                Button7.Enabled = False
                Bruto_weightTextBox.Text = "0"
                Tarra_weightTextBox.Text = "0"
                Netto_weightTextBox.Text = "0"

                con.Close()

                Transaction_inDateTimePicker.Value = DateTime.Now

                ' a = 0 means no unused letter with this counter was found, so the form is reset.
                If a = 0 Then
                    MessageBox.Show("Cannot find Surat Tugas/Rejected" & noSuratTugas)
                    Call resetform()
                End If

            Catch myerror As MySqlException
                MessageBox.Show(myerror.Message)
            Catch ex As InvalidCastException
                MessageBox.Show(ex.Message)
            Finally
                con.Dispose()

            End Try

        Else

            ' This query has no contract_type column, so every row is loaded the way the P branch
            ' above loads it, including reader(0) as stockpileContractId.
            Po_noComboBox.SelectedIndex = -1

            con = New MySqlConnection

            con.ConnectionString = Login.connection2
            Try
                con.Open()

                Dim Query As String

                Query = "SELECT  st.`stockpile_contract_id`, c.`po_no`, c.`contract_no`, st.`no_surattugas`, st.vehicle_no ,st.supir ,  ROUND(st.`send_weight`,0) AS send_weight, v.`vendor_id`, v.`vendor_name`, s.stockpile_name,s.stockpile_id,  day(from_unixtime(kirim_entry_date/1000)) as day,  month(from_unixtime(kirim_entry_date/1000)) as mo,  year(from_unixtime(kirim_entry_date/1000)) as year, fc.freight_cost_Id FROM  surattugas st LEFT JOIN stockpile_contract sc ON sc.`stockpile_contract_id` = st.`stockpile_contract_id` LEFT JOIN contract c ON c.`contract_id` = sc.`contract_id` LEFT JOIN vendor v ON v.`vendor_id` = c.`vendor_id` LEFT JOIN stockpile s ON s.`stockpile_id` = sc.`stockpile_id` LEFT JOIN freight_cost fc on fc.`freight_id` =  sc.`stockpile_contract_id` WHERE st.counter = @noSuratTugas AND st.`status_srtgs`=0 "
                cmd = New MySqlCommand(Query, con)
                cmd.Parameters.AddWithValue("@noSuratTugas", noSuratTugas)

                reader = cmd.ExecuteReader

                While reader.Read
                    stockpileContractId = reader(0)
                    stockpileId = reader("stockpile_id")
                    Stockpile_nameComboBox.SelectedValue = reader("stockpile_id")
                    vendorId = reader("vendor_id")
                    Vendor_nameTextBox.Text = reader("vendor_name")
                    vendorId = reader("vendor_id")
                    Po_noComboBox.SelectedText = reader("po_no")
                    Po_noComboBox.SelectedValue = reader(0)
                    Contract_noTextBox.Text = reader(2)
                    Vehicle_noTextBox.Text = reader("vehicle_no")
                    DriverTextBox.Text = reader("supir")
                    Send_weightTextBox.Text = reader("send_weight")

                    Loading_dateDateTimePicker.Value = New Date(reader("year"), reader("mo"), reader("day"))

                    Me.Trxvendor_handlingTableAdapter.FillBytrx(Me.SyririaDataSet.trxvendor_handling, reader("stockpile_id"), reader("vendor_id"))
                    Me.TrxsupplierfreightTableAdapter.FillBytrx(Me.SyririaDataSet.trxsupplierfreight, reader("stockpile_id"), reader("vendor_id"))

                    Freight_codeComboBox.DataSource = TrxsupplierfreightBindingSource
                    Vendor_handling_codeComboBox.DataSource = Trxvendor_handlingBindingSource
                    Freight_codeComboBox.DisplayMember = "freight_code"
                    Freight_codeComboBox.ValueMember = "freight_cost_id"
                    Vendor_handling_codeComboBox.DisplayMember = "vendor_handling_code"
                    Vendor_handling_codeComboBox.ValueMember = "handling_cost_id"
                    freight_id_val.Text = reader("freight_cost_id").ToString

                End While
                Vehicle_nameComboBox.SelectedIndex = -1

                Stockpile_nameComboBox.Enabled = False
                Po_noComboBox.Enabled = False
                CheckBox1.Enabled = False
                Button7.Enabled = False
                Bruto_weightTextBox.Text = "0"
                Tarra_weightTextBox.Text = "0"
                Netto_weightTextBox.Text = "0"
                Transaction_inDateTimePicker.Value = DateTime.Now
            Catch myerror As MySqlException
                MessageBox.Show(myerror.Message)
            Finally
                con.Close()
                con.Dispose()
            End Try


        End If

        ' Reopen failures are swallowed, so the form carries on without scale input and shows no
        ' message.
        If SerialPort1.IsOpen = False Then
            Try

                Call SerialPortOpen_timbangan()

            Catch ex As System.Exception
            End Try

        End If


        Transaction_dateDateTimePicker.Value = DateTime.Now

        ' A loading date equal to this epoch day means no usable entry date was stored, so today's
        ' date is used instead.
        Dim day0 As DateTime = #1/1/1970#

        If Loading_dateDateTimePicker.Value = day0 Then
            Loading_dateDateTimePicker.Value = DateTime.Now
        End If

    End Sub

    ''' <summary>
    ''' Acts only when cekstat = 1. It refills the vehicle and mutasi_header tables for the chosen
    ''' stockpile and enables PO selection, ignoring fill errors, then copies the selected value
    ''' into VendorData.stockpileId, stockpileId and Label1.
    ''' </summary>
    Private Sub Stockpile_nameComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Stockpile_nameComboBox.SelectedIndexChanged

        If cekstat = 1 Then
            Try

                Me.TrxvehicleTableAdapter.FillByselectedStockpileId(Me.SyririaDataSet.trxvehicle, Stockpile_nameComboBox.SelectedValue)

                Po_noComboBox.Enabled = True

                Vehicle_nameComboBox.SelectedIndex = -1

                Me.Mutasi_headerTableAdapter.FillBystockpileId(Me.SyririaDataSet.mutasi_header, Stockpile_nameComboBox.SelectedValue)

            Catch ex As System.Exception
            End Try

            VendorData.stockpileId = Stockpile_nameComboBox.SelectedValue
            stockpileId = Stockpile_nameComboBox.SelectedValue
            Label1.Text = Stockpile_nameComboBox.SelectedValue
        End If

    End Sub

    Private Sub Po_noComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Po_noComboBox.SelectedIndexChanged

        Try
            ' The lookup is skipped while a surat tugas is driving the form or nothing is
            ' selected. And evaluates both sides, which does no harm here.
            If Po_noComboBox.SelectedIndex <> -1 And useSuratTugas = False Then

                con = New MySqlConnection

                con.ConnectionString = Login.connection2
                con.Open()

                Dim Query As String

                ' The LEFT JOIN to transaction_timbangan can repeat the contract row once per
                ' transaction. Every copy carries the same contract_no, so the loop ends with the
                ' same value.
                Query = "SELECT con.contract_no, con.contract_type FROM stockpile_contract sc INNER JOIN contract con ON con.contract_id = sc.contract_id left join `transaction_timbangan` t on t.`stockpile_contract_id` = sc.`stockpile_contract_id` WHERE sc.stockpile_contract_id = @stockpileContractId"

                cmd = New MySqlCommand(Query, con)
                cmd.Parameters.AddWithValue("@stockpileContractId", Po_noComboBox.SelectedValue)

                reader = cmd.ExecuteReader

                While reader.Read

                    Contract_noTextBox.Text = reader(0)
                End While

                con.Close()

            End If
        Catch myerror As MySqlException
            MessageBox.Show(myerror.Message)
        Finally
            ' Repeats the open condition so con is disposed only when this call created it.
            If Po_noComboBox.SelectedIndex <> -1 And useSuratTugas = False Then con.Dispose()

        End Try

        ' Runs even when the lookup is skipped, so stockpileContractId and TextBox2 always follow
        ' the current PO selection.
        stockpileContractId = Po_noComboBox.SelectedValue
        TextBox2.Text = stockpileContractId


    End Sub

    ''' <summary>
    ''' Besides resetform, unbinds the transaction grid that the "finished unloading" path of
    ''' Button2 fills.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        resetform()
        TrxDataGridView.DataSource = Nothing


    End Sub

End Class
