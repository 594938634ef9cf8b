''' <summary>
''' These tests check the program's start: the tab layout, the start counter, the jump-list argument
''' and the start-up write check. Each fixture starts the program once for its test class, after an
''' optional action that prepares files. StartWindow seeds the statistics with four starts and a
''' last start time, so one start must show 5 and the seeded time. ActivationStartWindow passes
''' actme with no seeding, and SeededWindow takes any preparing action, so a single test can start
''' its own program inside a Using block.
''' </summary>
Public Class StartWindow
    Inherits AppWindow

    Public Sub New()
        MyBase.New(Sub() File.WriteAllLines(SetIni, {"[Stat]", "StSum=4", "StLast=1.2.2026 10:00:00"}))
    End Sub
End Class

Public Class StartTests
    Implements IClassFixture(Of StartWindow)
    Private ReadOnly window As AppWindow
    Private ReadOnly f As Gold_PassCage.Form1

    Public Sub New(ByVal started As StartWindow)
        window = started.Ready()
        f = window.Form
        window.Messages()
    End Sub

    <Fact>
    Public Sub OpensWithSixTabsThatSwitch()
        Assert.Equal("Gold! PassCage 1.2.1", window.Read(Function() f.Text))
        ' The pages are listed in the order their indices 0 to 5 in TabPages must follow.
        Dim pages = {f.TabHome, f.XtraTabPage2, f.XtraTabPage1, f.TabActivation, f.TabSettings, f.TabAbout}
        For i As Integer = 0 To pages.Length - 1
            Assert.Same(pages(i), f.XtraTabControl2.TabPages(i))
        Next
        ' Walking backwards selects the last page first, and after that each selection moves to a
        ' different page.
        For Each page In pages.Reverse()
            window.Act(Sub() f.XtraTabControl2.SelectedTabPage = page)
            Assert.Same(page, window.Read(Function() f.XtraTabControl2.SelectedTabPage))
        Next
    End Sub

    <Fact>
    Public Sub EachStartIsCountedAndThePreviousOneShown()
        ' The seeded count of 4 plus this start gives 5, and the time shown is the seeded one, the
        ' previous start, not the current one.
        Assert.Equal("5", window.Read(Function() f.lblStatSumStart.Text))
        Assert.Equal("1.2.2026 10:00:00", window.Read(Function() f.lblStatLastStart.Text))
        Dim ini As New Gold_PassCage.workIni.IniReader(AppWindow.SetIni)
        Assert.Equal(5, ini.ReadInteger("Stat", "StSum", 0))
    End Sub

    <Fact>
    Public Sub TheActivateButtonOpensTheActivationTab()
        window.Click(f.TabHome, f.btnAktivovat)
        Assert.Same(f.TabActivation, window.Read(Function() f.XtraTabControl2.SelectedTabPage))
    End Sub

    <Fact>
    Public Sub WithoutAMailProgramTheMailButtonSaysSo()
        window.Click(f.TabAbout, f.KryptonButton2)
        Assert.Equal({"Nelze spustit asociovaný program pro příkaz ""mailto:"""}, window.Messages())
    End Sub
End Class

''' <summary>The program started with the argument actme, as its jump list's "Aktivovat program" starts it.</summary>
Public Class ActivationStartWindow
    Inherits AppWindow

    Public Sub New()
        MyBase.New(Nothing, "actme")
    End Sub
End Class

Public Class LicenceStartTests
    Implements IClassFixture(Of ActivationStartWindow)
    Private ReadOnly window As AppWindow

    Public Sub New(ByVal started As ActivationStartWindow)
        ' Ready is not called here, so the test below can still see the form before the nag ends.
        window = started
    End Sub

    <Fact>
    Public Sub WithoutAKeyTheWindowWaitsForTheNagToEnd()
        Dim f = window.Form
        ' While the nag runs, the form is disabled and the activation panel has this colour.
        Assert.False(window.Read(Function() f.Enabled))
        Assert.Equal(Color.FromArgb(255, 128, 255), window.Read(Function() f.panAktiv.StateCommon.Back.Color1))
        window.Ready()
        Assert.Equal(100, window.Read(Function() f.ProgressBar1.Value))
    End Sub

    <Fact>
    Public Sub TheArgumentActmeOpensTheActivationTab()
        Assert.Same(window.Form.TabActivation, window.Read(Function() window.Form.XtraTabControl2.SelectedTabPage))
    End Sub
End Class

Public Class SeededWindow
    Inherits AppWindow

    Public Sub New(ByVal prepare As Action)
        MyBase.New(prepare)
    End Sub
End Class

Public Class WriteCheckTests
    <Fact>
    Public Sub AnUnwritableFolderDisablesTheTabsThatWrite()
        ' A file named as this month's number stands where the start's write check makes a folder.
        Dim blocker As String = Path.Combine(AppWindow.Folder, CStr(Now.Month))
        Using window As New SeededWindow(Sub() File.WriteAllText(blocker, ""))
            Assert.StartsWith("Chyba 53/001", window.Messages().Single())
            Dim enabled = window.Read(Function() Enumerable.Range(0, 6).Select(Function(i) window.Form.XtraTabControl2.TabPages(i).PageEnabled).ToArray())
            ' Only the first and last pages, home and about, stay enabled.
            Assert.Equal({True, False, False, False, False, True}, enabled)
        End Using
        ' The blocking file is removed only after the window is gone, so later starts can create
        ' the folder.
        File.Delete(blocker)
    End Sub
End Class
