''' <summary>
''' A form for adding, subtracting, multiplying and dividing two integer fractions a/b and c/d,
''' typed into four text boxes, then reducing the result. The radio buttons store the chosen
''' operation in operazione, and crisolvi validates the inputs, computes the result and writes its
''' numerator to tris and its denominator to tris2. csemplifica reads those two boxes back and
''' divides them by their largest common divisor. Resolve and Simplify take turns being enabled, so
''' Simplify can only follow a Resolve.
''' </summary>
Public Class labo_fraz
    ''' <summary>
    ''' a, b, c and d hold the inputs in crisolvi, but csemplifica reuses a and b for the result's
    ''' numerator and denominator; n holds the common denominator.
    ''' </summary>
    Dim a, b, c, d, n As Double
    ''' <summary>
    ''' cont is shared by Gcd, Lcm and csemplifica, so each of them overwrites it.
    ''' </summary>
    Dim cont, mcd2 As Long
    ''' <summary>
    ''' Stays empty until a radio button is checked; in that case no Case matches and the result
    ''' boxes keep their old text.
    ''' </summary>
    Dim operazione As String

    ''' <summary>
    ''' Tries every number from 1 up to the larger argument and keeps the last one that divides
    ''' both, e.g. Gcd(12, 18) sees 1, 2, 3 and 6 and returns 6.
    ''' </summary>
    Function Gcd(ByVal a As Long, ByVal b As Long)
        Dim max As Double
        If a > b Then
            max = a
        Else
            max = b
        End If
        cont = 1
        Do
            If a Mod cont = 0 And b Mod cont = 0 Then
                mcd2 = cont
            End If
            cont = cont + 1
        Loop Until cont > max

        Return mcd2
    End Function 'Massimo Comune Divisore
    ''' <summary>
    ''' Steps through the multiples of a until one is divisible by b, e.g. Lcm(4, 6) tries 4, 8 and
    ''' 12 and returns 12.
    ''' </summary>
    Function Lcm(ByVal a As Long, ByVal b As Long)
        cont = 0
        Do
            cont = cont + 1
        Loop Until cont * a Mod b = 0
        Return (cont * a)
    End Function 'Minimo Comune Multiplo

    Private Sub EsciToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub crisolvi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles crisolvi.Click
        If tuno.Text = "" Or tdue.Text = "" Or ttre.Text = "" Or tquattro.Text = "" Then
            MsgBox("Attention. One o more of the text case are emplity. Insert a value.", vbExclamation, "Error")
            Exit Sub
        ElseIf IsNumeric(tuno.Text) = False Or IsNumeric(tdue.Text) = False Or IsNumeric(ttre.Text) = False Or IsNumeric(tquattro.Text) = False Then
            MsgBox("Attention. One o more of the text case don't contain a numerical value. Please try again.", vbExclamation, "Error")
            Exit Sub
        End If

        ' Resolve stays disabled until a radio button or input box changes, also after the
        ' non-integer and zero denominator messages below.
        crisolvi.Enabled = False
        csemplifica.Enabled = True

        ' Val is applied only after IsNumeric has accepted all four boxes.
        a = Val(tuno.Text)
        b = Val(tdue.Text)
        c = Val(ttre.Text)
        d = Val(tquattro.Text)

        ' A value such as 1.5 differs from its Int and is rejected.
        If a <> Int(a) Or b <> Int(b) Or c <> Int(c) Or d <> Int(d) Then
            MsgBox("Attention. The value inserted in one or more text case is not integer. Please insert also integer values.", vbExclamation, "Error")
            Exit Sub
        ElseIf b = 0 Or d = 0 Then
            MsgBox("Attention. A denominator can't be 0. Please insert another value.", vbExclamation, "Error")
            Exit Sub
        End If

        Select Case operazione

            Case "somma"
                If b = d Then
                    tris2.Text = b
                    tris.Text = a + c
                Else
                    ' For 1/4 + 1/6, n = 12 and the numerator is 12/4*1 + 12/6*1 = 5, giving 5/12;
                    ' the result is not reduced here.
                    n = Lcm(b, d)
                    tris2.Text = n
                    tris.Text = n / b * a + n / d * c
                End If

            Case "differenza"

                If b = d Then
                    tris2.Text = b
                    tris.Text = a - c
                Else
                    n = Lcm(b, d)
                    tris2.Text = n
                    tris.Text = n / b * a - n / d * c
                End If

            ' Multiplies numerators and denominators directly, so 2/3 * 3/4 gives 6/12, which is
            ' left for Simplify to reduce.
            Case "moltiplicazione"
                tris.Text = a * c
                tris2.Text = d * b

            ' Multiplies by the reciprocal of c/d, so 1/2 ÷ 3/4 gives 4/6.
            Case "divisione"
                tris.Text = a * d
                tris2.Text = b * c

        End Select
    End Sub

    ''' <summary>
    ''' Each radio handler records its operation and re-enables Resolve for the new choice.
    ''' </summary>
    Private Sub rsomma_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rsomma.CheckedChanged
        operazione = "somma"
        crisolvi.Enabled = True
    End Sub

    Private Sub labo_fraz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub rsottrazione_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rsottrazione.CheckedChanged
        operazione = "differenza"
        crisolvi.Enabled = True
    End Sub


    Private Sub rmoltiplicazione_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmoltiplicazione.CheckedChanged
        operazione = "moltiplicazione"
        crisolvi.Enabled = True
    End Sub

    Private Sub rdivisione_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdivisione.CheckedChanged
        operazione = "divisione"
        crisolvi.Enabled = True
    End Sub

    ''' <summary>
    ''' Editing any input re-enables Resolve.
    ''' </summary>
    Private Sub tuno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tuno.TextChanged
        crisolvi.Enabled = True
    End Sub


    Private Sub tdue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tdue.TextChanged
        crisolvi.Enabled = True
    End Sub

    Private Sub ttre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ttre.TextChanged
        crisolvi.Enabled = True
    End Sub

    Private Sub tquattro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tquattro.TextChanged
        crisolvi.Enabled = True
    End Sub

    Private Sub csemplifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csemplifica.Click
        Dim max, mcd2, min As Long
        ' Swapping the enabled states means the next Simplify needs a fresh Resolve first.
        crisolvi.Enabled = True
        csemplifica.Enabled = False

        a = Val(tris.Text)
        b = Val(tris2.Text)

        ' Only min is used afterwards, as the loop bound; taking its absolute value keeps the loop
        ' bound positive for negative results.
        If a > b Then
            max = a
            min = b
        Else
            max = b
            min = a
        End If
        mcd2 = 0
        cont = 0
        ' Tries every divisor from 1 to the size of min and keeps the last common one, e.g. 6/8
        ' gives mcd2 = 2 and so 3/4.
        Do
            cont = cont + 1
            If a Mod cont = 0 And b Mod cont = 0 Then
                mcd2 = cont
            End If
        Loop Until cont > Math.Abs(min)

        ' Dividing both parts by the same common divisor keeps the fraction's value unchanged.
        tris.Text = a / mcd2
        tris2.Text = b / mcd2
    End Sub

    Private Sub OnlySimplificationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlySimplificationToolStripMenuItem.Click
        ' Opens the simplify form before closing this one.
        simplify.Show()
        Me.Close()
    End Sub
End Class
