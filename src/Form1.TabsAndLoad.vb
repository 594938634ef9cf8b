' Handles page switches on the second tab control and restores saved window settings when the form
' loads. Selecting page 1 checks for passfile.gpc in a per-user folder under the application
' directory: if it exists, a centered unlock panel is shown; if not, the password-change panel is
' relabelled for creating a master password. In both cases every entry and edit field is then
' cleared. Selecting page 2 lists the file names in the per-user Backup folder. Form1_Load reads
' position, size, opacity and option values from ini, each with a fallback default.
Imports os = Microsoft.WindowsAPICodePack.Shell
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports System.Net.Mail
Imports System.Media
Imports System.IO

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents KryptonLabel76 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel72 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup20 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents KryptonButton17 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel77 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pbPassStrongEdit As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents KryptonLinkLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLinkLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents pbPassStrong As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents KryptonGroup21 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton19 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel79 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton18 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel78 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents KryptonLabel80 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents KryptonGroup22 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel81 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton30 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents listZálohy As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents KryptonGroup23 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel84 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel85 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton29 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel86 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup24 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton20 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel82 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton21 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox

    'ZÁLOHA ZÁLOHOVÁNÍ
    Private Sub XtraTabControl2_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl2.SelectedPageChanged
        ' The existence of passfile.gpc decides between unlocking existing data and creating a
        ' first master password.
        If XtraTabControl2.SelectedTabPageIndex = 1 Then
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc") = True Then
                Me.KryptonGroup15.Visible = False
                ' Centers panPass inside KryptonGroup15's dimensions. For example, a 600x400 group
                ' and a 300x200 panel give (150,100). CInt rounds an odd difference's .5 to the
                ' nearest even number.
                panPass.Location = New Point(CInt((KryptonGroup15.Size.Width - panPass.Size.Width) / 2), CInt((KryptonGroup15.Size.Height - panPass.Size.Height) / 2))
                Me.panPass.Visible = True

                ' Hiding the other panels leaves only the unlock panel visible, whatever state the
                ' page was left in.
                Me.panZněnaHesla.Visible = False
                Me.panDelete.Visible = False
                Me.panWrite.Visible = False
                ' Emptying the box means the password must be typed again on every visit to this
                ' page.
                inputPass.Text = ""
                inputPass.Focus()
            Else
                ' The change-password panel is reused for first-time creation. Its labels and
                ' button text are rewritten, and tbLastPass is hidden because there is no previous
                ' password to confirm.
                Me.panZněnaHesla.Visible = True
                KryptonLabel62.Text = "Vytvoření hlavního hesla"
                KryptonLabel64.Text = "Zadejte nové heslo chránící uložená data"
                tbLastPass.Visible = False
                btnVytvořeníHesla.Text = "Vytvořit"
                panZněnaHesla.Location = New Point(CInt((KryptonGroup15.Size.Width - panZněnaHesla.Size.Width) / 2), CInt((KryptonGroup15.Size.Height - panZněnaHesla.Size.Height) / 2))
                panZněnaHesla.Visible = True
                tbNewPass.Focus()
                KryptonGroup15.Visible = False
                lbZáznamy.SelectedItem = 6
            End If

            ' These fields are cleared after either branch, so no previously typed title, URL,
            ' login or password stays on screen when the page is reopened.
            tbTitle.Text = ""
            tbUrl.Text = ""
            tbUsername.Text = ""
            tbPassword.Text = ""
            tbComment.Text = ""
            tbEditComment.Text = ""
            tbEditPass.Text = ""
            tbEditPass2.Text = ""
            tbEditTitle.Text = ""
            tbEditUrl.Text = ""
            tbEditUsername.Text = ""

        ElseIf XtraTabControl2.SelectedTabPageIndex = 2 Then

            ' Clearing first keeps repeated visits to page 2 from adding the same names again.
            listZálohy.Items.Clear()
            Dim x As Integer
            ' CreateDirectory does not fail when the folder already exists, so GetFiles below
            ' always has a folder to read. On first use the list simply stays empty.
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\Backup\")
            Dim cestaZalohy As String = My.Application.Info.DirectoryPath & "\" & My.User.Name & "\Backup\"
            ' Only files are listed, not subfolders, and only their names without the path. The
            ' loop index is 1-based, so x - 1 selects the element. GetFiles is queried again on
            ' every pass.
            For x = 1 To My.Computer.FileSystem.GetFiles(cestaZalohy).Count
                listZálohy.Items.Add(My.Computer.FileSystem.GetFileInfo(My.Computer.FileSystem.GetFiles(cestaZalohy)(x - 1)).Name)
            Next
        End If

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When the keys are missing, the form opens at (150,150).
        Me.Location = New Point(ini.ReadInteger("General", "LocX", 150), ini.ReadInteger("General", "LocY", 150)) 'Location of form
        ' Only the top-left corner is tested against the working area. For example, X = -20, or Y
        ' larger than the working-area height, resets the form to (0,0) and shows a message.
        If Me.Location.X < 0 Or Me.Location.X > My.Computer.Screen.WorkingArea.Width Or Me.Location.Y < 0 Or Me.Location.Y > My.Computer.Screen.WorkingArea.Height Then
            MsgBox("Pravděpodobně došlo k chybnému umístění okna. Jeho pozice byla resetována")
            Me.Location = New Point(0, 0)
        End If
        ' Missing size keys fall back to the form's current size, so the designer size is kept.
        Me.Size = New System.Drawing.Size(ini.ReadInteger("General", "SizX", Me.Size.Width), ini.ReadInteger("General", "SizY", Me.Size.Height))    'Size of form
        ' Opacity is stored as a whole percentage. A value of 85 becomes 0.85, and the default of
        ' 100 becomes fully opaque.
        Me.Opacity = ini.ReadInteger("General", "Opac", 100) / 100 'Opacity set by ini

        numOpacity.Value = ini.ReadInteger("General", "Opac", 100) 'Numeric Updown
        ' The stored text is converted implicitly to Boolean, so the values must read "True" or
        ' "False". Text that is not a Boolean fails the conversion.
        chbOnTop.Checked = ini.ReadString("General", "OnTop", "False")
        chbInTask.Checked = ini.ReadString("General", "OnTask", "True")
        chbHideToSysTray.Checked = ini.ReadString("General", "HideToSysTray", "False")
        chbNašeptávání.Checked = ini.ReadString("General", "ShowInWhisper", "True")
        ' The defaults are 1, 7 and 10 when the keys are absent.
        numJméno.Value = ini.ReadInteger("General", "SecUsername", 1)
        numHeslo.Value = ini.ReadInteger("General", "SecPassword", 7)
        numClear.Value = ini.ReadInteger("General", "SecClear", 10)

    End Sub


End Class
