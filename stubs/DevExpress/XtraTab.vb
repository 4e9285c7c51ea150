' Stands in for the DevExpress tab control (DevExpress.XtraTab), which no package registry here
' serves. Written from the program's callers in src/ (Form1.Designer.vb, Form1.TabChange.vb,
' Form1.UpdateAndActivation.vb, Form1.Start.vb, Form1.TaskRun.vb, Form1.StopAndSavedTasks.vb).
' A page's index counts every page in TabPages, hidden ones too: a page with PageVisible = False
' gets no header but keeps its place, so the pages after it keep their indices. Only the selected
' page is shown, filling the area below a row of headers. A header click selects its page unless
' the page has PageEnabled = False.

Namespace DevExpress.XtraTab

    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)

    Public Class TabPageChangedEventArgs
        Inherits EventArgs

        Private ReadOnly _prevPage As XtraTabPage
        Private ReadOnly _page As XtraTabPage

        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            _prevPage = prevPage
            _page = page
        End Sub

        Public ReadOnly Property PrevPage As XtraTabPage
            Get
                Return _prevPage
            End Get
        End Property

        Public ReadOnly Property Page As XtraTabPage
            Get
                Return _page
            End Get
        End Property

    End Class

    Public Class XtraTabPage
        Inherits Panel

        Private _pageEnabled As Boolean = True
        Private _pageVisible As Boolean = True
        Private _image As Image

        ' Whether the page's header can be clicked to select the page.
        Public Property PageEnabled As Boolean
            Get
                Return _pageEnabled
            End Get
            Set(value As Boolean)
                _pageEnabled = value
                RefreshHeaders()
            End Set
        End Property

        ' Whether the page has a header. A hidden page still counts in TabPages.
        Public Property PageVisible As Boolean
            Get
                Return _pageVisible
            End Get
            Set(value As Boolean)
                _pageVisible = value
                RefreshHeaders()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                RefreshHeaders()
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                RefreshHeaders()
            End Set
        End Property

        Public ReadOnly Property TabControl As XtraTabControl
            Get
                Return TryCast(Parent, XtraTabControl)
            End Get
        End Property

        Private Sub RefreshHeaders()
            If TabControl IsNot Nothing Then TabControl.Invalidate()
        End Sub

    End Class

    Public Class XtraTabPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of XtraTabPage)

        Private ReadOnly _owner As XtraTabControl

        Friend Sub New(owner As XtraTabControl)
            _owner = owner
        End Sub

        Public Sub AddRange(pages As XtraTabPage())
            For Each page As XtraTabPage In pages
                Add(page)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As XtraTabPage)
            MyBase.InsertItem(index, item)
            _owner.AttachPage(item)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As XtraTabPage)
            Dim oldPage As XtraTabPage = Me(index)
            MyBase.SetItem(index, item)
            _owner.DetachPage(oldPage)
            _owner.AttachPage(item)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim page As XtraTabPage = Me(index)
            MyBase.RemoveItem(index)
            _owner.DetachPage(page)
        End Sub

        Protected Overrides Sub ClearItems()
            Dim pages As New List(Of XtraTabPage)(Me)
            MyBase.ClearItems()
            For Each page As XtraTabPage In pages
                _owner.DetachPage(page)
            Next
        End Sub

    End Class

    Public Class XtraTabControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _tabPages As XtraTabPageCollection
        Private _selectedPage As XtraTabPage
        Private _initializing As Boolean

        Public Event SelectedPageChanged As TabPageChangedEventHandler

        Public Sub New()
            _tabPages = New XtraTabPageCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Public Property PaintStyleName As String = "Default"

        Public ReadOnly Property TabPages As XtraTabPageCollection
            Get
                Return _tabPages
            End Get
        End Property

        ' The designer sets this before it adds the pages, so a page not yet in TabPages is
        ' accepted while initializing; it becomes the shown page once it is added.
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return _selectedPage
            End Get
            Set(value As XtraTabPage)
                If value Is _selectedPage Then Return
                If value IsNot Nothing AndAlso Not _initializing AndAlso Not _tabPages.Contains(value) Then Return
                Dim prevPage As XtraTabPage = _selectedPage
                _selectedPage = value
                ShowSelectedPage()
                If Not _initializing Then OnSelectedPageChanged(New TabPageChangedEventArgs(prevPage, value))
            End Set
        End Property

        ' The index in TabPages, counting hidden pages; -1 when no page is selected.
        ' An index outside TabPages is ignored.
        Public Property SelectedTabPageIndex As Integer
            Get
                Return _tabPages.IndexOf(_selectedPage)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < _tabPages.Count Then SelectedTabPage = _tabPages(value)
            End Set
        End Property

        Protected Overridable Sub OnSelectedPageChanged(e As TabPageChangedEventArgs)
            RaiseEvent SelectedPageChanged(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            If _selectedPage IsNot Nothing AndAlso Not _tabPages.Contains(_selectedPage) Then
                _selectedPage = If(_tabPages.Count > 0, _tabPages(0), Nothing)
            End If
            ShowSelectedPage()
            PerformLayout()
        End Sub

        Friend Sub AttachPage(page As XtraTabPage)
            page.Visible = page Is _selectedPage
            If Not Controls.Contains(page) Then Controls.Add(page)
            PlacePage(page)
            If _selectedPage Is Nothing Then SelectedTabPage = page
            Invalidate()
        End Sub

        Friend Sub DetachPage(page As XtraTabPage)
            If _tabPages.Contains(page) Then Return
            Controls.Remove(page)
            If page Is _selectedPage Then SelectedTabPage = If(_tabPages.Count > 0, _tabPages(0), Nothing)
            Invalidate()
        End Sub

        Private Sub ShowSelectedPage()
            For Each page As XtraTabPage In _tabPages
                page.Visible = page Is _selectedPage
            Next
            Invalidate()
        End Sub

        Private ReadOnly Property HeaderHeight As Integer
            Get
                Return Font.Height + 10
            End Get
        End Property

        Private Sub PlacePage(page As XtraTabPage)
            page.SetBounds(1, HeaderHeight, Math.Max(0, Width - 2), Math.Max(0, Height - HeaderHeight - 1))
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            For Each page As XtraTabPage In _tabPages
                PlacePage(page)
            Next
        End Sub

        ' The header of each page with PageVisible = True, left to right in TabPages order.
        Private Function HeaderRectangles() As Dictionary(Of XtraTabPage, Rectangle)
            Dim headers As New Dictionary(Of XtraTabPage, Rectangle)
            Dim x As Integer = 2
            For Each page As XtraTabPage In _tabPages
                If Not page.PageVisible Then Continue For
                Dim headerWidth As Integer = TextRenderer.MeasureText(page.Text, Font).Width + 16
                If page.Image IsNot Nothing Then headerWidth += HeaderHeight - 8
                headers(page) = New Rectangle(x, 2, headerWidth, HeaderHeight - 2)
                x += headerWidth + 2
            Next
            Return headers
        End Function

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            For Each header As KeyValuePair(Of XtraTabPage, Rectangle) In HeaderRectangles()
                If header.Value.Contains(e.Location) AndAlso header.Key.PageEnabled Then
                    SelectedTabPage = header.Key
                    Return
                End If
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.Clear(SystemColors.Control)
            g.DrawRectangle(SystemPens.ControlDark, 0, HeaderHeight - 1, Width - 1, Height - HeaderHeight)
            For Each header As KeyValuePair(Of XtraTabPage, Rectangle) In HeaderRectangles()
                Dim page As XtraTabPage = header.Key
                Dim bounds As Rectangle = header.Value
                Dim textBounds As Rectangle = bounds
                If page Is _selectedPage Then
                    g.FillRectangle(SystemBrushes.Window, bounds)
                Else
                    g.FillRectangle(SystemBrushes.ControlLight, bounds)
                End If
                g.DrawRectangle(SystemPens.ControlDark, bounds)
                If page.Image IsNot Nothing Then
                    Dim imageSize As Integer = bounds.Height - 8
                    g.DrawImage(page.Image, bounds.X + 4, bounds.Y + 4, imageSize, imageSize)
                    textBounds = New Rectangle(bounds.X + imageSize + 4, bounds.Y, bounds.Width - imageSize - 4, bounds.Height)
                End If
                Dim textColor As Color = If(page.PageEnabled, ForeColor, SystemColors.GrayText)
                TextRenderer.DrawText(g, page.Text, Font, textBounds, textColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub

    End Class

End Namespace
