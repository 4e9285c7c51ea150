' Form1 partial: stops a scheduled task, saves and reloads task setups in the iniTask store, and
' runs a background upload, live CPU and RAM readouts and a saved-task preview. The shared array
' AktivníÚloha carries the task: index 0 is the action, 1 the condition, 2 to 4 the time, date and
' seconds, and 5 to 7 the three specification texts. Action and condition handlers fill it, and
' the save path writes it out as INI keys. Saving calls btnStart_Click and treats an enabled
' timPlán afterwards as acceptance, then calls btnStop_Click to unlock the form. Loading replays
' the same click handlers so the array and labels are rebuilt as if the user had chosen them.
Imports System.Windows
Imports Microsoft.WindowsAPICodePack.Shell
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports System.Media
Imports ComponentFactory

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Úlohy"

    ''' <summary>
    ''' Returns the form to editing mode. It sets povolitStart, clears the taskbar progress, stops
    ''' timPlán and re-enables the action toggles, condition inputs, specification boxes, saved-task
    ''' controls and all six tabs. The save routine also calls it directly with Nothing arguments.
    ''' </summary>
    Private Sub btnStop_Click(sender As System.Object, e As System.EventArgs) Handles btnStop.Click
        ProgressBar1.Enabled = False
        povolitStart = True
        Try
            ' The empty Catch lets stopping finish even if the taskbar progress call throws.
            Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.NoProgress) 'TBPF_NOPROGRESS = 0
        Catch ex As Exception

        End Try
        ' Turning timPlán off halts the scheduled check, and the save routine reads this same flag
        ' to decide success.
        timPlán.Enabled = False
        btnStop.Enabled = False
        btnStart.Enabled = True
        'ÚlohyVšechny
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
        'Podmínky
        KryptonPanel1.Enabled = True
        chbtnSpořič.Enabled = True
        rbCPU.Enabled = True
        tbCpuProc.ReadOnly = False
        tbCpuProc.Enabled = True
        tbCpuSec.ReadOnly = False
        tbCpuSec.Enabled = True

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
        ' Hides the read-only CPU labels and shows the editable inputs again in their place.
        lblCpuP.Visible = False
        lblCpuS.Visible = False
        tbCpuProc.Visible = True
        tbCpuSec.Visible = True
        'Upřesnění
        tbUpř1.ReadOnly = False
        tbUpř2.ReadOnly = False
        tbUpř3.ReadOnly = False
        btnOpen1.Visible = True
        btnSave2.Visible = True
        'CPU
        rbRAM.Enabled = True
        tbRamProc.Enabled = True
        tbRamSec.Enabled = True
        KryptonButton3.Enabled = True
        KryptonButton2.Enabled = True
        ' Restores the 5-second floor for the CPU and RAM durations, then resets both to the
        ' defaults held in lblCpuDefault and lblRamDefault.
        tbCpuSec.Minimum = 5
        tbRamSec.Minimum = 5
        tbCpuSec.Text = lblCpuDefault.Text
        tbRamSec.Text = lblRamDefault.Text
        'Uložené
        cbUloženéÚlohy.Enabled = True
        KryptonTextBox1.Enabled = True
        KryptonButton7.Enabled = True
        KryptonButton5.Enabled = True
        'enable tab
        XtraTabControl1.TabPages(0).PageEnabled = True
        XtraTabControl1.TabPages(1).PageEnabled = True
        XtraTabControl1.TabPages(2).PageEnabled = True
        XtraTabControl1.TabPages(3).PageEnabled = True
        XtraTabControl1.TabPages(4).PageEnabled = True
        XtraTabControl1.TabPages(5).PageEnabled = True
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. UploadFile takes AktivníÚloha(5) as the local file, (6) as the
    ''' destination address and (7) as the user name, with UploadHeslo as the password, the progress
    ''' UI shown and a 10000 ms timeout. Every exception is caught and reported in a message box, so
    ''' the worker never completes with an error.
    ''' </summary>
    Private Sub bgwUploader_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwUploader.DoWork
        Try
            My.Computer.Network.UploadFile(AktivníÚloha(5), AktivníÚloha(6), AktivníÚloha(7), UploadHeslo, True, 10000)
            Krypton.Toolkit.KryptonMessageBox.Show("Upload dokončen", Text, MessageBoxButtons.OK, MessageBoxIcon.None)
        Catch ex As Exception
            Krypton.Toolkit.KryptonMessageBox.Show("Upload selhal: " & ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.None)
        End Try
    End Sub

    Private Sub lblUpř1_TextChanged(sender As System.Object, e As System.EventArgs) Handles lblUpř1.TextChanged
        ' The caption "Upřesnění" is the placeholder an action handler sets when it uses no
        ' specification. Any other caption enables the field, and uu01Start_Click later copies
        ' this enabled state to the link labels.
        If lblUpř1.Text = "Upřesnění" Then
            lblUpř1.Enabled = False
            tbUpř1.Enabled = False
        Else
            lblUpř1.Enabled = True
            tbUpř1.Enabled = True
        End If
    End Sub

    Private Sub lblUpř2_TextChanged(sender As System.Object, e As System.EventArgs) Handles lblUpř2.TextChanged
        If lblUpř2.Text = "Upřesnění" Then
            lblUpř2.Enabled = False
            tbUpř2.Enabled = False
        Else
            lblUpř2.Enabled = True
            tbUpř2.Enabled = True
        End If
    End Sub

    Private Sub lblUpř3_TextChanged(sender As System.Object, e As System.EventArgs) Handles lblUpř3.TextChanged
        If lblUpř3.Text = "Upřesnění" Then
            lblUpř3.Enabled = False
            tbUpř3.Enabled = False
        Else
            lblUpř3.Enabled = True
            tbUpř3.Enabled = True
        End If
    End Sub

#End Region

#Region "Podmínky"

    Private Sub timNow_Tick(sender As System.Object, e As System.EventArgs) Handles timNow.Tick
        ' CInt rounds the counter reading to the nearest integer. RAM usage is the floored used
        ' share, for example 8 GB total and 2 GB available gives 100*6/8 = 75.
        pbCPU.Text = CInt(m_PerformanceCounter.NextValue)
        pbRAM.Text = Int((100 * (My.Computer.Info.TotalPhysicalMemory - My.Computer.Info.AvailablePhysicalMemory)) / My.Computer.Info.TotalPhysicalMemory)
    End Sub

    Private Sub tbCpuProc_ValueChanged(sender As System.Object, e As System.EventArgs) Handles tbCpuProc.ValueChanged
        ' Shifts the threshold marker one pixel per percent from the bar's left edge, so pbCPU at
        ' X=20 with value 80 puts beCPU at X=100.
        beCPU.Location = New System.Drawing.Point(pbCPU.Location.X + tbCpuProc.Value, beCPU.Location.Y)
    End Sub

    Private Sub rbRAM_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbRAM.CheckedChanged
        ' Fires on both check and uncheck, and the value stays until another condition handler
        ' overwrites index 1.
        AktivníÚloha(1) = "RAM"
    End Sub

    Private Sub tbRamProc_ValueChanged(sender As System.Object, e As System.EventArgs) Handles tbRamProc.ValueChanged
        beRAM.Location = New System.Drawing.Point(pbRAM.Location.X + tbRamProc.Value, beRAM.Location.Y)
    End Sub
#End Region

#Region "Uložené úlohy"


    Private Sub KryptonGroup7_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles KryptonGroup7.Paint

    End Sub

    ''' <summary>
    ''' Saves the current setup under the name in KryptonTextBox1. A name counts as taken when its
    ''' section already has an "Akce" key, detected through the "KO" default. That check runs before
    ''' the empty-name check.
    ''' </summary>
    Private Sub KryptonButton5_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton5.Click
        If iniTask.ReadString(KryptonTextBox1.Text, "Akce", "KO") <> "KO" Then
            Krypton.Toolkit.KryptonMessageBox.Show("Úloha s tímto názvem již existuje. Zadejte jiný název nebo původní smažte", Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf KryptonTextBox1.Text = "" Then
            Krypton.Toolkit.KryptonMessageBox.Show("Nejprve zadejte název", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' Runs the normal start logic as the validator for the setup being saved.
            btnStart_Click(Nothing, Nothing)
            ' timPlán being on after the start call is the only sign that the setup was accepted.
            If timPlán.Enabled = True Then
                ' Switched off at once so the saved task does not actually run.
                timPlán.Enabled = False
                iniTask.Write(KryptonTextBox1.Text, "Akce", AktivníÚloha(0))
                iniTask.Write(KryptonTextBox1.Text, "Podmínka", AktivníÚloha(1))
                iniTask.Write(KryptonTextBox1.Text, "Čas", AktivníÚloha(2))
                iniTask.Write(KryptonTextBox1.Text, "Datum", AktivníÚloha(3))
                iniTask.Write(KryptonTextBox1.Text, "Sekundy", AktivníÚloha(4))
                iniTask.Write(KryptonTextBox1.Text, "Upř1", AktivníÚloha(5))
                iniTask.Write(KryptonTextBox1.Text, "Upř2", AktivníÚloha(6))
                iniTask.Write(KryptonTextBox1.Text, "Upř3", AktivníÚloha(7))
                ' The CPU and RAM thresholds come straight from the inputs rather than from
                ' AktivníÚloha. They must be written before btnStop_Click, which resets tbCpuSec
                ' and tbRamSec to their defaults.
                iniTask.Write(KryptonTextBox1.Text, "CpuP", tbCpuProc.Text)
                iniTask.Write(KryptonTextBox1.Text, "CpuS", tbCpuSec.Text)
                iniTask.Write(KryptonTextBox1.Text, "RamP", tbRamProc.Text)
                iniTask.Write(KryptonTextBox1.Text, "RamS", tbRamSec.Text)
                btnStop_Click(Nothing, Nothing)
                KryptonTextBox1.Text = ""
                Krypton.Toolkit.KryptonMessageBox.Show("Úloha uložena", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                btnStop_Click(Nothing, Nothing)
                Krypton.Toolkit.KryptonMessageBox.Show("Úloha nebyla uložena", Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            ' The list is refreshed whether or not saving succeeded.
            LoadSavedTask()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the combo with every section name in iniTask, so each saved task appears once per
    ''' section.
    ''' </summary>
    Sub LoadSavedTask()
        cbUloženéÚlohy.Items.Clear()
        For i = 0 To iniTask.GetSectionNames.Count - 1
            cbUloženéÚlohy.Items.Add(iniTask.GetSectionNames(i))
        Next
    End Sub

    ''' <summary>
    ''' Applies a saved task to the form. It first blanks the condition inputs so values from a
    ''' previous task do not linger, then replays the action, then the condition, and last the
    ''' specification texts.
    ''' </summary>
    Private Sub cbUloženéÚlohy_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbUloženéÚlohy.SelectedIndexChanged
        'reset
        Dim sekundy As Integer
        tbČasČas.Text = ""
        tbDatumDatum.Text = ""
        tbDatumČas.Text = ""
        tbCdHour.Text = ""
        tbCdMin.Text = ""
        tbCdSec.Text = ""
        tbCpuProc.Text = ""
        tbCpuSec.Text = ""
        tbRamProc.Text = ""
        tbRamSec.Text = ""
        'akce
        Dim akce As String = iniTask.ReadString(cbUloženéÚlohy.Text, "Akce", Nothing)
        ' Setting Checked and then calling the click handler reproduces a user click, so
        ' AktivníÚloha(0) and the specification labels are set by the same code. Any exception is
        ' shown and loading continues with the condition.
        Try
            Select Case akce
                Case "Vypnout"
                    chbtnVypnout.Checked = True
                    chbtnVypnout_Click(Nothing, Nothing)
                Case "Restart"
                    chbtnRestarovat.Checked = True
                    chbtnRestarovat_Click(Nothing, Nothing)
                Case "Spánek"
                    chbtnUspat.Checked = True
                    chbtnUspat_Click(Nothing, Nothing)
                Case "Hibernace"
                    chbtnHibernovat.Checked = True
                    chbtnHibernovat_Click(Nothing, Nothing)
                Case "Odhlásit"
                    chbtnOdhlásit.Checked = True
                    chbtnOdhlásit_Click(Nothing, Nothing)
                Case "Hudba"
                    chbtnHudba.Checked = True
                    chbtnHudba_Click(Nothing, Nothing)
                Case "Program"
                    chbtnSpustit.Checked = True
                    chbtnSpustit_Click(Nothing, Nothing)
                Case "Msgbox"
                    chbtnZpráva.Checked = True
                    chbtnZpráva_Click(Nothing, Nothing)
                Case "Web"
                    chbtnInternet.Checked = True
                    chbtnInternet_Click(Nothing, Nothing)
                Case "Download"
                    chbtnDownload.Checked = True
                    chbtnDownload_Click(Nothing, Nothing)
                Case "Upload"
                    chbtnUpload.Checked = True
                    chbtnUpload_Click(Nothing, Nothing)
                Case "Probudit"
                    chbtnProbudit.Checked = True
                    chbtnProbudit_Click(Nothing, Nothing)
                Case "MonitorV"
                    chbtnMonitorV.Checked = True
                    chbtnMonitorV_Click(Nothing, Nothing)
                Case "MonitorZ"
                    chbtnMonitorZ.Checked = True
                    chbtnMonitorZ_Click(Nothing, Nothing)
                Case "Spořič"
                    chbtnSpořič.Checked = True
                    chbtnSpořič_Click(Nothing, Nothing)
            End Select
        Catch ex As Exception
            Krypton.Toolkit.KryptonMessageBox.Show("Chyba: " & ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        'podmínka
        Dim podmínka As String
        podmínka = iniTask.ReadString(cbUloženéÚlohy.Text, "Podmínka", Nothing)
        ' "Čas" and "Datum a čas" share the "Čas" key; only the second also reads "Datum". For CPU
        ' and RAM the values are filled before the radio is checked.
        Select Case podmínka
            Case "Čas"
                rbTime.Checked = True
                tbČasČas.Text = iniTask.ReadString(cbUloženéÚlohy.Text, "Čas", Nothing)
            Case "Datum a čas"
                rbDateAndTime.Checked = True
                tbDatumČas.Text = iniTask.ReadString(cbUloženéÚlohy.Text, "Čas", Nothing)
                tbDatumDatum.Text = iniTask.ReadString(cbUloženéÚlohy.Text, "Datum", Nothing)
            Case "Odpočet"
                ' A missing key gives 0, which yields 0 h 0 min 0 s.
                sekundy = iniTask.ReadInteger(cbUloženéÚlohy.Text, "Sekundy", 0)
                rbCountDown.Checked = True
                tbCdHour.Text = Int(sekundy / 3600)
                tbCdMin.Text = Int((sekundy - (Int(tbCdHour.Text) * 3600)) / 60)
                ' Splits the total into hours, minutes and seconds: 3725 gives hour Int(1.03)=1,
                ' minute Int(125/60)=2 and second 3725-3600-120=5. The later lines rely on VB
                ' converting the box texts back to numbers.
                tbCdSec.Text = (sekundy - (tbCdHour.Text * 3600)) - (tbCdMin.Text * 60)
            Case "CPU"
                tbCpuProc.Text = iniTask.ReadString(cbUloženéÚlohy.Text, "CpuP", "")
                tbCpuSec.Text = iniTask.ReadString(cbUloženéÚlohy.Text, "CpuS", "")
                rbCPU.Checked = True
            Case "RAM"
                tbRamProc.Text = iniTask.ReadString(cbUloženéÚlohy.Text, "RamP", "")
                tbRamSec.Text = iniTask.ReadString(cbUloženéÚlohy.Text, "RamS", "")
                rbRAM.Checked = True
        End Select
        'upřesnění
        tbUpř1.Text = iniTask.ReadString(cbUloženéÚlohy.Text, "Upř1", Nothing)
        tbUpř2.Text = iniTask.ReadString(cbUloženéÚlohy.Text, "Upř2", Nothing)
        tbUpř3.Text = iniTask.ReadString(cbUloženéÚlohy.Text, "Upř3", Nothing)
    End Sub

#End Region

    Private Sub chbtnSpořič_Click(sender As System.Object, e As System.EventArgs) Handles chbtnSpořič.Click
        ' When aktivováno is 0, the form falls back to the Vypnout action and shows the
        ' not-activated state. Otherwise it claims index 0 for "Spořič" and sets all three
        ' captions to the placeholder, which disables the specification boxes through their
        ' TextChanged handlers.
        If aktivováno = 0 Then
            chbtnVypnout.Checked = True
            chbtnVypnout_Click(Nothing, Nothing)
            NeaktivovánoZobrazitStav()
        Else
            lblPopisAkce.Text = "Popis akce: Spustí spořič obrazovky"
            lblUpř1.Text = "Upřesnění"
            lblUpř2.Text = "Upřesnění"
            lblUpř3.Text = "Upřesnění"
            AktivníÚloha(0) = "Spořič"
            btnOpen1.Enabled = False
            btnSave2.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Shows the specification's caption and the text entered for it, and the same pattern repeats
    ''' for fields 2 and 3.
    ''' </summary>
    Private Sub KryptonLinkLabel2_LinkClicked(sender As System.Object, e As System.EventArgs) Handles KryptonLinkLabel2.LinkClicked
        Krypton.Toolkit.KryptonMessageBox.Show(lblUpř1.Text & ":" & vbNewLine & tbUpř1.Text, "Upřesnění 1", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub KryptonLinkLabel3_LinkClicked(sender As System.Object, e As System.EventArgs) Handles KryptonLinkLabel3.LinkClicked
        Krypton.Toolkit.KryptonMessageBox.Show(lblUpř2.Text & ":" & vbNewLine & tbUpř2.Text, "Upřesnění 2", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub KryptonLinkLabel4_LinkClicked(sender As System.Object, e As System.EventArgs) Handles KryptonLinkLabel4.LinkClicked
        Krypton.Toolkit.KryptonMessageBox.Show(lblUpř3.Text & ":" & vbNewLine & tbUpř3.Text, "Upřesnění 3", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Blanking the combo first makes the next assignment a real change even when the same name is
    ''' already shown, so the saved task is reloaded before the summary below reads the form state.
    ''' </summary>
    Private Sub uu01Start_Click(sender As System.Object, e As System.EventArgs) Handles uu01Start.Click
        cbUloženéÚlohy.Text = Nothing
        cbUloženéÚlohy.Text = uu01Start.Text

        lblUUAkce.Text = "Akce" & vbNewLine & AktivníÚloha(0)
        ' podmínka stays Nothing when index 1 holds none of the five conditions, which leaves the
        ' summary label empty.
        Dim podmínka As String
        If AktivníÚloha(1) = "Čas" Then
            podmínka = "Čas" & vbNewLine & tbČasČas.Text
        ElseIf AktivníÚloha(1) = "Datum a čas" Then
            podmínka = "Datum a čas" & vbNewLine & tbDatumDatum.Text & " " & tbDatumČas.Text
        ElseIf AktivníÚloha(1) = "Odpočet" Then
            podmínka = "Odpočet" & vbNewLine & tbCdHour.Text & "hod " & tbCdMin.Text & "min " & tbCdSec.Text & "sec"
        ElseIf AktivníÚloha(1) = "CPU" Then
            ' CPU and RAM show the numeric Value of the inputs rather than their text.
            podmínka = "Využití procesoru" & vbNewLine & tbCpuProc.Value & "% na " & tbCpuSec.Value & "sec"
        ElseIf AktivníÚloha(1) = "RAM" Then
            podmínka = "Využití operační paměti" & vbNewLine & tbRamProc.Value & "% na " & tbRamSec.Value & "sec"
        End If
        lblUUPodmínka.Text = podmínka
        imgLoad01.Image = uu01img1.Image
        imgLoad02.Image = uu01img2.Image

        ' Each link label is usable only when its specification box is, which mirrors the
        ' placeholder rule in the lblUpř TextChanged handlers.
        KryptonLinkLabel2.Enabled = tbUpř1.Enabled
        KryptonLinkLabel3.Enabled = tbUpř2.Enabled
        KryptonLinkLabel4.Enabled = tbUpř3.Enabled
        KryptonButton8.Enabled = True

        KryptonHeader8.Text = "Úloha: " & uu01Start.Text
        ' Without activation the preview images are replaced with the clear versions, overriding
        ' the images copied above.
        If aktivováno = 0 Then
            imgLoad01.Image = My.Resources.A_Clear
            imgLoad02.Image = My.Resources.P_Clear
        End If

    End Sub

End Class
