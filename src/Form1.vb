''' <summary>
''' The camera dialog of Timbang's "Foto DO": the live picture shows in PictureBox3, "Foto DO"
''' keeps it in PictureBox1 and "Foto Truk" in PictureBox2, which Timbang reads after the dialog
''' closes.
''' </summary>
Public Class Form1
    Private CAMARA As AForge.Video.DirectShow.VideoCaptureDevice
    Dim CAMARAS As New AForge.Video.DirectShow.VideoCaptureDeviceForm

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Timbang shows this same dialog for every truck: the photos of the last one go.
        PictureBox1.Image = Nothing
        PictureBox2.Image = Nothing
        PictureBox3.Image = Nothing
        If CAMARAS.ShowDialog = DialogResult.OK Then
            CAMARA = CAMARAS.VideoDevice
            AddHandler CAMARA.NewFrame, New AForge.Video.NewFrameEventHandler(AddressOf CAPTURAR)
            CAMARA.Start()
        End If
    End Sub

    ''' <summary>
    ''' Runs on the capture thread; the frame is valid only during the call, so it is copied and
    ''' handed to the UI thread without waiting (Stop waits for this thread).
    ''' </summary>
    Private Sub CAPTURAR(ByVal sender As Object, ByVal eventArgs As AForge.Video.NewFrameEventArgs)
        Dim frame As Bitmap = CType(eventArgs.Frame.Clone, Bitmap)
        PictureBox3.BeginInvoke(Sub() PictureBox3.Image = frame)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If PictureBox3.Image IsNot Nothing Then PictureBox1.Image = CType(PictureBox3.Image.Clone, Bitmap)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If PictureBox3.Image IsNot Nothing Then PictureBox2.Image = CType(PictureBox3.Image.Clone, Bitmap)
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If CAMARA IsNot Nothing Then
            CAMARA.Stop()
            RemoveHandler CAMARA.NewFrame, AddressOf CAPTURAR
            CAMARA = Nothing
        End If
    End Sub
End Class
