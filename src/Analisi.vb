''' <summary>
''' Analyses the number typed into InputTextBox and writes a report to ResultLabel when the
''' canalizza button is clicked. The click handler first validates the text, calls punto to turn a
''' comma into a dot, and parses the result with Val. For positive integers it then calls
''' ListDivisors, primo and scomp in turn, followed by the trigonometry and logarithm steps. These
''' helpers all share the class-level counter cont, and each one resets it before use. Because punto
''' also overwrites the field n with the text length, the handler must reassign n after calling it.
''' </summary>
Public Class analisi
    Dim cont, mcd2 As Long
    Dim n, a, b As Double
    ''' <summary>
    ''' Val reads only a dot as the decimal separator, so "3,5" has to become "3.5" before parsing.
    ''' Only the first comma found is replaced.
    ''' </summary>
    Sub punto() 'questo mi sostituisce la virgola con il punto per la lettura decimale
        Dim k, c, d As String
        k = InputTextBox.Text
        n = Len(k)
        If n > 1 Then
            cont = 1
            Do
                c = Mid(k, 1, cont - 1) 'quando va a 0 [mid(k,1...]
                d = Mid(k, cont, 1)
                If d = "," Then
                    InputTextBox.Text = c & "." & Mid(k, cont + 1, n - cont)
                    Exit Do
                End If
                cont = cont + 1
            Loop Until cont = n
        End If
    End Sub
    ''' <summary>
    ''' Trial-divides by every value from 2 up to n itself, starting the list with "1". For n=12
    ''' this gives "1, 2, 3, 4, 6, 12". The caller only passes integers greater than 1.
    ''' </summary>
    Function ListDivisors(ByVal n As Long)
        Dim c As String
        c = "1"
        cont = 1
        Do
            cont = cont + 1
            If n Mod cont = 0 Then
                c = c & ", " & cont
            End If
        Loop While cont <> n
        ListDivisors = c
    End Function
    ''' <summary>
    ''' Tests divisors only up to n/2. For n=9, 3 divides it and the result is "Divisible number for
    ''' 3". For n=7, cont runs 2, 3 and 4, and the loop stops once cont exceeds 3.5.
    ''' </summary>
    Function primo(ByVal n As Long)
        cont = 1
        primo = "prime number"
        Do
            cont = cont + 1
            If n Mod cont = 0 And cont <> n Then
                primo = "Divisible number for " & cont
                Exit Do
            End If
        Loop Until cont > n / 2
    End Function
    ''' <summary>
    ''' n is passed ByVal, so dividing it here leaves the caller's value unchanged. For n=12 the
    ''' output is " 2 2 3": 2 is divided out twice, leaving 3, then 3 is divided out, leaving 1.
    ''' </summary>
    Function scomp(ByVal n As Long)
        cont = 1
        scomp = ""
        Do
            cont = cont + 1
            If n Mod cont = 0 Then
                scomp = scomp & " " & cont
                n = n / cont
                Do
                    If n Mod cont <> 0 Then Exit Do
                    scomp = scomp & " " & cont
                    n = n / cont
                Loop While n Mod cont = 0
            End If
        Loop While n <> 1
    End Function
    Private Sub canalizza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canalizza.Click
        If InputTextBox.Text = "" Then
            MsgBox("The text case is empty. Please insert a value.", MsgBoxStyle.Exclamation, "Error")
        ElseIf IsNumeric(InputTextBox.Text) = False Then
            MsgBox("The value of the text case is not valid. Please insert a numerical value.", MsgBoxStyle.Exclamation, "Error")
        Else
            punto()
            n = Val(InputTextBox.Text)
            ResultLabel.Text = "Analyzed number: " & n & ControlChars.NewLine
            If n = Int(n) Then
                'facciamo le operazioni che sono adatte ai numeri interi
                ResultLabel.Text = ResultLabel.Text & "Integer Number" & ControlChars.NewLine
                ' Replaces the whole text, so 0, 1 and numbers past the Long range show no
                ' "Integer Number" line.
                If n = 1 Or n = 0 Or n >= Long.MaxValue Then
                    ResultLabel.Text = "Unable to do the analysis"
                ElseIf n > 0 And n <> 1 Then
                    'trovo il numero primo del numero selezionato
                    'mostro quindi i suoi fattori di scomposizione
                    ResultLabel.Text = ResultLabel.Text & "Positive Number" & ControlChars.NewLine &
                    "Dividing of the number: " & ListDivisors(n) & ControlChars.NewLine &
                    "Type of the number:" & primo(n) & ControlChars.NewLine &
                    "Decomposition to factors first: " & scomp(n) & ControlChars.NewLine
                    ' Values up to 6.28, roughly 2π, are used directly as radians.
                    If n < 6.28 Or n = 6.28 Then
                        ResultLabel.Text = ResultLabel.Text &
                        ControlChars.NewLine & "Sin: " & Math.Sin(n) &
                        ControlChars.NewLine & "Cos: " & Math.Cos(n) &
                        ControlChars.NewLine & "Tan: " & Math.Tan(n)
                    ElseIf n < 360 Or n = 360 Then
                        Dim n2 As Double
                        ' Converts degrees to radians, so 90 becomes π/2.
                        n2 = ((2 * Math.PI * n) / 360)
                        ResultLabel.Text = ResultLabel.Text &
                        "Sin: " & Math.Sin(n2) &
                        ControlChars.NewLine & "Cos: " & Math.Cos(n2) &
                        ControlChars.NewLine & "Tan: " & Math.Tan(n2)
                    Else
                        ResultLabel.Text = ResultLabel.Text &
                        ControlChars.NewLine & "The number is not an angle"
                    End If
                    ' Math.Log is the natural logarithm, and n is at least 2 here.
                    ResultLabel.Text = ResultLabel.Text &
                    ControlChars.NewLine & "Log: " & Math.Log(n)

                Else
                    ResultLabel.Text = ResultLabel.Text & "Negative Number" & ControlChars.NewLine
                End If
            Else
                ResultLabel.Text = ResultLabel.Text & "Decimal Number" & ControlChars.NewLine
            End If
        End If
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
