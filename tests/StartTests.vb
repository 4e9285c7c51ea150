Imports Gold_TimeOff.workIni

Public Class StartTests

    <Fact>
    Public Sub WindowIsRestoredFromSetIniAndSavedOnClose()
        Dim form As Form1 = NewForm("[General]" & vbCrLf & "LocX=40" & vbCrLf & "LocY=30" & vbCrLf & "SizX=1000" & vbCrLf & "SizY=560" & vbCrLf &
                                    "Opac=85" & vbCrLf & "OnTop=True" & vbCrLf & "GrEff=False" & vbCrLf)
        Assert.Equal(New Point(40, 30), form.Location)
        Assert.Equal(New Size(1000, 560), form.Size)
        Assert.Equal(0.85, form.Opacity, 2)
        Assert.True(form.TopMost)
        Assert.False(form.chbGrEff.Checked)
        Assert.Equal(0, form.XtraTabControl1.SelectedTabPageIndex)
        Assert.False(form.XtraTabControl1.TabPages(2).PageVisible)
        Assert.Equal("Žádná další úloha", form.uu01Start.Text)
        form.Dispose()

        ' A user who turned the taskbar option off starts with it off, and the window still works.
        form = NewForm("[General]" & vbCrLf & "SizX=1000" & vbCrLf & "SizY=560" & vbCrLf & "OnTask=False" & vbCrLf)
        Assert.True(form.Visible)
        Assert.False(form.ShowInTaskbar)
        Assert.False(form.chbOnTask.Checked)
        form.Location = New Point(70, 60)
        form.Close()
        Dim ini As New IniReader(SetIni)
        Assert.Equal(70, ini.ReadInteger("General", "LocX", 0))
        Assert.Equal(60, ini.ReadInteger("General", "LocY", 0))
        Assert.Equal(1000, ini.ReadInteger("General", "SizX", 0))
        Assert.False(ini.ReadBoolean("General", "OnTask", True))
    End Sub

End Class
