' Records the outbound weighing of loading trucks: a scale on a serial port feeds live readings
' into TimbangTextBox, and the operator saves them against transaction_loading rows in MySQL. The
' usual flow is Button5 (look up the NL for a shipment and fill vehicle, driver and tara), then
' Button6 (copy the live reading), then Button1 (save). Button1 either inserts a new row with a
' generated slip code, or updates the found row with bruto and netto, saves the last camera frame
' and prints a ticket. The fields con, cmd and reader are reused by every handler, and
' trxLoadingId is passed between Button5 and Button1.
Imports MySql.Data.MySqlClient
Imports Renci.SshNet
Public Class TimbangOut
    Dim qry As String
    ''' <summary>
    ''' Each handler assigns a new connection to this field and closes it before returning, so the
    ''' fields hold no live connection between events.
    ''' </summary>
    Dim con As MySqlConnection
    Dim cmd As MySqlCommand
    Dim mysc9 As MySqlCommand
    Dim reader As MySqlDataReader
    Public Delegate Sub SetReceivedText(ByVal ReceivedData As String)

    Dim d As SetReceivedText
    Private q As Queue
    ''' <summary>
    ''' Used by receivedtext to re-enter itself on the UI thread.
    ''' </summary>
    Delegate Sub settextcallback(ByVal [text] As String)
    ''' <summary>
    ''' Picks which option_timbangan row configures the port: 2 when Login.id_opt is 2, otherwise 1.
    ''' </summary>
    Dim id_opt As Integer = 0
    ''' <summary>
    ''' Separator the scale's text stream is split on in receivedtext.
    ''' </summary>
    Public splitt As String = "+"
    Dim connectionInfo As PasswordConnectionInfo
    Dim client As SshClient
    Dim portfw As ForwardedPortLocal
    ''' <summary>
    ''' Result of ScalarQuerycheckTruckInLoading. A value of 0 sends Button6 to the tara box and
    ''' Button1 to the insert path.
    ''' </summary>
    Dim checktruck As Integer
    Dim checkNL As Integer
    ''' <summary>
    ''' slipmax is the counter read from the latest slip_out of the shipment, and slipcount is the
    ''' next one.
    ''' </summary>
    Dim slipmax As Integer
    Dim slipcount As Integer
    Dim netto As Integer
    Dim brutoweight As Integer
    Dim slipcode As String
    Dim conectec As Boolean = False
    Dim syncstatus As Integer = 0
    Dim drv As String
    Dim vno As String
    ''' <summary>
    ''' Set by Button5 when the truck check returns 1, and looked up again in Button1 before the
    ''' update.
    ''' </summary>
    Dim trxLoadingId As Integer = 0
    Public trxId As Integer
    Public trxLoadingId2 As Integer
    ''' <summary>
    ''' These initializers run when the form instance is constructed, before Load, through
    ''' late-bound WMI.
    ''' </summary>
    Private objWMIService As Object = GetObject("winmgmts:\\.\root\cimv2")
    Private colItems As Object = objWMIService.ExecQuery("Select Manufacturer from Win32_PnPSignedDriver")
    Dim cs As System.Management.ManagementObjectSearcher

    Private CAMARA As AForge.Video.DirectShow.VideoCaptureDevice
    ''' <summary>
    ''' Latest camera frame, written by CAPTURAR on the camera's thread and saved by Button1.
    ''' </summary>
    Private BMP As Bitmap
    Dim CAMARAS As New AForge.Video.DirectShow.VideoCaptureDeviceForm
    Dim path_pic_truck_loading_in As String
    Dim path_pic_truck_loading_out As String
    Private Sub TimbangOut_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Fills the shipment list for the logged-in user and selects the first entry. Any
            ' failure here is swallowed, so the form still loads with an empty list.
            ShipmentTableAdapter.FillBytrx(Me.SyririaDataSet.shipment, Login.userId)
            Shipment_codeComboBox.SelectedIndex = 0
            Me.TrxLoadingTableAdapter.FillBytruckStatus(Me.SyririaDataSet.trxLoading)
        Catch ex As Exception

        End Try
        Label2.Text = TrxLoadingTableAdapter.ScalarQuerycountSync

        If Login.id_opt = 2 Then
            id_opt = 2
        Else
            id_opt = 1
        End If

        ' timbangan detail starting
        Dim qry As String
        con = New MySqlConnection
        con.ConnectionString = Login.connection2
        con.Open()


        qry = "select * from option_timbangan where id_opt = @id_opt "
        cmd = New MySqlCommand(qry, con)
        cmd.Parameters.AddWithValue("@id_opt", id_opt.ToString)
        reader = cmd.ExecuteReader()
        ' Port name and baud rate are only assigned while the port is closed, because SerialPort
        ' refuses a PortName change on an open port.
        If SerialPort1.IsOpen = False Then
            Try
                If reader.Read Then
                    SerialPort1.PortName = reader.Item("com").ToString
                    SerialPort1.BaudRate = reader.Item("br").ToString
                End If
            Catch ex As Exception

            End Try
        End If
        SerialEvents.Attach(SerialPort1)
        con.Close()

        'timbangan detail ending
        Me.WindowState = FormWindowState.Maximized
        ' resetform opens the port, so it must come after the settings above have been applied.
        resetform()
    End Sub

    ''' <summary>
    ''' Opens only when closed, so repeat calls from VisibleChanged and Button1 do not fail on an
    ''' already open port. An open error reaches the caller, which wraps the call in Try.
    ''' </summary>
    Private Function SerialPortOpen_timbangan()
        If SerialPort1.IsOpen = False Then
            SerialPort1.Open()
        End If
    End Function
    Private Function SerialPortClose_timbangan()
        SerialPort1.Close()
    End Function
    ''' <summary>
    ''' Builds slipcode from the shipment id and a per-shipment counter taken from the last three
    ''' characters of the newest slip_out. Example: shipment 42 whose newest slip_out ends in 007
    ''' gives slipmax 7, slipcount 8 and slipcode 000042008. With no rows the loop never runs, so
    ''' the counter starts at 001.
    ''' </summary>
    Private Function slipgen()
        Dim uid As Integer = Login.userId
        Try
            con = New MySqlConnection
            con.ConnectionString = Login.connection2
            con.Open()
            Dim mysc9 As MySqlCommand = New MySqlCommand
            Dim qry As String = "SELECT coalesce(RIGHT(slip_out, 3), 0) AS slip FROM transaction_loading WHERE (shipment_id = @shipment_id) ORDER BY transaction_loading_id DESC limit 1"
            mysc9 = New MySqlCommand(qry, con)
            mysc9.Parameters.AddWithValue("@shipment_id", Shipment_codeComboBox.SelectedValue.ToString)
            reader = mysc9.ExecuteReader()
            slipmax = 0
            While (reader.Read())
                If IsDBNull(reader(0)) Then
                    slipmax = 0
                Else
                    slipmax = reader(0)
                End If
            End While

            reader.Close()
            con.Close()
        Catch myerror As MySqlException
            MsgBox(myerror.Message)
            con.Close()
            ' Nothing tells Button1 to stop the insert. The error has already been shown.
            slipcode = Nothing
            Exit Function
        End Try
        slipcount = slipmax + 1
        ' D6 and D3 only pad with zeros. A shipment id above 999999 or a counter above 999 adds
        ' digits instead of truncating.
        slipcode = (CType(Shipment_codeComboBox.SelectedValue, Integer)).ToString("D6") + slipcount.ToString("D3")

    End Function

    ''' <summary>
    ''' Rebinds the grid and reloads it by truck status. Load errors are ignored.
    ''' </summary>
    Private Function fill()
        Try
            TrxLoadingDataGridView.DataSource = TrxLoadingBindingSource

            TrxLoadingTableAdapter.FillBytruckStatus(Me.SyririaDataSet.trxLoading)
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Returns the entry fields to their start state and keeps save disabled until Button6 captures
    ''' a weight. It also reopens the port, showing any open error in a message box.
    ''' </summary>
    Private Function resetform()
        TrxLoadingDataGridView.DataSource = Nothing
        Vehicle_noTextBox.Text = ""
        DriverTextBox.Text = ""
        Bruto_weightTextBox.Text = "0"
        Tara_weightTextBox.Text = "0"
        Netto_weightTextBox.Text = "0"
        Label2.Text = TrxLoadingTableAdapter.ScalarQuerycountSync
        Button1.Enabled = False
        Button6.Enabled = True
        transaction_id_text.Text = ""
        Debug.Write(Shipment_codeComboBox.SelectedValue)

        If SerialPort1.IsOpen = False Then
            Try
                SerialPort1.Open()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Function

    Private Function HaveInternetConnection() As Boolean
        Try
            Return My.Computer.Network.Ping(My.Settings.SshHost)
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Parses pieces at index 2 through Length-2 and keeps the last one whose first six characters
    ''' convert. Example: "a+b+012345kg+067890kg+x" has 5 pieces, so indices 2 and 3 are parsed and
    ''' the result is 67890. Pieces shorter than six characters, or not numeric, throw and are
    ''' skipped. If nothing parses, result stays 0.
    ''' </summary>
    Private Sub receivedtext(ByVal [text] As String)
        Dim msg As String = [text].ToString()
        Dim a As String() = Split(msg, splitt)
        Dim j As String
        Dim i As Object
        Dim result As Integer
        Dim startbyte As Integer = 2

        For i = LBound(a) To UBound(a) Step 1
            If i < startbyte Then
                Continue For
            ElseIf i + startbyte > a.Length Then
                Continue For
            Else
                Try
                    j = (a(i).ToString.Substring(0, 6))
                    result = CInt(j)
                Catch ex As Exception

                End Try

            End If
        Next
        ' DataReceived runs on a worker thread, so the call is re-entered on the UI thread through
        ' BeginInvoke. The parse then runs a second time on the same text.
        If Me.TimbangTextBox.InvokeRequired Then
            Dim x As New settextcallback(AddressOf receivedtext)
            Me.BeginInvoke(x, New Object() {[text]})
        Else
            'Timbang Textbox!
            Me.TimbangTextBox.Text = result.ToString

        End If

    End Sub
    Private Sub SerialPort1_DataReceived(sender As Object, e As IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' Waiting half a second lets more bytes arrive, so ReadExisting sees fuller messages.
        ' Parse errors are discarded.
        Threading.Thread.Sleep(500)

        Try
            Call receivedtext(SerialPort1.ReadExisting)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Clears the entry fields and the shipment selection. Unlike resetform, it leaves the port and
    ''' Button6 as they are.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TrxLoadingDataGridView.DataSource = Nothing
        Shipment_codeComboBox.SelectedIndex = -1
        Vehicle_noTextBox.Text = ""
        DriverTextBox.Text = ""
        Bruto_weightTextBox.Text = "0"
        Tara_weightTextBox.Text = "0"
        Netto_weightTextBox.Text = "0"
        Button1.Enabled = False
        transaction_id_text.Text = ""
    End Sub

    ''' <summary>
    ''' Copies the live reading. Example: tara 12000 with a reading of 35500 gives bruto 35500 and
    ''' netto 23500. A non-numeric bruto or tara box makes the CType conversion throw.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Button1.Enabled = True
        checktruck = TrxLoadingTableAdapter.ScalarQuerycheckTruckInLoading(Vehicle_noTextBox.Text)
        If checktruck = 0 Then
            Tara_weightTextBox.Text = TimbangTextBox.Text
        Else
            Bruto_weightTextBox.Text = TimbangTextBox.Text
            netto = CType(Bruto_weightTextBox.Text, Int32) - CType(Tara_weightTextBox.Text, Int32)
            Netto_weightTextBox.Text = netto
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        If Vehicle_noTextBox.Text = "" Then
            MessageBox.Show("Vehicle No is required")
        ElseIf Shipment_codeComboBox.Text = "" Then
            MessageBox.Show("Shipment Code is required")
        Else
            ' Empty weight boxes become "0" so the Int32 conversions below do not fail.
            If Netto_weightTextBox.Text = "" Then
                Netto_weightTextBox.Text = "0"
            End If
            If Tara_weightTextBox.Text = "" Then
                Tara_weightTextBox.Text = "0"
            End If
            If Bruto_weightTextBox.Text = "" Then
                Bruto_weightTextBox.Text = "0"
            End If

            checktruck = TrxLoadingTableAdapter.ScalarQuerycheckTruckInLoading(Vehicle_noTextBox.Text)
            If checktruck = 0 Then
                slipgen()
                If slipcode Is Nothing Then
                    Exit Sub
                End If
                Debug.WriteLine("insert")
                ' NlTextBox must hold a number for the conversion. fill refreshes the grid, and
                ' resetform below then clears the entry fields.
                Me.TrxLoadingTableAdapter.InsertQuerytrxIn(CType(Bruto_weightTextBox.Text, Int32), CType(Tara_weightTextBox.Text, Int32), CType(Netto_weightTextBox.Text, Int32), Shipment_codeComboBox.SelectedValue, CType(Login.userId, Int32), Date.Now, 0, Vehicle_noTextBox.Text, Date.Now, slipcode, DriverTextBox.Text, CType(NlTextBox.Text, Int32))
                fill()
            ElseIf trxLoadingId.ToString = "" Then
                MessageBox.Show("Pastikan klik 2x Nomor Vechile")
            Else
                ' The port stays closed during the update and ticket print, and is reopened after
                ' the If block.
                SerialPort1.Close()
                syncstatus = 0
                Debug.WriteLine("update")
                Debug.WriteLine(Tara_weightTextBox.Text)
                Debug.WriteLine(Netto_weightTextBox.Text)
                Debug.WriteLine("2")
                Debug.WriteLine(syncstatus)
                Debug.WriteLine(Date.Now)
                Debug.WriteLine(Shipment_codeComboBox.SelectedValue)
                Debug.WriteLine(NlTextBox.Text)
                Debug.WriteLine(Vehicle_noTextBox.Text)
                ' Looks up the id again from shipment, NL and vehicle, replacing the value Button5
                ' stored.
                trxLoadingId = CType(TrxLoadingTableAdapter.ScalarQuerytrxLoadingId(Shipment_codeComboBox.SelectedValue, CType(NlTextBox.Text, Int32), Vehicle_noTextBox.Text), Integer)

                'pic out di update
                con = New MySqlConnection
                con.ConnectionString = Login.connection2
                con.Open()


                qry = "select * from transaction_loading where transaction_loading_id = @transaction_loading_id "
                cmd = New MySqlCommand(qry, con)
                cmd.Parameters.AddWithValue("@transaction_loading_id", trxLoadingId.ToString)
                reader = cmd.ExecuteReader()
                If reader.Read Then
                    ' The picture is named after the row's slip_out. If no row matches, it falls
                    ' back to a fixed not_found.png path.
                    path_pic_truck_loading_out = "C:\gambar_timbangan\loading\truck_out\" + (reader.Item("slip_out").ToString) + ".png"
                Else

                    path_pic_truck_loading_out = "C:\gambar_timbangan\loading\truck_out\not_found.png"
                End If
                reader.Close()
                ' The last frame of the camera (Cam), when one was captured.
                If BMP IsNot Nothing Then
                    BMP.Save(path_pic_truck_loading_out, System.Drawing.Imaging.ImageFormat.Png)
                End If

                ' Sets truck_status to 2 and sync to 0. The weights are sent as the text in the
                ' boxes, and transaction_out as a formatted timestamp string.
                Dim simpan As String = "UPDATE transaction_loading Set bruto_weight=@bruto_weight , netto_weight=@netto_weight , truck_status='2',sync='0',transaction_out=@transaction_out,pic_truck_loading=@pic_truck_loading WHERE transaction_loading_id =@transaction_loading_id "
                mysc9 = New MySqlCommand(simpan, con)
                mysc9.Parameters.AddWithValue("@bruto_weight", Bruto_weightTextBox.Text)
                mysc9.Parameters.AddWithValue("@netto_weight", Netto_weightTextBox.Text)
                mysc9.Parameters.AddWithValue("@transaction_out", DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss"))
                mysc9.Parameters.AddWithValue("@pic_truck_loading", path_pic_truck_loading_out)
                mysc9.Parameters.AddWithValue("@transaction_loading_id", trxLoadingId.ToString)

                Dim i As String
                i = mysc9.ExecuteScalar()
                con.Close()


                ' The print dialog reads the id from Home. ShowDialog blocks, so the port reopens
                ' and the form resets only after the ticket dialog closes.
                Home.trxLoadingId = trxLoadingId
                PrintTicketLoading.ShowDialog()

            End If

            If Me.SerialPort1.IsOpen = False Then
                Try
                    SerialPortOpen_timbangan()
                Catch ex As Exception

                End Try
            End If

            resetform()
        End If


    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Filters the grid by the vehicle number typed in the search box.
        Me.TrxLoadingTableAdapter.FillByvehicleNO(Me.SyririaDataSet.trxLoading, txtvehicleNo.Text)
        TrxLoadingDataGridView.DataSource = TrxLoadingBindingSource
    End Sub

    Private Sub TimbangOut_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.SerialPort1.IsOpen Then
            SerialPortClose_timbangan()
        End If
        ' The Try also covers the case where no camera was ever chosen and CAMARA is Nothing.
        Try
            CAMARA.Stop()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Hides instead of closing, so form state and bindings survive. VisibleChanged reopens the
    ''' port when the form is shown again.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        SerialPort1.Close()
        If CAMARA IsNot Nothing Then
            CAMARA.Stop()
        End If
        Me.Hide()
    End Sub

    Private Sub TimbangOut_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' Home shows the hidden form again without a new Load, so the port closed by CLOSE is
        ' opened here.
        If Me.Visible AndAlso Me.SerialPort1.IsOpen = False Then
            Try
                SerialPortOpen_timbangan()
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Fills vehicle and driver for the chosen shipment and NL. When the truck check returns 1, the
    ''' tara box gets the weight from ScalarQuerybrutoWeightNL and trxLoadingId is stored; otherwise
    ''' tara is 0. A non-numeric NL makes the CType conversion throw.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If Shipment_codeComboBox.Text = "" Then
            MessageBox.Show("Please choose shipment code")
        ElseIf NlTextBox.Text = "" Then
            MessageBox.Show("Please input NL")
        Else
            checkNL = TrxLoadingTableAdapter.ScalarQueryshipmentIdNL(Shipment_codeComboBox.SelectedValue, CType(NlTextBox.Text, Int32))
            If checkNL = 0 Then
                MessageBox.Show("Please register NL for this Shipment Code")
                Vehicle_noTextBox.Text = ""
                DriverTextBox.Text = ""
            Else
                drv = TrxLoadingTableAdapter.ScalarQuerydriverNL(Shipment_codeComboBox.SelectedValue, CType(NlTextBox.Text, Int32))
                vno = TrxLoadingTableAdapter.ScalarQueryvehicleNo(Shipment_codeComboBox.SelectedValue, CType(NlTextBox.Text, Int32))
                Vehicle_noTextBox.Text = vno.ToString
                DriverTextBox.Text = drv.ToString
                checktruck = TrxLoadingTableAdapter.ScalarQuerycheckTruckInLoading(Vehicle_noTextBox.Text)
                If checktruck = 1 Then
                    brutoweight = TrxLoadingTableAdapter.ScalarQuerybrutoWeightNL(Shipment_codeComboBox.SelectedValue, CType(NlTextBox.Text, Int32))
                    trxLoadingId = CType(TrxLoadingTableAdapter.ScalarQuerytrxLoadingId(Shipment_codeComboBox.SelectedValue, CType(NlTextBox.Text, Int32), Vehicle_noTextBox.Text), Integer)
                Else
                    brutoweight = 0
                End If

                Tara_weightTextBox.Text = brutoweight
            End If
        End If
    End Sub

    Private Sub ButtonCAMARA_Click(sender As Object, e As EventArgs) Handles ButtonCAMARA.Click
        If CAMARAS.ShowDialog = DialogResult.OK Then
            ' The old device's handler is removed and the device stopped before switching, so only
            ' one device feeds BMP.
            If CAMARA IsNot Nothing Then
                RemoveHandler CAMARA.NewFrame, AddressOf CAPTURAR
                CAMARA.Stop()
            End If
            CAMARA = CAMARAS.VideoDevice
            AddHandler CAMARA.NewFrame, New AForge.Video.NewFrameEventHandler(AddressOf CAPTURAR)

            CAMARA.Start()
        End If
    End Sub

    Private Sub CAPTURAR(ByVal sender As Object, ByVal eventArgs As AForge.Video.NewFrameEventArgs)
        Try
            ' A clone keeps a copy of the frame that outlives the event. Errors drop the frame and
            ' leave the previous BMP.
            BMP = CType(eventArgs.Frame.Clone, Bitmap)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' When the form was opened with ShowDialog, setting DialogResult closes it with OK.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub Shipment_codeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Shipment_codeComboBox.SelectedIndexChanged

    End Sub

    Private Sub TrxLoadingDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles TrxLoadingDataGridView.CellClick
        con = New MySqlConnection
        con.ConnectionString = Login.connection2
        con.Open()


        Dim qry As String = "select * from transaction_loading where transaction_loading_id = @transaction_loading_id "
        cmd = New MySqlCommand(qry, con)
        ' Column 9 of the current row holds the transaction_loading_id. The camera button and
        ' Button7 are shown only for rows whose truck_status is 1.
        cmd.Parameters.AddWithValue("@transaction_loading_id", TrxLoadingDataGridView.CurrentRow.Cells(9).Value.ToString)
        reader = cmd.ExecuteReader()
        If reader.Read Then

            If reader.Item("truck_status") = 1 Then
                ButtonCAMARA.Show()
                Button7.Show()
            Else
                ButtonCAMARA.Hide()
                Button7.Hide()
            End If
        End If
        con.Close()
    End Sub


    Private Sub TrxLoadingDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TrxLoadingDataGridView.CellContentClick
        ' Column 0 is shown as the vehicle number, and column 9 is copied into transaction_id_text
        ' before weighing is re-enabled.
        MessageBox.Show("Vechile No : " + TrxLoadingDataGridView.CurrentRow.Cells(0).Value.ToString + " Berhasil dipilih")
        Me.transaction_id_text.Text = TrxLoadingDataGridView.CurrentRow.Cells(9).Value.ToString()
        Button6.Enabled = True


    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs)

    End Sub
End Class
