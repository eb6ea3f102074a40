''' <summary>
''' The main menu that Login shows after a good login. Login stays the hidden main form, so
''' closing this menu ends the program.
''' </summary>
Public Class Home
    ''' <summary>
    ''' The transaction_timbangan id that the ticket, revision and photo forms read.
    ''' </summary>
    Public trxId As String
    ''' <summary>
    ''' The transaction_loading id that PrintTicketLoading reads.
    ''' </summary>
    Public trxLoadingId As String

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Timbang.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TimbangOut.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        GetData.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Report.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ReportLoading.Show()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ReportOut.Show()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        RevisiTiket.ShowDialog()
    End Sub

    Private Sub Home_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub
End Class
