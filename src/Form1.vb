''' <summary>
''' Polls a performance counter on each timer tick, rounds the reading and shows it in a progress
''' bar and label.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' ProgressBar.Value throws if the rounded reading falls outside the bar's Minimum to
        ' Maximum range.
        ProgressBar1.Value = CInt(PerformanceCounter1.NextValue)
        ' Reads back the bar's value, so the label shows the same rounded number as the bar.
        Label1.Text = "CPU Usage: " & ProgressBar1.Value.ToString() & "%"
    End Sub
End Class
