''' <summary>
''' Solves a second-degree equation a·x² + b·x + c = 0 from three boxes when the button is pressed.
''' It refuses empty or non-numeric boxes and a = 0. It then writes two roots, one root or no real
''' solution, depending on the sign of the discriminant.
''' </summary>
Public Class equazioni
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim a, b, c, delta As Double

        If tuno.Text = "" Or tdue.Text = "" Or ttre.Text = "" Then
            MsgBox("One or more text cases are empty. Please insert a value", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        ElseIf Not IsNumeric(tuno.Text) Or Not IsNumeric(tdue.Text) Or Not IsNumeric(ttre.Text) Then
            MsgBox("One or more text case don't contain a numerical value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        ' Val reads only a point as the decimal separator, so a decimal comma becomes a point.
        a = Val(Replace(tuno.Text, ",", "."))
        b = Val(Replace(tdue.Text, ",", "."))
        c = Val(Replace(ttre.Text, ",", "."))

        If a = 0 Then
            MsgBox("The first value can't be 0: the equation would not be of second degree", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        ' For 1, -3, 2: delta = 9 - 8 = 1, so x1 = (3 + 1) / 2 = 2 and x2 = (3 - 1) / 2 = 1. For
        ' 1, 2, 1, delta is 0 and x = -2 / 2 = -1.
        delta = b * b - 4 * a * c
        If delta > 0 Then
            lris.Text = "x1 = " & (-b + Math.Sqrt(delta)) / (2 * a) & vbNewLine & "x2 = " & (-b - Math.Sqrt(delta)) / (2 * a)
        ElseIf delta = 0 Then
            lris.Text = "x = " & -b / (2 * a)
        Else
            lris.Text = "No real solution"
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
