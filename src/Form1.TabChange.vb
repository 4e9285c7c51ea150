' Resets each tab page's controls whenever the user switches tabs, and provides two helpers that
' send window system commands for monitor power and the desktop window. Selecting a page runs only
' that page's branch: the update page disables its inputs and starts a background search, the task
' page clears every field and reloads saved tasks, and the overview page refreshes twelve
' saved-task slots. The overview relies on a fixed order: slots are reset to "-",
' NáhledUloženýchÚloh fills them, then NáhledUloženýchFin turns any slot still holding "-" into a
' disabled placeholder.
Imports System.ComponentModel
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
    Friend WithEvents KryptonBorderEdge3 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge2 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents panHudba As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonCheckButton1 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonButton9 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel40 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton10 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton11 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents timPlayer As System.Windows.Forms.Timer
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents lblPlayerName As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblPlayerTime As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents timNeaktivováno As System.Windows.Forms.Timer
    Friend WithEvents KryptonBorderEdge4 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge


    Private Const WM_SYSCOMMAND As UInteger = &H112
    Private Const SC_MONITORPOWER As UInteger = &HF170

    ''' <summary>
    ''' Ten million equals the number of 100-nanosecond ticks in one second, the unit used by .NET
    ''' DateTime and TimeSpan ticks.
    ''' </summary>
    Private Shared SECONDS As Long = 10000000L

    Public Event OnTimerCompleted As TimerCompleteDelegate

    'automatické vypínní monitoru
    Public Sub SetMonitorState(ByVal state As MonitorState)
        ' Passes the given state as the lParam of a monitor-power system command, sent with a
        ' window handle of -1.
        SendMessage(-1, WM_SYSCOMMAND, SC_MONITORPOWER, state)
    End Sub

    'Spustění spořiče
    Private Shared Sub StartScreenSaver()
        Dim hwnd As Integer
        hwnd = GetDesktopWindow()
        ' Sends a system command to the desktop window handle with an lParam of 0.
        SendMessage(hwnd, WM_SYSCOMMAND, 61760, 0)
    End Sub

    Private Sub XtraTabControl1_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        ' Runs on every tab change, so timOProgramu stops and any busy cursor is cleared whatever
        ' page is chosen.
        timOProgramu.Enabled = False
        Cursor = Cursors.Default
        If XtraTabControl1.SelectedTabPageIndex = 5 Then
            lblAktualizovat.Text = "Probíhá hledání nové verze"
            btnAktualizovat.Visible = False
            btnAktOnline.Visible = True
            btnAktOnline.Enabled = False
            KryptonButton6.Enabled = False
            btnUložitKlíč.Enabled = False
            tbActOverMail.Enabled = False
            tbActOverKlic.Enabled = False
            panStavProgramu.Visible = False
            ' btnUložitKlíč was disabled a few lines above, so this branch runs on every visit to
            ' page 5 and always swaps both image lists to the loading image.
            If btnUložitKlíč.Enabled = False Then

                SlideAktual_img.Images.Clear()
                SlideAktual_img.Images.Add(My.Resources.Gen_load_2)
                SlideAktiv_img.Images.Clear()
                SlideAktiv_img.Images.Add(My.Resources.Gen_load_2)
            End If
            ' RunWorkerAsync throws if the worker is still busy, so leaving and re-entering page 5
            ' during a search lands in the empty Catch and the running search simply continues.
            Try
                bgwAktualizace.RunWorkerAsync()
            Catch ex As Exception

            End Try
        ElseIf XtraTabControl1.SelectedTabPageIndex = 4 Then
            WebBrowser2.Url = New Uri("http://help.example/onlinehelp/gto70.html")
        ElseIf XtraTabControl1.SelectedTabPageIndex = 3 Then
            ' Reloads the saved opacity each time page 3 is shown, with 100 passed as the
            ' fallback, so unsaved slider changes are discarded.
            tbPrůhlednost.Value = ini.ReadInteger("General", "Opac", 100)
        ElseIf XtraTabControl1.SelectedTabPageIndex = 1 Then
            ' AllowUncheck is lifted only for these two lines so chbtnVypnout can be pushed
            ' through checked and then left unchecked; restoring it keeps the check set from being
            ' cleared by the user.
            KryptonCheckSet1.AllowUncheck = True
            chbtnVypnout.Checked = True
            chbtnVypnout.Checked = False
            KryptonCheckSet1.AllowUncheck = False
            ' Setting True then False leaves rbTime unchecked no matter which state it started in.
            rbTime.Checked = True
            rbTime.Checked = False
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
            cbUloženéÚlohy.Text = ""
            KryptonTextBox1.Text = ""
            lblUpř1.Text = "Upřesnění"
            lblUpř2.Text = "Upřesnění"
            lblUpř3.Text = "Upřesnění"
            tbUpř1.Text = ""
            tbUpř2.Text = ""
            tbUpř3.Text = ""


            ' The open and save buttons start disabled on each visit, and LoadSavedTask is called
            ' only after every field has been cleared.
            btnOpen1.Enabled = False
            btnSave2.Enabled = False
            LoadSavedTask()

        ElseIf XtraTabControl1.SelectedTabPageIndex = 0 Then


            ' "-" is the empty-slot marker that NáhledUloženýchFin tests, so every slot must be
            ' reset here before NáhledUloženýchÚloh runs.
            uu01Start.Text = "-"
            uu02Start.Text = "-"
            uu03Start.Text = "-"
            uu04Start.Text = "-"
            uu05Start.Text = "-"
            uu06Start.Text = "-"
            uu07Start.Text = "-"
            uu08Start.Text = "-"
            uu09Start.Text = "-"
            uu10Start.Text = "-"
            uu11Start.Text = "-"
            uu12Start.Text = "-"

            imgLoad01.Image = My.Resources.A_Clear
            imgLoad02.Image = My.Resources.P_Clear
            lblUUAkce.Text = "Akce"
            lblUUPodmínka.Text = "Podmínka"
            KryptonLinkLabel2.Enabled = False
            KryptonLinkLabel3.Enabled = False
            KryptonLinkLabel4.Enabled = False
            KryptonLabel31.Visible = False
            KryptonLinkLabel5.Visible = False
            ' NáhledUloženýchFin must follow the fill, otherwise all twelve slots would still read
            ' "-" and would all become placeholders.
            NáhledUloženýchÚloh()
            NáhledUloženýchFin()
            ' KryptonButton8 is disabled at the end, after both slot routines have run.
            KryptonButton8.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Finishes the twelve overview slots by the same rule for each: a start label still reading
    ''' "-" becomes the disabled text "Žádná další úloha" with both images hidden, while any other
    ''' text leaves the label enabled and its images shown. The placeholder text no longer equals
    ''' "-", so calling this twice without the tab handler's reset would enable empty slots.
    ''' </summary>
    Sub NáhledUloženýchFin()
        ' Example: if only two tasks were filled in, uu01 and uu02 keep their text and images, and
        ' uu03 through uu12 become disabled placeholders.
        If uu01Start.Text = "-" Then
            uu01Start.Text = "Žádná další úloha"
            uu01Start.Enabled = False
            uu01img1.Visible = False
            uu01img2.Visible = False
        Else
            ' The Else branch explicitly re-enables the slot because an earlier visit may have
            ' left it disabled.
            uu01Start.Enabled = True
            uu01img1.Visible = True
            uu01img2.Visible = True

        End If
        If uu02Start.Text = "-" Then
            uu02Start.Text = "Žádná další úloha"
            uu02Start.Enabled = False
            uu02img1.Visible = False
            uu02img2.Visible = False
        Else
            uu02Start.Enabled = True
            uu02img1.Visible = True
            uu02img2.Visible = True

        End If
        '--
        If uu03Start.Text = "-" Then
            uu03Start.Text = "Žádná další úloha"
            uu03Start.Enabled = False
            uu03img1.Visible = False
            uu03img2.Visible = False
        Else
            uu03Start.Enabled = True
            uu03img1.Visible = True
            uu03img2.Visible = True

        End If
        If uu04Start.Text = "-" Then
            uu04Start.Text = "Žádná další úloha"
            uu04Start.Enabled = False
            uu04img1.Visible = False
            uu04img2.Visible = False
        Else
            uu04Start.Enabled = True
            uu04img1.Visible = True
            uu04img2.Visible = True

        End If
        '--
        If uu05Start.Text = "-" Then
            uu05Start.Text = "Žádná další úloha"
            uu05Start.Enabled = False
            uu05img1.Visible = False
            uu05img2.Visible = False
        Else
            uu05Start.Enabled = True
            uu05img1.Visible = True
            uu05img2.Visible = True

        End If
        If uu06Start.Text = "-" Then
            uu06Start.Text = "Žádná další úloha"
            uu06Start.Enabled = False
            uu06img1.Visible = False
            uu06img2.Visible = False
        Else
            uu06Start.Enabled = True
            uu06img1.Visible = True
            uu06img2.Visible = True

        End If
        '--
        If uu07Start.Text = "-" Then
            uu07Start.Text = "Žádná další úloha"
            uu07Start.Enabled = False
            uu07img1.Visible = False
            uu07img2.Visible = False
        Else
            uu07Start.Enabled = True
            uu07img1.Visible = True
            uu07img2.Visible = True

        End If
        If uu08Start.Text = "-" Then
            uu08Start.Text = "Žádná další úloha"
            uu08Start.Enabled = False
            uu08img1.Visible = False
            uu08img2.Visible = False
        Else
            uu08Start.Enabled = True
            uu08img1.Visible = True
            uu08img2.Visible = True

        End If
        '--
        If uu09Start.Text = "-" Then
            uu09Start.Text = "Žádná další úloha"
            uu09Start.Enabled = False
            uu09img1.Visible = False
            uu09img2.Visible = False
        Else
            uu09Start.Enabled = True
            uu09img1.Visible = True
            uu09img2.Visible = True

        End If
        If uu10Start.Text = "-" Then
            uu10Start.Text = "Žádná další úloha"
            uu10Start.Enabled = False
            uu10img1.Visible = False
            uu10img2.Visible = False
        Else
            uu10Start.Enabled = True
            uu10img1.Visible = True
            uu10img2.Visible = True

        End If
        '--
        If uu11Start.Text = "-" Then
            uu11Start.Text = "Žádná další úloha"
            uu11Start.Enabled = False
            uu11img1.Visible = False
            uu11img2.Visible = False
        Else
            uu11Start.Enabled = True
            uu11img1.Visible = True
            uu11img2.Visible = True

        End If
        ' uu12 is the last slot handled, so a thirteenth saved task would have no slot here.
        If uu12Start.Text = "-" Then
            uu12Start.Text = "Žádná další úloha"
            uu12Start.Enabled = False
            uu12img1.Visible = False
            uu12img2.Visible = False
        Else
            uu12Start.Enabled = True
            uu12img1.Visible = True
            uu12img2.Visible = True

        End If
    End Sub
End Class
