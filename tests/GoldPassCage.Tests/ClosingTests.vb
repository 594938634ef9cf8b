Public Class ClosingTests
    <Fact>
    Public Sub ClosingDeletesTheUnlockedEntries()
        Using window As New AppWindow()
            window.Ready().Unlock("tajne1")
            Dim unlocked As String = Path.Combine(AppWindow.Folder, "pass.dll")
            Assert.True(File.Exists(unlocked))
            window.Dispose()
            Assert.False(File.Exists(unlocked))
        End Using
    End Sub
End Class
