' On load, the form fills the labor, stockpile and pending-truck tables for the logged-in user. It
' reads the scale's serial port name and baud rate from the option_timbangan row picked by
' Login.id_opt. If the SSH host answers a ping, it opens an SSH tunnel that forwards local port
' 3306 to port 3306 on Login.localip. resetform then clears the entry fields and opens the port.
' Scale text reaches receivedtext, which hands itself to the UI thread before writing
' TimbangTextBox. slipgen builds the next slip code from the day's highest slip number.
Imports MySql.Data.MySqlClient

Partial Public Class Timbang
  Inherits System.Windows.Forms.Form

#Region "connect ssh"
#End Region

  Private Sub Timbang_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Me.LaborTableAdapter.FillBytrx(Me.SyririaDataSet.labor)
    Me.StockpileTableAdapter.FillByuserId(Me.SyririaDataSet.stockpile, Login.userId)
    Try
      ' This throws when the user has no stockpiles, and the empty Catch then leaves the combo
      ' unselected.
      Stockpile_nameComboBox.SelectedIndex = 0

    Catch ex As Exception

    End Try

    Me.WindowState = FormWindowState.Maximized

    Me.TrxDataGridView.Font = New Font("Arial", 10)
    Try
      Me.TrxTableAdapter.FillBytruckStatus(Me.SyririaDataSet.trx, Login.userId)
    Catch ex As Exception
    End Try

    BlockComboBox.SelectedItem = 0

    ' Any id_opt other than 2 falls back to option row 1.
    If Login.id_opt = 2 Then
      id_opt = 2
    Else
      id_opt = 1
    End If

    con = New MySqlConnection
    con.ConnectionString = Login.connection2
    con.Open()
    Dim Query As String
    Query = "select * from option_timbangan where id_opt = @id_opt "
    cmd = New MySqlCommand(Query, con)
    cmd.Parameters.AddWithValue("@id_opt", id_opt)
    reader = cmd.ExecuteReader
    ' Port settings change only while the port is closed. If no row matches, the port keeps its
    ' designer values. The br text is converted implicitly to the Integer BaudRate.
    If SerialPort1.IsOpen = False Then
      Try
        If reader.Read Then
          SerialPort1.PortName = reader("com").ToString()
          SerialPort1.BaudRate = reader("br").ToString()
        End If
      Catch ex As Exception
      End Try
    End If
    SerialEvents.Attach(SerialPort1)

    reader.Close()
    con.Close()

    If HaveInternetConnection() = True Then
      connectionInfo = New Renci.SshNet.PasswordConnectionInfo(GetData.host, GetData.hostport, GetData.userssh, GetData.passh)

      connectionInfo.Timeout = TimeSpan.FromSeconds(30)
      client = New Renci.SshNet.SshClient(connectionInfo)
      client.Connect()
      If client.IsConnected = True Then
        conectec = True

        portfw = New Renci.SshNet.ForwardedPortLocal("127.0.0.1", 3306, Login.localip, 3306)
        client.AddForwardedPort(portfw)
        portfw.Start()
      End If
    Else
      MessageBox.Show("No Internet Connection")
    End If

    cekvh = 1
    PictureBox1.Image = Nothing
    Call resetform()

  End Sub

  Private Function SerialPortOpen_timbangan()
    If SerialPort1.IsOpen = False Then
      SerialPort1.Open()
    End If


  End Function

  Private Function SerialPortClose_timbangan()
    SerialPort1.Close()

  End Function

  Public Function HaveInternetConnection() As Boolean
    Dim Result As Boolean
    Try
      Result = My.Computer.Network.Ping(My.Settings.SshHost)
    Catch
      Result = False
    End Try
    Return Result
  End Function

  Private Function slipgen()
    ' CInt turns the date's highest slip number into a number, so a day whose highest is 5 gives
    ' slipcount 6.
    slipmax = TrxTableAdapter.ScalarQuerySlipTimbang(Transaction_dateDateTimePicker.Value.Date)

    slipcount = CInt(slipmax) + 1
    ' For example, stockpile 3, date 7 March, current year 2024 and count 6 give 0307032024006.
    ' The year comes from the clock, not the picker.
    slipcode = Login.userStockpileId.ToString("D2") + Transaction_dateDateTimePicker.Value.Day.ToString("00") + Transaction_dateDateTimePicker.Value.Month.ToString("00") + DateTime.Now.Year.ToString("D4") + slipcount.ToString("D3")

  End Function

  Private Sub receivedtext(ByVal [text] As String)
    Dim i As Object
    Dim sumBy2 As Integer

    Dim received As String = text.ToString
    ' With five pieces, indices 0 and 1 are skipped, and so is index 4 because 4+2 exceeds the
    ' length. Pieces 2 and 3 are parsed, so the last one parsed wins.
    Dim myArray() As String = Split(received, splitt)
    Dim skipCount As Integer = 2

    For i = LBound(myArray) To UBound(myArray)
      If i < skipCount Then
      Else
        If i + skipCount > myArray.Length Then
        Else

          Try
            ' The first six characters are taken. A short or non-numeric piece throws, and sumBy2
            ' keeps its earlier value, which starts at 0.
            Dim weightString As String = myArray(i).ToString.Substring(0, 6)

            sumBy2 = CInt(weightString)
          Catch ex As Exception

          End Try

        End If

      End If
    Next

    ' When called off the UI thread, the raw text is posted back to the form, where the whole
    ' parse reruns and its result is displayed.
    If TimbangTextBox.InvokeRequired Then
      Dim x As New settextcallback(AddressOf receivedtext)
      BeginInvoke(x, New Object() {[text]})
    Else
      TimbangTextBox.Text = sumBy2.ToString
    End If

  End Sub

  Private Function resetform()
    Try
      Me.TrxTableAdapter.FillBytruckStatus(Me.SyririaDataSet.trx, Login.userId)
    Catch ex As Exception
    End Try
    Button7.Enabled = True
    Stockpile_nameComboBox.SelectedIndex = -1
    Po_noComboBox.SelectedIndex = -1
    No_surattugasTextBox.Text = ""
    Contract_noTextBox.Text = ""
    Vehicle_noTextBox.Text = ""
    Vehicle_nameComboBox.SelectedIndex = -1
    DriverTextBox.Text = ""
    Permit_noTextBox.Text = ""
      Send_weightTextBox.Text = "0"
      Bruto_weightTextBox.Text = "0"
      Tarra_weightTextBox.Text = "0"
      Netto_weightTextBox.Text = "0"
    Po_noComboBox.Text = ""
    Vehicle_nameComboBox.SelectedIndex = -1
    Freight_codeComboBox.SelectedIndex = -1
    Labor_nameComboBox.SelectedIndex = -1
    Vendor_handling_codeComboBox.SelectedIndex = -1
    BlockComboBox.SelectedIndex = -1
    CheckBox1.CheckState = 0
    Vendor_nameTextBox.Text = ""
    Freight_codeComboBox.Text = ""
    ' Dropping these data sources empties the dependent combos until a new selection refills them.
    Po_noComboBox.DataSource = Nothing
    Vendor_handling_codeComboBox.DataSource = Nothing
    Freight_codeComboBox.DataSource = Nothing
    CheckBox2.CheckState = 0
    Stockpile_nameComboBox.Enabled = True
    Loading_dateDateTimePicker.Value = System.DateTime.Now
    useSuratTugas = False
    noSuratTugas = 0

    Transaction_dateDateTimePicker.Value = System.DateTime.Now
    Button2.Enabled = True
    CheckBox1.Enabled = True
    Transaction_inDateTimePicker.Value = System.DateTime.Now
    Vehicle_noTextBox.ReadOnly = False

    cekvh = 1
    cekstat = 1
    Pecah_slip2ComboBox.SelectedIndex = -1
    ' The stockpile combo is rebound so the user can pick again from their own stockpiles.
    Stockpile_nameComboBox.DataSource = StockpileBindingSource
    Stockpile_nameComboBox.DisplayMember = "stockpile_name"
    Stockpile_nameComboBox.ValueMember = "stockpile_id"
    ' An open failure, such as a missing or busy port, is swallowed so the form still opens.
    If SerialPort1.IsOpen = False Then
      Try
        SerialPort1.Open()

      Catch ex As Exception

      End Try
    End If

  End Function

End Class
