' Handles the password screen's buttons: it sets or changes the master password, masks password
' boxes, copies entry fields to the clipboard, loads an entry for editing and runs a timed
' clipboard helper. The master password is checked and set as the WinZip AES-128 password of
' passfile.gpc, kept in a folder named after the current user; the archive holds pass.dll from the
' application folder. The clipboard helper starts in KryptonButton10_Click, which fills
' NotifyJmenoAHeslo. timNašeptávání_Tick then drives it through three interval states and turns
' the timer off at the end.
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices
Imports Gold_PassCage.Crypter
Imports Gold_PassCage.workIni
Imports Ionic.Zip

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' The button caption picks the mode. "Ok" means a master password exists and must be verified
    ''' before it is replaced. Any other caption creates the first archive, then sets the caption to
    ''' "Ok".
    ''' </summary>
    Private Sub btnVytvořeníHesla_Click(sender As Object, e As EventArgs)
        Select Case btnVytvořeníHesla.Text
            Case "Ok"
                Dim fileName As String = My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc"
                Dim passtest As Boolean = True
                ' The old password is verified by extracting each entry with tbLastPass as the zip
                ' password. A wrong password makes Extract throw, which shows "Chybné heslo" and
                ' leaves the handler before anything is written.
                Using zip1 As ZipFile = ZipFile.Read(fileName)
                    zip1.Password = tbLastPass.Text
                    Dim entry As ZipEntry
                    ' If the archive has no entries, the loop body never runs and passtest stays
                    ' True, so the old-password check passes.
                    For Each entry In zip1
                        Try
                            Try
                                passtest = False
                                entry.Extract(My.Application.Info.DirectoryPath & "\test", ExtractExistingFileAction.OverwriteSilently)
                                passtest = True
                                ' The scratch "test" folder is deleted after each entry, so the
                                ' extracted copy does not stay in the application folder.
                                My.Computer.FileSystem.DeleteDirectory(My.Application.Info.DirectoryPath & "\test", FileIO.DeleteDirectoryOption.DeleteAllContents)
                            Catch ex As Exception
                                MsgBox("Chybné heslo", vbCritical, "Chyba")
                                Exit Sub
                            End Try
                        Catch ex As Exception

                        End Try
                    Next
                End Using
                ' The new password needs at least four characters and must equal the confirmation.
                ' For example, "abc" fails on length, and "abcd" against "abce" fails the match.
                ' Either failure clears passtest, so nothing is saved.
                If tbNewPass.Text.Length < 4 Then
                    MsgBox("Heslo je příliš krátké")
                    passtest = False
                Else
                    If tbNewPass.Text <> tbNewPass2.Text Then
                        MsgBox("Nová hesla se neshodují", vbCritical)
                        passtest = False
                    End If
                End If
                If passtest Then
                    Try
                        ' The archive is rebuilt from scratch over passfile.gpc, so pass.dll is
                        ' encrypted under the new password. The empty directory path puts the
                        ' entry at the archive root.
                        Using zip As ZipFile = New ZipFile
                            zip.CompressionLevel = Ionic.Zlib.CompressionLevel.BestSpeed
                            ' tbNewPass2 equals tbNewPass at this point, because the match check
                            ' above passed.
                            zip.Password = tbNewPass2.Text
                            zip.Encryption = EncryptionAlgorithm.WinZipAes128
                            zip.AddFile(My.Application.Info.DirectoryPath & "\pass.dll", "")
                            zip.Save(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc")
                        End Using
                        panZněnaHesla.Visible = False
                        KryptonGroup15.Visible = True
                        lbZáznamy.Items.Clear()
                        ' The entry list is refilled from the section names of inipass after the
                        ' save.
                        For i = 0 To inipass.GetSectionNames.Count - 1
                            lbZáznamy.Items.Add(inipass.GetSectionNames(i))
                        Next
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                Else
                End If
            ' First-time setup applies the same length and match rules but asks for no old
            ' password.
            Case Else
                Dim passtest As Boolean = True
                If tbNewPass.Text.Length < 4 Then
                    MsgBox("Heslo je příliš krátké")
                    passtest = False
                Else
                    If tbNewPass.Text <> tbNewPass2.Text Then
                        MsgBox("Nová hesla se neshodují", vbCritical)
                        passtest = False
                    End If
                End If
                Try
                    ' pass.dll is refreshed by copying Gold! Activator.exe over it, overwriting
                    ' any existing copy. If the copy throws, the error is swallowed and AddFile
                    ' below uses whatever pass.dll is present.
                    My.Computer.FileSystem.CopyFile((My.Application.Info.DirectoryPath & "\Gold! Activator.exe"), (My.Application.Info.DirectoryPath & "\pass.dll"), True)
                Catch ex As Exception

                End Try
                If passtest = True Then


                    Try
                        Using zip As ZipFile = New ZipFile()
                            zip.CompressionLevel = Ionic.Zlib.CompressionLevel.BestSpeed
                            zip.Password = tbNewPass.Text
                            zip.Encryption = EncryptionAlgorithm.WinZipAes128
                            zip.AddFile(My.Application.Info.DirectoryPath & "\pass.dll", "")
                            zip.Save(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc")
                        End Using
                        panZněnaHesla.Visible = False
                        KryptonGroup15.Visible = True
                        ' The form switches to change-password mode: the old-password box is shown
                        ' and the caption becomes "Ok", so the next click takes the verification
                        ' path.
                        KryptonLabel62.Text = "Změna hlavního hesla"
                        tbLastPass.Visible = True
                        btnVytvořeníHesla.Text = "Ok"
                        KryptonLabel64.Text = "Staré heslo"
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If

        End Select
    End Sub

    ''' <summary>
    ''' When checked, the three password boxes are masked with a bullet. When unchecked, the mask is
    ''' cleared and the text shows plainly.
    ''' </summary>
    Private Sub KryptonCheckButton1_Click(sender As Object, e As EventArgs)
        If KryptonCheckButton1.Checked Then
            tbPassword.PasswordChar = "•"
            tbEditPass2.PasswordChar = "•"
            tbEditPass.PasswordChar = "•"
            KryptonCheckButton1.Text = "Zapnuto"
        Else
            tbPassword.PasswordChar = Nothing
            tbEditPass2.PasswordChar = ""
            tbEditPass.PasswordChar = ""
            KryptonCheckButton1.Text = "Vypnuto"
        End If
    End Sub

    ''' <summary>
    ''' An empty URL box means no entry is selected, so a message is shown instead of copying.
    ''' Clipboard errors are swallowed.
    ''' </summary>
    Private Sub KryptonButton11_Click(sender As Object, e As EventArgs)
        Try
            If tbUrl.Text = "" Then
                MsgBox("Žádná data ke kopírování. Nejprve vyberte záznam")
                Exit Sub
            Else
                My.Computer.Clipboard.SetText(tbUrl.Text)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the URL copy, for the username field.
    ''' </summary>
    Private Sub KryptonButton12_Click(sender As Object, e As EventArgs)
        Try
            If tbUsername.Text = "" Then
                MsgBox("Žádná data ke kopírování. Nejprve vyberte záznam")
                Exit Sub
            Else
                My.Computer.Clipboard.SetText(tbUsername.Text)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same pattern again, for the password field.
    ''' </summary>
    Private Sub KryptonButton13_Click(sender As Object, e As EventArgs)
        Try
            If tbPassword.Text = "" Then
                MsgBox("Žádná data ke kopírování. Nejprve vyberte záznam")
                Exit Sub
            Else
                My.Computer.Clipboard.SetText(tbPassword.Text)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Both edit password boxes get the same value, so the confirmation already matches when
    ''' editing starts.
    ''' </summary>
    Private Sub KryptonButton14_Click(sender As Object, e As EventArgs)
        If tbTitle.Text = "" Then
            MsgBox("Nejprve vyberte záznam, který chcete editovat")
        Else
            KryptonLabel42.Text = "Upravení záznamu"
            tbEditTitle.Text = tbTitle.Text
            tbEditUrl.Text = tbUrl.Text
            tbEditUsername.Text = tbUsername.Text
            tbEditComment.Text = tbComment.Text
            tbEditPass2.Text = tbPassword.Text
            tbEditPass.Text = tbPassword.Text
        End If
    End Sub

    ''' <summary>
    ''' The helper starts only when the program is activated, an entry is selected and no run is in
    ''' progress. The username and password are copied into NotifyJmenoAHeslo, so later ticks use
    ''' these values even if the shown fields change.
    ''' </summary>
    Private Sub KryptonButton10_Click(sender As Object, e As EventArgs)
        If aktivováno = False Then
            MsgBox("Tato akce vyžaduje aktivaci")
        Else
            If tbTitle.Text = "" Then
                MsgBox("Nejprve vyberte uloženou položku")
                Exit Sub
            End If
            If timNašeptávání.Enabled Then
                MsgBox("Již je spuštěno našeptávání. Počkejte prosím než bude dokončeno")
            Else
                NotifyJmenoAHeslo(0) = tbUsername.Text
                NotifyJmenoAHeslo(1) = tbPassword.Text
                Try
                    ' The URL is opened through the shell's default handler. A failure to open it
                    ' does not stop the helper.
                    Process.Start(tbUrl.Text)
                Catch ex As Exception

                End Try
                ' The last tick of each run resets the interval to 1000, so a new run starts at
                ' the username step.
                timNašeptávání.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The interval doubles as a state. Starting at 1000: after 1 s the username is copied and the
    ''' interval becomes 7000. After 7 s more the password is copied and it becomes 10000. After 10
    ''' s more the clipboard is cleared, the interval returns to 1000 and the timer stops.
    ''' </summary>
    Private Sub timNašeptávání_Tick(sender As Object, e As EventArgs)
        ' The copy steps run only while both shown fields are non-empty. Otherwise the tick moves
        ' on to the clearing step, so every run ends.
        If (tbUsername.Text <> "" And tbPassword.Text <> "") Or timNašeptávání.Interval = 10000 Then
            niNotify.Visible = True
            If timNašeptávání.Interval = 1000 Then
                Try
                    My.Computer.Clipboard.SetText(NotifyJmenoAHeslo(0))
                    niNotify.ShowBalloonTip(5, "Uživatelské jméno připraveno ve schránce", NotifyJmenoAHeslo(0), ToolTipIcon.Info)
                Catch ex As Exception

                End Try
                timNašeptávání.Interval = 7000
            ElseIf timNašeptávání.Interval = 7000 Then
                Try
                    My.Computer.Clipboard.SetText(NotifyJmenoAHeslo(1))
                    niNotify.ShowBalloonTip(5, "Heslo připraveno ve schránce", NotifyJmenoAHeslo(1), ToolTipIcon.Info)
                Catch ex As Exception

                End Try
                timNašeptávání.Interval = 10000
            ElseIf timNašeptávání.Interval = 10000 Then
                Try
                    My.Computer.Clipboard.Clear()
                Catch ex As Exception

                End Try
                timNašeptávání.Interval = 1000
                timNašeptávání.Enabled = False
                ' The tray icon is hidden again only here, at the end of a run.
                niNotify.Visible = False
            End If
        Else
            ' The clipboard is then cleared on the following tick, 10 s later.
            timNašeptávání.Interval = 10000
        End If
    End Sub

    ''' <summary>
    ''' Shows the user the three steps of the clipboard helper.
    ''' </summary>
    Private Sub KryptonButton15_Click(sender As Object, e As EventArgs)
        MsgBox("1. Otevře se inernetová adresa uložená k položce" & vbCrLf & "2. Uživatelské jméno se zkopíruje do schránky. Vložíte ho do formuláře na webu přes Ctrl+V" & vbCrLf & "3. Heslo se zkopíruje do schránky. Vložíte ho do formuláře na webu opět přes Ctrl+V" & vbCrLf & "Na to, co je právě připraveno ve schránce, jste upozorňováni zprávou z oznamovací oblasti", vbInformation, "Popis našeptávání")
    End Sub

    Private Sub KryptonButton16_Click(sender As Object, e As EventArgs)
        ' Only a Yes answer empties the edit fields and retitles the panel for a new entry. No
        ' leaves everything as it is.
        If MsgBox("Všechny neuložené změny budou zahozeny. Chcete pokračovat?", vbYesNo) = vbYes Then
            KryptonLabel42.Text = "Vytvoření nového záznamu"
            tbEditTitle.Text = ""
            tbEditUrl.Text = ""
            tbEditUsername.Text = ""
            tbEditComment.Text = ""
            tbEditPass2.Text = ""
            tbEditPass.Text = ""
        End If
    End Sub
End Class
