''' <summary>
''' The loading ticket of Home.trxLoadingId, drawn and printed as PrintTicket does.
''' </summary>
Public Class PrintTicketLoading
    Inherits PrintTicket

    Public Sub New()
        title = "TIKET LOADING"
    End Sub

    ''' <summary>
    ''' Set for the next showing to print this row instead of the local loading Home.trxLoadingId
    ''' (ReportOut after its central Search, whose rows the local database lacks).
    ''' </summary>
    Public row As DataRow

    Protected Overrides Sub ReadTicket()
        Dim rows As IEnumerable = If(row Is Nothing, New syririaDataSetTableAdapters.trxLoadingTableAdapter().GetDataBytrxLoadingId(Home.trxLoadingId).Rows, {row})
        row = Nothing
        For Each r As DataRow In rows
            lines.Add("Slip         : " & r("slip_out").ToString)
            lines.Add("Shipment     : " & r("shipment_code").ToString)
            lines.Add("No Kendaraan : " & r("vehicle_no").ToString)
            lines.Add("Supir        : " & r("driver").ToString)
            lines.Add("Masuk        : " & r("transaction_in").ToString)
            lines.Add("Keluar       : " & r("transaction_out").ToString)
            lines.Add("Tara         : " & r("tara_weight").ToString)
            lines.Add("Bruto        : " & r("bruto_weight").ToString)
            lines.Add("Netto        : " & r("netto_weight").ToString)
        Next
    End Sub
End Class
