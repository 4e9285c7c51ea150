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

End Class
