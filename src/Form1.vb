' Holds the form's state, including INI readers for files in the application folder, an attempt
' counter starting at 7 and an activation flag, and releases designer components before the base
' form cleans up.
Imports Microsoft.Win32
Imports System.Net.Mail

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private components As System.ComponentModel.IContainer
    Dim ini As New Gold_PassCage.workIni.IniReader(My.Application.Info.DirectoryPath & "\set.ini")
    'verze pro které platí nastavení
    Dim actPokusůZbývá As Integer = 7
    Dim pcverze As String = "1.2.1"
    Dim oznaceniprogramu As String = "2612"
    Dim aktivováno As Boolean = False
    Dim CommandInputArg As String = ""
    ''' <summary>
    ''' Reads pass.dll through the same INI reader type as set.ini.
    ''' </summary>
    Dim inipass As New Gold_PassCage.workIni.IniReader(My.Application.Info.DirectoryPath & "\pass.dll")
    ''' <summary>
    ''' VB upper bound 1 gives two slots, indices 0 and 1.
    ''' </summary>
    Dim NotifyJmenoAHeslo(1) As String
    Dim nwebbrowser As New WebBrowser
    Dim našeptávacíHodnota As Integer
    Dim MYjumplist As Microsoft.WindowsAPICodePack.Taskbar.JumpList

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes MyBase.Dispose run even if components.Dispose throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
