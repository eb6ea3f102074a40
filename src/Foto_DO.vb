' Shows the stored local photo of the weighing transaction whose id the caller puts in idtrx
' before the form loads, maximized and zoomed.
Imports MySql.Data.MySqlClient
Public Class Foto_DO
    ''' <summary>
    ''' Must be set before the form is shown. The default 0 is queried as it stands, and with no
    ''' matching row the form stays normal-sized and blank.
    ''' </summary>
    Public idtrx As Integer
    Dim con As MySqlConnection
    Dim cmd As MySqlCommand
    Dim reader As MySqlDataReader
    Private Sub Foto_DO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        con = New MySqlConnection
        con.ConnectionString = Login.connection2
        ' Under Mono an empty ImageLocation keeps the last weighing's photo.
        PicPictureBox.Image = Nothing
        Try
            con.Open()
            Dim str As String = "select * from transaction_timbangan where transaction_id=@transaction_id "
            cmd = New MySqlCommand(str, con)
            cmd.Parameters.AddWithValue("@transaction_id", idtrx.ToString)
            reader = cmd.ExecuteReader

            Dim count As Integer
            count = 0

            If reader.Read Then
                Me.WindowState = FormWindowState.Maximized
                ' Only the first matching row is used.
                PicPictureBox.ImageLocation = (reader("pic_file_local")).ToString
                PicPictureBox.SizeMode = PictureBoxSizeMode.Zoom
            End If

            con.Close()
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            ' This runs even when Open or the query throws.
            con.Dispose()
        End Try
    End Sub

End Class
