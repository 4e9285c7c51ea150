Public Class ActivationLockTests

    Private Const Locked As String = "Tuto akci lze použít pouze u aktivované verze." & vbCrLf & "Zvolte ""Vyřešit objevené problémy"" a aktivujte zdarma tento program."

    <Fact>
    Public Sub WithoutKeyExtendedActionsSavedTaskStartAndMinimiseAreRefused()
        Dim form As Form1 = NewForm(Nothing, "[Noc]" & vbCrLf & "Akce=Vypnout" & vbCrLf & "Podmínka=Odpočet" & vbCrLf & "Sekundy=60" & vbCrLf)
        form.KontrolaAktivace()
        Assert.Equal(0, CInt(form.aktivováno))
        Dim task As String() = FieldOf(form, "AktivníÚloha")

        form.uu01Start.PerformClick()
        Assert.True(form.KryptonButton8.Enabled)
        Assert.Equal({Locked}, Answer(Sub() form.KryptonButton8.PerformClick()))
        Assert.False(form.timPlán.Enabled)

        form.XtraTabControl1.SelectedTabPageIndex = 1
        For Each button In {form.chbtnHudba, form.chbtnSpustit, form.chbtnZpráva, form.chbtnInternet, form.chbtnDownload,
                            form.chbtnUpload, form.chbtnMonitorV, form.chbtnMonitorZ, form.chbtnSpořič, form.chbtnProbudit}
            form.chbtnRestarovat.PerformClick()
            Assert.Equal({Locked}, Answer(Sub() button.PerformClick()))
            Assert.False(button.Checked, button.Name)
            Assert.True(form.chbtnVypnout.Checked, button.Name)
            Assert.Equal("Vypnout", task(0))
            Assert.Equal("Popis akce: vypne počítač", form.lblPopisAkce.Text)
        Next

        ' The minimise button is hidden in the designer, so it is clicked without PerformClick.
        Assert.Equal({"Tato volba je v neaktivované verzi zablokována"}, Answer(Sub() ClickOn(form.KryptonButton2)))
        Assert.Equal(FormWindowState.Normal, form.WindowState)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub OfflineWrongKeyOrMalformedInputIsRefusedAndLeavesProgramUnactivated()
        Dim form As Form1 = NewForm()
        ' The update check the page runs gets no answer: its proxy is a closed port on 127.0.0.1.
        Dim proxyBefore As IWebProxy = WebRequest.DefaultWebProxy
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & WebStandIn.FreePort())
        Try
            form.XtraTabControl1.SelectedTabPageIndex = 5
            WaitFor(Function() Not form.bgwAktualizace.IsBusy)
            Tick(form.timStavProgramu)
            Assert.True(form.tbActOverMail.Enabled AndAlso form.tbActOverKlic.Enabled AndAlso form.btnUložitKlíč.Enabled)
            Assert.Equal("0000-0000-0000-0000", form.tbActOverKlic.Mask)

            form.tbActOverMail.Text = "jan.novak@example.cz"
            form.tbActOverKlic.Text = "1111-1111-1111-1111" ' not the key for this e-mail
            Assert.Equal({"Chybný aktivační klíč"}, Answer(Sub() form.btnUložitKlíč.PerformClick()))
            Tick(form.timOProgramu)
            Assert.True(form.btnUložitKlíč.Enabled)
            form.tbActOverMail.Text = ""
            Assert.Equal({"Chyba ve vstupních datech. Zadejte je prosím znovu."}, Answer(Sub() form.btnUložitKlíč.PerformClick()))
            Tick(form.timOProgramu)
            Assert.Equal(0, CInt(form.aktivováno))
            Assert.Null(form.ini.ReadString("Activate", "Key", Nothing))
        Finally
            WebRequest.DefaultWebProxy = proxyBefore
            form.Dispose()
        End Try
    End Sub

End Class
