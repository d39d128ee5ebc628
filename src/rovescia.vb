''' <summary>
''' Counts down from a time typed as minutes and seconds. Start checks both boxes, turns them into a
''' number of seconds and starts Timer1. Each tick takes one second off and redraws the label, and
''' the count stops with a message at zero. Stop only halts the timer, and a later Start reads the
''' boxes again rather than going on from rimanenti.
''' </summary>
Public Class rovescia
    ''' <summary>
    ''' The seconds still to count.
    ''' </summary>
    Dim rimanenti As Long

    'Shows the time left in minutes and seconds
    Sub mostra()
        ' For 90 seconds: 90 \ 60 = 1 and 90 Mod 60 = 30, shown as 01:30.
        ltempo.Text = Format(rimanenti \ 60, "00") & ":" & Format(rimanenti Mod 60, "00")
    End Sub

    Private Sub cstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cstart.Click
        If tminuti.Text = "" Or tsecondi.Text = "" Then
            MsgBox("One or more text cases are empty. Please insert a value (0 is accepted)", MsgBoxStyle.Exclamation, "Error")
        ElseIf Not IsNumeric(tminuti.Text) Or Not IsNumeric(tsecondi.Text) Then
            MsgBox("One or more text cases don't contain a numerical value.", MsgBoxStyle.Exclamation, "Error")
        ElseIf Val(tminuti.Text) <> Fix(tminuti.Text) Or Val(tsecondi.Text) <> Fix(tsecondi.Text) Or Val(tminuti.Text) < 0 Or Val(tsecondi.Text) < 0 Then
            MsgBox("Insert an integer positive value", MsgBoxStyle.Exclamation, "Error")
        Else
            rimanenti = Val(tminuti.Text) * 60 + Val(tsecondi.Text)
            mostra()
            Timer1.Start()
        End If
    End Sub

    Private Sub cstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cstop.Click
        Timer1.Stop()
    End Sub

    'Counts one second down; at zero it stops and tells the user
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The > 0 test keeps a count started at zero from going below it: the first tick then
        ' shows 00:00 and ends at once with the message.
        If rimanenti > 0 Then rimanenti = rimanenti - 1
        mostra()
        If rimanenti = 0 Then
            Timer1.Stop()
            MsgBox("The time is over.", MsgBoxStyle.Information, "Count Down")
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
