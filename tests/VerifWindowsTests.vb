''' <summary>
''' The program reads its state files beside the running executable, so each test writes them
''' there and removes them afterwards.
''' </summary>
Public Class VerifWindowsTests
    Implements IDisposable

    Private Shared Sub WriteState(name As String, text As String)
        File.WriteAllText(Path.Combine(Application.StartupPath, name), text)
    End Sub

    Private Shared Function ReadState(name As String) As String
        Return File.ReadAllText(Path.Combine(Application.StartupPath, name))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit makes a new instance for each test and disposes it afterwards, so each test starts
        ' without the state files; File.Delete does nothing when a file is absent.
        For Each name In {"StateCheck2.txt", "StateCheck3.txt", "VersionDispo.txt"}
            File.Delete(Path.Combine(Application.StartupPath, name))
        Next
    End Sub

    <Fact>
    Public Sub StartFillsTheMainWindowAndHidesTheTrayIconUnlessStateCheck3IsOne()
        WriteState("StateCheck2.txt", "0")
        WriteState("StateCheck3.txt", "0")
        ' Showing Démarrage runs its Load, which fills and shows the main window, whose own Load
        ' closes Démarrage, so Démarrage is disposed by the time Show returns.
        Dim démarrage = Variables.Démarrage
        démarrage.Show()
        Dim main = Variables.Fenêtre_Krypton1
        Assert.True(main.Visible)
        Assert.True(démarrage.IsDisposed)
        Assert.Equal(Environment.OSVersion.VersionString, main.versionwindows.Text)
        Assert.Equal(Environment.Version.ToString, main.versionnetframework.Text)
        Assert.Equal(Environment.UserName, main.nomutilisateur.Text)
        Assert.Equal(Environment.MachineName, main.nompc.Text)
        ' Edition, service pack and connection status depend on the machine, so the test only
        ' checks that they are not "Indisponible".
        For Each label In {main.editionwindows, main.servicepack, main.connexionweb}
            Assert.NotEqual("Indisponible", label.Text)
        Next
        ' StateCheck3 holds "0", and only the exact text "1" makes the tray icon visible.
        Assert.False(main.notifyIcon1.Visible)
        main.Close()
    End Sub

    <Fact>
    Public Sub UpdateCheckComparesTheServedVersionWithTheProgramsOwn()
        Dim served = ""
        Dim requests = 0
        Dim listener As New HttpListener
        ' HttpListener prefixes must end in "/", so the listener takes the scheme, host and port
        ' of the configured update address.
        listener.Prefixes.Add(New Uri(ConfigurationManager.AppSettings("AdresseMiseAJour")).GetLeftPart(UriPartial.Authority) & "/")
        listener.Start()
        Dim server As New Threading.Thread(
            Sub()
                Try
                    ' Each request gets whatever served holds at that moment and is counted; once
                    ' the listener stops, GetContext throws and the catch ends the thread.
                    While True
                        Dim context = listener.GetContext()
                        requests += 1
                        Dim bytes = Text.Encoding.ASCII.GetBytes(served)
                        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                        context.Response.Close()
                    End While
                Catch ex As HttpListenerException
                End Try
            End Sub)
        server.Start()
        Dim failure As Exception = Nothing
        Dim balloonAfterLoad =
            Function(stateCheck2 As String) As String
                WriteState("StateCheck2.txt", stateCheck2)
                Dim main = Variables.Fenêtre_Krypton1
                ' The handler records any exception raised during the main window's Load, so
                ' Assert.Null reports a failure instead of losing it.
                Dim onFailure As Threading.ThreadExceptionEventHandler = Sub(sender, e) failure = e.Exception
                AddHandler Application.ThreadException, onFailure
                main.Show()
                RemoveHandler Application.ThreadException, onFailure
                Assert.Null(failure)
                Dim text = main.notifyIcon1.BalloonTipText
                main.Close()
                Return text
            End Function
        Try
            served = "9.9.9.9"
            Assert.Equal("Une mise à jour est disponible !", balloonAfterLoad("1"))
            served = GetType(AboutForm).Assembly.GetName().Version.ToString
            Assert.Equal("Aucune mise à jour n'est disponible", balloonAfterLoad("1"))
            Assert.False(File.Exists(Path.Combine(Application.StartupPath, "VersionDispo.txt")))
            Assert.Equal(2, requests)
            ' "1" followed by CRLF is not exactly "1", so no request is made and the count stays
            ' at 2; the balloon then shows a differently worded message.
            Assert.Equal("Aucune Mise à jour est disponible", balloonAfterLoad("1" & vbCrLf))
            Assert.Equal(2, requests)
            ' The balloon still follows the served version, which equals the program's own, rather
            ' than the version in VersionDispo.txt.
            WriteState("VersionDispo.txt", "9.9.9.9")
            Assert.Equal("Aucune mise à jour n'est disponible", balloonAfterLoad("1"))
            listener.Stop()
            ' With the listener stopped the download fails, and Load ends without an exception,
            ' showing the same text as a skipped check.
            Assert.Equal("Aucune Mise à jour est disponible", balloonAfterLoad("1"))
        Finally
            listener.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub OptionsLoadTheFilesLinkTheBoxesAndSaveOnQuit()
        ' "1" followed by CRLF in StateCheck2 leaves the second box unchecked, because only the
        ' exact text "1" checks it.
        WriteState("StateCheck2.txt", "1" & vbCrLf)
        WriteState("StateCheck3.txt", "1")
        Dim options = Variables.Options
        options.Show()
        Assert.False(options.kryptonCheckBox2.Checked)
        Assert.True(options.kryptonCheckBox3.Checked)

        options.kryptonCheckBox3.Checked = False
        Assert.False(options.kryptonCheckBox2.Checked)
        Assert.False(options.kryptonCheckBox2.Enabled)
        ' Checking the third box again checks the second one too, even though it was loaded
        ' unchecked.
        options.kryptonCheckBox3.Checked = True
        Assert.True(options.kryptonCheckBox2.Checked)
        Assert.True(options.kryptonCheckBox2.Enabled)

        options.kryptonCheckBox2.Checked = False
        ' The button closes the form, and the form saves each box as the bare text "0" or "1",
        ' with no line break.
        options.kryptonButton1.PerformClick()
        Assert.True(options.IsDisposed)
        Assert.Equal("0", ReadState("StateCheck2.txt"))
        Assert.Equal("1", ReadState("StateCheck3.txt"))
        ' The first form is disposed, so a fresh one is shown, and it reads back the saved values.
        options = Variables.Options
        options.Show()
        Assert.False(options.kryptonCheckBox2.Checked)
        Assert.True(options.kryptonCheckBox3.Checked)
        options.Close()
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsVersionAndCloses()
        Dim about = Variables.AboutDialog
        about.Show()
        Assert.Equal("VerifWindows", about.titre.Text)
        Assert.Contains(GetType(AboutForm).Assembly.GetName().Version.ToString, about.version.Text)
        about.kryptonButton1.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub
End Class
