' Stands in for AForge.Video's NewFrameEventArgs and NewFrameEventHandler (camera library).
Namespace AForge.Video

    Public Delegate Sub NewFrameEventHandler(sender As Object, eventArgs As NewFrameEventArgs)

    Public Class NewFrameEventArgs
        Inherits EventArgs

        Private ReadOnly _frame As Bitmap

        Public Sub New(frame As Bitmap)
            _frame = frame
        End Sub

        ' Valid only while the handler runs; handlers keep a Clone.
        Public ReadOnly Property Frame As Bitmap
            Get
                Return _frame
            End Get
        End Property
    End Class

End Namespace
