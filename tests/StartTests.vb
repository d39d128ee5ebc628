''' <summary>
''' Opens the main window as the program starts and checks its caption, the tip and web windows it
''' brings up, and its date and time line.
''' </summary>
Public Class StartTests
    <Fact>
    Sub MainWindowOpensWithVersionTipWebWindowAndClock()
        UI.Run(Sub()
                   Dim finestra = Forms.index
                   finestra.Show()
                   Assert.Equal("Project Calculator 1", finestra.Text)
                   Assert.True(Forms.tip.Visible)
                   Assert.True(Forms.internet.Visible)
                   ' The info line is read only after 300 ms of pumped events, giving the window
                   ' time to write it.
                   UI.Pump(300)
                   Assert.Contains("Today is the " & Date.Now.Day & "/" & Date.Now.Month & "/" & Date.Now.Year, finestra.linfo.Text)
                   Assert.Contains("Now it's " & Date.Now.Hour & ":", finestra.linfo.Text)
               End Sub)
    End Sub
End Class
