Public Class cronos
    ''' <summary>
    ''' Counts the running time; Start after Stop goes on from where it was.
    ''' </summary>
    Dim tempo As New Stopwatch

    'Shows the elapsed time in minutes, seconds and tenths
    Sub mostra()
        ltempo.Text = Format(Int(tempo.Elapsed.TotalMinutes), "00") & ":" & Format(tempo.Elapsed.Seconds, "00") & "." & tempo.Elapsed.Milliseconds \ 100
    End Sub

    Private Sub cstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cstart.Click
        tempo.Start()
        Timer1.Start()
    End Sub

    Private Sub cstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cstop.Click
        tempo.Stop()
        Timer1.Stop()
        mostra()
    End Sub

    Private Sub creset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles creset.Click
        tempo.Reset()
        Timer1.Stop()
        mostra()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        mostra()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
