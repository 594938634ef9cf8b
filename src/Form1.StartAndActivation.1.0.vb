Imports System.Security.Cryptography
Imports System.IO

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub Form1_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        Try
            ' Creating and then deleting a folder named after the current month number tests
            ' whether the application folder is writable. If either step throws, the catch shows
            ' an error with an offer of a help page and disables tab pages 1 to 3.
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath + "\" + CStr(Now.Month))
            My.Computer.FileSystem.DeleteDirectory(My.Application.Info.DirectoryPath + "\" + CStr(Now.Month), FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception
            ' Only a Yes answer opens the help page. A failure to launch it is ignored.
            If MsgBox("Chyba 53/001- Přístup odepřen" + vbNewLine + "Chcete otevřít webovou stránku s řešením chyby?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    Process.Start("http://www.vendor-web.example/Errors.html")
                Catch ex1 As Exception
                End Try
            End If
            XtraTabControl2.TabPages(1).PageEnabled = False
            XtraTabControl2.TabPages(2).PageEnabled = False
            XtraTabControl2.TabPages(3).PageEnabled = False
        End Try

        ' StSum counts program starts. A missing value reads as 0, so the first start stores and
        ' shows 1.
        Dim StSumStartOneInteger As Int32 = ini.ReadInteger("Stat", "StSum", 0)
        StSumStartOneInteger += 1
        ini.Write("Stat", "StSum", StSumStartOneInteger)
        lblStatSumStart.Text = StSumStartOneInteger
        ' The previous start time is read before it is overwritten, so the label shows the last
        ' start, not this one.
        lblStatLastStart.Text = ini.ReadString("Stat", "StLast", "-?-")
        ini.Write("Stat", "StLast", CStr(Date.Now))

        ' The background download stores the published version in dwn.txt.
        ' timKontrolaAktualizace_Tick reads that file later, so this call must come before that
        ' timer can show a result.
        bgwActDateDown.RunWorkerAsync()

        lblPcVerze.Text = pcverze

        Dim ZjednodušenýUpravenýRadekÚdajů As String = ""
        Dim IndexProCtení As Int32 = 0
        Dim NašíZpracovávanýŘádek As New RichTextBox
        Try
            ' If the key file cannot be loaded, the error is ignored and the box stays empty. The
            ' first read of Lines in the loop then throws, and its catch locks the window as not
            ' activated.
            NašíZpracovávanýŘádek.LoadFile(Environment.GetFolderPath(Environment.SpecialFolder.System) + "\raldaTro.act", RichTextBoxStreamType.PlainText)
        Catch ex As Exception

        End Try
' Each stored line is read in turn until one yields this program's code. The loop ends only on a
' match or when an index past the last line throws. That throw is the not-activated path.
Cyklus:
        Try
            ZjednodušenýUpravenýRadekÚdajů = NašíZpracovávanýŘádek.Lines(IndexProCtení)
            ' Decoding: the dashes are removed, then the number after the first two digits is
            ' divided by the two-digit number at the front. Example: "02-246913578024" gives
            ' 246913578024 / 2 = 123456789012, and characters 8 to 11 give "9012". A quotient
            ' shorter than 12 characters makes Substring throw.
            ZjednodušenýUpravenýRadekÚdajů = ZjednodušenýUpravenýRadekÚdajů.Replace("-", "")
            ZjednodušenýUpravenýRadekÚdajů = Int(ZjednodušenýUpravenýRadekÚdajů.Remove(0, 2)) / Int(ZjednodušenýUpravenýRadekÚdajů.Substring(0, 2))
            ZjednodušenýUpravenýRadekÚdajů = ZjednodušenýUpravenýRadekÚdajů.Substring(8, 4)
            IndexProCtení += 1
            ' Only a code equal to oznaceniprogramu activates. Any other line jumps back and reads
            ' the next one.
            If ZjednodušenýUpravenýRadekÚdajů = oznaceniprogramu Then
                aktivováno = True
                lblStavAktivace.Text = "Program je aktivován. Omezení jsou deaktivována."
                btnAktivovat.Text = "Aktivovat další program"
                ProgressBar1.Visible = False
                panAktiv.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
                Me.Refresh()
            Else
                GoTo Cyklus
            End If

        Catch ex As Exception
            ' The window is disabled and timNeaktivováno starts. The timer enables the window
            ' again when its counter reaches 100.
            panAktiv.StateCommon.Back.Color1 = Color.FromArgb(255, 128, 255)
            Me.Refresh()
            timNeaktivováno.Enabled = True
            Me.Enabled = False
        End Try

        ' hledanyargument is empty, so every argument matches, nothing is stripped, and the last
        ' argument wins.
        Dim hledanyargument As String = ""
        Dim CmdVstupArgumentyŽitý As String = ""
        Dim Argumenty As String
        For Each Argumenty In My.Application.CommandLineArgs
            If Argumenty.ToLower.StartsWith(hledanyargument) Then
                CmdVstupArgumentyŽitý = Argumenty.Remove(0, hledanyargument.Length)
            End If
        Next
        CommandInputArg = CmdVstupArgumentyŽitý

        ' The argument "actme" opens the window directly on the activation tab.
        If CommandInputArg = "actme" Then
            XtraTabControl2.SelectedTabPage = TabActivation
        End If

        ' The settings panel starts in its unchanged state, with the save button hidden.
        KryptonLabel24.Text = "Stav nastavení: Žádné změny"
        panSetZměny.StateCommon.Back.Color1 = Color.FromArgb(244, 244, 244)
        btnSetSave.Visible = False
        Me.Refresh()

        Try
            ' A folder named after the current user is created in the application folder. Errors,
            ' such as a folder that cannot be written, are ignored.
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath + "\" + My.User.Name)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Form1_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' pass.dll in the application folder is deleted on every close. A missing file or any
            ' other error is ignored.
            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath + "\pass.dll")
        Catch ex As Exception

        End Try
        ' Position and size are saved only for a normal window. A window that fills the working
        ' area, is maximized or minimized, or is exactly half the working area wide keeps the
        ' previously saved values.
        If Me.Size.Width = My.Computer.Screen.WorkingArea.Width And Me.Size.Height = My.Computer.Screen.WorkingArea.Height Then Exit Sub
        If Me.WindowState = FormWindowState.Maximized Then Exit Sub
        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        If Me.Size.Width = My.Computer.Screen.WorkingArea.Width / 2 Then Exit Sub
        ini.Write("General", "LocX", Me.Location.X)
        ini.Write("General", "LocY", Me.Location.Y)
        ini.Write("General", "SizX", Me.Size.Width)
        ini.Write("General", "SizY", Me.Size.Height)
    End Sub

    Private Sub btnOverKlic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOverKlic.Click
        Try
            Dim CanSave As Boolean = True
            Dim VýsledekOvěřeníSdruženéhoVstupního As String = ""
            Dim ZjednodušenýUpravenýŘetězecÚdajůProPorovnávání As String = ""

            ' The code is upper-cased first, so the letter table below also matches lower-case
            ' input.
            tbActOverMail.Text = tbActOverMail.Text.ToUpper

            ' The first 8 characters each add one digit, which builds an 8-digit check string. A
            ' code shorter than 8 characters makes Substring throw, and the outer catch shows the
            ' input-error message. Example: "ABCDEFGH" gives "07681412". A character outside A to
            ' Z adds 4.
            For i As Int32 = 0 To 7

                If tbActOverMail.Text.Substring(i, 1) = "A" Or tbActOverMail.Text.Substring(i, 1) = "Z" Then
                    VýsledekOvěřeníSdruženéhoVstupního = VýsledekOvěřeníSdruženéhoVstupního + CStr(0)
                ElseIf tbActOverMail.Text.Substring(i, 1) = "B" Or tbActOverMail.Text.Substring(i, 1) = "O" Then
                    VýsledekOvěřeníSdruženéhoVstupního = VýsledekOvěřeníSdruženéhoVstupního + CStr(7)
                ElseIf tbActOverMail.Text.Substring(i, 1) = "C" Or tbActOverMail.Text.Substring(i, 1) = "N" Then
                    VýsledekOvěřeníSdruženéhoVstupního = VýsledekOvěřeníSdruženéhoVstupního + CStr(6)
                ElseIf tbActOverMail.Text.Substring(i, 1) = "D" Or tbActOverMail.Text.Substring(i, 1) = "P" Then
                    VýsledekOvěřeníSdruženéhoVstupního = VýsledekOvěřeníSdruženéhoVstupního + CStr(8)
                ElseIf tbActOverMail.Text.Substring(i, 1) = "E" Or tbActOverMail.Text.Substring(i, 1) = "Q" Then
                    VýsledekOvěřeníSdruženéhoVstupního = VýsledekOvěřeníSdruženéhoVstupního + CStr(1)
                ElseIf tbActOverMail.Text.Substring(i, 1) = "F" Or tbActOverMail.Text.Substring(i, 1) = "R" Then
                    VýsledekOvěřeníSdruženéhoVstupního = VýsledekOvěřeníSdruženéhoVstupního + CStr(4)
                ElseIf tbActOverMail.Text.Substring(i, 1) = "G" Or tbActOverMail.Text.Substring(i, 1) = "S" Then
                    VýsledekOvěřeníSdruženéhoVstupního = VýsledekOvěřeníSdruženéhoVstupního + CStr(1)
                ElseIf tbActOverMail.Text.Substring(i, 1) = "H" Or tbActOverMail.Text.Substring(i, 1) = "T" Then
                    VýsledekOvěřeníSdruženéhoVstupního = VýsledekOvěřeníSdruženéhoVstupního + CStr(2)
                ElseIf tbActOverMail.Text.Substring(i, 1) = "I" Or tbActOverMail.Text.Substring(i, 1) = "U" Then
                    VýsledekOvěřeníSdruženéhoVstupního = VýsledekOvěřeníSdruženéhoVstupního + CStr(3)
                ElseIf tbActOverMail.Text.Substring(i, 1) = "J" Or tbActOverMail.Text.Substring(i, 1) = "V" Then
                    VýsledekOvěřeníSdruženéhoVstupního = VýsledekOvěřeníSdruženéhoVstupního + CStr(5)
                ElseIf tbActOverMail.Text.Substring(i, 1) = "K" Or tbActOverMail.Text.Substring(i, 1) = "W" Then
                    VýsledekOvěřeníSdruženéhoVstupního = VýsledekOvěřeníSdruženéhoVstupního + CStr(7)
                ElseIf tbActOverMail.Text.Substring(i, 1) = "L" Or tbActOverMail.Text.Substring(i, 1) = "X" Then
                    VýsledekOvěřeníSdruženéhoVstupního = VýsledekOvěřeníSdruženéhoVstupního + CStr(9)
                ElseIf tbActOverMail.Text.Substring(i, 1) = "M" Or tbActOverMail.Text.Substring(i, 1) = "Y" Then
                    VýsledekOvěřeníSdruženéhoVstupního = VýsledekOvěřeníSdruženéhoVstupního + CStr(5)
                Else
                    VýsledekOvěřeníSdruženéhoVstupního = VýsledekOvěřeníSdruženéhoVstupního + CStr(4)
                End If
            Next

            ' The key is decoded the same way as at start. Remove(8, 4) then drops characters 8 to
            ' 11. For a 12-character quotient such as "123456789012", this leaves "12345678" to
            ' compare with the check string.
            ZjednodušenýUpravenýŘetězecÚdajůProPorovnávání = tbActOverKlic.Text.Replace("-", "")

            ZjednodušenýUpravenýŘetězecÚdajůProPorovnávání = Int(ZjednodušenýUpravenýŘetězecÚdajůProPorovnávání.Remove(0, 2)) / Int(ZjednodušenýUpravenýŘetězecÚdajůProPorovnávání.Substring(0, 2))
            ZjednodušenýUpravenýŘetězecÚdajůProPorovnávání = ZjednodušenýUpravenýŘetězecÚdajůProPorovnávání.Remove(8, 4)

            ' The raw key text, dashes included, is compared with every listed key. A match
            ' replaces the check string with the marker "duplicid", so the comparison below fails
            ' and the duplicate branch is chosen.
            For i As Int32 = 0 To KryptonListBox1.Items.Count - 1
                If KryptonListBox1.Items.Count = 0 Then
                    Exit For
                End If
                If KryptonListBox1.Items(i) = tbActOverKlic.Text Then
                    VýsledekOvěřeníSdruženéhoVstupního = "duplicid"
                End If
            Next
            ' The key passes only when its decoded first 8 digits equal the digits derived from
            ' the code.
            If ZjednodušenýUpravenýŘetězecÚdajůProPorovnávání = VýsledekOvěřeníSdruženéhoVstupního Then
                CanSave = True
                lblActOverKlice.Text = "Ukládá se aktivační klíč..."
                lblActOverKlice.Visible = True
            Else
                If VýsledekOvěřeníSdruženéhoVstupního = "duplicid" Then
                    CanSave = False
                    lblActOverKlice.Text = "Aktivační klíč je již vložen"
                    lblActOverKlice.Visible = True
                Else
                    CanSave = False
                    lblActOverKlice.Text = "Chybný aktivační klíč"
                    lblActOverKlice.Visible = True
                End If
            End If


            If CanSave = True Then
                ' The LastReg section records the key, the program folder and the executable path
                ' in the ini file.
                ini.Write("LastReg", "Program", "Gold! PassCage")
                ini.Write("LastReg", "Verze", "1.0")
                ini.Write("LastReg", "Path", My.Application.Info.DirectoryPath)
                ini.Write("LastReg", "Key", tbActOverKlic.Text)
                ini.Write("LastReg", "TotalPath", Reflection.Assembly.GetExecutingAssembly.Location)

                Try
                    ' The activator program is started from the application folder, and this
                    ' window is closed. If the start throws, the error is ignored and the window
                    ' stays open.
                    Process.Start(My.Application.Info.DirectoryPath + "\Gold! Activator.exe")
                    Me.Close()
                Catch ex As Exception
                End Try

                ' The timer then checks whether the key has appeared in the key file.
                timActZapisovaniAktivace.Enabled = True

            Else
                If VýsledekOvěřeníSdruženéhoVstupního = "duplicid" Then
                    ' A duplicate key and a wrong key are shown with different panel colours.
                    PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
                    Me.Refresh()
                Else
                    PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(255, 128, 255)
                    Me.Refresh()
                End If

            End If
        Catch ex1 As Exception
            MsgBox("Chyba ve vstupních datech. Překontrolujte je.")
        End Try

    End Sub

    Private Sub timActZapisovaniAktivace_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timActZapisovaniAktivace.Tick
        ' On every tick the list is rebuilt from the key file in the system folder. If the load
        ' fails, the failure is reported and the timer is stopped. The empty box then makes the
        ' first read throw, and the loop ends.
        KryptonListBox1.Items.Clear()
        Dim Index As Int32 = 0
        Dim NašíZpracovávanýŘádek As New RichTextBox
        Try
            NašíZpracovávanýŘádek.LoadFile(Environment.GetFolderPath(Environment.SpecialFolder.System) + "\raldaTro.act", RichTextBoxStreamType.PlainText)

        Catch ex As Exception
            lblActOverKlice.Text = "Klíč se nepodařilo uložit"
            lblActOverKlice.Visible = True
            timActZapisovaniAktivace.Enabled = False
            PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
            Me.Refresh()
        End Try

        Do
            Try
                ' Lines are added until an index past the end throws.
                KryptonListBox1.Items.Add(NašíZpracovávanýŘádek.Lines(Index))
                Index += 1
            Catch ex As Exception
                Exit Do
            End Try
        Loop

        Index = 0
        Do
            Try
                ' A line equal to the typed key reports success and stops the timer.
                If KryptonListBox1.Items(Index) = tbActOverKlic.Text Then
                    lblActOverKlice.Text = "Klíč byl úspěšně uložen"
                    lblActOverKlice.Visible = True
                    PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(191, 210, 234)
                    Me.Refresh()
                    timActZapisovaniAktivace.Enabled = False
                    Exit Sub
                Else
                    ' The interval grows by 500 ms for each non-matching line, not once per tick.
                    ' For example, an interval of 1000 ms passes 2500 after four misses. The save
                    ' is then reported as failed.
                    timActZapisovaniAktivace.Interval += 500
                    If timActZapisovaniAktivace.Interval > 2500 Then
                        lblActOverKlice.Text = "Klíč se nepodařilo uložit"
                        lblActOverKlice.Visible = True
                        timActZapisovaniAktivace.Enabled = False
                        PanActZadávání.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 255)
                        Me.Refresh()
                    End If
                End If
                Index += 1
            Catch ex As Exception
                ' When the lines run out without a match, the tick ends. The timer keeps running
                ' unless its interval has already passed 2500.
                Exit Sub
            End Try
        Loop

    End Sub

    Private Sub KryptonListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles KryptonListBox1.SelectedIndexChanged
        Try
            Dim ZpracovavanyUdaj As String
            ZpracovavanyUdaj = KryptonListBox1.SelectedItem

            ' The selected key is decoded as above, with no zero padding. A quotient shorter than
            ' 12 characters, or no selection, throws. The catch swallows the error and leaves the
            ' label unchanged.
            ZpracovavanyUdaj = ZpracovavanyUdaj.Replace("-", "")

            ZpracovavanyUdaj = Int(ZpracovavanyUdaj.Remove(0, 2)) / Int(ZpracovavanyUdaj.Substring(0, 2))

            ZpracovavanyUdaj = ZpracovavanyUdaj.Substring(8, 4)

            ' The first two digits of the code choose the program name. An unknown pair gives a
            ' generic label.
            Select Case ZpracovavanyUdaj.Substring(0, 2)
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

            ' The next two digits become a version with a dot between them. Example: code "9012"
            ' gives "1.2".
            Dim PorovnávanáVerze As String = ZpracovavanyUdaj.Substring(2, 2)
            PorovnávanáVerze = PorovnávanáVerze.Insert(1, ".")

            lblAktivovanýProgram.Text = lblAktivovanýProgram.Text + " " + PorovnávanáVerze

        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Try
            ' The home page is opened in the default browser. A launch failure is ignored.
            Process.Start("http://www.vendor-home.example/")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This runs on the background worker thread and touches only files, not controls.
    ''' </summary>
    Private Sub bgwActDateDown_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwActDateDown.DoWork
        Try
            ' An old dwn.txt is removed first. A failed download then leaves no file, and the
            ' timer shows its error text instead of an outdated version.
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "\dwn.txt") Then
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath + "\dwn.txt")
            End If
            ' The file is saved as "dwn" with a 999999 ms timeout, and any existing file is
            ' overwritten. It is renamed to dwn.txt only after the download returns, so the timer
            ' never reads a partial file.
            My.Computer.Network.DownloadFile("http://www.vendor-web.example/aktual/vergpc.txt", My.Application.Info.DirectoryPath + "\dwn", vbNullString, vbNullString, False, 999999, True)
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "\dwn") Then
                My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath + "\dwn", "dwn.txt")
            End If
        Catch ex As Exception
            Try
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath + "\dwn.txt")
            Catch ex1 As Exception

            End Try
        End Try
    End Sub

    Private Sub timKontrolaAktualizace_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timKontrolaAktualizace.Tick

        ' actPokusůZbývá counts the remaining attempts. At zero the timer is disabled, but this
        ' tick still reads the file once more.
        If actPokusůZbývá = 0 Then
            timKontrolaAktualizace.Enabled = False
        Else : actPokusůZbývá -= 1
        End If

        Dim SummaryofFile As String
        Try

            ' File number 1 is fixed, so the catch closes it too. This keeps the next tick from
            ' finding it still open.
            FileOpen(1, My.Application.Info.DirectoryPath + "\dwn.txt", OpenMode.Input)
            SummaryofFile = LineInput(1)
            FileClose(1)

            ' Only the first line of dwn.txt is compared with pcverze. A newer web version shows
            ' the download button.
            If SummaryofFile > pcverze Then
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
            ' When the file is missing or unreadable, the label shows a try-later message instead
            ' of a version.
            SummaryofFile = "Nepodařilo se zjistit, zkuste to prosím později"
        End Try

        lblWebVerze.Text = SummaryofFile

    End Sub

    Private Sub btnStáhnouNovouVerzi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStáhnouNovouVerzi.Click
        ' The browser control is created here and is never added to the form. Setting Url makes it
        ' navigate to the installer address.
        Dim wb1 As New WebBrowser
        wb1.Url = New Uri("https://www.vendor-web.example/download/gpc.exe")
    End Sub

    Private Sub timNeaktivováno_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timNeaktivováno.Tick
        Try
            ' ProgressBar1.Text serves as a counter. It is converted to a number, raised by one
            ' and written back. Starting from "0", the window is enabled again after 100 ticks.
            ProgressBar1.Text += 1
            If ProgressBar1.Text = 100 Then
                timNeaktivováno.Enabled = False
                Me.Enabled = True
            End If
        Catch ex As Exception
            ' Text that is not numeric makes the conversion throw. The catch then unlocks the
            ' window at once.
            timNeaktivováno.Enabled = False
            Me.Enabled = True
        End Try

    End Sub

    Private Sub btnAktivovat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAktivovat.Click
        ' This only switches to the activation tab. The key is checked by btnOverKlic_Click.
        XtraTabControl2.SelectedTabPage = TabActivation

    End Sub
End Class
