Public Class div2
    ''' <summary>
    ''' Shared by punto, punto2 and the click handler; each sets them again before use, so nothing
    ''' carries over between calls.
    ''' </summary>
    Private n, cont As Long
    Sub punto()   'make sure the division is correct
        Dim totalestringa, pezzo, uno As String
        totalestringa = TUNO.Text
        n = Len(totalestringa)
        If n > 1 Then
            cont = 1
            Do
                pezzo = Mid(totalestringa, 1, cont - 1)
                uno = Mid(totalestringa, cont, 1)
                If uno = "," Then
                    ' Only the first comma becomes a "."; Val reads only "." as a decimal point
                    ' and would stop at a comma.
                    pezzo = pezzo & "." & Mid(totalestringa, cont + 1, n - cont)
                    TUNO.Text = pezzo  'find the comma and substitute it with a "."
                    Exit Do
                End If
                cont = cont + 1  'add  1 to the loop
            Loop Until cont = n
        End If
    End Sub
    Sub punto2()  'the same as above, but for "tdue"
        Dim totalestringa, pezzo, uno As String
        totalestringa = tdue.Text
        n = Len(totalestringa)
        If n > 1 Then
            cont = 1
            Do
                pezzo = Mid(totalestringa, 1, cont - 1)
                uno = Mid(totalestringa, cont, 1)
                If uno = "," Then
                    pezzo = pezzo & "." & Mid(totalestringa, cont + 1, n - cont)
                    tdue.Text = pezzo
                    Exit Do
                End If
                cont = cont + 1
            Loop Until cont = n
        End If
    End Sub

    Private Sub div_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Laboratory of the Division"  'Give the title of the form
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click  'Close the program
        Me.Close()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim t1, t2 As String
        Dim dividendo, divisore, passo, lunghezza, prodotto, quoziente, resto, valore As Long

        If TUNO.Text = "" Or tdue.Text = "" Then  'if on of th boxes is empty, send a message that helps the user to correct the error
            MsgBox("One or more text cases are empty. Please insert a value", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        ElseIf Not IsNumeric(TUNO.Text) Or Not IsNumeric(tdue.Text) Then  'if on of th boxes contains something that is not numerical, send a message that helps the user to correct the error
            MsgBox("One or more text case don't contain a numerical value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If


        ' This must run after the IsNumeric check and before Val and Fix read the boxes.
        punto()  'make sure the division is correct
        punto2()


        ' Fix drops any fraction, so the two differ only for a non-integer entry.
        If Val(TUNO.Text) <> Fix(TUNO.Text) Then     'make sure the number is an integer
            MsgBox("Insert an integer value in the first box", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        ElseIf Val(tdue.Text) <> Fix(tdue.Text) Then
            MsgBox("Inserg an integer value in the second box", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If


        dividendo = Val(TUNO.Text)
        divisore = Val(tdue.Text)


        ' A zero divisor would make Mod below raise a divide-by-zero error.
        If dividendo < 0 Or dividendo = 0 Or divisore = 0 Or divisore < 0 Then  'make sure the numbers are > of 0... because it's the condition required by the project
            MsgBox("The values must be positive and > 0")
            Exit Sub
        End If

        'write the first line
        lris.Text = dividendo & "  :  " & divisore & " = " & Int(dividendo / divisore)

        'start dividing and writing the calculation
        t1 = CStr(dividendo)
        n = Len(t1)

        ' cont is where the current piece of the dividend starts, lunghezza its length, valore its
        ' value; passo counts the steps, one for each digit.
        cont = 1
        lunghezza = 1

        t1 = Mid(CStr(dividendo), cont, lunghezza)
        valore = Val(t1)

        passo = 1

        Do
            If valore < divisore Then
                lunghezza = lunghezza + 1
                t1 = CStr(valore) & Mid(CStr(dividendo), cont + lunghezza - 1, 1)
                valore = Val(t1)

                passo = passo + 1
            Else
                ' Example for 125 : 5. The piece 12 gives 10, then 25 gives 25, and the remainders
                ' shown are 25 and 0.
                quoziente = Int(valore / divisore)
                prodotto = quoziente * divisore
                resto = valore Mod divisore
                passo = passo + 1
                lunghezza = 1
                cont = passo

                ' On the last step Mid starts past the end and returns "", so only the remainder
                ' is shown.
                t2 = CStr(resto) & Mid(CStr(dividendo), cont, lunghezza)
                valore = Val(t2)
                lris.Text = lris.Text & vbNewLine & prodotto & vbNewLine & "----" & vbNewLine & " " & t2

            End If
        Loop Until passo = n + 1
    End Sub
End Class
