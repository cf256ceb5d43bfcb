' Loads the anti-cheat plugin's settings file into the configuration form at startup and keeps a
' splash window, Loader, updated while it works. The Load handler appends the version to the title
' and then runs four stages in a fixed order: the file's sections, tips, status and program
' settings. Reading the file fills ConfigLines once, and every later Read call scans that
' snapshot. Two menu toggles store their state in My.Settings as 1 or 0, and SettingsLoad restores
' them. The Shown handler closes the splash once the form is on screen.
Imports Microsoft.Win32

Partial Public Class ConfigForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents plugin_compat As System.Windows.Forms.Label
    Friend WithEvents MenuChecks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuPluginCompat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuPluginStatus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_MassEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bantype As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotPunish As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bantime As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kick As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ADDIP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AMXX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AMXBans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QUIT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyPunish As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ban5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ban60 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ban1440 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ban10080 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ban20160 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ban43200 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ban518400 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ban0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyBanTime As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bansay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogsOnly As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChatMessage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HUDMessage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents belvifen_ac_cheatlist_dpcompat As System.Windows.Forms.Button
    Friend WithEvents OpenDproto As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_ffx_detect_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_ffx_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_ffx_detect As System.Windows.Forms.ComboBox
    Friend WithEvents belvifen_ac_ffx_bansay As System.Windows.Forms.ComboBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_ffx_bantype As System.Windows.Forms.ComboBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_ffx As System.Windows.Forms.CheckBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_ffx_bantime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_cvarguard_multitest_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cvarguard_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cvarguard_multitest As System.Windows.Forms.CheckBox
    Friend WithEvents belvifen_ac_cvarguard_lock As System.Windows.Forms.CheckBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cvarguard As System.Windows.Forms.CheckBox
    Friend WithEvents belvifen_ac_cheatkey_keylist As System.Windows.Forms.Button
    Friend WithEvents Menu_Wizard As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Lines of addons/amxmodx/configs/belvifen_ac.cfg as ReadConfig last read them.
    ''' </summary>
    Dim ConfigLines As String()
    ''' <summary>
    ''' The path is relative, so it resolves against the current working directory; the error
    ''' message shows that resolved full path.
    ''' </summary>
    Dim ConfigFile As String = IO.Path.Combine("addons", "amxmodx", "configs", "belvifen_ac.cfg")

    ''' <summary>
    ''' Load runs before the form becomes visible, so the splash stays up through all loading until
    ''' the Shown handler closes it.
    ''' </summary>
    Private Sub ConfigForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Loader.Show()
        BELVIFEN_ACC_Load()
    End Sub

    ''' <summary>
    ''' Reads the settings file, then runs every section loader in the order of the tabs.
    ''' </summary>
    Private Sub ReadConfig()
        ' On a missing file, ConfigLines stays unassigned and no section loader runs, but
        ' BELVIFEN_ACC_Load still goes on to tips, status and settings.
        If Not IO.File.Exists(ConfigFile) Then
            MessageBox.Show("Не найден файл настроек плагина:" & vbCrLf & IO.Path.GetFullPath(ConfigFile), "Ошибка загрузки", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Each call replaces the earlier snapshot, so later edits to the file are not seen until
        ' ReadConfig runs again.
        ConfigLines = IO.File.ReadAllLines(ConfigFile)
        GeneralLoad()
        MySQLLoad()
        FastFireLoad()
        SpinHackLoad()
        SpeedHackLoad()
        NameSpamLoad()
        CDHackLoad()
        FFXLoad()
        CheatsListLoad()
        CheatSayLoad()
        CheatNamesLoad()
        BunnyHopLoad()
        CheatKeyLoad()
        SilentActLoad()
        CVarGuardLoad()
        GrenadeFixLoad()
        ZoneGuardLoad()
        FastPSLoad()
        FilesCheckLoad()
        CMDFloodLoad()
        WHGuardLoad()
    End Sub

    ''' <summary>
    ''' Splits a cvar line into its name and the rest of the line.
    ''' </summary>
    Private Function CvarLine(ByVal Line As String) As String()
        ' With a limit of 2, only the first separator splits. For example, `name   "a b"` gives
        ' {"name", `  "a b"`}, and Read trims the leading spaces. A line with a single token or an
        ' empty line gives one part.
        Return Line.Trim.Split(New Char() {" "c, ControlChars.Tab}, 2)
    End Function

    ''' <summary>
    ''' The value written after Name in the settings file, without quotes, or Nothing when the file
    ''' lacks the name.
    ''' </summary>
    Private Function Read(ByVal Name As String) As String
        ' This is a linear scan in which the first matching line wins, so a name that appears
        ' twice yields its earlier value. Names are compared case-sensitively.
        For Each Line As String In ConfigLines
            Dim Parts As String() = CvarLine(Line)
            ' Trim(""""c) strips every leading and trailing quote but keeps inner ones: `"5"`
            ' becomes 5. A name with no value after it has one part and so returns Nothing, like
            ' an absent name.
            If Parts.Length = 2 AndAlso Parts(0) = Name Then Return Parts(1).Trim.Trim(""""c)
        Next
        Return Nothing
    End Function

    Private Sub MenuPluginStatus_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuPluginStatus.Click
        ' The toggle is flipped first and then stored as 1 or 0, the same convention SettingsLoad
        ' checks with `= 1`.
        MenuPluginStatus.Checked = Not MenuPluginStatus.Checked
        My.Settings.plugin_status = If(MenuPluginStatus.Checked, 1, 0)
    End Sub

    Private Sub MenuPluginCompat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuPluginCompat.Click
        MenuPluginCompat.Checked = Not MenuPluginCompat.Checked
        My.Settings.plugin_compat = If(MenuPluginCompat.Checked, 1, 0)
    End Sub

    Private Sub About_Click(ByVal sender As Object, ByVal e As EventArgs) Handles About.Click
        ' The message is assembled from the program's version, date and the plugin version it is
        ' compatible with.
        MessageBox.Show("[BELVIFEN-AC] Configurator" & vbCrLf & "Версия " & ACCVer & " от " & ACCDate & vbCrLf & _
                        "Работает с плагином версии " & ACCompatVers, "О программе", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub Menu_Wizard_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Wizard.Click
        ' Show is non-modal, so the configuration form stays usable while the wizard is open.
        WizardForm.Show()
    End Sub

    Private Sub BELVIFEN_ACC_Load()
        ' The version is appended to the designer title once per load.
        Me.Text = Me.Text + ACCVer
        ' Invalidate only queues a repaint. Because loading keeps the UI thread busy, the later
        ' Update calls are what actually redraw the bar between stages.
        Loader.Progress.Invalidate()
        Loader.Text = "Загрузка... Конфигурация"
        ' Loading order: configuration, tips, status, then program settings. SettingsLoad is last
        ' because it fills the bar.
        ReadConfig()
        Loader.Text = "Загрузка... Подсказки"
        Loader.Progress.Update()
        TipsLoad()
        Loader.Text = "Загрузка... Статус"
        Loader.Progress.Update()
        StatusLoad()
        Loader.Text = "Загрузка... Настройки программы"
        Loader.Progress.Update()
        SettingsLoad()
        ' The file dialog opens in the same working directory that ConfigFile is resolved against.
        OpenDproto.InitialDirectory = IO.Directory.GetCurrentDirectory
        Loader.Text = "Загрузка... Готово"
    End Sub

    Private Sub ConfigForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Shown fires after the first display, so the splash disappears only once the finished
        ' form is visible.
        Loader.Close()
    End Sub

    Private Sub SettingsLoad()
        ' Only the exact value 1 checks the item; any other stored value leaves it unchecked.
        If My.Settings.plugin_compat = 1 Then
            Me.MenuPluginCompat.Checked = True
        Else
            Me.MenuPluginCompat.Checked = False
        End If

        If My.Settings.plugin_status = 1 Then
            Me.MenuPluginStatus.Checked = True
        Else
            Me.MenuPluginStatus.Checked = False
        End If

        ' Jumps straight to the bar's Maximum regardless of earlier progress, which marks loading
        ' as complete.
        Loader.Progress.Value = Loader.Progress.Maximum
        ' Update repaints the full bar immediately, before the form appears and the Shown handler
        ' closes the splash.
        Loader.Progress.Update()

    End Sub

End Class
