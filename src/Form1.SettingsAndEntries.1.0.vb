Imports ComponentFactory.Krypton.Toolkit
Imports System.IO
Imports System.IO.File
Imports Ionic.Zip
Imports System.Windows


Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
    Private Sub WriteJumpList()
        Dim Task1 As New Microsoft.WindowsAPICodePack.Taskbar.JumpListCustomCategory("Úkoly")
        Dim Task2 As New Microsoft.WindowsAPICodePack.Taskbar.JumpListCustomCategory("Nejoblíbenější poznámka")
        If Not (ini.ReadString("JumpList", "Item1Name", "") = "") And FileIO.FileSystem.FileExists(ini.ReadString("JumpList", "Item1Path", "")) Then
            Dim LINK3 As New Microsoft.WindowsAPICodePack.Taskbar.JumpListLink(
    System.Reflection.Assembly.GetExecutingAssembly.Location, Me.Text)
            LINK3.Title = ini.ReadString("JumpList", "Item1Name", "")
            LINK3.Arguments = """" & ini.ReadString("JumpList", "Item1Path", "") & """"
            Task2.AddJumpListItems(LINK3)
            MYjumplist.AddCustomCategories(Task2)
        End If
        Dim LINK0 As New Microsoft.WindowsAPICodePack.Taskbar.JumpListLink(
    System.Reflection.Assembly.GetExecutingAssembly.Location, Me.Text)
        LINK0.Title = "Aktivovat program"
        LINK0.Arguments = "actme"
        Task1.AddJumpListItems(LINK0)
        Dim LINK1 As New Microsoft.WindowsAPICodePack.Taskbar.JumpListLink(
    System.Reflection.Assembly.GetExecutingAssembly.Location, Me.Text)
        LINK1.Title = "Zálohování poznámek"
        LINK1.Arguments = "backup"
        Task1.AddJumpListItems(LINK1)
        Dim LINK2 As New Microsoft.WindowsAPICodePack.Taskbar.JumpListLink(
    System.Reflection.Assembly.GetExecutingAssembly.Location, Me.Text)
        LINK2.Title = "Manažer poznámek"
        LINK2.Arguments = "manager"
        Task1.AddJumpListItems(LINK2)

        MYjumplist.AddCustomCategories(Task1)

        Dim Task3 As New Microsoft.WindowsAPICodePack.Taskbar.JumpListCustomCategory("Online")

        Dim LINK4 As New Microsoft.WindowsAPICodePack.Taskbar.JumpListLink("http:\\www.progweb.example", "Navštívit web programu")

        Task3.AddJumpListItems(LINK4)

        MYjumplist.AddCustomCategories(Task3)

        MYjumplist.Refresh()

    End Sub
    Sub zápisJumplistu()
        Try
            MYjumplist = Microsoft.WindowsAPICodePack.Taskbar.JumpList.CreateJumpList
            MYjumplist.ClearAllUserTasks()
            Exit Sub
        Catch ex As Exception
            timZápisJumplistu.Enabled = False
            Exit Sub
        End Try
    End Sub
    Private Sub timZápisJumplistu_Tick(sender As System.Object, e As System.EventArgs) Handles timZápisJumplistu.Tick
        timZápisJumplistu.Enabled = False
        zápisJumplistu()
        timZápisJumplistu.Enabled = False
    End Sub
    ''' <summary>
    ''' Flags unsaved settings by colouring the status panel and showing the save button. It leaves
    ''' the status label text as it is.
    ''' </summary>
    Private Sub KryptonNumericUpDown1_ValueChanged(sender As System.Object, e As System.EventArgs)
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        btnSetSave.Visible = True
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Stores the four general settings in the INI, passing the Decimal and Boolean values to
    ''' ini.Write as they are. It then returns the panel to its normal colour and hides the save
    ''' button until the next change.
    ''' </summary>
    Private Sub btnSetSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSetSave.Click
        ini.Write("General", "Opac", numOpacity.Value)
        ini.Write("General", "OnTop", chbOnTop.Checked)
        ini.Write("General", "OnTask", chbInTask.Checked)
        ini.Write("General", "HideToSysTray", chbHideToSysTray.Checked)
        KryptonLabel24.Text = "Stav nastavení: Změny uloženy"
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
        btnSetSave.Visible = False
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' The on-top choice takes effect on the window at once; btnSetSave_Click is what writes it to
    ''' the INI.
    ''' </summary>
    Private Sub chbOnTop_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chbOnTop.CheckedChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Me.Refresh()
        If chbOnTop.Checked = True Then Me.TopMost = True Else Me.TopMost = False
    End Sub
    ''' <summary>
    ''' ShowInTaskbar follows the checkbox immediately, and saving it to the INI is a separate step.
    ''' </summary>
    Private Sub chbInTask_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chbInTask.CheckedChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Me.Refresh()
        If chbInTask.Checked = True Then Me.ShowInTaskbar = True Else Me.ShowInTaskbar = False
    End Sub
    ''' <summary>
    ''' Only flags the change. Form1_Deactivate reads HideToSysTray from the INI, so a new value has
    ''' no effect until it is saved.
    ''' </summary>
    Private Sub chbHideToSysTray_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chbHideToSysTray.CheckedChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Brings the window back from the tray icon. It removes the icon, shows the form, restores the
    ''' taskbar button only when the saved OnTask is true (a missing key reads as "True"), and
    ''' leaves the minimized state.
    ''' </summary>
    Private Sub niNotify_Click(sender As System.Object, e As System.EventArgs) Handles niNotify.Click
        niNotify.Visible = False
        Me.Show()
        If CBool(ini.ReadString("General", "OnTask", "True")) = True Then Me.ShowInTaskbar = True
        Me.WindowState = FormWindowState.Normal
    End Sub
    ''' <summary>
    ''' A double-click restores the window exactly as a single click does.
    ''' </summary>
    Private Sub niNotify_DoubleClick(sender As System.Object, e As System.EventArgs) Handles niNotify.DoubleClick
        niNotify.Visible = False
        Me.Show()
        If CBool(ini.ReadString("General", "OnTask", "True")) = True Then Me.ShowInTaskbar = True
        Me.WindowState = FormWindowState.Normal
    End Sub
    ''' <summary>
    ''' Hides the window into the tray when it loses activation while minimized and HideToSysTray is
    ''' saved as true. A missing key reads as "False", so this is off by default. ShowInTaskbar is
    ''' cleared so only the tray icon remains.
    ''' </summary>
    Private Sub Form1_Deactivate(sender As Object, e As System.EventArgs) Handles Me.Deactivate
        If Me.WindowState = FormWindowState.Minimized And CBool(ini.ReadString("General", "HideToSysTray", "False")) = True Then
            niNotify.Visible = True
            Me.Hide()
            Me.ShowInTaskbar = False
        End If
    End Sub
    ''' <summary>
    ''' The spinner is a percentage, so 80 gives an Opacity of 0.8. A value of 20 never flags
    ''' changes. Any other value flags them only when it differs from the saved Opac, which defaults
    ''' to 100.
    ''' </summary>
    Private Sub numOpacity_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numOpacity.ValueChanged
        Me.Opacity = numOpacity.Value / 100
        If numOpacity.Value <> 20 Then
            If CDbl(ini.ReadString("General", "Opac", 100)) <> numOpacity.Value Then
                panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
                KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
                btnSetSave.Visible = True
                Me.Refresh()
            End If
        End If
    End Sub
