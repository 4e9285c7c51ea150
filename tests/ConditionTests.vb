Public Class ConditionTests

    Private ReadOnly shutdownLog As String = Path.Combine(Path.GetTempPath(), "shutdown-" & Guid.NewGuid().ToString("N") & ".log")

    Public Sub New()
        Environment.SetEnvironmentVariable("SHUTDOWN_LOG", shutdownLog)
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

End Class
