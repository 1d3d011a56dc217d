' Stand-in for AForge.Video.DirectShow (AForge.NET's DirectShow cameras), which needs Windows: it
' lists one camera, present when the picture of a printed address (address.png beside this assembly)
' is there. The camera's moniker is the picture's path, and its frames are that picture.
Imports System.Collections.ObjectModel
Imports System.IO
Imports System.Threading
Imports AForge.Video

Namespace AForge.Video.DirectShow

    Public NotInheritable Class FilterCategory
        Public Shared ReadOnly VideoInputDevice As Guid = Guid.NewGuid()
    End Class

    ''' <summary>One device: its name and the moniker that opens it.</summary>
    Public Class FilterInfo
        Public Sub New(name As String, monikerString As String)
            Me.Name = name
            Me.MonikerString = monikerString
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property MonikerString As String
    End Class

    ''' <summary>The devices of a category.</summary>
    Public Class FilterInfoCollection
        Inherits ReadOnlyCollection(Of FilterInfo)

        Public Sub New(category As Guid)
            MyBase.New(Devices(category))
        End Sub

        Private Shared Function Devices(category As Guid) As List(Of FilterInfo)
            Dim found As New List(Of FilterInfo)
            Dim picture As String = Path.Combine(Path.GetDirectoryName(New Uri(GetType(FilterInfo).Assembly.CodeBase).LocalPath), "address.png")
            If category = FilterCategory.VideoInputDevice AndAlso File.Exists(picture) Then
                found.Add(New FilterInfo("Stand-in camera", picture))
            End If
            Return found
        End Function
    End Class

    ''' <summary>A camera: once started, it sends its picture as a frame ten times a second.</summary>
    Public Class VideoCaptureDevice
        Implements IVideoSource

        Private ReadOnly moniker As String
        Private worker As Thread
        Private stopping As Boolean

        Public Event NewFrame As NewFrameEventHandler Implements IVideoSource.NewFrame

        Public Sub New(deviceMoniker As String)
            moniker = deviceMoniker
        End Sub

        Public ReadOnly Property IsRunning As Boolean Implements IVideoSource.IsRunning
            Get
                Return worker IsNot Nothing AndAlso worker.IsAlive
            End Get
        End Property

        Public Sub Start() Implements IVideoSource.Start
            If IsRunning Then Exit Sub
            If Not File.Exists(moniker) Then Throw New ArgumentException("No such camera: " & moniker)
            stopping = False
            worker = New Thread(AddressOf Capture) With {.IsBackground = True}
            worker.Start()
        End Sub

        Private Sub Capture()
            Using picture As New Bitmap(moniker)
                Do Until Volatile.Read(stopping)
                    Using frame As New Bitmap(picture)
                        RaiseEvent NewFrame(Me, New NewFrameEventArgs(frame))
                    End Using
                    Thread.Sleep(100)
                Loop
            End Using
        End Sub

        Public Sub SignalToStop() Implements IVideoSource.SignalToStop
            Volatile.Write(stopping, True)
        End Sub

        Public Sub WaitForStop() Implements IVideoSource.WaitForStop
            If worker IsNot Nothing Then worker.Join()
        End Sub

        Public Sub [Stop]()
            SignalToStop()
            WaitForStop()
        End Sub
    End Class

End Namespace
