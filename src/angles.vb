''' <summary>
''' A form that adds or subtracts two angles entered as degrees, minutes and seconds in six text
''' boxes. The radio buttons store the chosen operation in a shared string field. The calculate
''' button validates the inputs and then writes the result to LRIS. The clear button resets both the
''' choice and the inputs. The calculation branches only on "somma" and "differenza", so any other
''' stored value leaves LRIS unchanged.
''' </summary>
Public Class angles

    ''' <summary>
    ''' Holds the selected operation. An empty string means no choice yet, which Button1_Click
    ''' rejects before reading any input.
    ''' </summary>
    Dim operazione As String

    Private Sub angles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Laboratory of the angles"
        ' Starting empty makes the first check in Button1_Click fire until a radio button is
        ' chosen.
        operazione = ""
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        operazione = "somma"
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        operazione = "moltiplicazione"
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        operazione = "differenza"
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        operazione = "divisione"
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The checks run in this order and stop at the first failure, so only one message is ever
        ' shown per click.
        If operazione = "" Then
            MsgBox("Please select an operation to execute.", MsgBoxStyle.Exclamation, "Error")
        ElseIf IsNumeric(FirstDegrees.Text) = False Or IsNumeric(FirstMinutes.Text) = False Or IsNumeric(FirstSeconds.Text) = False Or IsNumeric(tquattro.Text) = False Or IsNumeric(tcinque.Text) = False Or IsNumeric(SecondSeconds.Text) = False Then
            MsgBox("One or more text cases don't contain a numerical value. You can only insert numerical values.", MsgBoxStyle.Critical, "Error")
        ElseIf FirstDegrees.Text = "" Or FirstMinutes.Text = "" Or FirstSeconds.Text = "" Or tquattro.Text = "" Or tcinque.Text = "" Or SecondSeconds.Text = "" Then
            MsgBox("Please insert a value in all the text cases (0 is accepted)", MsgBoxStyle.Exclamation, "Error")
        ElseIf Int(FirstDegrees.Text) <> Val(FirstDegrees.Text) Or Int(FirstMinutes.Text) <> Val(FirstMinutes.Text) Or Int(FirstSeconds.Text) <> Val(FirstSeconds.Text) Or Int(tquattro.Text) <> Val(tquattro.Text) Or Int(tcinque.Text) <> Val(tcinque.Text) Or Int(SecondSeconds.Text) <> Val(SecondSeconds.Text) Then
            MsgBox("You can only insert integer values", MsgBoxStyle.Exclamation, "Error")
        ElseIf Val(FirstDegrees.Text) < 0 Or Val(FirstMinutes.Text) < 0 Or Val(FirstSeconds.Text) < 0 Or Val(tquattro.Text) < 0 Or Val(tcinque.Text) < 0 Or Val(SecondSeconds.Text) < 0 Then
            MsgBox("Nagative values are not accepted", MsgBoxStyle.Exclamation, "Error")
        ElseIf Val(FirstDegrees.Text) > 360 Or Val(tquattro.Text) > 360 Then
            MsgBox("The first and the fourth text cases can't contain a value > 360", MsgBoxStyle.Exclamation, "Error")
        ElseIf Val(FirstMinutes.Text) > 59 Or Val(FirstSeconds.Text) > 59 Or Val(tcinque.Text) > 59 Or SecondSeconds.Text > 59 Then
            MsgBox("Some text cases contain a value > 59", MsgBoxStyle.Exclamation, "Error")
        Else
            Dim gradi, gradiRis, primi, secondi, gradi2, primi2, secondi2, primiRis, secondiRis As Long

            gradiRis = 0
            primiRis = 0
            secondiRis = 0

            Select Case operazione
                Case "somma"
                    ' Each seconds value is at most 59, so the sum is at most 118 and carries at
                    ' most 1 minute. For example, 40 plus 35 gives 75, which becomes a 1-minute
                    ' carry and 15 seconds.
                    secondiRis = Val(FirstSeconds.Text) + Val(SecondSeconds.Text)
                    If secondiRis > 59 Then
                        primiRis = secondiRis \ 60
                        secondiRis = secondiRis Mod 60
                    End If

                    ' The minute carry from the seconds is added here. For example, 50 plus 20
                    ' plus 1 gives 71, which becomes a 1-degree carry and 11 minutes.
                    primiRis = primiRis + Val(FirstMinutes.Text) + Val(tcinque.Text)
                    If primiRis > 59 Then
                        gradiRis = primiRis \ 60
                        primiRis = primiRis Mod 60
                    End If

                    ' Degrees are not wrapped, so 300 plus 100 shows as 400.
                    gradiRis = gradiRis + Val(FirstDegrees.Text) + Val(tquattro.Text)

                    LRIS.Text = gradiRis & " ° " & primiRis & " ' " & secondiRis & " '' "
                Case "differenza"
                    gradi = Val(FirstDegrees.Text)
                    primi = Val(FirstMinutes.Text)
                    secondi = Val(FirstSeconds.Text)
                    gradi2 = Val(tquattro.Text)
                    primi2 = Val(tcinque.Text)
                    secondi2 = Val(SecondSeconds.Text)
                    ' Borrows a minute when the seconds fall short. If there are no minutes, it
                    ' borrows a degree instead, turning it into 59 minutes and 60 seconds. For
                    ' example, 10°0'5'' minus 2°0'30'' becomes 9°59'65'' before subtracting,
                    ' giving 7°59'35''.
                    If (secondi - secondi2) < 0 Then
                        If primi > 0 Then
                            secondi = secondi + 60
                            primi = primi - 1
                        Else
                            gradi = gradi - 1
                            primi = primi + 60 - 1
                            secondi = secondi + 60
                        End If
                    End If
                    secondiRis = secondi - secondi2
                    ' Borrows a degree for the minutes. If the second angle is larger, the degrees
                    ' go negative: 1°0'0'' minus 2°0'0'' shows as -1°0'0''.
                    If (primi - primi2) < 0 Then
                        primi = primi + 60
                        gradi = gradi - 1
                    End If
                    primiRis = primi - primi2
                    gradiRis = gradi - gradi2

                    LRIS.Text = gradiRis & " ° " & primiRis & " ' " & secondiRis & " '' "
            End Select
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        ' Unchecking a radio button raises its CheckedChanged handler, which can set operazione
        ' again. Clearing the field after the two Checked assignments keeps it empty.
        operazione = ""
        FirstDegrees.Text = ""
        FirstMinutes.Text = ""
        FirstSeconds.Text = ""
        tquattro.Text = ""
        tcinque.Text = ""
        SecondSeconds.Text = ""
    End Sub

End Class
