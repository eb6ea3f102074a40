Imports System.Reflection

''' <summary>
''' Timbang as the user reaches it: log in, Home's first button, then the form's own handlers.
''' User "timbang" works at stockpile 61; "timbang2" at stockpile 62, which the central server sends
''' to the vendor portal and which only the hand weigh-in fills, so that its yard starts empty.
''' </summary>
<Collection("env")>
Public Class TimbangTests
    ''' <summary>
    ''' Seed uses fixed ids shared by the tests that open the form, so it runs only once; the shared
    ''' flag lasts as long as the test process.
    ''' </summary>
    Private Shared seeded As Boolean

    Private Shared Sub Seed()
        If seeded Then Return
        seeded = True
        ' Two stockpiles; user timbang works at 61 and timbang2 at 62.
        Env.Local("INSERT INTO stockpile (stockpile_id, stockpile_code, stockpile_name) VALUES (61, 'T61', 'Timbang Satu'), (62, 'T62', 'Timbang Dua')")
        Env.Local("INSERT INTO user (user_name, password2, stockpile_id) VALUES ('timbang', 'pw', 61), ('timbang2', 'pw', 62)")
        ' Each user is linked to its own stockpile through user_stockpile.
        Env.Local("INSERT INTO user_stockpile (user_id, stockpile_id) SELECT user_id, stockpile_id FROM user WHERE user_name LIKE 'timbang%'")
        Env.Local("INSERT INTO vendor (vendor_id, vendor_code, vendor_name, active) VALUES (610, 'V610', 'Vendor Satu', 1)")
        ' Contract 610 goes with stockpile 61 and 620 with stockpile 62 through the matching
        ' stockpile_contract rows. A hand weigh-in at 62 therefore shows PO-620 and K-620.
        Env.Local("INSERT INTO contract (contract_id, contract_type, po_no, contract_no, vendor_id, entry_date) VALUES (610, 'P', 'PO-610', 'K-610', 610, NOW()), (620, 'P', 'PO-620', 'K-620', 610, NOW())")
        Env.Local("INSERT INTO stockpile_contract (stockpile_contract_id, stockpile_id, contract_id) VALUES (610, 61, 610), (620, 62, 620)")
        Env.Local("INSERT INTO freight (freight_id, freight_code, freight_supplier, active) VALUES (610, 'F610', 'Angkut', 1)")
        ' Cost rows come in pairs per stockpile, 610/6100 for 61 and 620/6200 for 62; the weigh-in
        ' tests expect exactly these ids in the saved row.
        Env.Local("INSERT INTO freight_cost (freight_cost_id, freight_id, stockpile_id, vendor_id, active) VALUES (610, 610, 61, 610, 1), (620, 610, 62, 610, 1)")
        Env.Local("INSERT INTO vendor_handling (vendor_handling_id, vendor_handling_code, vendor_handling_name) VALUES (610, 'H610', 'Bongkar')")
        Env.Local("INSERT INTO vendor_handling_cost (handling_cost_id, vendor_handling_id, stockpile_id, vendor_id) VALUES (6100, 610, 61, 610), (6200, 610, 62, 610)")
        Env.Local("INSERT INTO labor (labor_id, labor_name, active) VALUES (610, 'Buruh', 1)")
        Env.Local("INSERT INTO vehicle (vehicle_id, vehicle_name) VALUES (610, 'Dump')")
        Env.Local("INSERT INTO unloading_cost (unloading_cost_id, vehicle_id, stockpile_id) VALUES (6100, 610, 61), (6200, 610, 62)")
        ' One mutasi header goes to each stockpile; a weigh-in at 62 saves mutasi_id 620.
        Env.Local("INSERT INTO mutasi_header (mutasi_header_id, kode_mutasi, keterangan, stockpile_to, status) VALUES (610, 'M610', 'Pindah', 61, 0), (620, 'M620', 'Pindah', 62, 0)")
        ' The central copy of the stockpiles: vendor_portal 1 on 62 is why timbang2's letter scan
        ' is refused.
        Env.Central("INSERT INTO stockpile (stockpile_id, stockpile_code, stockpile_name, vendor_portal) VALUES (61, 'T61', 'Timbang Satu', 0), (62, 'T62', 'Timbang Dua', 1)")
        Env.Central("INSERT INTO vendor (vendor_id, vendor_code, vendor_name) VALUES (610, 'V610', 'Vendor Satu')")
        Env.Central("INSERT INTO contract (contract_id, contract_type, po_no, contract_no, vendor_id) VALUES (610, 'P', 'PO-610', 'K-610', 610)")
        ' Only stockpile_contract 610 exists centrally, so an online letter resolves to stockpile
        ' 61 and contract K-610.
        Env.Central("INSERT INTO stockpile_contract (stockpile_contract_id, stockpile_id, contract_id) VALUES (610, 61, 610)")
        ' What a queue ticket joins: the vendor portal's contract, vehicle and freight.
        Env.Central("INSERT INTO freight (freight_id, freight_code, freight_supplier, active) VALUES (611, 'F611', 'Truk', 1)")
        ' Chain for queue ticket 6101: contract_vehicle 611 leads to vendor_contract 611, which
        ' joins freight_cost 611 (freight 611) and stockpile_contract 610 (PO-610, K-610).
        Env.Central("INSERT INTO freight_cost (freight_cost_id, freight_id, stockpile_id, vendor_id, active) VALUES (611, 611, 61, 610, 1)")
        Env.Central("INSERT INTO vendor_contract (vendor_contract_id, freight_cost_id, stockpile_contract_id) VALUES (611, 611, 610)")
        Env.Central("INSERT INTO vendor_vehicles (id) VALUES (611)")
        Env.Central("INSERT INTO contract_vehicle (id, vendor_vehicle_id, vendor_contract_id) VALUES (611, 611, 611)")
    End Sub

    ''' <summary>
    ''' Logs in without role_checkbox and opens Timbang through Home's Button1; Seed runs first so
    ''' the user exists.
    ''' </summary>
    Private Shared Sub Open(user As String)
        Seed()
        Ui.Run(Sub()
                   Ui.Forms.Login.txtusername.Text = user
                   Ui.Forms.Login.txtpassword.Text = "pw"
                   Ui.Click(Ui.Forms.Login, "Button1_Click")
                   Ui.Click(Ui.Forms.Home, "Button1_Click")
               End Sub)
    End Sub

    ''' <summary>Logs user in, opens Timbang from Home, runs body on it and closes it.</summary>
    Private Shared Sub WithTimbang(user As String, body As Action(Of Timbang))
        ' Open runs its own Ui.Run. The body runs in a second one, and the Finally closes the form
        ' even when the body fails; the last check confirms the form is gone.
        Open(user)
        Try
            Ui.Run(Sub() body(Ui.Forms.Timbang))
        Finally
            Ui.Run(Sub() Ui.Forms.Timbang.Close())
        End Try
        Ui.Run(Sub() Assert.Null(Application.OpenForms("Timbang")))
    End Sub

    ''' <summary>
    ''' The Scan dialog opens inside the handler, so its answer (typed code and OK) is registered
    ''' before the click. The tests use Button2 for letters and Button9 for queue tickets.
    ''' </summary>
    Private Shared Sub Scan(t As Timbang, handler As String, code As String)
        Ui.Answer(Of Scan)(Sub(s)
                               s.TextBox1.Text = code
                               s.DialogResult = DialogResult.OK
                           End Sub)
        Ui.Click(t, handler)
    End Sub

    ''' <summary>Puts kg on the scale stand-in and lets the form read it.</summary>
    Private Shared Sub Weigh(t As Timbang, kg As Integer)
        ' Unlike TimbangOut's Scale, this only waits, up to 15 seconds in 50 ms steps, and asserts
        ' nothing; the callers check the weight themselves.
        Env.Sh("stubs/scale/weight", kg.ToString(), Path.Combine(Env.Dir, "scale"))
        Dim until = Now.AddSeconds(15)
        Do While t.TimbangTextBox.Text <> kg.ToString() AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>A weigh-in by hand at the user's stockpile: vendor (Search), PO, handling and the rest.</summary>
    Private Shared Sub ByHand(t As Timbang, vehicle As String, permit As String, pecah As Integer, block As String, Optional po As Boolean = True)
        ' The first stockpile entry is chosen. Search (Button7) opens VendorData, answered with
        ' its first row, and then the first PO, handling, labor and vehicle entries are taken.
        t.Stockpile_nameComboBox.SelectedIndex = 0
        Ui.Answer(Of VendorData)(Sub(v)
                                     v.VendorDataGridView.CurrentCell = v.VendorDataGridView.Rows(0).Cells(0)
                                     v.DialogResult = DialogResult.OK
                                 End Sub)
        Ui.Click(t, "Button7_Click")
        ' With po False the PO list is left untouched, which gives "PO is required".
        If po Then t.Po_noComboBox.SelectedIndex = 0
        t.Vendor_handling_codeComboBox.SelectedIndex = 0
        t.Labor_nameComboBox.SelectedIndex = 0
        t.Vehicle_nameComboBox.SelectedIndex = 0
        t.Vehicle_noTextBox.Text = vehicle
        t.DriverTextBox.Text = "Budi"
        t.Send_weightTextBox.Text = "14000"
        t.Permit_noTextBox.Text = permit
        ' An index of -1 leaves no pecah slip chosen, which gives "Pecah Slip harus dipilih".
        t.Pecah_slip2ComboBox.SelectedIndex = pecah
        t.BlockComboBox.Text = block
    End Sub

    ''' <summary>Foto DO: picks the camera, waits for its picture, takes both photos if shoot, closes.</summary>
    Private Shared Sub FotoDo(t As Timbang, shoot As Boolean)
        ' Accepts the camera device dialog that Foto DO opens before its photo dialog.
        Ui.Answer(Of AForge.Video.DirectShow.VideoCaptureDeviceForm)(Sub(f) f.AcceptButton.PerformClick())
        ' take is declared first and assigned after, so the lambda can pass itself back to
        ' Ui.Answer; it keeps doing so until PictureBox3 shows a frame. Only then does it take
        ' both photos (Button1, Button2) if shoot is set, and it closes with OK.
        Dim take As Action(Of Form1) = Nothing
        take = Sub(f)
                   If f.PictureBox3.Image Is Nothing Then
                       Ui.Answer(take) ' no frame from the camera yet
                   Else
                       If shoot Then Ui.Click(f, "Button1_Click")
                       If shoot Then Ui.Click(f, "Button2_Click")
                       f.DialogResult = DialogResult.OK
                   End If
               End Sub
        ' Registered before Button8_Click_2 opens Form1.
        Ui.Answer(take)
        Ui.Click(t, "Button8_Click_2")
    End Sub

    Private Shared Sub CentralLetter(counter As String, vehicle As String)
        ' The letter number is both no_surattugas and counter. Every letter uses
        ' stockpile_contract 610, a send weight of 30000 and status_srtgs 0.
        Env.Central("INSERT INTO surattugas (no_surattugas, stockpile_contract_id, vehicle_no, supir, send_weight, kirim_entry_date, status_srtgs, counter) VALUES (@p0, 610, @p1, 'Joko', 30000, 1733054400000, 0, @p0)", counter, vehicle)
    End Sub

    ''' <summary>
    ''' Counts trucks across tests so that each slip gets a different last three digits.
    ''' </summary>
    Private Shared slips As Integer

    ''' <summary>A truck of stockpile 61 weighed in yesterday (status 1) or weighed in and out (status 2).</summary>
    Private Shared Sub Truck(vehicle As String, status As Integer, counter As String, Optional ssId As Integer = 0)
        ' Incremented first, so the first truck's slip ends in "001". A slip is "61", then
        ' yesterday as ddMMyyyy, then the count in three digits. The permit is "DO-" plus the
        ' vehicle, and ss_id links a queue ticket.
        slips += 1
        Env.Local("INSERT INTO transaction_timbangan (stockpile_contract_id, transaction_date, loading_date, vehicle_no, labor_id, vendor_id, send_weight, bruto_weight, tarra_weight, netto_weight, driver, block, entry_by, entry_date, truck_status, counter, ss_id, transaction_in, stockpile_id, slip, permit_no, pecah_slip, transaction_type, delivery_status) " &
                  "SELECT 610, CURDATE() - INTERVAL 1 DAY, CURDATE() - INTERVAL 1 DAY, @p0, 610, 610, 30000, 12340, 0, 0, 'Joko', 'A', user_id, NOW(), @p1, @p2, @p3, NOW(), 61, @p4, CONCAT('DO-', @p0), 0, 1, 0 FROM user WHERE user_name = 'timbang'",
                  vehicle, status, counter, ssId, "61" & Today.AddDays(-1).ToString("ddMMyyyy") & slips.ToString("D3"))
    End Sub

    ''' <summary>
    ''' Fails unless exactly one transaction row has this vehicle.
    ''' </summary>
    Private Shared Function Row(vehicle As String) As DataRow
        Dim rows = Env.Local("SELECT * FROM transaction_timbangan WHERE vehicle_no = @p0", vehicle).Rows
        Assert.Equal(1, rows.Count)
        Return rows(0)
    End Function

    <Fact>
    Public Sub LetterScannedOnlineFillsTheTruck()
        CentralLetter("610000001", "B 1 ON")
        Truck("B 1 YD", 1, "0") ' a truck in the yard: the form still closes after the scan
        WithTimbang("timbang", Sub(t)
                                   ' A 21-character code: its last 9 characters are the letter.
                                   Scan(t, "Button2_Click", "STG/2024/11/610000001")
                                   Assert.Empty(Ui.Messages)
                                   Assert.Equal({"B 1 ON", "Joko", "30000", "Vendor Satu", "K-610", "Timbang Satu"},
                                                {t.Vehicle_noTextBox.Text, t.DriverTextBox.Text, t.Send_weightTextBox.Text, t.Vendor_nameTextBox.Text, t.Contract_noTextBox.Text, t.Stockpile_nameComboBox.Text})
                                   ' The loading date comes from the kirim_entry_date that
                                   ' CentralLetter writes.
                                   Assert.Equal(#12/1/2024#, t.Loading_dateDateTimePicker.Value.Date)
                                   ' After a letter scan, stockpile and Search stay locked until
                                   ' New.
                                   Assert.False(t.Stockpile_nameComboBox.Enabled)
                                   Assert.False(t.Button7.Enabled)
                               End Sub)
    End Sub

    <Fact>
    Public Sub LetterScannedOfflineComesFromTheLocalDatabase()
        ' A local letter with status 'kirim'; its counter is the last 8 characters of the scanned
        ' code.
        Env.Local("INSERT INTO surattugas (no_surattugas, stockpile_contract_id, vehicle_no, supir, send_weight, status, kirim_entry_date, status_srtgs, counter) VALUES ('ST-2', 610, 'B 2 OF', 'Dedi', 25000, 'kirim', 1733054400000, 0, '61000002')")
        WithTimbang("timbang", Sub(t)
                                   ' No ping reaches the broadcast address: offline, whatever network the machine has.
                                   SyriRia.My.MySettings.Default("SshHost") = "255.255.255.255"
                                   ' The setting is restored in the Finally even if the scan
                                   ' throws, so later tests reach the central database again.
                                   Try
                                       ' A 20-character code: its last 8 characters are the letter.
                                       Scan(t, "Button2_Click", "ST-2/2024/1161000002")
                                   Finally
                                       SyriRia.My.MySettings.Default("SshHost") = "127.0.0.1"
                                   End Try
                                   Assert.Equal({"B 2 OF", "Dedi", "25000", "Vendor Satu", "K-610"},
                                                {t.Vehicle_noTextBox.Text, t.DriverTextBox.Text, t.Send_weightTextBox.Text, t.Vendor_nameTextBox.Text, t.Contract_noTextBox.Text})
                               End Sub)
    End Sub

    <Fact>
    Public Sub QueueTicketFillsTheTruckAndItsDeliveryNote()
        ' Queue ticket 6101 supplies vehicle, driver and delivery number, and its contract_vehicle
        ' 611 leads to the central contract and freight.
        Env.Central("INSERT INTO scan_security (id, no_delivery, no_urut, contract_vehicle_id, no_polisi, driver, send_weight) VALUES (6101, 'SJ-6101', 1, 611, 'B 3 AQ', 'Andi', 20000)")
        WithTimbang("timbang", Sub(t)
                                   Scan(t, "Button9_Click", "6101")
                                   Assert.Empty(Ui.Messages)
                                   Assert.Equal({"B 3 AQ", "Andi", "SJ-6101", "Vendor Satu", "PO-610", "K-610", "611"},
                                                {t.Vehicle_noTextBox.Text, t.DriverTextBox.Text, t.Permit_noTextBox.Text, t.Vendor_nameTextBox.Text, t.Po_noComboBox.Text, t.Contract_noTextBox.Text, t.freight_id_val.Text})
                               End Sub)
    End Sub

    <Fact>
    Public Sub ScansOfUsedCodesTrucksInTheYardAndUnknownCodes()
        ' A used letter (status 2), a truck in the yard (status 1), and a finished truck whose
        ' ss_id 6106 marks that queue ticket as used.
        Truck("B 4 US", 2, "610000004")
        Truck("B 5 IN", 1, "610000005")
        Truck("B 6 TI", 2, "0", 6106)
        WithTimbang("timbang", Sub(t)
                                   Scan(t, "Button2_Click", "610000004")
                                   ' The letter of a truck in the yard lists that truck, to weigh it out.
                                   Scan(t, "Button2_Click", "610000005")
                                   ' The yard list (trx) holds only the truck of that letter.
                                   Assert.Equal({"B 5 IN"}, t.SyririaDataSet.trx.Rows.Cast(Of DataRow).Select(Function(r) r("vehicle_no")))
                                   ' An unknown letter's message ends with the scanned code; an
                                   ' unknown ticket's message has no code.
                                   Scan(t, "Button2_Click", "610000009")
                                   Scan(t, "Button9_Click", "6106")
                                   Scan(t, "Button9_Click", "6109")
                                   Assert.Equal({"Surat Tugas Sudah Terpakai", "Mobil selesai bongkar", "Cannot find Surat Tugas/Rejected610000009",
                                                 "Tiket Antrian Sudah Terpakai", "Cannot find Surat Tugas/Rejected"}, Ui.Messages)
                                   ' None of the five scans filled in a truck.
                                   Assert.Equal("", t.Vehicle_noTextBox.Text)
                               End Sub)
    End Sub

    <Fact>
    Public Sub VendorPortalStockpileTakesNoLetter()
        CentralLetter("620000001", "B 7 VP")
        WithTimbang("timbang2", Sub(t)
                                    ' The refusal comes from timbang2's stockpile 62 having
                                    ' vendor_portal 1 centrally, even though the letter carries
                                    ' contract 610 like every CentralLetter.
                                    Scan(t, "Button2_Click", "620000001")
                                    Assert.Equal({"Wajib menggunakan vendor portal"}, Ui.Messages)
                                    Assert.Equal("", t.Vehicle_noTextBox.Text)
                                End Sub)
    End Sub

    <Fact>
    Public Sub TruckWeighedInByHand()
        WithTimbang("timbang2", Sub(t)
                                    ' Pecah index 1 is saved as pecah_slip 1.
                                    ByHand(t, "B 8 MN", "DO-8", 1, "B")
                                    ' Vendor shows as code - name; freight and handling show as
                                    ' name-vendor code-own code.
                                    Assert.Equal({"Timbang Dua", "V610 - Vendor Satu", "PO-620", "K-620", "Angkut-V610-F610", "Bongkar-V610-H610"},
                                                 {t.Stockpile_nameComboBox.Text, t.Vendor_nameTextBox.Text, t.Po_noComboBox.Text, t.Contract_noTextBox.Text, t.Freight_codeComboBox.Text, t.Vendor_handling_codeComboBox.Text})
                                    Weigh(t, 15000)
                                    ' On a weigh-in, Get puts the scale weight into bruto.
                                    Ui.Click(t, "Button6_Click")
                                    Assert.Equal("15000", t.Bruto_weightTextBox.Text)
                                    Ui.Click(t, "Button1_Click")
                                    Assert.Empty(Ui.Messages)
                                    Assert.Equal("", t.Vehicle_noTextBox.Text)
                                End Sub)
        Dim r = Row("B 8 MN")
        ' Every id comes from stockpile 62's rows, chosen through the first entry of each list.
        Assert.Equal({1, 620, 610, 620, 6200, 610, 6200, 620, 1}, {"truck_status", "stockpile_contract_id", "vendor_id", "freight_cost_id", "handling_cost_id", "labor_id", "unloading_cost_id", "mutasi_id", "pecah_slip"}.Select(Function(c) CInt(r(c))))
        Assert.Equal({15000D, 14000D}, {CDec(r("bruto_weight")), CDec(r("send_weight"))})
        Assert.Equal({"DO-8", "B", "Budi"}, {r("permit_no"), r("block"), r("driver")})
        ' The slip starts with the stockpile id 62 and today's ddMMyyyy, then three digits.
        Assert.Matches("^62" & Now.ToString("ddMMyyyy") & "\d{3}$", r("slip").ToString())
    End Sub

    <Fact>
    Public Sub ScaleWeightShowsLive()
        WithTimbang("timbang", Sub(t)
                                   ' Weigh asserts nothing, so the weight is checked here.
                                   Weigh(t, 23456)
                                   Assert.Equal("23456", t.TimbangTextBox.Text)
                               End Sub)
    End Sub

    <Fact>
    Public Sub ReceivedTextReadsTheScaleFrames()
        ' The form is built directly, without Home, and disposed by Using.
        Ui.Run(Sub()
                   Using t As New Timbang
                       Dim received = GetType(Timbang).GetMethod("receivedtext", BindingFlags.Instance Or BindingFlags.NonPublic)
                       ' Three frames of "+012340" followed by CRLF; the field shows "12340", with
                       ' the sign and leading zero dropped.
                       received.Invoke(t, {String.Concat(Enumerable.Repeat("+012340" & vbCrLf, 3))})
                       Assert.Equal("12340", t.TimbangTextBox.Text)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub TruckWeighedOutAndTicketShown()
        ' Truck sets bruto 12340 and a send weight of 30000.
        Truck("B 9 OUT", 1, "0")
        Dim ticket As New List(Of String)
        Dim trxId As String = Nothing
        WithTimbang("timbang", Sub(t)
                                   t.txtvehicleNo.Text = "B 9 OUT"
                                   Ui.Click(t, "Button4_Click")
                                   t.TrxDataGridView.CurrentCell = t.TrxDataGridView.Rows(0).Cells(0)
                                   ' CellClick is invoked by reflection because setting
                                   ' CurrentCell does not raise it; it loads the row for the
                                   ' weigh-out.
                                   GetType(Timbang).GetMethod("TrxDataGridView_CellClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(t, {t.TrxDataGridView, New DataGridViewCellEventArgs(0, 0)})
                                   Weigh(t, 4340)
                                   Ui.Click(t, "Button6_Click")
                                   ' Tara 4340; netto = 12340 - 4340 = 8000.
                                   Assert.Equal({"4340", "8000"}, {t.Tarra_weightTextBox.Text, t.Netto_weightTextBox.Text})
                                   Ui.Answer(Of PrintTicket)(Sub(p)
                                                                 ticket.AddRange(CType(GetType(PrintTicket).GetField("lines", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(p), List(Of String)))
                                                                 p.Close()
                                                             End Sub)
                                   Ui.Click(t, "Button1_Click")
                                   Assert.Empty(Ui.Messages)
                                   ' Home.trxId must hold the saved transaction's id.
                                   trxId = Ui.Forms.Home.trxId
                               End Sub)
        Dim r = Row("B 9 OUT")
        ' Quantity equals netto; shrink = send 30000 - netto 8000 = 22000.
        Assert.Equal({2D, 4340D, 8000D, 8000D, 22000D}, {"truck_status", "tarra_weight", "netto_weight", "quantity", "shrink"}.Select(Function(c) CDec(r(c))))
        Assert.False(IsDBNull(r("transaction_out")))
        Assert.Equal(r("transaction_id").ToString(), trxId)
        Assert.Contains("Slip         : " & r("slip").ToString(), ticket)
        ' This ticket prints netto with a thousands separator, "8,000", unlike the loading ticket.
        Assert.Contains("Netto        : 8,000", ticket)
    End Sub

    <Fact>
    Public Sub SearchForATruckNotInTheYard()
        WithTimbang("timbang", Sub(t)
                                   t.txtvehicleNo.Text = "B 0 NO"
                                   Ui.Click(t, "Button4_Click")
                                   Assert.Equal({"No Vehicle B 0 NO"}, Ui.Messages)
                               End Sub)
    End Sub

    <Fact>
    Public Sub NewClearsTheLetter()
        CentralLetter("610000010", "B 10 NW")
        WithTimbang("timbang", Sub(t)
                                   Scan(t, "Button2_Click", "610000010")
                                   ' New clears the scanned letter and unlocks stockpile and
                                   ' Search.
                                   Ui.Click(t, "Button3_Click")
                                   ' A cancelled scan, of a letter or a ticket, loads nothing, not even the last letter.
                                   Ui.Click(t, "Button2_Click")
                                   Ui.Click(t, "Button9_Click")
                                   Assert.Equal({"[Scan]", "[Scan]"}, Ui.Messages)
                                   ' After New, the send weight shows "0" rather than blank.
                                   Assert.Equal({"", "", "", "0"}, {t.No_surattugasTextBox.Text, t.Vehicle_noTextBox.Text, t.Vendor_nameTextBox.Text, t.Send_weightTextBox.Text})
                                   Assert.True(t.Stockpile_nameComboBox.Enabled)
                                   Assert.True(t.Button7.Enabled)
                               End Sub)
    End Sub

    <Fact>
    Public Sub FotoDoPhotosAreSavedWithTheWeighIn()
        CentralLetter("610000011", "B 11 FT")
        ' The photo paths "C:\gambar_timbangan\..." are file names in the working directory here.
        Dim photos = Path.Combine(Env.Dir, "photos")
        Directory.CreateDirectory(photos)
        Dim cwd = Environment.CurrentDirectory
        Environment.CurrentDirectory = photos
        Try
            WithTimbang("timbang", Sub(t)
                                       Scan(t, "Button2_Click", "610000011")
                                       ' shoot fills both PictureBox1 and PictureBox2 before the
                                       ' weigh-in is submitted.
                                       FotoDo(t, True)
                                       Assert.NotNull(t.PictureBox1.Image)
                                       Assert.NotNull(t.PictureBox2.Image)
                                       ' The letter supplies the truck; permit, pecah slip and
                                       ' block still have to be given.
                                       t.Permit_noTextBox.Text = "DO-11"
                                       t.Pecah_slip2ComboBox.SelectedIndex = 0
                                       t.BlockComboBox.Text = "A"
                                       Ui.Click(t, "Button1_Click")
                                       Assert.Empty(Ui.Messages)
                                       ' The next truck's Foto DO starts without these photos.
                                       FotoDo(t, False)
                                       Assert.Null(t.PictureBox1.Image)
                                   End Sub)
            Dim r = Row("B 11 FT")
            For Each c In {"pic_file_local", "pic_truck_file_local"}
                Using img = Image.FromFile(r(c).ToString())
                    ' Both saved photos must load as images 640 pixels wide.
                    Assert.Equal(640, img.Width)
                End Using
            Next
        Finally
            Environment.CurrentDirectory = cwd
        End Try
    End Sub

    <Fact>
    Public Sub SubmitRefusesAnIncompleteWeighIn()
        ' Truck gives this row the permit "DO-B 13 OLD", so using that permit again gives "nomor
        ' DO sudah ada".
        Truck("B 13 OLD", 2, "0")
        WithTimbang("timbang", Sub(t)
                                   ' Five attempts, each missing one item, give one message each
                                   ' in this order; none of them saves a row.
                                   ByHand(t, "B 13 CK", "DO-13", -1, "A")
                                   Ui.Click(t, "Button1_Click")
                                   ByHand(t, "B 13 CK", "", 0, "A")
                                   Ui.Click(t, "Button1_Click")
                                   ByHand(t, "B 13 CK", "DO-B 13 OLD", 0, "A")
                                   Ui.Click(t, "Button1_Click")
                                   ByHand(t, "B 13 CK", "DO-13", 0, "A", po:=False)
                                   Ui.Click(t, "Button1_Click")
                                   ByHand(t, "B 13 CK", "DO-13", 0, "")
                                   Ui.Click(t, "Button1_Click")
                                   Assert.Equal({"Pecah Slip harus dipilih", "Nomor DO wajib diisi", "nomor DO sudah ada", "PO is required", "Block is required"}, Ui.Messages)
                               End Sub)
        Assert.Equal(0, Env.Local("SELECT * FROM transaction_timbangan WHERE vehicle_no = 'B 13 CK'").Rows.Count)
    End Sub

    <Fact>
    Public Sub WithoutFreightAndWithoutMutasiSaveNone()
        WithTimbang("timbang", Sub(t)
                                   ByHand(t, "B 14 WO", "DO-14", 0, "A")
                                   ' CheckBox3 disables the mutasi list and CheckBox2 the freight
                                   ' list; both ids are then saved as 0, while the handling cost
                                   ' is still stockpile 61's 6100.
                                   t.CheckBox3.Checked = True
                                   Assert.False(t.mutasiComboBox1.Enabled)
                                   t.CheckBox2.Checked = True
                                   Assert.False(t.Freight_codeComboBox.Enabled)
                                   Ui.Click(t, "Button1_Click")
                                   Assert.Empty(Ui.Messages)
                               End Sub)
        Dim r = Row("B 14 WO")
        Assert.Equal({0, 0, 6100}, {"freight_cost_id", "mutasi_id", "handling_cost_id"}.Select(Function(c) CInt(r(c))))
    End Sub

    <Fact>
    Public Sub ClosingTheFormClosesTheScalePort()
        ' Opened without WithTimbang, so the form is closed directly; closing must also close the
        ' scale port.
        Open("timbang")
        Ui.Run(Sub()
                   Dim t = Ui.Forms.Timbang
                   Assert.True(t.SerialPort1.IsOpen)
                   t.Close()
                   Assert.False(t.SerialPort1.IsOpen)
               End Sub)
    End Sub
End Class
