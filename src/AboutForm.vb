''' <summary>
''' Fills tuno with fixed descriptive text on load and closes when Button1 is clicked.
''' </summary>
Public Class AboutForm

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub AboutForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Chr(13) & Chr(10) inserts a carriage return and line feed, splitting the text into two
        ' paragraphs when tuno shows multiple lines.
        tuno.Text = "Project Calculator is a powerful calculator for windows that it concurs you to carry out the most varied algebraic functions thanks to its simple and intuitive interface and to its peculiarities that render it a must for every computer based on the operating system windows. " & Chr(13) & Chr(10) & " In this release varied modifications have been brought to the software in order to obtain a more effective and precise calculation beyond that to facilitate of the use to the final customer."
    End Sub
End Class
