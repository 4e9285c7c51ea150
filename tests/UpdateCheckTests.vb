''' <summary>
''' The stand-in web server (stubs/WebServer) run by a test on 127.0.0.1, serving a fresh folder,
''' with the program's requests sent to it as their proxy; Dispose stops it and restores the proxy.
''' </summary>
Friend Class WebStandIn
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "web-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Port As Integer = FreePort()
    Private ReadOnly server As Process
    Private ReadOnly proxyBefore As IWebProxy = WebRequest.DefaultWebProxy

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Dim listening As New Threading.ManualResetEventSlim
        server = New Process With {.StartInfo = New ProcessStartInfo("mono", """" & Path.Combine(AppDir, "WebServer.exe") & """ " & Port & " """ & Folder & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}}
        AddHandler server.OutputDataReceived, Sub() listening.Set()
        server.Start()
        server.BeginOutputReadLine()
        If Not listening.Wait(15000) Then Dispose() : Throw New TimeoutException("web server not listening")
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & Port)
    End Sub

    ''' <summary>Serves the text at http://host/path.</summary>
    Public Sub Serve(ByVal host As String, ByVal urlPath As String, ByVal text As String)
        Dim file As String = Path.Combine(Folder, host, urlPath)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        IO.File.WriteAllText(file, text)
    End Sub

    Public Shared Function FreePort() As Integer
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        server.WaitForExit()
        server.Dispose()
        WebRequest.DefaultWebProxy = proxyBefore
        Directory.Delete(Folder, True)
        File.Delete(Path.Combine(AppDir, "dwn.txt"))
    End Sub

End Class

Public Class UpdateCheckTests

    ''' <summary>Runs the check as the program does 2.5 s after start and waits until it is done.</summary>
    Private Shared Function CheckUpdate(ByVal form As Form1) As String
        Tick(form.timAktualizace)
        WaitFor(Function() Not form.bgwAktualizace.IsBusy)
        Return form.btnAktualizovat.Text
    End Function

    <Fact>
    Public Sub NewerVersionShowsStatusPanelLeadingToAboutPage()
        Using web As New WebStandIn
            web.Serve("vendor.example", "aktual/vergto.txt", "10.0")
            Dim form As Form1 = NewForm()
            Assert.Equal("Novější verze uvolněna", CheckUpdate(form))
            Assert.True(form.panStavProgramu.Visible)
            form.btnVyřešit.PerformClick()
            Assert.Equal(5, form.XtraTabControl1.SelectedTabPageIndex)
            Assert.False(form.panStavProgramu.Visible)
            ' The about page runs the check again and shows its outcome when timStavProgramu ticks.
            WaitFor(Function() Not form.bgwAktualizace.IsBusy)
            Tick(form.timStavProgramu)
            Assert.Equal("Novější verze uvolněna", form.lblAktualizovat.Text)
            Assert.True(form.btnAktualizovat.Visible)
            Assert.False(form.panStavProgramu.Visible)
            form.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub OlderOrSameVersionIsCurrentAndNoServerCannotBeChecked()
        Dim form As Form1
        Using web As New WebStandIn
            form = NewForm()
            web.Serve("vendor.example", "aktual/vergto.txt", form.pcverze)
            Assert.Equal("Program je aktuální", CheckUpdate(form))
            form.Dispose()
            web.Serve("vendor.example", "aktual/vergto.txt", "6.9")
            form = NewForm()
            Assert.Equal("Program je aktuální", CheckUpdate(form))
            ' Unactivated, so the panel still shows; its close button hides it.
            Assert.True(form.panStavProgramu.Visible)
            form.ButtonSpecAny1.PerformClick()
            Assert.False(form.panStavProgramu.Visible)
        End Using
        Dim proxyBefore As IWebProxy = WebRequest.DefaultWebProxy
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & WebStandIn.FreePort())
        Try
            Assert.Equal("Kontrolu nelze dokončit", CheckUpdate(form))
            Assert.Equal("0.01", form.netverze)
        Finally
            WebRequest.DefaultWebProxy = proxyBefore
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub OnlineActivationIsRefusedAndLeavesProgramUnactivated()
        Using web As New WebStandIn
            Dim form As Form1 = NewForm()
            form.XtraTabControl1.SelectedTabPageIndex = 5
            WaitFor(Function() Not form.bgwAktualizace.IsBusy)
            Tick(form.timStavProgramu)
            Assert.True(form.btnAktOnline.Enabled)
            form.btnAktOnline.PerformClick()
            Assert.True(form.timOProgramu.Enabled)
            Dim shown As List(Of String) = Answer(Sub() Tick(form.timOProgramu))
            Assert.Equal({"Nepodařilo se získat aktivační klíč z internetu" & vbCrLf & "Zkuste to prosím později nebo využijte offline aktivaci"}, shown)
            Tick(form.timOProgramu)
            Assert.Equal(0, form.aktivováno)
            Assert.False(form.timOProgramu.Enabled)
            Assert.True(form.btnAktOnline.Visible)
            Assert.Null(form.ini.ReadString("Activate", "Key", Nothing))
            form.Dispose()
        End Using
    End Sub

End Class
