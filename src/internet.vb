''' <summary>
''' Opens a start page in bros on load, goes to the address typed in tsite when cgo is clicked, and
''' closes from the Exit menu.
''' </summary>
Public Class internet

    Private Sub internet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bros.Navigate("http://homepage.example")
    End Sub


    Private Sub cgo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cgo.Click
        ' Empty input is ignored, so the current page stays.
        If tsite.Text = "" Then
        Else
            bros.Navigate(tsite.Text)
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
