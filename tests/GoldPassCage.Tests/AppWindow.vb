Imports System.Linq
Imports System.Reflection
Imports System.Threading
Imports Gold_PassCage

''' <summary>
''' Shows Form1 on a UI thread of its own, from a clean application folder, as the program's start
''' shows it; waits until the licence nag lets the window go and answers the message boxes it opens.
''' </summary>
Public Class AppWindow
    Implements IDisposable

    Public Shared ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    ' The application framework signs the Windows user in before the start; My.User.Name is "host\user".
    Public Shared ReadOnly UserName As String = SignIn()
    Public Shared ReadOnly UserFolder As String = Path.Combine(Folder, UserName.Replace("\"c, "/"c))
    Public Shared ReadOnly PassFile As String = Path.Combine(UserFolder, "passfile.gpc")
    Public Shared ReadOnly SetIni As String = Path.Combine(Folder, "set.ini")

    Public Form As Form1
    Private ReadOnly shown As New ManualResetEventSlim()
    Private ReadOnly answers As New Queue(Of String)
    Private ReadOnly messageTexts As New List(Of String)
    Private ReadOnly answered As New HashSet(Of Form)

    Private Shared Function SignIn() As String
        AppDomain.CurrentDomain.SetPrincipalPolicy(Security.Principal.PrincipalPolicy.WindowsPrincipal)
        Return Gold_PassCage.My.MyProject.User.Name
    End Function

    Public Sub New()
        Me.New(Nothing)
    End Sub

    ''' <param name="prepare">What a test puts into the folder before the start.</param>
    ''' <param name="arguments">The program's command-line arguments.</param>
    Protected Sub New(ByVal prepare As Action, ByVal ParamArray arguments As String())
        For Each leftover In {"set.ini", "pass.dll", "dwn.txt", "dwn", CStr(Now.Month)}
            If File.Exists(Path.Combine(Folder, leftover)) Then File.Delete(Path.Combine(Folder, leftover))
        Next
        For Each leftover In {Path.Combine(Folder, UserName.Split("\"c)(0)), Path.Combine(Folder, "test"), Path.Combine(Folder, CStr(Now.Month))}
            If Directory.Exists(leftover) Then Directory.Delete(leftover, True)
        Next
        If prepare IsNot Nothing Then prepare()
        commandLine = New ObjectModel.ReadOnlyCollection(Of String)(arguments)
        Dim ui As New Thread(AddressOf Run)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        shown.Wait()
    End Sub

    Private ReadOnly commandLine As ObjectModel.ReadOnlyCollection(Of String)

    Private Sub Run()
        ' The application framework hands the program its arguments, as its start does; My.Application
        ' is one for each thread.
        GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(Gold_PassCage.My.MyProject.Application, commandLine)
        Form = New Form1()
        Dim watcher As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler watcher.Tick, AddressOf AnswerDialogs
        watcher.Start()
        AddHandler Form.Shown, Sub() shown.Set()
        Application.Run(Form)
    End Sub

    ''' <summary>Waits until the window is enabled, which the licence nag delays about 10 s.</summary>
    Public Function Ready() As AppWindow
        WaitFor(Function() Form.Enabled)
        Return Me
    End Function

    ''' <summary>The answer (a button's text) to the next message box; without one the last button is pressed.</summary>
    Public Sub Answer(ByVal button As String)
        SyncLock answers
            answers.Enqueue(button)
        End SyncLock
    End Sub

    ''' <summary>The file to give the next open or save dialog.</summary>
    Public Sub AnswerFile(ByVal file As String)
        SyncLock answers
            fileAnswers.Enqueue(file)
        End SyncLock
    End Sub
    Private ReadOnly fileAnswers As New Queue(Of String)

    ''' <summary>The text of every message box shown so far; reading it forgets them.</summary>
    Public Function Messages() As List(Of String)
        SyncLock messageTexts
            Dim seen As New List(Of String)(messageTexts)
            messageTexts.Clear()
            Return seen
        End SyncLock
    End Function

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Dim textField As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim buttons As List(Of Button) = dialog.Controls.OfType(Of Button)().ToList()
            If dialog.InvokeRequired Then Continue For
            If textField Is Nothing AndAlso dialog.Visible AndAlso dialog.GetType().Name = "DialogForm" AndAlso answered.Add(dialog) Then
                ' A file dialog: the file name goes into the box beside "File name:", then Open or Save.
                Dim label As Label = dialog.Controls.OfType(Of Label)().First(Function(l) l.Text = "File name:")
                Dim nameBox As ComboBox = dialog.Controls.OfType(Of ComboBox)().OrderBy(Function(c) Math.Abs(c.Top - label.Top)).First()
                SyncLock answers
                    nameBox.Text = fileAnswers.Dequeue()
                End SyncLock
                buttons.First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                Continue For
            End If
            If textField Is Nothing OrElse Not dialog.Visible OrElse buttons.Count = 0 OrElse Not answered.Add(dialog) Then Continue For
            SyncLock messageTexts
                messageTexts.Add(CStr(textField.GetValue(dialog)))
            End SyncLock
            Dim choice As Button = buttons.Last()
            SyncLock answers
                If answers.Count > 0 Then
                    Dim wanted As String = answers.Dequeue()
                    choice = buttons.First(Function(b) b.Text = wanted)
                End If
            End SyncLock
            choice.PerformClick()
        Next
    End Sub

    ''' <summary>Runs an action on the window's thread, as a user's click or key runs.</summary>
    Public Sub Act(ByVal action As Action)
        Form.Invoke(action)
    End Sub

    Public Function Read(Of T)(ByVal value As Func(Of T)) As T
        Return CType(Form.Invoke(value), T)
    End Function

    ''' <summary>Selects a tab, then clicks a button on it.</summary>
    Public Sub Click(ByVal page As DevExpress.XtraTab.XtraTabPage, ByVal button As IButtonControl)
        Act(Sub()
                Form.XtraTabControl2.SelectedTabPage = page
                button.PerformClick()
            End Sub)
    End Sub

    ''' <summary>Opens a tab afresh, through the home tab, as a user coming back to it.</summary>
    Public Sub Open(ByVal page As DevExpress.XtraTab.XtraTabPage)
        Act(Sub()
                Form.XtraTabControl2.SelectedTabPage = Form.TabHome
                Form.XtraTabControl2.SelectedTabPage = page
            End Sub)
    End Sub

    ''' <summary>Opens the passwords tab and unlocks it; the first time it creates the master password.</summary>
    Public Sub Unlock(ByVal master As String)
        Open(Form.XtraTabPage2)
        Act(Sub()
                If Form.panPass.Visible Then
                    Form.inputPass.Text = master
                    Form.KryptonButton5.PerformClick()
                Else
                    Form.tbNewPass.Text = master
                    Form.tbNewPass2.Text = master
                    Form.btnVytvořeníHesla.PerformClick()
                End If
            End Sub)
    End Sub

    ''' <summary>Fills the edit fields of the unlocked passwords tab and saves the entry.</summary>
    Public Sub AddEntry(ByVal title As String, ByVal url As String, ByVal user As String, ByVal password As String, ByVal master As String)
        Act(Sub()
                Form.tbEditTitle.Text = title
                Form.tbEditUrl.Text = url
                Form.tbEditUsername.Text = user
                Form.tbEditPass.Text = password
                Form.tbEditPass2.Text = password
                Form.KryptonButton4.PerformClick()
                Form.tbZápisPass.Text = master
                Form.KryptonButton6.PerformClick()
            End Sub)
    End Sub

    ''' <summary>Presses keys on a control that has the focus.</summary>
    Public Sub PressKeys(ByVal target As Control, ByVal keys As Keys)
        Dim onKeyDown As MethodInfo = GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance)
        Act(Sub() onKeyDown.Invoke(target, {New KeyEventArgs(keys)}))
    End Sub

    ''' <summary>
    ''' Raises an event as the system does: OnClick for a control that is not a button (a check button,
    ''' the tray icon), OnDeactivate for a window the window manager minimizes.
    ''' </summary>
    Public Sub Raise(ByVal target As Object, ByVal handler As String)
        Dim onEvent As MethodInfo = target.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing)
        Act(Sub() onEvent.Invoke(target, {EventArgs.Empty}))
    End Sub

    Public Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 30)
        Dim limit As Date = Now.AddSeconds(seconds)
        While Not Read(condition)
            If Now > limit Then Throw New TimeoutException("The window did not get there in " & seconds & " s")
            Thread.Sleep(100)
        End While
    End Sub

    ''' <summary>Closes the window once the nag lets it (a disabled window does not close).</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Not closed Then Ready().Act(Sub() Form.Close())
        closed = True
    End Sub
    Private closed As Boolean
End Class
