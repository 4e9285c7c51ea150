' Handles the main form's settings and the choice of a scheduled action. Checkbox changes are
' applied at once and written to the ini file under General, and the window's position and size
' are saved on close. A jump list is built from fixed tasks plus an optional favourite-note link
' stored in the ini. The Shown handler checks that the program folder can be written to,
' restarting elevated if it cannot. Each action button writes an action code into AktivníÚloha(0)
' and relabels the three detail fields, and each condition radio button writes a code into
' AktivníÚloha(1). When aktivováno is 0, every action except the five basic power and session ones
' falls back to shutdown.
Imports System.IO
Imports System.Media
Imports System.Reflection
Imports System.Windows.Forms.DataFormats
Imports Gold_TimeOff.workIni
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports System.Threading


Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm



    '—————————[Základní nastavení Formu]


    Private Sub chbOnTask_CheckedChanged(sender As Object, e As EventArgs) Handles chbOnTask.CheckedChanged
        ' Applies the taskbar visibility immediately and persists it, so the next start can
        ' restore the same choice from General/OnTask.
        Me.ShowInTaskbar = chbOnTask.Checked
        ini.Write("General", "OnTask", chbOnTask.Checked)
    End Sub


    Private Sub chbGrEff_CheckedChanged(sender As Object, e As EventArgs) Handles chbGrEff.CheckedChanged
        ' Only the setGraphicsEffects field changes here; the link label's message tells the user
        ' the effect shows at the next start.
        setGraphicsEffects = chbGrEff.Checked
        ini.Write("General", "GrEff", chbGrEff.Checked)
    End Sub


