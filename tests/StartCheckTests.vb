Public Class StartCheckTests

    Private Function Planning() As Form1
        Dim form As Form1 = NewForm()
        form.KontrolaAktivace()
        form.XtraTabControl1.SelectedTabPageIndex = 1
        Return form
    End Function

    Private Shared Function StartAndReadLog(ByVal form As Form1) As String
        form.btnStart.PerformClick()
        Assert.False(form.timPlán.Enabled)
        Assert.True(form.lblErrorLog.Visible)
        Dim shown As List(Of String) = Answer(Sub() ClickOn(form.KryptonLinkLabel5))
        Assert.Equal({form.lblErrorLog.Text}, shown)
        Return form.lblErrorLog.Text
    End Function

    <Fact>
    Public Sub NoActionAndNoConditionAreLogged()
        Dim form As Form1 = Planning()
        Assert.Equal("Není vybrána akce" & vbNewLine & "Vyberte podmínku pro provedení akce", StartAndReadLog(form))
        form.Dispose()
    End Sub

    ''' <summary>A path that names no file.</summary>
    Private ReadOnly missing As String = Path.Combine(Path.GetTempPath(), "missing-" & Guid.NewGuid().ToString("N"), "soubor.mp3")

    ''' <summary>A valid 10-second countdown, so only the detail checks can fail.</summary>
    Private Shared Sub CountdownOf10s(ByVal form As Form1)
        form.rbCountDown.Checked = True
        form.tbCdSec.Text = "10"
    End Sub

    <Fact>
    Public Sub ConditionChecksAreLogged()
        Dim form As Form1 = Planning()
        form.chbtnVypnout.PerformClick()

        form.rbTime.Checked = True
        form.tbČasČas.Text = "256100"
        Assert.Equal("Čas je chybně zadán", StartAndReadLog(form))

        form.rbDateAndTime.Checked = True
        Dim past As Date = Now.AddDays(-1)
        form.tbDatumDatum.Text = past.ToString("ddMMyyyy")
        form.tbDatumČas.Text = past.ToString("HHmmss")
        Assert.Equal("Zadaný datum a čas již byl", StartAndReadLog(form))

        form.tbDatumDatum.Text = "31139999"
        Assert.Equal("Datum a čas jsou chybně zadány", StartAndReadLog(form))

        form.rbCountDown.Checked = True
        form.tbCdHour.Text = "" : form.tbCdMin.Text = "0" : form.tbCdSec.Text = "4"
        Assert.Equal("Plán musí mít alespoň 5 sekund", StartAndReadLog(form))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub DetailChecksAreLogged()
        Dim form As Form1 = Planning()
        form.aktivováno = 1
        CountdownOf10s(form)

        form.chbtnHudba.PerformClick()
        form.tbUpř1.Text = missing
        Assert.Equal("Soubor z upřesnění neexistuje", StartAndReadLog(form))

        form.chbtnZpráva.PerformClick()
        form.tbUpř1.Text = ""
        Assert.Equal("Potřebné upřesnění je prázdné", StartAndReadLog(form))

        form.chbtnInternet.PerformClick()
        For Each address As String In {"ftp.example", "ww"}
            form.tbUpř1.Text = address
            Assert.Equal("Neplatná webová stránka", StartAndReadLog(form))
        Next

        form.chbtnProbudit.PerformClick()
        form.tbUpř1.Text = "pět"
        Assert.Equal("Hodnota počtu minut je chybná", StartAndReadLog(form))
        form.tbUpř1.Text = "0"
        Assert.Equal("Nelze zadat probuzení za 0 minut", StartAndReadLog(form))
        form.tbUpř1.Text = "-5"
        Assert.Equal("Nelze zadat zápornou hodnotu", StartAndReadLog(form))

        form.chbtnSpustit.PerformClick()
        form.tbUpř1.Text = missing
        For Each minutes As String In {"deset", "x"}
            form.tbUpř3.Text = minutes
            Assert.Equal("Soubor z upřesnění neexistuje" & vbNewLine & "Odpočet ukončení programu je chybný", StartAndReadLog(form))
        Next
        form.Dispose()
    End Sub

    <Fact>
    Public Sub MissingUploadFileIsCaughtBeforeThePasswordIsAsked()
        Dim form As Form1 = Planning()
        form.aktivováno = 1
        CountdownOf10s(form)
        form.chbtnUpload.PerformClick()
        Assert.Equal("Soubor pro odeslání", form.lblUpř1.Text)
        form.tbUpř1.Text = missing
        form.tbUpř2.Text = "ftp://127.0.0.1/upload/soubor.mp3"
        form.tbUpř3.Text = "uživatel"
        Dim shown As List(Of String) = Answer(Sub() form.btnStart.PerformClick())
        ' No password box: the check stops the start first.
        Assert.Empty(shown)
        Assert.False(form.timPlán.Enabled)
        Assert.Equal("Soubor z upřesnění neexistuje", form.lblErrorLog.Text)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub StopUnlocksTheForm()
        Dim form As Form1 = Planning()
        form.chbtnVypnout.PerformClick()
        CountdownOf10s(form)
        form.btnStart.PerformClick()
        Assert.True(form.timPlán.Enabled)
        Assert.False(form.btnStart.Enabled)
        Assert.False(form.chbtnRestarovat.Enabled)
        Assert.True(form.tbCdSec.ReadOnly)
        Assert.False(form.rbTime.Enabled)
        Assert.False(form.XtraTabControl1.TabPages(0).PageEnabled)

        form.btnStop.PerformClick()
        Assert.False(form.timPlán.Enabled)
        Assert.True(form.btnStart.Enabled)
        Assert.False(form.btnStop.Enabled)
        Assert.True(form.chbtnRestarovat.Enabled)
        Assert.False(form.tbCdSec.ReadOnly)
        Assert.True(form.rbTime.Enabled)
        Assert.True(form.rbCPU.Enabled)
        Assert.False(form.tbUpř1.ReadOnly)
        Assert.True(form.XtraTabControl1.TabPages(0).PageEnabled)
        Assert.True(form.XtraTabControl1.TabPages(5).PageEnabled)
        form.Dispose()
    End Sub

End Class
