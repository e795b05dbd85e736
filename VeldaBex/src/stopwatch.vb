''' <summary>
''' Times an interval: Start runs SW and Timer1 together, each tick redraws the elapsed time, Stop
''' halts both and shows the final reading, and Reset zeros SW and stops the ticks.
''' </summary>
Public Class stopwatch
    ' The class name hides System.Diagnostics.Stopwatch here, so the timer is named in full.
    Private SW As New Global.System.Diagnostics.Stopwatch

    Private Sub BStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BStart.Click
        SW.Start()
        Timer1.Start()
    End Sub

    Private Sub BStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BStop.Click
        SW.Stop()
        Timer1.Stop()
        ShowTime()
    End Sub

    Private Sub BReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BReset.Click
        SW.Reset()
        Timer1.Stop()
        ShowTime()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ShowTime()
    End Sub

    Private Sub ShowTime()
        ' The hh part holds only the hours within a day, so whole days are not shown; 1 h 2 min
        ' 3.45 s reads 01:02:03.4.
        LTime.Text = SW.Elapsed.ToString("hh\:mm\:ss\.f")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
