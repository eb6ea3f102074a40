''' <summary>
''' The copy of the weighing ticket that Report's Print shows: PrintTicket under another title.
''' </summary>
Public Class PrintTicketCopy
    Inherits PrintTicket

    Public Sub New()
        title = "TIKET TIMBANG (COPY)"
    End Sub
End Class
