Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO
Imports System.Management
Imports System.Runtime.CompilerServices
Imports System.Text.RegularExpressions
Imports System.Threading
Imports AForge
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports MySql.Data
Imports MySql.Data.MySqlClient
Partial Public Class Timbang
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the weighing. When the vehicle has no open entry it inserts the first weighing, and
    ''' otherwise it updates that entry with tare, netto and shrink and then prints the ticket. Both
    ''' paths then reopen the scale port and reset the form.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim str As String
            slipgen()
            ' Both image paths are named after slipcode, which is read right after slipgen runs,
            ' so the saved PNG files and the inserted row share one slip code.
            path_pic_file_local = "C:\gambar_timbangan\do\" + slipcode + ".png"
            path_pic_truck_file_local = "C:\gambar_timbangan\truck\" + slipcode + ".png"
            Dim imageBytes As Byte()
            ' imageBytes stays Nothing in both branches. The picture reaches the insert only as a
            ' PNG file on disk, whose path is passed alongside it.
            If IsNothing(PictureBox1.Image) Then
                imageBytes = Nothing
            Else
                Dim memoryStream As New MemoryStream

                Form1.PictureBox1.Image.Save(path_pic_file_local, System.Drawing.Imaging.ImageFormat.Png)

                imageBytes = Nothing
            End If
            Dim imageTr As Byte()
            If IsNothing(PictureBox2.Image) Then
                imageTr = Nothing
            Else
                Dim memoryStream As New MemoryStream

                Form1.PictureBox2.Image.Save(path_pic_truck_file_local, System.Drawing.Imaging.ImageFormat.Png)

                imageTr = Nothing
            End If
            ' Only the first failing check is reported, and nothing is saved. The vendor check
            ' fails only when the name text is empty and vendorId is also 0, so either one alone
            ' is enough to pass.
            If Stockpile_nameComboBox.Text = "" Then
                MessageBox.Show("Stockpile is required")
            ElseIf Vendor_nameTextBox.Text = "" And vendorId = 0 Then
                MessageBox.Show("Vendor is required")
            ElseIf Vehicle_noTextBox.Text = "" Then
                MessageBox.Show("Vehicle No is required")
            ElseIf DriverTextBox.Text = "" Then
                MessageBox.Show("Driver is required")
            Else
                ' Every character other than a letter, digit, hyphen, slash or space is removed.
                ' For example, "Budi_S." becomes "BudiS".
                driver = Regex.Replace(DriverTextBox.Text, "[^A-Za-z0-9\-/ ]", "")
                If Send_weightTextBox.Text = "" Then
                    MessageBox.Show("Send Weight is required")
                Else
                    If Vehicle_nameComboBox.Text = "" Then
                        Vehicle_nameComboBox.Text = "NONE"
                    End If
                    ' A CheckState of 1 is Checked. When the box is ticked the transaction is
                    ' saved with no stockpile contract.
                    If CheckBox1.CheckState = 1 Then
                        stockpileContractId = 0
                    End If
                    If CheckBox3.CheckState = 1 Then
                        mutasiId = 0
                    Else
                        mutasiId = mutasiComboBox1.SelectedValue
                    End If
                    If Handling_cost_idLabel1.Text = "" Then
                        handlingCostId = 0
                    Else
                        handlingCostId = Handling_cost_idLabel1.Text
                    End If
                    ' The label value is overwritten by the combo step below. Whenever the labor
                    ' combo has text, its SelectedValue wins, and when the combo is empty laborId
                    ' ends as 0 even if the label held a value. Handling cost follows the same
                    ' order.
                    If Labor_idLabel1.Text = "" Then
                        laborId = 0
                    Else
                        laborId = Labor_idLabel1.Text
                    End If
                    If Labor_nameComboBox.Text = "" Then
                        laborId = 0
                    Else
                        laborId = Labor_nameComboBox.SelectedValue
                    End If
                    If Vendor_handling_codeComboBox.Text = "" Then
                        handlingCostId = 0
                    Else
                        handlingCostId = Vendor_handling_codeComboBox.SelectedValue
                    End If
                    ' Blank weights become "0" so that the later CInt calls on these boxes get a
                    ' number instead of an empty string.
                    If Netto_weightTextBox.Text = "" Then
                        Netto_weightTextBox.Text = "0"
                    End If
                    If Tarra_weightTextBox.Text = "" Then
                        Tarra_weightTextBox.Text = "0"
                    End If
                    If Send_weightTextBox.Text = "" Then
                        Send_weightTextBox.Text = "0"
                    End If
                    If Bruto_weightTextBox.Text = "" Then
                        Bruto_weightTextBox.Text = "0"
                    End If
                    ' A result of 0 takes the first-weighing insert path. Any other value takes
                    ' the update path that completes the existing transaction for this vehicle.
                    truckStatus = TrxTableAdapter.ScalarQuerycheckTruckIn(Vehicle_noTextBox.Text)

                    If truckStatus = 0 Then
                        If Pecah_slip2ComboBox.Text = "" Then
                            MessageBox.Show("Pecah Slip harus dipilih")

                        ElseIf Permit_noTextBox.Text = "" Then
                            MessageBox.Show("Nomor DO wajib diisi")
                        Else
                            Dim cekpermitNo As Integer = 0
                            ' A count above 0 means this DO number is already stored, so a second
                            ' row with it is refused.
                            cekpermitNo = TrxTableAdapter.ScalarQuerypermitNo(Permit_noTextBox.Text)
                            If cekpermitNo > 0 Then
                                MessageBox.Show("nomor DO sudah ada")
                            Else
                                ' Same rule as CheckBox2_CheckedChanged. Ticked means no freight
                                ' supplier (freightId 0). Unticked requires a freight code, and a
                                ' missing one returns early, skipping the reset and picture
                                ' clearing below.
                                If CheckBox2.CheckState = 1 Then
                                    Freight_codeComboBox.Enabled = False
                                    freightId = 0
                                ElseIf CheckBox2.CheckState = 0 Then
                                    If Freight_codeComboBox.Text = "" Then
                                        MessageBox.Show("Supplier Freight is required")
                                        Return
                                    End If
                                    Freight_codeComboBox.Enabled = True
                                    freightId = Freight_codeComboBox.SelectedValue

                                End If

                                ' The PO is demanded only when CheckBox1 is unticked and the
                                ' contract type is not "C", so letter-driven "C" contracts pass
                                ' without one.
                                If Po_noComboBox.Text = "" And CheckBox1.CheckState = 0 And Not contractType = "C" Then
                                    MessageBox.Show("PO is required")
                                ElseIf BlockComboBox.Text = "" Then
                                    MessageBox.Show("Block is required")
                                Else

                                    ' str is a String that carries the freight id into CInt at the
                                    ' insert. When noSuratTugas is neither 0 nor 1, the id comes
                                    ' from freight_id_val, which the letter scan fills, and a
                                    ' blank value there gives 0.
                                    If noSuratTugas = 0 Then
                                        str = freightId
                                    ElseIf noSuratTugas = 1 Then
                                        str = freightId
                                    Else
                                        If freight_id_val.Text = "" Then
                                            str = 0
                                        Else
                                            str = Convert.ToInt32(freight_id_val.Text)

                                        End If
                                    End If
                                    ' First weighing. Tare and netto go in as 0, while send weight
                                    ' fills two arguments and the scale reading goes in as bruto.
                                    ' The slip split is passed as its list index, not a value.
                                    TrxTableAdapter.InsertQuerytransaction(stockpileContractId, Transaction_dateDateTimePicker.Value.Date, Loading_dateDateTimePicker.Value.Date, Vehicle_noTextBox.Text, laborId, Vehicle_nameComboBox.SelectedValue, Vendor_handling_codeComboBox.SelectedValue(), CInt(str), Permit_noTextBox.Text, vendorId, CInt(Send_weightTextBox.Text), CInt(Bruto_weightTextBox.Text), 0, 0, NotesTextBox.Text, driver, 0, CInt(Send_weightTextBox.Text), 0, BlockComboBox.Text, Login.userId, Date.Now.Date, 1, noSuratTugas, Date.Now(), Login.userStockpileId, slipcode, mutasiId, Pecah_slip2ComboBox.SelectedIndex, noSuratTugas, Login.userName, imageBytes, path_pic_file_local, imageTr, path_pic_truck_file_local)
                                End If
                            End If
                        End If
                    Else


                        ' The scale port is closed before the update. The block below opens it
                        ' again after either path.
                        SerialPortClose_timbangan()
                        syncStatus = 0
                        ' Tare and netto come from the values Button6 computed, with netto passed
                        ' twice and shrink from that same button. syncStatus is reset to 0 before
                        ' the row is updated.
                        TrxTableAdapter.UpdateQuerytransaction(CInt(Tarra_weightTextBox.Text), CInt(Netto_weightTextBox.Text), CInt(Netto_weightTextBox.Text), CInt(Send_weightTextBox.Text), shrink, Date.Now, syncStatus, CInt(Send_weightTextBox.Text), CInt(Transaction_idTextBox.Text))
                        CheckBox1.Enabled = True
                        ' Home.trxId is set before the modal PrintTicket dialog opens, so it holds
                        ' this transaction's id for the whole time the dialog is shown.
                        Home.trxId = Transaction_idTextBox.Text.ToString
                        PrintTicket.ShowDialog()
                    End If
                    ' Any error while reopening the port is ignored. Validation messages inside
                    ' the first-weighing branch also fall through to here, so the form is reset
                    ' after them too.
                    If SerialPort1.IsOpen = False Then
                        Try
                            SerialPortOpen_timbangan()


                        Catch ex As Exception

                        End Try

                    End If
                    resetform()
                    TrxDataGridView.DataSource = Nothing

                End If
            End If
            ' The pictures are cleared on every path except an exception or the early return for a
            ' missing freight code.
            PictureBox1.Image = Nothing
            PictureBox2.Image = Nothing

        Catch ex As Exception
            ' Any failure, such as CInt on a weight box holding non-numeric text, ends the save
            ' with only its message shown.
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Looks up open transactions by the typed vehicle number. The count runs first, and the grid
    ''' is filled only when it is above 0. Fill errors are ignored.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        TrxDataGridView.DataSource = TrxBindingSource


        counttruck = TrxTableAdapter.ScalarQuerycounttruck(txtvehicleNo.Text)
        Vehicle_noTextBox.ReadOnly = True


        If counttruck > 0 Then
            Try
                TrxTableAdapter.FillByvehicleNo(SyririaDataSet.trx, txtvehicleNo.Text, Login.userId)
            Catch ex As Exception
            End Try
        Else
            MessageBox.Show("No Vehicle " & txtvehicleNo.Text)
        End If

    End Sub

    ''' <summary>
    ''' Ticking switches to a contract without a PO, clearing the PO selection, contract number and
    ''' stockpileContractId.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.CheckState = 1 Then
            Po_noComboBox.Enabled = False
            Po_noComboBox.SelectedIndex = -1
            stockpileContractId = 0
            Contract_noTextBox.Text = ""
        Else
            Po_noComboBox.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' DataReceived runs on a thread other than the UI thread. The 1.5-second pause lets the rest
    ''' of the scale's output arrive, so ReadExisting gets a whole reading instead of a fragment.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(sender As Object, e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Thread.Sleep(1500)
        Try
            receivedtext(SerialPort1.ReadExisting())

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds an INSERT for transaction_timbangan with transaction_type 1 and truck_status 2. Dates
    ''' are formatted as yyyy-MM-dd, and transaction_out takes the current time.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        qry = "INSERT INTO transaction_timbangan (stockpile_contract_id, transaction_date, loading_date, vehicle_no, labor_id, unloading_cost_id, handling_cost_id, freight_cost_id, permit_no, transaction_type, vendor_id, send_weight, bruto_weight, tarra_weight, netto_weight, notes, driver, quantity, handling_quantity, shrink, delivery_status, block, entry_by, entry_date, truck_status, counter, transaction_in,transaction_out) VALUES (" & Stockpile_contract_idLabel1.Text & ", '" & Transaction_dateDateTimePicker.Value.Date.ToString("yyyy-MM-dd") & "', '" & Loading_dateDateTimePicker.Value.Date.ToString("yyyy-MM-dd") & "', '" & Vehicle_noTextBox.Text & "', " & laborId & ",  " & Vehicle_nameComboBox.SelectedValue & ", " & handlingCostId & ", " & Freight_cost_idLabel1.Text & ", '" & Permit_noTextBox.Text & "', 1, " & vendorId & ", " & CInt(Send_weightTextBox.Text) & ", " & CInt(Bruto_weightTextBox.Text) & ", " & CInt(Tarra_weightTextBox.Text) & ", " & CInt(Netto_weightTextBox.Text) & ", '" & NotesTextBox.Text & "', '" & DriverTextBox.Text & "', " & CInt(Send_weightTextBox.Text) & ", " & CInt(Netto_weightTextBox.Text) & ", " & shrink & ", 0, '" & BlockComboBox.SelectedText & "', " & Login.userId & ", '" & Date.Now.Date.ToString("yyyy-MM-dd") & "', 2, '" & CounterLabel1.Text & "', '" & Transaction_inDateTimePicker.Value.ToString("yyyy-MM-dd HH:mm:ss") & "','" & Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & "')"

    End Sub

    ''' <summary>
    ''' Copies the live scale reading into the form. With no open entry it becomes bruto. Otherwise
    ''' it becomes tare, and netto and shrink are derived from it.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        truckStatus = TrxTableAdapter.ScalarQuerycheckTruckIn(Vehicle_noTextBox.Text)

        ' A loading date of 1 January 1970 counts as unset and is replaced with the current time.
        Dim EmpryDate As Date = New Date(1970, 1, 1)
        If truckStatus = 0 Then
            Bruto_weightTextBox.Text = TimbangTextBox.Text
            If Loading_dateDateTimePicker.Value = EmpryDate Then
                Loading_dateDateTimePicker.Value = Date.Now
            End If
        Else
            Tarra_weightTextBox.Text = TimbangTextBox.Text
            ' For example, a bruto of 30000 and a tare of 10000 give a netto of 20000. A send
            ' weight of 20500 then gives a shrink of 500, and 19800 gives a shrink of 0.
            Netto_weightTextBox.Text = CInt(Bruto_weightTextBox.Text) - CInt(Tarra_weightTextBox.Text)
            If CInt(Send_weightTextBox.Text) > CInt(Netto_weightTextBox.Text) Then
                shrink = CInt(Send_weightTextBox.Text) - CInt(Netto_weightTextBox.Text)
            Else
                shrink = 0
            End If

        End If
        ' The weight is captured, so saving is enabled and Button2 is disabled.
        Button1.Enabled = True
        Button2.Enabled = False

    End Sub

    ''' <summary>
    ''' Opens the vendor picker for the current stockpile. On OK, cell 0 gives vendorId and cell 1
    ''' gives the name, and the PO, handling and freight lists are refilled for that stockpile and
    ''' vendor. Errors in this step are ignored.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        Dim vendordata As New VendorData

        vendordata.stockpileId = stockpileId
        vendordata.ShowDialog(Me)
        If vendordata.DialogResult = Windows.Forms.DialogResult.OK Then
            Try
                Vendor_nameTextBox.Text = vendordata.VendorDataGridView.CurrentRow.Cells(1).Value.ToString
                vendorId = vendordata.VendorDataGridView.CurrentRow.Cells(0).Value

                Try
                    Freight_codeComboBox.DataSource = TrxsupplierfreightBindingSource
                    Vendor_handling_codeComboBox.DataSource = Trxvendor_handlingBindingSource
                    Po_noComboBox.DataSource = TrxStockpileContractBindingSource


                    Po_noComboBox.DisplayMember = "po_no"
                    Po_noComboBox.ValueMember = "stockpile_contract_id"
                    Freight_codeComboBox.DisplayMember = "freight_code"
                    Freight_codeComboBox.ValueMember = "freight_cost_id"
                    Vendor_handling_codeComboBox.DisplayMember = "vendor_handling_code"
                    Vendor_handling_codeComboBox.ValueMember = "handling_cost_id"

                    TrxStockpileContractTableAdapter.FillBytrx(SyririaDataSet.trxStockpileContract, Stockpile_nameComboBox.SelectedValue, vendorId)

                    Trxvendor_handlingTableAdapter.FillBytrx(SyririaDataSet.trxvendor_handling, Stockpile_nameComboBox.SelectedValue, vendorId)
                    TrxsupplierfreightTableAdapter.FillBytrx(SyririaDataSet.trxsupplierfreight, Stockpile_nameComboBox.SelectedValue, vendorId)
                    ' The three lists are left with nothing selected, so the user must pick each
                    ' one after a vendor change.
                    Po_noComboBox.SelectedIndex = -1
                    Vendor_handling_codeComboBox.SelectedIndex = -1
                    Freight_codeComboBox.SelectedIndex = -1
                Catch ex As Exception

                End Try

            Catch ex As Exception

            End Try


        End If

        ' For user stockpiles 4 and 6 freight selection is disabled. Elsewhere the first freight
        ' row is selected, and the error raised when the list is empty is ignored.
        If Login.userStockpileId = 4 Or Login.userStockpileId = 6 Then
            Freight_codeComboBox.Enabled = False
        Else
            Freight_codeComboBox.Enabled = True
            Try
                Freight_codeComboBox.SelectedIndex = 0

            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Picking a grid row copies vehicle name (column 2) and block (column 3), takes stockpileId
    ''' from the label, and locks the vehicle number. CellClick below does the same.
    ''' </summary>
    Private Sub TrxDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TrxDataGridView.CellContentClick
        Vehicle_nameComboBox.Text = TrxDataGridView.CurrentRow.Cells(2).Value.ToString
        BlockComboBox.Text = TrxDataGridView.CurrentRow.Cells(3).Value.ToString
        stockpileId = Stockpile_idLabel1.Text
        Vehicle_noTextBox.ReadOnly = True
    End Sub

    Private Sub TrxDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles TrxDataGridView.CellClick
        Vehicle_nameComboBox.Text = TrxDataGridView.CurrentRow.Cells(2).Value.ToString
        BlockComboBox.Text = TrxDataGridView.CurrentRow.Cells(3).Value.ToString
        stockpileId = Stockpile_idLabel1.Text
        Vehicle_noTextBox.ReadOnly = True
    End Sub


    ''' <summary>
    ''' The checked state decides whether a freight supplier applies. When it does, freightId takes
    ''' the combo's current SelectedValue.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.CheckState = 1 Then
            Freight_codeComboBox.Enabled = False
            freightId = 0
        ElseIf CheckBox2.CheckState = 0 Then
            Freight_codeComboBox.Enabled = True
            freightId = Freight_codeComboBox.SelectedValue

        End If
    End Sub
End Class
