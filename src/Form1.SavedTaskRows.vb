' Shows a saved task's details when one of the start buttons for rows 02 through 10 is clicked,
' with one handler per row. Each handler first puts the row button's text into cbUloženéÚlohy and
' only then reads the shared AktivníÚloha array, so that the array is read after the selection has
' changed. It then fills the action and condition labels from AktivníÚloha and from the shared
' editor controls, copies the row's two images into the preview slots, and mirrors the enabled
' state of the tbUpř controls onto three link labels. The shared aktivováno field decides whether
' those copied images stay or are replaced by the clear resources.
Imports ComponentFactory.Krypton.Toolkit




Imports Microsoft.Win32

Imports System.Security.AccessControl

Partial Public Class Form1
    Inherits KryptonForm


    ''' <summary>
    ''' Loads row 02's task into the shared detail area. The handlers below repeat the same steps
    ''' using their own row's button and image pair.
    ''' </summary>
    Private Sub uu02Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uu02Start.Click
        ' The combo is cleared before it gets the button text so that its text always changes,
        ' even when this row is clicked twice in a row. A repeated identical value would not count
        ' as a change, and whatever the combo change updates would not run again.
        Me.cbUloženéÚlohy.Text = Nothing
        Me.cbUloženéÚlohy.Text = Me.uu02Start.Text
        ' AktivníÚloha is read only after the combo text is set, so it reflects any update that
        ' change causes. Index 0 holds the action and index 1 the condition kind. vbNewLine puts
        ' the value on a second line under the heading.
        Me.lblUUAkce.Text = "Akce" & vbNewLine & AktivníÚloha(0)
        ' The condition kind is compared as an exact string against five known kinds. Any other
        ' value, including an empty one, falls through to the Else branch and clears the condition
        ' label.
        If AktivníÚloha(1) = "Čas" Then
            Me.lblUUPodmínka.Text = "Čas" & vbNewLine & Me.tbČasČas.Text
        ElseIf AktivníÚloha(1) = "Datum a čas" Then
            ' The date and the time come from two separate editors and are joined with a single
            ' space.
            Me.lblUUPodmínka.Text = "Datum a čas" & vbNewLine & Me.tbDatumDatum.Text & " " & Me.tbDatumČas.Text
        ElseIf AktivníÚloha(1) = "Odpočet" Then
            ' The three countdown fields are joined as typed, with no padding or checking. For
            ' example, 1, 30 and 0 give "1hod 30min 0sec" on the second line.
            Me.lblUUPodmínka.Text = "Odpočet" & vbNewLine & Me.tbCdHour.Text & "hod " & Me.tbCdMin.Text & "min " & Me.tbCdSec.Text & "sec"
        ElseIf AktivníÚloha(1) = "CPU" Then
            ' The CPU and RAM branches read the Value of numeric controls, which the & operator
            ' turns into text. For example, 80 and 10 give "80% na 10sec".
            Me.lblUUPodmínka.Text = "Využití procesoru" & vbNewLine & Me.tbCpuProc.Value & "% na " & Me.tbCpuSec.Value & "sec"
        ElseIf AktivníÚloha(1) = "RAM" Then
            Me.lblUUPodmínka.Text = "Využití operační paměti" & vbNewLine & Me.tbRamProc.Value & "% na " & Me.tbRamSec.Value & "sec"
        Else
            Me.lblUUPodmínka.Text = Nothing
        End If

        ' These images are only a first choice. The aktivováno check at the end of the handler can
        ' replace them.
        Me.imgLoad01.Image = Me.uu02img1.Image
        Me.imgLoad02.Image = Me.uu02img2.Image

        ' Each link label copies the enabled state of its matching tbUpř control (1 to 2, 2 to 3,
        ' 3 to 4), so the links are usable only where the editor is.
        Me.KryptonLinkLabel2.Enabled = Me.tbUpř1.Enabled
        Me.KryptonLinkLabel3.Enabled = Me.tbUpř2.Enabled
        Me.KryptonLinkLabel4.Enabled = Me.tbUpř3.Enabled

        ' Enabled on every row click, whatever the task's condition kind.
        Me.KryptonButton8.Enabled = True
        Me.KryptonHeader8.Text = "Úloha: " & Me.uu02Start.Text

        ' When aktivováno is 0, the row images are overwritten with the clear resources. This
        ' check must come after the copy above, or the row images would win.
        If aktivováno = 0 Then
            Me.imgLoad01.Image = My.Resources.A_Clear
            Me.imgLoad02.Image = My.Resources.P_Clear
        End If
    End Sub
    ''' <summary>
    ''' Same sequence as the row 02 handler, bound to uu03Start and the uu03 images. Any change to
    ''' the shared logic has to be repeated in every row handler to keep the rows consistent.
    ''' </summary>
    Private Sub uu03Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uu03Start.Click
        Me.cbUloženéÚlohy.Text = Nothing
        ' The combo change comes before any read of AktivníÚloha. If the order were swapped, the
        ' labels would show the previously selected task.
        Me.cbUloženéÚlohy.Text = Me.uu03Start.Text
        Me.lblUUAkce.Text = "Akce" & vbNewLine & AktivníÚloha(0)
        If AktivníÚloha(1) = "Čas" Then
            Me.lblUUPodmínka.Text = "Čas" & vbNewLine & Me.tbČasČas.Text
        ElseIf AktivníÚloha(1) = "Datum a čas" Then
            Me.lblUUPodmínka.Text = "Datum a čas" & vbNewLine & Me.tbDatumDatum.Text & " " & Me.tbDatumČas.Text
        ElseIf AktivníÚloha(1) = "Odpočet" Then
            Me.lblUUPodmínka.Text = "Odpočet" & vbNewLine & Me.tbCdHour.Text & "hod " & Me.tbCdMin.Text & "min " & Me.tbCdSec.Text & "sec"
        ElseIf AktivníÚloha(1) = "CPU" Then
            Me.lblUUPodmínka.Text = "Využití procesoru" & vbNewLine & Me.tbCpuProc.Value & "% na " & Me.tbCpuSec.Value & "sec"
        ElseIf AktivníÚloha(1) = "RAM" Then
            Me.lblUUPodmínka.Text = "Využití operační paměti" & vbNewLine & Me.tbRamProc.Value & "% na " & Me.tbRamSec.Value & "sec"
        Else
            Me.lblUUPodmínka.Text = Nothing
        End If

        ' Row 03's own image pair is used. The rest of the handler is identical to the other rows.
        Me.imgLoad01.Image = Me.uu03img1.Image
        Me.imgLoad02.Image = Me.uu03img2.Image

        Me.KryptonLinkLabel2.Enabled = Me.tbUpř1.Enabled
        Me.KryptonLinkLabel3.Enabled = Me.tbUpř2.Enabled
        Me.KryptonLinkLabel4.Enabled = Me.tbUpř3.Enabled

        Me.KryptonButton8.Enabled = True
        Me.KryptonHeader8.Text = "Úloha: " & Me.uu03Start.Text

        ' The images are reset only when aktivováno equals exactly 0. Any other value keeps the
        ' row images.
        If aktivováno = 0 Then
            Me.imgLoad01.Image = My.Resources.A_Clear
            Me.imgLoad02.Image = My.Resources.P_Clear
        End If
    End Sub
    ''' <summary>
    ''' Row 04 handler. It differs from the others only in the button it reads and the uu04 image
    ''' pair it copies.
    ''' </summary>
    Private Sub uu04Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uu04Start.Click
        Me.cbUloženéÚlohy.Text = Nothing
        ' The combo takes the button's caption, so that caption is also the key for the task that
        ' gets selected.
        Me.cbUloženéÚlohy.Text = Me.uu04Start.Text
        Me.lblUUAkce.Text = "Akce" & vbNewLine & AktivníÚloha(0)
        If AktivníÚloha(1) = "Čas" Then
            Me.lblUUPodmínka.Text = "Čas" & vbNewLine & Me.tbČasČas.Text
        ElseIf AktivníÚloha(1) = "Datum a čas" Then
            Me.lblUUPodmínka.Text = "Datum a čas" & vbNewLine & Me.tbDatumDatum.Text & " " & Me.tbDatumČas.Text
        ElseIf AktivníÚloha(1) = "Odpočet" Then
            Me.lblUUPodmínka.Text = "Odpočet" & vbNewLine & Me.tbCdHour.Text & "hod " & Me.tbCdMin.Text & "min " & Me.tbCdSec.Text & "sec"
        ElseIf AktivníÚloha(1) = "CPU" Then
            Me.lblUUPodmínka.Text = "Využití procesoru" & vbNewLine & Me.tbCpuProc.Value & "% na " & Me.tbCpuSec.Value & "sec"
        ElseIf AktivníÚloha(1) = "RAM" Then
            Me.lblUUPodmínka.Text = "Využití operační paměti" & vbNewLine & Me.tbRamProc.Value & "% na " & Me.tbRamSec.Value & "sec"
        Else
            Me.lblUUPodmínka.Text = Nothing
        End If

        ' Row 04's image pair goes into the preview slots.
        Me.imgLoad01.Image = Me.uu04img1.Image
        Me.imgLoad02.Image = Me.uu04img2.Image

        Me.KryptonLinkLabel2.Enabled = Me.tbUpř1.Enabled
        Me.KryptonLinkLabel3.Enabled = Me.tbUpř2.Enabled
        Me.KryptonLinkLabel4.Enabled = Me.tbUpř3.Enabled

        Me.KryptonButton8.Enabled = True
        Me.KryptonHeader8.Text = "Úloha: " & Me.uu04Start.Text

        If aktivováno = 0 Then
            Me.imgLoad01.Image = My.Resources.A_Clear
            Me.imgLoad02.Image = My.Resources.P_Clear
        End If
    End Sub
    ''' <summary>
    ''' Row 05 handler, with the same steps and ordering rules as the row 02 handler.
    ''' </summary>
    Private Sub uu05Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uu05Start.Click
        Me.cbUloženéÚlohy.Text = Nothing
        Me.cbUloženéÚlohy.Text = Me.uu05Start.Text
        Me.lblUUAkce.Text = "Akce" & vbNewLine & AktivníÚloha(0)
        If AktivníÚloha(1) = "Čas" Then
            Me.lblUUPodmínka.Text = "Čas" & vbNewLine & Me.tbČasČas.Text
        ElseIf AktivníÚloha(1) = "Datum a čas" Then
            Me.lblUUPodmínka.Text = "Datum a čas" & vbNewLine & Me.tbDatumDatum.Text & " " & Me.tbDatumČas.Text
        ElseIf AktivníÚloha(1) = "Odpočet" Then
            ' The countdown parts are read as raw text, so an empty field yields, for example,
            ' "hod 5min 0sec".
            Me.lblUUPodmínka.Text = "Odpočet" & vbNewLine & Me.tbCdHour.Text & "hod " & Me.tbCdMin.Text & "min " & Me.tbCdSec.Text & "sec"
        ElseIf AktivníÚloha(1) = "CPU" Then
            Me.lblUUPodmínka.Text = "Využití procesoru" & vbNewLine & Me.tbCpuProc.Value & "% na " & Me.tbCpuSec.Value & "sec"
        ElseIf AktivníÚloha(1) = "RAM" Then
            Me.lblUUPodmínka.Text = "Využití operační paměti" & vbNewLine & Me.tbRamProc.Value & "% na " & Me.tbRamSec.Value & "sec"
        Else
            Me.lblUUPodmínka.Text = Nothing
        End If

        ' Row 05's image pair goes into the preview slots.
        Me.imgLoad01.Image = Me.uu05img1.Image
        Me.imgLoad02.Image = Me.uu05img2.Image

        Me.KryptonLinkLabel2.Enabled = Me.tbUpř1.Enabled
        Me.KryptonLinkLabel3.Enabled = Me.tbUpř2.Enabled
        Me.KryptonLinkLabel4.Enabled = Me.tbUpř3.Enabled

        Me.KryptonButton8.Enabled = True
        Me.KryptonHeader8.Text = "Úloha: " & Me.uu05Start.Text

        If aktivováno = 0 Then
            Me.imgLoad01.Image = My.Resources.A_Clear
            Me.imgLoad02.Image = My.Resources.P_Clear
        End If
    End Sub
    ''' <summary>
    ''' Row 06 handler. The condition values shown come from the shared editors, not from the row,
    ''' so they reflect whatever the editors hold after the combo change.
    ''' </summary>
    Private Sub uu06Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uu06Start.Click
        Me.cbUloženéÚlohy.Text = Nothing
        Me.cbUloženéÚlohy.Text = Me.uu06Start.Text
        Me.lblUUAkce.Text = "Akce" & vbNewLine & AktivníÚloha(0)
        If AktivníÚloha(1) = "Čas" Then
            Me.lblUUPodmínka.Text = "Čas" & vbNewLine & Me.tbČasČas.Text
        ElseIf AktivníÚloha(1) = "Datum a čas" Then
            Me.lblUUPodmínka.Text = "Datum a čas" & vbNewLine & Me.tbDatumDatum.Text & " " & Me.tbDatumČas.Text
        ElseIf AktivníÚloha(1) = "Odpočet" Then
            Me.lblUUPodmínka.Text = "Odpočet" & vbNewLine & Me.tbCdHour.Text & "hod " & Me.tbCdMin.Text & "min " & Me.tbCdSec.Text & "sec"
        ElseIf AktivníÚloha(1) = "CPU" Then
            Me.lblUUPodmínka.Text = "Využití procesoru" & vbNewLine & Me.tbCpuProc.Value & "% na " & Me.tbCpuSec.Value & "sec"
        ElseIf AktivníÚloha(1) = "RAM" Then
            Me.lblUUPodmínka.Text = "Využití operační paměti" & vbNewLine & Me.tbRamProc.Value & "% na " & Me.tbRamSec.Value & "sec"
        Else
            Me.lblUUPodmínka.Text = Nothing
        End If

        ' Row 06's image pair goes into the preview slots.
        Me.imgLoad01.Image = Me.uu06img1.Image
        Me.imgLoad02.Image = Me.uu06img2.Image

        Me.KryptonLinkLabel2.Enabled = Me.tbUpř1.Enabled
        Me.KryptonLinkLabel3.Enabled = Me.tbUpř2.Enabled
        Me.KryptonLinkLabel4.Enabled = Me.tbUpř3.Enabled

        Me.KryptonButton8.Enabled = True
        ' The header repeats the same caption that was put into the combo.
        Me.KryptonHeader8.Text = "Úloha: " & Me.uu06Start.Text

        If aktivováno = 0 Then
            Me.imgLoad01.Image = My.Resources.A_Clear
            Me.imgLoad02.Image = My.Resources.P_Clear
        End If
    End Sub
    ''' <summary>
    ''' Row 07 handler, identical to the other rows apart from uu07Start and the uu07 images.
    ''' </summary>
    Private Sub uu07Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uu07Start.Click
        Me.cbUloženéÚlohy.Text = Nothing
        Me.cbUloženéÚlohy.Text = Me.uu07Start.Text
        Me.lblUUAkce.Text = "Akce" & vbNewLine & AktivníÚloha(0)
        If AktivníÚloha(1) = "Čas" Then
            Me.lblUUPodmínka.Text = "Čas" & vbNewLine & Me.tbČasČas.Text
        ElseIf AktivníÚloha(1) = "Datum a čas" Then
            Me.lblUUPodmínka.Text = "Datum a čas" & vbNewLine & Me.tbDatumDatum.Text & " " & Me.tbDatumČas.Text
        ElseIf AktivníÚloha(1) = "Odpočet" Then
            Me.lblUUPodmínka.Text = "Odpočet" & vbNewLine & Me.tbCdHour.Text & "hod " & Me.tbCdMin.Text & "min " & Me.tbCdSec.Text & "sec"
        ElseIf AktivníÚloha(1) = "CPU" Then
            Me.lblUUPodmínka.Text = "Využití procesoru" & vbNewLine & Me.tbCpuProc.Value & "% na " & Me.tbCpuSec.Value & "sec"
        ElseIf AktivníÚloha(1) = "RAM" Then
            Me.lblUUPodmínka.Text = "Využití operační paměti" & vbNewLine & Me.tbRamProc.Value & "% na " & Me.tbRamSec.Value & "sec"
        Else
            Me.lblUUPodmínka.Text = Nothing
        End If

        ' Row 07's image pair goes into the preview slots.
        Me.imgLoad01.Image = Me.uu07img1.Image
        Me.imgLoad02.Image = Me.uu07img2.Image

        Me.KryptonLinkLabel2.Enabled = Me.tbUpř1.Enabled
        Me.KryptonLinkLabel3.Enabled = Me.tbUpř2.Enabled
        Me.KryptonLinkLabel4.Enabled = Me.tbUpř3.Enabled

        Me.KryptonButton8.Enabled = True
        Me.KryptonHeader8.Text = "Úloha: " & Me.uu07Start.Text

        If aktivováno = 0 Then
            Me.imgLoad01.Image = My.Resources.A_Clear
            Me.imgLoad02.Image = My.Resources.P_Clear
        End If
    End Sub
    ''' <summary>
    ''' Row 08 handler, with the same sequence as the other rows.
    ''' </summary>
    Private Sub uu08Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uu08Start.Click
        Me.cbUloženéÚlohy.Text = Nothing
        Me.cbUloženéÚlohy.Text = Me.uu08Start.Text
        Me.lblUUAkce.Text = "Akce" & vbNewLine & AktivníÚloha(0)
        If AktivníÚloha(1) = "Čas" Then
            Me.lblUUPodmínka.Text = "Čas" & vbNewLine & Me.tbČasČas.Text
        ElseIf AktivníÚloha(1) = "Datum a čas" Then
            Me.lblUUPodmínka.Text = "Datum a čas" & vbNewLine & Me.tbDatumDatum.Text & " " & Me.tbDatumČas.Text
        ElseIf AktivníÚloha(1) = "Odpočet" Then
            Me.lblUUPodmínka.Text = "Odpočet" & vbNewLine & Me.tbCdHour.Text & "hod " & Me.tbCdMin.Text & "min " & Me.tbCdSec.Text & "sec"
        ElseIf AktivníÚloha(1) = "CPU" Then
            Me.lblUUPodmínka.Text = "Využití procesoru" & vbNewLine & Me.tbCpuProc.Value & "% na " & Me.tbCpuSec.Value & "sec"
        ElseIf AktivníÚloha(1) = "RAM" Then
            Me.lblUUPodmínka.Text = "Využití operační paměti" & vbNewLine & Me.tbRamProc.Value & "% na " & Me.tbRamSec.Value & "sec"
        Else
            Me.lblUUPodmínka.Text = Nothing
        End If

        ' Row 08's image pair goes into the preview slots.
        Me.imgLoad01.Image = Me.uu08img1.Image
        Me.imgLoad02.Image = Me.uu08img2.Image

        Me.KryptonLinkLabel2.Enabled = Me.tbUpř1.Enabled
        Me.KryptonLinkLabel3.Enabled = Me.tbUpř2.Enabled
        Me.KryptonLinkLabel4.Enabled = Me.tbUpř3.Enabled

        Me.KryptonButton8.Enabled = True
        Me.KryptonHeader8.Text = "Úloha: " & Me.uu08Start.Text

        If aktivováno = 0 Then
            Me.imgLoad01.Image = My.Resources.A_Clear
            Me.imgLoad02.Image = My.Resources.P_Clear
        End If
    End Sub
    ''' <summary>
    ''' Row 09 handler, with the same sequence as the other rows.
    ''' </summary>
    Private Sub uu09Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uu09Start.Click
        Me.cbUloženéÚlohy.Text = Nothing
        Me.cbUloženéÚlohy.Text = Me.uu09Start.Text
        Me.lblUUAkce.Text = "Akce" & vbNewLine & AktivníÚloha(0)
        If AktivníÚloha(1) = "Čas" Then
            Me.lblUUPodmínka.Text = "Čas" & vbNewLine & Me.tbČasČas.Text
        ElseIf AktivníÚloha(1) = "Datum a čas" Then
            Me.lblUUPodmínka.Text = "Datum a čas" & vbNewLine & Me.tbDatumDatum.Text & " " & Me.tbDatumČas.Text
        ElseIf AktivníÚloha(1) = "Odpočet" Then
            Me.lblUUPodmínka.Text = "Odpočet" & vbNewLine & Me.tbCdHour.Text & "hod " & Me.tbCdMin.Text & "min " & Me.tbCdSec.Text & "sec"
        ElseIf AktivníÚloha(1) = "CPU" Then
            Me.lblUUPodmínka.Text = "Využití procesoru" & vbNewLine & Me.tbCpuProc.Value & "% na " & Me.tbCpuSec.Value & "sec"
        ElseIf AktivníÚloha(1) = "RAM" Then
            Me.lblUUPodmínka.Text = "Využití operační paměti" & vbNewLine & Me.tbRamProc.Value & "% na " & Me.tbRamSec.Value & "sec"
        Else
            Me.lblUUPodmínka.Text = Nothing
        End If

        ' Row 09's image pair goes into the preview slots.
        Me.imgLoad01.Image = Me.uu09img1.Image
        Me.imgLoad02.Image = Me.uu09img2.Image

        Me.KryptonLinkLabel2.Enabled = Me.tbUpř1.Enabled
        Me.KryptonLinkLabel3.Enabled = Me.tbUpř2.Enabled
        Me.KryptonLinkLabel4.Enabled = Me.tbUpř3.Enabled

        Me.KryptonButton8.Enabled = True
        Me.KryptonHeader8.Text = "Úloha: " & Me.uu09Start.Text

        If aktivováno = 0 Then
            Me.imgLoad01.Image = My.Resources.A_Clear
            Me.imgLoad02.Image = My.Resources.P_Clear
        End If
    End Sub
    ''' <summary>
    ''' Row 10 handler, the last of the nine row handlers, following the same steps.
    ''' </summary>
    Private Sub uu10Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uu10Start.Click
        Me.cbUloženéÚlohy.Text = Nothing
        ' Clearing the combo first forces a real text change here as well.
        Me.cbUloženéÚlohy.Text = Me.uu10Start.Text
        Me.lblUUAkce.Text = "Akce" & vbNewLine & AktivníÚloha(0)
        If AktivníÚloha(1) = "Čas" Then
            Me.lblUUPodmínka.Text = "Čas" & vbNewLine & Me.tbČasČas.Text
        ElseIf AktivníÚloha(1) = "Datum a čas" Then
            Me.lblUUPodmínka.Text = "Datum a čas" & vbNewLine & Me.tbDatumDatum.Text & " " & Me.tbDatumČas.Text
        ElseIf AktivníÚloha(1) = "Odpočet" Then
            Me.lblUUPodmínka.Text = "Odpočet" & vbNewLine & Me.tbCdHour.Text & "hod " & Me.tbCdMin.Text & "min " & Me.tbCdSec.Text & "sec"
        ElseIf AktivníÚloha(1) = "CPU" Then
            Me.lblUUPodmínka.Text = "Využití procesoru" & vbNewLine & Me.tbCpuProc.Value & "% na " & Me.tbCpuSec.Value & "sec"
        ElseIf AktivníÚloha(1) = "RAM" Then
            Me.lblUUPodmínka.Text = "Využití operační paměti" & vbNewLine & Me.tbRamProc.Value & "% na " & Me.tbRamSec.Value & "sec"
        Else
            Me.lblUUPodmínka.Text = Nothing
        End If

        ' Row 10's image pair goes into the preview slots.
        Me.imgLoad01.Image = Me.uu10img1.Image
        Me.imgLoad02.Image = Me.uu10img2.Image

        Me.KryptonLinkLabel2.Enabled = Me.tbUpř1.Enabled
        Me.KryptonLinkLabel3.Enabled = Me.tbUpř2.Enabled
        Me.KryptonLinkLabel4.Enabled = Me.tbUpř3.Enabled

        Me.KryptonButton8.Enabled = True
        Me.KryptonHeader8.Text = "Úloha: " & Me.uu10Start.Text

        ' As in each row handler, a zero aktivováno replaces both previews with the clear
        ' resources.
        If aktivováno = 0 Then
            Me.imgLoad01.Image = My.Resources.A_Clear
            Me.imgLoad02.Image = My.Resources.P_Clear
        End If
    End Sub
End Class
