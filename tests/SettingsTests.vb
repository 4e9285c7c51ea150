Imports Gold_TimeOff.workIni

Public Class SettingsTests

    <Fact>
    Public Sub SettingsTabAppliesEachSettingAndWritesItToSetIni()
        Dim form As Form1 = NewForm()
        ' Opening the tab loads Opac (100 when missing) into the track bar; before the activation
        ' check has run (aktivováno = -1) that change is neither applied nor written.
        form.XtraTabControl1.SelectedTabPageIndex = 3
        Assert.Equal(100, form.tbPrůhlednost.Value)
        Assert.Null(New IniReader(SetIni).ReadString("General", "Opac", Nothing))

        form.KontrolaAktivace()
        form.tbPrůhlednost.Value = 60
        form.chbOnTop.Checked = True
        form.chbGrEff.Checked = False
        Assert.Equal(0.6, form.Opacity, 2)
        Assert.True(form.TopMost)
        Dim ini As New IniReader(SetIni)
        Assert.Equal(60, ini.ReadInteger("General", "Opac", 0))
        Assert.True(ini.ReadBoolean("General", "OnTop", False))
        Assert.False(ini.ReadBoolean("General", "GrEff", True))

        form.chbOnTask.Checked = False
        Application.DoEvents()
        Assert.False(form.ShowInTaskbar)
        Assert.False(form.chbOnTask.Checked)
        Assert.False(New IniReader(SetIni).ReadBoolean("General", "OnTask", True))
        form.chbOnTask.Checked = True
        Application.DoEvents()
        Assert.True(form.ShowInTaskbar)
        Assert.True(form.Visible)
        Assert.True(New IniReader(SetIni).ReadBoolean("General", "OnTask", False))
        form.Dispose()
    End Sub

End Class
