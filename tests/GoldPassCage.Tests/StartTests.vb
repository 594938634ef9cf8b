Public Class StartWindow
    Inherits AppWindow

    Protected Overrides Sub Prepare()
        File.WriteAllLines(SetIni, {"[Stat]", "StSum=4", "StLast=1.2.2026 10:00:00"})
    End Sub
End Class

Public Class StartTests
    Implements IClassFixture(Of StartWindow)
    Private ReadOnly window As AppWindow

    Public Sub New(ByVal started As StartWindow)
        window = started.Ready()
    End Sub

    <Fact>
    Public Sub OpensWithSixTabsThatSwitch()
        Dim f = window.Form
        Assert.Equal("Gold! PassCage 1.2.1", window.Read(Function() f.Text))
        Dim pages = {f.TabHome, f.XtraTabPage2, f.XtraTabPage1, f.TabActivation, f.TabSettings, f.TabAbout}
        For i As Integer = 0 To pages.Length - 1
            Assert.Same(pages(i), f.XtraTabControl2.TabPages(i))
        Next
        For Each page In pages.Reverse()
            window.Act(Sub() f.XtraTabControl2.SelectedTabPage = page)
            Assert.Same(page, window.Read(Function() f.XtraTabControl2.SelectedTabPage))
        Next
    End Sub

    <Fact>
    Public Sub EachStartIsCountedAndThePreviousOneShown()
        Dim f = window.Form
        Assert.Equal("5", window.Read(Function() f.lblStatSumStart.Text))
        Assert.Equal("1.2.2026 10:00:00", window.Read(Function() f.lblStatLastStart.Text))
        Dim ini As New Gold_PassCage.workIni.IniReader(AppWindow.SetIni)
        Assert.Equal(5, ini.ReadInteger("Stat", "StSum", 0))
    End Sub
End Class
