
''' <summary>
''' One thread with a message loop, on which the tests create and drive the forms, as the
''' program's own UI thread does; the test thread waits and reads through Run.
''' </summary>
Public NotInheritable Class UiThread
    ''' <summary>
    ''' Lock object that makes concurrent first calls start only one loop thread.
    ''' </summary>
    Private Shared ReadOnly started As New Object
    ''' <summary>
    ''' This control's window handle belongs to the loop thread, so Invoke on it runs work there. It
    ''' stays Nothing until Target has first succeeded.
    ''' </summary>
    Private Shared marshal As Control

    Private Shared Function Target() As Control
        SyncLock started
            If marshal Is Nothing Then
                Dim ready As New Threading.ManualResetEvent(False)
                Dim created As Control = Nothing
                Dim failure As Exception = Nothing
                Dim loopThread As New Threading.Thread(Sub()
                                                           Try
                                                               created = New Control()
                                                               ' Reading Handle creates the window on this thread,
                                                               ' which binds the control to it. Invoke needs that
                                                               ' handle.
                                                               Dim handle = created.Handle
                                                           Catch ex As Exception
                                                               failure = ex
                                                           Finally
                                                               ' ready is set in Finally, so the waiting caller is
                                                               ' released whether creation worked or threw.
                                                               ready.Set()
                                                           End Try
                                                           ' Application.Run with no form keeps pumping
                                                           ' messages until the thread dies. Because the thread
                                                           ' is a background thread, it does not keep the
                                                           ' process alive.
                                                           If failure Is Nothing Then Application.Run()
                                                       End Sub)
                loopThread.IsBackground = True
                ' Windows Forms requires the single-threaded apartment.
                loopThread.SetApartmentState(Threading.ApartmentState.STA)
                loopThread.Start()
                ready.WaitOne()
                ' On failure, marshal stays Nothing, so the next call tries again with a new
                ' thread.
                If failure IsNot Nothing Then Throw New InvalidOperationException("The UI thread could not start.", failure)
                marshal = created
            End If
            Return marshal
        End SyncLock
    End Function

    Public Shared Function Run(Of T)(ByVal work As Func(Of T)) As T
        ' Invoke blocks until the work has run on the loop thread and hands back its result. An
        ' exception thrown by the work surfaces here on the calling thread.
        Return CType(Target().Invoke(work), T)
    End Function

    Public Shared Sub Run(ByVal work As Action)
        Target().Invoke(work)
    End Sub

    Public Shared Function WaitUntil(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20) As Boolean
        ' Each poll evaluates the condition on the loop thread, so control state is read by the
        ' thread that owns it, while the waiting and sleeping stay on the caller.
        Return SimulatedUnit.WaitUntil(Function() Run(condition), seconds)
    End Function
End Class
