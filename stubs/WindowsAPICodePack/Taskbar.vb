' Stands in for Microsoft.WindowsAPICodePack.Taskbar, which no package registry here serves. The
' Windows taskbar is a host, not something this machine has: the stand-in keeps the progress state
' and the jump list it is given, so they can be read back. Written from the program's callers in
' src/ (Form1.SettingsAndActions.vb, Form1.Start.vb, Form1.TaskRun.vb, Form1.StopAndSavedTasks.vb).

Namespace Microsoft.WindowsAPICodePack.Taskbar

    Public Enum TaskbarProgressBarState
        NoProgress = 0
        Indeterminate = 1
    End Enum

    Public Class TaskbarManager

        Public Shared ReadOnly Property Instance As New TaskbarManager

        Private _progressState As TaskbarProgressBarState = TaskbarProgressBarState.NoProgress

        Private Sub New()
        End Sub

        ''' <summary>The state last given to SetProgressState.</summary>
        Public ReadOnly Property ProgressState As TaskbarProgressBarState
            Get
                Return _progressState
            End Get
        End Property

        Public Sub SetProgressState(state As TaskbarProgressBarState)
            _progressState = state
        End Sub

    End Class

    Public Class JumpList

        Private Shared _refreshedCategories As New List(Of JumpListCustomCategory)
        Private ReadOnly _categories As New List(Of JumpListCustomCategory)

        Private Sub New()
        End Sub

        ''' <summary>The categories the taskbar would show: those of the jump list last refreshed.</summary>
        Public Shared ReadOnly Property RefreshedCategories As IReadOnlyList(Of JumpListCustomCategory)
            Get
                Return _refreshedCategories.AsReadOnly()
            End Get
        End Property

        Public Shared Function CreateJumpList() As JumpList
            Return New JumpList
        End Function

        Public ReadOnly Property Categories As IReadOnlyList(Of JumpListCustomCategory)
            Get
                Return _categories.AsReadOnly()
            End Get
        End Property

        Public Sub ClearAllUserTasks()
            ' User tasks are a list of their own, apart from the custom categories; the program
            ' adds none (its tasks are a custom category), so there is nothing to clear.
        End Sub

        Public Sub AddCustomCategories(ParamArray customCategories As JumpListCustomCategory())
            _categories.AddRange(customCategories)
        End Sub

        ''' <summary>Hands the jump list to the taskbar: it replaces what RefreshedCategories shows.</summary>
        Public Sub Refresh()
            _refreshedCategories = New List(Of JumpListCustomCategory)(_categories)
        End Sub

    End Class

    Public Class JumpListCustomCategory

        Private ReadOnly _links As New List(Of JumpListLink)

        Public Sub New(categoryName As String)
            Name = categoryName
        End Sub

        Public ReadOnly Property Name As String

        Public ReadOnly Property Links As IReadOnlyList(Of JumpListLink)
            Get
                Return _links.AsReadOnly()
            End Get
        End Property

        Public Sub AddJumpListItems(ParamArray items As JumpListLink())
            _links.AddRange(items)
        End Sub

    End Class

    Public Class JumpListLink

        Public Sub New(pathValue As String, titleValue As String)
            Path = pathValue
            Title = titleValue
        End Sub

        Public Property Path As String
        Public Property Title As String
        Public Property Arguments As String

    End Class

End Namespace
