' Runs a scheduled task from two timer ticks. The timPlán handler checks the trigger named in
' AktivníÚloha(1): a clock time, a date and time, a countdown, or CPU or RAM usage staying below a
' threshold. It refreshes a status label and, if asked, brings the window forward one minute
' before the trigger. When the condition holds, it stops the timer and runs the action named in
' AktivníÚloha(0), taking its parameters from AktivníÚloha(5) and (6). It then unlocks the editing
' controls. The timWakeup handler polls a text file in the application folder for the result of a
' wake-up setup, stepping its interval through a fixed sequence before giving up.
Imports System.Windows.Forms
Imports System
Imports System.Threading
Imports DevExpress.LookAndFeel
Imports System.ComponentModel
Imports Microsoft.Win32
Imports System.Security.AccessControl
Imports DevExpress.XtraEditors.Repository
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports System.Threading.Timer
Imports System.Resources
Imports ComponentFactory.Krypton.Toolkit
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Countdown, CPU and RAM values drop by one per tick, so their "sec" figures match real
    ''' seconds only when the tick interval is one second.
    ''' </summary>
    Private Sub timPlán_Tick(sender As Object, e As EventArgs) Handles timPlán.Tick
        ' Each trigger branch sets this when its condition is met, and the action block at the end
        ' runs only when it is True.
        Dim Podmínka As Boolean = False
        Dim Změna As String
        If AktivníÚloha(1) = "Čas" Then
            '======================================================
            '###############------ČAS------####################
            '======================================================
            If AktivníÚloha(2) = TimeString Then
                ' TimeString is the current time as "HH:mm:ss", and an exact string match fires
                ' only on the tick that lands on that second; a tick that skips that second misses
                ' the trigger.
                Podmínka = True
            End If

        ElseIf AktivníÚloha(1) = "Datum a čas" Then
            '======================================================
            '###############------DATUM A ČAS------####################
            '======================================================
            Dim den As String = DateAndTime.Day(Now)
            ' Day and month are zero-padded so they match the "dd,MM" form typed in tbDatumDatum;
            ' for example, day 5 and month 3 become "05,03," followed by the four-digit year.
            Dim měsíc As String = Month(Now)
            If den.Length = 1 Then den = "0" & den
            If měsíc.Length = 1 Then měsíc = "0" & měsíc

            ' The target is read back from the text boxes rather than from AktivníÚloha(2), so
            ' those boxes must keep the scheduled values while the task runs.
            Dim Control As String = tbDatumDatum.Text & " " & tbDatumČas.Text
            If Control = den & "," & měsíc & "," & Year(Now) & " " & TimeString Then
                Podmínka = True
            End If

        ElseIf AktivníÚloha(1) = "Odpočet" Then
            '======================================================
            '###############------ODPOČET------####################
            '======================================================
            If (Int(tbCdHour.Text) + Int(tbCdMin.Text) + Int(tbCdSec.Text)) = 0 Then
                ' The zero check comes before the decrement, so a countdown showing 0:00:01 ticks
                ' to 0:00:00 and fires on the following tick.
                Podmínka = True
            Else
                ' Borrows down the fields like a clock: 1:00:00 becomes 0:59:59, 0:05:00 becomes
                ' 0:04:59 and 0:05:07 becomes 0:05:06; an all-zero state never reaches the empty
                ' hour branch because the check above catches it.
                If (Int(tbCdSec.Text) = 0) Then
                    If (Int(tbCdMin.Text) = 0) Then
                        If (Int(tbCdHour.Text) = 0) Then
                        Else
                            ' Arithmetic on Text relies on Visual Basic converting the string to a
                            ' number and the result back to text.
                            tbCdHour.Text -= 1
                            tbCdMin.Text = 59
                            tbCdSec.Text = 59
                        End If
                    Else
                        tbCdMin.Text -= 1
                        tbCdSec.Text = 59
                    End If
                Else
                    tbCdSec.Text -= 1
                End If
            End If
        ElseIf AktivníÚloha(1) = "CPU" Then
            '======================================================
            '###############------CPU------####################
            '======================================================
            If Int(pbCPU.Text) < tbCpuProc.Value Then
                If tbCpuSec.Value = 1 Then
                    tbCpuSec.Value = 0
                    Podmínka = True
                Else
                    tbCpuSec.Value -= 1
                    lblCpuS.Text = tbCpuSec.Value
                End If
            Else
                ' Resets the remaining ticks from lblCpuDefault, which holds the configured
                ' duration, so a single spike restarts the whole wait.
                tbCpuSec.Text = lblCpuDefault.Text
                lblCpuS.Text = tbCpuSec.Value
            End If

        ElseIf AktivníÚloha(1) = "RAM" Then
            '======================================================
            '###############------RAM------####################
            '======================================================
            If Int(pbRAM.Text) < tbRamProc.Value Then
                ' Same consecutive-tick rule as the CPU branch, but this branch also zeroes
                ' lblRamS when it fires.
                If tbRamSec.Value = 1 Then
                    tbRamSec.Value = 0
                    lblRamS.Text = 0
                    Podmínka = True
                Else
                    tbRamSec.Value -= 1
                    lblRamS.Text = tbRamSec.Value
                End If
            Else
                tbRamSec.Text = lblRamDefault.Text
                lblRamS.Text = tbRamSec.Value
            End If
        End If

        ' Builds the status text for lblUUPodmínka from the trigger name and its current state,
        ' such as remaining countdown time or usage against the threshold.
        If AktivníÚloha(1) = "Odpočet" Then
            Změna = ("Odpočet" & vbNewLine & tbCdHour.Text & "hod " & tbCdMin.Text & "min " & tbCdSec.Text & "sec")
        ElseIf AktivníÚloha(1) = "CPU" Then
            Změna = ("Využití procesoru" & vbNewLine & pbCPU.Text & "/" & tbCpuProc.Value & "% na " & lblCpuS.Text & "sec")
        ElseIf AktivníÚloha(1) = "RAM" Then
            Změna = ("Využití operační paměti" & vbNewLine & pbRAM.Text & "/" & tbRamProc.Value & "% na " & lblRamS.Text & "sec")
        ElseIf AktivníÚloha(1) = "Čas" Then
            Změna = ("Čas" & vbNewLine & tbČasČas.Text)
        ElseIf AktivníÚloha(1) = "Datum a čas" Then
            Změna = ("Datum a čas" & vbNewLine & tbDatumDatum.Text & " " & tbDatumČas.Text)
        End If

        '######################## Nastavení oken #######################################
        lblUUPodmínka.Text = Změna
        ' For time-based modes, the target and the current time are turned into seconds since
        ' midnight. The window is restored when the target is exactly 60 seconds ahead. For
        ' example, target 14:30:00 is 52200 and now 14:29:00 is 52140, so the difference is 60.
        If chbObnovitOkno.Checked = True Then
            Dim cas(0, 1) As Integer
            If rbTime.Checked = True Then
                Dim time As Date
                time = CDate(tbČasČas.Text)
                cas(0, 0) = time.Hour * 3600 + time.Minute * 60 + time.Second
                cas(0, 1) = Now.Hour * 3600 + Now.Minute * 60 + Now.Second

                If (cas(0, 0) - cas(0, 1)) = 60 Then
                    ' Minimizing and then restoring forces the form back to Normal state whatever
                    ' state it was in before.
                    Me.Show()
                    Me.WindowState = FormWindowState.Minimized
                    Me.WindowState = FormWindowState.Normal

                End If
            End If
            If rbDateAndTime.Checked = True Then
                Dim time As Date
                ' Only the time of day from tbDatumČas is compared here; the date part plays no
                ' role in this early restore.
                time = CDate(tbDatumČas.Text)

                cas(0, 0) = time.Hour * 3600 + time.Minute * 60 + time.Second
                cas(0, 1) = Now.Hour * 3600 + Now.Minute * 60 + Now.Second

                If (cas(0, 0) - cas(0, 1)) = 60 Then
                    Me.Show()
                    Me.WindowState = FormWindowState.Minimized
                    Me.WindowState = FormWindowState.Normal
                End If
            End If
            If rbCountDown.Checked = True Then
                ' Countdown mode restores the window when exactly one minute remains, comparing
                ' the text fields as numbers.
                If tbCdHour.Text = 0 And tbCdMin.Text = 1 And tbCdSec.Text = 0 Then
                    Me.Show()
                    Me.WindowState = FormWindowState.Minimized
                    Me.WindowState = FormWindowState.Normal
                End If
            End If
        End If

        '######################################################################
        '###############------AKTIVACE ÚLOHY------####################
        '######################################################################
        If Podmínka = True Then

            ' The timer is stopped before the action runs so later ticks cannot fire the action
            ' again, for instance while a modal message box keeps the message loop running.
            timPlán.Enabled = False

            ProgressBar1.Enabled = False
            ' Errors from clearing the taskbar progress are swallowed so they cannot stop the
            ' action from running.
            Try
                TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.NoProgress)
            Catch ex As Exception

            End Try

            timPlán.Enabled = False
            btnStop.Enabled = False
            btnStart.Enabled = True

            Try

                ' AktivníÚloha(0) selects the action. Index 5 carries its main parameter, such as
                ' a path, URL or message, and index 6 a second one, such as arguments or a
                ' destination. Any exception inside is shown as an error box.
                Select Case AktivníÚloha(0)
                    '######################################################################################################
                    '###############------VYPNOUT------####################
                    '######################################################################################################
                    Case "Vypnout"
                        ' Shuts down with zero delay; the Restart and Log off cases below use the
                        ' same tool with -r and -l.
                        Process.Start("shutdown", "-s -t 00")

                    Case "Restart"
                        Process.Start("shutdown", "-r -t 00")

                    Case "Spánek"
                        ' SetSuspendState is called with force and disableWakeEvent both False, so
                        ' wake events stay enabled while suspended.
                        Application.SetSuspendState(PowerState.Suspend, False, False)
                        '######################################################################################################
                        '###############------HIBERNACE------####################
                        '######################################################################################################
                    Case "Hibernace"
                        Application.SetSuspendState(PowerState.Hibernate, False, False)
                        '######################################################################################################
                        '###############------ODHLÁSIT------####################
                        '######################################################################################################
                    Case "Odhlásit"
                        Process.Start("shutdown.exe", "-l")
                        '######################################################################################################
                        '###############------HUDBA------####################
                        '######################################################################################################
                    Case "Hudba"
                        ' Plays the file from index 5 at full volume, shows the player panel and
                        ' starts timPlayer.
                        AxWindowsMediaPlayer1.URL = AktivníÚloha(5)
                        AxWindowsMediaPlayer1.settings.volume = 100
                        KryptonButton1.Visible = True
                        panHudba.Visible = True
                        timPlayer.Enabled = True
                        ProgressBarControl1.Properties.Maximum = 10
                        '######################################################################################################
                        '###############------SPUSTIT------####################
                        '######################################################################################################
                    Case "Program"
                        ' With tbUpř3 empty, the program is only launched. Otherwise the action
                        ' runs in two phases toggled by povolitStart. The first trigger launches
                        ' the program, keeps its Process, and reruns the scheduler as a countdown
                        ' of tbUpř3 minutes. The next trigger kills that process. For example,
                        ' "15" gives a 0:15:00 run before the kill.
                        If tbUpř3.Text.Length = 0 Then
                            Process.Start(AktivníÚloha(5), AktivníÚloha(6))
                        Else
                            If povolitStart = True Then
                                processStart = Process.Start(AktivníÚloha(5), AktivníÚloha(6))
                                povolitStart = False
                                rbCountDown.Enabled = True
                                rbCountDown.Checked = True
                                ' Calls the radio button's handler directly so the countdown-mode
                                ' setup it performs runs without a real click.
                                rbCountDown_CheckedChanged(Nothing, Nothing)
                                tbCdHour.Enabled = True
                                tbCdMin.Enabled = True
                                tbCdSec.Enabled = True
                                tbČasČas.Enabled = False
                                rbDateAndTime.Enabled = False
                                tbDatumDatum.Enabled = False
                                tbDatumČas.Enabled = False

                                tbCdMin.ReadOnly = True
                                tbCdSec.ReadOnly = True
                                tbCdHour.ReadOnly = True

                                rbTime.Enabled = False
                                tbCpuProc.Enabled = False
                                tbCpuSec.Enabled = False
                                rbCPU.Enabled = False
                                rbRAM.Enabled = False
                                tbRamProc.Enabled = False
                                tbRamSec.Enabled = False
                                ' The fields are cleared and minutes are taken from tbUpř3 as
                                ' typed; a value above 59 still counts down correctly, since the
                                ' borrow logic only ever decrements.
                                tbCdMin.Text = 0
                                tbCdHour.Text = 0
                                tbCdSec.Text = 0
                                tbCdMin.Text = tbUpř3.Text
                                povolitStart = False
                                ' Restarts the scheduler with the new countdown. Exit Sub skips
                                ' the re-enabling below so the controls stay locked for the second
                                ' phase.
                                btnStart_Click(Nothing, Nothing)
                                Exit Sub
                            Else
                                ' Kill throws if processStart has already exited; the outer Catch
                                ' then shows the error.
                                processStart.Kill()
                                povolitStart = True
                            End If
                        End If

                        '######################################################################################################
                        '###############------ZPRÁVA------####################
                        '######################################################################################################
                    Case "Msgbox"
                        KryptonMessageBox.Show(AktivníÚloha(5), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.None)
                        '######################################################################################################
                        '###############------INTERNET------####################
                        '######################################################################################################
                    Case "Web"
                        ' Process.Start with a URL hands it to the system's default handler.
                        Process.Start(AktivníÚloha(5))
                        '######################################################################################################
                        '###############------DOWNLOAD------####################
                        '######################################################################################################
                    Case "Download"
                        ' Downloads from index 5 to the path in index 6, showing the progress UI,
                        ' with a 1000 ms timeout, and overwriting an existing file. The call
                        ' blocks this handler until it finishes.
                        My.Computer.Network.DownloadFile(AktivníÚloha(5), AktivníÚloha(6), Nothing, Nothing, True, 1000, True)
                        '######################################################################################################
                        '###############------UPLOAD------####################
                        '######################################################################################################
                    Case "Upload"
                        ' The upload runs on the background worker; RunWorkerAsync throws if the
                        ' worker is still busy, and the outer Catch reports it.
                        bgwUploader.RunWorkerAsync()
                        '######################################################################################################
                        '###############------MONITOR VYPNOUT------####################
                        '######################################################################################################
                    Case "MonitorV"

                        SetMonitorState(MonitorState.Off)
                        '######################################################################################################
                        '###############------MONITOR ZAPNOUT------####################
                        '######################################################################################################
                    Case "MonitorZ"
                        SetMonitorState(MonitorState.On)
                        '######################################################################################################
                        '###############------SPOŘIČ------####################
                        '######################################################################################################
                    Case "Spořič"
                        StartScreenSaver()
                        '######################################################################################################
                        '###############------PROBUDIT------####################
                        '######################################################################################################
                    Case "Probudit"

                        ' tbUpř1 is taken as minutes and converted to seconds, so "5" becomes 300
                        ' seconds before suspending. A result of zero or less skips the timer.
                        If Convert.ToInt32(Int(tbUpř1.Text) * 60) > 0 Then
                            SetTimer(Convert.ToInt32(Int(tbUpř1.Text) * 60), PowerState.Suspend)
                        End If

                End Select

                ' Re-enables all six tab pages inside the Try, so a missing index is reported as
                ' an error rather than escaping the handler.
                XtraTabControl1.TabPages(0).PageEnabled = True
                XtraTabControl1.TabPages(1).PageEnabled = True
                XtraTabControl1.TabPages(2).PageEnabled = True
                XtraTabControl1.TabPages(3).PageEnabled = True
                XtraTabControl1.TabPages(4).PageEnabled = True
                XtraTabControl1.TabPages(5).PageEnabled = True
            Catch ex As Exception
                KryptonMessageBox.Show("Chyba: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            ' This restoring block sits outside the Try, so the controls unlock even when the
            ' action failed.
            chbtnVypnout.Enabled = True
            chbtnRestarovat.Enabled = True
            chbtnUspat.Enabled = True
            chbtnHibernovat.Enabled = True
            chbtnOdhlásit.Enabled = True
            chbtnHudba.Enabled = True
            chbtnSpustit.Enabled = True
            chbtnZpráva.Enabled = True
            chbtnInternet.Enabled = True
            chbtnDownload.Enabled = True
            chbtnUpload.Enabled = True
            chbtnProbudit.Enabled = True
            chbtnMonitorV.Enabled = True
            chbtnMonitorZ.Enabled = True
            chbtnSpořič.Enabled = True
            tbČasČas.ReadOnly = False
            rbDateAndTime.Enabled = True
            rbCountDown.Enabled = True
            tbDatumDatum.Enabled = True
            tbDatumČas.Enabled = True
            tbCdMin.Enabled = True
            tbCdSec.Enabled = True
            tbCdHour.Enabled = True
            tbČasČas.Enabled = True
            rbCountDown.Enabled = True
            tbDatumDatum.ReadOnly = False
            tbDatumČas.ReadOnly = False
            tbCdMin.Enabled = True
            tbCdSec.Enabled = True
            tbCdHour.Enabled = True
            rbTime.Enabled = True
            tbČasČas.Enabled = True
            rbDateAndTime.Enabled = True
            tbDatumDatum.Enabled = True
            tbDatumČas.Enabled = True
            tbCdMin.ReadOnly = False
            tbCdSec.ReadOnly = False
            tbCdHour.ReadOnly = False
            rbTime.Enabled = True
            tbUpř1.ReadOnly = False
            tbUpř2.ReadOnly = False
            tbUpř3.ReadOnly = False
            btnOpen1.Visible = True
            btnSave2.Visible = True
            KryptonButton3.Enabled = True
            KryptonButton2.Enabled = True

            lblCpuP.Visible = False
            lblCpuS.Visible = False

            tbCpuProc.Visible = True
            tbCpuSec.Visible = True
            rbCPU.Enabled = True
            tbCpuProc.Enabled = True
            tbCpuProc.ReadOnly = False
            tbCpuSec.Enabled = True
            tbCpuSec.ReadOnly = True
            rbRAM.Enabled = True
            tbRamProc.Enabled = True
            tbRamProc.ReadOnly = False
            tbRamSec.Enabled = True
            tbRamSec.ReadOnly = True
            cbUloženéÚlohy.Enabled = True
            KryptonTextBox1.Enabled = True
            KryptonButton7.Enabled = True
            KryptonButton5.Enabled = True
            ' When the first tab is already selected, its change handler is called directly so
            ' that page refreshes as if it had just been chosen.
            If XtraTabControl1.SelectedTabPageIndex = 0 Then XtraTabControl1_SelectedPageChanged(Nothing, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' Polls daexch.txt for the outcome of a wake-up setup. The text "imported" means success, and
    ''' text longer than 19 characters is shown as an error message. Otherwise the interval steps
    ''' 2500, 2000, 1500, 1000, 3500, giving five reads over about 10.5 seconds before it gives up.
    ''' </summary>
    Private Sub timWakeup_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timWakeup.Tick
        btnStart.Enabled = False
        btnStop.Enabled = False
        RichTextBox1.LoadFile(My.Application.Info.DirectoryPath & "\daexch.txt", RichTextBoxStreamType.PlainText)
        If RichTextBox1.Text = "imported" Then
            ' Every exit path resets the interval to 2500 so the next run starts the same polling
            ' sequence.
            timWakeup.Interval = 2500
            timWakeup.Enabled = False
            KryptonMessageBox.Show("Probouzení nastaveno")
            btnStop_Click(Nothing, Nothing)
        ElseIf RichTextBox1.Text.Length > 19 Then
            timWakeup.Interval = 2500
            timWakeup.Enabled = False
            KryptonMessageBox.Show(RichTextBox1.Text, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            btnStop_Click(Nothing, Nothing)
        ElseIf timWakeup.Interval = 2500 Then
            timWakeup.Interval = 2000
        ElseIf timWakeup.Interval = 2000 Then
            timWakeup.Interval = 1500
        ElseIf timWakeup.Interval = 1500 Then
            timWakeup.Interval = 1000
        ElseIf timWakeup.Interval = 1000 Then
            timWakeup.Interval = 3500
        ElseIf timWakeup.Interval = 3500 Then
            timWakeup.Interval = 2500
            timWakeup.Enabled = False
            btnStop_Click(Nothing, Nothing)
        End If
    End Sub
End Class
