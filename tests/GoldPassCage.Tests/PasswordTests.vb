Public Class PasswordTests
    Implements IClassFixture(Of AppWindow)
    Private Const Master As String = "tajne1"
    Private ReadOnly window As AppWindow
    Private ReadOnly f As Gold_PassCage.Form1

    Public Sub New(ByVal started As AppWindow)
        window = started.Ready()
        f = window.Form
        window.Messages()
    End Sub

    <Fact>
    Public Sub CtrlCOnTheAddressButtonCopiesTheAddress()
        window.Unlock(Master)
        window.AddEntry("Banka", "https://bank.example", "alice", "Heslo123", Master)
        window.Act(Sub() f.lbZáznamy.SelectedItem = "Banka")
        window.PressKeys(f.KryptonButton11, Keys.Control Or Keys.C)
        Assert.Equal("https://bank.example", window.Read(Function() Clipboard.GetText()))
    End Sub

    <Fact>
    Public Sub StrengthBarsRateTheirPasswordFields()
        window.Unlock(Master)
        window.Act(Sub() f.tbEditPass.Text = "abc")
        Dim weak As Integer = window.Read(Function() f.pbPassStrongEdit.Value)
        window.Act(Sub() f.tbEditPass.Text = "Tr0ub4dor&3x")
        Assert.InRange(weak, 1, 40)
        Assert.Equal(100, window.Read(Function() f.pbPassStrongEdit.Value))
        window.AddEntry("Slabé", "", "bob", "abc", Master)
        Assert.Equal(weak, window.Read(Function() f.pbPassStrong.Value))
    End Sub
End Class
