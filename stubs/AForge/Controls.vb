' Stand-in for AForge.Controls (AForge.NET's video player control): it runs a video source and
' keeps its latest frame.
Imports System.Drawing
Imports System.Windows.Forms
Imports AForge.Video

Namespace AForge.Controls

    Public Class VideoSourcePlayer
        Inherits Control

        Private source As IVideoSource
        Private current As Bitmap
        Private ReadOnly frameLock As New Object

        Public Property VideoSource As IVideoSource
            Get
                Return source
            End Get
            Set(value As IVideoSource)
                If source IsNot Nothing Then RemoveHandler source.NewFrame, AddressOf OnNewFrame
                source = value
                If source IsNot Nothing Then AddHandler source.NewFrame, AddressOf OnNewFrame
            End Set
        End Property

        Public ReadOnly Property IsRunning As Boolean
            Get
                Return source IsNot Nothing AndAlso source.IsRunning
            End Get
        End Property

        ''' <summary>Starts the source; frames of an earlier run are dropped.</summary>
        Public Sub Start()
            SyncLock frameLock
                If current IsNot Nothing Then current.Dispose()
                current = Nothing
            End SyncLock
            If source IsNot Nothing Then source.Start()
        End Sub

        Public Sub SignalToStop()
            If source IsNot Nothing Then source.SignalToStop()
        End Sub

        Public Sub WaitForStop()
            If source IsNot Nothing Then source.WaitForStop()
        End Sub

        ''' <summary>A copy of the latest frame, or Nothing before the first one.</summary>
        Public Function GetCurrentVideoFrame() As Bitmap
            SyncLock frameLock
                If current Is Nothing Then Return Nothing
                Return CType(current.Clone(), Bitmap)
            End SyncLock
        End Function

        ''' <summary>
        ''' This stub only keeps the latest frame. It never invalidates or paints the control,
        ''' unlike AForge's VideoSourcePlayer, which draws each new frame onto itself.
        ''' </summary>
        Private Sub OnNewFrame(sender As Object, e As NewFrameEventArgs)
            SyncLock frameLock
                If current IsNot Nothing Then current.Dispose()
                current = CType(e.Frame.Clone(), Bitmap)
            End SyncLock
        End Sub
    End Class

End Namespace
