Public Class PreciseMonitorTests

    <Fact>
    Public Sub StartsAndKeepsRunning()
        ' The built program, started as a user starts it: My.Application creates Form1 as its main window.
        ' (xunit shadow-copies assemblies, so the program is taken from the test's own folder.)
        Dim info As New ProcessStartInfo(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PreciseMonitor.exe")) With {
            .UseShellExecute = False, .RedirectStandardError = True}
        Dim program = Process.Start(info)
        Try
            If program.WaitForExit(5000) Then Assert.Fail("PreciseMonitor ended at start: " & program.StandardError.ReadToEnd())
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub ShowsCpuUsageInBarAndLabel()
        Dim errors As New List(Of Exception)
        Dim handler As Threading.ThreadExceptionEventHandler = Sub(sender, e) errors.Add(e.Exception)
        AddHandler Application.ThreadException, handler
        ' Keeps every core busy for three seconds while the form's timer ticks.
        Dim until = DateTime.Now.AddSeconds(3)
        For core = 1 To Environment.ProcessorCount
            Dim spinner As New Threading.Thread(Sub()
                                                    While DateTime.Now < until
                                                    End While
                                                End Sub)
            spinner.Start()
        Next
        Using form As New Form1
            Try
                form.Show()
                While DateTime.Now < until AndAlso errors.Count = 0
                    Application.DoEvents()
                    Threading.Thread.Sleep(20)
                End While
            Finally
                RemoveHandler Application.ThreadException, handler
            End Try
            Assert.Empty(errors)
            Dim bar = form.Controls.OfType(Of ProgressBar)().Single()
            Assert.True(bar.Value > 0, "the bar stayed at 0 while the processor was busy")
            Assert.Equal("CPU Usage: " & bar.Value & "%", form.Controls.OfType(Of Label)().Single().Text)
        End Using
    End Sub
End Class
