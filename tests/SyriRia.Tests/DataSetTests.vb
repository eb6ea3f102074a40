Imports SyriRia.syririaDataSetTableAdapters

<Collection("env")>
Public Class DataSetTests
    ''' <summary>
    ''' Every TableAdapter's own Fill runs against the shipped schema into a new syririaDataSet.
    ''' </summary>
    <Fact>
    Public Sub EveryAdapterFillsTheDataSet()
        ' The seeded vehicle is what the final assertion looks for, so at least one Fill must
        ' really have read the local database.
        Env.Local("INSERT INTO vehicle (vehicle_name) VALUES ('Dump truck')")
        Dim ds As New syririaDataSet()
        Dim filled = 0
        For Each t In GetType(syririaDataSet).Assembly.GetTypes().Where(Function(x) x.Namespace = "SyriRia.syririaDataSetTableAdapters")
            ' Adapters with no one-parameter Fill are skipped and not counted.
            Dim fill = t.GetMethods().FirstOrDefault(Function(m) m.Name = "Fill" AndAlso m.GetParameters().Length = 1)
            If fill Is Nothing Then Continue For
            ' The target is the one DataSet table whose type matches Fill's parameter. Single
            ' throws if none or several match, so an adapter without its own table fails the test.
            Dim table = ds.Tables.Cast(Of DataTable).Single(Function(x) fill.GetParameters()(0).ParameterType.IsInstanceOfType(x))
            fill.Invoke(Activator.CreateInstance(t), {table})
            filled += 1
        Next
        ' 25 is only a lower bound, so adding adapters keeps the test passing, but losing some
        ' below that count fails it.
        Assert.True(filled >= 25, filled & " adapters filled")
        Assert.Equal("Dump truck", ds.vehicle(0).vehicle_name)
    End Sub

    <Fact>
    Public Sub WeighInIsFoundInTheYard()
        Dim trx As New trxTableAdapter()
        Env.Local("INSERT INTO user (user_id, user_name, password2, stockpile_id) VALUES (77, 'yard', 'x', 1)")
        Env.Local("INSERT INTO user_stockpile (user_id, stockpile_id) VALUES (77, 1)")
        ' The row is entered as user 77 at stockpile 1, which is the link that
        ' FillBytruckStatus(…, 77) and the yard user above rely on.
        trx.InsertQuerytransaction(Nothing, Date.Today, Date.Today, "B 9 YRD", Nothing, Nothing, Nothing, Nothing, "", Nothing, 10000, 15000, 0, 0, "", "Andi", 0, 10000, 0, "A", 77, Date.Today, 1, "ST1", Date.Now, 1, "YRD001", Nothing, 0, Nothing, "yard", Nothing, "", Nothing, "")
        Dim ds As New syririaDataSet()
        trx.FillBytruckStatus(ds.trx, 77)
        Assert.Equal("B 9 YRD", ds.trx.Single().vehicle_no)
        Assert.Equal(1L, trx.ScalarQuerycheckTruckIn("B 9 YRD"))
    End Sub

    <Fact>
    Public Sub LoadingSlipCheckReadsTheShipmentsLastSlip()
        Env.Local("INSERT INTO transaction_loading (shipment_id, slip_out) VALUES (9301, 'OUT-007'), (9301, 'OUT-008'), (9302, 'OUT-101')")
        ' Shipment 9301 has slips OUT-007 and OUT-008, and the expected "008" is the last one's
        ' number without its prefix. The 9302 slip must not be counted.
        Assert.Equal("008", New trxLoadingTableAdapter().ScalarQuerycekslip(9301))
    End Sub
End Class
