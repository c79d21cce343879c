Imports System.Threading
Imports DRM_X_5_AutomaticEncryptionTool.DRMX4.EncryptionTool

Public Class HelperTests

    <Fact>
    Public Sub SecurityHelperEncryptsForTheCurrentUserAndRejectsBadBase64()
        Dim first = SecurityHelper.Encrypt("admin key")
        Dim second = SecurityHelper.Encrypt("second key")
        Assert.NotEqual("admin key", first)
        Assert.Equal("admin key", SecurityHelper.Decrypt(first))
        Assert.Equal("second key", SecurityHelper.Decrypt(second))
        ' Decrypt answers input that is not Base64 with an empty string rather than an exception.
        Assert.Equal("", SecurityHelper.Decrypt("not Base64 at all!"))
    End Sub

    <Fact>
    Public Async Function WaitForExitAsyncAwaitsAChildProcessAndHonoursCancellation() As Task
        ' /bin/sleep is started directly, without a shell, so the host needs that program; 0.3 s
        ' keeps the await short.
        Using child = Process.Start(New ProcessStartInfo("/bin/sleep", "0.3") With {.UseShellExecute = False})
            Await ProcessExtensions.WaitForExitAsync(child)
            Assert.True(child.HasExited)
            ' An exited process completes at once.
            Assert.True(ProcessExtensions.WaitForExitAsync(child).IsCompleted)
        End Using
        Using child = Process.Start(New ProcessStartInfo("/bin/sleep", "5") With {.UseShellExecute = False})
            ' The token is created already cancelled, so the wait ends in cancellation at once
            ' while the child still has about 5 s to run.
            Dim waiting = ProcessExtensions.WaitForExitAsync(child, New CancellationToken(True))
            Await Assert.ThrowsAnyAsync(Of OperationCanceledException)(Function() waiting)
            ' Kill ends the child so it does not outlive the test.
            child.Kill()
        End Using
    End Function

    <Fact>
    Public Sub StrCmpLogicalWComparesDigitRunsAsNumbers()
        ' Digit runs compare by value, so 2 sorts before 10, where an ordinal compare would put
        ' file10 first because '1' < '2'; the last assertion shows that case is ignored.
        Assert.True(NativeMethods.StrCmpLogicalW("file2", "file10") < 0)
        Assert.True(NativeMethods.StrCmpLogicalW("file10", "file2") > 0)
        Assert.Equal(0, NativeMethods.StrCmpLogicalW("file7", "file7"))
        Assert.Equal(0, NativeMethods.StrCmpLogicalW("File7", "file7"))
    End Sub

End Class
