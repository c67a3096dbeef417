' Provides helpers for raising delegate events on the thread that owns each handler and for
' blocking the current thread.
Imports System.Threading.Thread
Module Utility

    'Utility function for safe thread invoke
    Public Sub Raise(ByVal [event] As System.Delegate, ByVal data As Object())

        If [event] Is Nothing Then
            Exit Sub
        End If

        Dim synch As System.ComponentModel.ISynchronizeInvoke
        For Each target In [event].GetInvocationList

            synch = TryCast(target.Target, System.ComponentModel.ISynchronizeInvoke)

            ' A handler whose target needs marshalling is queued asynchronously; any other handler
            ' runs synchronously, in invocation-list order.
            If Not (synch Is Nothing) AndAlso synch.InvokeRequired Then
                synch.BeginInvoke(target, data)
            Else
                target.DynamicInvoke(data)
            End If

        Next

    End Sub


    'sleep for the given number of milliseconds
    Public Sub pause(ByVal milliseconds As Integer)
        Sleep(milliseconds)
    End Sub


End Module
