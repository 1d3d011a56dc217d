Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helper: runs test code on one UI thread with a message loop, as the program runs. Message
''' boxes are answered with Answer and their caption and text kept in Messages; a test answers any
''' other modal dialog through OnDialog.
''' </summary>
Public Module UI
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Public OnDialog As Action(Of Form)
    Private ctx As SynchronizationContext

    Public Sub Run(body As Action)
        If ctx Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim t As New Thread(Sub()
                                    Dim host As New Form
                                    Dim h = host.Handle
                                    ctx = New WindowsFormsSynchronizationContext()
                                    Attend()
                                    ready.Set()
                                    ' Mono at times throws from a message for a window that is
                                    ' already gone; the loop goes on, so the run is not ended by it.
                                    Do
                                        Try
                                            Application.Run()
                                            Exit Do
                                        Catch ex As ArgumentException
                                            Console.WriteLine(ex.Message)
                                        End Try
                                    Loop
                                End Sub)
            t.SetApartmentState(ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            ready.WaitOne()
        End If
        Dim err As Exception = Nothing
        ctx.Send(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         err = ex
                     End Try
                 End Sub, Nothing)
        If err IsNot Nothing Then Throw New TargetInvocationException(err)
    End Sub

    ''' <summary>Watches the calling thread's open forms for message boxes and dialogs.</summary>
    Public Sub Attend()
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                    If f.GetType().Name = "MessageBoxForm" Then
                                        Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                        SyncLock Messages
                                            Messages.Add(f.Text & ": " & text)
                                        End SyncLock
                                        f.DialogResult = Answer
                                    ElseIf f.Modal AndAlso OnDialog IsNot Nothing Then
                                        OnDialog(f)
                                    End If
                                Next
                            End Sub
        tm.Start()
    End Sub

    ''' <summary>Lets the UI thread's loop run (timers, dialogs) until done or the timeout passes.</summary>
    Public Function WaitFor(done As Func(Of Boolean), Optional seconds As Integer = 20) As Boolean
        Dim until = Now.AddSeconds(seconds)
        Do Until done() OrElse Now > until
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Return done()
    End Function
End Module