#Region "Password Management Code"
    ''' <summary>
    ''' Opens the program's web page; any failure to launch it is ignored.
    ''' </summary>
    Private Sub KryptonButton3_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton3.Click
        Try
            Process.Start("http:\\www.progweb.example")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Starts a new mail message through the mailto handler and tells the user when no handler
    ''' could be started.
    ''' </summary>
    Private Sub KryptonButton2_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton2.Click
        Try
            Process.Start("mailto:contact@progweb.example")
        Catch ex As Exception
            MsgBox("Nelze spustit asociovaný program pro příkaz ""mailto:""")
        End Try
    End Sub
    ''' <summary>
    ''' Copies the selected title into tbTitle, whose change handler loads the details, and into
    ''' tbSmazat, which the delete flow acts on. When the index becomes -1, for example after
    ''' Items.Clear, the indexer throws and the empty Catch ignores it.
    ''' </summary>
    Private Sub lbZáznamy_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lbZáznamy.SelectedIndexChanged
        Try
            tbTitle.Text = lbZáznamy.Items.Item(lbZáznamy.SelectedIndex)
            tbSmazat.Text = lbZáznamy.Items.Item(lbZáznamy.SelectedIndex)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads the four values of the INI section named by the title; a missing section or key yields
    ''' empty text. The password box is masked with a bullet only while KryptonCheckButton1 is
    ''' checked.
    ''' </summary>
    Private Sub tbTitle_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbTitle.TextChanged
        tbUrl.Text = inipass.ReadString(tbTitle.Text, "Url", "")
        tbUsername.Text = inipass.ReadString(tbTitle.Text, "Username", "")
        tbPassword.Text = inipass.ReadString(tbTitle.Text, "Password", "")
        tbComment.Text = inipass.ReadString(tbTitle.Text, "Comment", "")
        If KryptonCheckButton1.Checked = True Then tbPassword.PasswordChar = "•"c Else tbPassword.PasswordChar = Nothing
    End Sub
    ''' <summary>
    ''' Checks the new-entry form in order and reports only the first failure. For example, an empty
    ''' title together with mismatched passwords shows just the title message. A password mismatch
    ''' also empties both password boxes.
    ''' </summary>
    Private Sub KryptonButton4_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton4.Click
        Dim vysl As String = ""
        If tbEditTitle.Text = "" Then vysl = "Prázdný nadpis není povolen" : GoTo kon
        If tbEditUsername.Text = "" Then vysl = "Prázdné uživatelské jméno není povoleno" : GoTo kon
        If tbEditPass2.Text <> tbEditPass.Text Then vysl = "Hesla nejsou shodná" : tbEditPass2.Text = "" : tbEditPass.Text = "" : GoTo kon
        If tbEditPass.Text = "" Then vysl = "Heslo není zadáno" : GoTo kon
        ' Passwords shorter than five characters are rejected, so "abcd" fails and "abcde" passes.
        If tbEditPass.Text.Length < 5 Then vysl = "Heslo je příliš krátké" : GoTo kon
