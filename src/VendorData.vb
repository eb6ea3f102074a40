''' <summary>
''' A dialog form that lists vendor rows for one stockpile and closes with an OK result when a row's
''' cell is clicked. The caller sets stockpileId before the form loads, and both the initial load
''' and the name search use it to fill the same vendor table.
''' </summary>
Public Class VendorData

    Public stockpileId As Integer
    Private Sub VendorData_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = stockpileId

        VendorTableAdapter.FillBytrx(Me.SyririaDataSet.vendor, stockpileId)
    End Sub

    Private Sub btnSearchNamaKons_Click(sender As Object, e As EventArgs) Handles btnSearchNamaKons.Click
        Try

            VendorTableAdapter.FillBytrxName(Me.SyririaDataSet.vendor, stockpileId, txtNamaKons.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub VendorDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles VendorDataGridView.CellClick
        ' Header clicks report index -1, so they are ignored and the dialog stays open.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub VendorDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles VendorDataGridView.CellContentClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
