' Fills the form's two plug-in fields from files under the working directory, each only when its
' My.Settings flag is 1. StatusLoad scans plugins.ini line by line, and PluginLineStatus maps the
' first line naming the plug-in to a plugin_status index. It then compares the plug-in binary's
' MD5 with NeedMD5 to set the compatibility text.
Option Explicit On
Imports System.Media
Imports System.Security
Imports System.Security.Cryptography

Partial Public Class ConfigForm
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Dim ACCompatVers As String = "1.23 Release"
    Dim ACCVer As String = "0.6"
    Dim ACCDate As String = "05.01.2010"
    Dim BanTypes As New Collection
    Dim BanTimes As New Collection
    Dim BanSays As New Collection
    Dim ServerConfigVer As String = Nothing
    ''' <summary>
    ''' Each entry is compared case-insensitively with the plug-in file's MD5 as hex; any match
    ''' counts as compatible.
    ''' </summary>
    Dim NeedMD5 As String() = New String() {"C85CDF9C879AC5C8E2E088781E2795E7", "5ABD4AEB566BD5B60E47FB82796F01F2"}
    ''' <summary>
    ''' Relative path, so it resolves against the process's current directory.
    ''' </summary>
    Dim PluginsFile As String = IO.Path.Combine("addons", "amxmodx", "configs", "plugins.ini")
    ''' <summary>
    ''' The plugins.ini line for each entry of plugin_status; Отсутствует has none.
    ''' </summary>
    Dim PluginLines As String() = New String() {Nothing, ";belvifen_ac.amxx", "belvifen_ac.amxx", "belvifen_ac.amxx debug", "belvifen_ac.amxx paused"}

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' The plugin_status index that a plugins.ini line gives the plug-in, or 0 when the line does
    ''' not name it. A "; comment" after the name is no flag.
    ''' </summary>
    Private Function PluginLineStatus(ByVal Line As String) As Integer
        ' For ";belvifen_ac.amxx debug ; note", the leading semicolon is dropped and the text is
        ' cut at the next ';', which leaves the words "belvifen_ac.amxx" and "debug".
        Dim Words As String() = Line.Trim.TrimStart(";"c).Split(";"c)(0).Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
        If Words.Length = 0 OrElse Words(0).ToLower <> "belvifen_ac.amxx" Then Return 0
        ' A commented-out line returns 1 whatever flag follows, so the example above gives 1, not
        ' 3.
        If Line.Trim.StartsWith(";") Then Return 1
        If Words.Length > 1 AndAlso Words(1).ToLower = "debug" Then Return 3
        If Words.Length > 1 AndAlso Words(1).ToLower = "paused" Then Return 4
        ' An unknown second word, or no second word, counts as plain enabled.
        Return 2
    End Function

    Private Sub StatusLoad()
        ' Cleared first so that the list shows no selection when the setting is off.
        plugin_status.SelectedIndex = -1
        If My.Settings.plugin_status = 1 Then
            Dim Status As Integer = 0
            If IO.File.Exists(PluginsFile) Then
                For Each Line As String In IO.File.ReadAllLines(PluginsFile)
                    Status = PluginLineStatus(Line)
                    ' Only the first line naming the plug-in counts; a missing file or no match
                    ' selects index 0.
                    If Status > 0 Then Exit For
                Next
            End If
            plugin_status.SelectedIndex = Status
        End If

        ' The placeholder stays when the setting is off or the binary is absent.
        plugin_compat.Text = "<Не определено>"
        Dim PluginFile As String = IO.Path.Combine("addons", "amxmodx", "plugins", "belvifen_ac.amxx")
        If My.Settings.plugin_compat = 1 AndAlso IO.File.Exists(PluginFile) Then
            Dim Hash As String = BitConverter.ToString(MD5.Create.ComputeHash(IO.File.ReadAllBytes(PluginFile))).Replace("-", "").ToLower
            If Array.Exists(NeedMD5, Function(Need) String.Equals(Need, Hash, StringComparison.OrdinalIgnoreCase)) Then
                plugin_compat.Text = "Совместим"
            Else
                plugin_compat.Text = "Не совместим (нужна " & ACCompatVers & ")"
            End If
        End If
    End Sub

End Class
