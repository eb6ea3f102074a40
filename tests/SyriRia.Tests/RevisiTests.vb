''' <summary>
''' Revision requests: Revisi (Report's Revisi button), RevisiTiket (Home's Revisi Tiket button)
''' and their vendor picker VendorData, against the local database and, through their SSH
''' tunnel, the central stand-in.
''' </summary>
<Collection("env")>
Public Class RevisiTests
    Implements IDisposable

    ''' <summary>
    ''' Stockpile 71: vendors 701 (the weighings' own, PO-701) and 702 (PO-702a, PO-702b) have
    ''' contracts there; 703 is inactive; 704 supplies stockpile 72 only. A weighing of 30,000 sent,
    ''' 45,000 bruto, 16,000 tara.
    ''' </summary>
    Private Shared Function Weighing(slip As String) As String
        ' INSERT IGNORE with fixed ids lets every test call Weighing without duplicate-key
        ' failures; the vendors, contracts and links are added only when absent.
        Env.Local("INSERT IGNORE INTO vendor (vendor_id, vendor_code, vendor_name, active) VALUES (701, 'V701', 'Arang Jaya', 1), (702, 'V702', 'Batu Bara Makmur', 1), (703, 'V703', 'Cahaya Makmur', 0), (704, 'V704', 'Dewi Makmur', 1)")
        Env.Local("INSERT IGNORE INTO contract (contract_id, po_no, contract_no, vendor_id, entry_date) VALUES (701, 'PO-701', 'K-701', 701, NOW()), (702, 'PO-702a', 'K-702a', 702, NOW()), (703, 'PO-702b', 'K-702b', 702, NOW()), (704, 'PO-703', 'K-703', 703, NOW()), (705, 'PO-704', 'K-704', 704, NOW())")
        ' Stockpile 71 links contracts 701 to 704 (of vendors 701, 702, 702 and 703), and
        ' stockpile 72 links contract 705 of vendor 704. Link 703 belongs to PO-702b, which the
        ' submit test expects back as 703.
        Env.Local("INSERT IGNORE INTO stockpile_contract (stockpile_contract_id, stockpile_id, contract_id) VALUES (701, 71, 701), (702, 71, 702), (703, 71, 703), (704, 71, 704), (705, 72, 705)")
        ' The weighing itself is a plain INSERT found by its slip, so each test passes its own
        ' slip. Netto 29000 is 45000 bruto − 16000 tara, against 30000 sent.
        Env.Local("INSERT INTO transaction_timbangan (slip, truck_status, stockpile_id, vendor_id, stockpile_contract_id, vehicle_no, driver, send_weight, bruto_weight, tarra_weight, netto_weight, entry_by) VALUES (@p0, 2, 71, 701, 701, 'KT7101', 'Udin', 30000, 45000, 16000, 29000, 1)", slip)
        ' Login's userId "7" is what the submitted requests carry as entry_by.
        Ui.Run(Sub() Ui.Forms.Login.userId = "7")
        ' The id is returned as text because OnRevisi and OnRevisiTiket assign it to Home.trxId.
        Return Env.Local("SELECT transaction_id FROM transaction_timbangan WHERE slip = @p0", slip).Rows(0)(0).ToString()
    End Function

    ''' <summary>
    ''' Runs open, which must show a T modally, and runs steps on that form once it is up. While
    ''' they run the form is left open (the message boxes they raise are answered as usual); it is
    ''' cancelled afterwards if they neither hid nor closed it.
    ''' </summary>
    Private Shared Sub Modal(Of T As Form)(open As Action, steps As Action(Of T))
        ' ran, failure and closing are captured by the lambdas below and read after open returns,
        ' once the dialog has ended.
        Dim ran = False
        Dim failure As Exception = Nothing
        ' pickFailure is shared, so it is cleared here to keep a failure from an earlier picker
        ' out of this call.
        pickFailure = Nothing
        Dim busy As Action(Of T) = Nothing
        ' busy does nothing but pass itself to Ui.Answer again each time it runs.
        busy = Sub(f) Ui.Answer(busy)
        Ui.Answer(Of T)(Sub(f)
                            Ui.Answer(busy)
                            Dim closing = False
                            ' closing records a close started by the steps, since the form can
                            ' still be Visible while it is closing.
                            AddHandler f.FormClosing, Sub() closing = True
                            ' BeginInvoke queues the steps on the form's thread, so they run from
                            ' the dialog's message loop once ShowDialog has the form up.
                            f.BeginInvoke(New Action(Sub()
                                                         ran = True
                                                         Try
                                                             steps(f)
                                                         Catch ex As Exception
                                                             ' The exception is kept rather than thrown, because
                                                             ' thrown here it would surface in the message loop
                                                             ' instead of the test; it is rethrown after open
                                                             ' returns.
                                                             failure = ex
                                                         End Try
                                                         ' Setting DialogResult on a modal form ends
                                                         ' ShowDialog, so a form the steps left open is
                                                         ' cancelled and open can return.
                                                         If f.Visible AndAlso Not closing Then f.DialogResult = DialogResult.Cancel
                                                     End Sub))
                        End Sub)
        open()
        ' When the vendor picker failed, its exception replaces the steps' own.
        If pickFailure IsNot Nothing Then failure = pickFailure
        ' ExceptionDispatchInfo rethrows with the original stack trace, so an assertion inside the
        ' steps reports where it failed.
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        ' Without this check, an open that never showed T would pass silently.
        Assert.True(ran, GetType(T).Name & " was not shown as a dialog")
    End Sub

    ''' <summary>Opens Revisi as Report's Revisi button does.</summary>
    Private Shared Sub OnRevisi(trxId As String, steps As Action(Of Revisi))
        Ui.Forms.Home.trxId = trxId
        Modal(Of Revisi)(Sub() Ui.Forms.Revisi.ShowDialog(), steps)
    End Sub

    ''' <summary>Opens RevisiTiket from Home's menu for the weighing Home holds.</summary>
    Private Shared Sub OnRevisiTiket(trxId As String, steps As Action(Of RevisiTiket))
        Ui.Forms.Home.trxId = trxId
        ' Here the click on Home's Button7 handler must itself show RevisiTiket as a dialog, or
        ' Modal fails.
        Modal(Of RevisiTiket)(Sub() Ui.Click(Ui.Forms.Home, "Button7_Click"), steps)
    End Sub

    Private Shared pickFailure As Exception

    ''' <summary>
    ''' Answers the next VendorData with act; what act throws cancels the picker and fails the
    ''' steps of Modal.
    ''' </summary>
    Private Shared Sub OnVendorData(act As Action(Of VendorData))
        Ui.Answer(Of VendorData)(Sub(v)
                                     Try
                                         act(v)
                                     Catch ex As Exception
                                         ' The failure is stored for Modal to rethrow, and the
                                         ' picker is cancelled so the dialog returns and the steps
                                         ' go on.
                                         pickFailure = ex
                                         v.DialogResult = DialogResult.Cancel
                                     End Try
                                 End Sub)
    End Sub

    ''' <summary>Picks a vendor in the open VendorData: a click on the row's name.</summary>
    Private Shared Sub ClickRow(v As VendorData, row As Integer)
        ' A negative row stands for the header: no cell is selected, and the handler gets row -1.
        If row >= 0 Then v.VendorDataGridView.CurrentCell = v.VendorDataGridView.Rows(row).Cells(1)
        ' The private CellClick handler is called by reflection with column 1, the name column
        ' that Names reads, as a click there would do.
        GetType(VendorData).GetMethod("VendorDataGridView_CellClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
            Invoke(v, New Object() {v.VendorDataGridView, New DataGridViewCellEventArgs(1, row)})
    End Sub

    Private Shared Function Names(v As VendorData) As String()
        ' Column 1 holds each vendor as "code - name", as the assertions on it show.
        Return v.VendorDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
    End Function

    ''' <summary>Whether the tunnel's local end (127.0.0.1:3306) takes connections.</summary>
    Private Shared Function Tunnel() As Boolean
        Try
            Using c As New Net.Sockets.TcpClient("127.0.0.1", 3306)
                Return True
            End Using
        Catch
            Return False
        End Try
    End Function

    Private Shared Function Rev(central As Boolean, slip As String) As DataTable
        Dim sql = "SELECT * FROM transaction_timbangan_rev WHERE slip = @p0"
        ' Reads revision rows by slip from the central database when central is True, otherwise
        ' from the local one.
        Return If(central, Env.Central(sql, slip), Env.Local(sql, slip))
    End Function

    ''' <summary>
    ''' xUnit disposes the class after each test, so every test starts with Revisi and RevisiTiket
    ''' set to Nothing.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(Sub()
                   Ui.Forms.Revisi = Nothing
                   Ui.Forms.RevisiTiket = Nothing
               End Sub)
    End Sub

    <Fact>
    Public Sub RevisiShowsTheWeighingChosenInReport()
        Dim id = Weighing("RV-LOAD")
        Ui.Run(Sub() OnRevisi(id, Sub(f)
                                      Assert.Equal({"RV-LOAD", "KT7101", "Udin", "Arang Jaya", "PO-701", "K-701"},
                                                   {f.SlipLabel1.Text, f.Vehicle_noTextBox.Text, f.DriverTextBox.Text, f.Vendor_nameTextBox.Text, f.Po_noComboBox.Text, f.Contract_noTextBox.Text})
                                      Assert.Equal({30000, 45000, 16000, 29000}, {CInt(f.Send_weightTextBox.Text), CInt(f.Bruto_weightTextBox.Text), CInt(f.Tarra_weightTextBox.Text), CInt(f.Netto_weightTextBox.Text)})
                                      ' While the dialog is open, the tunnel's local port accepts
                                      ' connections.
                                      Assert.True(Tunnel())
                                  End Sub))
        Assert.Empty(Ui.Messages)
    End Sub

    <Fact>
    Public Sub RevisiTiketShowsTheWeighingHomeHolds()
        Dim id = Weighing("RT-LOAD")
        Ui.Run(Sub() OnRevisiTiket(id, Sub(t)
                                           Assert.Equal({"RT-LOAD", "KT7101", "Udin", "71"}, {t.SlipTextBox.Text, t.Vehicle_noTextBox.Text, t.DriverTextBox.Text, t.Stockpile_idLabel1.Text})
                                           Assert.Equal({30000, 45000, 16000, 29000}, {CInt(t.Send_weightTextBox.Text), CInt(t.Bruto_weightTextBox.Text), CInt(t.Tarra_weightTextBox.Text), CInt(t.Netto_weightTextBox.Text)})
                                           Assert.True(Tunnel())
                                       End Sub))
        Assert.Empty(Ui.Messages)
    End Sub

    ''' <summary>
''' Netto is bruto − tara; shrink is what the truck lost against the send weight, else 0. An empty
''' weight is reported by Calculate and Submit, which sends nothing.
''' </summary>
    <Fact>
    Public Sub CalculateGivesNettoAndShrink()
        Dim id = Weighing("RV-CALC")
        Ui.Run(Sub() OnRevisi(id, Sub(f)
                                      ' Bruto 45000 − tara 16500 = netto 28500, which is 1500
                                      ' below the 30000 sent, so shrink is 1500. "16,500" with a
                                      ' comma is read as 16500.
                                      f.Tarra_weightTextBox.Text = "16,500"
                                      Ui.Click(f, "Button1_Click")
                                      Assert.Equal({"28500", "1500"}, {f.Netto_weightTextBox.Text, f.ShrinkTextBox.Text})
                                      ' Tara 14000 gives netto 31000, above the 30000 sent, so
                                      ' shrink is 0 rather than −1000.
                                      f.Tarra_weightTextBox.Text = "14000"
                                      Ui.Click(f, "Button1_Click")
                                      Assert.Equal({"31000", "0"}, {f.Netto_weightTextBox.Text, f.ShrinkTextBox.Text})
                                      ' An empty tara makes Calculate and Submit raise one message
                                      ' each, which is the count of 2 checked after Modal.
                                      f.Tarra_weightTextBox.Text = ""
                                      Ui.Click(f, "Button1_Click")
                                      Ui.Click(f, "Button3_Click")
                                      Assert.True(f.Visible)
                                  End Sub))
        Assert.Equal(2, Ui.Messages.Count)
        Ui.Run(Sub() OnRevisiTiket(id, Sub(t)
                                           ' On RevisiTiket bruto is changed instead: 44000 −
                                           ' 16000 = 28000, so shrink is 30000 − 28000 = 2000;
                                           ' 47000 gives 31000 and shrink 0.
                                           t.Bruto_weightTextBox.Text = "44000"
                                           Ui.Click(t, "Button1_Click")
                                           Assert.Equal({"28000", "2000"}, {t.Netto_weightTextBox.Text, t.ShrinkTextBox.Text})
                                           t.Bruto_weightTextBox.Text = "47000"
                                           Ui.Click(t, "Button1_Click")
                                           Assert.Equal({"31000", "0"}, {t.Netto_weightTextBox.Text, t.ShrinkTextBox.Text})
                                           t.Bruto_weightTextBox.Text = ""
                                           Ui.Click(t, "Button1_Click")
                                           Ui.Click(t, "Button3_Click")
                                           Assert.True(t.Visible)
                                       End Sub))
        Assert.Equal(2, Ui.Messages.Count)
        ' No revision of RV-CALC reached the central database from either form.
        Assert.Empty(Rev(True, "RV-CALC").Rows)
    End Sub

    <Fact>
    Public Sub SearchPicksAVendorOfTheStockpileAndItsPO()
        Dim id = Weighing("RV-SEARCH")
        Ui.Run(Sub() OnRevisi(id, Sub(f)
                                      OnVendorData(Sub(v)
                                                       Assert.Equal("71", v.Label1.Text)
                                                       ' Only vendors 701 and 702 are offered: 703 is
                                                       ' inactive, and 704 has a contract only at stockpile
                                                       ' 72. Label1 shows the stockpile, 71.
                                                       Assert.Equal({"V701 - Arang Jaya", "V702 - Batu Bara Makmur"}, Names(v))
                                                       v.txtNamaKons.Text = "Makmur"
                                                       Ui.Click(v, "btnSearchNamaKons_Click")
                                                       ' The filter text matches the names of 702, 703 and
                                                       ' 704, yet only 702 remains, so the search keeps the
                                                       ' stockpile and active limits.
                                                       Assert.Equal({"V702 - Batu Bara Makmur"}, Names(v))
                                                       ' A click on the column header, to sort, picks no vendor.
                                                       ClickRow(v, -1)
                                                       Assert.Equal(DialogResult.None, v.DialogResult)
                                                       ClickRow(v, 0)
                                                   End Sub)
                                      Ui.Click(f, "Button7_Click")
                                      Assert.Equal("V702 - Batu Bara Makmur", f.Vendor_nameTextBox.Text)
                                      ' Picking 702 loads its two POs with PO-702b listed first
                                      ' and none selected. Index 1, PO-702a, then fills contract
                                      ' K-702a.
                                      Assert.Equal({"PO-702b", "PO-702a"}, f.Po_noComboBox.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("po_no"))).ToArray())
                                      Assert.Equal(-1, f.Po_noComboBox.SelectedIndex)
                                      f.Po_noComboBox.SelectedIndex = 1
                                      Assert.Equal("K-702a", f.Contract_noTextBox.Text)
                                  End Sub))
        Assert.Empty(Ui.Messages)
        Ui.Run(Sub() OnRevisiTiket(id, Sub(t)
                                           ' Without a filter, row 1 is vendor 702, the second of
                                           ' the two listed.
                                           OnVendorData(Sub(v) ClickRow(v, 1))
                                           Ui.Click(t, "Button7_Click")
                                           Assert.Equal("V702 - Batu Bara Makmur", t.Vendor_nameTextBox.Text)
                                           Assert.Equal(2, t.Po_noComboBox.Items.Count)
                                       End Sub))
    End Sub

    ''' <summary>
    ''' Submit writes the request centrally and locally, closes the dialog and gives Report back;
    ''' SendData doesn't send it a second time.
    ''' </summary>
    <Fact>
    Public Sub SubmitSendsTheRevisionCentrallyAndLocally()
        Dim id = Weighing("RV-SUBMIT")
        Ui.Run(Sub()
                   Ui.Forms.Report.Show()
                   OnRevisi(id, Sub(f)
                                    ' The request: tara 16500 (shrink 1500, as above), vendor 702
                                    ' from row 1, and PO index 0, PO-702b, whose
                                    ' stockpile_contract is 703.
                                    f.Tarra_weightTextBox.Text = "16,500"
                                    OnVendorData(Sub(v) ClickRow(v, 1))
                                    Ui.Click(f, "Button7_Click")
                                    f.Po_noComboBox.SelectedIndex = 0
                                    f.CheckBox4.Checked = True
                                    f.TextBox1.Text = "tara salah"
                                    Ui.Click(f, "Button3_Click")
                                End Sub)
                   Assert.False(Ui.Forms.Revisi.Visible)
                   ' After the submit, Report is enabled again and the dialog is gone.
                   Assert.True(Ui.Forms.Report.Enabled)
                   Ui.Forms.Report.Close()
               End Sub)
        Assert.Equal({"Pengajuan revisi terkirim"}, Ui.Messages)
        ' The tunnel is stopped after the submit.
        Assert.False(Tunnel())
        ' SendData doesn't send the request again (the tests' bare weighings and loadings stay unsent).
        Env.Local("UPDATE transaction_timbangan SET sync_status = 1")
        Env.Local("UPDATE transaction_loading SET sync = 1")
        Ui.Run(Sub()
                   Ui.Click(Ui.Forms.Home, "Button3_Click")
                   Ui.Click(Ui.Forms.GetData, "Button1_Click_1")
                   Ui.Forms.GetData.Close()
               End Sub)
        For Each central In {True, False}
            Dim r = Rev(central, "RV-SUBMIT").Rows.Cast(Of DataRow).Single()
            ' Both copies must hold the same values, for example netto 28500, shrink 1500,
            ' entry_by 7 from Weighing, vendor 702 and stockpile_contract 703.
            Assert.Equal({"30000", "45000", "16500", "28500", "1500", "Udin", "0", "7", "tara salah", "702", "703", "1"},
                         {"send_weight", "bruto_weight", "tara_weight", "netto_weight", "shrink", "driver", "status", "entry_by", "note", "vendor_id", "stockpile_contract_id", "pecah_slip"}.Select(Function(c) r(c).ToString()).ToArray())
        Next
        Assert.Equal("KT7101", Rev(True, "RV-SUBMIT").Rows(0)("vehicle_no"))
        ' Without a vendor Search, both copies keep the weighing's own vendor and contract, and the
        ' ticket copy shows that vendor with the revised weights.
        Dim same = Weighing("RV-SAME")
        Dim lines As String() = Nothing
        Ui.Run(Sub()
                   OnRevisi(same, Sub(f)
                                      f.Tarra_weightTextBox.Text = "17000"
                                      Ui.Click(f, "Button3_Click")
                                  End Sub)
                   Ui.Answer(Of PrintTicketCopy)(Sub(t)
                                                     lines = ReportTests.TicketLines(t).ToArray()
                                                     t.Close()
                                                 End Sub)
                   ' The ticket copy is shown by itself after the submit, and its lines are taken
                   ' in the answer above.
                   Ui.Forms.PrintTicketCopy.ShowDialog()
               End Sub)
        For Each central In {True, False}
            Assert.Equal({"701", "701"}, {Rev(central, "RV-SAME").Rows(0)("vendor_id").ToString(), Rev(central, "RV-SAME").Rows(0)("stockpile_contract_id").ToString()})
        Next
        Assert.Contains("Vendor       : Arang Jaya", lines)
        ' Tara 17000 is printed with a thousands separator, as 17,000.
        Assert.Contains("Tarra        : 17,000", lines)
    End Sub

    <Fact>
    Public Sub RevisiTiketSubmitSendsTheRevisionCentrallyAndLocally()
        Dim id = Weighing("RT-SUBMIT")
        Ui.Run(Sub()
                   Ui.Forms.Home.Show()
                   OnRevisiTiket(id, Sub(t)
                                         ' Only the send weight changes: 29500 against netto 29000
                                         ' gives shrink 500, while bruto, tara and netto keep
                                         ' 45000, 16000 and 29000.
                                         t.Send_weightTextBox.Text = "29500"
                                         t.TextBox1.Text = "kirim salah"
                                         Ui.Click(t, "Button3_Click")
                                     End Sub)
                   Assert.False(Ui.Forms.RevisiTiket.Visible)
                   Assert.True(Ui.Forms.Home.Enabled)
               End Sub)
        Assert.Equal({"Pengajuan revisi terkirim"}, Ui.Messages)
        Assert.False(Tunnel())
        For Each central In {True, False}
            Dim r = Rev(central, "RT-SUBMIT").Rows.Cast(Of DataRow).Single()
            Assert.Equal({"29500", "45000", "16000", "29000", "500", "Udin", "0", "7", "kirim salah"},
                         {"send_weight", "bruto_weight", "tara_weight", "netto_weight", "shrink", "driver", "status", "entry_by", "note"}.Select(Function(c) r(c).ToString()).ToArray())
        Next
    End Sub

    <Fact>
    Public Sub CancelClosesAndStopsTheTunnel()
        Dim id = Weighing("RV-CANCEL")
        ' Used by both forms: Button4 must fire FormClosed and stop the tunnel before the step
        ' returns.
        Dim cancel As Action(Of Form) = Sub(f)
                                            Dim closed = False
                                            AddHandler f.FormClosed, Sub() closed = True
                                            Ui.Click(f, "Button4_Click")
                                            Assert.True(closed)
                                            Assert.False(Tunnel())
                                        End Sub
        Ui.Run(Sub()
                   OnRevisi(id, cancel)
                   Assert.False(Ui.Forms.Revisi.Visible)
                   OnRevisiTiket(id, cancel)
                   Assert.False(Ui.Forms.RevisiTiket.Visible)
               End Sub)
        Assert.Empty(Ui.Messages)
        Assert.Empty(Rev(True, "RV-CANCEL").Rows)
        Assert.Empty(Rev(False, "RV-CANCEL").Rows)
    End Sub

    ''' <summary>
    ''' A slip with a revision request already (local), or whose central stock transaction is in a
    ''' notim (notim_status 0), is refused by both forms and nothing is written.
    ''' </summary>
    <Fact>
    Public Sub SubmitRefusesARevisedOrNotimSlip()
        Dim revised = Weighing("RV-AGAIN")
        Dim notim = Weighing("RV-NOTIM")
        ' RV-AGAIN already has a local request with status 0. RV-NOTIM gets a central weighing
        ' whose `transaction` row links it with notim_status 0.
        Env.Local("INSERT INTO transaction_timbangan_rev (slip, status) VALUES ('RV-AGAIN', 0)")
        Env.Central("INSERT INTO transaction_timbangan (slip) VALUES ('RV-NOTIM')")
        Env.Central("INSERT INTO `transaction` (t_timbangan, notim_status) SELECT transaction_id, 0 FROM transaction_timbangan WHERE slip = 'RV-NOTIM'")
        For Each c In {New With {.id = revised, .msg = "Slip sudah pernah di revisi"},
                       New With {.id = notim, .msg = "Slip sudah dipakai notim, harap contact HO untuk retur"}}
            Ui.Run(Sub() OnRevisi(c.id, Sub(f) Ui.Click(f, "Button3_Click")))
            ' Each form gives exactly that one message for the slip.
            Assert.Equal({c.msg}, Ui.Messages)
            Ui.Run(Sub() OnRevisiTiket(c.id, Sub(t) Ui.Click(t, "Button3_Click")))
            Assert.Equal({c.msg}, Ui.Messages)
        Next
        ' The one local row for RV-AGAIN is the one inserted above, so neither form added another.
        Assert.Equal(1, Rev(False, "RV-AGAIN").Rows.Count)
        Assert.Empty(Rev(False, "RV-NOTIM").Rows)
        Assert.Empty(Env.Central("SELECT * FROM transaction_timbangan_rev WHERE slip IN ('RV-AGAIN', 'RV-NOTIM')").Rows)
    End Sub

    ''' <summary>
    ''' Without a new vendor the request names the weighing's own vendor and PO, also when Report
    ''' reopens Revisi after a request for another vendor; "Without PO" sends the vendor with no PO.
    ''' </summary>
    <Fact>
    Public Sub TheRequestNamesThePickedOrTheWeighingsVendor()
        Dim first = Weighing("RV-NOPO")
        Dim second = Weighing("RV-OWN")
        Ui.Run(Sub() OnRevisi(first, Sub(f)
                                         OnVendorData(Sub(v) ClickRow(v, 1))
                                         Ui.Click(f, "Button7_Click")
                                         f.Po_noComboBox.SelectedIndex = 0
                                         ' CheckBox1 clears the contract number and disables the
                                         ' PO box, and the request then goes out with vendor 702
                                         ' and stockpile_contract_id 0.
                                         f.CheckBox1.Checked = True
                                         Assert.Equal({"", "False"}, {f.Contract_noTextBox.Text, f.Po_noComboBox.Enabled.ToString()})
                                         Ui.Click(f, "Button3_Click")
                                     End Sub))
        ' This request follows one for vendor 702 and has no Search of its own, so it must still
        ' carry the weighing's own 701 / 701.
        Ui.Run(Sub() OnRevisi(second, Sub(f) Ui.Click(f, "Button3_Click")))
        Dim picked = Rev(True, "RV-NOPO").Rows(0), own = Rev(True, "RV-OWN").Rows(0)
        Assert.Equal({"702", "0", "701", "701"}, {picked("vendor_id"), picked("stockpile_contract_id"), own("vendor_id"), own("stockpile_contract_id")}.Select(Function(v) v.ToString()).ToArray())
    End Sub
End Class