kon:
        If vysl <> "" Then
            MsgBox(vysl)
        Else
            ' Centres the archive-password panel inside KryptonGroup15. With a 400-wide group and
            ' a 200-wide panel, x = (400 - 200) / 2 = 100. The group is hidden while the panel is
            ' shown.
            panWrite.Location = New Point(Math.Round((KryptonGroup15.Size.Width - panWrite.Size.Width) / 2), Math.Round((KryptonGroup15.Size.Height - panWrite.Size.Height) / 2))
            panWrite.Visible = True
            tbZápisPass.Text = ""
            tbZápisPass.Focus()
            KryptonGroup15.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Unlocks the store. It opens the per-user archive with the typed password, extracts its
    ''' contents next to the executable, reopens inipass on the extracted pass.dll, and swaps the
    ''' login panel for the entry group.
    ''' </summary>
    Private Sub KryptonButton5_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton5.Click
        Try
            ' The per-user folder has to exist before the archive path inside it is used; any
            ' error while creating it is ignored.
            FileIO.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & My.User.Name)
        Catch ex As Exception
        End Try
        Dim passfile As String = My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc"
        Using objZip As ZipFile = ZipFile.Read(passfile)
            Dim e1 As ZipEntry
            objZip.Password = inputPass.Text
            ' Each entry is extracted on its own. On success the entry view is shown. On failure,
            ' an exception whose message is "bad password" gets the wrong-password box, any other
            ' message is shown as it is, and the loop moves on to the next entry.
            For Each e1 In objZip
                Try
                    e1.Extract(My.Application.Info.DirectoryPath, ExtractExistingFileAction.OverwriteSilently)
                    inipass = New workIni.IniReader(My.Application.Info.DirectoryPath & "\pass.dll")
                    KryptonGroup15.Visible = True
                    panPass.Visible = False
                Catch ex As Exception
                    If ex.Message = "bad password" Then MsgBox("Chybné heslo", MsgBoxStyle.Critical, "Chyba") Else MsgBox(ex.Message)
                End Try
            Next
        End Using
        ' Rebuilds the list with one item per INI section. This runs whether or not extraction
        ' succeeded, so it reflects whatever inipass currently holds.
        lbZáznamy.Items.Clear()
        Dim i As Integer
        For i = 0 To inipass.GetSectionNames.Count - 1
            lbZáznamy.Items.Add(inipass.GetSectionNames.Item(i))
        Next
    End Sub
    ''' <summary>
    ''' Enter unlocks the same way the button does; the handler ignores its sender and event
    ''' arguments, so Nothing is passed for both.
    ''' </summary>
    Private Sub inputPass_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles inputPass.KeyDown
        If e.KeyCode = Keys.Enter Then
            KryptonButton5_Click(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Saves the edited entry, but only after proving the typed password. It does this by
    ''' trial-extracting the archive into a scratch "test" folder, which is deleted afterwards.
    ''' </summary>
    Private Sub KryptonButton6_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton6.Click
        Dim passfile As String = My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc"
        Dim zapis As Boolean = True
        Using objZip As ZipFile = ZipFile.Read(passfile)
            Dim e1 As ZipEntry
            objZip.Password = tbZápisPass.Text
            For Each e1 In objZip
                Try
                    Try
                        ' The flag is cleared before each extraction and set again only if that
                        ' extraction succeeds, so after the loop it reflects the last entry. An
                        ' archive with no entries leaves it True.
                        zapis = False
                        e1.Extract(My.Application.Info.DirectoryPath & "\test", ExtractExistingFileAction.OverwriteSilently)
                        zapis = True
                        My.Computer.FileSystem.DeleteDirectory(My.Application.Info.DirectoryPath & "\test", FileIO.DeleteDirectoryOption.DeleteAllContents)
                    Catch ex As Exception
                        MsgBox("Chybné heslo", MsgBoxStyle.Critical, "Chyba")
                    End Try
                Catch ex2 As Exception
                End Try
            Next
        End Using
        'Zápis
        If zapis = True Then
            Try
                ' Writes the four values under a section named by the title; if a section with
                ' that title already exists, these keys are overwritten.
                inipass.Write(tbEditTitle.Text, "Url", tbEditUrl.Text)
                inipass.Write(tbEditTitle.Text, "Username", tbEditUsername.Text)
                inipass.Write(tbEditTitle.Text, "Password", tbEditPass.Text)
                inipass.Write(tbEditTitle.Text, "Comment", tbEditComment.Text)
                'Zabalení
                Using vytvoreniZIP As New Ionic.Zip.ZipFile
                    vytvoreniZIP.CompressionLevel = Ionic.Zlib.CompressionLevel.BestSpeed   'Úroveň komprese
                    ' The archive is rebuilt from scratch with the password just verified, and
                    ' Save replaces the file at the per-user path.
                    vytvoreniZIP.Password = tbZápisPass.Text
                    vytvoreniZIP.Encryption = Ionic.Zip.EncryptionAlgorithm.WinZipAes128   'Zašifrování AES-128
                    vytvoreniZIP.AddFile(My.Application.Info.DirectoryPath & "\pass.dll", "")                    ' Soubor, který se bude přidávat do archivu, podsložky pro soubor
                    vytvoreniZIP.Save(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc")                 'Uložení archivu na daný disk
                End Using
                panWrite.Visible = False
                KryptonGroup15.Visible = True
                KryptonLabel42.Text = "Vytvoření nového záznamu"
                ' Emptying tbTitle first forces TextChanged even when the new title equals the old
                ' one, so the details reload from the updated INI.
                tbTitle.Text = ""
                ' This has to run before tbEditTitle is cleared on the next line, because it
                ' copies that text.
                tbTitle.Text = tbEditTitle.Text
                tbEditTitle.Text = ""
                tbEditUrl.Text = ""
                tbEditUsername.Text = ""
                tbEditComment.Text = ""
                tbEditPass2.Text = ""
                tbEditPass.Text = ""
                ' Rebuilds the list so a newly created title appears in it.
                lbZáznamy.Items.Clear()
                'Aktualizace vyhledávací nabídky záznamů
                Dim i As Integer
                For i = 0 To inipass.GetSectionNames.Count - 1
                    lbZáznamy.Items.Add(inipass.GetSectionNames.Item(i))
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else

        End If
    End Sub
    ''' <summary>
    ''' Enter submits the archive password for saving.
    ''' </summary>
    Private Sub tbZápisPass_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles tbZápisPass.KeyDown
        If e.KeyCode = Keys.Enter Then
            KryptonButton6_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Deletion requires activation and a Yes answer before the password panel is shown. The panel
    ''' is centred the same way as the save panel.
    ''' </summary>
    Private Sub KryptonButton7_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton7.Click
        'Zobrazení Panelu
        If aktivováno = False Then MsgBox("Tato akce vyžaduje aktivaci") : Exit Sub
        If MsgBox("Opravdu chcete vybraný záznam smazat?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            panDelete.Location = New Point(Math.Round((KryptonGroup15.Size.Width - panDelete.Size.Width) / 2), Math.Round((KryptonGroup15.Size.Height - panDelete.Size.Height) / 2))
            panDelete.Visible = True
            tbDelete.Text = ""
            tbDelete.Focus()
            KryptonGroup15.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Uses the same trial-extraction password check as the save handler. On success it removes the
    ''' section named in tbSmazat and rewrites the archive under the typed password.
    ''' </summary>
    Private Sub KryptonButton8_Click(sender As System.Object, e As System.EventArgs)
        Dim passfile As String = My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc"
        Dim zapis As Boolean = True
        Using objZip As ZipFile = ZipFile.Read(passfile)
            Dim e1 As ZipEntry
            objZip.Password = tbDelete.Text
            For Each e1 In objZip
                Try
                    Try
                        zapis = False
                        e1.Extract(My.Application.Info.DirectoryPath & "\test", ExtractExistingFileAction.OverwriteSilently)
                        zapis = True
                        My.Computer.FileSystem.DeleteDirectory(My.Application.Info.DirectoryPath & "\test", FileIO.DeleteDirectoryOption.DeleteAllContents)
                    Catch ex As Exception
                        MsgBox("Chybné heslo", MsgBoxStyle.Critical, "Chyba")
                    End Try
                Catch ex2 As Exception
                End Try
            Next
        End Using
        'Zápis
        If zapis = True Then
            Try
                ' tbSmazat holds the title last selected in the list, so this removes that entry.
                inipass.DeleteSection(tbSmazat.Text)
                'Zabalení
                Using vytvoreniZIP As New Ionic.Zip.ZipFile
                    vytvoreniZIP.CompressionLevel = Ionic.Zlib.CompressionLevel.BestSpeed   'Úroveň komprese
                    vytvoreniZIP.Password = tbDelete.Text
                    vytvoreniZIP.Encryption = Ionic.Zip.EncryptionAlgorithm.WinZipAes128   'Zašifrování AES-128
                    vytvoreniZIP.AddFile(My.Application.Info.DirectoryPath & "\pass.dll", "")                    ' Soubor, který se bude přidávat do archivu, podsložky pro soubor
                    vytvoreniZIP.Save(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc")                 'Uložení archivu na daný disk
                End Using
                panDelete.Visible = False
                KryptonGroup15.Visible = True
                lbZáznamy.Items.Clear()
                'Aktualizace vyhledávací nabídky záznamů
                Dim i As Integer
                For i = 0 To inipass.GetSectionNames.Count - 1
                    lbZáznamy.Items.Add(inipass.GetSectionNames.Item(i))
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else

        End If

    End Sub
    ''' <summary>
    ''' Enter in the delete password box confirms the deletion.
    ''' </summary>
    Private Sub tbDelete_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            KryptonButton8_Click(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Shows the password-change panel centred over the entry group, with all three boxes emptied
    ''' and focus in the current-password box.
    ''' </summary>
    Private Sub KryptonButton9_Click(sender As System.Object, e As System.EventArgs)
        panZněnaHesla.Location = New Point(Math.Round((KryptonGroup15.Size.Width - panZněnaHesla.Size.Width) / 2), Math.Round((KryptonGroup15.Size.Height - panZněnaHesla.Size.Height) / 2))
        panZněnaHesla.Visible = True
        tbLastPass.Text = ""
        tbNewPass.Text = ""
        tbNewPass2.Text = ""
        tbLastPass.Focus()
        KryptonGroup15.Visible = False
    End Sub
    ''' <summary>
    ''' Enter moves focus through the three password boxes in order.
    ''' </summary>
    Private Sub tbLastPass_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            tbNewPass.Focus()
        End If
    End Sub
    Private Sub tbNewPass_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            tbNewPass2.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Enter in the last box submits through btnVytvořeníHesla_Click.
    ''' </summary>
    Private Sub tbNewPass2_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            btnVytvořeníHesla_Click(Nothing, Nothing)
        End If
    End Sub
#End Region


End Class
