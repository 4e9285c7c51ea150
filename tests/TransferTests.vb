Public Class TransferTests
    Implements IDisposable

    Private ReadOnly temp As String = Path.Combine(Path.GetTempPath(), "transfer-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly proxyBefore As IWebProxy = WebRequest.DefaultWebProxy

    Public Sub New()
        Directory.CreateDirectory(temp)
        WebRequest.DefaultWebProxy = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        WebRequest.DefaultWebProxy = proxyBefore
        Directory.Delete(temp, True)
    End Sub

    ''' <summary>Starts with the password typed into the prompt, lets the countdown fire and returns the texts shown.</summary>
    Private Shared Function StartUpload(ByVal form As Form1) As List(Of String)
        form.tbCdSec.Text = "5"
        Dim shown As List(Of String) = Answer(Sub() form.btnStart.PerformClick(), "tajne")
        Assert.Equal({"Zadejte heslo pro upload"}, shown)
        Assert.True(form.timPlán.Enabled)
        Return Answer(Sub() Tick(form.timPlán, 6), until:=Function() Not form.bgwUploader.IsBusy)
    End Function

    <Fact>
    Public Sub DownloadSavesServedFile()
        Using web As New WebStandIn
            web.Serve("127.0.0.1", "data/zpráva.txt", "Ahoj z internetu")
            Dim saved As String = Path.Combine(temp, "stažený.txt")
            Dim form As Form1 = ExtendedTask(Function(f) f.chbtnDownload)
            Assert.Equal("Download", CType(FieldOf(form, "AktivníÚloha"), String())(0))
            ' The save dialog fills the save path (tbUpř2); the open dialog would fill the address.
            Assert.True(form.btnSave2.Enabled)
            Assert.False(form.btnOpen1.Enabled)
            form.tbUpř1.Text = "http://127.0.0.1:" & web.Port & "/data/zpráva.txt"
            form.tbUpř2.Text = saved
            form.btnStart.PerformClick()
            Assert.Equal("", form.lblErrorLog.Text)
            Assert.True(form.timPlán.Enabled)
            Assert.False(File.Exists(saved))
            Assert.Empty(Answer(Sub() Tick(form.timPlán, 6)))
            Assert.False(form.timPlán.Enabled)
            Assert.Equal("Ahoj z internetu", File.ReadAllText(saved))
            form.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub UploadSendsFileWithNameAndPassword()
        Dim sent As String = Path.Combine(temp, "výkaz.txt")
        File.WriteAllText(sent, "obsah výkazu")
        Dim port As Integer = WebStandIn.FreePort()
        Dim received As String = Nothing, user As String = Nothing, password As String = Nothing
        Using listener As New HttpListener
            listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
            listener.AuthenticationSchemes = AuthenticationSchemes.Basic
            listener.Start()
            Dim serve As Threading.Tasks.Task = Threading.Tasks.Task.Run(
                Sub()
                    Dim context As HttpListenerContext = listener.GetContext()
                    Dim identity = CType(context.User.Identity, HttpListenerBasicIdentity)
                    user = identity.Name : password = identity.Password
                    received = New StreamReader(context.Request.InputStream).ReadToEnd()
                    context.Response.Close()
                End Sub)
            Dim form As Form1 = ExtendedTask(Function(f) f.chbtnUpload)
            form.tbUpř1.Text = sent
            form.tbUpř2.Text = "http://127.0.0.1:" & port & "/prijem/"
            form.tbUpř3.Text = "novak"
            Assert.Equal({"Upload dokončen"}, StartUpload(form))
            Assert.True(serve.Wait(5000))
            Assert.Equal("novak", user) : Assert.Equal("tajne", password)
            Assert.Contains("obsah výkazu", received)
            Assert.Contains("výkaz.txt", received)
            form.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub UnsentFileAndUnwritableSavePathAreReportedAndAnExistingFileIsKept()
        Dim form As Form1 = ExtendedTask(Function(f) f.chbtnUpload)
        form.tbUpř1.Text = Path.Combine(temp, "nic.txt")
        form.tbUpř2.Text = "http://127.0.0.1:" & WebStandIn.FreePort() & "/"
        form.tbUpř3.Text = "novak"
        File.WriteAllText(form.tbUpř1.Text, "x")
        Dim shown As List(Of String) = StartUpload(form)
        Assert.Single(shown)
        Assert.StartsWith("Upload selhal: ", shown(0))

        form.chbtnDownload.PerformClick()
        form.tbUpř1.Text = "http://127.0.0.1/soubor.txt"
        form.tbUpř2.Text = Path.Combine(temp, "chybí", "soubor.txt")
        form.tbCdSec.Text = "5"
        form.btnStart.PerformClick()
        Assert.False(form.timPlán.Enabled)
        Assert.Equal("Cesta pro uložení souboru je neplatná", form.lblErrorLog.Text)
        Assert.True(form.lblErrorLog.Visible)

        Dim kept As String = Path.Combine(temp, "dřívější.txt")
        File.WriteAllText(kept, "dřívější obsah")
        form.tbUpř1.Text = ""
        form.tbUpř2.Text = kept
        form.btnStart.PerformClick()
        Assert.Equal("Potřebné upřesnění je prázdné", form.lblErrorLog.Text)
        Assert.Equal("dřívější obsah", File.ReadAllText(kept))
        form.Dispose()
    End Sub

End Class