#Region "Ohledání velikosti před ukončením programu"


    ''' <summary>
    ''' Position and size are stored only for an ordinary floating window, so a maximized, minimized
    ''' or snapped layout is not restored as the normal size next time.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' A window exactly as large as the screen's working area counts as maximized and is not
        ' saved. Both sides of And are evaluated.
        If Me.Size.Width = My.Computer.Screen.WorkingArea.Width And
            Me.Size.Height = My.Computer.Screen.WorkingArea.Height Then Exit Sub
        If Me.WindowState = FormWindowState.Maximized Then Exit Sub
        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        ' Skips a window half the working area wide, as a side-snapped window is. The division
        ' yields a Double, so with a 1920 wide area a width of 960 is skipped. With an odd width
        ' such as 1365, 682.5 can never match.
        If Me.Size.Width = My.Computer.Screen.WorkingArea.Width / 2 Then Exit Sub
        ini.Write("General", "LocX", Me.Location.X)
        ini.Write("General", "LocY", Me.Location.Y)
        ini.Write("General", "SizX", Me.Size.Width)
        ini.Write("General", "SizY", Me.Size.Height)
    End Sub

#End Region

    Private Sub KryptonLinkLabel1_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel1.LinkClicked
        ComponentFactory.Krypton.Toolkit.KryptonMessageBox.Show("V případě problémů s výkonem doporučeno vypnout." & vbCrLf & "Tato změna se projeví při příštím startu programu.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub


    ''' <summary>
    ''' Holds the jump list from the last successful zápsiJumplistu call. It stays Nothing until
    ''' that call reaches CreateJumpList.
    ''' </summary>
    Public MYjumplist As JumpList


    ''' <summary>
    ''' Any exception while building the list is caught and ignored, so the form runs on without a
    ''' jump list.
    ''' </summary>
    Public Sub zápsiJumplistu()
        Try
            MYjumplist = JumpList.CreateJumpList()
            ' Removes user tasks left from an earlier run, so only the entries added below remain.
            MYjumplist.ClearAllUserTasks()


            Dim ukoly As New JumpListCustomCategory("Úkoly")
            Dim poznamky As New JumpListCustomCategory("Nejoblíbenější poznámka")
            ' The favourite-note category is added only when a name is stored and the stored path
            ' names an existing file. If either check fails, the category is omitted and the other
            ' categories are still built.
            If Not ini.ReadString("JumpList", "Item1Name", "") = "" And
                My.Computer.FileSystem.FileExists(ini.ReadString("JumpList", "Item1Path", "")) = True Then
                Dim PuvodniSoubor As New JumpListLink(Assembly.GetExecutingAssembly().Location, Me.Text)
                PuvodniSoubor.Title = ini.ReadString("JumpList", "Item1Name", "")
                ' The path is wrapped in double quotes so that a path containing spaces reaches
                ' the executable as one argument.
                PuvodniSoubor.Arguments = """" & ini.ReadString("JumpList", "Item1Path", "") & """"
                poznamky.AddJumpListItems(PuvodniSoubor)
                MYjumplist.AddCustomCategories(poznamky)
            End If


            ' Each task in Úkoly launches this same executable. Only the Arguments value (actme,
            ' backup, manager) tells the new instance which task was chosen.
            Dim Item1 As New JumpListLink(Assembly.GetExecutingAssembly().Location, Me.Text)
            Item1.Title = "Aktivovat program"
            Item1.Arguments = "actme"
            ukoly.AddJumpListItems(Item1)


            Dim Item2 As New JumpListLink(Assembly.GetExecutingAssembly().Location, Me.Text)
            Item2.Title = "Zálohování poznámek"
            Item2.Arguments = "backup"
            ukoly.AddJumpListItems(Item2)


            Dim Item3 As New JumpListLink(Assembly.GetExecutingAssembly().Location, Me.Text)
            Item3.Title = "Manažer poznámek"
            Item3.Arguments = "manager"
            ukoly.AddJumpListItems(Item3)


            MYjumplist.AddCustomCategories(ukoly)


            Dim online As New JumpListCustomCategory("Online")
            online.AddJumpListItems(New JumpListLink("http:\\program-web.example", "Navštívit web programu"))
            MYjumplist.AddCustomCategories(online)


            ' The categories added above appear in the taskbar only after Refresh.
            MYjumplist.Refresh()
        Catch ex As Exception


        End Try
    End Sub


#Region "Stav programu"


    Private Sub KryptonButton2_Click(sender As Object, e As EventArgs) Handles KryptonButton2.Click
        ' When not activated, the status panel is shown and its timer started before the blocking
        ' message box. Otherwise the button just minimizes the window.
        If aktivováno = 0 Then
            panStavProgramu.Visible = True
            timStavProgramu.Enabled = True
            ComponentFactory.Krypton.Toolkit.KryptonMessageBox.Show("Tato volba je v neaktivované verzi zablokována", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Me.WindowState = FormWindowState.Minimized
        End If
    End Sub



    Private Sub panStavProgramu_VisibleChanged(sender As Object, e As EventArgs) Handles panStavProgramu.VisibleChanged
        ' While vyvoláníNeaktivace is True, hiding the panel leaves both slide controls where they
        ' are.
        If vyvoláníNeaktivace = True Then Exit Sub
        If panStavProgramu.Visible = False Then
            ' On hiding, the activation and update slides each step back one page.
            SlideAktivace.SlidePrev()
            SlideAktualizace.SlidePrev()
        End If
    End Sub


    Private Sub ButtonSpecAny4_Click(sender As Object, e As EventArgs) Handles ButtonSpecAny4.Click
        ' Opens WebBrowser2's current address through the shell. This fails if the browser has no
        ' Url yet.
        Process.Start(WebBrowser2.Url.ToString)
    End Sub


    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' Write probe: it creates and deletes a folder named after the current month number
            ' (for example "3" in March) in the program directory. Any failure is taken to mean
            ' too few rights.
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & Now.Month)
            My.Computer.FileSystem.DeleteDirectory(My.Application.Info.DirectoryPath & "\" & Now.Month, FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception
            ComponentFactory.Krypton.Toolkit.KryptonMessageBox.Show("Program musí být restartován z důvodu omezení práv programu", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' UseShellExecute must be True for the runas verb to request elevation.
            Dim info = New ProcessStartInfo With {
                .UseShellExecute = True,
                .WorkingDirectory = Environment.CurrentDirectory,
                .FileName = Application.ExecutablePath,
                .Verb = "runas"
            }
            ' If the elevated start fails, for example because the prompt is refused, the error is
            ' swallowed. The current instance still exits.
            Try
                Process.Start(info)
            Catch
            End Try
            ' Application.Exit does not stop this method, so the statements after this Try block
            ' still run.
            Application.Exit()
        End Try
        Try
            ' A WebBrowser that is never placed on a form is navigated to a fixed page. Any
            ' exception is ignored.
            Dim Jednorázovýbrowser As New WebBrowser
            Jednorázovýbrowser.Navigate("http://program-web.example/appRun/GTO 70.html")
        Catch ex As Exception

        End Try

        ' Runs both handlers once with Nothing arguments so their start-up effects apply. They
        ' must therefore not use sender or e.
        tbCpuProc_ValueChanged(Nothing, Nothing)
        tbRamProc_ValueChanged(Nothing, Nothing)
    End Sub


    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged

    End Sub


    ''' <summary>
    ''' Shutdown, restart, sleep, hibernate and logoff need no details. All three labels become
    ''' generic and both browse buttons are disabled, with no activation check.
    ''' </summary>
    Private Sub chbtnVypnout_Click(sender As Object, e As EventArgs) Handles chbtnVypnout.Click
        lblPopisAkce.Text = "Popis akce: vypne počítač"
        lblUpř1.Text = "Upřesnění"
        lblUpř2.Text = "Upřesnění"
        lblUpř3.Text = "Upřesnění"
        ' The stored strings are the codes the scheduled action is matched on, so changing their
        ' spelling changes which action runs.
        AktivníÚloha(0) = "Vypnout"
        btnOpen1.Enabled = False
        btnSave2.Enabled = False
    End Sub


    Private Sub chbtnRestarovat_Click(sender As Object, e As EventArgs) Handles chbtnRestarovat.Click
        lblPopisAkce.Text = "Popis akce: restartuje počítač"
        lblUpř1.Text = "Upřesnění"
        lblUpř2.Text = "Upřesnění"
        lblUpř3.Text = "Upřesnění"
        AktivníÚloha(0) = "Restart"
        btnOpen1.Enabled = False
        btnSave2.Enabled = False
    End Sub


    Private Sub chbtnUspat_Click(sender As Object, e As EventArgs) Handles chbtnUspat.Click
        lblPopisAkce.Text = "Popis akce: převede počítač do režimu spánku"
        lblUpř1.Text = "Upřesnění"
        lblUpř2.Text = "Upřesnění"
        lblUpř3.Text = "Upřesnění"
        AktivníÚloha(0) = "Spánek"
        btnOpen1.Enabled = False
        btnSave2.Enabled = False
    End Sub


    Private Sub chbtnHibernovat_Click(sender As Object, e As EventArgs) Handles chbtnHibernovat.Click
        lblPopisAkce.Text = "Popis akce: převede počítač do režimu hlubokého spánku- hibernace"
        lblUpř1.Text = "Upřesnění"
        lblUpř2.Text = "Upřesnění"
        lblUpř3.Text = "Upřesnění"
        AktivníÚloha(0) = "Hibernace"
        btnOpen1.Enabled = False
        btnSave2.Enabled = False
    End Sub


    Private Sub chbtnOdhlásit_Click(sender As Object, e As EventArgs) Handles chbtnOdhlásit.Click
        lblPopisAkce.Text = "Popis akce: odhlásí přihlášeného uživatele"
        lblUpř1.Text = "Upřesnění"
        lblUpř2.Text = "Upřesnění"
        lblUpř3.Text = "Upřesnění"
        AktivníÚloha(0) = "Odhlásit"
        btnOpen1.Enabled = False
        btnSave2.Enabled = False
    End Sub


    Private Sub chbtnHudba_Click(sender As Object, e As EventArgs) Handles chbtnHudba.Click
        ' Without activation the choice is reverted to shutdown. Both the check state and its
        ' click handler are set, so labels and AktivníÚloha(0) agree, and then the activation
        ' status is shown.
        If aktivováno = 0 Then
            chbtnVypnout.Checked = True
            chbtnVypnout_Click(Nothing, Nothing)
            NeaktivovánoZobrazitStav()
        Else
            lblPopisAkce.Text = "Popis akce: přehraje hudební soubor mp3 nebo wma"
            lblUpř1.Text = "Cesta k souboru"
            lblUpř2.Text = "Upřesnění"
            lblUpř3.Text = "Upřesnění"
            AktivníÚloha(0) = "Hudba"
            btnOpen1.Enabled = True
            btnSave2.Enabled = False
            ' The open dialog's filter is set per action, since btnOpen1 reuses the same
            ' OpenFileDialog1 for music, programs and uploads.
            OpenFileDialog1.Filter = "Hudební soubor (*.mp3)|*.mp3|Hudební soubor (*.m4a)|*.m4a|Hudební soubor (*.wma)|*.wma"
        End If
    End Sub


    Private Sub chbtnSpustit_Click(sender As Object, e As EventArgs) Handles chbtnSpustit.Click
        If aktivováno = 0 Then
            chbtnVypnout.Checked = True
            chbtnVypnout_Click(Nothing, Nothing)
            NeaktivovánoZobrazitStav()
        Else
            lblPopisAkce.Text = "Popis akce: spustí zvolený program (volitelně ho za zadaný počet minut ukončí)"
            lblUpř1.Text = "Cesta k programu"
            lblUpř2.Text = "Argument"
            ' The program action uses all three detail fields: path, argument, and minutes after
            ' which to close it.
            lblUpř3.Text = "Za X minut uzavřít"
            AktivníÚloha(0) = "Program"
            btnOpen1.Enabled = True
            btnSave2.Enabled = False
            OpenFileDialog1.Filter = "Všechny soubory (*.*)|*.*"
        End If
    End Sub


    Private Sub chbtnZpráva_Click(sender As Object, e As EventArgs) Handles chbtnZpráva.Click
        If aktivováno = 0 Then
            chbtnVypnout.Checked = True
            chbtnVypnout_Click(Nothing, Nothing)
            NeaktivovánoZobrazitStav()
        Else
            lblPopisAkce.Text = "Popis akce: zobrazí zprávu"
            lblUpř1.Text = "Text zprávy"
            lblUpř2.Text = "Upřesnění"
            lblUpř3.Text = "Upřesnění"
            AktivníÚloha(0) = "Msgbox"
            btnOpen1.Enabled = False
            btnSave2.Enabled = False
        End If
    End Sub


    Private Sub chbtnInternet_Click(sender As Object, e As EventArgs) Handles chbtnInternet.Click
        If aktivováno = 0 Then
            chbtnVypnout.Checked = True
            chbtnVypnout_Click(Nothing, Nothing)
            NeaktivovánoZobrazitStav()
        Else
            lblPopisAkce.Text = "Popis akce: otevře zvolenou webovou stránku"
            lblUpř1.Text = "Adresa stránky"
            lblUpř2.Text = "Upřesnění"
            lblUpř3.Text = "Upřesnění"
            AktivníÚloha(0) = "Web"
            btnOpen1.Enabled = False
            btnSave2.Enabled = False
        End If
    End Sub


    Private Sub chbtnDownload_Click(sender As Object, e As EventArgs) Handles chbtnDownload.Click
        If aktivováno = 0 Then
            chbtnVypnout.Checked = True
            chbtnVypnout_Click(Nothing, Nothing)
            NeaktivovánoZobrazitStav()
        Else
            lblPopisAkce.Text = "Popis akce: stáhne soubor z internetu"
            lblUpř1.Text = "Adresa souboru"
            lblUpř2.Text = "Cesta pro uložení"
            lblUpř3.Text = "Upřesnění"
            AktivníÚloha(0) = "Download"
            btnOpen1.Enabled = False
            ' Download is the only action that enables the save button, because its second field
            ' is a local target path.
            btnSave2.Enabled = True
            SaveFileDialog1.Filter = "Všechny soubory (*.*)|*.*"
        End If
    End Sub


    Private Sub chbtnUpload_Click(sender As Object, e As EventArgs) Handles chbtnUpload.Click
        If aktivováno = 0 Then
            chbtnVypnout.Checked = True
            chbtnVypnout_Click(Nothing, Nothing)
            NeaktivovánoZobrazitStav()
        Else
            lblPopisAkce.Text = "Popis akce: odešle soubor do zadané FTP složky (potřeba se přihlásit)"
            lblUpř1.Text = "Soubor pro odeslání"
            lblUpř2.Text = "Adresa pro uložení"
            lblUpř3.Text = "Přihlašovací jméno"
            AktivníÚloha(0) = "Upload"
            ' Upload picks its local file through the open dialog into the first field. The FTP
            ' address and user name are typed in.
            btnOpen1.Enabled = True
            btnSave2.Enabled = False
            OpenFileDialog1.Filter = "Všechny soubory (*.*)|*.*"
        End If
    End Sub


    Private Sub chbtnMonitorV_Click(sender As Object, e As EventArgs) Handles chbtnMonitorV.Click
        If aktivováno = 0 Then
            chbtnVypnout.Checked = True
            chbtnVypnout_Click(Nothing, Nothing)
            NeaktivovánoZobrazitStav()
        Else
            lblPopisAkce.Text = "Popis akce: Vypne monitor (do pohotovostního režimu)"
            lblUpř1.Text = "Upřesnění"
            lblUpř2.Text = "Upřesnění"
            lblUpř3.Text = "Upřesnění"
            AktivníÚloha(0) = "MonitorV"
            btnOpen1.Enabled = False
            btnSave2.Enabled = False
        End If
    End Sub


    Private Sub chbtnMonitorZ_Click(sender As Object, e As EventArgs) Handles chbtnMonitorZ.Click
        If aktivováno = 0 Then
            chbtnVypnout.Checked = True
            chbtnVypnout_Click(Nothing, Nothing)
            NeaktivovánoZobrazitStav()
        Else
            lblPopisAkce.Text = "Popis akce: Spustí monitor (z pohotovostního režimu)"
            lblUpř1.Text = "Upřesnění"
            lblUpř2.Text = "Upřesnění"
            lblUpř3.Text = "Upřesnění"
            AktivníÚloha(0) = "MonitorZ"
            btnOpen1.Enabled = False
            btnSave2.Enabled = False
        End If
    End Sub


    Private Sub chbtnProbudit_Click(sender As Object, e As EventArgs) Handles chbtnProbudit.Click
        If aktivováno = 0 Then
            chbtnVypnout.Checked = True
            chbtnVypnout_Click(Nothing, Nothing)
            NeaktivovánoZobrazitStav()
        Else
            ' The wake action uses only the first field, the number of minutes before waking.
            lblPopisAkce.Text = "Popis akce: Uspí počítač dle podmínky a poté ho probudí za zadaný počet minut. ""Tato akce je pouze experimentální!"""
            lblUpř1.Text = "Probudit za X minut"
            lblUpř2.Text = "Upřesnění"
            lblUpř3.Text = "Upřesnění"
            AktivníÚloha(0) = "Probudit"
            btnOpen1.Enabled = False
            btnSave2.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' The Text of btnOpen1 decides which dialog is used and which text box receives the path. The
    ''' dialog result is not checked, so after Cancel the box receives whatever FileName the dialog
    ''' already holds.
    ''' </summary>
    Private Sub btnOpen1_Click(sender As Object, e As EventArgs)
        If btnOpen1.Text = "Otevřít" Then
            OpenFileDialog1.ShowDialog()
            tbUpř1.Text = OpenFileDialog1.FileName
        Else
            SaveFileDialog1.ShowDialog()
            tbUpř2.Text = SaveFileDialog1.FileName
        End If
    End Sub


    ''' <summary>
    ''' Fills the second field with the save path. As above, Cancel is not distinguished.
    ''' </summary>
    Private Sub btnSave2_Click(sender As Object, e As EventArgs) Handles btnSave2.Click
        SaveFileDialog1.ShowDialog()
        tbUpř2.Text = SaveFileDialog1.FileName
    End Sub


    Private Sub rbTime_CheckedChanged(sender As Object, e As EventArgs) Handles rbTime.CheckedChanged
        ' Checked is not tested, so this also runs when the button is unchecked. The code written
        ' into AktivníÚloha(1) comes from whichever of these handlers runs last.
        AktivníÚloha(1) = "Čas"
    End Sub


    Private Sub rbDateAndTime_CheckedChanged(sender As Object, e As EventArgs) Handles rbDateAndTime.CheckedChanged
        AktivníÚloha(1) = "Datum a čas"
    End Sub


    Private Sub rbCountDown_CheckedChanged(sender As Object, e As EventArgs) Handles rbCountDown.CheckedChanged
        AktivníÚloha(1) = "Odpočet"
    End Sub


    Private Sub rbCPU_CheckedChanged(sender As Object, e As EventArgs) Handles rbCPU.CheckedChanged
        AktivníÚloha(1) = "CPU"
    End Sub


#End Region

End Class
