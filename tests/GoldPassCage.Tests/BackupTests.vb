''' <summary>
''' Starts the program with the user's Backup folder already holding two small backup files, written
''' by the prepare action before the window's thread starts, so the backups tab has something to
''' list, restore and delete. BackupTests takes this window as a shared fixture, so any copy added
''' or file deleted by one test stays in the folder for the others.
''' </summary>
Public Class BackupWindow
    Inherits AppWindow
    Public Shared ReadOnly BackupFolder As String = Path.Combine(UserFolder, "Backup")

    Public Sub New()
        MyBase.New(Sub()
                       Directory.CreateDirectory(BackupFolder)
                       File.WriteAllText(Path.Combine(BackupFolder, "2026.1.2 10-0-0-0.gpc"), "first")
                       File.WriteAllText(Path.Combine(BackupFolder, "2026.1.3 10-0-0-0.gpc"), "second")
                   End Sub)
    End Sub
End Class

''' <summary>
''' The tests share one window and one backup folder. The restore test uses the older seeded file
''' and the delete test removes the newer one, so both pass whichever runs first.
''' </summary>
Public Class BackupTests
    Implements IClassFixture(Of BackupWindow)
    Private ReadOnly window As AppWindow
    Private ReadOnly f As Gold_PassCage.Form1

    Public Sub New(ByVal started As BackupWindow)
        window = started.Ready()
        f = window.Form
        window.Messages()
    End Sub

    <Fact>
    Public Sub TheBackupButtonOfThePasswordsTabCopiesThePasswordFile()
        ' The unlock then starts from no password file, so the file compared below is the one made
        ' in this test.
        File.Delete(AppWindow.PassFile)
        window.Unlock("tajne1")
        ' The count is taken now because other tests may already have added or removed files.
        Dim before As Integer = Directory.GetFiles(BackupWindow.BackupFolder).Length
        window.Click(f.XtraTabPage2, f.KryptonButton20)
        Dim copies = Directory.GetFiles(BackupWindow.BackupFolder)
        Assert.Equal(before + 1, copies.Length)
        ' The new copy's name is not known here, so it is found by content: one file must be
        ' byte-equal to the password file.
        Assert.Contains(copies, Function(copy) File.ReadAllBytes(copy).SequenceEqual(File.ReadAllBytes(AppWindow.PassFile)))
        Assert.True(window.Read(Function() f.KryptonGroup15.Visible))
    End Sub

    <Fact>
    Public Sub OpeningTheTabListsTheBackups()
        window.Open(f.XtraTabPage1)
        Dim listed = window.Read(Function() f.listZálohy.Items.Cast(Of String)().ToList())
        Assert.Contains("2026.1.2 10-0-0-0.gpc", listed)
        ' This compares against the folder's current count, not two, because another test may have
        ' added a copy or deleted a backup.
        Assert.Equal(Directory.GetFiles(BackupWindow.BackupFolder).Length, listed.Count)
    End Sub

    <Fact>
    Public Sub RestoringReplacesThePasswordFileAndKeepsTheOldOne()
        ' Known content lets the test tell the restored file apart from the one it replaced.
        File.WriteAllText(AppWindow.PassFile, "current")
        window.Open(f.XtraTabPage1)
        window.Act(Sub() f.listZálohy.SelectedItem = "2026.1.2 10-0-0-0.gpc")
        ' The restore asks a question. The queued "Yes" answers it; with nothing queued,
        ' AnswerDialogs would press the last button.
        window.Answer("Yes")
        window.Click(f.XtraTabPage1, f.KryptonButton30)
        Assert.Equal("first", File.ReadAllText(AppWindow.PassFile))
        ' The replaced file is expected to be kept as backup-passfile.gpc in the user's folder.
        Assert.Equal("current", File.ReadAllText(Path.Combine(AppWindow.UserFolder, "backup-passfile.gpc")))
        ' Messages also holds the question's text, so only the last box is checked.
        Assert.Equal("Záloha obnovena", window.Messages().Last())
    End Sub

    <Fact>
    Public Sub DeletingRemovesTheSelectedBackupOnlyAfterOneIsChosen()
        window.Open(f.XtraTabPage1)
        window.Click(f.XtraTabPage1, f.KryptonButton21)
        ' With nothing selected, the button shows a single box and asks no question, so no answer
        ' is queued yet.
        Assert.Equal({"Nejprve vyberte zálohu ze seznamu"}, window.Messages())
        window.Act(Sub() f.listZálohy.SelectedItem = "2026.1.3 10-0-0-0.gpc")
        window.Answer("Yes")
        window.Click(f.XtraTabPage1, f.KryptonButton21)
        Assert.False(File.Exists(Path.Combine(BackupWindow.BackupFolder, "2026.1.3 10-0-0-0.gpc")))
        Dim listed = window.Read(Function() f.listZálohy.Items.Cast(Of String)().ToList())
        ' Both sides are sorted by name, so the list must match the folder exactly, whatever other
        ' tests added.
        Assert.Equal(Directory.GetFiles(BackupWindow.BackupFolder).Select(AddressOf Path.GetFileName).OrderBy(Function(n) n), listed.OrderBy(Function(n) n))
    End Sub
End Class
