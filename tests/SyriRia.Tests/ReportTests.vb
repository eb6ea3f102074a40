Imports System.Reflection

''' <summary>
''' Report (weighings), ReportLoading (central loadings) and ReportOut (loadings out), opened from
''' Home, with their tickets, the Excel export and the DO photo.
''' </summary>
<Collection("env")>
Public Class ReportTests
    ''' <summary>
    ''' Fixed ids created by LogIn; the shipment's sales row reuses 7101 as its sales_id, and
    ''' AddLoading puts every loading on this shipment.
    ''' </summary>
    Private Const Stockpile As Integer = 71
    Private Const Shipment As Integer = 7101
    ''' <summary>
    ''' Shared by the class's tests: zero until the first LogIn has inserted the user, then that
    ''' user's id, which also becomes entry_by of every weighing and loading added here.
    ''' </summary>
    Private Shared userId As Integer

    ''' <summary>
    ''' Logs in a user of stockpile 71, who exists locally and on the central server with one
    ''' shipment of that stockpile in both.
    ''' </summary>
    Private Shared Sub LogIn()
        ' The rows are inserted only once; later calls go straight to the login, because repeating
        ' these plain INSERTs with the same ids and user name would duplicate them.
        If userId = 0 Then
            Env.Local("INSERT INTO user (user_name, password2, stockpile_id) VALUES ('lapor', 'x', @p0)", Stockpile)
            userId = CInt(Env.Local("SELECT user_id FROM user WHERE user_name = 'lapor'").Rows(0)(0))
            ' The same two inserts go to both databases through the Local and Central wrappers,
            ' which have the delegate's signature so that both fit in one array.
            For Each db In New Func(Of String, Object(), DataTable)() {AddressOf Local, AddressOf Central}
                db("INSERT INTO user_stockpile (user_id, stockpile_id) VALUES (@p0, @p1)", {userId, Stockpile})
                db("INSERT INTO stockpile (stockpile_id, stockpile_name) VALUES (@p0, 'SP Tujuh Satu')", {Stockpile})
            Next
            ' The central user is given the local user_id explicitly, so the id matches on both
            ' sides.
            Env.Central("INSERT INTO user (user_id, user_name) VALUES (@p0, 'lapor')", userId)
            Env.Central("INSERT INTO sales (sales_id, stockpile_id) VALUES (@p0, @p1)", Shipment, Stockpile)
            Env.Central("INSERT INTO shipment (shipment_id, shipment_no, sales_id) VALUES (@p0, 'SH-71', @p0)", Shipment)
            ' Locally the 7101 rows also get an entry_date and a shipment_code, which the central
            ' copies are inserted without.
            Env.Local("INSERT INTO sales (sales_id, stockpile_id, entry_date) VALUES (@p0, @p1, NOW())", Shipment, Stockpile)
            Env.Local("INSERT INTO shipment (shipment_id, shipment_code, shipment_no, sales_id, entry_date) VALUES (@p0, 'SC-1', 'SH-71', @p0, NOW())", Shipment)
        End If
        ' The boxes are filled and the login handler clicked on every call, including the first.
        Ui.Run(Sub()
                   Dim login = Ui.Forms.Login
                   login.txtusername.Text = "lapor"
                   login.txtpassword.Text = "x"
                   Ui.Click(login, "Button1_Click")
               End Sub)
    End Sub

    ''' <summary>A weighed-out truck of today; returns its transaction_id.</summary>
    Private Shared Function AddWeighing(plate As String, netto As Integer, Optional vendor As String = Nothing, Optional pic As String = Nothing) As Integer
        ' Without a vendor, vendor_id is stored as NULL. A named vendor is inserted anew and its
        ' id taken as the highest vendor_id, which holds while this collection's tests run one at
        ' a time.
        Dim vendorId As Object = DBNull.Value
        If vendor IsNot Nothing Then
            Env.Local("INSERT INTO vendor (vendor_name) VALUES (@p0)", vendor)
            vendorId = Env.Local("SELECT MAX(vendor_id) FROM vendor").Rows(0)(0)
        End If
        ' Weights are derived from netto: bruto is netto + 5000 and tarra is 5000, so
        ' AddWeighing("PRN 2", 2500) stores 7500 / 5000 / 2500. The slip is built from the plate,
        ' here "S-PRN 2-001", and a Nothing pic is stored as NULL.
        Env.Local("INSERT INTO transaction_timbangan (transaction_date, vehicle_no, vendor_id, driver, send_weight, bruto_weight, tarra_weight, netto_weight, " &
                  "entry_by, truck_status, slip, transaction_in, transaction_out, stockpile_id, pic_file_local) " &
                  "VALUES (CURDATE(), @p0, @p1, 'Joko', @p2, @p2 + 5000, 5000, @p2, @p3, 2, CONCAT('S-', @p0, '-001'), NOW(), NOW(), @p4, @p5)",
                  plate, vendorId, netto, userId, Stockpile, If(pic, DBNull.Value))
        ' The newest row with that plate is returned; each test uses its own plates.
        Return CInt(Env.Local("SELECT MAX(transaction_id) FROM transaction_timbangan WHERE vehicle_no = @p0", plate).Rows(0)(0))
    End Function

    ''' <summary>
    ''' A loading on shipment 7101 in the local or central database, in and out now or at the
    ''' given time; returns its id.
    ''' </summary>
    Private Shared Function AddLoading(run As Func(Of String, Object(), DataTable), plate As String, netto As Integer, status As Integer, Optional time As Object = Nothing) As Integer
        ' As in AddWeighing, netto drives the weights: bruto is netto + 9000 and tara is 9000. A
        ' Nothing time is sent as DBNull, and COALESCE then uses NOW() for both transaction_in and
        ' transaction_out. The slip becomes "L-" plus the plate, and nl is 7.
        run("INSERT INTO transaction_loading (bruto_weight, tara_weight, netto_weight, shipment_id, entry_by, entry_date, truck_status, sync, vehicle_no, " &
            "transaction_in, transaction_out, slip_out, driver, nl) VALUES (@p0 + 9000, 9000, @p0, @p1, @p2, NOW(), @p3, 0, @p4, " &
            "COALESCE(@p5, NOW()), COALESCE(@p5, NOW()), CONCAT('L-', @p4), 'Andi', 7)",
            {netto, Shipment, userId, status, plate, If(time, DBNull.Value)})
        ' The id is read through the same delegate, so it comes from the database the loading was
        ' written to.
        Return CInt(run("SELECT MAX(transaction_loading_id) FROM transaction_loading WHERE vehicle_no = @p0", {plate}).Rows(0)(0))
    End Function

    ''' <summary>
    ''' Local and Central only adapt Env.Local and Env.Central to Func(Of String, Object(),
    ''' DataTable), the type that LogIn and AddLoading take.
    ''' </summary>
    Private Shared Function Local(sql As String, values() As Object) As DataTable
        Return Env.Local(sql, values)
    End Function

    Private Shared Function Central(sql As String, values() As Object) As DataTable
        Return Env.Central(sql, values)
    End Function

    ''' <summary>
    ''' Texts of one grid column in row order, from ToString on each cell value.
    ''' </summary>
    Private Shared Function Column(grid As DataGridView, index As Integer) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(index).Value.ToString()).ToArray()
    End Function

    ''' <summary>
    ''' Reads the private lines field declared on PrintTicket by reflection, so a ticket's text can
    ''' be checked without printing; the copy and loading tickets are passed in as PrintTicket.
    ''' </summary>
    Friend Shared Function TicketLines(f As PrintTicket) As List(Of String)
        Return CType(GetType(PrintTicket).GetField("lines", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), List(Of String))
    End Function

    ''' <summary>
    ''' The cells of the Excel stand-in's window, row by row, as text ("" when empty); the
    ''' window is closed.
    ''' </summary>
    Private Shared Function ExcelRows() As String()()
        ' Every open window whose title ends in "- Excel" is collected, and the last one opened is
        ' read. All of them are then closed, so the next export's window is found on its own.
        Dim windows = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Text.EndsWith("- Excel")).ToList()
        Dim grid = windows.Last().Controls.OfType(Of DataGridView).Single()
        ' An empty cell has a Nothing value, which If turns into "" before ToString.
        Dim rows = grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells.Cast(Of DataGridViewCell).Select(Function(c) If(c.Value, "").ToString()).ToArray()).ToArray()
        windows.ForEach(Sub(w) w.Close())
        Return rows
    End Function

    ''' <summary>
    ''' Clicks the named Home handler and returns the one open form of type T. Single throws if none
    ''' or more than one is open, which is why each test closes its form.
    ''' </summary>
    Private Shared Function OpenForm(Of T As Form)(homeButton As String) As T
        Ui.Click(Ui.Forms.Home, homeButton)
        Return Application.OpenForms.OfType(Of T).Single()
    End Function

    Private Shared Sub Search(r As Report, plate As String)
        r.txtnopol.Text = plate
        Ui.Click(r, "Button1_Click")
    End Sub

    <Fact>
    Public Sub ReportSearchListsThePlatesWeighingsWithTotals()
        LogIn()
        AddWeighing("SRC 1", 1500)
        AddWeighing("SRC 2", 2000)
        AddWeighing("XYZ 9", 7000)
        Ui.Run(Sub()
                   Dim r = OpenForm(Of Report)("Button4_Click")
                   Search(r, "SRC")
                   ' Only the two SRC plates match the search text. Column 7 holds the plate, and
                   ' it is sorted here because the grid's order is not asserted. The totals are
                   ' the row count and 1500 + 2000 = 3,500; the 7000 of XYZ 9 is left out.
                   Assert.Equal({"SRC 1", "SRC 2"}, Column(r.TrxDataGridView, 7).OrderBy(Function(p) p))
                   Assert.Equal("2", r.txtcount.Text)
                   Assert.Equal("3,500", r.txtnetto.Text)
                   r.Close()
               End Sub)
    End Sub

    ''' <summary>
    ''' Print shows the selected row's ticket copy, whose Print puts it on the printer: the
    ''' stand-in's PDF in ~/PDF.
    ''' </summary>
    <Fact>
    Public Sub ReportPrintShowsTheTicketCopyOfTheSelectedRow()
        LogIn()
        AddWeighing("PRN 1", 1000)
        Dim second = AddWeighing("PRN 2", 2500, "CV Tiket")
        ' lines is filled inside the answer to PrintTicketCopy and checked after Ui.Run returns.
        Dim lines As List(Of String) = Nothing
        Dim pdfs = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' The files already in ~/PDF are recorded, so only PDFs written by this test's print are
        ' read below.
        Dim before = If(Directory.Exists(pdfs), Directory.GetFiles(pdfs), {})
        Ui.Run(Sub()
                   Dim r = OpenForm(Of Report)("Button4_Click")
                   Search(r, "PRN")
                   ' Selects the row whose first cell equals the second weighing's id, so that
                   ' Print works on PRN 2 and not on PRN 1.
                   r.TrxDataGridView.CurrentCell = r.TrxDataGridView.Rows.Cast(Of DataGridViewRow).Single(Function(x) x.Cells(0).Value = second).Cells(0)
                   Ui.Answer(Of PrintTicketCopy)(Sub(f)
                                                     lines = New List(Of String)(TicketLines(f))
                                                     ' PrintTicket's private Button1_Click is invoked by
                                                     ' reflection on the copy form, which puts the ticket
                                                     ' on the printer before the form is closed.
                                                     GetType(PrintTicket).GetMethod("Button1_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
                                                     f.Close()
                                                 End Sub)
                   Ui.Click(r, "Button2_Click")
                   r.Close()
               End Sub)
        Assert.Empty(Ui.Messages)
        Assert.Contains("Slip         : S-PRN 2-001", lines)
        Assert.Contains("Vendor       : CV Tiket", lines)
        Assert.Contains("Netto        : 2,500", lines)
        ' cups-pdf writes the job a moment later.
        Dim printed = ""
        Dim until = Date.Now.AddSeconds(60)
        ' Polls every 500 ms for up to 60 seconds, converting each new PDF to text until one
        ' contains "Netto". If none does in time, the regex checks below fail on whatever was last
        ' read.
        Do Until printed.Contains("Netto") OrElse Date.Now > until
            Threading.Thread.Sleep(500)
            For Each pdf In If(Directory.Exists(pdfs), Directory.GetFiles(pdfs), {}).Except(before)
                ' With "-" as its output, pdftotext writes the text to standard output, which is
                ' redirected and read to the end before WaitForExit.
                Dim p = Process.Start(New ProcessStartInfo("pdftotext", "-layout '" & pdf & "' -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
                printed = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
            Next
        Loop
        ' The regex allows any run of spaces before the colon, so the check does not depend on how
        ' -layout spaces the columns.
        Assert.Matches("Slip +: S-PRN 2-001", printed)
        Assert.Matches("Netto +: 2,500", printed)
    End Sub

    <Fact>
    Public Sub ReportExportWritesTheSearchedRowsAndTotalsToExcel()
        LogIn()
        AddWeighing("EXP 1", 1200, "PT Satu")
        AddWeighing("EXP 2", 3000, "PT Dua")
        Ui.Run(Sub()
                   Dim r = OpenForm(Of Report)("Button4_Click")
                   ' Before any Search, the export takes its range from the pickers.
                   r.txtnopol.Text = "EXP"
                   Ui.Click(r, "Button3_Click")
                   Assert.Equal(6, ExcelRows().Length)
                   Search(r, "EXP")
                   Ui.Click(r, "Button3_Click")
                   Dim rows = ExcelRows()
                   ' The sheet holds a title row, a header row, one row per weighing, then Total
                   ' Rit and Total Netto, so two weighings give 6 rows. Column 0 is the vendor,
                   ' column 6 the plate and column 11 the netto.
                   Assert.Equal("Laporan tanggal ", rows(0)(0))
                   Assert.Equal({"Vendor", "Surat Tugas", "PO"}, rows(1).Take(3))
                   Assert.Equal({"EXP 1", "EXP 2"}, rows.Skip(2).Take(2).Select(Function(x) x(6)).OrderBy(Function(p) p))
                   Assert.Equal({"PT Dua", "PT Satu"}, rows.Skip(2).Take(2).Select(Function(x) x(0)).OrderBy(Function(p) p))
                   Assert.Equal({"Total Rit", "2"}, rows(4).Take(2))
                   ' Total Netto is 1200 + 3000 = 4,200.
                   Assert.Equal({"Total Netto", "4,200"}, rows(5).Take(2))
                   Assert.Equal(6, rows.Length)
                   ' The query's "1,200" still reads as 1200 where "." groups thousands (Indonesian).
                   Dim culture = Threading.Thread.CurrentThread.CurrentCulture
                   ' Under id-ID, "." groups thousands, so the netto cells and the total must read
                   ' 1.200, 3.000 and 4.200. The Finally restores the thread's culture even if an
                   ' assertion fails.
                   Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("id-ID")
                   Try
                       Ui.Click(r, "Button3_Click")
                       rows = ExcelRows()
                       ' The two netto cells are sorted and the Total Netto cell of row 5 is
                       ' appended, giving one sequence to compare.
                       Assert.Equal({"1.200", "3.000", "4.200"}, rows.Skip(2).Take(2).Select(Function(x) x(11)).OrderBy(Function(w) w).Append(rows(5)(1)))
                   Finally
                       Threading.Thread.CurrentThread.CurrentCulture = culture
                   End Try
                   r.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ReportRevisiOpensForTheSelectedRow()
        LogIn()
        Dim id = AddWeighing("REV 1", 4000)
        Dim loaded As Integer() = Nothing
        Ui.Run(Sub()
                   Dim r = OpenForm(Of Report)("Button4_Click")
                   Search(r, "REV")
                   Ui.Answer(Of Revisi)(Sub(f)
                                            ' Records the transaction ids that Revisi loaded into
                                            ' its trx table while it is open; after Ui.Run only
                                            ' the searched weighing's id is expected.
                                            loaded = f.SyririaDataSet.trx.Select(Function(x) x.transaction_id).ToArray()
                                            f.Close()
                                        End Sub)
                   Ui.Click(r, "Button4_Click")
                   r.Close()
               End Sub)
        Assert.Equal({id}, loaded)
    End Sub

    ''' <summary>DO shows the row's photo; for a row without one, after it, no photo.</summary>
    <Fact>
    Public Sub ReportDoShowsTheRowsDoPhotoOrNone()
        LogIn()
        Dim photo = Path.Combine(Env.Dir, "do-dop1.png")
        Using b As New Bitmap(64, 48)
            b.Save(photo, Imaging.ImageFormat.Png)
        End Using
        Dim withPhoto = AddWeighing("DOP 1", 1000, Nothing, photo)
        Dim without = AddWeighing("DOP 2", 1000)
        Dim size As Size
        ' after starts as a 1x1 bitmap rather than Nothing, so the Null check passes only if the
        ' second Foto_DO really ran and found no picture. Likewise, size stays empty unless the
        ' first one did.
        Dim after As Image = New Bitmap(1, 1)
        Ui.Run(Sub()
                   Dim r = OpenForm(Of Report)("Button4_Click")
                   Search(r, "DOP")
                   For Each id In {withPhoto, without}
                       ' Each pass selects one of the two rows by the id in its first cell before
                       ' clicking DO.
                       r.TrxDataGridView.CurrentCell = r.TrxDataGridView.Rows.Cast(Of DataGridViewRow).Single(Function(x) x.Cells(0).Value = id).Cells(0)
                       Ui.Answer(Of Foto_DO)(Sub(f)
                                                 ' The picture box loads the file in the background.
                                                 Dim until = Date.Now.AddSeconds(If(id = withPhoto, 20, 2))
                                                 ' Waits while the box holds no image or only its
                                                 ' InitialImage: up to 20 seconds for the row with a
                                                 ' photo, and 2 seconds for the row without one,
                                                 ' whose image is expected to stay Nothing.
                                                 Do While (f.PicPictureBox.Image Is Nothing OrElse f.PicPictureBox.Image Is f.PicPictureBox.InitialImage) AndAlso Date.Now < until
                                                     Application.DoEvents()
                                                 Loop
                                                 If id = withPhoto Then size = f.PicPictureBox.Image.Size Else after = f.PicPictureBox.Image
                                                 f.Close()
                                             End Sub)
                       Ui.Click(r, "Button5_Click")
                   Next
                   r.Close()
               End Sub)
        ' 64 x 48 is the size of the PNG written above, so the stored pic_file_local was the file
        ' loaded.
        Assert.Equal(New Size(64, 48), size)
        Assert.Null(after)
    End Sub

    <Fact>
    Public Sub ReportLoadingSearchListsCentralLoadingsThroughItsTunnel()
        LogIn()
        AddLoading(AddressOf Central, "RLD 1", 21000, 3)
        AddLoading(AddressOf Central, "RLD 2", 22000, 2)
        Ui.Run(Sub()
                   Dim f = OpenForm(Of ReportLoading)("Button5_Click")
                   Ui.Click(f, "Button1_Click")
                   ' Only RLD 1, with truck_status 3, is listed; RLD 2, with status 2, is not.
                   ' Column 2 shows shipment 7101's shipment_no.
                   Assert.Equal({"RLD 1"}, Column(f.TrxLoadingDataGridView, 3))
                   Assert.Equal({"SH-71"}, Column(f.TrxLoadingDataGridView, 2))
                   Assert.Empty(Ui.Messages)
                   f.Close()
               End Sub)
    End Sub

    ''' <summary>The central Search lists the loadings out, also after an Export.</summary>
    <Fact>
    Public Sub ReportOutSearchListsCentralLoadingsOut()
        LogIn()
        AddLoading(AddressOf Central, "ROC 1", 23000, 2)
        Ui.Run(Sub()
                   Dim f = OpenForm(Of ReportOut)("Button6_Click")
                   Ui.Click(f, "Button1_Click")
                   Assert.Contains("ROC 1", Column(f.TrxLoadingDataGridView, 3))
                   ' The export's window is closed through ExcelRows, then the central search is
                   ' repeated to show that it still lists the loading.
                   Ui.Click(f, "Button4_Click")
                   ExcelRows()
                   Ui.Click(f, "Button1_Click")
                   Assert.Contains("ROC 1", Column(f.TrxLoadingDataGridView, 3))
                   Assert.Empty(Ui.Messages)
                   f.Close()
               End Sub)
    End Sub

    ''' <summary>
    ''' Search local right after opening lists the loadings out of the shipment shown first, of
    ''' the user's two.
    ''' </summary>
    <Fact>
    Public Sub ReportOutSearchLocalListsTheShipmentsLocalLoadingsOut()
        LogIn()
        ' INSERT IGNORE adds shipment 7100 (SH-70) of the same stockpile only if it is not there
        ' yet, so the user has two shipments at the stockpile.
        Env.Local("INSERT IGNORE INTO sales (sales_id, stockpile_id, entry_date) VALUES (7100, @p0, NOW())", Stockpile)
        Env.Local("INSERT IGNORE INTO shipment (shipment_id, shipment_code, shipment_no, sales_id, entry_date) VALUES (7100, 'SC-0', 'SH-70', 7100, NOW())")
        AddLoading(AddressOf Local, "ROL 1", 24000, 2)
        AddLoading(AddressOf Local, "ROL 2", 25000, 1)
        Ui.Run(Sub()
                   Dim f = OpenForm(Of ReportOut)("Button6_Click")
                   Ui.Click(f, "Button3_Click")
                   Dim plates = Column(f.TrxLoadingDataGridView, 3)
                   Assert.Contains("ROL 1", plates)
                   ' ROL 2, with truck_status 1, stays out of the list, while ROL 1, with status
                   ' 2, is in it.
                   Assert.DoesNotContain("ROL 2", plates)
                   ' A typed shipment that is not in the list is refused with a message.
                   f.Shipment_codeComboBox.SelectedIndex = -1
                   f.Shipment_codeComboBox.Text = "SH-NONE"
                   Ui.Click(f, "Button3_Click")
                   Assert.Single(Ui.Messages)
                   f.Close()
               End Sub)
    End Sub

    ''' <summary>
    ''' Print shows the loading ticket of the row selected, after Search local from the local
    ''' database, after the central Search from the central one.
    ''' </summary>
    <Fact>
    Public Sub ReportOutPrintShowsTheLoadingTicketOfTheSelectedRow()
        LogIn()
        ' Two cases, one per source: Button3_Click searches the local database and Button1_Click
        ' the central one, each with a loading written to that same database.
        For Each c In {New With {.search = "Button3_Click", .db = New Func(Of String, Object(), DataTable)(AddressOf Local), .plate = "ROP 1", .netto = 26000},
                       New With {.search = "Button1_Click", .db = New Func(Of String, Object(), DataTable)(AddressOf Central), .plate = "ROPC 1", .netto = 26500}}
            Dim id = AddLoading(c.db, c.plate, c.netto, 2)
            Dim lines As List(Of String) = Nothing
            Ui.Run(Sub()
                       Dim f = OpenForm(Of ReportOut)("Button6_Click")
                       Ui.Click(f, c.search)
                       ' The row is found by the id AddLoading returned, held in the first cell.
                       f.TrxLoadingDataGridView.CurrentCell = f.TrxLoadingDataGridView.Rows.Cast(Of DataGridViewRow).Single(Function(x) x.Cells(0).Value = id).Cells(0)
                       Ui.Answer(Of PrintTicketLoading)(Sub(t)
                                                            lines = New List(Of String)(TicketLines(t))
                                                            t.Close()
                                                        End Sub)
                       Ui.Click(f, "Button2_Click_1")
                       f.Close()
                   End Sub)
            Assert.Contains("Slip         : L-" & c.plate, lines)
            Assert.Contains("No Kendaraan : " & c.plate, lines)
            ' Netto is compared without a thousands separator, so 26000 shows as "Netto        :
            ' 26000", unlike the weighing ticket's "2,500".
            Assert.Contains("Netto        : " & c.netto, lines)
        Next
    End Sub

    <Fact>
    Public Sub ReportOutExportWritesTheLoadingsAndTotalsToExcel()
        LogIn()
        ' Both pickers are set to this fixed past day while the other tests' loadings carry NOW(),
        ' so the export holds just these two and Total Rit is 2.
        Dim day = #3/3/2020 10:00:00 AM#
        AddLoading(AddressOf Local, "ROX 1", 27000, 2, day)
        ' A loading without an NL leaves its first cell empty.
        Env.Local("UPDATE transaction_loading SET nl = NULL WHERE transaction_loading_id = @p0", AddLoading(AddressOf Local, "ROX 2", 1500, 2, day))
        Ui.Run(Sub()
                   Dim f = OpenForm(Of ReportOut)("Button6_Click")
                   f.DateTimePicker1.Value = day
                   f.DateTimePicker2.Value = day
                   Ui.Click(f, "Button4_Click")
                   Dim rows = ExcelRows()
                   Assert.Equal({"nl", "Shipment Code", "Vehicle No"}, rows(1).Take(3))
                   Assert.Equal({"ROX 1", "ROX 2"}, rows.Skip(2).Take(2).Select(Function(x) x(2)).OrderBy(Function(p) p))
                   ' Sorted as strings, the empty nl of ROX 2 comes before ROX 1's "7".
                   Assert.Equal({"", "7"}, rows.Skip(2).Take(2).Select(Function(x) x(0)).OrderBy(Function(n) n))
                   Assert.Equal({"Total Rit", "2"}, rows(4).Take(2))
                   ' Total Netto is 27000 + 1500 = 28,500.
                   Assert.Equal({"Total Netto", "28,500"}, rows(5).Take(2))
                   f.Close()
               End Sub)
    End Sub

    ' A weighing whose vendor is unknown has a NULL vendor_name, which leaves its Vendor cell
    ' empty; the export still borders and totals the sheet.
    <Fact>
    Public Sub ReportExportWritesAWeighingWithoutVendor()
        LogIn()
        AddWeighing("NOV 1", 900)
        Ui.Run(Sub()
                   Dim r = OpenForm(Of Report)("Button4_Click")
                   Search(r, "NOV")
                   Ui.Click(r, "Button3_Click")
                   Dim rows = ExcelRows()
                   ' With one weighing the totals move up a row: title, header, the NOV 1 row,
                   ' Total Rit in row 3 and Total Netto in row 4.
                   Assert.Equal({"", "NOV 1"}, {rows(2)(0), rows(2)(6)})
                   Assert.Equal({"Total Netto", "900"}, rows(4).Take(2))
                   r.Close()
               End Sub)
    End Sub

    ' Each report form closes its tunnel with itself, so the next one can open its own on the
    ' same local port.
    <Fact>
    Public Sub TunnelFormsOpenOneAfterAnother()
        LogIn()
        Ui.Run(Sub()
                   OpenForm(Of ReportLoading)("Button5_Click").Close()
                   OpenForm(Of ReportOut)("Button6_Click").Close()
                   OpenForm(Of ReportLoading)("Button5_Click").Close()
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    ' Without the central server ReportOut tells why and still opens, and Search local works.
    <Fact>
    Public Sub ReportOutSearchesLocallyWhenCentralIsUnreachable()
        LogIn()
        AddLoading(AddressOf Local, "OFF 1", 5000, 2)
        Ui.Run(Sub()
                   ' host is set on the ReportOut form before Home's button opens it, pointing it
                   ' at an address where the central server is not reached.
                   Ui.Forms.ReportOut.host = "127.0.0.9"
                   Dim f = OpenForm(Of ReportOut)("Button6_Click")
                   ' Opening gives exactly one message, and the form is still there for Search
                   ' local to list the local loading OFF 1.
                   Assert.Single(Ui.Messages)
                   Ui.Click(f, "Button3_Click")
                   Assert.Contains("OFF 1", Column(f.TrxLoadingDataGridView, 3))
                   f.Close()
               End Sub)
    End Sub
End Class
