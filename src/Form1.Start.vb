' Checks the scheduling form when Start is pressed and, if nothing fails, locks the form and
' starts the plan timer. Input texts are first copied into slots 2 to 7 of AktivníÚloha. The
' chosen trigger (time, date and time, countdown, CPU or RAM) is then checked, followed by the
' details for the action named in AktivníÚloha(0). Every failure appends one line to lblErrorLog.
' At the end the log's length decides between showing the errors and running the start sequence.
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Holds the password typed for an upload; it is set only when the action is Upload and no
    ''' error has been logged before the prompt.
    ''' </summary>
    Dim UploadHeslo As String

    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click
        ' The log must be reset first. Both final checks treat a length under 8 as no error:
        ' "Error:" is 6 characters, and every message adds a two-character newline plus its text,
        ' giving at least 9.
        lblErrorLog.Text = "Error:" 'reset error logu
        ' The CPU and RAM seconds are copied to the default labels before any check, so this
        ' happens even when starting fails.
        lblCpuDefault.Text = tbCpuSec.Text
        lblRamDefault.Text = tbRamSec.Text

        ' Slot 2 gets tbČasČas only for the plain time trigger; any other selection stores the
        ' date-and-time box's time text.
        If rbTime.Checked Then
            AktivníÚloha(2) = tbČasČas.Text
        Else
            AktivníÚloha(2) = tbDatumČas.Text
        End If

        ' Slot 3 always takes the date box, whichever trigger is chosen.
        AktivníÚloha(3) = tbDatumDatum.Text

        'specifika s jednotlivými přepínači
        AktivníÚloha(5) = tbUpř1.Text
        AktivníÚloha(6) = tbUpř2.Text
        AktivníÚloha(7) = tbUpř3.Text

        'kontroly plné

        If lblPopisAkce.Text = "Popis akce: " Then lblErrorLog.Text = lblErrorLog.Text & vbNewLine & "Není vybrána akce"

        'kontrola plánu
        If rbTime.Checked Then
            ' Only whether CDate throws matters here; the parsed value is never used.
            Try
                Dim Čas As Date
                Čas = CDate(tbČasČas.Text)
            Catch ex As Exception
                lblErrorLog.Text = lblErrorLog.Text & vbNewLine & "Čas je chybně zadán"
            End Try
        ElseIf rbDateAndTime.Checked Then
            Try
                Dim Datum As Date
                ' Each box is parsed alone, so a malformed date or time alone reaches the catch
                ' before the combined value is built.
                Datum = CDate(tbDatumČas.Text)
                Datum = CDate(tbDatumDatum.Text)
                ' The date and time are joined with a space and compared with Now. A past moment
                ' logs its own message, separate from a parse failure.
                If CDate(tbDatumDatum.Text & " " & tbDatumČas.Text) < Now Then
                    lblErrorLog.Text = lblErrorLog.Text & vbNewLine & "Zadaný datum a čas již byl"
                End If
            Catch ex As Exception
                lblErrorLog.Text = lblErrorLog.Text & vbNewLine & "Datum a čas jsou chybně zadány"
            End Try
        ElseIf rbCountDown.Checked Then

            ' Empty countdown boxes are set to 0 so the Int conversions below do not fail on an
            ' empty string.
            If tbCdHour.Text = "" Then tbCdHour.Text = 0
            If tbCdMin.Text = "" Then tbCdMin.Text = 0

            If tbCdSec.Text = "" Then tbCdSec.Text = 0
            ' If any box is not numeric, the catch below logs the message.
            Try

                Dim CountdownSeconds As Integer

                ' The total is formed from the three boxes. For 0 h, 90 min and 75 s this gives 75
                ' + 5400 = 5475 seconds.
                CountdownSeconds = Int(tbCdSec.Text) + Int(tbCdMin.Text) * 60 + Int(tbCdHour.Text) * 3600

                tbCdHour.Text = 0
                tbCdMin.Text = 0
                tbCdSec.Text = 0

                ' The boxes are rewritten in normalized form. Continuing the example:
                ' Int(5475/3600) = 1 hour, Int((5475-3600)/60) = 31 minutes, and 5475-3600-1860 =
                ' 15 seconds, so 1:31:15.
                tbCdHour.Text = Int(CountdownSeconds / 3600)
                tbCdMin.Text = Int((CountdownSeconds - Int(tbCdHour.Text) * 3600) / 60)
                tbCdSec.Text = CountdownSeconds - tbCdHour.Text * 3600 - tbCdMin.Text * 60

                ' Slot 4 keeps the countdown in seconds; totals under 5 are rejected.
                AktivníÚloha(4) = CountdownSeconds
                If CountdownSeconds < 5 Then lblErrorLog.Text = lblErrorLog.Text & vbNewLine & "Plán musí mít alespoň 5 sekund"
            Catch ex As Exception
                lblErrorLog.Text = lblErrorLog.Text & vbNewLine & "Odpočet je chybně zadán"
            End Try
        ElseIf rbCPU.Checked Then
            ' The CPU and RAM triggers are not validated. Their thresholds are copied to labels,
            ' which replace the text boxes once the plan runs.
            lblCpuP.Text = tbCpuProc.Text
            lblCpuS.Text = tbCpuSec.Text
        ElseIf rbRAM.Checked Then
            lblRamP.Text = tbRamProc.Text
            lblRamS.Text = tbRamSec.Text
        Else
            ' Reached only when no trigger option is checked.
            lblErrorLog.Text = lblErrorLog.Text & vbNewLine & "Vyberte podmínku pro provedení akce"
        End If

        'kontrola upřesnění 1
        If lblUpř1.Text = "Cesta k souboru" Or lblUpř1.Text = "Cesta k programu" Or lblUpř1.Text = "Soubor pro odeslání" Then
            ' For the three labels that name a file, the file must already exist. For any other
            ' detail, only an enabled empty box is an error.
            If My.Computer.FileSystem.FileExists(tbUpř1.Text) = False Then
                lblErrorLog.Text = lblErrorLog.Text & vbNewLine & "Soubor z upřesnění neexistuje"
            End If
        ElseIf tbUpř1.Enabled = True And tbUpř1.Text = "" Then
            lblErrorLog.Text = lblErrorLog.Text & vbNewLine & "Potřebné upřesnění je prázdné"
        End If

        'kontrola upřesnění 2
        If AktivníÚloha(0) = "Probudit" Then
            Try
                Dim WUtimer As Integer
                ' CInt throws on non-numeric text, which sends it to the catch. The text is then
                ' compared numerically so that zero and negative minute counts are rejected.
                WUtimer = CInt(tbUpř1.Text)
                If tbUpř1.Text = 0 Then
                    lblErrorLog.Text = lblErrorLog.Text & vbNewLine & "Nelze zadat probuzení za 0 minut"
                ElseIf tbUpř1.Text < 0 Then
                    lblErrorLog.Text = lblErrorLog.Text & vbNewLine & "Nelze zadat zápornou hodnotu"
                End If
            Catch ex As Exception
                lblErrorLog.Text = lblErrorLog.Text & vbNewLine & "Hodnota počtu minut je chybná"
            End Try

        ElseIf AktivníÚloha(0) = "Upload" Then
            ' On a failed check the upload branch shows the log and leaves the sub here, so the
            ' password prompt below is only reached when nothing has been logged so far.
            If Not (lblErrorLog.Text.Length < 8) Then
                lblErrorLog.Text = lblErrorLog.Text.Replace("Error:" & vbNewLine, "")
                KryptonGroup2.StateCommon.Border.Color1 = Color.Red
                lblErrorLog.Visible = True : KryptonLinkLabel5.Visible = True : KryptonLabel31.Visible = True
                Exit Sub
            Else
                ' The prompt appears only when the log is still empty; the result is stored in
                ' UploadHeslo.
                UploadHeslo = KryptonInputBox.Show("Zadejte heslo pro upload")
            End If

        ElseIf AktivníÚloha(0) = "Download" Then
            ' This rich text box is only a tool to write an empty file for the path test below; it
            ' is never shown.
            Dim SouborProtest As New ComponentFactory.Krypton.Toolkit.KryptonRichTextBox
            ' A new save path is tested by writing an empty plain-text file there and deleting it
            ' permanently; a file already at that path is left as it is. A path that cannot be
            ' written ends in the message.
            Try
                If Not My.Computer.FileSystem.FileExists(tbUpř2.Text) Then
                    SouborProtest.SaveFile(tbUpř2.Text, RichTextBoxStreamType.PlainText)
                    My.Computer.FileSystem.DeleteFile(tbUpř2.Text, Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
                End If
            Catch ex As Exception
                lblErrorLog.Text = lblErrorLog.Text & vbNewLine & "Cesta pro uložení souboru je neplatná"
            End Try
        ElseIf AktivníÚloha(0) = "Web" Then
            Dim Http As Boolean
            Try
                ' The address must start with www, WWW, htt or HTT; mixed cases such as "Www" are
                ' rejected. Text shorter than three characters makes Substring throw, which the
                ' catch treats as invalid.
                If tbUpř1.Text.Substring(0, 3) = "www" Then
                    Http = True
                ElseIf tbUpř1.Text.Substring(0, 3) = "WWW" Then
                    Http = True
                ElseIf tbUpř1.Text.Substring(0, 3) = "HTT" Then
                    Http = True
                ElseIf tbUpř1.Text.Substring(0, 3) = "htt" Then
                    Http = True
                Else
                    Http = False
                End If
            Catch ex As Exception
                Http = False
            End Try
            If Http = False Then
                lblErrorLog.Text = lblErrorLog.Text & vbNewLine & "Neplatná webová stránka"
            End If
        ElseIf AktivníÚloha(0) = "Program" Then
            ' An empty box and "0" are both accepted, with "0" turned into empty. Any other value
            ' must convert with CInt or an error is logged.
            If tbUpř3.Text = "0" Then
                tbUpř3.Text = ""
            ElseIf tbUpř3.Text.Length = 0 Then
            Else
                Try
                    Dim Wtimer As Integer
                    Wtimer = CInt(tbUpř3.Text)
                Catch ex As Exception
                    lblErrorLog.Text = lblErrorLog.Text & vbNewLine & "Odpočet ukončení programu je chybný"
                End Try
            End If
        End If

        ' Final gate. Removing "Error:" plus its newline leaves only the messages, one per line,
        ' next to a red group border.
        If Not (lblErrorLog.Text.Length < 8) Then
            lblErrorLog.Text = lblErrorLog.Text.Replace("Error:" & vbNewLine, "")
            KryptonGroup2.StateCommon.Border.Color1 = Color.Red
            lblErrorLog.Visible = True
            KryptonLinkLabel5.Visible = True
            KryptonLabel31.Visible = True
        Else
            ' Success path: the log is hidden and emptied, and the border colour is cleared.
            lblErrorLog.Visible = False
            lblErrorLog.Text = ""
            KryptonGroup2.StateCommon.Border.Color1 = Color.Empty
            KryptonLinkLabel5.Visible = False
            KryptonLabel31.Visible = False
            ProgressBar1.Enabled = True
            Try
                ' Any exception from the taskbar progress call is swallowed so it cannot stop the
                ' start.
                TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.Indeterminate)
            Catch ex As Exception

            End Try

            '----plán----
            timPlán.Enabled = True


            ' Start is disabled and Stop enabled, so the handler cannot run again until the plan
            ' is stopped.
            btnStop.Enabled = True
            btnStart.Enabled = False

            'resety ovládacích prvků

            If chbtnVypnout.Checked = False Then chbtnVypnout.Enabled = False
            ' Like the line before, an unchecked action toggle is disabled and a checked one stays
            ' enabled. This repeats for every action toggle below.
            If chbtnRestarovat.Checked = False Then chbtnRestarovat.Enabled = False
            If chbtnUspat.Checked = False Then chbtnUspat.Enabled = False
            If chbtnHibernovat.Checked = False Then chbtnHibernovat.Enabled = False
            If chbtnOdhlásit.Checked = False Then chbtnOdhlásit.Enabled = False

            If chbtnHudba.Checked = False Then chbtnHudba.Enabled = False
            If chbtnSpustit.Checked = False Then chbtnSpustit.Enabled = False
            If chbtnZpráva.Checked = False Then chbtnZpráva.Enabled = False

            If chbtnInternet.Checked = False Then chbtnInternet.Enabled = False
            If chbtnDownload.Checked = False Then chbtnDownload.Enabled = False
            If chbtnUpload.Checked = False Then chbtnUpload.Enabled = False

            If chbtnProbudit.Checked = False Then chbtnProbudit.Enabled = False

            If chbtnMonitorV.Checked = False Then chbtnMonitorV.Enabled = False
            If chbtnMonitorZ.Checked = False Then chbtnMonitorZ.Enabled = False

            If chbtnSpořič.Checked = False Then chbtnSpořič.Enabled = False

            ' The task panel, the saved-task list and the related buttons are locked while the
            ' plan runs.
            KryptonPanel1.Enabled = False
            cbUloženéÚlohy.Enabled = False
            KryptonTextBox1.Enabled = False
            KryptonButton7.Enabled = False
            KryptonButton5.Enabled = False


            ' The chosen trigger's own boxes become read-only, so their values stay readable,
            ' while the other triggers' options and boxes are disabled.
            If rbTime.Checked Then
                tbČasČas.ReadOnly = True
                rbDateAndTime.Enabled = False
                rbCountDown.Enabled = False
                tbDatumDatum.Enabled = False
                tbDatumČas.Enabled = False
                tbCdMin.Enabled = False
                tbCdSec.Enabled = False
                tbCdHour.Enabled = False
                tbCpuProc.Enabled = False
                tbCpuSec.Enabled = False
                rbCPU.Enabled = False
                rbRAM.Enabled = False
                tbRamProc.Enabled = False
                tbRamSec.Enabled = False

            ElseIf rbDateAndTime.Checked Then
                tbČasČas.Enabled = False
                rbCountDown.Enabled = False
                tbDatumDatum.ReadOnly = True
                tbDatumČas.ReadOnly = True
                tbCdMin.Enabled = False
                tbCdSec.Enabled = False
                tbCdHour.Enabled = False
                rbTime.Enabled = False
                tbCpuProc.Enabled = False
                tbCpuSec.Enabled = False
                rbCPU.Enabled = False
                rbRAM.Enabled = False
                tbRamProc.Enabled = False
                tbRamSec.Enabled = False

            ElseIf rbCountDown.Checked Then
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

            ElseIf rbCPU.Checked Then
                tbČasČas.Enabled = False
                rbCountDown.Enabled = False
                rbDateAndTime.Enabled = False
                tbDatumDatum.Enabled = False
                tbDatumČas.Enabled = False
                tbCdMin.Enabled = False
                tbCdSec.Enabled = False
                tbCdHour.Enabled = False
                rbTime.Enabled = False
                rbRAM.Enabled = False
                tbRamProc.Enabled = False
                tbRamSec.Enabled = False
                ' The CPU text boxes are swapped for the labels filled during validation.
                lblCpuP.Visible = True : lblCpuS.Visible = True
                tbCpuProc.Visible = False : tbCpuSec.Visible = False
                tbCpuSec.Minimum = 0

            ElseIf rbRAM.Checked Then
                tbČasČas.Enabled = False
                rbCountDown.Enabled = False
                rbDateAndTime.Enabled = False
                tbDatumDatum.Enabled = False
                tbDatumČas.Enabled = False
                tbCdMin.Enabled = False
                tbCdSec.Enabled = False
                tbCdHour.Enabled = False
                rbTime.Enabled = False
                ' As for CPU, the RAM text boxes are hidden behind the labels copied earlier.
                lblRamP.Visible = True : lblRamS.Visible = True
                tbRamProc.Visible = False : tbRamSec.Visible = False
                tbRamSec.Minimum = 0
            End If

            ' All twelve uu Start controls are disabled for the run.
            uu01Start.Enabled = False
            uu02Start.Enabled = False
            uu03Start.Enabled = False
            uu04Start.Enabled = False
            uu05Start.Enabled = False
            uu06Start.Enabled = False
            uu07Start.Enabled = False
            uu08Start.Enabled = False
            uu09Start.Enabled = False
            uu10Start.Enabled = False
            uu11Start.Enabled = False
            uu12Start.Enabled = False

            ' The detail boxes stay readable but cannot be edited, and the browse buttons are
            ' hidden.
            tbUpř1.ReadOnly = True
            tbUpř2.ReadOnly = True
            tbUpř3.ReadOnly = True
            btnOpen1.Visible = False
            btnSave2.Visible = False
            KryptonButton3.Enabled = False
            KryptonButton2.Enabled = False


            ' Tab pages 0 to 5 are locked only when page 0 or 1 is selected; with any other page
            ' selected, every page stays enabled.
            If XtraTabControl1.SelectedTabPageIndex = 0 Then
                XtraTabControl1.TabPages(1).PageEnabled = False
                XtraTabControl1.TabPages(2).PageEnabled = False
                XtraTabControl1.TabPages(3).PageEnabled = False
                XtraTabControl1.TabPages(4).PageEnabled = False
                XtraTabControl1.TabPages(5).PageEnabled = False
            ElseIf XtraTabControl1.SelectedTabPageIndex = 1 Then
                XtraTabControl1.TabPages(0).PageEnabled = False
                XtraTabControl1.TabPages(2).PageEnabled = False
                XtraTabControl1.TabPages(3).PageEnabled = False
                XtraTabControl1.TabPages(4).PageEnabled = False
                XtraTabControl1.TabPages(5).PageEnabled = False
            End If

        End If

    End Sub

End Class
