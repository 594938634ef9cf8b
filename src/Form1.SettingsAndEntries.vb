Imports System.Xml.Serialization
Imports System.IO
Imports Microsoft.Win32
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports Ionic.Zip
Imports Ionic.Zlib

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Fills MYjumplist, which zápisJumplistu must have created first. Categories are added in
    ''' display order: the favourite note when configured, then the task links, then the online
    ''' link. Refresh commits them.
    ''' </summary>
    Private Sub WriteJumpList()
        'vytvoření prázdných kategorií
        Dim objcustomcategory1 As New JumpListCustomCategory("Úkoly")
        Dim objcustomcategory2 As JumpListCustomCategory
        Dim objcustomcategory3 As New JumpListCustomCategory("Nejoblíbenější poznámka")
        'zapsání do jumplist
        If ini.ReadString("JumpList", "Item1Name", "") <> "" And My.Computer.FileSystem.FileExists(ini.ReadString("JumpList", "Item1Path", "")) = True Then
            ' The favourite link is built only when the INI name is non-empty and the INI path
            ' points to an existing file. Both operands of "And" are evaluated, and an empty path
            ' makes FileExists return False.
            Dim objjle As New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly.Location, Me.Text)
            objjle.Title = ini.ReadString("JumpList", "Item1Name", "")
            ' The quotes keep a path containing spaces as a single command-line argument for the
            ' relaunched executable.
            objjle.Arguments = """" & ini.ReadString("JumpList", "Item1Path", "") & """"
            objcustomcategory3.AddJumpListItems(objjle)
            MYjumplist.AddCustomCategories(objcustomcategory3)
        End If
        'načtení
        Dim objjle1 As New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly.Location, Me.Text)
        ' Each task link starts this same executable. The argument keyword (actme, backup or
        ' manager) is the only thing that tells the new instance which action was chosen.
        objjle1.Title = "Aktivovat program"
        objjle1.Arguments = "actme"
        objcustomcategory1.AddJumpListItems(objjle1)
        Dim objjle2 As New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly.Location, Me.Text)
        objjle2.Title = "Zálohování poznámek"
        objjle2.Arguments = "backup"
        objcustomcategory1.AddJumpListItems(objjle2)
        Dim objjle3 As New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly.Location, Me.Text)
        objjle3.Title = "Manažer poznámek"
        objjle3.Arguments = "manager"
        objcustomcategory1.AddJumpListItems(objjle3)

        MYjumplist.AddCustomCategories(objcustomcategory1)

        ' The online category holds a single link whose target is a web address instead of the
        ' executable.
        objcustomcategory2 = New JumpListCustomCategory("Online")
        objcustomcategory2.AddJumpListItems(New JumpListLink("http:\\programweb.example", "Navštívit web programu"))
        MYjumplist.AddCustomCategories(objcustomcategory2)

        ' The categories added above appear on the taskbar only once Refresh writes the list.
        MYjumplist.Refresh()
    End Sub

    ''' <summary>
    ''' Creates the jump list and clears its user tasks. On any exception it disables the timer, so
    ''' later ticks do not try again.
    ''' </summary>
    Public Sub zápisJumplistu()
        Try
            MYjumplist = JumpList.CreateJumpList
            MYjumplist.ClearAllUserTasks()
        Catch ex As Exception
            timZápisJumplistu.Enabled = False
        End Try
    End Sub

    ''' <summary>
    ''' The timer is switched off both before and after the call, so each enabling of the timer
    ''' produces a single run of zápisJumplistu.
    ''' </summary>
    Private Sub timZápisJumplistu_Tick(sender As Object, e As EventArgs) Handles timZápisJumplistu.Tick
        timZápisJumplistu.Enabled = False
        zápisJumplistu()
        timZápisJumplistu.Enabled = False
    End Sub


    ''' <summary>
    ''' Flags unsaved changes by colouring the panel and showing the save button, without changing
    ''' the status text.
    ''' </summary>
    Private Sub KryptonNumericUpDown1_ValueChanged(sender As Object, e As EventArgs)
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        btnSetSave.Visible = True
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' The three timing values must rise strictly: numJméno &lt; numHeslo &lt; numClear. For
    ''' example, 2, 4, 6 is accepted, while 3, 3, 5 or 4, 2, 6 shows the timing error and nothing is
    ''' saved.
    ''' </summary>
    Private Sub btnSetSave_Click(sender As Object, e As EventArgs) Handles btnSetSave.Click
        If numJméno.Value < numHeslo.Value And numHeslo.Value < numClear.Value Then

        Else
            MsgBox("Chybné načasování našeptávání.")
            Exit Sub
        End If
        'zápis změn
        ini.Write("General", "Opac", CStr(numOpacity.Value))
        ' Checkbox states are written as Booleans. Later reads convert the stored text with CBool,
        ' using "True" or "False" as defaults.
        ini.Write("General", "OnTop", chbOnTop.Checked)
        ini.Write("General", "OnTask", chbInTask.Checked)
        ini.Write("General", "HideToSysTray", chbHideToSysTray.Checked)
        ini.Write("General", "ShowInWhisper", chbNašeptávání.Checked)
        ' Str adds a leading space for the sign of a non-negative number, so 4 is stored as " 4".
        ' CStr, used for Opac, adds no space.
        ini.Write("General", "SecUsername", Str(numJméno.Value))
        ini.Write("General", "SecPassword", Str(numHeslo.Value))
        ini.Write("General", "SecClear", Str(numClear.Value))
        'vzhled
        KryptonLabel24.Text = "Stav nastavení: Změny uloženy"
        ' Puts the panel back to its normal colour and hides the save button until the next
        ' change.
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
        btnSetSave.Visible = False
        Me.Refresh()
    End Sub


    ''' <summary>
    ''' Flags the change and applies the on-top setting to the window at once; only the save button
    ''' writes it to the INI.
    ''' </summary>
    Private Sub chbOnTop_CheckedChanged(sender As Object, e As EventArgs) Handles chbOnTop.CheckedChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Me.Refresh()
        If chbOnTop.Checked = True Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If
    End Sub

    ''' <summary>
    ''' Taskbar visibility follows the checkbox immediately, and saving it is a separate step.
    ''' </summary>
    Private Sub chbInTask_CheckedChanged(sender As Object, e As EventArgs) Handles chbInTask.CheckedChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Me.Refresh()
        If chbInTask.Checked = True Then
            Me.ShowInTaskbar = True
        Else
            Me.ShowInTaskbar = False
        End If
    End Sub

    ''' <summary>
    ''' Only flags the change. Form1_Deactivate reads HideToSysTray from the INI, so the new value
    ''' waits for a save.
    ''' </summary>
    Private Sub chbHideToSysTray_CheckedChanged(sender As Object, e As EventArgs) Handles chbHideToSysTray.CheckedChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Brings the window back from the tray. It removes the icon, shows the form, restores the
    ''' taskbar button when the saved OnTask is true or missing, and leaves the minimized state.
    ''' </summary>
    Private Sub niNotify_Click(sender As Object, e As EventArgs) Handles niNotify.Click
        niNotify.Visible = False
        Me.Show()
        If CBool(ini.ReadString("General", "OnTask", "True")) Then Me.ShowInTaskbar = True
        Me.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' A double-click restores the window the same way a single click does.
    ''' </summary>
    Private Sub niNotify_DoubleClick(sender As Object, e As EventArgs) Handles niNotify.DoubleClick
        niNotify.Visible = False
        Me.Show()
        If CBool(ini.ReadString("General", "OnTask", "True")) Then Me.ShowInTaskbar = True
        Me.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' When the window is minimized and HideToSysTray is saved as true, it moves to the tray icon.
    ''' With no saved value, the default "False" keeps it on the taskbar.
    ''' </summary>
    Private Sub Form1_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        If Me.WindowState = FormWindowState.Minimized And CBool(ini.ReadString("General", "HideToSysTray", "False")) Then
            niNotify.Visible = True
            Me.Hide()
            Me.ShowInTaskbar = False
        End If
    End Sub

    ''' <summary>
    ''' The spinner is a percentage, so 60 sets Opacity to 0.6 immediately. The change is flagged
    ''' only for values other than 20 that also differ from the saved Opac, which defaults to 100
    ''' when the key is missing.
    ''' </summary>
    Private Sub numOpacity_ValueChanged(sender As Object, e As EventArgs) Handles numOpacity.ValueChanged
        Me.Opacity = numOpacity.Value / 100
        If numOpacity.Value <> 20 Then
            If CDbl(ini.ReadString("General", "Opac", "100")) <> numOpacity.Value Then
                panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
                KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
                btnSetSave.Visible = True
                Me.Refresh()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the program's web page; a failure to launch it is ignored.
    ''' </summary>
    Private Sub KryptonButton3_Click(sender As Object, e As EventArgs) Handles KryptonButton3.Click
        Try
            Process.Start("http:\\programweb.example")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Starts a mail message through the mailto handler and shows a message if no handler can be
    ''' launched.
    ''' </summary>
    Private Sub KryptonButton2_Click(sender As Object, e As EventArgs) Handles KryptonButton2.Click
        Try
            Process.Start("mailto:info@programweb.example")
        Catch ex As Exception
            MsgBox("Nelze spustit asociovaný program pro příkaz ""mailto:""")
        End Try

    End Sub

    ''' <summary>
    ''' The selected title feeds two places. tbTitle's change handler loads the details, and
    ''' tbSmazat is read by the delete flow. An index of -1 after the list is cleared throws, and
    ''' the exception is swallowed here.
    ''' </summary>
    Private Sub lbZáznamy_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbZáznamy.SelectedIndexChanged
        Try
            tbTitle.Text = CStr(lbZáznamy.Items(lbZáznamy.SelectedIndex))
            tbSmazat.Text = CStr(lbZáznamy.Items(lbZáznamy.SelectedIndex))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads the section named by the current title, giving empty text for a missing section or
    ''' key. inipass must already have been loaded by the unlock handler.
    ''' </summary>
    Private Sub tbTitle_TextChanged(sender As Object, e As EventArgs) Handles tbTitle.TextChanged
        tbUrl.Text = inipass.ReadString(tbTitle.Text, "Url", "")
        tbUsername.Text = inipass.ReadString(tbTitle.Text, "Username", "")
        tbPassword.Text = inipass.ReadString(tbTitle.Text, "Password", "")
        tbComment.Text = inipass.ReadString(tbTitle.Text, "Comment", "")
        If KryptonCheckButton1.Checked = True Then
            tbPassword.PasswordChar = "•"c
        Else
            ' A zero character turns masking off, so the password shows as plain text while
            ' KryptonCheckButton1 is unchecked.
            tbPassword.PasswordChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Checks the title, user name, matching confirmation and non-empty password in that order, and
    ''' stops at the first failure. A mismatch also empties both password boxes. Any non-empty
    ''' matching password passes.
    ''' </summary>
    Private Sub KryptonButton4_Click(sender As Object, e As EventArgs) Handles KryptonButton4.Click
        Dim vysl As String = ""
        If tbEditTitle.Text = "" Then
            vysl = "Prázdný nadpis není povolen"
        Else
            If tbEditUsername.Text = "" Then
                vysl = "Prázdné uživatelské jméno není povoleno"
            Else
                If tbEditPass2.Text <> tbEditPass.Text Then
                    vysl = "Hesla nejsou shodná"
                    tbEditPass2.Text = ""
                    tbEditPass.Text = ""
                Else
                    If tbEditPass.Text = "" Then
                        vysl = "Heslo není zadáno"
                    End If
                End If
            End If
        End If
        If vysl <> "" Then
            MsgBox(vysl)
            Exit Sub
        End If

        ' Centres the password panel over KryptonGroup15. CInt rounds halves to even, so (401 -
        ' 200) / 2 = 100.5 becomes 100. The group stays hidden while the panel is up.
        panWrite.Location = New Point(CInt((KryptonGroup15.Size.Width - panWrite.Size.Width) / 2), CInt((KryptonGroup15.Size.Height - panWrite.Size.Height) / 2))
        panWrite.Visible = True
        tbZápisPass.Text = ""
        tbZápisPass.Focus()
        KryptonGroup15.Visible = False
    End Sub

    ''' <summary>
    ''' Unlocks the store. It extracts the per-user archive beside the executable using the typed
    ''' password, then opens the extracted pass.dll as inipass.
    ''' </summary>
    Private Sub KryptonButton5_Click(sender As Object, e As EventArgs) Handles KryptonButton5.Click
        Try
            ' My.User.Name can contain a domain and a backslash, so this folder may be nested. Any
            ' failure to create it is ignored.
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & My.User.Name)
        Catch ex As Exception

        End Try

        Dim ZipToExtract As String = My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc"
        Using Zip1 As ZipFile = ZipFile.Read(ZipToExtract)
            Zip1.Password = inputPass.Text
            Dim zipEntry As ZipEntry
            ' Extraction happens per entry. Success shows the entry group and hides the login
            ' panel. An exception with the message "bad password" shows the wrong-password box;
            ' other errors show their own message.
            For Each zipEntry In Zip1
                Try
                    zipEntry.Extract(My.Application.Info.DirectoryPath, ExtractExistingFileAction.OverwriteSilently)
                    inipass = New workIni.IniReader(My.Application.Info.DirectoryPath & "\pass.dll")
                    KryptonGroup15.Visible = True
                    panPass.Visible = False
                Catch ex As Exception
                    If ex.Message = "bad password" Then
                        MsgBox("Chybné heslo", MsgBoxStyle.Critical, "Chyba")
                    Else
                        MsgBox(ex.Message)
                    End If
                End Try
            Next
        End Using

        'vypsání názvů
        lbZáznamy.Items.Clear()
        ' Fills the list with one item per INI section, reading the section names again for each
        ' index.
        For i As Integer = 0 To inipass.GetSectionNames.Count - 1
            lbZáznamy.Items.Add(inipass.GetSectionNames()(i))
        Next


    End Sub

    ''' <summary>
    ''' Enter submits the unlock password.
    ''' </summary>
    Private Sub inputPass_KeyDown(sender As Object, e As KeyEventArgs) Handles inputPass.KeyDown
        If e.KeyCode = Keys.Enter Then
            KryptonButton5_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Saves a new or changed entry. The typed password is first proven by extracting the archive
    ''' into a scratch "test" folder, which is removed again. Only after that is the INI written and
    ''' re-archived.
    ''' </summary>
    Private Sub KryptonButton6_Click(sender As Object, e As EventArgs) Handles KryptonButton6.Click
        Dim ZipToExtract As String = My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc"
        Dim weUnzip As Boolean = True
        Using Zip1 As ZipFile = ZipFile.Read(ZipToExtract)
            Zip1.Password = tbZápisPass.Text
            Dim zipEntry As ZipEntry
            For Each zipEntry In Zip1
                Try
                    Try
                        ' weUnzip turns False before each extraction and back to True only when it
                        ' succeeds. A wrong password therefore leaves it False, and the method
                        ' exits without writing anything.
                        weUnzip = False
                        zipEntry.Extract(My.Application.Info.DirectoryPath & "\test", ExtractExistingFileAction.OverwriteSilently)
                        weUnzip = True
                        My.Computer.FileSystem.DeleteDirectory(My.Application.Info.DirectoryPath & "\test", FileIO.DeleteDirectoryOption.DeleteAllContents)
                    Catch ex As Exception
                        MsgBox("Chybné heslo", MsgBoxStyle.Critical, "Chyba")

                    End Try
                Catch ex As Exception

                End Try
            Next
        End Using

        If weUnzip = True Then
            Try

                ' Writes into the section named by the title, overwriting these keys if that title
                ' already exists.
                inipass.Write(tbEditTitle.Text, "Url", tbEditUrl.Text)
                inipass.Write(tbEditTitle.Text, "Username", tbEditUsername.Text)
                inipass.Write(tbEditTitle.Text, "Password", tbEditPass.Text)
                inipass.Write(tbEditTitle.Text, "Comment", tbEditComment.Text)

                ' The archive is rebuilt holding only pass.dll at its root, encrypted with WinZip
                ' AES-128 under the verified password, and saved over the old per-user file.
                Using zip As ZipFile = New ZipFile()
                    zip.CompressionLevel = CompressionLevel.BestSpeed
                    zip.Password = tbZápisPass.Text
                    zip.Encryption = EncryptionAlgorithm.WinZipAes128
                    zip.AddFile(My.Application.Info.DirectoryPath & "\pass.dll", "")
                    zip.Save(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc")
                End Using
                panWrite.Visible = False
                KryptonGroup15.Visible = True
                'vyprázdnění
                KryptonLabel42.Text = "Vytvoření nového záznamu"
                ' Emptying the title first guarantees a TextChanged on the next line even when the
                ' title is unchanged, which reloads the details. The new title must be copied
                ' before tbEditTitle is cleared.
                tbTitle.Text = ""
                tbTitle.Text = tbEditTitle.Text
                tbEditTitle.Text = ""
                tbEditUrl.Text = ""
                tbEditUsername.Text = ""
                tbEditComment.Text = ""
                tbEditPass2.Text = ""
                tbEditPass.Text = ""
                'vypsání názvů
                lbZáznamy.Items.Clear()
                For i As Integer = 0 To inipass.GetSectionNames.Count - 1
                    lbZáznamy.Items.Add(inipass.GetSectionNames()(i))
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Enter submits the archive password for saving.
    ''' </summary>
    Private Sub tbZápisPass_KeyDown(sender As Object, e As KeyEventArgs) Handles tbZápisPass.KeyDown
        If e.KeyCode = Keys.Enter Then
            KryptonButton6_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Deletion requires activation, a selected entry and then a Yes answer before the password
    ''' panel appears.
    ''' </summary>
    Private Sub KryptonButton7_Click(sender As Object, e As EventArgs) Handles KryptonButton7.Click
        If aktivováno = False Then
            MsgBox("Tato akce vyžaduje aktivaci")
            Exit Sub
        End If
        ' tbSmazat is set by the list selection and emptied after a deletion, so the user must
        ' pick an entry again.
        If tbSmazat.Text = "" Then
            MsgBox("Nejprve vyberte záznam ze seznamu")
            Exit Sub
        End If
        If MsgBox("Opravdu chcete vybraný záznam smazat?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            panDelete.Location = New Point(CInt((KryptonGroup15.Size.Width - panDelete.Size.Width) / 2), CInt((KryptonGroup15.Size.Height - panDelete.Size.Height) / 2))
            panDelete.Visible = True
            tbDelete.Text = ""
            tbDelete.Focus()
            KryptonGroup15.Visible = False
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected entry after the same trial-extraction password check used for saving,
    ''' then rewrites the archive under the typed password.
    ''' </summary>
    Private Sub KryptonButton8_Click(sender As Object, e As EventArgs) Handles KryptonButton8.Click
        Dim ZipToExtract As String = My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc"
        Dim weUnzip As Boolean = True
        Using Zip1 As ZipFile = ZipFile.Read(ZipToExtract)
            Zip1.Password = tbDelete.Text
            Dim zipEntry As ZipEntry
            For Each zipEntry In Zip1
                Try
                    Try
                        weUnzip = False
                        zipEntry.Extract(My.Application.Info.DirectoryPath & "\test", ExtractExistingFileAction.OverwriteSilently)
                        weUnzip = True
                        My.Computer.FileSystem.DeleteDirectory(My.Application.Info.DirectoryPath & "\test", FileIO.DeleteDirectoryOption.DeleteAllContents)
                    Catch ex As Exception
                        MsgBox("Chybné heslo", MsgBoxStyle.Critical, "Chyba")

                    End Try
                Catch ex As Exception

                End Try
            Next
        End Using

        If weUnzip = True Then
            Try

                ' Drops the whole INI section named in tbSmazat.
                inipass.DeleteSection(tbSmazat.Text)

                Using zip As ZipFile = New ZipFile()
                    zip.CompressionLevel = CompressionLevel.BestSpeed
                    zip.Password = tbDelete.Text
                    zip.Encryption = EncryptionAlgorithm.WinZipAes128
                    zip.AddFile(My.Application.Info.DirectoryPath & "\pass.dll", "")
                    zip.Save(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc")
                End Using
                panDelete.Visible = False
                KryptonGroup15.Visible = True
                'vypsání názvů
                lbZáznamy.Items.Clear()
                For i As Integer = 0 To inipass.GetSectionNames.Count - 1
                    lbZáznamy.Items.Add(inipass.GetSectionNames()(i))
                Next
                'vymazáních poznámek
                tbTitle.Text = ""
                ' Empties every display box, edit box and tbSmazat, so nothing from the deleted
                ' entry stays on screen and it cannot be deleted a second time.
                tbUrl.Text = ""
                tbUsername.Text = ""
                tbComment.Text = ""
                tbPassword.Text = ""
                tbEditTitle.Text = ""
                tbEditUrl.Text = ""
                tbEditUsername.Text = ""
                tbEditComment.Text = ""
                tbEditPass2.Text = ""
                tbEditPass.Text = ""
                tbSmazat.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Enter confirms the deletion password.
    ''' </summary>
    Private Sub tbDelete_KeyDown(sender As Object, e As KeyEventArgs) Handles tbDelete.KeyDown
        If e.KeyCode = Keys.Enter Then
            KryptonButton8_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Opens the password-change panel centred over the entry group, with empty boxes and focus on
    ''' the current password.
    ''' </summary>
    Private Sub KryptonButton9_Click(sender As Object, e As EventArgs) Handles KryptonButton9.Click
        panZněnaHesla.Location = New Point(CInt((KryptonGroup15.Size.Width - panZněnaHesla.Size.Width) / 2), CInt((KryptonGroup15.Size.Height - panZněnaHesla.Size.Height) / 2))
        panZněnaHesla.Visible = True
        tbLastPass.Text = ""
        tbNewPass.Text = ""
        tbNewPass2.Text = ""
        tbLastPass.Focus()
        KryptonGroup15.Visible = False
    End Sub

    ''' <summary>
    ''' Enter moves focus from the current password to the new password.
    ''' </summary>
    Private Sub tbLastPass_KeyDown(sender As Object, e As KeyEventArgs) Handles tbLastPass.KeyDown
        If e.KeyCode = Keys.Enter Then
            tbNewPass.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus on to the confirmation box.
    ''' </summary>
    Private Sub tbNewPass_KeyDown(sender As Object, e As KeyEventArgs) Handles tbNewPass.KeyDown
        If e.KeyCode = Keys.Enter Then
            tbNewPass2.Focus()
        End If
    End Sub

End Class
