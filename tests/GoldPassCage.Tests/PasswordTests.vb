''' <summary>
''' Drives the passwords tab of one window that all tests in the class share, through the AppWindow
''' helpers. Most tests start with Unlock, which opens the tab and enters the master password,
''' creating it when the tab asks for a new one. They then add entries with AddEntry and check
''' controls, message boxes, the clipboard and pass.dll. Since the window and its files outlive each
''' test, tests use distinct entry titles and restore the master password when they change it. The
''' constructor drops earlier message boxes so each test's assertions see only its own.
''' </summary>
Public Class PasswordTests
    Implements IClassFixture(Of AppWindow)
    Private Const Master As String = "tajne1"
    Private ReadOnly window As AppWindow
    Private ReadOnly f As Gold_PassCage.Form1
    ''' <summary>
    ''' Saved entries are read back from pass.dll in the application folder; ClosingTests expects
    ''' that file to exist only while the tab is unlocked.
    ''' </summary>
    Private ReadOnly entries As New Gold_PassCage.workIni.IniReader(Path.Combine(AppWindow.Folder, "pass.dll"))

    Public Sub New(ByVal started As AppWindow)
        window = started.Ready()
        f = window.Form
        window.Messages()
    End Sub

    <Fact>
    Public Sub TheMasterPasswordIsCreatedOnceLongEnoughAndTypedTwice()
        ' Without a password file, the master password is created anew by this test.
        File.Delete(AppWindow.PassFile)
        window.Open(f.XtraTabPage2)
        ' Both failing attempts run in one call: the first is too short, the second typed
        ' differently. Each shows one box, in that order.
        window.Act(Sub()
                       f.tbNewPass.Text = "abc"
                       f.tbNewPass2.Text = "abc"
                       f.btnVytvořeníHesla.PerformClick()
                       f.tbNewPass.Text = "tajne1"
                       f.tbNewPass2.Text = "tajne2"
                       f.btnVytvořeníHesla.PerformClick()
                   End Sub)
        Assert.Equal({"Heslo je příliš krátké", "Nová hesla se neshodují"}, window.Messages())
        ' Neither failed attempt may write the password file.
        Assert.False(File.Exists(AppWindow.PassFile))
        window.Act(Sub() f.tbNewPass2.Text = Master)
        ' Enter in the repeat field must act as the create button.
        window.PressKeys(f.tbNewPass2, Keys.Enter)
        Assert.True(File.Exists(AppWindow.PassFile))
        Assert.True(window.Read(Function() f.KryptonGroup15.Visible))
    End Sub

    <Fact>
    Public Sub UnlockingListsTheEntriesAndAWrongPasswordIsRefused()
        window.Unlock(Master)
        window.AddEntry("Banka", "https://bank.example", "alice", "abc", Master)
        ' Reopening the tab through the home tab leads to the master-password prompt, which the
        ' wrong password below is typed into.
        window.Open(f.XtraTabPage2)
        window.Act(Sub() f.inputPass.Text = "spatne")
        window.PressKeys(f.inputPass, Keys.Enter)
        Assert.Equal({"Chybné heslo"}, window.Messages())
        Assert.False(window.Read(Function() f.KryptonGroup15.Visible))
        window.Act(Sub() f.inputPass.Text = Master)
        window.PressKeys(f.inputPass, Keys.Enter)
        Assert.True(window.Read(Function() f.KryptonGroup15.Visible))
        Assert.Contains("Banka", window.Read(Function() f.lbZáznamy.Items.Cast(Of String)().ToList()))
    End Sub

    <Fact>
    Public Sub SelectingAnEntryShowsItsFields()
        window.Unlock(Master)
        window.AddEntry("Pošta", "https://mail.example", "bob", "Heslo123", Master)
        window.Act(Sub() f.lbZáznamy.SelectedItem = "Pošta")
        ' AddEntry sets no comment, so the comment field is expected empty.
        Assert.Equal({"https://mail.example", "bob", "Heslo123", ""}, window.Read(Function() {f.tbUrl.Text, f.tbUsername.Text, f.tbPassword.Text, f.tbComment.Text}))
    End Sub

    <Fact>
    Public Sub AnEntryIsCheckedBeforeItIsSaved()
        window.Unlock(Master)
        ' Each pair holds title, user name, password and repeat, with the single message that set
        ' must give.
        Dim attempts = {({"", "u", "p", "p"}, "Prázdný nadpis není povolen"),
                        ({"t", "", "p", "p"}, "Prázdné uživatelské jméno není povoleno"),
                        ({"t", "u", "p", "q"}, "Hesla nejsou shodná"),
                        ({"t", "u", "", ""}, "Heslo není zadáno")}
        For Each attempt In attempts
            window.Act(Sub()
                           f.tbEditTitle.Text = attempt.Item1(0)
                           f.tbEditUsername.Text = attempt.Item1(1)
                           f.tbEditPass.Text = attempt.Item1(2)
                           f.tbEditPass2.Text = attempt.Item1(3)
                           f.KryptonButton4.PerformClick()
                       End Sub)
            Assert.Equal({attempt.Item2}, window.Messages())
            ' A failed check must not open the panel where AddEntry would type the master
            ' password.
            Assert.False(window.Read(Function() f.panWrite.Visible))
        Next
        Assert.Equal("", window.Read(Function() f.tbEditPass.Text & f.tbEditPass2.Text))
    End Sub

    <Fact>
    Public Sub AnEntryIsSavedUnderTheMasterPasswordAndCanBeChanged()
        window.Unlock(Master)
        window.AddEntry("Obchod", "https://shop.example", "carol", "abc", Master)
        Assert.Contains("Obchod", window.Read(Function() f.lbZáznamy.Items.Cast(Of String)().ToList()))
        ' Saving under a wrong master password shows one box, and pass.dll must keep the old
        ' address.
        window.AddEntry("Obchod", "https://shop2.example", "carol", "abc", "spatne")
        Assert.Equal({"Chybné heslo"}, window.Messages())
        Assert.Equal("https://shop.example", entries.ReadString("Obchod", "Url", ""))
        window.Act(Sub() f.tbZápisPass.Text = Master)
        ' Typing the right password into the same field and pressing Enter completes the pending
        ' save. Unlocking again then shows the new address in pass.dll.
        window.PressKeys(f.tbZápisPass, Keys.Enter)
        window.Unlock(Master)
        Assert.Equal("https://shop2.example", entries.ReadString("Obchod", "Url", ""))
    End Sub

    <Fact>
    Public Sub AnEntryIsCopiedIntoTheEditFieldsAndClearedAfterAQuestion()
        window.Unlock(Master)
        window.Click(f.XtraTabPage2, f.KryptonButton14)
        Assert.Equal({"Nejprve vyberte záznam, který chcete editovat"}, window.Messages())
        window.AddEntry("Kopie", "https://copy.example", "dave", "abc", Master)
        window.Click(f.XtraTabPage2, f.KryptonButton14)
        Assert.Equal({"Kopie", "https://copy.example", "dave", "abc"}, window.Read(Function() {f.tbEditTitle.Text, f.tbEditUrl.Text, f.tbEditUsername.Text, f.tbEditPass2.Text}))
        ' No answer is queued, so AnswerDialogs presses the question's last button, and the fields
        ' must stay filled.
        window.Click(f.XtraTabPage2, f.KryptonButton16)
        Assert.Equal("Kopie", window.Read(Function() f.tbEditTitle.Text))
        window.Answer("Yes")
        ' With "Yes" queued, the same button must clear the fields.
        window.Click(f.XtraTabPage2, f.KryptonButton16)
        Assert.Equal("", window.Read(Function() f.tbEditTitle.Text & f.tbEditUrl.Text & f.tbEditPass.Text))
    End Sub

    <Fact>
    Public Sub DeletingAndWhisperingNeedActivation()
        window.Unlock(Master)
        window.AddEntry("Tajné", "https://secret.example", "eve", "abc", Master)
        window.Click(f.XtraTabPage2, f.KryptonButton7)
        window.Click(f.XtraTabPage2, f.KryptonButton10)
        ' Without activation, the delete and whisper buttons each only show a box, and the entry
        ' stays in pass.dll.
        Assert.Equal({"Tato akce vyžaduje aktivaci", "Tato akce vyžaduje aktivaci"}, window.Messages())
        Assert.Equal("eve", entries.ReadString("Tajné", "Username", ""))
        window.Click(f.XtraTabPage2, f.KryptonButton15)
        ' Exactly one box is expected, and it must start with the instructions' first words.
        Assert.StartsWith("1. Otevře se", window.Messages().Single())
    End Sub

    <Fact>
    Public Sub TheMasterPasswordIsChangedAfterTheOldOneIsProven()
        window.Unlock(Master)
        window.AddEntry("Změna", "https://change.example", "frank", "abc", Master)
        window.Click(f.XtraTabPage2, f.KryptonButton9)
        ' Fills the old password, the new one and its repeat, then presses Enter in the repeat
        ' field to submit.
        Dim change = Sub(old As String, new1 As String, new2 As String)
                         window.Act(Sub()
                                        f.tbLastPass.Text = old
                                        f.tbNewPass.Text = new1
                                        f.tbNewPass2.Text = new2
                                    End Sub)
                         window.PressKeys(f.tbNewPass2, Keys.Enter)
                     End Sub
        change("spatne", "nove1", "nove1")
        change(Master, "abc", "abc")
        change(Master, "nove1", "nove2")
        ' In order: a wrong old password, a new one that is too short, then a repeat that differs,
        ' each giving one box.
        Assert.Equal({"Chybné heslo", "Heslo je příliš krátké", "Nová hesla se neshodují"}, window.Messages())
        change(Master, "nove1", "nove1")
        Assert.True(window.Read(Function() f.KryptonGroup15.Visible))
        window.Unlock("nove1")
        ' The entry must still list after unlocking with the new password, so changing the
        ' password keeps the entries.
        Assert.Contains("Změna", window.Read(Function() f.lbZáznamy.Items.Cast(Of String)().ToList()))
        window.Click(f.XtraTabPage2, f.KryptonButton9)
        ' Changes back to Master so the other tests can still unlock the shared window. No box is
        ' expected.
        change("nove1", Master, Master)
        Assert.Empty(window.Messages())
    End Sub

    <Fact>
    Public Sub EnterInTheOldAndNewPasswordMovesToTheNextField()
        window.Unlock(Master)
        window.Click(f.XtraTabPage2, f.KryptonButton9)
        ' Enter in the old and new fields moves the focus on instead of submitting.
        window.PressKeys(f.tbLastPass, Keys.Enter)
        Assert.True(window.Read(Function() f.tbNewPass.Focused))
        window.PressKeys(f.tbNewPass, Keys.Enter)
        Assert.True(window.Read(Function() f.tbNewPass2.Focused))
    End Sub

    <Fact>
    Public Sub TheCopyButtonsCopyTheSelectedEntry()
        window.Unlock(Master)
        window.Click(f.XtraTabPage2, f.KryptonButton12)
        ' With no entry chosen, copying shows one box.
        Assert.Equal({"Žádná data ke kopírování. Nejprve vyberte záznam"}, window.Messages())
        window.AddEntry("Schránka", "https://clip.example", "grace", "Heslo456", Master)
        window.Click(f.XtraTabPage2, f.KryptonButton12)
        ' The clipboard is read on the window's thread, which is single-threaded apartment (STA)
        ' as Clipboard requires.
        Assert.Equal("grace", window.Read(Function() Clipboard.GetText()))
        window.Click(f.XtraTabPage2, f.KryptonButton13)
        Assert.Equal("Heslo456", window.Read(Function() Clipboard.GetText()))
        window.Click(f.XtraTabPage2, f.KryptonButton11)
        Assert.Equal("https://clip.example", window.Read(Function() Clipboard.GetText()))
    End Sub

    <Fact>
    Public Sub CtrlCOnTheAddressButtonCopiesTheAddress()
        window.Unlock(Master)
        window.AddEntry("Banka", "https://bank.example", "alice", "Heslo123", Master)
        window.Act(Sub() f.lbZáznamy.SelectedItem = "Banka")
        ' PressKeys calls OnKeyDown directly, so Ctrl+C reaches the button without its having the
        ' focus.
        window.PressKeys(f.KryptonButton11, Keys.Control Or Keys.C)
        Assert.Equal("https://bank.example", window.Read(Function() Clipboard.GetText()))
    End Sub

    <Fact>
    Public Sub TheMaskSwitchShowsAndHidesThePasswords()
        window.Unlock(Master)
        ' A check button is toggled through OnClick. The first toggle must unmask both password
        ' fields, with no password char, and change the button's first letter.
        window.Raise(f.KryptonCheckButton1, "OnClick")
        Assert.Equal({ChrW(0), ChrW(0), "Vypnuto"(0)}, window.Read(Function() {f.tbPassword.PasswordChar, f.tbEditPass.PasswordChar, f.KryptonCheckButton1.Text(0)}))
        window.Raise(f.KryptonCheckButton1, "OnClick")
        Assert.Equal({"•"c, "•"c, "Z"c}, window.Read(Function() {f.tbPassword.PasswordChar, f.tbEditPass.PasswordChar, f.KryptonCheckButton1.Text(0)}))
    End Sub

    <Fact>
    Public Sub StrengthBarsRateTheirPasswordFields()
        window.Unlock(Master)
        window.Act(Sub() f.tbEditPass.Text = "abc")
        ' The weak rating is read before the field changes, so it can be compared later with the
        ' saved entry's bar.
        Dim weak As Integer = window.Read(Function() f.pbPassStrongEdit.Value)
        window.Act(Sub() f.tbEditPass.Text = "Tr0ub4dor&3x")
        Assert.InRange(weak, 1, 40)
        Assert.Equal(100, window.Read(Function() f.pbPassStrongEdit.Value))
        window.AddEntry("Slabé", "", "bob", "abc", Master)
        ' After saving, the list's strength bar must give the same value the edit bar gave for
        ' "abc".
        Assert.Equal(weak, window.Read(Function() f.pbPassStrong.Value))
    End Sub
End Class
