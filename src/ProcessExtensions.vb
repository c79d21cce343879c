' Gives processes an awaitable exit wait that finishes on the Exited event, or is canceled when
' the token fires.
Imports System.Threading

Public Module ProcessExtensions
    Public Function WaitForExitAsync(ByVal process As Process, Optional ByVal cancellationToken As CancellationToken = Nothing) As Task
        If process.HasExited Then Return Task.CompletedTask

        Dim tcs = New TaskCompletionSource(Of Boolean)
        AddHandler process.Exited, Sub(sender, e) tcs.TrySetResult(True)
        process.EnableRaisingEvents = True
        If cancellationToken <> Nothing Then
            Dim registration = cancellationToken.Register(Sub() tcs.TrySetCanceled())
            ' Disposing the registration once the task ends, by exit or cancel, unhooks the
            ' callback from the token.
            tcs.Task.ContinueWith(Sub(t) registration.Dispose())
        End If

        Return tcs.Task
    End Function
End Module
