''' <summary>
''' Checks what starting and closing do to the files. Each test starts and disposes its own window
''' rather than a shared fixture, because the assertions concern the state written before the start
''' or left after the close.
''' </summary>
Public Class ClosingTests
    Private ReadOnly unlocked As String = Path.Combine(AppWindow.Folder, "pass.dll")

    <Fact>
    Public Sub ClosingDeletesTheUnlockedEntries()
        Using window As New AppWindow()
            window.Ready().Unlock("tajne1")
            Assert.True(File.Exists(unlocked))
            ' Dispose is called inside the block so the check below sees the closed state. The
            ' second Dispose at End Using does nothing, because closed is already set.
            window.Dispose()
            Assert.False(File.Exists(unlocked))
        End Using
    End Sub

    <Fact>
    Public Sub PlaceAndOpacityComeBackAndClosingSavesThePlace()
        Using window As New SeededWindow(Sub() File.WriteAllLines(AppWindow.SetIni, {"[General]", "LocX=40", "LocY=50", "Opac=80"}))
            Assert.Equal(New Point(40, 50), window.Read(Function() window.Form.Location))
            ' Opac=80 in set.ini must come back as an opacity of 0.8, compared to two decimals.
            Assert.Equal(0.8, window.Read(Function() window.Form.Opacity), 2)
            Assert.Equal(80, window.Read(Function() window.Form.numOpacity.Value))
            window.Act(Sub() window.Form.Location = New Point(60, 70))
        End Using
        ' This is read after End Using, once closing has written the moved place into set.ini.
        Dim ini As New Gold_PassCage.workIni.IniReader(AppWindow.SetIni)
        Assert.Equal({60, 70}, {ini.ReadInteger("General", "LocX", 0), ini.ReadInteger("General", "LocY", 0)})
    End Sub

    <Fact>
    Public Sub APlaceOffTheScreenIsResetWithAMessage()
        Using window As New SeededWindow(Sub() File.WriteAllLines(AppWindow.SetIni, {"[General]", "LocX=-500", "LocY=50"}))
            Assert.Equal({"Pravděpodobně došlo k chybnému umístění okna. Jeho pozice byla resetována"}, window.Messages())
            ' A place of -500 is expected to be reset to 0,0, with exactly one message box.
            Assert.Equal(New Point(0, 0), window.Read(Function() window.Form.Location))
        End Using
    End Sub
End Class
