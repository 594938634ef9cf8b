Imports Gold_PassCage.workIni

Public Class IniReaderTests
    ''' <summary>
    ''' xUnit makes a new instance for each test, so each gets its own GUID-named temp file that
    ''' does not exist yet.
    ''' </summary>
    Private ReadOnly file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".ini")

    <Fact>
    Public Sub MissingFileReadsAsEmpty()
        Dim ini As New IniReader(file)
        Assert.Equal("x", ini.ReadString("General", "Opac", "x"))
        Assert.Equal(100, ini.ReadInteger("General", "Opac", 100))
        Assert.Empty(ini.GetSectionNames())
        ' Reading a missing file must not create it.
        Assert.False(IO.File.Exists(file))
    End Sub

    <Fact>
    Public Sub WrittenValuesReadBackAndMissingOrBadOnesGiveTheDefault()
        Dim ini As New IniReader(file)
        ini.Write("General", "Opac", 80)
        ini.Write("General", "OnTop", True)
        ini.Write("Stat", "StLast", "1.2.2026 10:00:00")
        ' Writing Opac again replaces 80. The leading space in " 75" must still read back as the
        ' integer 75.
        ini.Write("General", "Opac", " 75")
        ini.Write("General", "Name", "a=b")
        Dim again As New IniReader(file)
        ' The reader is expected to match section and key names regardless of case.
        Assert.Equal(75, again.ReadInteger("general", "OPAC", 100))
        Assert.True(CBool(again.ReadString("General", "OnTop", "False")))
        Assert.Equal("1.2.2026 10:00:00", again.ReadString("Stat", "StLast", ""))
        ' A value that itself holds "=" is expected to come back whole.
        Assert.Equal("a=b", again.ReadString("General", "Name", ""))
        ' A stored date does not parse as an integer, so the default 7 is returned.
        Assert.Equal(7, again.ReadInteger("Stat", "StLast", 7))
        Assert.Equal("d", again.ReadString("Stat", "Missing", "d"))
        Assert.Equal("d", again.ReadString("Missing", "StLast", "d"))
        ' Section names are expected once each, in the order they were first written.
        Assert.Equal({"General", "Stat"}, again.GetSectionNames())
    End Sub

    <Fact>
    Public Sub DeletingASectionLeavesTheOthers()
        Dim ini As New IniReader(file)
        ini.Write("Gmail", "Url", "mail.example")
        ini.Write("Bank", "Url", "bank.example")
        ini.Write("Gmail", "Username", "alice")
        ini.DeleteSection("Gmail")
        Assert.Equal({"Bank"}, ini.GetSectionNames())
        Assert.Equal("", ini.ReadString("Gmail", "Username", ""))
        Assert.Equal("bank.example", ini.ReadString("Bank", "Url", ""))
    End Sub

    <Fact>
    Public Sub WritingNothingCreatesAnEmptyFile()
        Dim ini As New IniReader(file)
        ' An empty section, key and value still create the file, but they must add no section.
        ini.Write("", "", "")
        Assert.True(IO.File.Exists(file))
        Assert.Empty(ini.GetSectionNames())
    End Sub
End Class
