' Runs stubs/serial_device.py under the given link and collects what it receives.
Friend NotInheritable Class Device
    Implements IDisposable

    Public ReadOnly Link As String
    Private ReadOnly process As Process
    Private ReadOnly received As New StringBuilder()

    Public Sub New(link As String)
        Me.Link = link
        ' The stub script is found by climbing five directories from the test output directory to
        ' the stubs folder.
        Dim script As String = Path.GetFullPath(Path.Combine(TestContext.CurrentContext.TestDirectory, "../../../../../stubs/serial_device.py"))
        Dim info As New ProcessStartInfo("python3", script & " " & link) With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Encoding.UTF8}
        process = New Process With {.StartInfo = info}
        AddHandler process.OutputDataReceived,
            Sub(sender, e)
                ' Only output lines starting with "< " count as received data; the prefix is cut
                ' and each literal "\r" becomes a carriage return, so the text compares directly
                ' with commands ending in vbCr.
                If e.Data IsNot Nothing AndAlso e.Data.StartsWith("< ") Then
                    ' The output handler runs on another thread while Take reads and clears the
                    ' buffer, so both lock it.
                    SyncLock received
                        received.Append(e.Data.Substring(2).Replace("\r", vbCr))
                    End SyncLock
                End If
            End Sub
        process.Start()
        process.BeginOutputReadLine()
        ' The constructor returns once the stub has created the link file, so the form can then
        ' open that port.
        Wait(Function() File.Exists(link))
    End Sub

    ' What arrived since the last call, once it is as long as the expected text.
    Public Function Take(expected As String) As String
        ' With an empty expected text this returns at once, which discards everything received so
        ' far.
        Wait(Function() received.Length >= expected.Length)
        SyncLock received
            Take = received.ToString()
            received.Clear()
        End SyncLock
    End Function

    Private Shared Sub Wait(done As Func(Of Boolean))
        ' Waiting is bounded: 100 polls at 50 ms, about five seconds, then it returns without
        ' error and the caller sees whatever state exists.
        For i As Integer = 1 To 100
            If done() Then Return
            ' DoEvents keeps the form's message loop running while the test thread waits.
            Application.DoEvents()
            Thread.Sleep(50)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        process.Kill()
        File.Delete(Link)
    End Sub
End Class
