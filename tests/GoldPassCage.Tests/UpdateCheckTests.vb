Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Runs the update-server stand-in on a free port of 127.0.0.1 with a folder of its own, and points
''' http_proxy at it, as the README starts the program.
''' </summary>
Public NotInheritable Class UpdateServerRun
    Implements IDisposable
    ''' <summary>
    ''' The mono process running UpdateServer.exe, killed on Dispose.
    ''' </summary>
    Private ReadOnly server As Process

    Public Sub New(ByVal newestVersion As String)
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(Path.Combine(folder, "aktual"))
        ' Nothing leaves the aktual folder empty, which gives the case where no version file
        ' exists; 1.3 is written as 1.3 followed by CRLF.
        If newestVersion IsNot Nothing Then File.WriteAllText(Path.Combine(folder, "aktual", "vergpc.txt"), newestVersion & vbCrLf)
        ' Binding to port 0 makes the system choose a free port, and stopping the listener
        ' releases that port for the server.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        server = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppWindow.Folder, "UpdateServer.exe") & """ """ & folder & """ " & port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Blocks until the server writes its first line of output, before the proxy is pointed at
        ' it.
        server.StandardOutput.ReadLine()
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & port)
        ' The default proxy is rebuilt so the new http_proxy value is read from the environment.
        WebRequest.DefaultWebProxy = WebRequest.GetSystemWebProxy()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The variable is cleared and the proxy is rebuilt again, so later programs do not route
        ' through a server that is about to be killed.
        Environment.SetEnvironmentVariable("http_proxy", Nothing)
        WebRequest.DefaultWebProxy = WebRequest.GetSystemWebProxy()
        server.Kill()
    End Sub
End Class

Public Class UpdateCheckTests
    <Fact>
    Public Sub ANewerVersionOnTheServerOffersTheDownload()
        ' The server is declared first so it is running before the program starts its update
        ' check; the window is disposed before the server.
        Using server As New UpdateServerRun("1.3"), window As New AppWindow()
            Dim f = window.Form
            window.WaitFor(Function() f.lblWebVerze.Text = "1.3")
            Assert.True(window.Read(Function() f.btnStáhnouNovouVerzi.Visible))
            ' A newer version turns the update panel the same colour as the activation nag.
            Assert.Equal(Color.FromArgb(255, 128, 255), window.Read(Function() f.panAktual.StateCommon.Back.Color1))
            ' The download page opens in a WebBrowser, which has no engine here: the click only must not fail.
            window.Ready().Click(f.TabHome, f.btnStáhnouNovouVerzi)
            Assert.Empty(window.Messages())
        End Using
    End Sub

    <Fact>
    Public Sub NoVersionFileOnTheServerSaysItCouldNotBeFound()
        Using server As New UpdateServerRun(Nothing), window As New AppWindow()
            Dim f = window.Form
            ' Without vergpc.txt the label ends on this message, and no download button is
            ' offered.
            window.WaitFor(Function() f.lblWebVerze.Text = "Nepodařilo se zjistit, zkuste to prosím později")
            Assert.False(window.Read(Function() f.btnStáhnouNovouVerzi.Visible))
        End Using
    End Sub
End Class
