''' <summary>
''' Help > Releases Notes: the About window with the notes of this release in place of its text.
''' </summary>
Public Class notes
    Inherits AboutForm

    Private Sub notes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Releases Notes"
        tuno.Text = "In this release:" & vbCrLf &
        "- Simple Calculator" & vbCrLf &
        "- Advanced calculator" & vbCrLf &
        "- Costants" & vbCrLf &
        "- Laboratory of the Fractions" & vbCrLf &
        "- Laboratory of the equations" & vbCrLf &
        "- Laboratory of the angles" & vbCrLf &
        "- Division" & vbCrLf &
        "- Numerical Analisys" & vbCrLf &
        "- Decompose a number" & vbCrLf &
        "- Cronos" & vbCrLf &
        "- Count Down" & vbCrLf &
        "- Ceck latest version"
    End Sub
End Class
