Public Class ConditionTests
    Implements IDisposable

    Private ReadOnly shutdownLog As String = Path.Combine(Path.GetTempPath(), "shutdown-" & Guid.NewGuid().ToString("N") & ".log")

    Public Sub New()
        Environment.SetEnvironmentVariable("SHUTDOWN_LOG", shutdownLog)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(shutdownLog)
    End Sub

    Private Function Planning() As Form1
        Dim form As Form1 = NewForm()
        form.XtraTabControl1.SelectedTabPageIndex = 1
        form.chbtnVypnout.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub CountdownTicksDownAndFiresAtZero()
        Dim form As Form1 = Planning()
        form.rbCountDown.Checked = True
        form.tbCdMin.Text = "1" : form.tbCdSec.Text = "5"
        form.btnStart.PerformClick()
        Assert.True(form.timPlán.Enabled)
        Assert.Equal("0", form.tbCdHour.Text) : Assert.Equal("1", form.tbCdMin.Text) : Assert.Equal("5", form.tbCdSec.Text)
        Tick(form.timPlán, 5)
        Assert.Equal("1", form.tbCdMin.Text) : Assert.Equal("0", form.tbCdSec.Text)
        Tick(form.timPlán)
        Assert.Equal("0", form.tbCdMin.Text) : Assert.Equal("59", form.tbCdSec.Text)
        Tick(form.timPlán, 59)
        Assert.True(form.timPlán.Enabled)
        Tick(form.timPlán)
        Assert.False(form.timPlán.Enabled)
        WaitFor(Function() File.Exists(shutdownLog))
        Assert.Equal("-s -t 00", File.ReadAllText(shutdownLog).Trim())
        form.Dispose()
    End Sub

    ''' <summary>Waits until the clock shows the given second, as the program's own timer would meet it.</summary>
    Private Shared Sub WaitForSecond(ByVal time As String)
        WaitFor(Function() TimeString = time)
    End Sub

    Private Function ShutdownLogText() As String
        Return If(File.Exists(shutdownLog), File.ReadAllText(shutdownLog).Trim(), "")
    End Function

    <Fact>
    Public Sub TimeFiresOnlyOnItsSecondAndRestarts()
        Dim form As Form1 = Planning()
        form.chbtnRestarovat.PerformClick()
        form.rbTime.Checked = True
        ' Another time of day: the tick passes without firing.
        form.tbČasČas.Text = Now.AddHours(1).ToString("HH:mm:ss")
        form.btnStart.PerformClick()
        Assert.True(form.timPlán.Enabled)
        Tick(form.timPlán, 3)
        Assert.True(form.timPlán.Enabled)
        Assert.Equal("", ShutdownLogText())
        form.btnStop.PerformClick()

        ' The time typed as a second that is about to come: the tick within it fires.
        Dim target As String = Now.AddSeconds(2).ToString("HH:mm:ss")
        form.tbČasČas.Text = target
        Assert.Equal(target, form.tbČasČas.Text)
        form.btnStart.PerformClick()
        Assert.True(form.timPlán.Enabled)
        WaitForSecond(target)
        Tick(form.timPlán)
        Assert.False(form.timPlán.Enabled)
        Assert.True(form.btnStart.Enabled)
        WaitFor(Function() ShutdownLogText() <> "")
        Assert.Equal("-r -t 00", ShutdownLogText())
        form.Dispose()
    End Sub

    <Fact>
    Public Sub DateAndTimeFiresOnItsSecondAndLogsOff()
        Dim form As Form1 = Planning()
        form.chbtnOdhlásit.PerformClick()
        form.rbDateAndTime.Checked = True
        Dim target As Date = Now.AddSeconds(3)
        ' Typed as digits into the 00.00.0000 mask, which shows the Czech date text dd,MM,yyyy.
        form.tbDatumDatum.Text = target.ToString("ddMMyyyy")
        Assert.Equal(target.ToString("dd,MM,yyyy"), form.tbDatumDatum.Text)
        form.tbDatumČas.Text = target.ToString("HH:mm:ss")
        form.btnStart.PerformClick()
        Assert.False(form.lblErrorLog.Visible)
        Assert.True(form.timPlán.Enabled)
        ' A tick before that second does not fire.
        Tick(form.timPlán)
        Assert.True(form.timPlán.Enabled)
        Assert.Equal("Datum a čas" & vbNewLine & form.tbDatumDatum.Text & " " & form.tbDatumČas.Text, form.lblUUPodmínka.Text)
        WaitForSecond(target.ToString("HH:mm:ss"))
        Tick(form.timPlán)
        Assert.False(form.timPlán.Enabled)
        WaitFor(Function() ShutdownLogText() <> "")
        Assert.Equal("-l", ShutdownLogText())
        form.Dispose()
    End Sub

    <Fact>
    Public Sub CpuBelowThresholdForItsSecondsSleepsAndATickAtThresholdReloadsThem()
        Dim form As Form1 = Planning()
        form.chbtnUspat.PerformClick()
        form.rbCPU.Checked = True
        form.tbCpuProc.Value = 50
        form.tbCpuSec.Value = 5
        form.pbCPU.Text = "20"
        form.btnStart.PerformClick()
        Assert.True(form.timPlán.Enabled)
        Tick(form.timPlán, 3)
        Assert.Equal(2D, form.tbCpuSec.Value)
        Assert.Equal("2", form.lblCpuS.Text)
        ' At the threshold: the full five seconds again.
        form.pbCPU.Text = "50"
        Tick(form.timPlán)
        Assert.Equal(5D, form.tbCpuSec.Value)
        Assert.Equal("5", form.lblCpuS.Text)
        Assert.Equal("Využití procesoru" & vbNewLine & "50/50% na 5sec", form.lblUUPodmínka.Text)
        form.pbCPU.Text = "49"
        Tick(form.timPlán, 4)
        Assert.True(form.timPlán.Enabled)
        ' The fifth second below fires Spánek, which reaches Application.SetSuspendState (False
        ' under Mono) without an error box, and the pages are enabled again.
        Dim shown As List(Of String) = Answer(Sub() Tick(form.timPlán))
        Assert.Empty(shown)
        Assert.False(form.timPlán.Enabled)
        Assert.Equal(0D, form.tbCpuSec.Value)
        Assert.True(form.XtraTabControl1.TabPages(0).PageEnabled)
        Assert.Equal("", ShutdownLogText())
        form.Dispose()
    End Sub

    <Fact>
    Public Sub RamBelowThresholdForItsSecondsHibernatesAndATickAtThresholdReloadsThem()
        Dim form As Form1 = Planning()
        form.chbtnHibernovat.PerformClick()
        form.rbRAM.Checked = True
        form.tbRamProc.Value = 70
        form.tbRamSec.Value = 6
        form.pbRAM.Text = "30"
        form.btnStart.PerformClick()
        Assert.True(form.timPlán.Enabled)
        Tick(form.timPlán, 4)
        Assert.Equal(2D, form.tbRamSec.Value)
        Assert.Equal("2", form.lblRamS.Text)
        form.pbRAM.Text = "85"
        Tick(form.timPlán)
        Assert.Equal(6D, form.tbRamSec.Value)
        Assert.Equal("6", form.lblRamS.Text)
        Assert.Equal("Využití operační paměti" & vbNewLine & "85/70% na 6sec", form.lblUUPodmínka.Text)
        form.pbRAM.Text = "69"
        Tick(form.timPlán, 5)
        Assert.True(form.timPlán.Enabled)
        Dim shown As List(Of String) = Answer(Sub() Tick(form.timPlán))
        Assert.Empty(shown)
        Assert.False(form.timPlán.Enabled)
        Assert.Equal("0", form.lblRamS.Text)
        Assert.True(form.XtraTabControl1.TabPages(0).PageEnabled)
        Assert.Equal("", ShutdownLogText())
        form.Dispose()
    End Sub

    <Fact>
    Public Sub WindowIsBroughtBackOneMinuteBeforeACountdownFires()
        ' Under Xvfb there is no window manager, so a minimised window keeps reading Normal (Mono
        ' asks X for the state); the window is hidden instead, which the restore undoes too
        ' (Show, then Minimized and Normal).
        Dim form As Form1 = Planning()
        form.chbObnovitOkno.Checked = True
        form.rbCountDown.Checked = True
        form.tbCdMin.Text = "1" : form.tbCdSec.Text = "2"
        form.btnStart.PerformClick()
        form.Hide()
        Tick(form.timPlán)
        Assert.Equal("1", form.tbCdSec.Text)
        Assert.False(form.Visible)
        Tick(form.timPlán)
        Assert.Equal("0", form.tbCdHour.Text) : Assert.Equal("1", form.tbCdMin.Text) : Assert.Equal("0", form.tbCdSec.Text)
        Assert.True(form.Visible)
        Assert.Equal(FormWindowState.Normal, form.WindowState)
        Tick(form.timPlán)
        Assert.True(form.timPlán.Enabled)
        form.btnStop.PerformClick()
        form.Dispose()
    End Sub

End Class
