Imports Microsoft.WindowsAPICodePack.Shell
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports System.Windows.Forms
Imports System.Net.WebRequestMethods
Imports System.ComponentModel

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Sub KontrolaAktualizace()
        Try
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn.txt") Then My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.txt") 'Pokud soubor existuje, odstraní ho
            My.Computer.Network.DownloadFile("http://vendor.example/aktual/vergto.txt", My.Application.Info.DirectoryPath & "\dwn", Nothing, Nothing, False, 99999, True)
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn") Then My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\dwn", "dwn.txt") 'Pokud se soubor stáhl, přemenuje ho
            Try
                FileOpen(1, My.Application.Info.DirectoryPath & "\dwn.txt", OpenMode.Input)
                netverze = LineInput(1)
                FileClose(1)
            Catch ex As Exception
                FileClose(1)
                netverze = "0.01"
            End Try
        Catch ex As Exception
            netverze = "0.01" 'Pokud se stane problém, nastaví se netverzi na 0.01
            Try
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.txt") 'A pokusí se smazat soubor dwn.txt
            Catch ex2 As Exception
                'Do nothing
            End Try
        End Try
    End Sub

    Sub KontrolaAktivace()
        Dim inikey As String = ini.ReadString("Activate", "Key", "0100-1000-0000-1111")
        Try
            inikey = inikey.Replace("-", "")
            inikey = Int(inikey.Remove(0, 2)) / Int(inikey.Substring(0, 2))
            If inikey.Length = 11 Then inikey = "0" & inikey
            If inikey.Length = 10 Then inikey = "00" & inikey
            If inikey.Length = 9 Then inikey = "000" & inikey
            inikey = inikey.Substring(8, 4)
            If inikey = oznaceniprogramu Or inikey = "9999" Then aktivováno = 1 Else aktivováno = 0
        Catch ex As Exception
            aktivováno = 0
        End Try
    End Sub

    Private Sub bgwAktualizace_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwAktualizace.DoWork
        KontrolaAktivace()
        KontrolaAktualizace()
    End Sub

    Sub FinKontrolaAktivace()
        If aktivováno = 1 Then
            SlideAktivace.Images.Add(My.Resources.Gen_ok_2)
            SlideAktiv_img.Images.Add(My.Resources.Gen_ok_2)
        Else
            SlideAktivace.Images.Add(My.Resources.Gen_ko_2)
            SlideAktiv_img.Images.Add(My.Resources.Gen_ko_2)
        End If
        timStavProgramu.Enabled = True
        Dim FACT As Boolean = False
        If Aktualizovat = 1 Then FACT = True
        If aktivováno = 0 Then FACT = True : KryptonButton6.Enabled = True : tbActOverMail.Enabled = True : tbActOverKlic.Enabled = True
        If FACT = True Then btnVyřešit.Enabled = True : If Not XtraTabControl1.SelectedTabPageIndex = 5 Then panStavProgramu.Visible = True
    End Sub

    Private Sub bgwAktualizace_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwAktualizace.RunWorkerCompleted
        If netverze.Length > 10 Then
            netverze = "0.01"
            btnAktualizovat.Text = "Kontrolu nelze dokončit"
        ElseIf netverze = "0.01" Then
            btnAktualizovat.Text = "Kontrolu nelze dokončit"
        ElseIf Val(netverze) > Val(pcverze) Then
            Aktualizovat = 1
            SlideAktualizace.Images.Add(My.Resources.Gen_ko_2)
            SlideAktual_img.Images.Add(My.Resources.Gen_ko_2)
            btnAktualizovat.Text = "Novější verze uvolněna"
        ElseIf Val(netverze) <= Val(pcverze) Then
            Aktualizovat = 0
            SlideAktualizace.Images.Add(My.Resources.Gen_ok_2)
            SlideAktual_img.Images.Add(My.Resources.Gen_ok_2)
            btnAktualizovat.Text = "Program je aktuální"
        End If
        FinKontrolaAktivace()
    End Sub

    Private Sub timAktualizace_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timAktualizace.Tick
        Try
            timAktualizace.Enabled = False
            bgwAktualizace.RunWorkerAsync()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub timStavProgramu_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timStavProgramu.Tick
        timStavProgramu.Enabled = False
        SlideAktualizace.SlideNext()
        SlideAktiv_img.SlideNext()
        SlideAktivace.SlideNext()
        SlideAktual_img.SlideNext()
        If aktivováno = 0 Then btnAktOnline.Enabled = True : btnUložitKlíč.Enabled = True
        If SlideAktiv_img.Images.Count = 3 Then SlideAktiv_img.Images.RemoveAt(2)
        If lblAktualizovat.Text = "Probíhá hledání nové verze" Then
            If btnAktualizovat.Text = "Novější verze uvolněna" Then
                lblAktualizovat.Text = btnAktualizovat.Text
                btnAktualizovat.Visible = True
                btnAktualizovat.Text = "Aktualizovat"
            ElseIf btnAktualizovat.Text = "Program je aktuální" Then
                btnAktualizovat.Visible = False
                lblAktualizovat.Text = "Program je aktuální"
            Else
                btnAktualizovat.Visible = False
                lblAktualizovat.Text = "Kontrolu nelze dokončit"
            End If
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Location = New Point(ini.ReadInteger("General", "LocX", 150), ini.ReadInteger("General", "LocY", 150))
        If Location.X < 0 Or Location.X > My.Computer.Screen.WorkingArea.Width Or Location.Y < 0 Or Location.Y > My.Computer.Screen.WorkingArea.Height Then Location = New Point(0, 0)

        Size = New Size(ini.ReadInteger("General", "SizX", Size.Width), ini.ReadInteger("General", "SizY", Size.Height)) 'Načtení velikosti z Ini
        Opacity = ini.ReadInteger("General", "Opac", 100) / 100 'Načte Průhlednost
        chbOnTop.Checked = ini.ReadBoolean("General", "OnTop", False)
        chbOnTop_CheckedChanged(Nothing, Nothing)
        chbOnTask.Checked = ini.ReadBoolean("General", "OnTask", True)
        chbOnTask_CheckedChanged(Nothing, Nothing)
        chbGrEff.Checked = ini.ReadBoolean("General", "GrEff", True)
        setGraphicsEffects = chbGrEff.Checked
        If Not setGraphicsEffects Then SlideAktual_img.AnimationTime = 1 : SlideAktiv_img.AnimationTime = 1 : SlideAktualizace.AnimationTime = 1 : SlideAktivace.AnimationTime = 1 'Zakáže animaci

        LoadSavedTask()
        XtraTabControl1_SelectedPageChanged(Nothing, Nothing)
    End Sub

    Private Sub ButtonSpecAny1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecAny1.Click
        panStavProgramu.Visible = False
    End Sub

    Private Sub btnVyřešit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVyřešit.Click
        panStavProgramu.Visible = False
        XtraTabControl1.SelectedTabPageIndex = 5
    End Sub

    Private Sub timOProgramu_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timOProgramu.Tick
        'Online aktivace
        If timOProgramu_ID_mess = 1 Then
            timOProgramu.Enabled = False
            Try
                lblOnlineAktivace.Text = "Stahování klíče"
                Refresh()

                If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\temp.txt") Then My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\temp.txt") 'Pokud soubor existuje, odstraní ho
                My.Computer.Network.DownloadFile("http://vendor.example/aktivace/55707.txt", My.Application.Info.DirectoryPath & "\temp", Nothing, Nothing, False, 99999, True) 'Stáhne klíč
                Try
                    nwebbrowser.Url = New Uri(actPointPage)
                Catch ex As Exception 'Pokud neprojde, tak protream
                    'Do nothing
                End Try

                If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\temp") Then My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\temp", "temp.txt") 'Přejmenuje soubor
                Dim miniebox As New RichTextBox

                miniebox.LoadFile(My.Application.Info.DirectoryPath & "\temp.txt", RichTextBoxStreamType.PlainText)
                If miniebox.Lines(0).Length > 20 Then ComponentFactory.Krypton.Toolkit.KryptonMessageBox.Show("Nepodařilo se získat aktivační klíč z internetu" & vbCrLf & "Zkuste to prosím později nebo využijte offline aktivaci", Text, MessageBoxButtons.OK, MessageBoxIcon.Error) Else ini.Write("Activate", "Key", miniebox.Lines(0)) 'Pokud je kód dlouhý více než 20 znaků, vyhodí chybu - stáhlo se 404 error

                aktivováno = 1
                btnAktOnline.Enabled = False
                KryptonButton6.Enabled = False
                btnUložitKlíč.Enabled = False
                tbActOverMail.Enabled = False
                tbActOverKlic.Enabled = False
                Try
                    My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\temp.txt") 'Odstraění soubory se staženým obsahem
                Catch ex As Exception

                End Try
                lblOnlineAktivace.Text = "Ověřování klíče"
                Refresh()

            Catch ex As Exception
                Try
                    My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\temp.txt") 'Odstraění soubory se staženým obsahem
                Catch ex2 As Exception

                End Try
                ComponentFactory.Krypton.Toolkit.KryptonMessageBox.Show("Nepodařilo se získat aktivační klíč z internetu" & vbCrLf & "Zkuste to prosím později nebo využijte offline aktivaci", Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                btnAktOnline.Visible = True
            End Try

            timOProgramu.Enabled = True
            timOProgramu.Interval = 1000
            timOProgramu_ID_mess = 2
            'Věc po zkontrolování programu - v příští kontrole
        ElseIf timOProgramu_ID_mess = 2 Then
            Me.Cursor = Cursors.Default
            timOProgramu.Enabled = False
            timOProgramu.Interval = 2000
            KontrolaAktivace()
            FinKontrolaAktivace()
            btnAktOnline.Visible = True
            'Věc po zkonrolování aktivace
        ElseIf timOProgramu_ID_mess = 3 Then
            timOProgramu.Enabled = False
            If aktivováno = -1 Then
                SlideAktiv_img.Images.Add(My.Resources.Gen_ok_2)
                btnAktOnline.Enabled = False
                KryptonButton6.Enabled = False
                btnUložitKlíč.Enabled = False
                tbActOverMail.Enabled = False
                tbActOverKlic.Enabled = False
            Else
                btnUložitKlíč.Enabled = True
                btnAktOnline.Enabled = True
                SlideAktiv_img.Images.Add(My.Resources.Gen_ko_2)
            End If
            SlideAktiv_img.SlideNext()
        End If
    End Sub

    Private Sub btnAktOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAktOnline.Click
        btnAktOnline.Visible = False
        lblOnlineAktivace.Text = "Příprava"
        Refresh()
        SlideAktiv_img.Images.Add(My.Resources.Gen_load_2)
        SlideAktiv_img.SlideNext()
        Cursor = Cursors.WaitCursor
        timOProgramu_ID_mess = 1
        timOProgramu.Enabled = True
    End Sub

    Private Sub KryptonButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton6.Click
        Try
            Process.Start("http://web.vendor.example/")
        Catch ex As Exception
            ComponentFactory.Krypton.Toolkit.KryptonMessageBox.Show("Nelze otevřít webovou stránku ""http://web.vendor.example/"" : " & ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub KryptonButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUložitKlíč.Click
        SlideAktiv_img.Images.Add(My.Resources.Gen_load_2)
        SlideAktiv_img.SlideNext()
        Refresh()
        btnUložitKlíč.Enabled = False
        btnAktOnline.Enabled = False

            Try
                Dim FACTB As Boolean = True
                Dim CompKod As String = ""
                Dim KeyKod As String = ""
                Dim PrPro As Integer
                tbActOverMail.Text = tbActOverMail.Text.ToUpper
                For PrPro = 0 To 7
                    If tbActOverMail.Text.Substring(PrPro, 1) = "A" Or tbActOverMail.Text.Substring(PrPro, 1) = "Z" Then
                        CompKod = CompKod & 0 '0
                    ElseIf tbActOverMail.Text.Substring(PrPro, 1) = "B" Or tbActOverMail.Text.Substring(PrPro, 1) = "O" Then
                        CompKod = CompKod & 7 '7
                    ElseIf tbActOverMail.Text.Substring(PrPro, 1) = "C" Or tbActOverMail.Text.Substring(PrPro, 1) = "N" Then
                        CompKod = CompKod & 6 '6
                    ElseIf tbActOverMail.Text.Substring(PrPro, 1) = "D" Or tbActOverMail.Text.Substring(PrPro, 1) = "P" Then
                        CompKod = CompKod & 8 '8
                    ElseIf tbActOverMail.Text.Substring(PrPro, 1) = "E" Or tbActOverMail.Text.Substring(PrPro, 1) = "Q" Then
                        CompKod = CompKod & 1 '1
                    ElseIf tbActOverMail.Text.Substring(PrPro, 1) = "F" Or tbActOverMail.Text.Substring(PrPro, 1) = "R" Then
                        CompKod = CompKod & 4 '4
                    ElseIf tbActOverMail.Text.Substring(PrPro, 1) = "G" Or tbActOverMail.Text.Substring(PrPro, 1) = "S" Then
                        CompKod = CompKod & 1 '1
                    ElseIf tbActOverMail.Text.Substring(PrPro, 1) = "H" Or tbActOverMail.Text.Substring(PrPro, 1) = "T" Then
                        CompKod = CompKod & 2 '2
                    ElseIf tbActOverMail.Text.Substring(PrPro, 1) = "I" Or tbActOverMail.Text.Substring(PrPro, 1) = "U" Then
                        CompKod = CompKod & 3 '3
                    ElseIf tbActOverMail.Text.Substring(PrPro, 1) = "J" Or tbActOverMail.Text.Substring(PrPro, 1) = "V" Then
                        CompKod = CompKod & 5 '5
                    ElseIf tbActOverMail.Text.Substring(PrPro, 1) = "K" Or tbActOverMail.Text.Substring(PrPro, 1) = "W" Then
                        CompKod = CompKod & 7 '7
                    ElseIf tbActOverMail.Text.Substring(PrPro, 1) = "L" Or tbActOverMail.Text.Substring(PrPro, 1) = "X" Then
                        CompKod = CompKod & 9 '9
                    ElseIf tbActOverMail.Text.Substring(PrPro, 1) = "M" Or tbActOverMail.Text.Substring(PrPro, 1) = "Y" Then
                        CompKod = CompKod & 5 '5
                    Else
                        CompKod = CompKod & 4 '4
                    End If
                Next
                KeyKod = tbActOverKlic.Text.Replace("-", "")
                KeyKod = Int(KeyKod.Remove(0, 2)) / Int(KeyKod.Substring(0, 2))
                If KeyKod.Length = 11 Then KeyKod = "0" & KeyKod
                If KeyKod.Length = 10 Then KeyKod = "00" & KeyKod
                If KeyKod.Length = 9 Then KeyKod = "000" & KeyKod
                Dim teststr As String = KeyKod
                KeyKod = KeyKod.Remove(8, 4)

                If KeyKod = CompKod Then
                    If oznaceniprogramu = teststr.Substring(8, 4) Or teststr.Substring(8, 4) = "9999" Then
                    ElseIf Not oznaceniprogramu = teststr.Substring(8, 4) Then
                        ComponentFactory.Krypton.Toolkit.KryptonMessageBox.Show("Klíč není určen pro tento program nebo verzi", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        timOProgramu_ID_mess = 3
                        timOProgramu.Enabled = True
                        Exit Sub
                    End If
                    If ini.ReadString("Activate", "Key", "") = tbActOverKlic.Text Then
                        ComponentFactory.Krypton.Toolkit.KryptonMessageBox.Show("Tento klíč je již vložen", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        timOProgramu_ID_mess = 3
                        timOProgramu.Enabled = True
                        Exit Sub
                    End If
                    FACTB = True
                    ini.Write("Activate", "Key", tbActOverKlic.Text)
                    aktivováno = -1
                Else
                    FACTB = False
                    ComponentFactory.Krypton.Toolkit.KryptonMessageBox.Show("Chybný aktivační klíč", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            Catch ex As Exception
                ComponentFactory.Krypton.Toolkit.KryptonMessageBox.Show("Chyba ve vstupních datech. Zadejte je prosím znovu.", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try

        timOProgramu_ID_mess = 3
        timOProgramu.Enabled = True
    End Sub

    Private Sub btnAktualizovat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAktualizovat.Click
        Try
            Dim newweb As New WebBrowser
            newweb.Url = New Uri("https://vendor.example/download/gto.exe")
        Catch ex As Exception
            ComponentFactory.Krypton.Toolkit.KryptonMessageBox.Show("Chyba: " & ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Try
            Process.Start("http://vendor.example/Kontakt.html")
        Catch ex As Exception
            ComponentFactory.Krypton.Toolkit.KryptonMessageBox.Show("Nelze otevřít webovou stránku: " & ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub tbPrůhlednost_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbPrůhlednost.ValueChanged
        If Not aktivováno = -1 Then Me.Opacity = tbPrůhlednost.Value / 100 : ini.Write("General", "Opac", tbPrůhlednost.Value)
    End Sub

    Private Sub chbOnTop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbOnTop.CheckedChanged
        TopMost = chbOnTop.Checked
        ini.Write("General", "OnTop", chbOnTop.Checked)
    End Sub

End Class
