''' <summary>
''' Publishes pages through the upload wizard to a throwaway pyftpdlib server that serves a
''' temporary folder on a free loopback port, then checks that folder after each Button1 click. The
''' same wizard is clicked with no file, then a dialog-picked file, then a typed path, and then a
''' wrong password. Finally stops the server and deletes the temporary tree even when an assert
''' fails.
''' </summary>
Public Class PublishTests

    <Fact>
    Public Sub UploadPutsTheChosenFileOnTheServer()
        Dim root = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim served = IO.Directory.CreateDirectory(IO.Path.Combine(root, "served")).FullName
        Dim page = IO.Path.Combine(root, "index.html")
        IO.File.WriteAllText(page, "<h1>published</h1>")
        ' Binding port 0 makes the OS pick a free port, and the listener is stopped so the server
        ' can take that port.
        Dim finder As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        finder.Start()
        Dim port = CType(finder.LocalEndpoint, Net.IPEndPoint).Port
        finder.Stop()
        Dim server = Process.Start("/usr/bin/python3", "-m pyftpdlib -i 127.0.0.1 -p " & port & " -w -d """ & served & """ -u editor -P secret")
        Try
            ' Retries for up to 20 seconds; past that deadline the When filter is false and the
            ' SocketException fails the test.
            Dim until = Date.Now.AddSeconds(20)
            Do
                Try
                    Using probe As New Net.Sockets.TcpClient("127.0.0.1", port)
                    End Using
                    Exit Do
                Catch ex As Net.Sockets.SocketException When Date.Now < until
                    Threading.Thread.Sleep(100)
                End Try
            Loop
            Dim wizard = NorriNia.My.MyProject.Forms.ftpuploadwizard
            wizard.Show()
            wizard.site.Text = "ftp://127.0.0.1:" & port & "/"
            wizard.username.Text = "editor"
            wizard.password.Text = "secret"

            wizard.Button1.PerformClick()
            Assert.Empty(IO.Directory.GetFiles(served))

            wizard.OpenFileDialog1.FileName = page
            wizard.filetoupload.Text = page
            wizard.Button1.PerformClick()
            Assert.Equal("<h1>published</h1>", IO.File.ReadAllText(IO.Path.Combine(served, "index.html")))

            Dim typed = IO.Path.Combine(root, "about.html")
            IO.File.WriteAllText(typed, "<h1>about</h1>")
            ' OpenFileDialog1 still names index.html here, so the arrival of about.html shows that
            ' the typed box decides what is uploaded.
            wizard.filetoupload.Text = typed
            wizard.Button1.PerformClick()
            Assert.Equal("<h1>about</h1>", IO.File.ReadAllText(IO.Path.Combine(served, "about.html")))

            ' A wrong password makes the wizard show a modal form, and PerformClick does not
            ' return until that form closes. This timer ticks inside that modal loop and closes
            ' the form.
            Dim reported As Form = Nothing
            Dim closer As New Timer With {.Interval = 100, .Enabled = True}
            AddHandler closer.Tick, Sub()
                                        reported = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(shown) shown.Modal)
                                        If reported IsNot Nothing Then closer.Stop() : reported.Close()
                                    End Sub
            wizard.password.Text = "wrong"
            wizard.Button1.PerformClick()
            closer.Dispose()
            Assert.NotNull(reported)
            wizard.Dispose()
        Finally
            server.Kill()
            IO.Directory.Delete(root, True)
        End Try
    End Sub
End Class
