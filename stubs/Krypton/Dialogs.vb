' Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which no package registry
' here serves. Written from the program's callers in src/.
' KryptonMessageBox and KryptonInputBox: real modal dialogs. Each dialog form is named
' "KryptonMessageBox" or "KryptonInputBox"; its Text is the caption, or the first line of the
' message when no caption is given, so that the open dialog can be found and answered.

Namespace ComponentFactory.Krypton.Toolkit

    Public NotInheritable Class KryptonMessageBox

        Private Sub New()
        End Sub

        Public Shared Function Show(text As String) As DialogResult
            Return Show(text, "", MessageBoxButtons.OK, MessageBoxIcon.None)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Using dialog As New MessageDialog(text, caption, buttons, icon)
                Return dialog.ShowDialog()
            End Using
        End Function
    End Class

    Public NotInheritable Class KryptonInputBox

        Private Sub New()
        End Sub

        ' Returns the typed text, or "" when the dialog is cancelled.
        Public Shared Function Show(prompt As String) As String
            Using dialog As New InputDialog(prompt)
                If dialog.ShowDialog() = DialogResult.OK Then Return dialog.Input.Text
                Return ""
            End Using
        End Function
    End Class

    Friend Class DialogForm
        Inherits Form

        Protected Sub New(name As String, caption As String, message As String)
            Me.Name = name
            Text = If(String.IsNullOrEmpty(caption), FirstLine(message), caption)
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False
            MinimizeBox = False
            ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterScreen
        End Sub

        Private Shared Function FirstLine(message As String) As String
            If message Is Nothing Then Return ""
            Dim lines As String() = message.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Return If(lines.Length = 0, "", lines(0))
        End Function

        ' Adds a label of the message at the given place and returns its bottom.
        Protected Function AddMessage(message As String, left As Integer, top As Integer) As Integer
            Dim size As Size = TextRenderer.MeasureText(message, Font, New Size(400, 10000), TextFormatFlags.WordBreak)
            Dim label As New Label With {.Name = "Message", .Text = message, .AutoSize = False,
                .Location = New Point(left, top), .Size = New Size(size.Width + 4, size.Height + 4)}
            Controls.Add(label)
            Return label.Bottom
        End Function

        ' Adds the buttons right-aligned in a row at the given top; the first accepts, the last
        ' cancels. Returns the width the row needs.
        Protected Function AddButtons(top As Integer, ParamArray buttons As Tuple(Of String, DialogResult)()) As Integer
            Dim rowWidth As Integer = buttons.Length * 81 + 12
            Dim width As Integer = Math.Max(ClientSize.Width, rowWidth)
            For i As Integer = 0 To buttons.Length - 1
                Dim button As New Button With {.Text = buttons(i).Item1, .DialogResult = buttons(i).Item2,
                    .Size = New Size(75, 25), .Location = New Point(width - rowWidth + 12 + i * 81, top)}
                Controls.Add(button)
                If i = 0 Then AcceptButton = button
                If i = buttons.Length - 1 Then CancelButton = button
            Next
            Return rowWidth
        End Function
    End Class

    Friend Class MessageDialog
        Inherits DialogForm

        Friend Sub New(message As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon)
            MyBase.New("KryptonMessageBox", caption, message)
            Dim picture As Icon = IconOf(icon)
            Dim left As Integer = 12
            If picture IsNot Nothing Then
                Controls.Add(New PictureBox With {.Image = picture.ToBitmap(), .Location = New Point(12, 12), .Size = New Size(32, 32)})
                left = 56
            End If
            Dim bottom As Integer = Math.Max(AddMessage(message, left, 12), If(picture Is Nothing, 0, 44))
            Dim labelWidth As Integer = Controls("Message").Right + 12
            Dim choices As Tuple(Of String, DialogResult)() = ChoicesOf(buttons)
            ClientSize = New Size(Math.Max(labelWidth, choices.Length * 81 + 12), bottom + 49)
            AddButtons(bottom + 12, choices)
        End Sub

        Private Shared Function IconOf(icon As MessageBoxIcon) As Icon
            Select Case icon
                Case MessageBoxIcon.Error
                    Return SystemIcons.Error
                Case MessageBoxIcon.Warning
                    Return SystemIcons.Warning
                Case MessageBoxIcon.Information
                    Return SystemIcons.Information
                Case MessageBoxIcon.Question
                    Return SystemIcons.Question
                Case Else
                    Return Nothing
            End Select
        End Function

        Private Shared Function ChoicesOf(buttons As MessageBoxButtons) As Tuple(Of String, DialogResult)()
            Dim ok As Tuple(Of String, DialogResult) = Tuple.Create("OK", DialogResult.OK)
            Dim cancel As Tuple(Of String, DialogResult) = Tuple.Create("Cancel", DialogResult.Cancel)
            Dim yes As Tuple(Of String, DialogResult) = Tuple.Create(KryptonManager.Strings.Yes, DialogResult.Yes)
            Dim no As Tuple(Of String, DialogResult) = Tuple.Create(KryptonManager.Strings.No, DialogResult.No)
            Select Case buttons
                Case MessageBoxButtons.OKCancel
                    Return {ok, cancel}
                Case MessageBoxButtons.YesNo
                    Return {yes, no}
                Case MessageBoxButtons.YesNoCancel
                    Return {yes, no, cancel}
                Case MessageBoxButtons.RetryCancel
                    Return {Tuple.Create("Retry", DialogResult.Retry), cancel}
                Case MessageBoxButtons.AbortRetryIgnore
                    Return {Tuple.Create("Abort", DialogResult.Abort), Tuple.Create("Retry", DialogResult.Retry), Tuple.Create("Ignore", DialogResult.Ignore)}
                Case Else
                    Return {ok}
            End Select
        End Function
    End Class

    ' A prompt, a text box named "Input", OK and Cancel.
    Friend Class InputDialog
        Inherits DialogForm

        Friend ReadOnly Input As New TextBox With {.Name = "Input"}

        Friend Sub New(prompt As String)
            MyBase.New("KryptonInputBox", "", prompt)
            Dim bottom As Integer = AddMessage(prompt, 12, 12)
            ClientSize = New Size(Math.Max(Controls("Message").Right + 12, 300), bottom + 80)
            Input.Location = New Point(12, bottom + 8)
            Input.Width = ClientSize.Width - 24
            Controls.Add(Input)
            AddButtons(Input.Bottom + 12, Tuple.Create("OK", DialogResult.OK), Tuple.Create("Cancel", DialogResult.Cancel))
        End Sub
    End Class

End Namespace
