' Stands in for AForge.Video.DirectShow's VideoCaptureDeviceForm, the camera choice dialog:
' it lists the one stand-in camera; OK sets VideoDevice.
Namespace AForge.Video.DirectShow

    Public Class VideoCaptureDeviceForm
        Inherits Form

        Private ReadOnly _list As New ListBox()
        Private ReadOnly _ok As New Button()
        Private ReadOnly _cancel As New Button()
        Private _device As VideoCaptureDevice

        Public Sub New()
            Text = "Video capture device"
            ClientSize = New Size(300, 150)
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterParent
            MaximizeBox = False
            MinimizeBox = False

            _list.SetBounds(10, 10, 280, 90)
            ' One fixed entry is listed in this stub, unlike AForge, which lists the video input
            ' devices DirectShow finds on the machine.
            _list.Items.Add("Stand-in camera")
            _list.SelectedIndex = 0

            _ok.Text = "OK"
            _ok.SetBounds(130, 110, 75, 28)
            AddHandler _ok.Click, AddressOf OkClick

            _cancel.Text = "Cancel"
            _cancel.SetBounds(215, 110, 75, 28)
            _cancel.DialogResult = DialogResult.Cancel

            Controls.Add(_list)
            Controls.Add(_ok)
            Controls.Add(_cancel)
            AcceptButton = _ok
            CancelButton = _cancel
        End Sub

        Public ReadOnly Property VideoDevice As VideoCaptureDevice
            Get
                Return _device
            End Get
        End Property

        Private Sub OkClick(sender As Object, e As EventArgs)
            _device = New VideoCaptureDevice()
            DialogResult = DialogResult.OK
        End Sub

    End Class

End Namespace
