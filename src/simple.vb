''' <summary>
''' A desktop calculator form whose single text box holds the number being typed or the last result.
''' An operator button, or its key, checks the text, turns a decimal comma into a point with punto,
''' stores the value in a, saves the operation's name in operazione and clears the box for the
''' second number. The equals button reads that second number into b and uses operazione to choose
''' the arithmetic. Scaling, square and square-root buttons rewrite the box in place through d and
''' leave a and operazione untouched. An operator must be chosen before equals, or equals leaves the
''' box empty.
''' </summary>
Public Class simple

    'Declaration of variables
    Dim stato, shift, angle As Boolean
    Dim scelta As MsgBoxResult
    Dim mode As Byte
    Dim cont, cont2, n1, second As Long
    Dim operazione, stringa, stringa2, tipo As String
    ''' <summary>
    ''' a holds the first operand saved by an operator button, b the second operand read on equals,
    ''' and d the input of the one-value buttons.
    ''' </summary>
    Dim a, b, c, n, d, m, m2 As Double

    'Replaces the decimal comma of the entered number with a point
    Sub punto()
        ' Val reads only a point as the decimal separator, so "3,5" would give 3 without this
        ' replacement.
        Dim testo As String
        testo = DisplayBox.Text
        ' n and cont are fields of the class rather than locals, so any other code using them sees
        ' the values left here.
        n = Len(testo)
        If n > 1 Then
            cont = 1
            ' The loop stops when cont reaches n, so positions 1 to n-1 are examined and only the
            ' first comma is replaced.
            Do
                Dim prima As String = Mid(testo, 1, cont - 1)
                Dim carattere As String = Mid(testo, cont, 1)
                If carattere = "," Then
                    ' Example: "3,5" has n = 3; the comma is found at cont = 2, giving "3" & "." &
                    ' "5" = "3.5".
                    DisplayBox.Text = prima & "." & Mid(testo, cont + 1, n - cont)
                    Exit Do
                End If
                cont = cont + 1
            Loop Until cont = n
        End If
    End Sub

    'Open the advanced calculator and close this one 
    Private Sub AdvancedCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdvancedCalculatorToolStripMenuItem.Click
        index.Show()
        Me.Close()
    End Sub

    'Close the calculator
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    'Performs the addition
    Private Sub csomma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csomma.Click
        ' The empty check comes first, so a blank box gets its own message instead of the
        ' not-numeric one.
        If DisplayBox.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", MsgBoxStyle.Exclamation, "Error")
        ElseIf IsNumeric(DisplayBox.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", MsgBoxStyle.Exclamation, "Error")
        Else
            ' punto must run before Val, because Val stops reading at a comma.
            Call punto()
            a = Val(DisplayBox.Text)
            ' Clearing the box lets the second operand be typed from scratch while a keeps the
            ' first.
            DisplayBox.Text = ""
            ' This name must match a Case in cuguale_Click exactly, or equals will show nothing.
            operazione = "somma"
            ' Returning the focus lets typing and the key shortcuts in DisplayBox_KeyPress carry
            ' on at once.
            DisplayBox.Focus()
        End If
    End Sub

    'Performs the subtraction
    Private Sub cdifferenza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdifferenza.Click
        If DisplayBox.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", MsgBoxStyle.Exclamation, "Error")
        ElseIf IsNumeric(DisplayBox.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", MsgBoxStyle.Exclamation, "Error")
        Else
            Call punto()
            a = Val(DisplayBox.Text)
            DisplayBox.Text = ""
            ' Same steps as addition; only the saved operation name differs.
            operazione = "sottrazione"
            DisplayBox.Focus()
        End If
    End Sub

    'Set the focus on the text box
    Private Sub simple_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DisplayBox.Focus()
    End Sub

    'Performs the division
    Private Sub cdivisione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdivisione.Click
        If DisplayBox.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", MsgBoxStyle.Exclamation, "Error")
        ElseIf IsNumeric(DisplayBox.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", MsgBoxStyle.Exclamation, "Error")
        Else
            Call punto()
            a = Val(DisplayBox.Text)
            DisplayBox.Text = ""
            operazione = "divisione"
            DisplayBox.Focus()
        End If
    End Sub

    'Performs the multiplication
    Private Sub MultiplyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiplyButton.Click
        If DisplayBox.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", MsgBoxStyle.Exclamation, "Error")
        ElseIf IsNumeric(DisplayBox.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", MsgBoxStyle.Exclamation, "Error")
        Else
            Call punto()
            a = Val(DisplayBox.Text)
            DisplayBox.Text = ""
            ' Matched by the "moltiplicazione" case in cuguale_Click.
            operazione = "moltiplicazione"
            DisplayBox.Focus()
        End If
    End Sub

    'Returns the result
    Private Sub cuguale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cuguale.Click
        If DisplayBox.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", MsgBoxStyle.Exclamation, "Error")
        ElseIf IsNumeric(DisplayBox.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", MsgBoxStyle.Exclamation, "Error")
        Else
            Call punto()
            b = Val(DisplayBox.Text)
            DisplayBox.Text = ""

            ' If no Case matches, for example when no operator was pressed, the box stays empty.
            ' Neither a nor operazione is reset, so after 2 + 3 = 5, typing 4 and pressing equals
            ' gives 2 + 4 = 6.
            Select Case operazione
                Case "somma"
                    ' The Double is converted to text with the current culture, so a result may
                    ' show a decimal comma, which punto converts when the value is used again.
                    DisplayBox.Text = a + b
                Case "sottrazione"
                    DisplayBox.Text = a - b
                Case "moltiplicazione"
                    DisplayBox.Text = a * b
                Case "divisione"
                    ' Dividing Doubles by zero gives infinity, or NaN for 0 / 0, rather than an
                    ' exception.
                    DisplayBox.Text = a / b
            End Select
        End If
    End Sub

    'Performs x/10
    Private Sub cdieci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdieci.Click
        If DisplayBox.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", MsgBoxStyle.Exclamation, "Error")
        ElseIf IsNumeric(DisplayBox.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", MsgBoxStyle.Exclamation, "Error")
        Else
            Call punto()
            ' Each scaling button replaces the display directly without "=", and leaves a, the
            ' first operand of any pending operation, as it is.
            d = Val(DisplayBox.Text)
            ' Example: 25 becomes 2.5.
            DisplayBox.Text = d / 10
        End If
    End Sub

    'Performs x^2
    Private Sub cquadrato_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cquadrato.Click
        If DisplayBox.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", MsgBoxStyle.Exclamation, "Error")
        ElseIf IsNumeric(DisplayBox.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert an valid value.", MsgBoxStyle.Exclamation, "Error")
        Else
            Call punto()
            d = Val(DisplayBox.Text)
            ' Example: 1.5 becomes 2.25.
            DisplayBox.Text = d * d
        End If
    End Sub

    'Performs the square root of x
    Private Sub SquareRootButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SquareRootButton.Click
        If DisplayBox.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", MsgBoxStyle.Exclamation, "Error")
        ElseIf IsNumeric(DisplayBox.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert an valid value.", MsgBoxStyle.Exclamation, "Error")
        Else
            Call punto()
            d = Val(DisplayBox.Text)
            ' Math.Sqrt returns NaN for a negative input instead of throwing.
            DisplayBox.Text = Math.Sqrt(d)
        End If
    End Sub

    'Performs x/100
    Private Sub ccento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccento.Click
        If DisplayBox.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", MsgBoxStyle.Exclamation, "Error")
        ElseIf IsNumeric(DisplayBox.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", MsgBoxStyle.Exclamation, "Error")
        Else
            Call punto()
            d = Val(DisplayBox.Text)
            ' Example: 25 becomes 0.25.
            DisplayBox.Text = d / 100
        End If
    End Sub

    'Performs x/1000
    Private Sub cmille_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmille.Click
        If DisplayBox.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", MsgBoxStyle.Exclamation, "Error")
        ElseIf IsNumeric(DisplayBox.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", MsgBoxStyle.Exclamation, "Error")
        Else
            Call punto()
            d = Val(DisplayBox.Text)
            ' Example: 25 becomes 0.025.
            DisplayBox.Text = d / 1000
        End If
    End Sub

    'Check the preferred key by user
    Private Sub DisplayBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DisplayBox.KeyPress
        ' Each shortcut clicks its button through PerformClick, so it gets the same checks and
        ' state changes as a mouse click.
        If e.KeyChar = "+" Then
            csomma.PerformClick()
            ' Setting the character to Chr(0) keeps the operator symbol out of the text box.
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = "-" Then
            cdifferenza.PerformClick()
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = "x" Or e.KeyChar = "*" Then
            MultiplyButton.PerformClick()
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = ":" Or e.KeyChar = "/" Or e.KeyChar = "\" Then
            cdivisione.PerformClick()
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = "=" Then
            ' Only the "=" character triggers equals; other keys fall through to normal typing.
            cuguale.PerformClick()
            e.KeyChar = Chr(0)
        End If
    End Sub

End Class
