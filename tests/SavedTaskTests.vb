Imports Gold_TimeOff.workIni

Public Class SavedTaskTests

    Private Shared Function Planning(Optional ByVal taskIniText As String = Nothing) As Form1
        Dim form As Form1 = NewForm(Nothing, taskIniText)
        form.aktivováno = 1
        form.XtraTabControl1.SelectedTabPageIndex = 1
        Return form
    End Function

    Private Shared Function Save(ByVal form As Form1, ByVal name As String) As List(Of String)
        form.KryptonTextBox1.Text = name
        Return Answer(Sub() form.KryptonButton5.PerformClick())
    End Function

    <Fact>
    Public Sub SaveLoadAndDeleteATask()
        Dim form As Form1 = Planning()
        form.chbtnZpráva.PerformClick()
        form.tbUpř1.Text = "Dobrou noc"
        form.rbCountDown.Checked = True
        form.tbCdHour.Text = "1" : form.tbCdMin.Text = "2" : form.tbCdSec.Text = "5"
        Assert.Equal({"Úloha uložena"}, Save(form, "Večer"))
        Assert.False(form.timPlán.Enabled)
        Assert.True(form.btnStart.Enabled)
        Dim ini As New IniReader(TaskIni)
        Assert.Equal({"Msgbox", "Odpočet", "3725", "Dobrou noc"},
                     {ini.ReadString("Večer", "Akce", ""), ini.ReadString("Večer", "Podmínka", ""), ini.ReadString("Večer", "Sekundy", ""), ini.ReadString("Večer", "Upř1", "")})
        Assert.Equal({"Večer"}, form.cbUloženéÚlohy.Items.Cast(Of String)())

        ' Opening the page again clears it; choosing the task in the combo loads it back.
        form.XtraTabControl1.SelectedTabPageIndex = 0
        form.XtraTabControl1.SelectedTabPageIndex = 1
        Assert.False(form.chbtnZpráva.Checked)
        form.cbUloženéÚlohy.SelectedIndex = 0
        Assert.True(form.chbtnZpráva.Checked)
        Assert.True(form.rbCountDown.Checked)
        Assert.Equal({"1", "2", "5", "Dobrou noc"}, {form.tbCdHour.Text, form.tbCdMin.Text, form.tbCdSec.Text, form.tbUpř1.Text})
        Dim task As String() = FieldOf(form, "AktivníÚloha")
        Assert.Equal({"Msgbox", "Odpočet"}, task.Take(2))

        Assert.Equal({"Smazáno"}, Answer(Sub() form.KryptonButton7.PerformClick()))
        Assert.Equal("KO", ini.ReadString("Večer", "Akce", "KO"))
        Assert.Equal({""}, form.cbUloženéÚlohy.Items.Cast(Of String)())
        form.Dispose()
    End Sub

    <Fact>
    Public Sub DuplicateEmptyNameAndInvalidTaskAreNotSavedNorNothingDeleted()
        Dim saved As String = "[Ráno]" & vbCrLf & "Akce=Vypnout" & vbCrLf & "Podmínka=Čas" & vbCrLf & "Čas=06:30:00" & vbCrLf
        Dim form As Form1 = Planning(saved)
        form.chbtnVypnout.PerformClick()
        form.rbCountDown.Checked = True
        form.tbCdMin.Text = "1"
        Assert.Equal({"Úloha s tímto názvem již existuje. Zadejte jiný název nebo původní smažte"}, Save(form, "Ráno"))
        Assert.Equal({"Nejprve zadejte název"}, Save(form, ""))
        form.tbCdMin.Text = "" : form.tbCdSec.Text = "3"
        Assert.Equal({"Úloha nebyla uložena"}, Save(form, "Noc"))
        Assert.False(form.timPlán.Enabled)
        Assert.True(form.btnStart.Enabled)
        Assert.Equal("Plán musí mít alespoň 5 sekund", form.lblErrorLog.Text)
        Assert.Equal({"Nejprve vyberte úlohu na smazání"}, Answer(Sub() form.KryptonButton7.PerformClick()))
        Assert.Equal(saved, File.ReadAllText(TaskIni))
        Assert.Equal({"Ráno"}, form.cbUloženéÚlohy.Items.Cast(Of String)())
        form.Dispose()
    End Sub

    <Fact>
    Public Sub OverviewShowsTwelveSlotsAndASlotFillsTheSummary()
        ' Action as saved, as the summary shows it, and which of its three details it takes.
        Dim actions = {({"Vypnout", "Vypnout", "000"}), ({"Restart", "Restart", "000"}), ({"Spánek", "Spánek", "000"}),
                       ({"Hibernace", "Hibernace", "000"}), ({"Odhlásit", "Odhlásit", "000"}), ({"Hudba", "Hudba", "100"}),
                       ({"Program", "Program", "111"}), ({"Msgbox", "Msgbox", "100"}), ({"Web", "Web", "100"}),
                       ({"Download", "Download", "110"}), ({"Upload", "Upload", "111"}), ({"MonitorV", "Monitor vypnout", "000"})}
        Dim text As New Text.StringBuilder
        For i As Integer = 0 To 11
            text.AppendLine("[Úloha " & (i + 1).ToString("00") & "]").AppendLine("Akce=" & actions(i)(0))
            text.AppendLine(If(i Mod 2 = 0, "Podmínka=Čas" & vbCrLf & "Čas=06:30:00", "Podmínka=Odpočet" & vbCrLf & "Sekundy=3725"))
        Next
        Dim form As Form1 = NewForm(Nothing, text.ToString())
        form.aktivováno = 1
        For i As Integer = 0 To 11
            Dim slot As String = "uu" & (i + 1).ToString("00")
            Dim start As Control = form.Controls.Find(slot & "Start", True)(0)
            Dim img1 As PictureBox = form.Controls.Find(slot & "img1", True)(0)
            Dim img2 As PictureBox = form.Controls.Find(slot & "img2", True)(0)
            Assert.Equal("Úloha " & (i + 1).ToString("00"), start.Text)
            Assert.True(start.Enabled AndAlso img1.Visible AndAlso img2.Visible, slot)
            Assert.True(img1.Image IsNot Nothing AndAlso img2.Image IsNot Nothing, slot)
            DirectCast(start, Button).PerformClick()
            Assert.Equal("Úloha: Úloha " & (i + 1).ToString("00"), form.KryptonHeader8.Text)
            Assert.Equal("Akce" & vbNewLine & actions(i)(1), form.lblUUAkce.Text)
            Assert.Equal(If(i Mod 2 = 0, "Čas" & vbNewLine & "06:30:00", "Odpočet" & vbNewLine & "1hod 2min 5sec"), form.lblUUPodmínka.Text)
            Assert.Same(img1.Image, form.imgLoad01.Image)
            Assert.Same(img2.Image, form.imgLoad02.Image)
            Assert.Equal(actions(i)(2), String.Concat({form.KryptonLinkLabel2, form.KryptonLinkLabel3, form.KryptonLinkLabel4}.Select(Function(l) If(l.Enabled, "1", "0"))))
            Assert.True(form.KryptonButton8.Enabled)
        Next
        form.Dispose()

        form = NewForm(Nothing, "[Ráno]" & vbCrLf & "Akce=Restart" & vbCrLf & "Podmínka=Čas" & vbCrLf & "Čas=06:30:00" & vbCrLf)
        Assert.True(form.uu01Start.Enabled AndAlso form.uu01img1.Visible AndAlso form.uu01img2.Visible)
        For i As Integer = 2 To 12
            Dim slot As String = "uu" & i.ToString("00")
            Dim start As Control = form.Controls.Find(slot & "Start", True)(0)
            Assert.Equal("Žádná další úloha", start.Text)
            Assert.False(start.Enabled, slot)
            Assert.False(form.Controls.Find(slot & "img1", True)(0).Visible OrElse form.Controls.Find(slot & "img2", True)(0).Visible, slot)
        Next
        Assert.False(form.KryptonButton8.Enabled)
        form.Dispose()
    End Sub

End Class
