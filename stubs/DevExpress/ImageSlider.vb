' Stands in for the DevExpress image slider (DevExpress.XtraEditors.Controls.ImageSlider and
' DevExpress.Utils.Drawing.ImageLayoutMode), which no package registry here serves. Written from the
' program's callers in src/ (Form1.ConditionsAndPagesLayout.Designer.vb,
' Form1.ActivationLayout.Designer.vb, Form1.TabChange.vb, Form1.UpdateAndActivation.vb,
' Form1.SettingsAndActions.vb, Form1.PlayerAndWakeUp.vb).
' The slider shows one image of Images at a time. SlideNext and SlidePrev step to the next or
' previous image and stop at the last or first one; they work while the control is disabled
' (the designer disables every slider, and the program still slides them). Adding to an empty
' slider shows the first image. Slides are not animated.

Namespace DevExpress.Utils.Drawing

    Public Enum ImageLayoutMode
        ' The image at its own size, centred, cut off where it does not fit.
        MiddleCenter = 0
        ' The image centred, shrunk to fit (keeping its proportions) when it is larger.
        Squeeze = 1
    End Enum

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Class ImageSlider
        Inherits Control

        Private ReadOnly _images As ImageCollection
        Private _currentIndex As Integer = -1
        Private _layoutMode As DevExpress.Utils.Drawing.ImageLayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter

        Public Sub New()
            _images = New ImageCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public ReadOnly Property Images As ImageCollection
            Get
                Return _images
            End Get
        End Property

        ' The index in Images of the image shown; -1 when Images is empty.
        Public ReadOnly Property CurrentImageIndex As Integer
            Get
                Return _currentIndex
            End Get
        End Property

        Public ReadOnly Property CurrentImage As Image
            Get
                If _currentIndex < 0 Then Return Nothing
                Return _images(_currentIndex)
            End Get
        End Property

        Public Property LayoutMode As DevExpress.Utils.Drawing.ImageLayoutMode
            Get
                Return _layoutMode
            End Get
            Set(value As DevExpress.Utils.Drawing.ImageLayoutMode)
                _layoutMode = value
                Invalidate()
            End Set
        End Property

        Public Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        ' Milliseconds a slide would take; kept, not animated.
        Public Property AnimationTime As Integer = 700

        Public Property ScrollButtonFadeAnimationTime As Integer

        Public Sub SlideNext()
            If _currentIndex < _images.Count - 1 Then
                _currentIndex += 1
                Invalidate()
            End If
        End Sub

        Public Sub SlidePrev()
            If _currentIndex > 0 Then
                _currentIndex -= 1
                Invalidate()
            End If
        End Sub

        ' Keeps the same image shown when Images changes, or the nearest one when it is removed.
        Friend Sub ImagesChanged(insertedAt As Integer, removedAt As Integer)
            If insertedAt >= 0 AndAlso insertedAt <= _currentIndex Then _currentIndex += 1
            If removedAt >= 0 AndAlso removedAt < _currentIndex Then _currentIndex -= 1
            If _currentIndex < 0 AndAlso _images.Count > 0 Then _currentIndex = 0
            If _currentIndex > _images.Count - 1 Then _currentIndex = _images.Count - 1
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.Clear(BackColor)
            Dim picture As Image = CurrentImage
            If picture Is Nothing Then Return
            Dim pictureWidth As Integer = picture.Width
            Dim pictureHeight As Integer = picture.Height
            If _layoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze AndAlso (pictureWidth > Width OrElse pictureHeight > Height) Then
                Dim scale As Double = Math.Min(Width / pictureWidth, Height / pictureHeight)
                pictureWidth = CInt(pictureWidth * scale)
                pictureHeight = CInt(pictureHeight * scale)
            End If
            g.DrawImage(picture, (Width - pictureWidth) \ 2, (Height - pictureHeight) \ 2, pictureWidth, pictureHeight)
        End Sub

        Public Class ImageCollection
            Inherits System.Collections.ObjectModel.Collection(Of Image)

            Private ReadOnly _owner As ImageSlider

            Friend Sub New(owner As ImageSlider)
                _owner = owner
            End Sub

            Protected Overrides Sub InsertItem(index As Integer, item As Image)
                MyBase.InsertItem(index, item)
                _owner.ImagesChanged(index, -1)
            End Sub

            Protected Overrides Sub SetItem(index As Integer, item As Image)
                MyBase.SetItem(index, item)
                _owner.ImagesChanged(-1, -1)
            End Sub

            Protected Overrides Sub RemoveItem(index As Integer)
                MyBase.RemoveItem(index)
                _owner.ImagesChanged(-1, index)
            End Sub

            Protected Overrides Sub ClearItems()
                MyBase.ClearItems()
                _owner.ImagesChanged(-1, -1)
            End Sub

        End Class

    End Class

End Namespace
