''' <summary>
''' The loading ticket of Home.trxLoadingId, drawn and printed as PrintTicket does.
''' </summary>
Public Class PrintTicketLoading
    Inherits PrintTicket

    Public Sub New()
        title = "TIKET LOADING"
    End Sub

    Protected Overrides Sub ReadTicket()
        Dim trx As New syririaDataSetTableAdapters.trxLoadingTableAdapter
        For Each r As DataRow In trx.GetDataBytrxLoadingId(Home.trxLoadingId).Rows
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
