Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives the real Form1 as the program joins it: makes it beside fresh INI files, raises its
''' timers, and answers the modal dialogs it opens, keeping their texts.
''' </summary>
Public Module Ui

    Public ReadOnly AppDir As String = Path.GetDirectoryName(GetType(Ui).Assembly.Location)
    Public ReadOnly SetIni As String = Path.Combine(AppDir, "set.ini")
    Public ReadOnly TaskIni As String = Path.Combine(AppDir, "Task.ini")

    ''' <summary>A shown Form1 with its self-running timers off, after any INI text given.</summary>
    Public Function NewForm(Optional setIniText As String = Nothing, Optional taskIniText As String = Nothing) As Form1
        ' A form left open by a failed test would answer for this one.
        For Each leftover As Form In Application.OpenForms.Cast(Of Form).ToList()
            leftover.Dispose()
        Next
        File.Delete(SetIni) : File.Delete(TaskIni)
        If setIniText IsNot Nothing Then File.WriteAllText(SetIni, setIniText)
        If taskIniText IsNot Nothing Then File.WriteAllText(TaskIni, taskIniText)
        Dim form As New Form1
        form.timAktualizace.Enabled = False
        form.timNow.Enabled = False
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' The planning page past the activation lock (set by the test's own call) with the action
    ''' chosen and a 5 s countdown filled in.
    ''' </summary>
    Public Function ExtendedTask(ByVal choose As Func(Of Form1, ComponentFactory.Krypton.Toolkit.KryptonCheckButton)) As Form1
        Dim form As Form1 = NewForm()
        form.aktivováno = 1
        form.XtraTabControl1.SelectedTabPageIndex = 1
        choose(form).PerformClick()
        form.rbCountDown.Checked = True
        form.tbCdSec.Text = "5"
        Return form
    End Function

    ''' <summary>Raises a timer's Tick as its interval would.</summary>
    Public Sub Tick(ByVal timer As System.Windows.Forms.Timer, Optional ByVal times As Integer = 1)
        Dim onTick As MethodInfo = GetType(System.Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance)
        For i As Integer = 1 To times
            onTick.Invoke(timer, {EventArgs.Empty})
        Next
    End Sub

    ''' <summary>
    ''' Runs the action, then waits until the condition holds (if one is given), answering every
    ''' message or input box opened meanwhile with OK (typing the input given). Returns the texts
    ''' the boxes showed.
    ''' </summary>
    Public Function Answer(ByVal action As Action, Optional ByVal input As String = "", Optional ByVal until As Func(Of Boolean) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim poll As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub() AnswerOpenBoxes(texts, answered, input)
        poll.Start()
        Try
            action()
            If until IsNot Nothing Then WaitFor(until)
        Finally
            poll.Dispose()
        End Try
        Return texts
    End Function

    Private Sub AnswerOpenBoxes(ByVal texts As List(Of String), ByVal answered As HashSet(Of Form), ByVal input As String)
        For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
            If (box.Name <> "KryptonMessageBox" AndAlso box.Name <> "KryptonInputBox") OrElse Not answered.Add(box) Then Continue For
            texts.Add(box.Controls("Message").Text)
            box.BeginInvoke(Sub()
                                If box.Controls.ContainsKey("Input") Then box.Controls("Input").Text = input
                                box.DialogResult = DialogResult.OK
                            End Sub)
        Next
    End Sub

    ''' <summary>Pumps the form's messages until the condition holds; fails after 15 s.</summary>
    Public Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim deadline As Date = Now.AddSeconds(15)
        Do Until condition()
            If Now > deadline Then Throw New TimeoutException("condition not met")
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Clicks a control that has no PerformClick, such as a link label.</summary>
    Public Sub ClickOn(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Reads a private field of the form, such as AktivníÚloha.</summary>
    Public Function FieldOf(ByVal form As Form1, ByVal name As String) As Object
        Return GetType(Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

End Module
