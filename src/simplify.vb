''' <summary>
''' Reduces a fraction, entered as two positive whole numbers, to lowest terms. The click handler
''' validates both text boxes in a fixed order, finds their greatest common divisor by trial
''' division, and writes the reduced numerator and denominator to two labels. A menu item opens the
''' fractions laboratory form and closes this one.
''' </summary>
Public Class simplify
    Private Sub simplify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Only Simplification"
    End Sub

    Private Sub csemplifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csemplifica.Click
        ' The checks run in order and only the first failing one is reported, so the later Val and
        ' Fix calls only ever see non-empty numeric text.
        If tris.Text = "" Or tris2.Text = "" Then
            MsgBox("One or more of the two text cases doesn't contain a value", MsgBoxStyle.Exclamation, "Error")
        ElseIf Not IsNumeric(tris.Text) Or Not IsNumeric(tris2.Text) Then
            MsgBox("Only numerical value are accepted", MsgBoxStyle.Exclamation, "Error")
        ElseIf Val(tris.Text) < 0 Or Val(tris.Text) = 0 Or Val(tris2.Text) = 0 Or Val(tris2.Text) < 0 Then
            MsgBox("Attention: the program doesn't accept negative values", MsgBoxStyle.Exclamation, "Error")
        ElseIf Fix(tris.Text) <> Val(tris.Text) Or Fix(tris2.Text) <> Val(tris2.Text) Then
            MsgBox("You can't insert decimal values but only integer ones", MsgBoxStyle.Exclamation, "Error")
        Else
            Dim numeratore As Long = Val(tris.Text)
            Dim denominatore As Long = Val(tris2.Text)
            Dim maxv As Long
            Dim minv As Long
            ' Only minv matters afterwards, because no common divisor can exceed the smaller
            ' number.
            If (numeratore > denominatore) Then
                maxv = numeratore
                minv = denominatore
            Else
                maxv = denominatore
                minv = numeratore
            End If
            Dim mcd As Long = 0
            Dim div As Long = 0
            ' Trial division: mcd ends as the largest divisor of both, e.g. 12 and 18 give 6,
            ' shown as 2/3.
            While (div <= minv)
                ' Incrementing first keeps Mod from ever dividing by zero.
                div = div + 1
                If ((numeratore Mod div = 0) And (denominatore Mod div = 0)) Then
                    mcd = div
                End If
            End While
            ' Both inputs are positive, so mcd is at least 1.
            LRIS.Text = numeratore / mcd
            ' The division is exact because mcd divides both numbers.
            LRIS2.Text = denominatore / mcd
        End If
    End Sub

    Private Sub LaboratoryOfTheFractionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaboratoryOfTheFractionsToolStripMenuItem.Click
        ' The laboratory form is shown before this form closes.
        labo_fraz.Show()
        Me.Close()
    End Sub
End Class
