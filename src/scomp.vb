''' <summary>
''' Prime-factorizes a non-negative integer typed into tuno and writes the division ladder into
''' lris, one row per prime factor. The click handler validates the input, then trial-divides by
''' rising candidates until the quotient reaches 1; for 12 the text becomes "12 | 2", "6 | 2", "3 |
''' 3", "1".
''' </summary>
Public Class scomp

    ''' <summary>
    ''' True until the first factor row is written, since only that row continues the "n | " header.
    ''' </summary>
    Private stato As Boolean
    Private n, cont As Int64

    Private Sub cscomponi_Click(sender As Object, e As EventArgs) Handles cscomponi.Click

        If (tuno.Text = "") Then MsgBox("The text case is empty. Please insert a value.", MsgBoxStyle.Exclamation, "Error") : Exit Sub
        If (Not IsNumeric(tuno.Text)) Then MsgBox("The value of the text case is not valid. Please insert a numerical value.", MsgBoxStyle.Exclamation, "Error") : Exit Sub 'control of the value
        n = Val(tuno.Text)
        If (Val(tuno.Text) <> Fix(Val(tuno.Text)) Or n < 0) Then MsgBox("Insert an integer positive value", MsgBoxStyle.Exclamation, "Error") : Exit Sub 'control of the integer positive values

        ' Inputs 0 and 1 write nothing and leave lris unchanged.
        If n > 0 And n <> 1 Then

            lris.Text = n & " | " 'Top(don't touch)
            ' Starts at 1 so the first test uses 2.
            cont = 1

            stato = True

            Do
                cont += 1
                If n Mod cont = 0 Then
                    If stato = True Then

                        lris.Text = lris.Text & cont & vbNewLine
                        n = n / cont
                        lris.Text = lris.Text & n
                        stato = False
                    Else

                        lris.Text = lris.Text & " | " & cont & vbNewLine
                        n = n / cont
                        lris.Text = lris.Text & n
                    End If

                    ' Removes repeated factors, so a composite cont never divides, because its
                    ' smaller factors are already gone.
                    Do While n Mod cont = 0 'Per controllare se n è divisibile 2 volte per il cont

                        lris.Text = lris.Text & " | " & cont & vbNewLine
                        n = n / cont
                        lris.Text = lris.Text & n

                    Loop
                End If

            Loop While Not n = 1

        End If

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
