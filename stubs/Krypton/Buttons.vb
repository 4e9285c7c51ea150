' Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which no package registry
' here serves. Written from the program's callers in src/.
' Buttons: KryptonButton, KryptonCheckButton, KryptonCheckSet and the button specs of headers.

Namespace ComponentFactory.Krypton.Toolkit

    Public Class KryptonButton
        Inherits Button

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageAboveText
            Values = New ButtonValues(Me, AddressOf ShowImage)
        End Sub

        Public ReadOnly Property Values As ButtonValues
        Public Property ButtonStyle As ButtonStyle
        Public ReadOnly Property StateCommon As New PaletteTriple

        Private Sub ShowImage()
            Image = Values.Image
        End Sub
    End Class

    ' A toggle button: a click checks or unchecks it before Click is raised. In a KryptonCheckSet
    ' that does not allow unchecking, the checked button stays checked.
    Public Class KryptonCheckButton
        Inherits CheckBox

        Friend CheckSet As KryptonCheckSet

        Public Sub New()
            Appearance = System.Windows.Forms.Appearance.Button
            AutoCheck = False
            TextAlign = ContentAlignment.MiddleCenter
            TextImageRelation = TextImageRelation.ImageAboveText
            Values = New ButtonValues(Me, AddressOf ShowImage)
        End Sub

        Public ReadOnly Property Values As ButtonValues
        Public ReadOnly Property StateCommon As New PaletteTriple
        Public ReadOnly Property StateNormal As New PaletteTriple
        Public ReadOnly Property StatePressed As New PaletteTriple
        Public ReadOnly Property StateTracking As New PaletteTriple
        Public ReadOnly Property StateCheckedNormal As New PaletteTriple
        Public ReadOnly Property StateCheckedPressed As New PaletteTriple
        Public ReadOnly Property StateCheckedTracking As New PaletteTriple

        Public Shadows Property Checked As Boolean
            Get
                Return MyBase.Checked
            End Get
            Set(value As Boolean)
                If Not value AndAlso CheckSet IsNot Nothing AndAlso Not CheckSet.AllowUncheck Then Return
                MyBase.Checked = value
            End Set
        End Property

        ' Sets the state without the check set's rule; the check set unchecks the others with it.
        Friend Sub SetChecked(value As Boolean)
            MyBase.Checked = value
        End Sub

        Public Sub PerformClick()
            If CanSelect Then OnClick(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            ShowImage()
            MyBase.OnCheckedChanged(e)
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            ShowImage()
            MyBase.OnHandleCreated(e)
        End Sub

        Private Sub ShowImage()
            Dim stateImage As Image = If(MyBase.Checked, Values.ImageStates.ImageCheckedNormal, Values.ImageStates.ImageNormal)
            Image = If(stateImage, Values.Image)
        End Sub
    End Class

    ' Check buttons of which one at a time is checked.
    Public Class KryptonCheckSet
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
            CheckButtons = New KryptonCheckButtonCollection(Me)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        Public Property AllowUncheck As Boolean
        Public ReadOnly Property CheckButtons As KryptonCheckButtonCollection

        Friend Sub ButtonCheckedChanged(sender As Object, e As EventArgs)
            Dim button As KryptonCheckButton = CType(sender, KryptonCheckButton)
            If Not button.Checked Then Return
            For Each other As KryptonCheckButton In CheckButtons
                If other IsNot button Then other.SetChecked(False)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonCheckButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of KryptonCheckButton)

        Private ReadOnly _owner As KryptonCheckSet

        Friend Sub New(owner As KryptonCheckSet)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As KryptonCheckButton)
            MyBase.InsertItem(index, item)
            item.CheckSet = _owner
            AddHandler item.CheckedChanged, AddressOf _owner.ButtonCheckedChanged
        End Sub
    End Class

    ' A button on a header. It is shown as a small Button docked at the header's right.
    Public MustInherit Class ButtonSpec
        Inherits Component

        Private ReadOnly _button As New Button
        Private _enabled As ButtonEnabled = ButtonEnabled.[True]
        Private _visible As Boolean = True

        Public Event Click As EventHandler

        Protected Sub New()
            _button.AutoSize = True
            _button.AutoSizeMode = AutoSizeMode.GrowAndShrink
            _button.FlatStyle = FlatStyle.Flat
            _button.FlatAppearance.BorderSize = 0
            _button.TabStop = False
            _button.Dock = DockStyle.Right
            AddHandler _button.Click, Sub(sender As Object, e As EventArgs) OnClick(EventArgs.Empty)
        End Sub

        Public Property UniqueName As String
        Public Property Type As PaletteButtonSpecStyle

        Public Property Text As String
            Get
                Return _button.Text
            End Get
            Set(value As String)
                _button.Text = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _button.Image
            End Get
            Set(value As Image)
                _button.Image = value
            End Set
        End Property

        Public Property Enabled As ButtonEnabled
            Get
                Return _enabled
            End Get
            Set(value As ButtonEnabled)
                _enabled = value
                _button.Enabled = value <> ButtonEnabled.[False]
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                _button.Visible = value
            End Set
        End Property

        Friend ReadOnly Property Button As Button
            Get
                Return _button
            End Get
        End Property

        ' Raises Click as a click on the shown button does, if the spec is enabled and visible.
        Public Sub PerformClick()
            If _enabled <> ButtonEnabled.[False] AndAlso _visible Then OnClick(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _button.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class ButtonSpecAny
        Inherits ButtonSpec

        Public Property Style As PaletteButtonStyle
    End Class

    Public Class ButtonSpecHeaderGroup
        Inherits ButtonSpec
    End Class

    ' The button specs of a header; each one added is shown on the header.
    Public Class ButtonSpecCollection(Of T As ButtonSpec)
        Inherits System.Collections.ObjectModel.Collection(Of T)

        Private ReadOnly _header As KryptonHeader

        Friend Sub New(header As KryptonHeader)
            _header = header
        End Sub

        Public Sub AddRange(specs As T())
            For Each spec As T In specs
                Add(spec)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            _header.Controls.Add(item.Button)
        End Sub
    End Class

End Namespace
