''' <summary>
''' Help > License: the About window with the terms of use in place of its text.
''' </summary>
Public Class clicense
    Inherits AboutForm

    Private Sub clicense_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "License"
        tuno.Text = "Project Calculator is given free of charge, to be used and copied by anyone." & vbCrLf & vbCrLf & "The program is given as it is, without warranty of any kind: the authors are not liable for any damage that comes from its use."
    End Sub
End Class
