Imports System.IO.StreamReader
Imports System.Threading
Imports System.Threading.Thread
Imports System.Runtime.InteropServices
Imports System.Management
Imports System.EventArgs
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory
Imports DevExpress.XtraEditors
Partial Public Class Form1
    Inherits KryptonForm

    Private Sub uu11Start_Click(sender As Object, e As EventArgs) Handles uu11Start.Click

        cbUloženéÚlohy.Text = Nothing
        cbUloženéÚlohy.Text = uu11Start.Text

        lblUUAkce.Text = "Akce" & vbNewLine & AktivníÚloha(0)

        Dim PodmínkaText As String
        If AktivníÚloha(1) = "Čas" Then
            PodmínkaText = "Čas" & vbNewLine & tbČasČas.Text
        ElseIf AktivníÚloha(1) = "Datum a čas" Then
            PodmínkaText = "Datum a čas" & vbNewLine & tbDatumDatum.Text & " " & tbDatumČas.Text
        ElseIf AktivníÚloha(1) = "Odpočet" Then
            PodmínkaText = "Odpočet" & vbNewLine & tbCdHour.Text & "hod " & tbCdMin.Text & "min " & tbCdSec.Text & "sec"
        ElseIf AktivníÚloha(1) = "CPU" Then
            PodmínkaText = "Využití procesoru" & vbNewLine & tbCpuProc.Value & "% na " & tbCpuSec.Value & "sec"
        ElseIf AktivníÚloha(1) = "RAM" Then
            PodmínkaText = "Využití operační paměti" & vbNewLine & tbRamProc.Value & "% na " & tbRamSec.Value & "sec"
        End If

        lblUUPodmínka.Text = PodmínkaText

        imgLoad01.Image = uu11img1.Image
        imgLoad02.Image = uu11img2.Image

        KryptonLinkLabel2.Enabled = tbUpř1.Enabled
        KryptonLinkLabel3.Enabled = tbUpř2.Enabled
        KryptonLinkLabel4.Enabled = tbUpř3.Enabled

        KryptonButton8.Enabled = True
        KryptonHeader8.Text = "Úloha: " & uu11Start.Text


        If aktivováno = 0 Then
            imgLoad01.Image = My.Resources.A_Clear
            imgLoad02.Image = My.Resources.P_Clear
        End If

    End Sub

    Private Sub uu12Start_Click(sender As Object, e As EventArgs) Handles uu12Start.Click

        cbUloženéÚlohy.Text = Nothing
        cbUloženéÚlohy.Text = uu12Start.Text

        lblUUAkce.Text = "Akce" & vbNewLine & AktivníÚloha(0)

        Dim PodmínkaText As String
        If AktivníÚloha(1) = "Čas" Then
            PodmínkaText = "Čas" & vbNewLine & tbČasČas.Text
        ElseIf AktivníÚloha(1) = "Datum a čas" Then
            PodmínkaText = "Datum a čas" & vbNewLine & tbDatumDatum.Text & " " & tbDatumČas.Text
        ElseIf AktivníÚloha(1) = "Odpočet" Then
            PodmínkaText = "Odpočet" & vbNewLine & tbCdHour.Text & "hod " & tbCdMin.Text & "min " & tbCdSec.Text & "sec"
        ElseIf AktivníÚloha(1) = "CPU" Then
            PodmínkaText = "Využití procesoru" & vbNewLine & tbCpuProc.Value & "% na " & tbCpuSec.Value & "sec"
        ElseIf AktivníÚloha(1) = "RAM" Then
            PodmínkaText = "Využití operační paměti" & vbNewLine & tbRamProc.Value & "% na " & tbRamSec.Value & "sec"
        End If

        lblUUPodmínka.Text = PodmínkaText

        imgLoad01.Image = uu12img1.Image
        imgLoad02.Image = uu12img2.Image

        KryptonLinkLabel2.Enabled = tbUpř1.Enabled
        KryptonLinkLabel3.Enabled = tbUpř2.Enabled
        KryptonLinkLabel4.Enabled = tbUpř3.Enabled

        KryptonButton8.Enabled = True
        KryptonHeader8.Text = "Úloha: " & uu12Start.Text

        If aktivováno = 0 Then
            imgLoad01.Image = My.Resources.A_Clear
            imgLoad02.Image = My.Resources.P_Clear
        End If
    End Sub

    Private Sub lblUUAkce_TextChanged(sender As Object, e As EventArgs) Handles lblUUAkce.TextChanged
        lblUUAkce.Text = lblUUAkce.Text.Replace("MonitorV", "Monitor vypnout")
        lblUUAkce.Text = lblUUAkce.Text.Replace("MonitorZ", "Monitor zapnout")
    End Sub

    Private Sub KryptonCheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles KryptonCheckBox1.CheckedChanged
        chbObnovitOkno.Checked = KryptonCheckBox1.Checked
    End Sub

    Private Sub KryptonButton8_Click(sender As Object, e As EventArgs) Handles KryptonButton8.Click
        If aktivováno = 0 Then NeaktivovánoZobrazitStav() Else btnStart_Click(Nothing, Nothing)
    End Sub
    Public Sub NeaktivovánoZobrazitStav()
        If aktivováno = 0 Then
            vyvoláníNeaktivace = True
            panStavProgramu.Visible = False
            SlideAktualizace.Images.Clear()
            SlideAktivace.Images.Clear()
            SlideAktualizace.Images.Add(My.Resources.Gen_load_2) : SlideAktivace.Images.Add(My.Resources.Gen_load_2)
            If Aktualizovat = 1 Then
                SlideAktualizace.Images.Add(My.Resources.Gen_ko_2)
            ElseIf Aktualizovat = 0 Then
                SlideAktualizace.Images.Add(My.Resources.Gen_ok_2)
            End If
            SlideAktivace.Images.Add(My.Resources.Gen_ko_2)
            timNeaktivováno.Enabled = True
            Refresh()
            panStavProgramu.Visible = True
            vyvoláníNeaktivace = False
            KryptonMessageBox.Show("Tuto akci lze použít pouze u aktivované verze." & vbNewLine & "Zvolte ""Vyřešit objevené problémy"" a aktivujte zdarma tento program.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub KryptonButton4_Click(sender As Object, e As EventArgs) Handles KryptonButton4.Click
        btnStop_Click(Nothing, Nothing)
        XtraTabControl1_SelectedPageChanged(Nothing, Nothing)
    End Sub

    Private Sub btnStart_EnabledChanged(sender As Object, e As EventArgs) Handles btnStart.EnabledChanged
        KryptonButton8.Enabled = btnStart.Enabled
        MarqueeProgressBarControl1.Enabled = ProgressBar1.Enabled
        KryptonButton4.Enabled = btnStop.Enabled
    End Sub

    Private Sub btnStop_EnabledChanged(sender As Object, e As EventArgs) Handles btnStop.EnabledChanged
        KryptonButton8.Enabled = btnStart.Enabled
        MarqueeProgressBarControl1.Enabled = ProgressBar1.Enabled
        KryptonButton4.Enabled = btnStop.Enabled
    End Sub

    Private Sub KryptonLinkLabel5_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel5.LinkClicked
        KryptonMessageBox.Show(lblErrorLog.Text, "Chyba při spouštění akce", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub KryptonButton7_Click_1(sender As Object, e As EventArgs) Handles KryptonButton7.Click
        If cbUloženéÚlohy.Text = "" Then KryptonMessageBox.Show("Nejprve vyberte úlohu na smazání", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information) : Exit Sub
        iniTask.DeleteSection(cbUloženéÚlohy.Text)
        KryptonMessageBox.Show("Smazáno", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        LoadSavedTask()
    End Sub

    Private Sub KryptonButton9_Click(sender As Object, e As EventArgs) Handles KryptonButton9.Click
        panHudba.Visible = False
        AxWindowsMediaPlayer1.controls.stop()
    End Sub

    Private Sub KryptonCheckButton1_Click(sender As Object, e As EventArgs) Handles KryptonCheckButton1.Click
        If KryptonCheckButton1.Checked = True Then AxWindowsMediaPlayer1.controls.play() Else AxWindowsMediaPlayer1.controls.pause()
    End Sub

    Private Sub KryptonButton10_Click(sender As Object, e As EventArgs) Handles KryptonButton10.Click
        AxWindowsMediaPlayer1.controls.stop()
        KryptonButton11.Visible = True
    End Sub

    Private Sub KryptonButton11_Click(sender As Object, e As EventArgs) Handles KryptonButton11.Click
        AxWindowsMediaPlayer1.controls.play()
        KryptonButton11.Visible = False
    End Sub

    Private Sub panHudba_VisibleChanged(sender As Object, e As EventArgs) Handles panHudba.VisibleChanged
    End Sub

    Private Sub timPlayer_Tick(sender As Object, e As EventArgs) Handles timPlayer.Tick
        If ProgressBarControl1.Properties.Maximum = 10 Then
            ProgressBarControl1.Properties.Maximum = AxWindowsMediaPlayer1.controls.currentItem.duration
            lblPlayerName.Text = AxWindowsMediaPlayer1.controls.currentItem.name
        End If
        Dim retezceHod(3) As String
        retezceHod(0) = Int(ProgressBarControl1.Text / 60)
        retezceHod(1) = ProgressBarControl1.Text - (60 * retezceHod(0))
        If retezceHod(1).Length = 1 Then
            retezceHod(2) = "0" & retezceHod(1)
        Else
            retezceHod(2) = retezceHod(1)
        End If
        retezceHod(3) = retezceHod(0) & ":" & retezceHod(2)
        lblPlayerTime.Text = retezceHod(3) & " / " & AxWindowsMediaPlayer1.controls.currentItem.durationString

        ProgressBarControl1.Text += 1
    End Sub

    Private Sub btnOpen1_Click_1(sender As Object, e As EventArgs) Handles btnOpen1.Click
        OpenFileDialog1.ShowDialog()
        tbUpř1.Text = OpenFileDialog1.FileName
    End Sub


    Private Sub timNeaktivováno_Tick(sender As Object, e As EventArgs) Handles timNeaktivováno.Tick
        timNeaktivováno.Enabled = False
        SlideAktualizace.SlideNext() : SlideAktivace.SlideNext()
    End Sub

    ' Kontrola: http://msdn.microsoft.com/en-us/library/aa383002(v=vs.85).aspx

    Public Enum MonitorState
        [On] = -1
        [Off] = 2
    End Enum

    Public Delegate Sub TimerCompleteDelegate()

    Public Sub SetTimer(ByVal Interval As Long, ByVal Power_State As PowerState)

        Dim dueTime As Long = -Interval * SECONDS
        timerHandle = CreateWaitableTimer(IntPtr.Zero, True, "WaitableTimer")

        ' Nastavení casovace
        Dim TimerComplete = New TimerCompleteDelegate(AddressOf TimerCompleted)

        ' Activace
        SetWaitableTimer(timerHandle, dueTime, 0, TimerComplete, IntPtr.Zero, True)

        ' Thread 1: Asynchronní vlákno k nastavení režimu napájení
        Dim SetSuspendStateThread = New Thread(New ParameterizedThreadStart(AddressOf ChangeSystemState))
        SetSuspendStateThread.Start(Power_State)

        ' Vlákno 2: Čeká na časovač
        Dim WaitTimerThread = New Thread(New ThreadStart(AddressOf WaitTimer))
        WaitTimerThread.Start()

    End Sub

    Private Sub ChangeSystemState(ByVal obj As Object)
        Dim Power_State As PowerState = obj
        Application.SetSuspendState(Power_State, True, False)  'obj 1 je PowerState a true force


    End Sub

    Private Sub WaitTimer()
        ' Time-out sleep
        SleepEx(UInteger.MaxValue, True)
        CloseHandle(timerHandle)

        RaiseEvent OnTimerCompleted()
    End Sub
    ' Je nezbytný tak, aby ukazoval Timer Complete
    Private Sub TimerCompleted()
        Application.Run()
    End Sub


End Class
