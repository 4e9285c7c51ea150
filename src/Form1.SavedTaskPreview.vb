Imports System.Media
Imports Microsoft.Win32
Imports System.Security.AccessControl

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Fills the twelve preview rows uu01 to uu12 in list order from cbUloženéÚlohy: each row's
    ''' label gets a task name, and its two images show that task's action and condition as read
    ''' from iniTask. This method only writes rows that have an item, so rows past the last item
    ''' keep whatever text and images they already had.
    ''' </summary>
    Public Sub NáhledUloženýchÚloh()

        ' A list holding a single empty entry counts as having no saved tasks, and the method
        ' returns without touching any row.
        If cbUloženéÚlohy.Items.Count = 1 And cbUloženéÚlohy.Items(0) = "" Then Exit Sub

        ' The row label also serves as the INI section name, so it has to be set before the two
        ' ReadString calls below, which read it back as their section.
        uu01Start.Text = cbUloženéÚlohy.Items(0)
        ' The "-" fallback matches none of the branches below, so a task with no Akce key leaves
        ' the icon it already had.
        Dim Akce01 As String = iniTask.ReadString(uu01Start.Text, "Akce", "-")
        ' Action names are compared exactly as stored, with no trimming. Fifteen names have icons,
        ' and a resource name does not always repeat the stored word: "Spánek" shows A_Uspat and
        ' "Msgbox" shows A_Zprava. Any other value leaves uu01img1 unchanged.
        If Akce01 = "Vypnout" Then : uu01img1.Image = My.Resources.A_Vypnout
        ElseIf Akce01 = "Restart" Then : uu01img1.Image = My.Resources.A_Restart
        ElseIf Akce01 = "Spánek" Then : uu01img1.Image = My.Resources.A_Uspat
        ElseIf Akce01 = "Hibernace" Then : uu01img1.Image = My.Resources.A_Hibernovat
        ElseIf Akce01 = "Odhlásit" Then : uu01img1.Image = My.Resources.A_Odhlásit
        ElseIf Akce01 = "Hudba" Then : uu01img1.Image = My.Resources.A_Hudba
        ElseIf Akce01 = "Program" Then : uu01img1.Image = My.Resources.A_Program
        ElseIf Akce01 = "Msgbox" Then : uu01img1.Image = My.Resources.A_Zprava
        ElseIf Akce01 = "Web" Then : uu01img1.Image = My.Resources.A_Web
        ElseIf Akce01 = "Download" Then : uu01img1.Image = My.Resources.A_Download
        ElseIf Akce01 = "Upload" Then : uu01img1.Image = My.Resources.A_Upload
        ElseIf Akce01 = "Probudit" Then : uu01img1.Image = My.Resources.A_Probudit
        ElseIf Akce01 = "MonitorV" Then : uu01img1.Image = My.Resources.A_MonitorV
        ElseIf Akce01 = "MonitorZ" Then : uu01img1.Image = My.Resources.A_MonitorZ
        ElseIf Akce01 = "Spořič" Then : uu01img1.Image = My.Resources.A_Sporic
        End If

        ' Same lookup as for the action, but under the Podmínka key of the same section.
        Dim Pod01 As String = iniTask.ReadString(uu01Start.Text, "Podmínka", "-")
        ' Five condition kinds have icons, and "Datum a čas" must match including its spaces. Any
        ' other value, including the "-" fallback, leaves uu01img2 as it was.
        If Pod01 = "Čas" Then : uu01img2.Image = My.Resources.P_Cas
        ElseIf Pod01 = "Datum a čas" Then : uu01img2.Image = My.Resources.P_DatCas
        ElseIf Pod01 = "Odpočet" Then : uu01img2.Image = My.Resources.P_Odpocet
        ElseIf Pod01 = "CPU" Then : uu01img2.Image = My.Resources.P_Procesor
        ElseIf Pod01 = "RAM" Then : uu01img2.Image = My.Resources.P_Memory
        End If

        ' Row n is filled only when the list holds at least n items. The check before each row
        ' exits once Count equals the number of rows already filled. For example, with 3 items,
        ' rows 1 to 3 are filled and the exit before row 4 fires. Row n always reads Items(n - 1).
        If cbUloženéÚlohy.Items.Count = 1 Then Exit Sub
        ' Row 2 starts here, and reaching this line means Count is at least 2, so Items(1) exists.
        ' Items holds Object values, and assigning one to Text converts it to a string, which then
        ' serves as the INI section for row 2's two reads.
        uu02Start.Text = cbUloženéÚlohy.Items(1)
        ' This read depends on the label assignment just above. If the two lines were swapped, the
        ' read would use whatever text uu02Start held before, so it could show another task's
        ' icon.
        Dim Akce02 As String = iniTask.ReadString(uu02Start.Text, "Akce", "-")
        ' Same action table as row 1. A new action name has to be added to all twelve rows to get
        ' an icon in every position.
        If Akce02 = "Vypnout" Then : uu02img1.Image = My.Resources.A_Vypnout
        ElseIf Akce02 = "Restart" Then : uu02img1.Image = My.Resources.A_Restart
        ElseIf Akce02 = "Spánek" Then : uu02img1.Image = My.Resources.A_Uspat
        ElseIf Akce02 = "Hibernace" Then : uu02img1.Image = My.Resources.A_Hibernovat
        ElseIf Akce02 = "Odhlásit" Then : uu02img1.Image = My.Resources.A_Odhlásit
        ElseIf Akce02 = "Hudba" Then : uu02img1.Image = My.Resources.A_Hudba
        ElseIf Akce02 = "Program" Then : uu02img1.Image = My.Resources.A_Program
        ElseIf Akce02 = "Msgbox" Then : uu02img1.Image = My.Resources.A_Zprava
        ElseIf Akce02 = "Web" Then : uu02img1.Image = My.Resources.A_Web
        ElseIf Akce02 = "Download" Then : uu02img1.Image = My.Resources.A_Download
        ElseIf Akce02 = "Upload" Then : uu02img1.Image = My.Resources.A_Upload
        ElseIf Akce02 = "Probudit" Then : uu02img1.Image = My.Resources.A_Probudit
        ElseIf Akce02 = "MonitorV" Then : uu02img1.Image = My.Resources.A_MonitorV
        ElseIf Akce02 = "MonitorZ" Then : uu02img1.Image = My.Resources.A_MonitorZ
        ElseIf Akce02 = "Spořič" Then : uu02img1.Image = My.Resources.A_Sporic
        End If

        ' The condition is read from the same section as the action above, so both icons in a row
        ' come from one saved task. The two reads are still independent, so a known action with an
        ' unknown condition updates only uu02img1.
        Dim Pod02 As String = iniTask.ReadString(uu02Start.Text, "Podmínka", "-")
        ' Same condition table as row 1. A new condition kind has to be added to all twelve rows
        ' to show everywhere.
        If Pod02 = "Čas" Then : uu02img2.Image = My.Resources.P_Cas
        ElseIf Pod02 = "Datum a čas" Then : uu02img2.Image = My.Resources.P_DatCas
        ElseIf Pod02 = "Odpočet" Then : uu02img2.Image = My.Resources.P_Odpocet
        ElseIf Pod02 = "CPU" Then : uu02img2.Image = My.Resources.P_Procesor
        ElseIf Pod02 = "RAM" Then : uu02img2.Image = My.Resources.P_Memory
        End If

        ' The earlier exit only covered Count = 1, so this line runs whenever Count is 2 or more.
        ' With exactly 2 items the method stops after rows 1 and 2, and rows 3 to 12 keep whatever
        ' they showed before.
        If cbUloženéÚlohy.Items.Count = 2 Then Exit Sub
        ' Row 3 reads Items(2). In every row the list index is one less than the row number, so
        ' row 3 shows the third saved task.
        uu03Start.Text = cbUloženéÚlohy.Items(2)
        ' The section name is uu03Start.Text as it stands right after the assignment above. A task
        ' named like an existing INI section reads that section's Akce value.
        Dim Akce03 As String = iniTask.ReadString(uu03Start.Text, "Akce", "-")
        ' The ElseIf chain stops at the first equal string. Since all fifteen names differ, each
        ' row gets at most one action image per call.
        If Akce03 = "Vypnout" Then : uu03img1.Image = My.Resources.A_Vypnout
        ElseIf Akce03 = "Restart" Then : uu03img1.Image = My.Resources.A_Restart
        ElseIf Akce03 = "Spánek" Then : uu03img1.Image = My.Resources.A_Uspat
        ElseIf Akce03 = "Hibernace" Then : uu03img1.Image = My.Resources.A_Hibernovat
        ElseIf Akce03 = "Odhlásit" Then : uu03img1.Image = My.Resources.A_Odhlásit
        ElseIf Akce03 = "Hudba" Then : uu03img1.Image = My.Resources.A_Hudba
        ElseIf Akce03 = "Program" Then : uu03img1.Image = My.Resources.A_Program
        ElseIf Akce03 = "Msgbox" Then : uu03img1.Image = My.Resources.A_Zprava
        ElseIf Akce03 = "Web" Then : uu03img1.Image = My.Resources.A_Web
        ElseIf Akce03 = "Download" Then : uu03img1.Image = My.Resources.A_Download
        ElseIf Akce03 = "Upload" Then : uu03img1.Image = My.Resources.A_Upload
        ElseIf Akce03 = "Probudit" Then : uu03img1.Image = My.Resources.A_Probudit
        ElseIf Akce03 = "MonitorV" Then : uu03img1.Image = My.Resources.A_MonitorV
        ElseIf Akce03 = "MonitorZ" Then : uu03img1.Image = My.Resources.A_MonitorZ
        ElseIf Akce03 = "Spořič" Then : uu03img1.Image = My.Resources.A_Sporic
        End If

        ' A task with no Podmínka key gets "-", which matches no branch, so uu03img2 keeps the
        ' image it showed before this call.
        Dim Pod03 As String = iniTask.ReadString(uu03Start.Text, "Podmínka", "-")
        ' The = comparison here uses Visual Basic's default binary string compare, so a stored
        ' "čas" in lower case would not match "Čas" and would leave the icon unchanged.
        If Pod03 = "Čas" Then : uu03img2.Image = My.Resources.P_Cas
        ElseIf Pod03 = "Datum a čas" Then : uu03img2.Image = My.Resources.P_DatCas
        ElseIf Pod03 = "Odpočet" Then : uu03img2.Image = My.Resources.P_Odpocet
        ElseIf Pod03 = "CPU" Then : uu03img2.Image = My.Resources.P_Procesor
        ElseIf Pod03 = "RAM" Then : uu03img2.Image = My.Resources.P_Memory
        End If

        ' With exactly 3 saved tasks the method ends here, and rows 4 to 12 keep their earlier
        ' content.
        If cbUloženéÚlohy.Items.Count = 3 Then Exit Sub
        ' Row 4 shows Items(3). This is reached only when Count is at least 4, because counts of
        ' 1, 2 and 3 each hit their own exit before now.
        uu04Start.Text = cbUloženéÚlohy.Items(3)
        ' Akce04 is local to this row. Changing how row 4 reads or maps its action has no effect
        ' on any other row's variables.
        Dim Akce04 As String = iniTask.ReadString(uu04Start.Text, "Akce", "-")
        ' A value such as "vypnout" or "Vypnout " with a trailing space matches nothing here,
        ' because comparison is exact and no trimming happens after the read.
        If Akce04 = "Vypnout" Then : uu04img1.Image = My.Resources.A_Vypnout
        ElseIf Akce04 = "Restart" Then : uu04img1.Image = My.Resources.A_Restart
        ElseIf Akce04 = "Spánek" Then : uu04img1.Image = My.Resources.A_Uspat
        ElseIf Akce04 = "Hibernace" Then : uu04img1.Image = My.Resources.A_Hibernovat
        ElseIf Akce04 = "Odhlásit" Then : uu04img1.Image = My.Resources.A_Odhlásit
        ElseIf Akce04 = "Hudba" Then : uu04img1.Image = My.Resources.A_Hudba
        ElseIf Akce04 = "Program" Then : uu04img1.Image = My.Resources.A_Program
        ElseIf Akce04 = "Msgbox" Then : uu04img1.Image = My.Resources.A_Zprava
        ElseIf Akce04 = "Web" Then : uu04img1.Image = My.Resources.A_Web
        ElseIf Akce04 = "Download" Then : uu04img1.Image = My.Resources.A_Download
        ElseIf Akce04 = "Upload" Then : uu04img1.Image = My.Resources.A_Upload
        ElseIf Akce04 = "Probudit" Then : uu04img1.Image = My.Resources.A_Probudit
        ElseIf Akce04 = "MonitorV" Then : uu04img1.Image = My.Resources.A_MonitorV
        ElseIf Akce04 = "MonitorZ" Then : uu04img1.Image = My.Resources.A_MonitorZ
        ElseIf Akce04 = "Spořič" Then : uu04img1.Image = My.Resources.A_Sporic
        End If

        ' The condition for the fourth task is looked up under the label text set for row 4, not
        ' under the list item directly. Both hold the same string at this point.
        Dim Pod04 As String = iniTask.ReadString(uu04Start.Text, "Podmínka", "-")
        ' Of the five condition images, P_Procesor is used for "CPU" and P_Memory for "RAM". As
        ' with the actions, the resource names do not echo the stored words.
        If Pod04 = "Čas" Then : uu04img2.Image = My.Resources.P_Cas
        ElseIf Pod04 = "Datum a čas" Then : uu04img2.Image = My.Resources.P_DatCas
        ElseIf Pod04 = "Odpočet" Then : uu04img2.Image = My.Resources.P_Odpocet
        ElseIf Pod04 = "CPU" Then : uu04img2.Image = My.Resources.P_Procesor
        ElseIf Pod04 = "RAM" Then : uu04img2.Image = My.Resources.P_Memory
        End If

        ' With exactly 4 items the method ends here. For example, a list of 4 fills rows 1 to 4
        ' from Items(0) to Items(3), and row 5 onward is left untouched.
        If cbUloženéÚlohy.Items.Count = 4 Then Exit Sub
        ' Row 5 shows Items(4). Reaching it requires Count of at least 5.
        uu05Start.Text = cbUloženéÚlohy.Items(4)
        ' Reads the fifth task's action from the section named by uu05Start.Text, using the same
        ' "-" fallback as the other rows.
        Dim Akce05 As String = iniTask.ReadString(uu05Start.Text, "Akce", "-")
        ' The icon is swapped only on a match. A previous call that set a Hudba icon here stays
        ' visible if this task's action is unknown.
        If Akce05 = "Vypnout" Then : uu05img1.Image = My.Resources.A_Vypnout
        ElseIf Akce05 = "Restart" Then : uu05img1.Image = My.Resources.A_Restart
        ElseIf Akce05 = "Spánek" Then : uu05img1.Image = My.Resources.A_Uspat
        ElseIf Akce05 = "Hibernace" Then : uu05img1.Image = My.Resources.A_Hibernovat
        ElseIf Akce05 = "Odhlásit" Then : uu05img1.Image = My.Resources.A_Odhlásit
        ElseIf Akce05 = "Hudba" Then : uu05img1.Image = My.Resources.A_Hudba
        ElseIf Akce05 = "Program" Then : uu05img1.Image = My.Resources.A_Program
        ElseIf Akce05 = "Msgbox" Then : uu05img1.Image = My.Resources.A_Zprava
        ElseIf Akce05 = "Web" Then : uu05img1.Image = My.Resources.A_Web
        ElseIf Akce05 = "Download" Then : uu05img1.Image = My.Resources.A_Download
        ElseIf Akce05 = "Upload" Then : uu05img1.Image = My.Resources.A_Upload
        ElseIf Akce05 = "Probudit" Then : uu05img1.Image = My.Resources.A_Probudit
        ElseIf Akce05 = "MonitorV" Then : uu05img1.Image = My.Resources.A_MonitorV
        ElseIf Akce05 = "MonitorZ" Then : uu05img1.Image = My.Resources.A_MonitorZ
        ElseIf Akce05 = "Spořič" Then : uu05img1.Image = My.Resources.A_Sporic
        End If

        ' Condition lookup for row 5. It runs even when the action lookup above matched nothing,
        ' because the two chains do not depend on each other.
        Dim Pod05 As String = iniTask.ReadString(uu05Start.Text, "Podmínka", "-")
        ' "Datum a čas" is the only condition name with spaces, and all three words and both
        ' spaces must match exactly for P_DatCas to appear.
        If Pod05 = "Čas" Then : uu05img2.Image = My.Resources.P_Cas
        ElseIf Pod05 = "Datum a čas" Then : uu05img2.Image = My.Resources.P_DatCas
        ElseIf Pod05 = "Odpočet" Then : uu05img2.Image = My.Resources.P_Odpocet
        ElseIf Pod05 = "CPU" Then : uu05img2.Image = My.Resources.P_Procesor
        ElseIf Pod05 = "RAM" Then : uu05img2.Image = My.Resources.P_Memory
        End If

        ' With 5 items this is the last check that runs. For example, Count = 5 passes the checks
        ' for 1 to 4, fills rows 1 to 5, then exits here.
        If cbUloženéÚlohy.Items.Count = 5 Then Exit Sub
        ' Row 6 shows Items(5), which is reached only with at least 6 items.
        uu06Start.Text = cbUloženéÚlohy.Items(5)
        ' Reads the sixth task's action. The section argument is the label text just written, so
        ' the label and the icons always describe the same task.
        Dim Akce06 As String = iniTask.ReadString(uu06Start.Text, "Akce", "-")
        ' Same fifteen-way action chain as the earlier rows. Adding a new action means adding a
        ' branch here and in each of the other eleven rows.
        If Akce06 = "Vypnout" Then : uu06img1.Image = My.Resources.A_Vypnout
        ElseIf Akce06 = "Restart" Then : uu06img1.Image = My.Resources.A_Restart
        ElseIf Akce06 = "Spánek" Then : uu06img1.Image = My.Resources.A_Uspat
        ElseIf Akce06 = "Hibernace" Then : uu06img1.Image = My.Resources.A_Hibernovat
        ElseIf Akce06 = "Odhlásit" Then : uu06img1.Image = My.Resources.A_Odhlásit
        ElseIf Akce06 = "Hudba" Then : uu06img1.Image = My.Resources.A_Hudba
        ElseIf Akce06 = "Program" Then : uu06img1.Image = My.Resources.A_Program
        ElseIf Akce06 = "Msgbox" Then : uu06img1.Image = My.Resources.A_Zprava
        ElseIf Akce06 = "Web" Then : uu06img1.Image = My.Resources.A_Web
        ElseIf Akce06 = "Download" Then : uu06img1.Image = My.Resources.A_Download
        ElseIf Akce06 = "Upload" Then : uu06img1.Image = My.Resources.A_Upload
        ElseIf Akce06 = "Probudit" Then : uu06img1.Image = My.Resources.A_Probudit
        ElseIf Akce06 = "MonitorV" Then : uu06img1.Image = My.Resources.A_MonitorV
        ElseIf Akce06 = "MonitorZ" Then : uu06img1.Image = My.Resources.A_MonitorZ
        ElseIf Akce06 = "Spořič" Then : uu06img1.Image = My.Resources.A_Sporic
        End If

        ' Reads row 6's condition under the same section as its action.
        Dim Pod06 As String = iniTask.ReadString(uu06Start.Text, "Podmínka", "-")
        ' No Else branch exists, so an empty string, "-" or any unlisted kind leaves uu06img2
        ' showing its prior image.
        If Pod06 = "Čas" Then : uu06img2.Image = My.Resources.P_Cas
        ElseIf Pod06 = "Datum a čas" Then : uu06img2.Image = My.Resources.P_DatCas
        ElseIf Pod06 = "Odpočet" Then : uu06img2.Image = My.Resources.P_Odpocet
        ElseIf Pod06 = "CPU" Then : uu06img2.Image = My.Resources.P_Procesor
        ElseIf Pod06 = "RAM" Then : uu06img2.Image = My.Resources.P_Memory
        End If

        ' With exactly 6 saved tasks the method ends here, after rows 1 to 6.
        If cbUloženéÚlohy.Items.Count = 6 Then Exit Sub
        ' Row 7 shows Items(6). This point is reached only when Count is 7 or more.
        uu07Start.Text = cbUloženéÚlohy.Items(6)
        ' Reads the seventh task's action. A missing key returns "-" rather than an empty string.
        Dim Akce07 As String = iniTask.ReadString(uu07Start.Text, "Akce", "-")
        ' Only exact matches assign an image to uu07img1. "MonitorV" and "MonitorZ" differ only in
        ' their last letter, so that letter alone chooses between the two monitor icons.
        If Akce07 = "Vypnout" Then : uu07img1.Image = My.Resources.A_Vypnout
        ElseIf Akce07 = "Restart" Then : uu07img1.Image = My.Resources.A_Restart
        ElseIf Akce07 = "Spánek" Then : uu07img1.Image = My.Resources.A_Uspat
        ElseIf Akce07 = "Hibernace" Then : uu07img1.Image = My.Resources.A_Hibernovat
        ElseIf Akce07 = "Odhlásit" Then : uu07img1.Image = My.Resources.A_Odhlásit
        ElseIf Akce07 = "Hudba" Then : uu07img1.Image = My.Resources.A_Hudba
        ElseIf Akce07 = "Program" Then : uu07img1.Image = My.Resources.A_Program
        ElseIf Akce07 = "Msgbox" Then : uu07img1.Image = My.Resources.A_Zprava
        ElseIf Akce07 = "Web" Then : uu07img1.Image = My.Resources.A_Web
        ElseIf Akce07 = "Download" Then : uu07img1.Image = My.Resources.A_Download
        ElseIf Akce07 = "Upload" Then : uu07img1.Image = My.Resources.A_Upload
        ElseIf Akce07 = "Probudit" Then : uu07img1.Image = My.Resources.A_Probudit
        ElseIf Akce07 = "MonitorV" Then : uu07img1.Image = My.Resources.A_MonitorV
        ElseIf Akce07 = "MonitorZ" Then : uu07img1.Image = My.Resources.A_MonitorZ
        ElseIf Akce07 = "Spořič" Then : uu07img1.Image = My.Resources.A_Sporic
        End If

        ' The condition for row 7 comes from the same section named by uu07Start.Text.
        Dim Pod07 As String = iniTask.ReadString(uu07Start.Text, "Podmínka", "-")
        ' Five kinds map to P_ images. Any other condition keeps uu07img2's previous picture.
        If Pod07 = "Čas" Then : uu07img2.Image = My.Resources.P_Cas
        ElseIf Pod07 = "Datum a čas" Then : uu07img2.Image = My.Resources.P_DatCas
        ElseIf Pod07 = "Odpočet" Then : uu07img2.Image = My.Resources.P_Odpocet
        ElseIf Pod07 = "CPU" Then : uu07img2.Image = My.Resources.P_Procesor
        ElseIf Pod07 = "RAM" Then : uu07img2.Image = My.Resources.P_Memory
        End If

        ' With exactly 7 items the method stops after filling rows 1 to 7. Rows 8 to 12 keep their
        ' earlier content.
        If cbUloženéÚlohy.Items.Count = 7 Then Exit Sub
        ' Row 8 shows Items(7). Count must be at least 8 to get here.
        uu08Start.Text = cbUloženéÚlohy.Items(7)
        ' Reads the eighth task's action from the section named by uu08Start.Text.
        Dim Akce08 As String = iniTask.ReadString(uu08Start.Text, "Akce", "-")
        ' This action chain mirrors the other rows. If one row's chain is edited alone, the same
        ' task will show different icons depending on which row it lands in.
        If Akce08 = "Vypnout" Then : uu08img1.Image = My.Resources.A_Vypnout
        ElseIf Akce08 = "Restart" Then : uu08img1.Image = My.Resources.A_Restart
        ElseIf Akce08 = "Spánek" Then : uu08img1.Image = My.Resources.A_Uspat
        ElseIf Akce08 = "Hibernace" Then : uu08img1.Image = My.Resources.A_Hibernovat
        ElseIf Akce08 = "Odhlásit" Then : uu08img1.Image = My.Resources.A_Odhlásit
        ElseIf Akce08 = "Hudba" Then : uu08img1.Image = My.Resources.A_Hudba
        ElseIf Akce08 = "Program" Then : uu08img1.Image = My.Resources.A_Program
        ElseIf Akce08 = "Msgbox" Then : uu08img1.Image = My.Resources.A_Zprava
        ElseIf Akce08 = "Web" Then : uu08img1.Image = My.Resources.A_Web
        ElseIf Akce08 = "Download" Then : uu08img1.Image = My.Resources.A_Download
        ElseIf Akce08 = "Upload" Then : uu08img1.Image = My.Resources.A_Upload
        ElseIf Akce08 = "Probudit" Then : uu08img1.Image = My.Resources.A_Probudit
        ElseIf Akce08 = "MonitorV" Then : uu08img1.Image = My.Resources.A_MonitorV
        ElseIf Akce08 = "MonitorZ" Then : uu08img1.Image = My.Resources.A_MonitorZ
        ElseIf Akce08 = "Spořič" Then : uu08img1.Image = My.Resources.A_Sporic
        End If

        ' Reads row 8's condition from the same INI section as its action.
        Dim Pod08 As String = iniTask.ReadString(uu08Start.Text, "Podmínka", "-")
        ' An unlisted condition leaves uu08img2 unchanged, so it can still show the icon of
        ' whichever task held row 8 before.
        If Pod08 = "Čas" Then : uu08img2.Image = My.Resources.P_Cas
        ElseIf Pod08 = "Datum a čas" Then : uu08img2.Image = My.Resources.P_DatCas
        ElseIf Pod08 = "Odpočet" Then : uu08img2.Image = My.Resources.P_Odpocet
        ElseIf Pod08 = "CPU" Then : uu08img2.Image = My.Resources.P_Procesor
        ElseIf Pod08 = "RAM" Then : uu08img2.Image = My.Resources.P_Memory
        End If

        ' With exactly 8 items the method ends here, after rows 1 to 8 are filled.
        If cbUloženéÚlohy.Items.Count = 8 Then Exit Sub
        ' Row 9 shows Items(8), which needs at least 9 items.
        uu09Start.Text = cbUloženéÚlohy.Items(8)
        ' Reads the ninth task's action with the "-" fallback.
        Dim Akce09 As String = iniTask.ReadString(uu09Start.Text, "Akce", "-")
        ' Every one of the fifteen branches assigns to uu09img1 only. No row's chain ever writes
        ' another row's image.
        If Akce09 = "Vypnout" Then : uu09img1.Image = My.Resources.A_Vypnout
        ElseIf Akce09 = "Restart" Then : uu09img1.Image = My.Resources.A_Restart
        ElseIf Akce09 = "Spánek" Then : uu09img1.Image = My.Resources.A_Uspat
        ElseIf Akce09 = "Hibernace" Then : uu09img1.Image = My.Resources.A_Hibernovat
        ElseIf Akce09 = "Odhlásit" Then : uu09img1.Image = My.Resources.A_Odhlásit
        ElseIf Akce09 = "Hudba" Then : uu09img1.Image = My.Resources.A_Hudba
        ElseIf Akce09 = "Program" Then : uu09img1.Image = My.Resources.A_Program
        ElseIf Akce09 = "Msgbox" Then : uu09img1.Image = My.Resources.A_Zprava
        ElseIf Akce09 = "Web" Then : uu09img1.Image = My.Resources.A_Web
        ElseIf Akce09 = "Download" Then : uu09img1.Image = My.Resources.A_Download
        ElseIf Akce09 = "Upload" Then : uu09img1.Image = My.Resources.A_Upload
        ElseIf Akce09 = "Probudit" Then : uu09img1.Image = My.Resources.A_Probudit
        ElseIf Akce09 = "MonitorV" Then : uu09img1.Image = My.Resources.A_MonitorV
        ElseIf Akce09 = "MonitorZ" Then : uu09img1.Image = My.Resources.A_MonitorZ
        ElseIf Akce09 = "Spořič" Then : uu09img1.Image = My.Resources.A_Sporic
        End If

        ' Reads row 9's condition under the same section as its action.
        Dim Pod09 As String = iniTask.ReadString(uu09Start.Text, "Podmínka", "-")
        ' The five condition images are assigned only on an exact match, and any other value
        ' leaves uu09img2 as it was.
        If Pod09 = "Čas" Then : uu09img2.Image = My.Resources.P_Cas
        ElseIf Pod09 = "Datum a čas" Then : uu09img2.Image = My.Resources.P_DatCas
        ElseIf Pod09 = "Odpočet" Then : uu09img2.Image = My.Resources.P_Odpocet
        ElseIf Pod09 = "CPU" Then : uu09img2.Image = My.Resources.P_Procesor
        ElseIf Pod09 = "RAM" Then : uu09img2.Image = My.Resources.P_Memory
        End If

        ' With exactly 9 saved tasks the method ends here, after rows 1 to 9.
        If cbUloženéÚlohy.Items.Count = 9 Then Exit Sub
        ' Row 10 shows Items(9), which needs at least 10 items.
        uu10Start.Text = cbUloženéÚlohy.Items(9)
        ' Reads the tenth task's action. The section is the text just placed in uu10Start.
        Dim Akce10 As String = iniTask.ReadString(uu10Start.Text, "Akce", "-")
        ' Same action-to-image table as rows 1 to 9. "Spořič" maps to A_Sporic, and the stored
        ' name must include its diacritics to match.
        If Akce10 = "Vypnout" Then : uu10img1.Image = My.Resources.A_Vypnout
        ElseIf Akce10 = "Restart" Then : uu10img1.Image = My.Resources.A_Restart
        ElseIf Akce10 = "Spánek" Then : uu10img1.Image = My.Resources.A_Uspat
        ElseIf Akce10 = "Hibernace" Then : uu10img1.Image = My.Resources.A_Hibernovat
        ElseIf Akce10 = "Odhlásit" Then : uu10img1.Image = My.Resources.A_Odhlásit
        ElseIf Akce10 = "Hudba" Then : uu10img1.Image = My.Resources.A_Hudba
        ElseIf Akce10 = "Program" Then : uu10img1.Image = My.Resources.A_Program
        ElseIf Akce10 = "Msgbox" Then : uu10img1.Image = My.Resources.A_Zprava
        ElseIf Akce10 = "Web" Then : uu10img1.Image = My.Resources.A_Web
        ElseIf Akce10 = "Download" Then : uu10img1.Image = My.Resources.A_Download
        ElseIf Akce10 = "Upload" Then : uu10img1.Image = My.Resources.A_Upload
        ElseIf Akce10 = "Probudit" Then : uu10img1.Image = My.Resources.A_Probudit
        ElseIf Akce10 = "MonitorV" Then : uu10img1.Image = My.Resources.A_MonitorV
        ElseIf Akce10 = "MonitorZ" Then : uu10img1.Image = My.Resources.A_MonitorZ
        ElseIf Akce10 = "Spořič" Then : uu10img1.Image = My.Resources.A_Sporic
        End If

        ' Reads row 10's condition from that task's section.
        Dim Pod10 As String = iniTask.ReadString(uu10Start.Text, "Podmínka", "-")
        ' Unmatched condition values leave uu10img2 unchanged.
        If Pod10 = "Čas" Then : uu10img2.Image = My.Resources.P_Cas
        ElseIf Pod10 = "Datum a čas" Then : uu10img2.Image = My.Resources.P_DatCas
        ElseIf Pod10 = "Odpočet" Then : uu10img2.Image = My.Resources.P_Odpocet
        ElseIf Pod10 = "CPU" Then : uu10img2.Image = My.Resources.P_Procesor
        ElseIf Pod10 = "RAM" Then : uu10img2.Image = My.Resources.P_Memory
        End If

        ' With exactly 10 items the method stops after row 10. For example, a list of 10 leaves
        ' rows 11 and 12 with their earlier text and images.
        If cbUloženéÚlohy.Items.Count = 10 Then Exit Sub
        ' Row 11 shows Items(10), which needs at least 11 items.
        uu11Start.Text = cbUloženéÚlohy.Items(10)
        ' Reads the eleventh task's action from the section named by uu11Start.Text.
        Dim Akce11 As String = iniTask.ReadString(uu11Start.Text, "Akce", "-")
        ' Same fifteen-name chain. An unknown action keeps uu11img1's previous icon.
        If Akce11 = "Vypnout" Then : uu11img1.Image = My.Resources.A_Vypnout
        ElseIf Akce11 = "Restart" Then : uu11img1.Image = My.Resources.A_Restart
        ElseIf Akce11 = "Spánek" Then : uu11img1.Image = My.Resources.A_Uspat
        ElseIf Akce11 = "Hibernace" Then : uu11img1.Image = My.Resources.A_Hibernovat
        ElseIf Akce11 = "Odhlásit" Then : uu11img1.Image = My.Resources.A_Odhlásit
        ElseIf Akce11 = "Hudba" Then : uu11img1.Image = My.Resources.A_Hudba
        ElseIf Akce11 = "Program" Then : uu11img1.Image = My.Resources.A_Program
        ElseIf Akce11 = "Msgbox" Then : uu11img1.Image = My.Resources.A_Zprava
        ElseIf Akce11 = "Web" Then : uu11img1.Image = My.Resources.A_Web
        ElseIf Akce11 = "Download" Then : uu11img1.Image = My.Resources.A_Download
        ElseIf Akce11 = "Upload" Then : uu11img1.Image = My.Resources.A_Upload
        ElseIf Akce11 = "Probudit" Then : uu11img1.Image = My.Resources.A_Probudit
        ElseIf Akce11 = "MonitorV" Then : uu11img1.Image = My.Resources.A_MonitorV
        ElseIf Akce11 = "MonitorZ" Then : uu11img1.Image = My.Resources.A_MonitorZ
        ElseIf Akce11 = "Spořič" Then : uu11img1.Image = My.Resources.A_Sporic
        End If

        ' Reads row 11's condition under the same section as its action.
        Dim Pod11 As String = iniTask.ReadString(uu11Start.Text, "Podmínka", "-")
        ' The five condition kinds map to images, and anything else leaves uu11img2 untouched.
        If Pod11 = "Čas" Then : uu11img2.Image = My.Resources.P_Cas
        ElseIf Pod11 = "Datum a čas" Then : uu11img2.Image = My.Resources.P_DatCas
        ElseIf Pod11 = "Odpočet" Then : uu11img2.Image = My.Resources.P_Odpocet
        ElseIf Pod11 = "CPU" Then : uu11img2.Image = My.Resources.P_Procesor
        ElseIf Pod11 = "RAM" Then : uu11img2.Image = My.Resources.P_Memory
        End If

        ' This is the last count check. With 12 or more items, row 12 is filled from Items(11) and
        ' any later items are never shown.
        If cbUloženéÚlohy.Items.Count = 11 Then Exit Sub
        ' Row 12 is the final row. There is no exit after it, so a thirteenth or later entry in
        ' cbUloženéÚlohy has no row of its own.
        uu12Start.Text = cbUloženéÚlohy.Items(11)
        ' Reads the twelfth task's action. For example, with 15 items, rows 1 to 12 show Items(0)
        ' to Items(11), and this read uses Items(11)'s name.
        Dim Akce12 As String = iniTask.ReadString(uu12Start.Text, "Akce", "-")
        ' This is the last action chain. A match here is the final image assignment for action
        ' icons in this call.
        If Akce12 = "Vypnout" Then : uu12img1.Image = My.Resources.A_Vypnout
        ElseIf Akce12 = "Restart" Then : uu12img1.Image = My.Resources.A_Restart
        ElseIf Akce12 = "Spánek" Then : uu12img1.Image = My.Resources.A_Uspat
        ElseIf Akce12 = "Hibernace" Then : uu12img1.Image = My.Resources.A_Hibernovat
        ElseIf Akce12 = "Odhlásit" Then : uu12img1.Image = My.Resources.A_Odhlásit
        ElseIf Akce12 = "Hudba" Then : uu12img1.Image = My.Resources.A_Hudba
        ElseIf Akce12 = "Program" Then : uu12img1.Image = My.Resources.A_Program
        ElseIf Akce12 = "Msgbox" Then : uu12img1.Image = My.Resources.A_Zprava
        ElseIf Akce12 = "Web" Then : uu12img1.Image = My.Resources.A_Web
        ElseIf Akce12 = "Download" Then : uu12img1.Image = My.Resources.A_Download
        ElseIf Akce12 = "Upload" Then : uu12img1.Image = My.Resources.A_Upload
        ElseIf Akce12 = "Probudit" Then : uu12img1.Image = My.Resources.A_Probudit
        ElseIf Akce12 = "MonitorV" Then : uu12img1.Image = My.Resources.A_MonitorV
        ElseIf Akce12 = "MonitorZ" Then : uu12img1.Image = My.Resources.A_MonitorZ
        ElseIf Akce12 = "Spořič" Then : uu12img1.Image = My.Resources.A_Sporic
        End If

        ' Reads the last row's condition. Once this chain is done the method returns normally,
        ' with all twelve rows filled.
        Dim Pod12 As String = iniTask.ReadString(uu12Start.Text, "Podmínka", "-")
        ' As in every row, a condition value outside the five kinds leaves uu12img2 holding its
        ' previous image.
        If Pod12 = "Čas" Then : uu12img2.Image = My.Resources.P_Cas
        ElseIf Pod12 = "Datum a čas" Then : uu12img2.Image = My.Resources.P_DatCas
        ElseIf Pod12 = "Odpočet" Then : uu12img2.Image = My.Resources.P_Odpocet
        ElseIf Pod12 = "CPU" Then : uu12img2.Image = My.Resources.P_Procesor
        ElseIf Pod12 = "RAM" Then : uu12img2.Image = My.Resources.P_Memory
        End If

    End Sub

End Class
