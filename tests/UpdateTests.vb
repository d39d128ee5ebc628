Imports System.IO

''' <summary>
''' Help > Ceck latest version against the update server's stand-in (stubs/UpdateServer), reached
''' through http_proxy as the program reaches it.
''' </summary>
Public Class UpdateTests
    <Fact>
    Sub CheckSaysNoNewVersionAsksForHigherAndShowsTheErrorWhenServerIsDown()
        Dim cartella = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(cartella)
        ' Binding port 0 lets the system pick a free port, which is read and then released so that
        ' the server process can take it.
        Dim libera As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        libera.Start()
        Dim porta = CType(libera.LocalEndpoint, Net.IPEndPoint).Port
        libera.Stop()
        ' Setting http_proxy in this process sends the program's version check to the server on
        ' that port.
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & porta & "/")
        ' The server gets the port and the temporary folder as arguments; its input is redirected
        ' so that closing it later stops the server.
        Dim server = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UpdateServer.exe") & """ " & porta & " """ & cartella & """") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True})
        ' The server writes its first line only after it starts listening, so reading that line
        ' keeps the check from running too early.
        server.StandardOutput.ReadLine()
        Try
            UI.Run(Sub()
                       Dim f = Forms.index
                       f.Show()
                       ' A version file holding 1 gives the no-new-version message; 2 brings the
                       ' download offer, which is answered No.
                       File.WriteAllText(Path.Combine(cartella, "version.pc"), "1")
                       Assert.Equal({"No new version is online"}, UI.Messages(Sub() f.CeckLatestVersionToolStripMenuItem.PerformClick()))
                       File.WriteAllText(Path.Combine(cartella, "version.pc"), "2")
                       Assert.Equal({"A new version of the program is online. Do you want to download it ?"},
                                    UI.Messages(Sub() f.CeckLatestVersionToolStripMenuItem.PerformClick(), DialogResult.No))
                   End Sub)
        Finally
            ' Closing the server's input ends its wait and stops its listener; the Finally makes
            ' this happen even when an assertion fails.
            server.StandardInput.Close()
            server.WaitForExit(5000)
        End Try
        ' With the server gone, the check shows one message holding the connection error.
        UI.Run(Sub()
                   Dim testi = UI.Messages(Sub() Forms.index.CeckLatestVersionToolStripMenuItem.PerformClick())
                   Assert.Equal(1, testi.Count)
                   Assert.Contains("Connection refused", testi(0))
               End Sub)
        Directory.Delete(cartella, True)
    End Sub
End Class
