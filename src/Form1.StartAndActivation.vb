' Runs the main form's startup and shutdown work, license-key activation, and the check for a
' newer program version. On Shown it tests that the program folder can be written to, updates
' launch statistics in the INI file, starts the background download of the version file, and
' decodes the stored key to decide whether the form stays locked while timNeaktivováno counts.
' btnOverKlic_Click checks a typed key against the mail text, saves it, and calls Form1_Shown
' again to re-read activation state. bgwActDateDown writes dwn.txt, which
' timKontrolaAktualizace_Tick later reads and compares with pcverze.
Imports System.Runtime.Serialization.Formatters.Binary
Imports Ionic.Zip
Imports Microsoft.WindowsAPICodePack
Imports System.IO

Imports System.Security.Cryptography
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub Form1_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        Try
            ' A folder named after the current month number is created and deleted again as a
            ' write test; if either step throws, the user gets the help prompt and tab pages 1 to
            ' 4 are disabled.
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & Now.Month.ToString)
            My.Computer.FileSystem.DeleteDirectory(My.Application.Info.DirectoryPath & "\" & Now.Month.ToString, FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception
            If MsgBox("Chyba 53/001- Přístup odepřen" & vbNewLine & "Chcete otevřít webovou stránku s řešením chyby?", vbYesNo) = MsgBoxResult.Yes Then
                Try
                    Process.Start("http://downloads.example/Errors.html")
                Catch ex1 As Exception

                End Try
            End If
            XtraTabControl2.TabPages(1).PageEnabled = False
            XtraTabControl2.TabPages(2).PageEnabled = False
            XtraTabControl2.TabPages(3).PageEnabled = False
            XtraTabControl2.TabPages(4).PageEnabled = False
        End Try

        Try
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\Backup")
        Catch ex As Exception

        End Try

        ' The old StLast value is read into the label before the current time overwrites it, so
        ' the label shows the previous launch.
        Dim početSpuštění As Integer = ini.ReadInteger("Stat", "StSum", 0)
        početSpuštění += 1
        ini.Write("Stat", "StSum", početSpuštění)
        lblStatSumStart.Text = početSpuštění
        lblStatLastStart.Text = ini.ReadString("Stat", "StLast", "-?-")
        ini.Write("Stat", "StLast", CStr(DateTime.Now))

        ' The download runs on a worker thread; dwn.txt exists only once it finishes, and
        ' timKontrolaAktualizace_Tick reads that file.
        bgwActDateDown.RunWorkerAsync()

        lblPcVerze.Text = pcverze
        ' With no saved key, the text already in tbActOverKlic is decoded instead.
        Dim actinikey As String = ini.ReadString("Activate", "Key", tbActOverKlic.Text)
        Try
            ' Dashes are removed; the first two digits divide the number formed by the rest, and
            ' the quotient becomes a string. Quotients of 9 to 11 characters are left-padded with
            ' zeros to 12. Characters 8 to 11 must equal oznaceniprogramu or "9999". A result
            ' shorter than 12 characters makes Substring throw, and the Catch then handles it as
            ' not activated.
            actinikey = actinikey.Replace("-", "")
            actinikey = Int(actinikey.Remove(0, 2)) / Int(actinikey.Substring(0, 2))
            If actinikey.Length = 11 Then
                actinikey = "0" & actinikey
            ElseIf actinikey.Length = 10 Then
                actinikey = "00" & actinikey
            ElseIf actinikey.Length = 9 Then
                actinikey = "000" & actinikey
            End If
            actinikey = actinikey.Substring(8, 4)
            If actinikey = oznaceniprogramu Or actinikey = "9999" Then
                aktivováno = True
                lblStavAktivace.Text = "Program je aktivován. Omezení jsou deaktivována."
                btnAktivovat.Visible = False
                ProgressBar1.Visible = False
                panAktiv.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
                Me.Refresh()
            Else
                panAktiv.StateCommon.Back.Color1 = Color.FromArgb(255, 128, 255)
                Me.Refresh()
                timNeaktivováno.Enabled = True
                Me.Enabled = False
            End If
        Catch ex As Exception
            panAktiv.StateCommon.Back.Color1 = Color.FromArgb(255, 128, 255)
            Me.Refresh()
            timNeaktivováno.Enabled = True
            Me.Enabled = False
        End Try

        Dim strSwitch As String = ""
        Dim actSwitchValue As String = ""
        ' Each argument that matches overwrites actSwitchValue, so the last match wins; the value
        ' "actme" opens the activation tab.
        For Each xA As String In My.Application.CommandLineArgs
            If xA.ToLower.StartsWith(strSwitch) Then actSwitchValue = xA.Remove(0, strSwitch.Length)
        Next

        CommandInputArg = actSwitchValue
        If CommandInputArg = "actme" Then
            XtraTabControl2.SelectedTabPage = TabActivation
        End If

        ' Resets the settings-change indicator to its unchanged state and hides the save button.
        KryptonLabel24.Text = "Stav nastavení: Žádné změny"
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(244, 244, 244)
        btnSetSave.Visible = False
        Me.Refresh()

        Try
            ' This is a no-op when the Backup subfolder was created above, because creating that
            ' path also creates its parent.
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & My.User.Name)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Deletes pass.dll from the program folder when the form closes; any error is ignored.
            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\" & "pass.dll")
        Catch ex As Exception

        End Try

        ' Position and size are saved only for an ordinary window. A window filling the working
        ' area, a maximized or minimized one, or one exactly half the working width (for example
        ' 960 of 1920) exits without writing, so the last normal bounds are kept.
        If Me.Size.Width = My.Computer.Screen.WorkingArea.Width And Me.Size.Height = My.Computer.Screen.WorkingArea.Height Then
            Exit Sub
        End If
        If Me.WindowState = FormWindowState.Maximized Then
            Exit Sub
        End If
        If Me.WindowState = FormWindowState.Minimized Then
            Exit Sub
        End If
        If Me.Size.Width = My.Computer.Screen.WorkingArea.Width / 2 Then
            Exit Sub
        End If
        ini.Write("General", "LocX", Me.Location.X)
        ini.Write("General", "LocY", Me.Location.Y)
        ini.Write("General", "SizX", Me.Size.Width)
        ini.Write("General", "SizY", Me.Size.Height)
    End Sub

    Private Sub btnOverKlic_Click(sender As System.Object, e As System.EventArgs) Handles btnOverKlic.Click
        ' Once aktivováno is set, no further key is checked.
        If aktivováno = True Then
            lblActOverKlice.Text = "Program je již aktivován"
            PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
            Me.Refresh()
            Exit Sub
        Else
            PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(244, 244, 244)
            Me.Refresh()
        End If

        Try
            Dim readyToAct As Boolean = True
            Dim KeyLock As String = ""
            Dim vernumbernewAct As String = ""
            tbActOverMail.Text = tbActOverMail.Text.ToUpper
            ' Each of the first eight characters of the uppercased mail text becomes one digit,
            ' built up into an 8-digit string. Letters map in pairs, for example "A" and "Z" both
            ' give 0, and any other character, such as a digit, "@" or ".", gives 4. Mail text
            ' shorter than eight characters makes Substring throw, and the outer Catch reports an
            ' input error.
            For actCyAI As Integer = 0 To 7
                If tbActOverMail.Text.Substring(actCyAI, 1) = "A" Or tbActOverMail.Text.Substring(actCyAI, 1) = "Z" Then
                    KeyLock &= 0
                ElseIf tbActOverMail.Text.Substring(actCyAI, 1) = "B" Or tbActOverMail.Text.Substring(actCyAI, 1) = "O" Then
                    KeyLock &= 7
                ElseIf tbActOverMail.Text.Substring(actCyAI, 1) = "C" Or tbActOverMail.Text.Substring(actCyAI, 1) = "N" Then
                    KeyLock &= 6
                ElseIf tbActOverMail.Text.Substring(actCyAI, 1) = "D" Or tbActOverMail.Text.Substring(actCyAI, 1) = "P" Then
                    KeyLock &= 8
                ElseIf tbActOverMail.Text.Substring(actCyAI, 1) = "E" Or tbActOverMail.Text.Substring(actCyAI, 1) = "Q" Then
                    KeyLock &= 1
                ElseIf tbActOverMail.Text.Substring(actCyAI, 1) = "F" Or tbActOverMail.Text.Substring(actCyAI, 1) = "R" Then
                    KeyLock &= 4
                ElseIf tbActOverMail.Text.Substring(actCyAI, 1) = "G" Or tbActOverMail.Text.Substring(actCyAI, 1) = "S" Then
                    KeyLock &= 1
                ElseIf tbActOverMail.Text.Substring(actCyAI, 1) = "H" Or tbActOverMail.Text.Substring(actCyAI, 1) = "T" Then
                    KeyLock &= 2
                ElseIf tbActOverMail.Text.Substring(actCyAI, 1) = "I" Or tbActOverMail.Text.Substring(actCyAI, 1) = "U" Then
                    KeyLock &= 3
                ElseIf tbActOverMail.Text.Substring(actCyAI, 1) = "J" Or tbActOverMail.Text.Substring(actCyAI, 1) = "V" Then
                    KeyLock &= 5
                ElseIf tbActOverMail.Text.Substring(actCyAI, 1) = "K" Or tbActOverMail.Text.Substring(actCyAI, 1) = "W" Then
                    KeyLock &= 7
                ElseIf tbActOverMail.Text.Substring(actCyAI, 1) = "L" Or tbActOverMail.Text.Substring(actCyAI, 1) = "X" Then
                    KeyLock &= 9
                ElseIf tbActOverMail.Text.Substring(actCyAI, 1) = "M" Or tbActOverMail.Text.Substring(actCyAI, 1) = "Y" Then
                    KeyLock &= 5
                Else
                    KeyLock &= 4
                End If
            Next

            ' The same decoding as at startup is applied to the typed key. The first eight
            ' characters of the padded quotient must equal KeyLock. The copy in
            ' vernumbernewActblian keeps characters 8 to 11 for the product check.
            vernumbernewAct = tbActOverKlic.Text.Replace("-", "")
            vernumbernewAct = Int(vernumbernewAct.Remove(0, 2)) / Int(vernumbernewAct.Substring(0, 2))
            If vernumbernewAct.Length = 11 Then
                vernumbernewAct = "0" & vernumbernewAct
            ElseIf vernumbernewAct.Length = 10 Then
                vernumbernewAct = "00" & vernumbernewAct
            ElseIf vernumbernewAct.Length = 9 Then
                vernumbernewAct = "000" & vernumbernewAct
            End If
            Dim vernumbernewActblian As String = vernumbernewAct
            vernumbernewAct = vernumbernewAct.Remove(8, 4)

            If vernumbernewAct = KeyLock Then
                If oznaceniprogramu = vernumbernewActblian.Substring(8, 4) Or vernumbernewActblian.Substring(8, 4) = "9999" Then

                Else
                    lblActOverKlice.Text = "Klíč není určen pro tento program nebo verzi"
                    PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
                    Me.Refresh()
                    Exit Sub
                End If

                ' The comparison is with the exact stored text, dashes included, so the same key
                ' written with different dashes is not treated as a duplicate.
                If ini.ReadString("Activate", "Key", "") = tbActOverKlic.Text Then
                    lblActOverKlice.Text = "Tento klíč je již vložen"
                    PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
                    Me.Refresh()
                    Exit Sub
                Else
                    readyToAct = True
                    lblActOverKlice.Text = "Aktivační klíč uložen"
                    lblActOverKlice.Visible = True
                End If
            Else
                readyToAct = False
                lblActOverKlice.Text = "Chybný aktivační klíč"
                lblActOverKlice.Visible = True
                PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(255, 128, 255)
                Me.Refresh()

            End If

            ' The key is saved and a counter page is loaded in the embedded browser, with errors
            ' ignored. Form1_Shown is then run again, which re-decodes the key from the INI file
            ' and also repeats every other startup step, including the launch counter.
            If readyToAct = True Then
                ini.Write("Activate", "Key", tbActOverKlic.Text)
                Try
                    nwebbrowser.Url = New Uri("http://www.blueboard.cz/dcounter.php?hid=YOUR_COUNTER_ID&down=true&url=http://downloads.example/aktual/sendPoint/gpc121")
                Catch ex As Exception

                End Try
                PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
                Me.Refresh()
                Form1_Shown(Nothing, Nothing)
            Else
                PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(255, 128, 255)
                Me.Refresh()
            End If

        Catch ex As Exception
            ' Any exception in parsing or decoding, such as short mail text or a non-numeric key,
            ' ends here with a single generic message.
            MsgBox("Chyba ve vstupních datech. Překontrolujte je.")
        End Try
    End Sub

    Private Sub timActZapisovaniAktivace_Tick(sender As System.Object, e As System.EventArgs) Handles timActZapisovaniAktivace.Tick
        ' The list box is rebuilt on every tick from a plain-text file in the system folder,
        ' loaded through a RichTextBox that is never shown.
        KryptonListBox1.Items.Clear()
        Dim strxczx_ADrtcz As New RichTextBox()
        ' If loading fails, the timer is stopped, but both loops below still run; they find no
        ' lines and exit at once.
        Try
            strxczx_ADrtcz.LoadFile(Environment.GetFolderPath(Environment.SpecialFolder.System) & "\" & "raldaTro.act", RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            lblActOverKlice.Text = "Klíč se nepodařilo uložit"
            lblActOverKlice.Visible = True
            timActZapisovaniAktivace.Enabled = False
            PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
            Me.Refresh()
        End Try


        Dim readIndexczxsdfdfd As Integer = 0
        ' Lines are copied until reading past the last index throws, which is the only way out of
        ' this loop.
        While True
            Try

                KryptonListBox1.Items.Add(strxczx_ADrtcz.Lines(readIndexczxsdfdfd))

                readIndexczxsdfdfd += 1
            Catch ex As Exception
                Exit While
            End Try
        End While

        readIndexczxsdfdfd = 0
        ' Each line that does not match the key adds 500 ms to the timer interval, and once the
        ' interval passes 2500 the save is reported as failed. Because this happens per line, a
        ' file with several non-matching lines can reach that limit within one tick. A match stops
        ' the timer and reports success.
        While True
            Try
                If KryptonListBox1.Items.Item(readIndexczxsdfdfd) = tbActOverKlic.Text Then
                    lblActOverKlice.Text = "Klíč byl úspěšně uložen"
                    lblActOverKlice.Visible = True
                    PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
                    Me.Refresh()
                    timActZapisovaniAktivace.Enabled = False
                    Exit While
                Else
                    timActZapisovaniAktivace.Interval += 500
                    If timActZapisovaniAktivace.Interval > 2500 Then
                        lblActOverKlice.Text = "Klíč se nepodařilo uložit"
                        lblActOverKlice.Visible = True
                        timActZapisovaniAktivace.Enabled = False
                        PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
                        Me.Refresh()

                    End If
                End If

                readIndexczxsdfdfd += 1
            Catch ex As Exception
                Exit While

            End Try
        End While

    End Sub

    Private Sub KryptonListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles KryptonListBox1.SelectedIndexChanged
        Try
            ' The selected key is decoded as at startup, but characters 8 to 11 are taken without
            ' zero-padding. The first two of those characters pick the product name and the next
            ' two become a version such as "1.2" from "12". Errors leave the label unchanged.
            Dim actinikey As String = KryptonListBox1.SelectedItem
            actinikey = actinikey.Replace("-", "")
            actinikey = Int(actinikey.Remove(0, 2)) / Int(actinikey.Substring(0, 2))
            actinikey = actinikey.Substring(8, 4)
            Select Case actinikey.Substring(0, 2)
                Case "19"
                    lblAktivovanýProgram.Text = "Gold! EasyStart"
                Case "37"
                    lblAktivovanýProgram.Text = "Gold! MyMemory"
                Case "64"
                    lblAktivovanýProgram.Text = "Gold! DriveSpace"
                Case "55"
                    lblAktivovanýProgram.Text = "Gold! TimeOff"
                Case "94"
                    lblAktivovanýProgram.Text = "Gold! StartUpControl"
                Case "26"
                    lblAktivovanýProgram.Text = "Gold! PassCage"
                Case "41"
                    lblAktivovanýProgram.Text = "Gold! CsList"
                Case Else
                    lblAktivovanýProgram.Text = "Neznámý program ve verzi"
            End Select
            Dim acttn As String = actinikey.Substring(2, 2)
            acttn = acttn.Insert(1, ".")
            lblAktivovanýProgram.Text = lblAktivovanýProgram.Text & " " & acttn

        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonButton1_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton1.Click
        Try
            Process.Start("http://homepage.example/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub bgwActDateDown_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwActDateDown.DoWork
        Try
            ' A stale dwn.txt is deleted first, so the file only exists after a download in this
            ' run has succeeded. The download goes to "dwn" with overwrite on and a 999999 ms
            ' timeout, and the file is renamed only after it has fully arrived.
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\" & "dwn.txt") Then
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\" & "dwn.txt")
            End If
            My.Computer.Network.DownloadFile("http://downloads.example/aktual/vergpc.txt", My.Application.Info.DirectoryPath & "\" & "dwn", Nothing, Nothing, False, 999999, True)
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\" & "dwn") Then
                My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\" & "dwn", "dwn.txt")
            End If
        Catch ex As Exception
            ' On failure any dwn.txt is removed, so the update timer's read fails and shows the
            ' retry message.
            Try
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\" & "dwn.txt")
            Catch ex2 As Exception

            End Try
        End Try
    End Sub

    Private Sub timKontrolaAktualizace_Tick(sender As System.Object, e As System.EventArgs) Handles timKontrolaAktualizace.Tick
        ' actPokusůZbývá counts the remaining attempts. At zero the timer is stopped, but this
        ' tick still reads the file once more.
        If actPokusůZbývá = 0 Then
            timKontrolaAktualizace.Enabled = False
        Else
            actPokusůZbývá -= 1
        End If

        Dim WebVerze As String
        Try
            ' File number 1 is closed in both paths; leaving it open would make the next FileOpen
            ' with that number fail.
            FileOpen(1, My.Application.Info.DirectoryPath & "\" & "dwn.txt", OpenMode.Input)
            WebVerze = LineInput(1)
            FileClose(1)

            ' The first line of the downloaded file is compared as a string with pcverze. A
            ' greater value shows the download button on a pink panel.
            If WebVerze > pcverze Then
                btnStáhnouNovouVerzi.Visible = True
                panAktual.StateCommon.Back.Color1 = Color.FromArgb(255, 128, 255)
                Me.Refresh()
            Else
                btnStáhnouNovouVerzi.Visible = False
                panAktual.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
                Me.Refresh()
            End If
        Catch ex As Exception
            FileClose(1)
            btnStáhnouNovouVerzi.Visible = False
            panAktual.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
            Me.Refresh()
            ' The error text replaces the version, so the label always receives a value.
            WebVerze = "Nepodařilo se zjistit, zkuste to prosím později"
        End Try
        lblWebVerze.Text = WebVerze
    End Sub

    Private Sub btnStáhnouNovouVerzi_Click(sender As System.Object, e As System.EventArgs) Handles btnStáhnouNovouVerzi.Click
        Dim tempweb As New WebBrowser
        ' A new WebBrowser that is not placed on the form is pointed at the installer address.
        tempweb.Url = New Uri("https://downloads.example/download/gpc.exe")
    End Sub

    Private Sub timNeaktivováno_Tick(sender As System.Object, e As System.EventArgs) Handles timNeaktivováno.Tick
        Try
            ' The progress bar's Text serves as the counter, one step per tick. The form stays
            ' locked for (100 − start value) ticks. A non-numeric Text throws, and the Catch
            ' unlocks the form at once.
            ProgressBar1.Text = ProgressBar1.Text + 1
            If ProgressBar1.Text = 100 Then
                timNeaktivováno.Enabled = False
                Me.Enabled = True
            End If
        Catch ex As Exception
            timNeaktivováno.Enabled = False
            Me.Enabled = True

        End Try

    End Sub

    Private Sub btnAktivovat_Click(sender As System.Object, e As System.EventArgs) Handles btnAktivovat.Click
        ' Switches to the activation tab page.
        XtraTabControl2.SelectedTabPage = TabActivation
    End Sub

End Class
