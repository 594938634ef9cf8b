' Stand-in for Microsoft.WindowsAPICodePack.Taskbar (Windows taskbar jump lists), which no package
' registry here serves and which has no taskbar to write to on this machine: the jump list only keeps
' the categories and links it is given.
Namespace Microsoft.WindowsAPICodePack.Taskbar

    Public Class JumpListLink
        Public Property Path As String
        Public Property Title As String
        Public Property Arguments As String

        Public Sub New(ByVal pathValue As String, ByVal titleValue As String)
            Path = pathValue
            Title = titleValue
        End Sub
    End Class

    Public Class JumpListCustomCategory
        Public ReadOnly Property Name As String
        Public ReadOnly Property Items As New List(Of JumpListLink)

        Public Sub New(ByVal categoryName As String)
            Name = categoryName
        End Sub

        Public Sub AddJumpListItems(ByVal ParamArray links As JumpListLink())
            Items.AddRange(links)
        End Sub
    End Class

    Public Class JumpList
        Public ReadOnly Property Categories As New List(Of JumpListCustomCategory)

        Public Shared Function CreateJumpList() As JumpList
            Return New JumpList
        End Function

        Public Sub ClearAllUserTasks()
            Categories.Clear()
        End Sub

        Public Sub AddCustomCategories(ByVal ParamArray newCategories As JumpListCustomCategory())
            Categories.AddRange(newCategories)
        End Sub

        Public Sub Refresh()
        End Sub
    End Class

End Namespace
