' Stand-in for AForge.Video (AForge.NET's video source interface): only what webcam.vb and the
' camera stand-in use.
Imports System.Drawing

Namespace AForge.Video

    ''' <summary>A new frame from a video source. The source disposes the frame after the event.</summary>
    Public Class NewFrameEventArgs
        Inherits EventArgs

        Public Sub New(frame As Bitmap)
            Me.Frame = frame
        End Sub

        Public ReadOnly Property Frame As Bitmap
    End Class

    Public Delegate Sub NewFrameEventHandler(sender As Object, eventArgs As NewFrameEventArgs)

    ''' <summary>A source of video frames, started and stopped by a player.</summary>
    Public Interface IVideoSource
        Event NewFrame As NewFrameEventHandler
        ReadOnly Property IsRunning As Boolean
        Sub Start()
        Sub SignalToStop()
        Sub WaitForStop()
    End Interface

End Namespace
