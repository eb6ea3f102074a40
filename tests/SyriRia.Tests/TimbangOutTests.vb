Imports System.Reflection

''' <summary>
''' TimbangOut, opened from Home by a loading operator: each test has its own stockpile, sales,
''' shipment (id n) and user, and an NL registered for the shipment (a row without slip).
''' </summary>
<Collection("env")>
Public Class TimbangOutTests
    ''' <summary>
    ''' Instance, NonPublic and Public together let reflection find an instance field whatever its
    ''' access; the tests read the form's trxLoadingId and BMP fields and the ticket's lines field
    ''' with these flags.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    ''' <summary>Data of shipment n: NL n, truck "KT n LD" driven by "Driver n".</summary>
    Private Shared Sub Register(n As Integer)
        ' Every id is n, so tests with different n never share rows; stockpile n, sales n and
        ' shipment n form one chain that Open expects to find selected.
        Env.Local("INSERT INTO stockpile (stockpile_id, stockpile_name) VALUES (@p0, @p1)", n, "SP " & n)
        ' @p0 fills both sales_id and stockpile_id, so sales n belongs to stockpile n.
        Env.Local("INSERT INTO sales (sales_id, stockpile_id, entry_date) VALUES (@p0, @p0, NOW())", n)
        Env.Local("INSERT INTO shipment (shipment_id, shipment_no, shipment_code, sales_id, entry_date) VALUES (@p0, @p1, @p2, @p0, NOW())", n, "SHP" & n, "C" & n)
        ' Open logs in as "op" & n with password "pw"; this user's stockpile is n.
        Env.Local("INSERT INTO user (user_name, password2, stockpile_id) VALUES (@p0, 'pw', @p1)", "op" & n, n)
        ' user_id is not given in the insert above, so it is looked up by user name to link the
        ' operator to stockpile n.
        Env.Local("INSERT INTO user_stockpile (user_id, stockpile_id) SELECT user_id, @p1 FROM user WHERE user_name = @p0", "op" & n, n)
        ' The registered NL: nl equals n, truck_status 0, sync 1 and no slip_out. Check with n
        ' finds it, and any other NL gets "Please register NL for this Shipment Code".
        Env.Local("INSERT INTO transaction_loading (shipment_id, nl, vehicle_no, driver, truck_status, sync) VALUES (@p0, @p0, @p1, @p2, 0, 1)", n, "KT " & n & " LD", "Driver " & n)
    End Sub

    ''' <summary>A truck of shipment n already weighed in with tara kg.</summary>
    Private Shared Sub TruckIn(n As Integer, tara As Integer)
        ' Weighed-in truck: truck_status 1, tara as given, bruto and netto 0, sync 0, and entry_by
        ' is op n's user_id. slip_out is n as six digits plus "001": for n = 805 it is
        ' "000805001", as the weigh-out ticket then prints.
        Env.Local("INSERT INTO transaction_loading (shipment_id, nl, vehicle_no, driver, tara_weight, bruto_weight, netto_weight, truck_status, sync, slip_out, transaction_in, entry_date, entry_by) " &
                  "SELECT @p0, @p0, @p1, @p2, @p3, 0, 0, 1, 0, @p4, NOW(), NOW(), user_id FROM user WHERE user_name = @p5",
                  n, "KT " & n & " LD", "Driver " & n, tara, n.ToString("D6") & "001", "op" & n)
    End Sub

    ''' <summary>Logs in as the loading operator of shipment n and opens TimbangOut from Home.</summary>
    Private Shared Function Open(n As Integer) As TimbangOut
        ' Fields are set directly and the click handler is called by name, as Ui.Click does
        ' throughout; unlike the Timbang tests, role_checkbox is checked for this login.
        Dim login = Ui.Forms.Login
        login.Show()
        login.txtusername.Text = "op" & n
        login.txtpassword.Text = "pw"
        login.role_checkbox.Checked = True
        Ui.Click(login, "Button1_Click")
        Ui.Click(Ui.Forms.Home, "Button2_Click")
        Dim f = Ui.Forms.TimbangOut
        Assert.True(f.Visible)
        ' The form must open with shipment n already selected by value, so Check can look up NLs
        ' of that shipment.
        Assert.Equal(n, f.Shipment_codeComboBox.SelectedValue)
        ' Messages raised while logging in and opening are dropped, so each test's Ui.Messages
        ' holds only what its own steps raised.
        Ui.Messages.Clear()
        Return f
    End Function

    ''' <summary>
    ''' Runs act on TimbangOut opened for shipment n, then closes it as the window's close button
    ''' does, which must close it whatever act did.
    ''' </summary>
    Private Shared Sub WithForm(n As Integer, act As Action(Of TimbangOut))
        ' Open, act and Close run in one Ui.Run, and the Finally closes the form even when an
        ' assertion inside act fails.
        Ui.Run(Sub()
                   Dim f = Open(n)
                   Try
                       act(f)
                   Finally
                       f.Close()
                   End Try
               End Sub)
        ' Checked in a separate Ui.Run after the first returns: the form must be gone from
        ' Application.OpenForms, including after act only hid it with CLOSE.
        Ui.Run(Sub() Assert.Null(Application.OpenForms("TimbangOut")))
    End Sub

    ''' <summary>Sets the scale's weight and waits until the form shows it.</summary>
    Private Shared Sub Scale(f As TimbangOut, kg As Integer)
        ' stubs/scale/weight runs with kg in the scale directory, and the form picks the weight up
        ' on its own, so the value has to be waited for.
        Env.Sh("stubs/scale/weight", kg.ToString, Path.Combine(Env.Dir, "scale"))
        ' Polls for up to 20 seconds, pumping messages with DoEvents so the form can update
        ' TimbangTextBox on this thread, with 20 ms between checks.
        Dim until = DateTime.Now.AddSeconds(20)
        Do Until f.TimbangTextBox.Text = kg.ToString OrElse DateTime.Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        ' After a timeout this fails and shows the last text seen instead of letting the test go
        ' on with a stale weight.
        Assert.Equal(kg.ToString, f.TimbangTextBox.Text)
    End Sub

    ''' <summary>
    ''' Check types an NL and clicks Button5; its outcome is read from the form's fields and
    ''' Ui.Messages.
    ''' </summary>
    Private Shared Sub Check(f As TimbangOut, nl As Integer)
        f.NlTextBox.Text = nl.ToString
        Ui.Click(f, "Button5_Click")
    End Sub

    ''' <summary>
    ''' Status 1 is a truck weighed in and 2 one weighed out, as the tests below show; this fails
    ''' unless exactly one row of shipment n has that status.
    ''' </summary>
    Private Shared Function Row(n As Integer, Optional status As Integer = 1) As DataRow
        Dim t = Env.Local("SELECT * FROM transaction_loading WHERE shipment_id = @p0 AND truck_status = @p1", n, status)
        Assert.Equal(1, t.Rows.Count)
        Return t.Rows(0)
    End Function

    <Fact>
    Public Sub CheckNlLoadsTheTruckInOrAsksToRegister()
        Register(802)
        TruckIn(802, 11500)
        WithForm(802, Sub(f)
                          ' An unknown NL raises the message and loads no vehicle.
                          Check(f, 9999)
                          Assert.Equal({"Please register NL for this Shipment Code"}, Ui.Messages)
                          Assert.Equal("", f.Vehicle_noTextBox.Text)
                          Check(f, 802)
                          Assert.Equal("KT 802 LD", f.Vehicle_noTextBox.Text)
                          Assert.Equal("Driver 802", f.DriverTextBox.Text)
                          Assert.Equal("11500", f.Tara_weightTextBox.Text)
                          ' The private trxLoadingId must hold the id of the status-1 row, the
                          ' weighed-in truck that Check loaded.
                          Assert.Equal(Row(802)("transaction_loading_id"), f.GetType().GetField("trxLoadingId", Flags).GetValue(f))
                      End Sub)
    End Sub

    <Fact>
    Public Sub GetTakesTheScaleWeight()
        Register(803)
        WithForm(803, Sub(f)
                          ' Without TruckIn there is only the NL row, so Get (Button6) puts the
                          ' scale weight into tara as a first weighing and enables Submit
                          ' (Button1).
                          Check(f, 803)
                          Scale(f, 12340)
                          Ui.Click(f, "Button6_Click")
                          Assert.Equal("12340", f.Tara_weightTextBox.Text)
                          Assert.True(f.Button1.Enabled)
                      End Sub)
    End Sub

    <Fact>
    Public Sub SubmitInRecordsTheTruck()
        Register(804)
        WithForm(804, Sub(f)
                          Check(f, 804)
                          Scale(f, 12000)
                          Ui.Click(f, "Button6_Click")
                          ' Submitting the weigh-in raises no message and clears the form for the
                          ' next truck.
                          Ui.Click(f, "Button1_Click")
                          Assert.Empty(Ui.Messages)
                          Assert.Equal("", f.Vehicle_noTextBox.Text)
                      End Sub)
        Dim r = Row(804)
        Assert.Equal(12000, r("tara_weight"))
        ' First trip of shipment 804: six-digit shipment number plus trip "001". sync 0 marks the
        ' row as not yet sent.
        Assert.Equal("000804001", r("slip_out"))
        Assert.Equal("KT 804 LD", r("vehicle_no"))
        Assert.Equal("Driver 804", r("driver"))
        Assert.Equal(0, r("sync"))
    End Sub

    <Fact>
    Public Sub SubmitOutRecordsBrutoAndPrintsTicket()
        Register(805)
        TruckIn(805, 12000)
        Dim ticket As New List(Of String)
        WithForm(805, Sub(f)
                          Check(f, 805)
                          ' Tara 12000 is already recorded, so Get takes 30000 as bruto and netto
                          ' is 30000 - 12000 = 18000.
                          Scale(f, 30000)
                          Ui.Click(f, "Button6_Click")
                          Assert.Equal("18000", f.Netto_weightTextBox.Text)
                          ' Registered before the click, because the ticket opens inside
                          ' Button1_Click; the handler copies the lines field declared on
                          ' PrintTicket and closes the ticket.
                          Ui.Answer(Of PrintTicketLoading)(Sub(t)
                                                               ticket.AddRange(CType(GetType(PrintTicket).GetField("lines", Flags).GetValue(t), List(Of String)))
                                                               t.Close()
                                                           End Sub)
                          Ui.Click(f, "Button1_Click")
                          Assert.Empty(Ui.Messages)
                      End Sub)
        ' The weigh-out updates the truck to status 2, with bruto, netto and transaction_out set.
        Dim r = Row(805, 2)
        Assert.Equal(30000, r("bruto_weight"))
        Assert.Equal(18000, r("netto_weight"))
        Assert.False(IsDBNull(r("transaction_out")))
        ' Ticket lines are matched whole, including the padding after each label.
        Assert.Contains("Slip         : 000805001", ticket)
        Assert.Contains("Netto        : 18000", ticket)
    End Sub

    <Fact>
    Public Sub SearchFindsTruckInYard()
        Register(806)
        TruckIn(806, 9000)
        ' "KT 806 OUT" also contains "806" but has status 2, and the NL row has status 0, so a
        ' search listing exactly one row shows that only the weighed-in truck is in the yard.
        Env.Local("INSERT INTO transaction_loading (shipment_id, nl, vehicle_no, truck_status) VALUES (806, 1, 'KT 806 OUT', 2)")
        WithForm(806, Sub(f)
                          f.txtvehicleNo.Text = "806"
                          Ui.Click(f, "Button4_Click")
                          Assert.Equal(1, f.TrxLoadingDataGridView.Rows.Cast(Of DataGridViewRow).Count(Function(x) Not x.IsNewRow))
                          ' Search also loads the found truck into the fields.
                          Assert.Equal("KT 806 LD", f.Vehicle_noTextBox.Text)
                          Assert.Equal("9000", f.Tara_weightTextBox.Text)
                      End Sub)
    End Sub

    <Fact>
    Public Sub NewClearsTheForm()
        Register(807)
        WithForm(807, Sub(f)
                          Check(f, 807)
                          ' A hand-typed tara shows that New (Button3) resets it to "0" rather
                          ' than leaving it blank.
                          f.Tara_weightTextBox.Text = "5"
                          Ui.Click(f, "Button3_Click")
                          Assert.Equal("", f.Vehicle_noTextBox.Text)
                          Assert.Equal("0", f.Tara_weightTextBox.Text)
                          ' New also clears the shipment selection and disables Submit.
                          Assert.Equal(-1, f.Shipment_codeComboBox.SelectedIndex)
                          Assert.False(f.Button1.Enabled)
                      End Sub)
    End Sub

    <Fact>
    Public Sub CloseHidesAndFreesTheScale()
        Register(808)
        WithForm(808, Sub(f)
                          ' The scale port opens with the form. CLOSE (Button2) only hides the
                          ' form but does close the port, and WithForm's Close must still remove
                          ' the form afterwards.
                          Assert.True(f.SerialPort1.IsOpen)
                          Ui.Click(f, "Button2_Click")
                          Assert.False(f.Visible)
                          Assert.False(f.SerialPort1.IsOpen)
                      End Sub)
    End Sub

    ''' <summary>With Cam on, the weigh-out saves the camera's picture under the name it stores.</summary>
    <Fact>
    Public Sub CamPhotoIsSavedWithTheWeighOut()
        Register(809)
        TruckIn(809, 9000)
        WithForm(809, Sub(f)
                          ' Accepts the camera device dialog that ButtonCAMARA opens; the answer
                          ' is registered before the click.
                          Ui.Answer(Of AForge.Video.DirectShow.VideoCaptureDeviceForm)(Sub(d) CType(d.AcceptButton, Button).PerformClick())
                          Ui.Click(f, "ButtonCAMARA_Click")
                          Dim bmp = f.GetType().GetField("BMP", Flags)
                          Dim until = DateTime.Now.AddSeconds(10)
                          ' Waits up to 10 seconds for the first camera frame in the private BMP
                          ' field, so the weigh-out has a picture to save.
                          Do While bmp.GetValue(f) Is Nothing AndAlso DateTime.Now < until
                              Threading.Thread.Sleep(50)
                          Loop
                          Check(f, 809)
                          Scale(f, 20000)
                          Ui.Click(f, "Button6_Click")
                          Ui.Answer(Of PrintTicketLoading)(Sub(t) t.Close())
                          Ui.Click(f, "Button1_Click")
                      End Sub)
        ' pic_truck_loading holds the path of the saved picture, named after the slip; the image
        ' must load with a width, and the file is deleted so that runs leave nothing behind.
        Dim photo = CStr(Row(809, 2)("pic_truck_loading"))
        Assert.EndsWith("000809001.png", photo)
        Using img = Image.FromFile(photo)
            Assert.True(img.Width > 0)
        End Using
        File.Delete(photo)
    End Sub

    ' Rules and branches the jobs rest on.

    <Fact>
    Public Sub CheckAndSubmitNeedTheirFields()
        Register(811)
        WithForm(811, Sub(f)
                          ' Four failures, one message each in this order: Check with no NL,
                          ' Submit with nothing loaded, Check after New cleared the shipment, and
                          ' Submit with no shipment. The vehicle is typed again because New clears
                          ' it.
                          f.NlTextBox.Text = ""
                          Ui.Click(f, "Button5_Click")
                          Ui.Click(f, "Button1_Click")
                          f.NlTextBox.Text = "811"
                          f.Vehicle_noTextBox.Text = "KT 811 LD"
                          Ui.Click(f, "Button3_Click")
                          f.Vehicle_noTextBox.Text = "KT 811 LD"
                          Ui.Click(f, "Button5_Click")
                          Ui.Click(f, "Button1_Click")
                          Assert.Equal({"Please input NL", "Vehicle No is required", "Please choose shipment code", "Shipment Code is required"}, Ui.Messages)
                      End Sub)
        ' Only the NL row is left, so none of the failed submits wrote anything.
        Assert.Equal(1, Env.Local("SELECT * FROM transaction_loading WHERE shipment_id = 811").Rows.Count)
    End Sub

    <Fact>
    Public Sub NextTripOfShipmentGetsNextSlip()
        Register(812)
        TruckIn(812, 10000)
        ' The first trip is marked as weighed out, so there is no truck in the yard. Check loads
        ' no tara ("0") and this becomes a new weigh-in.
        Env.Local("UPDATE transaction_loading SET truck_status = 2 WHERE shipment_id = 812 AND truck_status = 1")
        WithForm(812, Sub(f)
                          Check(f, 812)
                          Assert.Equal("0", f.Tara_weightTextBox.Text)
                          Scale(f, 10100)
                          Ui.Click(f, "Button6_Click")
                          Ui.Click(f, "Button1_Click")
                      End Sub)
        ' Only the new trip has status 1. Its slip counts the earlier trip of the shipment, so the
        ' suffix is "002".
        Assert.Equal("000812002", Row(812)("slip_out"))
    End Sub

    ''' <summary>
    ''' Home shows TimbangOut again with a live weight after CLOSE, and after the window's close
    ''' button once a truck was weighed in and out.
    ''' </summary>
    <Fact>
    Public Sub ReopenedAfterCloseReadsTheScaleAgain()
        Register(810)
        TruckIn(810, 9000)
        WithForm(810, Sub(f)
                          ' After CLOSE, Home must show the same instance again, and Scale proves
                          ' its port reads again.
                          Ui.Click(f, "Button2_Click")
                          Ui.Click(Ui.Forms.Home, "Button2_Click")
                          Assert.Same(f, Ui.Forms.TimbangOut)
                          Scale(f, 4321)
                          Check(f, 810)
                          Ui.Click(f, "Button6_Click")
                          Ui.Answer(Of PrintTicketLoading)(Sub(t) t.Close())
                          Ui.Click(f, "Button1_Click")
                          ' Unlike CLOSE, the close button disposes the form after a weigh-in and
                          ' weigh-out. Home then builds a new TimbangOut, and 4322 differs from
                          ' 4321, so the wait cannot pass on the old value.
                          f.Close()
                          Assert.True(f.IsDisposed)
                          Ui.Click(Ui.Forms.Home, "Button2_Click")
                          Scale(Ui.Forms.TimbangOut, 4322)
                          Ui.Forms.TimbangOut.Close()
                      End Sub)
    End Sub
End Class
