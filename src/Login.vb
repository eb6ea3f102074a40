Imports System.IO.Ports
Imports System.Management
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports Renci.SshNet
Imports System.Net.Sockets

''' <summary>
''' Login form whose Button1 handler checks the typed user name and password against the database in
''' connection2. On a single match it fills the public user fields and the stockpile list, stores a
''' detected serial port, then shows Home and hides itself.
''' </summary>
Public Class Login
    Dim con As MySqlConnection
    Dim cmd As MySqlCommand
    Dim reader As MySqlDataReader
    ''' <summary>
    ''' Late-bound WMI objects created as field initializers, so they run when the form instance is
    ''' constructed, before Load.
    ''' </summary>
    Dim objWMIService = GetObject("winmgmts:\\.\root\cimv2")
    Dim colItems = objWMIService.ExecQuery("Select Manufacturer from Win32_PnPSignedDriver")
    Public connection2 As String = "port=3305;server=127.0.0.1;user id=root;database=syriria;SslMode=None"
    Public connection As String = "server=127.0.0.1;user id = root; database = evbezo_inventory;password = <DB_PASSWORD>;SslMode=None"
    Public connection3 As String = "server=127.0.0.1;user id = root; database = evbezo_inventory;password = <DB_PASSWORD>"
    Public localip As String = My.Settings.CentralDbHost


    ''' <summary>
    ''' userId, userName and userStockpileId are overwritten from the matched user row on each login
    ''' attempt.
    ''' </summary>
    Public userId As String
    Public level As String
    Public userName As String
    Public useport As String = ""
    Public userStockpileId As Integer
    ''' <summary>
    ''' Set to 2 when role_checkbox is checked, otherwise 1; it selects which option_timbangan row
    ''' receives the detected port.
    ''' </summary>
    Public id_opt As Integer

    Dim myport As Array
    Dim connectionInfo As Renci.SshNet.PasswordConnectionInfo
    Dim client As Renci.SshNet.SshClient
    Dim portfw As Renci.SshNet.ForwardedPortLocal
    Dim countuser As Integer
    Dim stockpile As String
    Dim p As Process()
    Dim cs As Management.ManagementObjectSearcher
    ''' <summary>
    ''' Looks up processes by name; only when more than one exists does it kill each one whose Id
    ''' differs from the current process. A kill that throws is ignored, so the loop still reaches
    ''' the remaining processes.
    ''' </summary>
    Private Sub CheckIfRunning()
        p = Process.GetProcessesByName("SyriRia")

        If p.Count > 1 Then
            For Each ps As Process In p
                Try
                    If ps.Id <> Process.GetCurrentProcess().Id Then ps.Kill()
                Catch e As Exception
                End Try
            Next
        End If
    End Sub
    ''' <summary>
    ''' Runs the duplicate-instance check before the user can interact with the form.
    ''' </summary>
    Private Sub Login_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CheckIfRunning()

    End Sub
    ''' <summary>
    ''' Any exception from the ping, such as an unresolvable host, yields False instead of
    ''' propagating.
    ''' </summary>
    Public Function HaveInternetConnection() As Boolean
        Try
            Return My.Computer.Network.Ping(My.Settings.SshHost)
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Opens SSH to the configured host on port 8181 and forwards local 3306 to 3306 on the remote
    ''' side. It then points connection through that tunnel and looks the user up by name only.
    ''' </summary>
    Private Function loginSsh()
        connectionInfo = New PasswordConnectionInfo(My.Settings.SshHost, 8181, My.Settings.LoginSshUser, My.Settings.LoginSshPassword)
        connectionInfo.Timeout = System.TimeSpan.FromSeconds(30)
        client = New SshClient(connectionInfo)
        client.Connect()
        If client.IsConnected Then
            portfw = New ForwardedPortLocal("127.0.0.1", 3306, "127.0.0.1", 3306)
            client.AddForwardedPort(portfw)
            portfw.Stop()
            portfw.Start()
            connection = "server=127.0.0.1;port = 3306; user id = root; database = provident_inventory;password = <DB_PASSWORD>"
            MessageBox.Show("Connected")


            con = New MySqlConnection
            con.ConnectionString = connection

            Try
                con.Open()

                Dim str = "select * from user where user_name = @user_name"
                cmd = New MySqlClient.MySqlCommand(str, con)
                cmd.Parameters.AddWithValue("@user_name", txtusername.Text)
                reader = cmd.ExecuteReader
                Dim count As Integer
                count = 0
                ' Each row overwrites userId and userName, and count records how many rows
                ' matched.
                While reader.Read
                    userId = reader(0)
                    userName = reader(3)
                    count = count + 1
                End While

                ' Exactly one row is required; zero rows or duplicate names both fall through to
                ' the failure message.
                If count = 1 Then
                    Me.User_stockpileTableAdapter.Fill(Me.SyririaDataSet.user_stockpile)
                    Dim jumlahuserstockpile As Integer
                    jumlahuserstockpile = Me.SyririaDataSet.user_stockpile.Rows.Count
                    For i As Integer = 0 To jumlahuserstockpile - 1

                        ' Builds a comma-terminated list, so stockpile ids 3 and 7 give "3,7,".
                        stockpile = stockpile + Me.SyririaDataSet.user_stockpile.Rows(i)("stockpile_id").ToString + ","
                    Next
                    Dim abc As String
                    abc = stockpile.Substring((stockpile.Length - 1), 1)

                    MessageBox.Show(stockpile)

                    MessageBox.Show("login sukses")

                    Home.Show()
                    Me.Hide()
                Else
                    MessageBox.Show("Login gagal")
                End If

            Catch ex As MySqlException
                MessageBox.Show(ex.Message)
            Finally
                ' Runs whether or not the query succeeded, so the tunnel and SSH session last only
                ' for this lookup.
                con.Close()
                con.Dispose()
                portfw.Stop()
                client.Disconnect()
                client.Dispose()
            End Try

        Else
            ' When the SSH session is not connected, connection is switched to the local database.
            connection = "server=localhost; user id = root; database = syriria;"
            MessageBox.Show("Fail")
        End If
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        con = New MySqlConnection
        con.ConnectionString = connection2
        Dim count As Integer
        Dim str As String
        Dim jumlahuserstockpile As Integer
        If role_checkbox.CheckState = CheckState.Checked Then
            id_opt = 2
        Else
            id_opt = 1
        End If
        Try

            Dim com As String
            con.Open()
            str = "select * from user where user_name = @user_name and password2 = @password2 "
            cmd = New MySqlClient.MySqlCommand(str, con)
            cmd.Parameters.AddWithValue("@user_name", txtusername.Text)
            cmd.Parameters.AddWithValue("@password2", txtpassword.Text)
            reader = cmd.ExecuteReader
            count = 0
            ' Fields are assigned per row; the count check below rejects the result if more than
            ' one row matched.
            While reader.Read
                userId = reader("user_id")
                userName = reader("user_name")
                count = count + 1
                userStockpileId = reader("stockpile_id")

            End While

            If count = 1 Then

                ' Loads only this user's stockpile rows into the dataset table that the loop below
                ' reads.
                Me.User_stockpileTableAdapter.FillByUserId(Me.SyririaDataSet.user_stockpile, userId)
                jumlahuserstockpile = Me.SyririaDataSet.user_stockpile.Rows.Count
                For b As Integer = 0 To jumlahuserstockpile - 1
                    ' stockpile is a form field and is not cleared here, so ids append to whatever
                    ' it already held.
                    stockpile += Me.SyririaDataSet.user_stockpile.Rows(b)("stockpile_id").ToString + ","
                Next

                If Not String.IsNullOrEmpty(stockpile) Then
                    ' Drops the trailing comma, turning "3,7," into "3,7"; with no rows stockpile
                    ' stays empty and is left unchanged.
                    stockpile = stockpile.Substring(0, stockpile.Length - 1)
                End If
                MessageBox.Show("login sukses")


                cs = New Management.ManagementObjectSearcher("SELECT * FROM Win32_PnPEntity")
                ' For every serial port name, scans all PnP entities. A match needs one of three
                ' manufacturer values and a Name containing the port in parentheses, e.g. COM4
                ' matches a Name containing "(COM4)".
                For Each Port As String In My.Computer.Ports.SerialPortNames
                    For Each service As ManagementBaseObject In cs.Get()
                        ' found the driver entity
                        Dim ManufactureValue As Object = service("manufacturer")

                        If (ManufactureValue = "ATEN" Or ManufactureValue = "Prolific" Or ManufactureValue = "wch.cn") AndAlso Convert.ToString(service("Name")).Contains("(" & Port & ")") Then

                            ' The reader must be closed before another command runs on the same
                            ' connection, because MySQL allows one open reader per connection.
                            reader.Close()
                            com = "Update option_timbangan set com=@com where id_opt = @id_opt "
                            Dim update As MySqlCommand
                            update = New MySqlCommand(com, con)
                            update.Parameters.AddWithValue("@com", Port)
                            update.Parameters.AddWithValue("@id_opt", CStr(id_opt))
                            ' Every match issues an update, so when several ports match, the last
                            ' one processed is the value left in the row.
                            update.ExecuteNonQuery()
                        End If
                    Next

                Next

                Home.Show()
                Me.Hide()
            Else
                MessageBox.Show("Login gagal")
            End If
            ' Reached only when no exception occurred. Only MySqlException is caught; the Finally
            ' block disposes the connection in every case.
            con.Close()
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Dispose()
        End Try
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Application.Exit()
    End Sub
    ''' <summary>
    ''' Writes a debug line for each PnP entity whose manufacturer is ATEN. It carries no Handles
    ''' clause, so it runs only if wired elsewhere.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs)


        cs = New Management.ManagementObjectSearcher("SELECT * FROM Win32_PnPEntity")
        For Each service As ManagementBaseObject In cs.Get()
            ' found the driver entity
            Dim ManufactureValue As Object = service("manufacturer")
            If ManufactureValue = "ATEN" Then
                Debug.WriteLine(service("manufacturer").ToString + "success")
            End If
        Next

    End Sub
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub
End Class
