' Handlers for the password manager window: setting or changing the master password of the
' encrypted per-user archive, copying a record's fields to the clipboard, and a timed fill-in
' helper. They also rate password strength, mark settings as unsaved, and import, export, back up
' and restore that archive. Every file operation resolves paths under the application folder, in a
' subfolder named after the current user, with passfile.gpc as the live archive. The button
' caption "Ok" tells the master-password handler which mode it is in, and only the first-time
' branch sets it. The timer reads the NotifyJmenoAHeslo array and the našeptávacíHodnota counter,
' which the start button fills and resets.
Imports System
Imports System.IO.Compression
Imports Ionic.Zip
Imports System.Security.Cryptography
Imports DevExpress


Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Enter in the second new-password box acts like a click on the create or change button.
    ''' </summary>
    Private Sub tbNewPass2_KeyDown(sender As Object, e As KeyEventArgs) Handles tbNewPass2.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnVytvořeníHesla_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' With the caption "Ok" the handler changes an existing master password; with any other
    ''' caption it creates the archive for the first time. The first-time branch then switches the
    ''' caption to "Ok".
    ''' </summary>
    Private Sub btnVytvořeníHesla_Click(sender As Object, e As EventArgs) Handles btnVytvořeníHesla.Click
        If btnVytvořeníHesla.Text = "Ok" Then
            ' The archive holding the password data for the current Windows user, under the
            ' application folder.
            Dim ZipToExtract As String = My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc"

            ' passtest starts True, so an archive with no entries passes the old-password check
            ' without any extraction.
            Dim passtest As Boolean = True
            ' The old password is verified by extracting every entry with it. A wrong password
            ' makes Extract throw, which shows the error and leaves the handler before anything is
            ' rewritten.
            Using zf As ZipFile = ZipFile.Read(ZipToExtract)
                zf.Password = tbLastPass.Text
                For Each entry As ZipEntry In zf
                    Try
                        Try
                            passtest = False
                            ' Entries go to a scratch "test" folder, which is removed again after
                            ' each successful extraction.
                            entry.Extract(My.Application.Info.DirectoryPath & "\test", ExtractExistingFileAction.OverwriteSilently)
                            passtest = True
                            My.Computer.FileSystem.DeleteDirectory(My.Application.Info.DirectoryPath & "\test", FileIO.DeleteDirectoryOption.DeleteAllContents)

                        Catch ex As Exception
                            MsgBox("Chybné heslo", MsgBoxStyle.Critical, "Chyba")
                            Exit Sub
                        End Try
                    Catch ex As Exception

                    End Try
                Next
            End Using

            ' The new password needs at least 4 characters, so "abc" is rejected, and both
            ' new-password boxes must match. Either failure clears passtest, which skips the
            ' rewrite.
            If tbNewPass.Text.Length < 4 Then
                MsgBox("Heslo je příliš krátké")
                passtest = False

            ElseIf tbNewPass.Text <> tbNewPass2.Text Then
                MsgBox("Nová hesla se neshodují", MsgBoxStyle.Critical)
                passtest = False
            End If
            If passtest = True Then
                Try
                    ' A fresh archive replaces passfile.gpc. It holds pass.dll from the
                    ' application folder at its root, with WinZip AES-128 encryption under the new
                    ' password.
                    Using zip As New ZipFile()
                        zip.CompressionLevel = Ionic.Zlib.CompressionLevel.BestSpeed
                        zip.Password = tbNewPass2.Text
                        zip.Encryption = EncryptionAlgorithm.WinZipAes128
                        zip.AddFile(My.Application.Info.DirectoryPath & "\pass.dll", "")
                        zip.Save(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc")
                    End Using
                    panZněnaHesla.Visible = False
                    KryptonGroup15.Visible = True
                    ' After a successful change the record list is rebuilt from the section names
                    ' of inipass.
                    lbZáznamy.Items.Clear()
                    For i As Integer = 0 To inipass.GetSectionNames.Count - 1
                        lbZáznamy.Items.Add(inipass.GetSectionNames.Item(i))
                    Next
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else

            End If


        Else
            ' First-time setup applies the same length and match rules, but there is no old
            ' password to check.
            Dim passtest As Boolean = True

            If tbNewPass.Text.Length < 4 Then
                MsgBox("Heslo je příliš krátké")
                passtest = False

            ElseIf tbNewPass.Text <> tbNewPass2.Text Then
                MsgBox("Nová hesla se neshodují", MsgBoxStyle.Critical)
                passtest = False
            End If
            Try
                inipass.Write("", "", "")
            Catch ex As Exception

            End Try

            ' The archive is written with the password from the first box, which equals the second
            ' once the match check passed.
            If passtest = True Then
                Try
                    Using zip As New ZipFile()
                        zip.CompressionLevel = Ionic.Zlib.CompressionLevel.BestSpeed
                        zip.Password = tbNewPass.Text
                        zip.Encryption = EncryptionAlgorithm.WinZipAes128
                        zip.AddFile(My.Application.Info.DirectoryPath & "\pass.dll", "") 'potřebuje tenhle prázdný soubor, aby rozbalil na správné umístění
                        zip.Save(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc")
                    End Using
                    panZněnaHesla.Visible = False
                    KryptonGroup15.Visible = True
                    KryptonLabel62.Text = "Změna hlavního hesla"
                    tbLastPass.Visible = True
                    ' Switching the caption to "Ok" and showing the old-password box makes the
                    ' next click take the change branch.
                    btnVytvořeníHesla.Text = "Ok"
                    KryptonLabel64.Text = "Staré heslo"
                Catch ex As Exception
                    MsgBox("Problém při vytváření nového souboru: " & ex.Message)

                End Try
            Else

            End If


        End If
    End Sub

    ''' <summary>
    ''' Toggles masking of the three password boxes together. Nothing as PasswordChar turns masking
    ''' off, so the text shows in plain form.
    ''' </summary>
    Private Sub KryptonCheckButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonCheckButton1.Click

        If KryptonCheckButton1.Checked = True Then
            tbPassword.PasswordChar = "•"
            tbEditPass2.PasswordChar = "•"
            tbEditPass.PasswordChar = "•"
            KryptonCheckButton1.Text = "Zapnuto"
        Else
            tbPassword.PasswordChar = Nothing
            tbEditPass2.PasswordChar = Nothing
            tbEditPass.PasswordChar = Nothing
            KryptonCheckButton1.Text = "Vypnuto"
        End If

    End Sub

    ''' <summary>
    ''' Copies the URL field to the clipboard. An empty field only shows a prompt to select a
    ''' record, and clipboard errors are swallowed.
    ''' </summary>
    Private Sub KryptonButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton11.Click
        Try
            If tbUrl.Text = "" Then
                MsgBox("Žádná data ke kopírování. Nejprve vyberte záznam")
            Else
                My.Computer.Clipboard.SetText(tbUrl.Text)

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub KryptonButton11_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KryptonButton11.KeyDown
        ' Ctrl+C while this button has focus runs the same URL copy as a click.
        If e.Control And e.KeyCode = Keys.C Then
            KryptonButton11_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Copies the username field, with the same empty-field prompt and swallowed errors as the URL
    ''' copy.
    ''' </summary>
    Private Sub KryptonButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton12.Click
        Try
            If tbUsername.Text = "" Then
                MsgBox("Žádná data ke kopírování. Nejprve vyberte záznam")
            Else
                My.Computer.Clipboard.SetText(tbUsername.Text)

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Copies the password field. It reads the text box, so the value is copied even while the box
    ''' is masked.
    ''' </summary>
    Private Sub KryptonButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton13.Click
        Try
            If tbPassword.Text = "" Then
                MsgBox("Žádná data ke kopírování. Nejprve vyberte záznam")
            Else
                My.Computer.Clipboard.SetText(tbPassword.Text)

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Loads the selected record into the edit panel. Both edit password boxes get the same value,
    ''' so the pair starts out matching.
    ''' </summary>
    Private Sub KryptonButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton14.Click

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
    ''' Starts the fill-in helper, which needs activation, a selected record and no run in progress.
    ''' The timer's Enabled flag doubles as the busy marker.
    ''' </summary>
    Private Sub KryptonButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton10.Click
        If aktivováno = False Then
            MsgBox("Tato akce vyžaduje aktivaci")
        Else
            If tbTitle.Text = "" Then
                MsgBox("Nejprve vyberte uloženou položku")
            Else
                If timNašeptávání.Enabled = True Then
                    MsgBox("Již je spuštěno našeptávání. Počkejte prosím než bude dokončeno")
                Else
                    ' Username and password are copied into NotifyJmenoAHeslo before the timer
                    ' starts. The tick handler can then replace them with asterisks without
                    ' touching the text boxes.
                    NotifyJmenoAHeslo(0) = tbUsername.Text
                    NotifyJmenoAHeslo(1) = tbPassword.Text
                    Try
                        ' Process.Start hands the URL to the shell's default handler. If that
                        ' fails a balloon reports it, but the timer still starts below.
                        Process.Start(tbUrl.Text)
                    Catch ex As Exception
                        niNotify.ShowBalloonTip(5, "Chyba adresy", "Adresu nebylo možné spustit", ToolTipIcon.Error)
                    End Try


                    ' The counter restarts at 0 and goes up by one on each tick. The tick whose
                    ' count equals numJméno, numHeslo or numClear does that step.
                    našeptávacíHodnota = 0
                    timNašeptávání.Enabled = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each tick does at most one step, chosen by the counter. Example: with numJméno=2, numHeslo=5
    ''' and numClear=9, ticks 0, 1, 3, 4, 6, 7 and 8 do nothing. Tick 2 copies the username, tick 5
    ''' the password, and tick 9 clears the clipboard and stops.
    ''' </summary>
    Private Sub timNašeptávání_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timNašeptávání.Tick

        ' The text boxes must both be non-empty at tick time for the copy steps; the clearing step
        ' runs in any case, so every run ends.
        If (tbUsername.Text <> "" And tbPassword.Text <> "") Or našeptávacíHodnota = numClear.Value Then
            niNotify.Visible = True
            ' The branches are tested in order, so if two settings share a value only the first
            ' matching step runs.
            If našeptávacíHodnota = numJméno.Value Then
                Try
                    ' The real username goes to the clipboard before the masking below overwrites
                    ' the array slot.
                    My.Computer.Clipboard.SetText(NotifyJmenoAHeslo(0))
                    ' With the option unchecked, the balloon shows one asterisk per character:
                    ' "admin" shows "*****". An empty value stays empty because the loop never
                    ' runs.
                    If chbNašeptávání.Checked = False Then
                        For i As Integer = 1 To NotifyJmenoAHeslo(0).Length
                            If i = 1 Then
                                NotifyJmenoAHeslo(0) = ""
                            End If
                            NotifyJmenoAHeslo(0) += "*"
                        Next i
                    End If

                    niNotify.ShowBalloonTip(5, "Uživatelské jméno připraveno ve schránce", NotifyJmenoAHeslo(0), ToolTipIcon.Info)
                Catch ex As Exception

                End Try
            ElseIf našeptávacíHodnota = numHeslo.Value Then
                Try
                    ' Same as the username step: the real password is copied first, then the slot
                    ' may be masked for the balloon.
                    My.Computer.Clipboard.SetText(NotifyJmenoAHeslo(1))

                    If chbNašeptávání.Checked = False Then
                        For i As Integer = 1 To NotifyJmenoAHeslo(1).Length
                            If i = 1 Then
                                NotifyJmenoAHeslo(1) = ""
                            End If
                            NotifyJmenoAHeslo(1) += "*"
                        Next i
                    End If
                    niNotify.ShowBalloonTip(5, "Heslo připraveno ve schránce", NotifyJmenoAHeslo(1), ToolTipIcon.Info)
                Catch ex As Exception

                End Try
            ElseIf našeptávacíHodnota = numClear.Value Then
                Try
                    ' Clearing the clipboard removes whatever the helper left there. Turning off
                    ' the timer and the tray icon ends the run and frees the busy check in the
                    ' start button.
                    My.Computer.Clipboard.Clear()
                Catch ex As Exception

                End Try

                timNašeptávání.Enabled = False
                niNotify.Visible = False
            End If
        End If
        ' The counter goes up on every tick, including ticks that do nothing and the final
        ' clearing tick.
        našeptávacíHodnota += 1

    End Sub

    ''' <summary>
    ''' Shows the three fill-in steps to the user.
    ''' </summary>
    Private Sub KryptonButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton15.Click
        MsgBox("1. Otevře se inernetová adresa uložená k položce" & vbNewLine & "2. Uživatelské jméno se zkopíruje do schránky. Vložíte ho do formuláře na webu přes Ctrl+V" & vbNewLine & "3. Heslo se zkopíruje do schránky. Vložíte ho do formuláře na webu opět přes Ctrl+V" & vbNewLine & "Na to, co je právě připraveno ve schránce, jste upozorňováni zprávou z oznamovací oblasti", MsgBoxStyle.Information, "Popis našeptávání")
    End Sub

    ''' <summary>
    ''' Resets the edit panel to create a new record, after the user confirms that unsaved edits may
    ''' be lost.
    ''' </summary>
    Private Sub KryptonButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton16.Click
        If MsgBox("Všechny neuložené změny budou zahozeny. Chcete pokračovat?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            KryptonLabel42.Text = "Vytvoření nového záznamu"
            tbEditTitle.Text = ""
            tbEditUrl.Text = ""
            tbEditUsername.Text = ""
            tbEditComment.Text = ""
            tbEditPass2.Text = ""
            tbEditPass.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Changing a fill-in setting tints the settings panel, labels the state as unsaved and shows
    ''' the save button. The three numeric handlers below do exactly the same.
    ''' </summary>
    Private Sub chbNašeptávání_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbNašeptávání.CheckedChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Me.Refresh()

    End Sub

    Private Sub numJméno_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numJméno.ValueChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Me.Refresh()

    End Sub

    Private Sub numHeslo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numHeslo.ValueChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Me.Refresh()

    End Sub

    Private Sub numClear_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numClear.ValueChanged
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
        KryptonLabel24.Text = "Stav nastavení: Neuložené změny"
        btnSetSave.Visible = True
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Opens the feedback page in the default browser and ignores any failure.
    ''' </summary>
    Private Sub KryptonButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton17.Click
        Try
            System.Diagnostics.Process.Start("http://feedback.example/feedback.aspx")
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Updates the strength bar of the edit panel on every keystroke.
    ''' </summary>
    Private Sub tbEditPass_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEditPass.TextChanged
        pbPassStrongEdit.EditValue = SílaHesla(tbEditPass.Text)
    End Sub

    ''' <summary>
    ''' Rates a password from 0 to 100: 6 points a character up to 60, and 10 for each kind of
    ''' character in it (lower case, upper case, digits, others).
    ''' </summary>
    Private Function SílaHesla(ByVal heslo As String) As Integer
        ' Example: "Abc1" gets 4*6=24 for length, plus 10 each for lower case, upper case and
        ' digit, for 54. "abcdefghij!" is capped at 60, then gets 10 for lower case and 10 for
        ' "!", for 80.
        Dim síla As Integer = Math.Min(heslo.Length * 6, 60)
        If heslo.Any(AddressOf Char.IsLower) Then síla += 10
        If heslo.Any(AddressOf Char.IsUpper) Then síla += 10
        If heslo.Any(AddressOf Char.IsDigit) Then síla += 10
        ' Anything that is neither a letter nor a digit counts here, including spaces.
        If heslo.Any(Function(znak) Not Char.IsLetterOrDigit(znak)) Then síla += 10
        Return síla
    End Function

    ''' <summary>
    ''' Says the strength rating is only a rough guide; the second link reuses this message.
    ''' </summary>
    Private Sub KryptonLinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel1.LinkClicked

        MsgBox("Hodnocení síly hesla je pouze orientační")
    End Sub

    Private Sub KryptonLinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel2.LinkClicked
        KryptonLinkLabel1_LinkClicked(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' The detail view shows a strength bar of its own for the selected record's password.
    ''' </summary>
    Private Sub tbPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbPassword.TextChanged
        pbPassStrong.EditValue = SílaHesla(tbPassword.Text)
    End Sub

    ''' <summary>
    ''' Exports the archive as a byte-for-byte copy to a path the user picks. An existing file at
    ''' that path is overwritten.
    ''' </summary>
    Private Sub KryptonButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton18.Click
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc") = False Then
            MsgBox("Soubor s hesly nelze exportovat, protože neexistuje")
        Else

            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc", SaveFileDialog1.FileName, True)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Imports an archive chosen by the user as the new passfile.gpc. If a current archive exists,
    ''' the user must confirm, and that archive is kept as backup-passfile.gpc.
    ''' </summary>
    Private Sub KryptonButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton19.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc") = True Then
                If MsgBox("Soubor s hesly u tohoto uživatele již existuje (může být i prázdný). Chcete ho nahradit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Try
                        Try
                            ' The previous backup-passfile.gpc is deleted first, so the rename
                            ' below has a free name.
                            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\backup-passfile.gpc")
                        Catch ex As Exception

                        End Try
                        Try
                            My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc", "backup-passfile.gpc")
                        Catch ex As Exception

                        End Try
                        My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc", True)
                        MsgBox("Soubor s hesly importován")
                    Catch ex As Exception
                        MsgBox("Problém při importu: " & ex.Message)

                    End Try
                End If
            Else
                Try
                    Try
                        My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc", "backup-passfile.gpc")
                    Catch ex As Exception

                    End Try
                    ' With no current archive there is nothing to keep, so the chosen file is
                    ' simply copied in.
                    My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc", True)
                    MsgBox("Soubor s hesly importován")
                Catch ex As Exception
                    MsgBox("Problém při importu: " & ex.Message)

                End Try
            End If
        End If


    End Sub

    ''' <summary>
    ''' Pressing End on the key-check button clears the activation flag, and the label says a new
    ''' key can be entered.
    ''' </summary>
    Private Sub btnOverKlic_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnOverKlic.KeyDown
        If e.KeyCode = Keys.End Then
            lblActOverKlice.Text = "Program je připraven přijmout nový aktivační klíč"
            aktivováno = False
        End If
    End Sub

    ''' <summary>
    ''' Both buttons copy the live archive into the user's Backup folder. The copy is named with
    ''' year.month.day hour-minute-second-millisecond, with no zero padding.
    ''' </summary>
    Private Sub KryptonButton29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton29.Click, KryptonButton20.Click
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc") = False Then
            MsgBox("Soubor s hesly nelze exportovat, protože neexistuje")
        Else
            Try
                ' The milliseconds give two backups made in the same second different names. The
                ' overwrite flag only matters if a name still repeats.
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc", My.Application.Info.DirectoryPath & "\" & My.User.Name & "\Backup\" & Now.Year & "." & Now.Month & "." & Now.Day & " " & Now.Hour & "-" & Now.Minute & "-" & Now.Second & "-" & Now.Millisecond & ".gpc", True)
                ' The group's background color shows the result: the normal blue after a
                ' successful copy, pink after a failure.
                KryptonGroup23.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
                Me.Refresh()
            Catch ex As Exception
                KryptonGroup23.StateCommon.Back.Color1 = Color.FromArgb(255, 128, 255)
                Me.Refresh()
            End Try
            ' The page-change handler is called directly unless page index 1 is selected.
            If XtraTabControl2.SelectedTabPageIndex <> 1 Then
                XtraTabControl2_SelectedPageChanged(Nothing, Nothing)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Restores the selected backup over passfile.gpc after confirmation.
    ''' </summary>
    Private Sub KryptonButton30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton30.Click
        If listZálohy.SelectedIndex = -1 Then
            MsgBox("Nejprve vyberte zálohu ze seznamu")
        ElseIf MsgBox("Soubor s hesly bude nahrazen vybranou zálohou. Chcete pokračovat?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' As with an import, the replaced file is kept as backup-passfile.gpc.
                Try
                    My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\backup-passfile.gpc")
                Catch ex As Exception

                End Try
                Try
                    My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc", "backup-passfile.gpc")
                Catch ex As Exception

                End Try
                ' The source path joins the Backup folder with the selected list item, so the list
                ' must hold bare file names.
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\Backup\" & listZálohy.SelectedItem, My.Application.Info.DirectoryPath & "\" & My.User.Name & "\passfile.gpc", True)
                MsgBox("Záloha obnovena")
            Catch ex As Exception
                MsgBox("Problém při obnovení zálohy: " & ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected backup file after confirmation, then calls the page-change handler.
    ''' </summary>
    Private Sub KryptonButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton21.Click
        If listZálohy.SelectedIndex = -1 Then
            MsgBox("Nejprve vyberte zálohu ze seznamu")
        ElseIf MsgBox("Opravdu chcete vybranou zálohu smazat?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\Backup\" & listZálohy.SelectedItem)
            XtraTabControl2_SelectedPageChanged(Nothing, Nothing)
        End If
    End Sub
End Class
