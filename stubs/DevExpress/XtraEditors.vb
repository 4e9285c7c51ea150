' Stands in for the DevExpress progress bars (DevExpress.XtraEditors and their settings objects in
' DevExpress.XtraEditors.Repository), which no package registry here serves. Written from the
' program's callers in src/ (Form1.Designer.vb, Form1.SavedTasksLayout.Designer.vb,
' Form1.ActionsLayout.Designer.vb, Form1.ConditionsAndPagesLayout.Designer.vb,
' Form1.ActivationLayout.Designer.vb, Form1.TaskRun.vb, Form1.StopAndSavedTasks.vb,
' Form1.PlayerAndWakeUp.vb).
' A ProgressBarControl's Text is its position as a number ("57"), kept between
' Properties.Minimum and Properties.Maximum.

Namespace DevExpress.XtraEditors.Repository

    ' The settings object behind an editor's Properties.
    Public Class RepositoryItem
        Implements ISupportInitialize

        Public Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Public Overridable Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem

        Private _minimum As Integer = 0
        Private _maximum As Integer = 100

        ' Raised when Minimum or Maximum changes, so the bar can keep its position in range.
        Friend Event RangeChanged As EventHandler

        Public Property Minimum As Integer
            Get
                Return _minimum
            End Get
            Set(value As Integer)
                _minimum = value
                RaiseEvent RangeChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return _maximum
            End Get
            Set(value As Integer)
                _maximum = value
                RaiseEvent RangeChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property [Step] As Integer = 10

        ' Whether the bar shows its percentage as text.
        Public Property ShowTitle As Boolean

    End Class

    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItem

    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Class ProgressBarControl
        Inherits Control

        Private WithEvents _properties As New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
        Private _position As Integer

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
            Get
                Return _properties
            End Get
        End Property

        Public Property Position As Integer
            Get
                Return _position
            End Get
            Set(value As Integer)
                If _properties IsNot Nothing Then
                    value = Math.Max(_properties.Minimum, Math.Min(_properties.Maximum, value))
                End If
                If value = _position Then Return
                _position = value
                Invalidate()
                OnTextChanged(EventArgs.Empty)
            End Set
        End Property

        ' The position as a number. A value that is not a number sets the position to Minimum.
        Public Overrides Property Text As String
            Get
                Return _position.ToString()
            End Get
            Set(value As String)
                Dim number As Double
                If Double.TryParse(value, Globalization.NumberStyles.Float, Globalization.CultureInfo.CurrentCulture, number) OrElse
                   Double.TryParse(value, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, number) Then
                    Position = CInt(Math.Max(Integer.MinValue, Math.Min(Integer.MaxValue, number)))
                ElseIf _properties IsNot Nothing Then
                    Position = _properties.Minimum
                End If
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return _position
            End Get
            Set(value As Object)
                Text = If(value Is Nothing, "", Convert.ToString(value))
            End Set
        End Property

        Private Sub Properties_RangeChanged(sender As Object, e As EventArgs) Handles _properties.RangeChanged
            Position = _position
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.Clear(SystemColors.Window)
            Dim range As Integer = _properties.Maximum - _properties.Minimum
            Dim fraction As Double = If(range > 0, (_position - _properties.Minimum) / range, 0)
            Dim barWidth As Integer = CInt((Width - 2) * fraction)
            If barWidth > 0 Then g.FillRectangle(SystemBrushes.Highlight, 1, 1, barWidth, Height - 2)
            g.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            If _properties.ShowTitle Then
                TextRenderer.DrawText(g, CInt(fraction * 100) & "%", Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
        End Sub

    End Class

    ' A bar that shows work in progress without a position: a block runs across it while the
    ' control is enabled.
    Public Class MarqueeProgressBarControl
        Inherits Control

        Private ReadOnly _properties As New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
        Private WithEvents _timer As New Timer With {.Interval = 100}
        Private _offset As Integer

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
            Get
                Return _properties
            End Get
        End Property

        Public Property EditValue As Object

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            _timer.Enabled = Enabled
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            _timer.Enabled = Enabled AndAlso IsHandleCreated
            Invalidate()
        End Sub

        Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles _timer.Tick
            _offset = (_offset + 6) Mod Math.Max(1, Width)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.Clear(SystemColors.Window)
            If Enabled Then
                Dim blockWidth As Integer = Math.Max(1, Width \ 4)
                g.FillRectangle(SystemBrushes.Highlight, _offset - blockWidth, 1, blockWidth, Height - 2)
            End If
            g.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
