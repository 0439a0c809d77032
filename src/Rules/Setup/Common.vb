' Holds setup-wide values: a shared Library reference, the path of setup.xml under the server
' path, and a directory path kept in the local machine registry. The directory property reads or
' writes the registry on every access, with no caching.
Option Explicit On
Imports System.IO
Imports System.Security.Cryptography
Imports xPlanToolkit.IO
Imports System.Windows.Forms
Imports ElsaVan.Data.Security
Imports Microsoft.Win32

Namespace Rules.Setup


    Public Module Common

        ''' <summary>
        ''' Module-level field shared by every caller in the process; nothing here assigns it.
        ''' </summary>
        Public Library As Library

        Public ReadOnly Property setupXml() As String
            Get
                ' E.g. a ServerPath of C:\Srv yields C:\Srv\setup.xml.
                Return Path.Combine(Setting.SettingArchive.ServerPath, "setup.xml")
            End Get
        End Property

        Public Property WelleVel_DirectoryPath() As String
            Get
                ' Stays empty when the key is missing; if the key exists without the value,
                ' GetValue returns Nothing.
                WelleVel_DirectoryPath = String.Empty
                Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\x-PLAN\WelleVel")
                If Not IsNothing(rk) Then WelleVel_DirectoryPath = rk.GetValue("DirectoryPath") : rk.Close()
            End Get
            Set(ByVal value As String)
                ' Opened writable; if the key is absent nothing is written and no key is created.
                ' Writing under HKLM generally needs administrative rights.
                Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\x-PLAN\WelleVel", True)
                If Not IsNothing(rk) Then rk.SetValue("DirectoryPath", value) : rk.Close()
            End Set
        End Property

    End Module
End Namespace
