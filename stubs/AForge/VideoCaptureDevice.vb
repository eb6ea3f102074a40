' Stands in for AForge.Video.DirectShow's VideoCaptureDevice (a camera): Start delivers generated
' 640x480 frames showing the current time on a background thread; Stop ends them.
Namespace AForge.Video.DirectShow

    Public Class VideoCaptureDevice

        Public Event NewFrame As AForge.Video.NewFrameEventHandler

        Private _thread As Thread
        Private _stop As Boolean

        Public Sub Start()
            If _thread IsNot Nothing Then Return
            _stop = False
            _thread = New Thread(AddressOf Run)
            _thread.IsBackground = True
            _thread.Start()
        End Sub

        ' Waits for the capture thread to end, so no frame arrives after Stop returns.
        Public Sub [Stop]()
            If _thread Is Nothing Then Return
            _stop = True
            _thread.Join()
            _thread = Nothing
        End Sub

        Private Sub Run()
            Dim count As Integer = 0
            While Not _stop
                count += 1
                Using frame As New Bitmap(640, 480)
                    Using g As Graphics = Graphics.FromImage(frame)
                        g.Clear(Color.DarkSlateGray)
                        g.FillRectangle(Brushes.Orange, (count * 8) Mod 640, 200, 60, 60)
                        Using f As New Font(FontFamily.GenericSansSerif, 24)
                            g.DrawString("Stand-in camera", f, Brushes.White, 20, 20)
                            g.DrawString(DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff"), f, Brushes.White, 20, 60)
                            g.DrawString("Frame " & count, f, Brushes.White, 20, 100)
                        End Using
                    End Using
                    RaiseEvent NewFrame(Me, New AForge.Video.NewFrameEventArgs(frame))
                End Using
                Thread.Sleep(100)
            End While
        End Sub

    End Class

End Namespace
