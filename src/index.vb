''' <summary>
''' Runs a calculator window where the text box tuno is both the input and the display: each
''' calculation button checks the box, parses it and writes its result back as text. A binary
''' operation takes two clicks. An operator button stores the first operand in a and a key in
''' operazione, and the equals or percent button reads b and dispatches on that key. The key is not
''' cleared afterwards, so pressing = again reuses a. Before parsing, most handlers call punto to
''' turn a comma into a period, because Doubles written to the box follow the current culture while
''' Val accepts only periods. Single-value buttons, two memory slots, shift-toggled inverse
''' functions, number-theory helpers, keyboard shortcuts and menus for constants and other forms all
''' work on the same box and share fields such as cont, d and shift.
''' </summary>
Public Class index
    ''' <summary>
    ''' Toggle for the 1/x button. True means the next press computes a reciprocal, and False means
    ''' it restores the value saved in c. Load sets it to True.
    ''' </summary>
    Dim stato As Boolean
    ''' <summary>
    ''' When True, the sin, cos and tan buttons apply the inverse functions and the log button uses
    ''' base 10. cshift_Click_2 flips it together with the button captions.
    ''' </summary>
    Dim shift As Boolean
    Dim angle As Boolean
    Dim scelta As MsgBoxResult
    Dim mode As Byte
    ''' <summary>
    ''' Loop counter shared by punto, div, primo, scompo, the equals handler and canalisi. Each sets
    ''' it before its own loop, so no caller should rely on its value afterwards.
    ''' </summary>
    Dim cont As Long
    Dim cont2 As Long
    Dim n1 As Long
    Dim second As Long
    ''' <summary>
    ''' Pending binary operation, set by an operator button and read by cuguale_Click and
    ''' cperc_Click. It starts empty, so pressing = before any operator reports an invalid
    ''' operation.
    ''' </summary>
    Dim operazione As String
    Dim stringa As String
    Dim stringa2 As String
    Dim tipo As String
    ''' <summary>
    ''' First operand, stored by the operator buttons just before the box is cleared for the second
    ''' one.
    ''' </summary>
    Dim a As Double
    ''' <summary>
    ''' Second operand, read from the box by = or %.
    ''' </summary>
    Dim b As Double
    ''' <summary>
    ''' Value saved by the first 1/x press so that the next press can put it back.
    ''' </summary>
    Dim c As Double
    Dim n As Double
    ''' <summary>
    ''' Scratch operand for the buttons that act on a single value.
    ''' </summary>
    Dim d As Double
    ''' <summary>
    ''' Memory slot filled by cm_Click. Like m2, it counts as empty while it is 0.
    ''' </summary>
    Dim m As Double
    Dim m2 As Double
    ''' <summary>
    ''' On Error Resume Next makes a failing GetAttr (a missing path) skip the assignment, so the
    ''' result stays at its default False. Otherwise it is True only when the attributes lack the
    ''' directory bit, which means the path names a file.
    ''' </summary>
    Public Function FileExist(ByVal FileName As String) As Boolean
        On Error Resume Next
        FileExist = (GetAttr(FileName) And vbDirectory) = 0
    End Function
    ''' <summary>
    ''' Replaces the first comma in the box with a period so that Val, which only takes a period as
    ''' decimal separator, reads the whole number. Numbers written into the box from a Double follow
    ''' the current culture and may contain a comma, which is why nearly every handler calls this
    ''' before Val. It overwrites the fields n and cont.
    ''' </summary>
    Sub punto()
        Dim stringa As String
        Dim testo As String
        stringa = tuno.Text
        n = Len(stringa)
        ' A text of one character has no room for a separator between digits, so it is left as it
        ' is.
        If n > 1 Then
            cont = 1
            ' Scans positions 1 to n - 1, because cont starts at 1 and the loop stops once it
            ' reaches n. For "3,5" the comma is found at cont = 2, testo is "3" and the rest is
            ' "5", giving "3.5". Only the first comma is changed.
            Do
                testo = Mid(stringa, 1, cont - 1)
                Dim carattere As String = Mid(stringa, cont, 1)
                If (carattere = ",") Then
                    tuno.Text = testo & "." & Mid(stringa, cont + 1, n - cont)
                    Exit Do
                End If
                cont = cont + 1
            Loop Until cont = n
        End If
    End Sub
    ''' <summary>
    ''' Sets the starting state: reciprocal mode on, shift off and no pending operation. It also
    ''' opens the tip and internet forms next to the calculator.
    ''' </summary>
    Private Sub index_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        linfo.Text = "Welcome to the Project Calculator"
        ltitolo.Visible = True
        angle = False
        shift = False
        tip.Show()
        Me.Text = "Project Calculator " & Application.ProductVersion
        operazione = ""
        stato = True
        ' Putting focus in the box lets the user type a number straight away.
        tuno.Focus()
        internet.Show()
    End Sub
    ''' <summary>
    ''' Lists the divisors of n as a comma-separated string that starts with 1, by testing each cont
    ''' from 2 up to n. For n = 6 it tests 2 to 6 and returns "1, 2, 3, 6". For n = 1 the only test
    ''' (cont = 2) fails and the result is "1". The return type is an implicit Object holding a
    ''' String.
    ''' </summary>
    Function div(ByVal n As Long)
        cont = 1
        Dim divisor As String = "1"
        Do
            cont = cont + 1
            If (n Mod cont = 0) Then
                divisor = divisor & ", " & cont
            End If
        Loop Until cont >= n
        Return (divisor)
    End Function
    ''' <summary>
    ''' Reports the smallest divisor of n other than 1 and n, or "prime number" if none turns up by
    ''' n / 2. For n = 9 it stops at cont = 3 with "Divisible number for 3". For n = 7 it tries 2, 3
    ''' and 4 and then stops, because 4 &gt; 3.5.
    ''' </summary>
    Function primo(ByVal n As Long)
        cont = 1
        Dim diviso As String = "prime number"
        Do
            cont = cont + 1
            ' The cont <> n test only matters for n = 2, where the first candidate is n itself.
            If (n Mod cont = 0) AndAlso (cont <> n) Then
                diviso = "Divisible number for " & cont
                Exit Do
            End If
        Loop Until cont > n / 2
        Return (diviso)
    End Function
    ''' <summary>
    ''' Builds the prime factorisation of n as a space-separated list by trial division. Each
    ''' divisor is divided out as often as possible before cont moves on, so any later cont that
    ''' divides the remainder is prime. For 12, cont = 2 gives " 2 2" and leaves 3, then cont = 3
    ''' adds " 3" and leaves 1, so the result is " 2 2 3" with a leading space. n is ByVal, so the
    ''' caller's value is untouched, and n = 1 returns an empty string.
    ''' </summary>
    Function scompo(ByVal n As Long)
        cont = 1
        Dim risultato As String = ""
        Do
            cont = cont + 1
            If (n Mod cont = 0) Then
                risultato = risultato & " " & cont
                ' The / operator gives a Double, which is converted back to the Long n. Because
                ' cont divides n, the quotient is a whole number.
                n = n / cont
                ' Keeps dividing by the same cont while it still divides n, recording it each
                ' time.
                Do
                    If (n Mod cont <> 0) Then
                        Exit Do
                    End If
                    risultato = risultato & " " & cont
                    n = n / cont
                Loop Until (n Mod cont <> 0)
            End If
        Loop Until n = 1
        Return (risultato)
    End Function
    Private Sub RiavviaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RiavviaToolStripMenuItem.Click
        Application.Restart()
    End Sub
    Private Sub EsciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click, EsciToolStripMenuItem1.Click
        End
    End Sub
    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub SitoWebToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SitoWebToolStripMenuItem.Click
        internet.Show()
    End Sub
    Private Sub ΠToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Assigning a Double to Text converts it with the current culture, so in a comma-decimal
        ' locale the box shows a comma. punto turns that comma back into a period before Val reads
        ' the value.
        tuno.Text = Math.PI
    End Sub
    Private Sub LaboratorioDelleFrazioniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaboratorioDelleFrazioniToolStripMenuItem.Click
        ' labo_fraz is reached through its Visual Basic default instance, and the other menu items
        ' that open forms work the same way.
        labo_fraz.Show()
    End Sub
    Private Sub AnalisiNumericaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnalisiNumericaToolStripMenuItem.Click
        analisi.Show()
    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        tuno.Text = Math.PI
    End Sub
    Private Sub DecomposeANumberToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecomposeANumberToolStripMenuItem.Click
        scomp.Show()
    End Sub
    Private Sub CronosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CronosToolStripMenuItem.Click
        cronos.Show()
    End Sub
    Private Sub CountDownToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountDownToolStripMenuItem.Click
        rovescia.Show()
    End Sub
    ''' <summary>
    ''' First half of a binary operation. It checks the box, stores its value in a, records the
    ''' operation in operazione and clears the box for the second operand, which cuguale_Click or
    ''' cperc_Click then consume. The other operator buttons follow the same pattern with a
    ''' different key.
    ''' </summary>
    Private Sub csomma_Click(ByVal sender As Object, ByVal e As EventArgs) Handles csomma.Click
        ' An empty box is checked first and gets its own message, apart from text that IsNumeric
        ' rejects.
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            ' punto must run before Val, because Val stops at the first character it cannot read,
            ' so "2,5" would give 2 instead of 2.5.
            punto()
            a = Val(tuno.Text)
            tuno.Text = ""
            operazione = "somma"
            ' Focus goes back to the box so the second operand can be typed at once.
            tuno.Focus()
        End If
    End Sub
    Private Sub cdifferenza_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cdifferenza.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            a = Val(tuno.Text)
            tuno.Text = ""
            operazione = "sottrazione"
            tuno.Focus()
        End If
    End Sub
    Private Sub cmoltiplicazione_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmoltiplicazione.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            a = Val(tuno.Text)
            tuno.Text = ""
            operazione = "moltiplicazione"
            tuno.Focus()
        End If
    End Sub
    Private Sub cdivisione_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cdivisione.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            a = Val(tuno.Text)
            tuno.Text = ""
            operazione = "divisione"
            tuno.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Second half of a binary operation: reads b from the box and writes the result of combining a
    ''' and b by operazione. Neither a nor operazione is reset, so pressing = again with a new value
    ''' applies the same operation to the same a. The arithmetic uses Doubles, so dividing by zero
    ''' gives an infinity or NaN instead of an exception.
    ''' </summary>
    Private Sub cuguale_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cuguale.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            b = Val(tuno.Text)
            tuno.Text = ""
            ' x and y order the two operands for the mcd case, and y, the smaller one, bounds the
            ' divisor search.
            Dim x, y As Long
            Select Case operazione
                Case "somma"
                    tuno.Text = a + b
                Case "sottrazione"
                    tuno.Text = a - b
                Case "moltiplicazione"
                    tuno.Text = a * b
                Case "divisione"
                    tuno.Text = a / b
                Case "enne"
                    ' The exponent must be a whole number; the base was already checked in
                    ' Button48_Click.
                    If b <> Fix(b) Then
                        MsgBox("Insert an integer value", vbExclamation, "Error")
                    Else
                        tuno.Text = a ^ b
                    End If
                Case "mod"
                    ' Double Mod keeps the sign of a, so -7 Mod 3 gives -1.
                    tuno.Text = a Mod b
                Case "mcd"
                    ' Greatest common divisor by brute force. a must be a non-negative integer,
                    ' and when b is not an integer the box stays empty.
                    If (a <> Fix(a) Or a < 0) Then
                        MsgBox("Insert an integer positive value", vbExclamation, "Error")
                    Else
                        tuno.Text = ""
                        cont = 0
                        If (b = Fix(b)) Then
                            If a > b Then
                                x = a
                                y = b
                            Else
                                x = b
                                y = a
                            End If
                            ' Tries each cont from 1 upward until it passes the smaller operand,
                            ' overwriting the box with every common divisor, so the last one
                            ' written is the greatest. For 12 and 18, y = 12, and the box goes
                            ' through 1, 2, 3 and ends at 6.
                            Do
                                cont = cont + 1
                                If (a Mod cont = 0 And b Mod cont = 0) Then
                                    tuno.Text = cont
                                End If
                            Loop Until cont > y
                        End If
                    End If
                Case "mcm"
                    ' Least common multiple. b = 0 is refused because (cont * a) Mod 0 is NaN for
                    ' Doubles, which never equals 0, so the loop below would never end.
                    If (a <> Fix(a) Or a < 0 Or b = 0) Then
                        MsgBox("Insert an integer positive value", vbExclamation, "Error")
                    Else
                        tuno.Text = ""
                        cont = 0
                        ' Finds the smallest multiple of a that b divides. For a = 4 and b = 6 the
                        ' tests give 4 Mod 6 = 4, 8 Mod 6 = 2 and 12 Mod 6 = 0, so cont = 3 and
                        ' the result is 12. With a = 0 the first test already succeeds and the
                        ' result is 0.
                        Do
                            cont = cont + 1
                        Loop Until (cont * a) Mod b = 0
                        tuno.Text = cont * a
                    End If
                ' Reached when no operator has been chosen yet, or when operazione holds a key not
                ' listed above.
                Case Else
                    MsgBox("Operation not valid.", vbExclamation, "Error")
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Clears only the display; a, b and operazione keep their values.
    ''' </summary>
    Private Sub cc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cc.Click
        tuno.Text = ""
        tuno.Focus()
    End Sub
    ''' <summary>
    ''' Empties both memory slots, since cmr_Click treats 0 as empty.
    ''' </summary>
    Private Sub ccm_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ccm.Click
        m = 0
        m2 = 0
    End Sub
    ''' <summary>
    ''' Single-value buttons like this one read the box into d and replace it with the result at
    ''' once, leaving a and operazione alone. Math.Sqrt of a negative number returns NaN.
    ''' </summary>
    Private Sub cradice_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cradice.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert an valid value.", vbExclamation, "Error")
        Else
            punto()
            d = Val(tuno.Text)
            tuno.Text = Math.Sqrt(d)
        End If
    End Sub
    Private Sub cquadrato_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cquadrato.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert an valid value.", vbExclamation, "Error")
        Else
            punto()
            d = Val(tuno.Text)
            tuno.Text = d * d
        End If
    End Sub
    Private Sub ccubo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ccubo.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert an valid value.", vbExclamation, "Error")
        Else
            punto()
            d = Val(tuno.Text)
            tuno.Text = d * d * d
        End If
    End Sub
    ''' <summary>
    ''' Stores the box in memory M and clears it; cm2_Click does the same for M2.
    ''' </summary>
    Private Sub cm_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cm.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert an valid value.", vbExclamation, "Error")
        Else
            punto()
            m = Val(tuno.Text)
            tuno.Text = ""
        End If
    End Sub
    Private Sub cm2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cm2.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert an valid value.", vbExclamation, "Error")
        Else
            punto()
            m2 = Val(tuno.Text)
            tuno.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Recalls a memory slot into the box. A slot holding 0 counts as empty, so storing 0 cannot be
    ''' recalled. With M = 5 and M2 = 0 the box gets 5 without a question. When both slots are
    ''' non-zero the user chooses: Yes gives M and No gives M2.
    ''' </summary>
    Private Sub cmr_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmr.Click
        If m = 0 And m2 = 0 Then
            MsgBox("No value to insert.", vbExclamation, "Error")
        ElseIf m <> 0 And m2 = 0 Then
            tuno.Text = m
        ElseIf m2 <> 0 And m = 0 Then
            tuno.Text = m2
        Else
            ' This local scelta hides the field of the same name.
            Dim scelta As MsgBoxResult = MsgBox("Do you want to insert M ?", vbQuestion + vbYesNo, "Question")
            If scelta = vbYes Then
                tuno.Text = m
            Else
                tuno.Text = m2
            End If
        End If
    End Sub
    Private Sub cmezzi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmezzi.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            d = Val(tuno.Text)
            tuno.Text = d / 2
        End If
    End Sub
    Private Sub cterzi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cterzi.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            d = Val(tuno.Text)
            tuno.Text = d / 3
        End If
    End Sub
    Private Sub cdecimi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cdecimi.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            d = Val(tuno.Text)
            tuno.Text = d / 10
        End If
    End Sub
    Private Sub ccentesimi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ccentesimi.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            d = Val(tuno.Text)
            tuno.Text = d / 100
        End If
    End Sub
    Private Sub cmillesimi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmillesimi.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            d = Val(tuno.Text)
            tuno.Text = d / 1000
        End If
    End Sub
    ''' <summary>
    ''' Switches between a value and its reciprocal, driven by stato. The first press saves the
    ''' value in c and shows 1/d. The next press writes c back whatever the box then holds, though
    ''' the box must still pass the checks. For 4 the box shows 0.25 and then 4 again, and 1/0 gives
    ''' an infinity.
    ''' </summary>
    Private Sub cunosux_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cunosux.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            d = Val(tuno.Text)
            If stato = True Then
                c = d
                tuno.Text = 1 / d
                stato = False
            Else
                tuno.Text = c
                stato = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Handles cenne: stores the base a for a power and selects "enne". The base must be a whole
    ''' number, and cuguale_Click later asks the same of the exponent.
    ''' </summary>
    Private Sub Button48_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cenne.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            a = Val(tuno.Text)
            If a <> Fix(a) Then
                MsgBox("Insert an integer value.", vbExclamation, "Error")
            Else
                tuno.Text = ""
                operazione = "enne"
                tuno.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shows every divisor of a non-negative integer through div. The value is put in the Double d
    ''' and converted to Long on the call.
    ''' </summary>
    Private Sub cdiv_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cdiv.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        ElseIf (Val(tuno.Text) <> Fix(Val(tuno.Text)) Or Val(tuno.Text) < 0) Then
            MsgBox("Insert an integer positive value", vbExclamation, "Error")
        Else
            d = Val(tuno.Text)
            tuno.Text = div(d)
        End If
    End Sub
    ''' <summary>
    ''' Factorises a positive integer through scompo. Zero is refused here, unlike in cdiv_Click,
    ''' because scompo only stops when the remainder reaches 1, which never happens for 0.
    ''' </summary>
    Private Sub cscomp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cscomp.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        ElseIf (Val(tuno.Text) <> Fix(Val(tuno.Text)) Or Val(tuno.Text) <= 0) Then
            MsgBox("Insert an integer positive value", vbExclamation, "Error")
        Else
            d = Val(tuno.Text)
            tuno.Text = scompo(d)
        End If
    End Sub
    Private Sub cpi_Click(ByVal sender As Object, ByVal e As EventArgs)
        tuno.Text = Math.PI
    End Sub
    ''' <summary>
    ''' Converts degrees to radians for angles from 0 to 360 inclusive, as 2π·d/360. 180 gives π and
    ''' 90 gives about 1.5708.
    ''' </summary>
    Private Sub crad_Click(ByVal sender As Object, ByVal e As EventArgs) Handles crad.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            d = Val(tuno.Text)
            If (d < 0 Or d > 360) Then
                MsgBox("Error. The number is not an angle.", vbExclamation, "Error")
            Else
                tuno.Text = (2 * Math.PI * d) / (360)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Converts radians to degrees for values from 0 to 2π, as 360·d/2π, so about 1.5708 gives 90.
    ''' Values outside that range are refused.
    ''' </summary>
    Private Sub cangles_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cangles.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            d = Val(tuno.Text)
            If d < 0 Or d > 2 * Math.PI Then
                MsgBox("Error. The angle must be inserted in radiants.", vbExclamation, "Error")
            Else
                tuno.Text = (360 * d) / (2 * Math.PI)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Works in radians, like Math.Sin. With shift on it uses Math.Asin, which returns NaN outside
    ''' -1 to 1. ccos_Click and ctan_Click follow the same pattern.
    ''' </summary>
    Private Sub csin_Click(ByVal sender As Object, ByVal e As EventArgs) Handles csin.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            d = Val(tuno.Text)
            If shift = True Then
                tuno.Text = Math.Asin(d)
            Else
                tuno.Text = Math.Sin(d)
            End If
        End If
    End Sub
    Private Sub ccos_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ccos.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            d = Val(tuno.Text)
            If shift = True Then
                tuno.Text = Math.Acos(d)
            Else
                tuno.Text = Math.Cos(d)
            End If
        End If
    End Sub
    Private Sub ctan_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ctan.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            d = Val(tuno.Text)
            If shift = True Then
                tuno.Text = Math.Atan(d)
            Else
                tuno.Text = Math.Tan(d)
            End If
        End If
    End Sub
    Private Sub carctan_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    ''' <summary>
    ''' Natural logarithm without shift and base 10 with shift. Zero gives negative infinity and
    ''' negative values give NaN.
    ''' </summary>
    Private Sub clog_Click(ByVal sender As Object, ByVal e As EventArgs) Handles clog.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            d = Val(tuno.Text)
            If shift = True Then
                tuno.Text = Math.Log10(d)
            Else
                tuno.Text = Math.Log(d)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Percentage key, used in place of =. b is read as a percentage of a, so the second operand
    ''' becomes b·a/100 and is combined with a by operazione. With a = 200 and b = 10 that operand
    ''' is 20, so somma gives 220, sottrazione 180, moltiplicazione 4000 and divisione 10. Only
    ''' these four operations are accepted.
    ''' </summary>
    Private Sub cperc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cperc.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            b = Val(tuno.Text)
            tuno.Text = ""
            Select Case operazione
                Case "somma"
                    tuno.Text = a + (b * a) / 100
                Case "sottrazione"
                    tuno.Text = a - (b * a) / 100
                Case "moltiplicazione"
                    tuno.Text = a * ((b * a)) / 100
                Case "divisione"
                    tuno.Text = a / ((b * a) / 100)
                Case Else
                    MsgBox("Operation not valid", vbExclamation, "Error")
            End Select
        End If
    End Sub
    Private Sub MarkAnErrorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarkAnErrorToolStripMenuItem.Click
        internet.Show()
    End Sub
    ''' <summary>
    ''' Stores a for a remainder; unlike the arithmetic operators it does not move focus back to the
    ''' box.
    ''' </summary>
    Private Sub cresto_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cresto.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            a = Val(tuno.Text)
            tuno.Text = ""
            operazione = "mod"
        End If
    End Sub
    ''' <summary>
    ''' Stores the first value for a greatest common divisor. It must be a non-negative integer,
    ''' checked on Val of the text. cmcm_Click does the same for the least common multiple.
    ''' </summary>
    Private Sub cmcd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmcd.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            a = Val(tuno.Text)
            If (a <> Fix(a) Or a < 0) Then
                MsgBox("Insert an integer positive value", vbExclamation, "Error")
            Else
                tuno.Text = ""
                operazione = "mcd"
            End If
        End If
    End Sub
    Private Sub cmcm_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmcm.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            a = Val(tuno.Text)
            If (a <> Fix(a) Or a < 0) Then
                MsgBox("Insert an integer positive value", vbExclamation, "Error")
            Else
                tuno.Text = ""
                operazione = "mcm"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Primality test on a non-negative integer. 1 and 0 are answered directly. Otherwise cont runs
    ''' from 2 up to d and stops at the first divisor other than d. The box is set to "Prime number"
    ''' on each non-divisor, so for 15 it reads that after cont = 2 and is overwritten with
    ''' "Divisible number for 3" at cont = 3. For 2 the only candidate is d itself, so the answer is
    ''' "Prime number".
    ''' </summary>
    Private Sub canalisi_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles canalisi.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            d = Val(tuno.Text)
            If (d <> Fix(d) Or d < 0) Then
                MsgBox("Insert an integer positive value", vbExclamation, "Error")
            Else
                punto()
                tuno.Text = ""
                cont = 1
                If d = 1 Then
                    tuno.Text = "Prime Number"
                ElseIf d = 0 Then
                    tuno.Text = "Unable to verificate"
                Else
                    Do
                        cont = cont + 1
                        If (d Mod cont = 0 And cont <> d) Then
                            tuno.Text = "Divisible number for " & cont
                            Exit Do
                        Else
                            tuno.Text = "Prime number"
                        End If
                    Loop Until cont = d
                End If
            End If
        End If
    End Sub
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        tipo = "binario"
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        tipo = "ottale"
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        tipo = "decimale"
    End Sub
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        tipo = "esadecimal"
    End Sub
    ''' <summary>
    ''' Digit buttons append to whatever the box holds, including a result left by an earlier
    ''' operation.
    ''' </summary>
    Private Sub czero_Click(ByVal sender As Object, ByVal e As EventArgs) Handles czero.Click
        tuno.Text = tuno.Text & "0"
    End Sub
    Private Sub cuno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cuno.Click
        tuno.Text = tuno.Text & "1"
    End Sub
    Private Sub cdue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdue.Click
        tuno.Text = tuno.Text & "2"
    End Sub
    Private Sub ctre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctre.Click
        tuno.Text = tuno.Text & "3"
    End Sub
    Private Sub cquattro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cquattro.Click
        tuno.Text = tuno.Text & "4"
    End Sub
    Private Sub ccinque_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccinque.Click
        tuno.Text = tuno.Text & "5"
    End Sub
    Private Sub csei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csei.Click
        tuno.Text = tuno.Text & "6"
    End Sub
    Private Sub csette_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csette.Click
        tuno.Text = tuno.Text & "7"
    End Sub
    Private Sub cotto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cotto.Click
        tuno.Text = tuno.Text & "8"
    End Sub
    Private Sub cnove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cnove.Click
        tuno.Text = tuno.Text & "9"
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutForm.Show()
    End Sub
    Private Sub PiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PiToolStripMenuItem.Click
        tuno.Text = Math.PI
    End Sub
    Private Sub TheUniversalConstantOfGravitationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TheUniversalConstantOfGravitationToolStripMenuItem.Click
        ' Constant menu items replace the box with a fixed Double. Very small or large values
        ' become text in exponent form, which IsNumeric and Val also accept.
        tuno.Text = 6.67259E-11
    End Sub
    Private Sub SpeedOfLightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeedOfLightToolStripMenuItem.Click
        tuno.Text = 299792458
    End Sub
    Private Sub PermeabilityOfTheVoidToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PermeabilityOfTheVoidToolStripMenuItem.Click
        tuno.Text = 1.256637061435916E-06
    End Sub
    Private Sub ConstantOfPlanckToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConstantOfPlanckToolStripMenuItem.Click
        tuno.Text = 6.62606876E-34
    End Sub
    Private Sub AccelerationOfGravityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccelerationOfGravityToolStripMenuItem.Click
        tuno.Text = 9.80665
    End Sub
    Private Sub ConstantOfAvogadroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConstantOfAvogadroToolStripMenuItem.Click
        tuno.Text = 6.022141989999999E+23
    End Sub
    Private Sub ConstantOfBoltzmannToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConstantOfBoltzmannToolStripMenuItem.Click
        tuno.Text = 1.3806503E-23
    End Sub
    Private Sub ConstantOfFaradayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConstantOfFaradayToolStripMenuItem.Click
        tuno.Text = 96485.3415
    End Sub
    Private Sub tpunto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        tuno.Text = tuno.Text & "°"
    End Sub
    Private Sub cquinti_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cquinti.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            d = Val(tuno.Text)
            tuno.Text = d / 5
        End If
    End Sub
    Private Sub VersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionToolStripMenuItem.Click
        AboutForm.Show()
    End Sub
    Private Sub DivisionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DivisionToolStripMenuItem.Click
        div2.Show()
    End Sub
    ''' <summary>
    ''' Flips shift and switches the sin, cos and tan captions between the plain and inverse names.
    ''' </summary>
    Private Sub cshift_Click(ByVal sender As Object, ByVal e As EventArgs)
        If shift = False Then
            shift = True
            csin.Text = "sin-1"
            ccos.Text = "cos-1"
            ctan.Text = "tan-1"
        Else
            ccos.Text = "cos"
            ctan.Text = "tan"
            csin.Text = "sin"
            shift = False
        End If
    End Sub
    Private Sub LaboratoryOfTheAnglesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaboratoryOfTheAnglesToolStripMenuItem.Click
        angles.Show()
    End Sub
    ''' <summary>
    ''' Handles the cshift button: flips shift and changes the sin, cos, tan and log captions so
    ''' they show which function the next press applies.
    ''' </summary>
    Private Sub cshift_Click_2(ByVal sender As Object, ByVal e As EventArgs) Handles cshift.Click
        If shift = False Then
            shift = True
            ccos.Text = "cos - 1"
            csin.Text = "sin-1"
            ctan.Text = "tan-1"
            clog.Text = "log10"
        Else
            shift = False
            ctan.Text = "tan"
            csin.Text = "sin"
            ccos.Text = "cos"
            clog.Text = "log"
        End If
    End Sub
    Private Sub ReleasesNotesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReleasesNotesToolStripMenuItem.Click
        notes.Show()
    End Sub
    ''' <summary>
    ''' Rebuilds the welcome text with the current date and time on each tick. The parts are joined
    ''' as plain integers, so single-digit values have no leading zero and 9:05:03 shows as 9:5:3.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        linfo.Text = "Welcome to the Project Calculator" & vbCrLf & vbCrLf & "Today is the " & DateTime.Now.Day & "/" & DateTime.Now.Month & "/" & DateTime.Now.Year & vbCrLf & vbCrLf & "Now it's " & DateTime.Now.Hour & ":" & DateTime.Now.Minute & ":" & DateTime.Now.Second & vbCrLf & vbCrLf & "Thank you for using our software"
    End Sub
    Private Sub NotifyIcon2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon2.DoubleClick
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Sends operator keys typed in the box to the matching buttons through PerformClick, so
    ''' keyboard and mouse go through the same checks and state. KeyPress fires before the character
    ''' is inserted, so the clicked handler reads the number typed so far. That makes "-" act as
    ''' subtraction, and on an empty box it brings up the empty-field message.
    ''' </summary>
    Private Sub tuno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tuno.KeyPress
        If e.KeyChar = "+" Then
            csomma.PerformClick()
            e.KeyChar = ""
        ElseIf e.KeyChar = "-" Then
            cdifferenza.PerformClick()
            e.KeyChar = ""
        ElseIf e.KeyChar = "x" Or e.KeyChar = "*" Then
            cmoltiplicazione.PerformClick()
            e.KeyChar = ""
        ElseIf e.KeyChar = ":" Or e.KeyChar = "/" Or e.KeyChar = "\" Then
            cdivisione.PerformClick()
            e.KeyChar = ""
        ElseIf e.KeyChar = "=" Then
            cuguale.PerformClick()
            e.KeyChar = ""
        ElseIf e.KeyChar = "%" Then
            cperc.PerformClick()
            e.KeyChar = ""
        End If
    End Sub

    Private Sub LicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseToolStripMenuItem.Click
        clicense.Show()
    End Sub

    Private Sub UnityOfAtomicMassToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnityOfAtomicMassToolStripMenuItem.Click
        tuno.Text = 1.66053873E-27
    End Sub

    Private Sub MassOfTheElectronToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MassOfTheElectronToolStripMenuItem.Click
        tuno.Text = 9.109381880000002E-31
    End Sub

    Private Sub MassOfTheProtonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MassOfTheProtonToolStripMenuItem.Click
        tuno.Text = 1.67262158E-27
    End Sub

    Private Sub MassOfTheNeutronToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MassOfTheNeutronToolStripMenuItem.Click
        tuno.Text = 1.67492716E-27
    End Sub

    Private Sub LaboratoryOfTheEquationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaboratoryOfTheEquationsToolStripMenuItem.Click
        equazioni.Show()
    End Sub

    Private Sub CeckLatestVersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CeckLatestVersionToolStripMenuItem.Click
        ' Any failure in the steps below, whether network, file or text that is not a number,
        ' jumps to one message showing Err.Description.
        On Error GoTo Errore
        ' The version file is downloaded next to the executable, read in full and deleted at once,
        ' and its text is expected to be a whole number.
        My.Computer.Network.DownloadFile("http://www.updates.example/version.pc", Application.StartupPath & "\version.pc")
        Dim f As New System.IO.FileStream(Application.StartupPath & "\version.pc", IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read)
        Dim st As New System.IO.StreamReader(f)
        Dim testo As String = st.ReadToEnd
        ' The reader is closed before Kill because the open FileStream would keep the file from
        ' being deleted; closing the StreamReader closes f as well.
        st.Close()
        Kill(Application.StartupPath & "\version.pc")
        Dim versioneonline As Integer = Int(testo)
        Dim versione As Integer
        ' Val reads only the leading number of ProductVersion, and assigning it to an Integer
        ' rounds it, so only that part is compared. Only a strictly greater online number leads to
        ' the prompt.
        versione = Val(Application.ProductVersion)
        If versioneonline > versione Then
            Dim scelta As MsgBoxResult
            scelta = MsgBox("A new version of the program is online. Do you want to download it ?", vbQuestion + vbYesNo + vbCritical, "Info")
            If scelta = vbYes Then
                ' A second small file holds the download address of the installer, and it is read
                ' and removed the same way as the version file.
                My.Computer.Network.DownloadFile("http://www.updates.example/link.pc", Application.StartupPath & "\link.pc")
                f = New System.IO.FileStream(Application.StartupPath & "\link.pc", IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read)
                st = New System.IO.StreamReader(f)
                Dim link As String = st.ReadToEnd
                st.Close()
                Kill(Application.StartupPath & "\link.pc")
                MsgBox("Downloading the latest version can take a few minutes", vbInformation, "New version download")
                ' The installer is saved to a fixed path on drive C:, started minimized with
                ' Shell, and End then ends the calculator.
                My.Computer.Network.DownloadFile(link, "C:\project_calculator_setup.exe")
                Shell("C:\project_calculator_setup.exe", vbMinimizedFocus)
                End
            End If
        Else
            MsgBox("No new version is online")
        End If
        ' Exit Sub keeps the normal path from running into the error label.
        Exit Sub
Errore:
        MsgBox(Err.Description, MsgBoxStyle.Critical, "Error")
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' The simple form is shown before this one closes.
        simple.Show()
        Me.Close()
    End Sub
End Class
