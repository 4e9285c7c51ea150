' Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which no package registry
' here serves. Written from the program's callers in src/.
' The form, containers, headers, labels and input controls. Each derives from its plain Windows
' Forms counterpart, so it shows and behaves as that control does.

Namespace ComponentFactory.Krypton.Toolkit

    Public Class KryptonForm
        Inherits Form

        Public ReadOnly Property StateCommon As New PaletteTriple

        Private loaded, creating, loadDue As Boolean

        ' Windows raises Load once a form, when its handle is made; Mono raises it while the handle
        ' is still being made (a handle made anew in Load is then lost) and again with each new one.
        Protected Overrides Sub CreateHandle()
            creating = True
            MyBase.CreateHandle()
            creating = False
            If loadDue Then loadDue = False : OnLoad(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            If loaded Then Return
            If creating Then loadDue = True : Return
            loaded = True
            MyBase.OnLoad(e)
        End Sub
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize

        Public Property PanelBackStyle As PaletteBackStyle
        Public ReadOnly Property StateCommon As New PaletteBack

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' The inner panel of a group or header group; the children are added to it.
    Public Class KryptonGroupPanel
        Inherits KryptonPanel
    End Class

    Public Class KryptonGroup
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Panel = New KryptonGroupPanel With {.Dock = DockStyle.Fill}
            Controls.Add(Panel)
        End Sub

        Public ReadOnly Property Panel As KryptonGroupPanel
        Public ReadOnly Property StateCommon As New PaletteTriple

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A header bar: Text is the heading, the description shows at the right, button specs at
    ' the far right.
    Public Class KryptonHeader
        Inherits Label

        Private ReadOnly _description As New Label

        Public Sub New()
            Font = New Font(Font, FontStyle.Bold)
            TextAlign = ContentAlignment.MiddleLeft
            ImageAlign = ContentAlignment.MiddleLeft
            _description.AutoSize = True
            _description.Dock = DockStyle.Right
            _description.TextAlign = ContentAlignment.MiddleRight
            _description.Font = New Font(Font, FontStyle.Regular)
            _description.Visible = False
            Controls.Add(_description)
            Values = New HeaderValues(Me)
            ButtonSpecs = New ButtonSpecCollection(Of ButtonSpecAny)(Me)
        End Sub

        Public ReadOnly Property Values As HeaderValues
        Public ReadOnly Property ButtonSpecs As ButtonSpecCollection(Of ButtonSpecAny)
        Public ReadOnly Property StateCommon As New PaletteTriple

        Friend Property Description As String
            Get
                Return _description.Text
            End Get
            Set(value As String)
                _description.Text = value
                _description.Visible = Not String.IsNullOrEmpty(value)
            End Set
        End Property
    End Class

    ' A group with a primary header at the top, a secondary header at the bottom and the panel
    ' its children are added to.
    Public Class KryptonHeaderGroup
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _primary As New KryptonHeader
        Private ReadOnly _secondary As New KryptonHeader
        Private _headerVisibleSecondary As Boolean = True

        Public Sub New()
            BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Panel = New KryptonGroupPanel With {.Dock = DockStyle.Fill}
            _primary.Dock = DockStyle.Top
            _primary.Height = 30
            _secondary.Dock = DockStyle.Bottom
            _secondary.Height = 24
            Controls.Add(Panel)
            Controls.Add(_primary)
            Controls.Add(_secondary)
            ButtonSpecs = New ButtonSpecCollection(Of ButtonSpecHeaderGroup)(_primary)
        End Sub

        Public ReadOnly Property Panel As KryptonGroupPanel
        Public ReadOnly Property ButtonSpecs As ButtonSpecCollection(Of ButtonSpecHeaderGroup)
        Public ReadOnly Property StateCommon As New PaletteHeaderGroupStates
        Public Property HeaderPositionSecondary As VisualOrientation

        Public ReadOnly Property ValuesPrimary As HeaderValues
            Get
                Return _primary.Values
            End Get
        End Property

        Public ReadOnly Property ValuesSecondary As HeaderValues
            Get
                Return _secondary.Values
            End Get
        End Property

        Public Property HeaderVisibleSecondary As Boolean
            Get
                Return _headerVisibleSecondary
            End Get
            Set(value As Boolean)
                _headerVisibleSecondary = value
                _secondary.Visible = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A thin separating line across the middle of the control.
    Public Class KryptonBorderEdge
        Inherits Control

        Private _orientation As Orientation = System.Windows.Forms.Orientation.Horizontal

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property BorderStyle As PaletteBorderStyle

        Public Property Orientation As Orientation
            Get
                Return _orientation
            End Get
            Set(value As Orientation)
                _orientation = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _orientation = System.Windows.Forms.Orientation.Vertical Then
                e.Graphics.DrawLine(SystemPens.ControlDark, Width \ 2, 0, Width \ 2, Height)
            Else
                e.Graphics.DrawLine(SystemPens.ControlDark, 0, Height \ 2, Width, Height \ 2)
            End If
        End Sub
    End Class

    Friend Module LabelImage
        ' Shows the image at the left of the label's text.
        Friend Sub ShowImage(label As Label, image As Image)
            label.Image = image
            label.ImageAlign = ContentAlignment.MiddleLeft
            label.Padding = New Padding(If(image Is Nothing, 0, image.Width + 2), 0, 0, 0)
        End Sub
    End Module

    Public Class KryptonLabel
        Inherits Label

        Public Sub New()
            AutoSize = True
            Values = New ContentValues(Me, Sub() LabelImage.ShowImage(Me, Values.Image))
        End Sub

        Public ReadOnly Property Values As ContentValues
        Public Property LabelStyle As LabelStyle
        Public ReadOnly Property StateCommon As New PaletteContent
    End Class

    ' A link label whose LinkClicked is raised by a click anywhere on it.
    Public Class KryptonLinkLabel
        Inherits LinkLabel

        Public Shadows Event LinkClicked As EventHandler

        Public Sub New()
            AutoSize = True
            Values = New ContentValues(Me, Sub() LabelImage.ShowImage(Me, Values.Image))
        End Sub

        Public ReadOnly Property Values As ContentValues

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent LinkClicked(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox

        Public Sub New()
            Values = New ContentValues(Me, Sub() Image = Values.Image)
        End Sub

        Public ReadOnly Property Values As ContentValues
        Public Property LabelStyle As LabelStyle
    End Class

    Public Class KryptonRadioButton
        Inherits RadioButton

        Public Sub New()
            Values = New ContentValues(Me, Sub() Image = Values.Image)
        End Sub

        Public ReadOnly Property Values As ContentValues
    End Class

    Public Class KryptonTextBox
        Inherits TextBox
    End Class

    Public Class KryptonMaskedTextBox
        Inherits MaskedTextBox
    End Class

    Public Class KryptonRichTextBox
        Inherits RichTextBox
    End Class

    Public Class KryptonComboBox
        Inherits ComboBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonNumericUpDown
        Inherits NumericUpDown
    End Class

    Public Class KryptonTrackBar
        Inherits TrackBar

        Public Property BackStyle As PaletteBackStyle
        Public Property DrawBackground As Boolean
        Public Property TrackBarSize As PaletteTrackBarSize
    End Class

End Namespace
