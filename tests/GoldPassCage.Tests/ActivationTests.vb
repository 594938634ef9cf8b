''' <summary>
''' Checks the activation tab of one window that all tests in the class share. CheckKey types a mail
''' code and a key on the window's thread, then clicks the check button. The tests then read labels,
''' a panel colour, set.ini and the captured message boxes. The constructor drops the boxes already
''' shown, so each test sees only its own.
''' </summary>
Public Class ActivationTests
    Implements IClassFixture(Of AppWindow)
    Private ReadOnly window As AppWindow
    Private ReadOnly f As Gold_PassCage.Form1

    Public Sub New(ByVal started As AppWindow)
        window = started.Ready()
        f = window.Form
        window.Messages()
    End Sub

    Private Sub CheckKey(ByVal mailCode As String, ByVal key As String)
        window.Act(Sub()
                       f.tbActOverMail.Text = mailCode
                       f.tbActOverKlic.Text = key
                   End Sub)
        ' Click selects the activation tab in the same call, before the button is pressed.
        window.Click(f.TabActivation, f.btnOverKlic)
    End Sub

    <Fact>
    Public Sub AWrongKeyIsRefusedAndNotSaved()
        CheckKey("abcdefgh", "1234567890123456")
        Assert.Equal("Chybný aktivační klíč", window.Read(Function() f.lblActOverKlice.Text))
        Assert.Equal(Color.FromArgb(255, 128, 255), window.Read(Function() f.PanActZadávání.StateCommon.Back.Color1))
        ' A refused key must leave the Activate/Key entry of set.ini reading as empty.
        Assert.Equal("", New Gold_PassCage.workIni.IniReader(AppWindow.SetIni).ReadString("Activate", "Key", ""))
    End Sub

    <Fact>
    Public Sub AShortMailCodeOrAnEmptyKeyIsAnInputError()
        CheckKey("abc", "1234567890123456")
        CheckKey("abcdefgh", "")
        ' Each bad input shows the same input-error box once, and Messages returns both texts in
        ' the order they appeared.
        Assert.Equal({"Chyba ve vstupních datech. Překontrolujte je.", "Chyba ve vstupních datech. Překontrolujte je."}, window.Messages())
    End Sub

    <Fact>
    Public Sub TheEndKeyReadiesTheProgramForANewKey()
        window.Open(f.TabActivation)
        window.PressKeys(f.btnOverKlic, Keys.End)
        Assert.Equal("Program je připraven přijmout nový aktivační klíč", window.Read(Function() f.lblActOverKlice.Text))
    End Sub
End Class
