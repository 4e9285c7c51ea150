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

End Class
