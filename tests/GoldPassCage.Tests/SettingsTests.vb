Imports System.Diagnostics

''' <summary>
''' The xUnit class fixture keeps one running program for all three tests, but the constructor runs
''' again before each test, so whatever one test saves is still in the settings file when the next
''' test begins.
''' </summary>
Public Class SettingsTests
    Implements IClassFixture(Of AppWindow)
    Private ReadOnly window As AppWindow
    Private ReadOnly f As Gold_PassCage.Form1
    ''' <summary>
    ''' A new reader over the settings file the program writes, used to check what a save put on
    ''' disk.
    ''' </summary>
    Private ReadOnly ini As New Gold_PassCage.workIni.IniReader(AppWindow.SetIni)

    Public Sub New(ByVal started As AppWindow)
        window = started.Ready()
        f = window.Form
        ' The messages are read once here and the result is dropped, so the exact lists asserted
        ' later should hold only what the test itself caused.
        window.Messages()
        window.Open(f.TabSettings)
    End Sub

    <Fact>
    Public Sub ChangesAreMarkedUnsavedUntilSaved()
        window.Raise(f.chbOnTop, "OnClick")
        Assert.Equal("Stav nastavení: Neuložené změny", window.Read(Function() f.KryptonLabel24.Text))
        Assert.True(window.Read(Function() f.btnSetSave.Visible))
        window.Act(Sub()
                       f.numOpacity.Value = 80
                       f.numJméno.Value = 2
                       f.numHeslo.Value = 5
                       f.numClear.Value = 9
                   End Sub)
        window.Raise(f.chbNašeptávání, "OnClick")
        window.Click(f.TabSettings, f.btnSetSave)
        ' Each key pairs with the control set above, in the same order: Opac with numOpacity 80,
        ' SecUsername with numJméno 2, SecPassword with numHeslo 5 and SecClear with numClear 9.
        Assert.Equal({80, 2, 5, 9}, {"Opac", "SecUsername", "SecPassword", "SecClear"}.Select(Function(key) ini.ReadInteger("General", key, 0)))
        Assert.Equal({"True", "False"}, {ini.ReadString("General", "OnTop", ""), ini.ReadString("General", "ShowInWhisper", "")})
        Assert.Equal("Stav nastavení: Změny uloženy", window.Read(Function() f.KryptonLabel24.Text))
    End Sub

    <Fact>
    Public Sub WhisperTimingsMustRise()
        window.Act(Sub()
                       ' The timings 5, 5 and 9 do not rise strictly, unlike the 2, 5 and 9 that
                       ' pass above, so the save is refused.
                       f.numJméno.Value = 5
                       f.numHeslo.Value = 5
                       f.numClear.Value = 9
                   End Sub)
        window.Click(f.TabSettings, f.btnSetSave)
        Assert.Equal({"Chybné načasování našeptávání."}, window.Messages())
        ' The refused value is not written, so the file still holds 0 or whatever an earlier test
        ' saved.
        Assert.NotEqual(5, ini.ReadInteger("General", "SecUsername", 0))
    End Sub

    <Fact>
    Public Sub ThePasswordFileIsExportedAndImported()
        ' With the file missing, the export has to refuse before it offers any file dialog.
        File.Delete(AppWindow.PassFile)
        window.Click(f.TabSettings, f.KryptonButton18)
        Assert.Equal({"Soubor s hesly nelze exportovat, protože neexistuje"}, window.Messages())
        File.WriteAllText(AppWindow.PassFile, "archive")
        Dim exported As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".gpc")
        ' The answer is queued ahead of the click that asks for it.
        window.AnswerFile(exported)
        window.Click(f.TabSettings, f.KryptonButton18)
        Assert.Equal("archive", File.ReadAllText(exported))
        File.WriteAllText(exported, "imported")
        window.AnswerFile(exported)
        ' Yes confirms replacing the current password file, and its old content, archive, is then
        ' expected in the user folder as backup-passfile.gpc.
        window.Answer("Yes")
        window.Click(f.TabSettings, f.KryptonButton19)
        Assert.Equal("imported", File.ReadAllText(AppWindow.PassFile))
        Assert.Equal("archive", File.ReadAllText(Path.Combine(AppWindow.UserFolder, "backup-passfile.gpc")))
        Assert.Equal("Soubor s hesly importován", window.Messages().Last())
    End Sub
End Class

Public Class TrayTests
    <Fact>
    Public Sub MinimizedToTheTrayTheWindowHidesAndTheTrayIconBringsItBack()
        ' Minimizing needs a window manager, as on the desktop the program runs on.
        Using windowManager As Process = Process.Start(New ProcessStartInfo("openbox") With {.UseShellExecute = False}), window As New SeededWindow(Sub() File.WriteAllLines(AppWindow.SetIni, {"[General]", "HideToSysTray=True"}))
            Dim f = window.Ready().Form
            ' The user minimizes the window in use; a window manager started after it does not focus it.
            window.Act(Sub() f.Activate())
            window.Act(Sub() f.WindowState = FormWindowState.Minimized)
            window.WaitFor(Function() Not f.Visible, 10)
            Assert.True(window.Read(Function() f.niNotify.Visible))
            window.Raise(f.niNotify, "OnClick")
            Assert.True(window.Read(Function() f.Visible AndAlso f.WindowState = FormWindowState.Normal))
            Assert.False(window.Read(Function() f.niNotify.Visible))
            ' The window is closed while the window manager still runs, and because leaving the
            ' Using block does not end the openbox process, it is killed here.
            window.Dispose()
            windowManager.Kill()
        End Using
    End Sub
End Class
