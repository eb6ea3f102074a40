Imports System.Net.Sockets
Imports MySql.Data.MySqlClient

''' <summary>
''' GetData, opened from Home, against the central server's stand-in through the form's own SSH
''' tunnel (127.0.0.1:3306).
''' </summary>
<Collection("env")>
Public Class GetDataTests
    ''' <summary>Opens GetData from Home, runs the handlers on it, and closes it.</summary>
    Private Shared Sub OnGetData(ParamArray handlers() As String)
        ' Home's Button3_Click opens GetData. The named handlers then run on it in the given
        ' order, inside one Ui.Run.
        Ui.Run(Sub()
                   Ui.Click(Ui.Forms.Home, "Button3_Click")
                   For Each h In handlers
                       Ui.Click(Ui.Forms.GetData, h)
                   Next
                   Ui.Forms.GetData.Close()
               End Sub)
    End Sub

    ''' <summary>A weighing as Timbang saves it: the weigh-in insert, then the weigh-out update.</summary>
    Private Shared Sub AddWeighing(slip As String, vendorId As Object)
        ' truck_status 2 and sync_status 0 make this a finished weighing still to be sent, the
        ' same rows WithNothingNewTheButtonsSaySo marks as synced. Netto 9900 is bruto 18000 less
        ' tarra 8100, and the doubled quote stores it's wet, whose apostrophe the send test checks
        ' on the server.
        Env.Local("INSERT INTO transaction_timbangan (stockpile_contract_id, transaction_date, loading_date, vehicle_no, labor_id, unloading_cost_id, handling_cost_id, freight_cost_id, permit_no, transaction_type, vendor_id, send_weight, bruto_weight, tarra_weight, netto_weight, notes, driver, quantity, handling_quantity, shrink, delivery_status, block, entry_by, entry_date, truck_status, counter, transaction_in, transaction_out, stockpile_id, slip, mutasi_id, pecah_slip, ss_id, user_name, sync_status) " &
                  "VALUES (7, '2024-05-02', '2024-05-01', 'KT 8 GD', 3, 5, NULL, 9, 'P-1', 1, @p1, 10000, 18000, 8100, 9900, 'it''s wet', 'Budi', 9900, 9900, 100, 0, 'A1', 1, '2024-05-02', 2, '12345678', '2024-05-02 08:00:00', '2024-05-02 09:30:00', 1, @p0, 0, 0, 12345678, 'budi', 0)", slip, vendorId)
    End Sub

    Private Shared Function Value(t As DataTable) As Integer
        ' Reads the first column of the first row, so an empty result throws instead of giving 0.
        Return CInt(t.Rows(0)(0))
    End Function

    ''' <summary>The highest id of a table, local or central.</summary>
    Private Shared Function Top(table As String, id As String) As Integer
        ' Table and column are spliced in as text. COALESCE turns an empty table's NULL maximum
        ' into 0.
        Dim sql = "SELECT COALESCE(MAX(" & id & "), 0) FROM " & table
        ' Taking the larger of both databases makes Top + n free in each. For example, a local
        ' maximum of 40 and a central one of 52 give 52, so 53 is unused on both sides.
        Return Math.Max(Value(Env.Local(sql)), Value(Env.Central(sql)))
    End Function

    <Fact>
    Public Sub SendDataUploadsWeighingsLoadingsAndRevisionsAndMarksThemSynced()
        AddWeighing("GD-SEND-1", 4)
        Env.Local("INSERT INTO transaction_loading (bruto_weight, tara_weight, netto_weight, shipment_id, entry_by, entry_date, truck_status, sync, vehicle_no, transaction_in, transaction_out, slip_out, driver, nl) VALUES (30000, 9000, 21000, 3, 1, '2024-05-02 10:00:00', 2, 0, 'KT 9 GD', '2024-05-02 10:00:00', '2024-05-02 11:00:00', 'GD-OUT-1', 'Andi', 4)")
        Env.Local("INSERT INTO transaction_timbangan_rev (send_weight, bruto_weight, tara_weight, netto_weight, shrink, driver, status, entry_by, entry_date, note, slip, vendor_id, stockpile_contract_id, pecah_slip, sync_status) VALUES (10000, 18000, 8000, 10000, 0, 'Budi', 0, '1', '2024-05-03 08:00:00', 'tare fixed', 'GD-SEND-1', '4', '7', 0, 0)")

        ' One press must send all three kinds of pending row and mark each as synced locally.
        OnGetData("Button1_Click_1")

        Dim sent = Env.Central("SELECT netto_weight, notes, transaction_out FROM transaction_timbangan WHERE slip = 'GD-SEND-1'")
        Assert.Equal(1, sent.Rows.Count)
        Assert.Equal(9900D, CDec(sent.Rows(0)("netto_weight")))
        Assert.Equal("it's wet", CStr(sent.Rows(0)("notes")))
        ' Checks that the weigh-out time arrives unchanged, date and time included.
        Assert.Equal(#5/2/2024 9:30:00 AM#, CDate(sent.Rows(0)("transaction_out")))
        ' The loading's netto, 21000, is its bruto 30000 less tara 9000.
        Assert.Equal(21000, Value(Env.Central("SELECT netto_weight FROM transaction_loading WHERE slip_out = 'GD-OUT-1'")))
        Assert.Equal("tare fixed", CStr(Env.Central("SELECT note FROM transaction_timbangan_rev WHERE slip = 'GD-SEND-1'").Rows(0)(0)))

        ' sync_status is read through CBool, so any nonzero value passes.
        Assert.True(CBool(Env.Local("SELECT sync_status FROM transaction_timbangan WHERE slip = 'GD-SEND-1'").Rows(0)(0)))
        Assert.Equal(1, Value(Env.Local("SELECT sync FROM transaction_loading WHERE slip_out = 'GD-OUT-1'")))
        Assert.Equal(1, Value(Env.Local("SELECT sync_status FROM transaction_timbangan_rev WHERE slip = 'GD-SEND-1'")))
        ' Transfer copied the sent weighing into the local transaction table.
        Assert.Equal(1, Value(Env.Local("SELECT COUNT(*) FROM `transaction` x JOIN transaction_timbangan t ON t.transaction_id = x.transaction_id WHERE t.slip = 'GD-SEND-1'")))
    End Sub

    <Fact>
    Public Sub GetVehicleCopiesOnlyCentralRowsAboveTheLocalMaximum()
        Dim last = Top("vehicle", "vehicle_id")
        ' The local row at last + 10 becomes the local maximum that the download compares against.
        Env.Local("INSERT INTO vehicle (vehicle_id, vehicle_name) VALUES (@p0, 'GD local')", last + 10)
        ' Of these, last + 5 lies below the local maximum and must not be copied, while last + 11
        ' and last + 12 lie above it.
        Env.Central("INSERT INTO vehicle (vehicle_id, vehicle_name) VALUES (@p0, 'GD below'), (@p1, 'GD new 1'), (@p2, 'GD new 2')", last + 5, last + 11, last + 12)

        OnGetData("Button5_Click")

        ' Ui.Messages holds the message boxes shown during the run, and exactly one is expected
        ' here.
        Assert.Equal({"sync start"}, Ui.Messages)
        Dim copied = Env.Local("SELECT vehicle_name FROM vehicle WHERE vehicle_id > @p0 ORDER BY vehicle_id", last)
        ' The local rows above last are the local one plus the two new ones, so GD below stayed on
        ' the server.
        Assert.Equal({"GD local", "GD new 1", "GD new 2"}, copied.Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub SyncVesselCopiesNewCentralVessels()
        ' The gap of 3 above both maxima leaves the vessel id unused locally.
        Dim id = Top("master_vessel", "master_vessel_id") + 3
        Env.Central("INSERT INTO master_vessel (master_vessel_id, vessel_name) VALUES (@p0, 'GD vessel')", id)
        Ui.Run(Sub()
                   Ui.Click(Ui.Forms.Home, "Button3_Click")
                   ' syncVessel is called directly on the open form rather than through a button.
                   Ui.Forms.GetData.syncVessel()
                   Ui.Forms.GetData.Close()
               End Sub)
        Assert.Equal("GD vessel", CStr(Env.Local("SELECT vessel_name FROM master_vessel WHERE master_vessel_id = @p0", id).Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub WithNothingNewTheButtonsSaySo()
        Dim last = Top("labor", "labor_id") + 1
        Env.Local("INSERT INTO labor (labor_id, labor_name, pph_tax_id) VALUES (@p0, 'GD same', 1)", last)
        ' The same labor id and name on both sides gives the labor download nothing new.
        Env.Central("INSERT INTO labor (labor_id, labor_name, pph_tax_id) VALUES (@p0, 'GD same', 1)", last)
        ' These three updates clear every row the send button would upload, using the same pending
        ' conditions the weighing, loading and revision rows use, so each of its three parts
        ' reports that everything was already sent.
        Env.Local("UPDATE transaction_timbangan SET sync_status = 1 WHERE sync_status = 0 AND truck_status = 2")
        Env.Local("UPDATE transaction_loading SET sync = 1 WHERE sync = 0")
        Env.Local("UPDATE transaction_timbangan_rev SET sync_status = 1 WHERE sync_status = 0")

        OnGetData("Button7_Click", "Button1_Click_1")

        ' The messages appear in button order: the download's message first, then the send
        ' button's three in weighing, loading and revision order.
        Assert.Equal({"all data sync", "Data Sudah Terkirim", "Data Loading Sudah Terkirim", "Data Revisi Sudah Terkirim"}, Ui.Messages)
    End Sub

    <Fact>
    Public Sub AWeighingTheServerRefusesStaysPendingAndTheOthersAreSent()
        ' The NULL vendor is what the test expects the server to refuse with a SQL syntax error.
        ' The good weighing is added after it, so the sending must go on past the failure.
        AddWeighing("GD-BAD-1", DBNull.Value)
        AddWeighing("GD-GOOD-1", 4)

        OnGetData("Button1_Click_1")

        Assert.Contains(Ui.Messages, Function(m) m.Contains("SQL syntax"))
        Assert.Equal(0, Value(Env.Central("SELECT COUNT(*) FROM transaction_timbangan WHERE slip = 'GD-BAD-1'")))
        Assert.Equal(1, Value(Env.Central("SELECT COUNT(*) FROM transaction_timbangan WHERE slip = 'GD-GOOD-1'")))
        ' The refused weighing keeps sync_status 0, so a later press tries it again.
        Assert.False(CBool(Env.Local("SELECT sync_status FROM transaction_timbangan WHERE slip = 'GD-BAD-1'").Rows(0)(0)))
        ' It is also not copied into the local transaction table, unlike a weighing that was sent.
        Assert.Equal(0, Value(Env.Local("SELECT COUNT(*) FROM `transaction` x JOIN transaction_timbangan t ON t.transaction_id = x.transaction_id WHERE t.slip = 'GD-BAD-1'")))
    End Sub

    <Fact>
    Public Sub GetShipmentCopiesNewShipmentsAndSalesAndRefreshesEachShipmentsOwnStatus()
        Dim last = Top("shipment", "shipment_id")
        Dim sales = Top("sales", "sales_id") + 1
        ' Locally GD-A and GD-B start with status 0. GD-B exists only locally, so it must keep its
        ' status.
        Env.Local("INSERT INTO shipment (shipment_id, shipment_code, shipment_no, sales_id, shipment_status) VALUES (@p0, 'GD-A', 'GD-A', @p1, 0), (@p1, 'GD-B', 'GD-B', NULL, 0)", last + 1, last + 2)
        ' On the server GD-A has status 1 and should refresh the local row, while GD-C at last + 3
        ' is new and should be copied along with its sale.
        Env.Central("INSERT INTO shipment (shipment_id, shipment_code, shipment_no, sales_id, shipment_status) VALUES (@p0, 'GD-A', 'GD-A', @p1, 1), (@p2, 'GD-C', 'GD-C', @p3, 0)", last + 1, last + 2, last + 3, sales)
        Env.Central("INSERT INTO sales (sales_id, sales_no, stockpile_id, salesCode) VALUES (@p0, 'GD-S', 1, NULL)", sales)

        OnGetData("Button9_Click")

        ' A successful download shows no message box.
        Assert.Empty(Ui.Messages)
        Dim local = Env.Local("SELECT shipment_no, shipment_status FROM shipment WHERE shipment_id > @p0 ORDER BY shipment_id", last)
        ' Each row becomes "number status", for example GD-A whose 1 reads as True.
        Assert.Equal({"GD-A True", "GD-B False", "GD-C False"}, local.Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & CBool(r(1))))
        Assert.Equal("GD-S", CStr(Env.Local("SELECT sales_no FROM sales WHERE sales_id = @p0", sales).Rows(0)(0)))
    End Sub

    Private Shared Function Texts(c As ComboBox) As String()
        ' GetItemText gives each item's displayed text, not the bound object.
        Return c.Items.Cast(Of Object).Select(Function(i) c.GetItemText(i)).ToArray()
    End Function

    ''' <summary>
    ''' A vendor, its PO and freight, a labor and a mutasi brought by Get Contract, Get Freight, Get
    ''' Labor and Get Mutasi show in Timbang's lists at once (the server sends no active flag).
    ''' </summary>
    <Fact>
    Public Sub DownloadedRowsShowInTimbangsLists()
        ' Stockpile 81 ties every downloaded row to the local user's stockpile, so Timbang filters
        ' them into its lists.
        Const sp = 81
        Dim v = Top("vendor", "vendor_id") + 1, c = Top("contract", "contract_id") + 1, sc = Top("stockpile_contract", "stockpile_contract_id") + 1
        Dim f = Top("freight", "freight_id") + 1, fc = Top("freight_cost", "freight_cost_id") + 1, l = Top("labor", "labor_id") + 1, m = Top("mutasi_header", "mutasi_header_id") + 1
        Env.Central("INSERT INTO vendor (vendor_id, vendor_code, vendor_name) VALUES (@p0, 'GDV', 'GD Unduh')", v)
        Env.Central("INSERT INTO contract (contract_id, contract_type, po_no, contract_no, vendor_id) VALUES (@p0, 'P', 'GD-PO', 'GD-K', @p1)", c, v)
        Env.Central("INSERT INTO stockpile_contract (stockpile_contract_id, stockpile_id, contract_id, quantity) VALUES (@p0, @p1, @p2, 0)", sc, sp, c)
        Env.Central("INSERT INTO freight (freight_id, freight_code, freight_supplier, pph_tax_id, active) VALUES (@p0, 'GDF', 'GD Angkut', 1, 1)", f)
        Env.Central("INSERT INTO freight_cost (freight_cost_id, freight_id, stockpile_id, vendor_id, active) VALUES (@p0, @p1, @p2, @p3, 1)", fc, f, sp, v)
        Env.Central("INSERT INTO labor (labor_id, labor_name, pph_tax_id) VALUES (@p0, 'GD Buruh', 1)", l)
        ' The mutasi runs from stockpile 61 to 81 and is dated today, and the test expects it to
        ' show as Unduh-GDM in Timbang.
        Env.Central("INSERT INTO mutasi_header (mutasi_header_id, kode_mutasi, total, stockpile_from, stockpile_to, tanggal_mutasi, keterangan, status) VALUES (@p0, 'GDM', 0, 61, @p1, CURDATE(), 'Unduh', 0)", m, sp)
        Env.Local("INSERT INTO stockpile (stockpile_id, stockpile_code, stockpile_name) VALUES (@p0, 'G81', 'Unduh')", sp)
        Env.Local("INSERT INTO user (user_name, password2, stockpile_id) VALUES ('unduh', 'pw', @p0)", sp)
        ' The user_id is auto-assigned, so it is looked up by name to link the user to stockpile
        ' 81.
        Env.Local("INSERT INTO user_stockpile (user_id, stockpile_id) SELECT user_id, stockpile_id FROM user WHERE user_name = 'unduh'")

        ' The four downloads run in this order before Timbang is opened.
        OnGetData("Button2_Click", "Button3_Click", "Button7_Click", "Button10_Click")

        Ui.Run(Sub()
                   Ui.Forms.Login.txtusername.Text = "unduh"
                   Ui.Forms.Login.txtpassword.Text = "pw"
                   Ui.Click(Ui.Forms.Login, "Button1_Click")
                   ' Logging in as unduh makes Home's Button1_Click open Timbang for stockpile 81.
                   Ui.Click(Ui.Forms.Home, "Button1_Click")
                   Dim t = Ui.Forms.Timbang
                   Try
                       Assert.Contains("GD Buruh", Texts(t.Labor_nameComboBox))
                       ' Selecting the stockpile fills the mutasi list checked next.
                       t.Stockpile_nameComboBox.SelectedIndex = 0
                       Assert.Equal({"Unduh-GDM"}, Texts(t.mutasiComboBox1))
                       Dim vendors As String() = Nothing
                       ' The answer must be registered before Button7_Click opens VendorData. It
                       ' records the listed vendors from column 1, picks the first row and
                       ' confirms with OK.
                       Ui.Answer(Of VendorData)(Sub(d)
                                                    vendors = d.VendorDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
                                                    d.VendorDataGridView.CurrentCell = d.VendorDataGridView.Rows(0).Cells(0)
                                                    d.DialogResult = DialogResult.OK
                                                End Sub)
                       Ui.Click(t, "Button7_Click")
                       Assert.Equal({"GDV - GD Unduh"}, vendors)
                       ' The freight list is checked only after a vendor has been chosen.
                       Assert.Equal({"GD Angkut-GDV-GDF"}, Texts(t.Freight_codeComboBox))
                   Finally
                       t.Close()
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' Get Surat Tugas keeps the form's tunnel: pressed twice, then Get Vehicle, each reaches the
    ''' server; a letter not yet received comes down with 0 entry values. Without the server it
    ''' shows the error and the form stays usable.
    ''' </summary>
    <Fact>
    Public Sub GetSuratTugasKeepsTheTunnel()
        ' Both ids lie above the maxima of both databases, so each download must bring its row.
        Dim st = Top("surattugas", "idsurattugas") + 1, c = Top("vehicle", "vehicle_id") + 1
        Env.Central("INSERT INTO surattugas (idsurattugas, no_surattugas, stockpile_contract_id, vehicle_no, supir, send_weight, status, print, status_srtgs, month, year, stockpile_code, counter, note, notetext) " &
                    "VALUES (@p0, 'GD-ST', 1, 'KT 1 ST', 'Joko', 30000, 'kirim', 0, 0, 12, 2024, 'T61', 'GDST0001', '', '')", st)
        Env.Central("INSERT INTO vehicle (vehicle_id, vehicle_name) VALUES (@p0, 'GD ST')", c)

        ' Two presses of the Surat Tugas download and then the vehicle download must all reuse the
        ' form's tunnel.
        OnGetData("Button11_Click", "Button11_Click", "Button5_Click")

        Assert.DoesNotContain(Ui.Messages, Function(m) m.Contains("connect"))
        ' A sum of 0 over the four entry columns is how the test checks that they came down as 0.
        Assert.Equal(1, Value(Env.Local("SELECT COUNT(*) FROM surattugas WHERE idsurattugas = @p0 AND kirim_entry_by + kirim_entry_date + terima_entry_by + terima_entry_date = 0", st)))
        Assert.Equal(1, Value(Env.Local("SELECT COUNT(*) FROM vehicle WHERE vehicle_id = @p0", c)))

        Ui.Run(Sub()
                   ' Setting hostport to 1 before opening makes the form unable to reach the
                   ' server.
                   Ui.Forms.GetData.hostport = 1
                   Ui.Click(Ui.Forms.Home, "Button3_Click")
                   Ui.Click(Ui.Forms.GetData, "Button11_Click")
                   ' Even after failing, the form reaches finish, and the error appears as a
                   ' message.
                   Assert.Equal("finish", Ui.Forms.GetData.Label1.Text)
                   Ui.Forms.GetData.Close()
               End Sub)
        Assert.Contains(Ui.Messages, Function(m) m.Contains("Unable to connect"))
    End Sub

    <Fact>
    Public Sub OpeningGetDataBringsTheTunnelUpAndClosingItFreesThePort()
        ' A second round can only open the tunnel again if the first close freed the port.
        For round = 1 To 2
            Ui.Run(Sub()
                       Ui.Click(Ui.Forms.Home, "Button3_Click")
                       Assert.Empty(Ui.Messages)
                       ' Login.connection is expected to reach the server through the tunnel as
                       ' soon as GetData is open.
                       Using c As New MySqlConnection(Ui.Forms.Login.connection)
                           c.Open()
                       End Using
                       Ui.Forms.GetData.Close()
                   End Sub)
            Assert.Throws(Of SocketException)(Function() New TcpClient("127.0.0.1", 3306))
        Next
    End Sub
End Class
