' Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which no package registry
' here serves. Written from the program's callers in src/.
' The Values objects: the text and images a control shows. Values.Text is the control's Text.

Namespace ComponentFactory.Krypton.Toolkit

    ' Text and image of a label, check box, radio button or button.
    Public Class ContentValues
        Private ReadOnly _owner As Control
        Private ReadOnly _imageChanged As Action
        Private _image As Image

        Friend Sub New(owner As Control, imageChanged As Action)
            _owner = owner
            _imageChanged = imageChanged
        End Sub

        Public Property Text As String
            Get
                Return _owner.Text
            End Get
            Set(value As String)
                _owner.Text = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                _imageChanged()
            End Set
        End Property
    End Class

    Public Class ButtonValues
        Inherits ContentValues

        Friend Sub New(owner As Control, imageChanged As Action)
            MyBase.New(owner, imageChanged)
        End Sub

        Public ReadOnly Property ImageStates As New ButtonImageStates
    End Class

    ' Images for the states of a button; a check button shows the normal or the checked one.
    Public Class ButtonImageStates
        Public Property ImageNormal As Image
        Public Property ImagePressed As Image
        Public Property ImageTracking As Image
        Public Property ImageCheckedNormal As Image
        Public Property ImageCheckedPressed As Image
        Public Property ImageCheckedTracking As Image
    End Class

    ' Heading, description and image of a header. Heading is the header's Text.
    Public Class HeaderValues
        Private ReadOnly _owner As KryptonHeader

        Friend Sub New(owner As KryptonHeader)
            _owner = owner
        End Sub

        Public Property Heading As String
            Get
                Return _owner.Text
            End Get
            Set(value As String)
                _owner.Text = value
            End Set
        End Property

        Public Property Description As String
            Get
                Return _owner.Description
            End Get
            Set(value As String)
                _owner.Description = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _owner.Image
            End Get
            Set(value As Image)
                _owner.Image = value
            End Set
        End Property
    End Class

End Namespace
