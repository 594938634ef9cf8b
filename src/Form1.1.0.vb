' Part of the main Krypton window: it sets up three IniReader instances, one for a file in the
' Windows system folder and two for files beside the executable, along with two fixed identifier
' strings, and it handles construction and disposal.
Imports System, System.IO, System.Threading
Imports DevExpress.XtraEditors
Imports Microsoft.WindowsAPICodePack.Shell
Imports ComponentFactory.Krypton.Toolkit
Imports DevExpress.Utils.BackgroundWorker
Imports DevExpress.Data.Browsing
Imports System.Xml.Serialization
Imports System.Security
Imports System.Security.Permissions
Imports System.Security.Principal
Imports Microsoft.Win32
Imports System.Runtime.Serialization.Formatters.Binary
Imports Gold_PassCage.workIni
Imports System.Windows
Imports Ionic.Zip


Partial Public Class Form1
    Inherits KryptonForm

    ''' <summary>
    ''' The path adds a leading backslash to the system folder path, so it names a file directly
    ''' inside that folder.
    ''' </summary>
    Dim Sysini As New IniReader(Environment.GetFolderPath(Environment.SpecialFolder.System) + "\myGold.ini")
    Dim ini As New IniReader(My.Application.Info.DirectoryPath + "\set.ini")
    Dim pcverze As String = "1.0"
    Dim oznaceniprogramu As String = "2610"
    Dim inipass As New IniReader(My.Application.Info.DirectoryPath + "\pass.dll")


#Region " Windows Form Designer generated code "

    Public Sub New()
        InitializeComponent()
    End Sub

    'Required by the Windows Form Designer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed even if disposing the
        ' component container throws.
        Try
            ' Managed components are released only when Dispose is called explicitly, not when the
            ' object is finalized.
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region

End Class
