Imports ComponentFactory.Krypton.Toolkit
Imports WMPLib

''' <summary>The extended actions behind the activation lock, reached by setting aktivováno = 1.</summary>
Public Class ActionTests
    Implements IDisposable

    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "actions-" & Guid.NewGuid().ToString("N"))).FullName

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>Starts the task and ticks the countdown down to its firing; returns the messages shown.</summary>
    Private Shared Function StartAndFire(ByVal form As Form1) As List(Of String)
        form.btnStart.PerformClick()
        Assert.True(form.timPlán.Enabled, form.lblErrorLog.Text)
        Return Answer(Sub() Tick(form.timPlán, 6))
    End Function

    <Fact>
    Public Sub MsgboxShowsItsText()
        Dim form As Form1 = ExtendedTask(Function(f) f.chbtnZpráva)
        form.tbUpř1.Text = "Čas jít spát"
        Assert.Equal({"Čas jít spát"}, StartAndFire(form))
        Assert.False(form.timPlán.Enabled)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub ProgramStartsThenIsKilledAfterItsMinutes()
        Dim script As String = Path.Combine(folder, "program.sh")
        Dim marker As String = Path.Combine(folder, "pid")
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo $$ > ""$1""" & vbLf & "exec sleep 300" & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        Dim form As Form1 = ExtendedTask(Function(f) f.chbtnSpustit)
        form.tbUpř1.Text = script
        form.tbUpř2.Text = marker
        form.tbUpř3.Text = "1"
        Assert.Empty(StartAndFire(form))
        WaitFor(Function() File.Exists(marker) AndAlso File.ReadAllText(marker).Trim() <> "")
        Dim program As Process = Process.GetProcessById(CInt(File.ReadAllText(marker).Trim()))
        Try
            Assert.False(program.HasExited)
            ' The first firing switched the plan to a countdown of the program's minutes.
            Assert.True(form.timPlán.Enabled)
            Assert.True(form.rbCountDown.Checked)
            Assert.Equal({"0", "1", "0"}, {form.tbCdHour.Text, form.tbCdMin.Text, form.tbCdSec.Text})
            Assert.Empty(Answer(Sub() Tick(form.timPlán, 60)))
            Assert.False(program.HasExited)
            Assert.Empty(Answer(Sub() Tick(form.timPlán)))
            Assert.False(form.timPlán.Enabled)
            WaitFor(Function() program.HasExited)
        Finally
            If Not program.HasExited Then program.Kill()
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub HudbaShowsThePlayerPanelWithWorkingButtons()
        Dim song As String = Path.Combine(folder, "Ukolebavka.wav")
        WriteWav(song, 75)
        Dim form As Form1 = ExtendedTask(Function(f) f.chbtnHudba)
        form.tbUpř1.Text = song
        Assert.Empty(StartAndFire(form))
        Dim player As WindowsMediaPlayer = FieldOf(form, "AxWindowsMediaPlayer1")
        Assert.True(form.panHudba.Visible)
        Assert.Equal(WMPPlayState.wmppsPlaying, player.playState)
        Assert.Equal(100, player.settings.volume)
        Tick(form.timPlayer, 2)
        Assert.Equal("Ukolebavka", form.lblPlayerName.Text)
        Assert.Equal("0:01 / 1:15", form.lblPlayerTime.Text)

        form.KryptonCheckButton1.PerformClick()
        Assert.Equal(WMPPlayState.wmppsPaused, player.playState)
        form.KryptonCheckButton1.PerformClick()
        Assert.Equal(WMPPlayState.wmppsPlaying, player.playState)
        Assert.False(form.KryptonButton11.Visible)
        form.KryptonButton10.PerformClick()
        Assert.Equal(WMPPlayState.wmppsStopped, player.playState)
        Assert.True(form.KryptonButton11.Visible)
        form.KryptonButton11.PerformClick()
        Assert.Equal(WMPPlayState.wmppsPlaying, player.playState)
        Assert.False(form.KryptonButton11.Visible)
        form.KryptonButton9.PerformClick()
        Assert.False(form.panHudba.Visible)
        Assert.Equal(WMPPlayState.wmppsStopped, player.playState)
        form.Dispose()
    End Sub

    ''' <summary>A silent 8 kHz 8-bit mono PCM WAV file of the given length.</summary>
    Private Shared Sub WriteWav(ByVal file As String, ByVal seconds As Integer)
        Const rate As Integer = 8000
        Using writer As New BinaryWriter(IO.File.Create(file))
            writer.Write("RIFF".ToCharArray()) : writer.Write(36 + rate * seconds) : writer.Write("WAVE".ToCharArray())
            writer.Write("fmt ".ToCharArray()) : writer.Write(16) : writer.Write(CShort(1)) : writer.Write(CShort(1))
            writer.Write(rate) : writer.Write(rate) : writer.Write(CShort(1)) : writer.Write(CShort(8))
            writer.Write("data".ToCharArray()) : writer.Write(rate * seconds)
            writer.Write(Enumerable.Repeat(CByte(128), rate * seconds).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub MonitorOffAndOnReachSendMessageWithoutError()
        For Each choose As Func(Of Form1, KryptonCheckButton) In {Function(f As Form1) f.chbtnMonitorV, Function(f As Form1) f.chbtnMonitorZ}
            Dim form As Form1 = ExtendedTask(choose)
            Assert.Empty(StartAndFire(form))
            Assert.False(form.timPlán.Enabled)
            Assert.True(form.XtraTabControl1.TabPages(0).PageEnabled)
            form.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub ScreenSaverAndWakeUpReportTheirFailedWindowsCallAndUnlockTheForm()
        ' GetDesktopWindow and the kernel32 waitable timer are Windows DLL calls, not to be had here.
        For Each choose As Func(Of Form1, KryptonCheckButton) In {Function(f As Form1) f.chbtnSpořič, Function(f As Form1) f.chbtnProbudit}
            Dim form As Form1 = ExtendedTask(choose)
            form.tbUpř1.Text = "5"
            Dim shown As List(Of String) = StartAndFire(form)
            Assert.Single(shown)
            Assert.StartsWith("Chyba: ", shown(0))
            Assert.True(form.btnStart.Enabled)
            Assert.True(form.chbtnVypnout.Enabled)
            Assert.False(form.tbUpř1.ReadOnly)
            form.Dispose()
        Next
    End Sub

End Class
