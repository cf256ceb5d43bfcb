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
    ''' <summary>
    ''' VB Collection indexes start at 1, not 0.
    ''' </summary>
    Dim BanTypes As New Collection
    Dim BanTimes As New Collection
    Dim BanSays As New Collection
    Dim ServerConfigVer As String = Nothing
    ''' <summary>
    ''' Uppercase 32-digit hex strings, so a lowercase hash only matches with a case-insensitive
    ''' compare.
    ''' </summary>
    Dim NeedMD5 As String() = New String() {"C85CDF9C879AC5C8E2E088781E2795E7", "5ABD4AEB566BD5B60E47FB82796F01F2"}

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
            ' Runs even if components.Dispose throws, so base cleanup still happens.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
