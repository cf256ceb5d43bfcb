Partial Public Class ConfigForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The update fields below are filled by UpdateCheck_Click. CheckUpdate_Click tests
    ''' ServerPluginVer to decide whether it must fetch the server data itself, and Download_Click
    ''' downloads from ServerPluginLink.
    ''' </summary>
    Dim ServerPluginVer As String
    Dim ServerPluginChLog As String
    Dim ServerPluginLink As String

    Friend WithEvents belvifen_ac_silentplant As System.Windows.Forms.CheckBox
    Friend WithEvents belvifen_ac_dd_type As System.Windows.Forms.ComboBox
    Friend WithEvents belvifen_ac_dd As System.Windows.Forms.CheckBox
    Friend WithEvents Download As System.Windows.Forms.Button
    Friend WithEvents SaveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents csfac_update As System.Windows.Forms.TextBox
    Friend WithEvents belvifen_ac_cheatkey_immun As System.Windows.Forms.CheckBox
    Friend WithEvents belvifen_ac_cheatkey As System.Windows.Forms.CheckBox
    Friend WithEvents belvifen_ac_cheatkey_rebind As System.Windows.Forms.NumericUpDown
    Friend WithEvents belvifen_ac_cheatkey_warn As System.Windows.Forms.NumericUpDown
    Friend WithEvents belvifen_ac_cheatkey_bansay As System.Windows.Forms.ComboBox
    Friend WithEvents belvifen_ac_cheatkey_bantype As System.Windows.Forms.ComboBox
    Friend WithEvents belvifen_ac_cheatkey_bantime As System.Windows.Forms.NumericUpDown
    Friend WithEvents belvifen_ac_cheatkey_hud As System.Windows.Forms.TextBox
    Friend WithEvents belvifen_ac_cheatkey_joinsay As System.Windows.Forms.ComboBox
    Friend WithEvents belvifen_ac_cheatkey_flagimmun As System.Windows.Forms.ComboBox
    Friend WithEvents belvifen_ac_hebugfix As System.Windows.Forms.CheckBox
    Friend WithEvents belvifen_ac_flashbugfix As System.Windows.Forms.CheckBox
    Friend WithEvents belvifen_ac_zoneguard_bansay As System.Windows.Forms.ComboBox
    Friend WithEvents belvifen_ac_zoneguard_bantype As System.Windows.Forms.ComboBox
    Friend WithEvents belvifen_ac_zoneguard As System.Windows.Forms.CheckBox
    Friend WithEvents belvifen_ac_zoneguard_bantime As System.Windows.Forms.NumericUpDown
    Friend WithEvents belvifen_ac_fastps As System.Windows.Forms.CheckBox
    Friend WithEvents belvifen_ac_cmdflood_bansay As System.Windows.Forms.ComboBox
    Friend WithEvents belvifen_ac_cmdflood_bantype As System.Windows.Forms.ComboBox
    Friend WithEvents belvifen_ac_cmdflood As System.Windows.Forms.CheckBox
    Friend WithEvents belvifen_ac_cmdflood_bantime As System.Windows.Forms.NumericUpDown
    Friend WithEvents belvifen_ac_fastps_ed As System.Windows.Forms.NumericUpDown
    Friend WithEvents belvifen_ac_fastps_sd As System.Windows.Forms.NumericUpDown
    Friend WithEvents belvifen_ac_cmdflood_checktime As System.Windows.Forms.NumericUpDown
    Friend WithEvents belvifen_ac_wallhack_entity As System.Windows.Forms.CheckBox
    Friend WithEvents belvifen_ac_wallhack_team As System.Windows.Forms.CheckBox
    Friend WithEvents belvifen_ac_wallhack As System.Windows.Forms.CheckBox

#Region "Cheat Keys"

    ''' <summary>
    ''' Sets the bar to 26, just after BunnyHopLoad's 24, so the bar keeps rising only while
    ''' ReadConfig calls the loaders in their present order. Because of On Error Resume Next, a
    ''' value that fails to read or convert leaves its control as it was, and the method still
    ''' reaches the list registrations at the end.
    ''' </summary>
    Private Sub CheatKeyLoad()
        Loader.Progress.Value = 26
        Loader.Progress.Update()
        On Error Resume Next
        If Read("belvifen_ac_cheatkey") = 1 Then
            belvifen_ac_cheatkey.Checked = True
        Else
            belvifen_ac_cheatkey.Checked = False
        End If
        If Read("belvifen_ac_cheatkey_immun") = 1 Then
            belvifen_ac_cheatkey_immun.Checked = True
        Else
            belvifen_ac_cheatkey_immun.Checked = False
        End If
        belvifen_ac_cheatkey_flagimmun.Text = Read("belvifen_ac_cheatkey_flagimmun")
        ' CDec converts with the current culture's number format. FastPSLoad and CMDFloodLoad
        ' parse with the invariant culture instead, so a fractional value written with a dot may
        ' read differently here than there.
        belvifen_ac_cheatkey_warn.Value = CDec(Read("belvifen_ac_cheatkey_warn"))
        belvifen_ac_cheatkey_rebind.Value = CDec(Read("belvifen_ac_cheatkey_rebind"))
        belvifen_ac_cheatkey_bantime.Value = CDec(Read("belvifen_ac_cheatkey_bantime"))
        belvifen_ac_cheatkey_hud.Text = Read("belvifen_ac_cheatkey_hud")
        ' This uses the same one-up shift as the other sections, so a stored 2 selects index 3. A
        ' value outside 0 to 5, or a name missing from the file, selects index 0.
        Select Case Read("belvifen_ac_cheatkey_bantype")
            Case 0
                belvifen_ac_cheatkey_bantype.SelectedIndex = 1
            Case 1
                belvifen_ac_cheatkey_bantype.SelectedIndex = 2
            Case 2
                belvifen_ac_cheatkey_bantype.SelectedIndex = 3
            Case 3
                belvifen_ac_cheatkey_bantype.SelectedIndex = 4
            Case 4
                belvifen_ac_cheatkey_bantype.SelectedIndex = 5
            Case 5
                belvifen_ac_cheatkey_bantype.SelectedIndex = 6
            Case Else
                belvifen_ac_cheatkey_bantype.SelectedIndex = 0
        End Select
        Select Case Read("belvifen_ac_cheatkey_bansay")
            Case 0
                belvifen_ac_cheatkey_bansay.SelectedIndex = 0
            Case 1
                belvifen_ac_cheatkey_bansay.SelectedIndex = 1
            Case 2
                belvifen_ac_cheatkey_bansay.SelectedIndex = 2
            Case Else
                belvifen_ac_cheatkey_bansay.SelectedIndex = 0
        End Select
        ' The join announcement has no case for 0, so a stored 0 reaches Case Else and selects
        ' index 0. That is the same result that 0 gives for bansay.
        Select Case Read("belvifen_ac_cheatkey_joinsay")
            Case 1
                belvifen_ac_cheatkey_joinsay.SelectedIndex = 1
            Case 2
                belvifen_ac_cheatkey_joinsay.SelectedIndex = 2
            Case Else
                belvifen_ac_cheatkey_joinsay.SelectedIndex = 0
        End Select
        ' All three ban controls are registered here, unlike BunnyHopLoad, which registers no ban
        ' type. ReOpen_Click runs ReadConfig again, which appends these same controls to the lists
        ' a second time.
        BanTimes.Add(Me.belvifen_ac_cheatkey_bantime)
        BanTypes.Add(Me.belvifen_ac_cheatkey_bantype)
        BanSays.Add(Me.belvifen_ac_cheatkey_bansay)
    End Sub

#End Region

#Region "Silent Actions"

    ''' <summary>
    ''' Sets the bar to 28. This section has two switches and a type list, and because it has no ban
    ''' controls, nothing is added to the shared lists.
    ''' </summary>
    Private Sub SilentActLoad()
        Loader.Progress.Value = 28
        Loader.Progress.Update()
        On Error Resume Next
        If Read("belvifen_ac_dd") = 1 Then
            belvifen_ac_dd.Checked = True
        Else
            belvifen_ac_dd.Checked = False
        End If
        If Read("belvifen_ac_silentplant") = 1 Then
            belvifen_ac_silentplant.Checked = True
        Else
            belvifen_ac_silentplant.Checked = False
        End If
        ' Stored types 1 and 2 map straight to the same indexes. Any other value, including 0 or a
        ' missing name, selects index 0.
        Select Case Read("belvifen_ac_dd_type")
            Case 1
                belvifen_ac_dd_type.SelectedIndex = 1
            Case 2
                belvifen_ac_dd_type.SelectedIndex = 2
            Case Else
                belvifen_ac_dd_type.SelectedIndex = 0
        End Select
    End Sub

#End Region

#Region "CVars Guard"

    ''' <summary>
    ''' Sets the bar to 30. Each of the three switches is checked only by a stored 1, and the
    ''' section registers no ban controls.
    ''' </summary>
    Private Sub CVarGuardLoad()
        Loader.Progress.Value = 30
        Loader.Progress.Update()
        On Error Resume Next
        If Read("belvifen_ac_cvarguard") = 1 Then
            belvifen_ac_cvarguard.Checked = True
        Else
            belvifen_ac_cvarguard.Checked = False
        End If
        If Read("belvifen_ac_cvarguard_lock") = 1 Then
            belvifen_ac_cvarguard_lock.Checked = True
        Else
            belvifen_ac_cvarguard_lock.Checked = False
        End If
        If Read("belvifen_ac_cvarguard_multitest") = 1 Then
            belvifen_ac_cvarguard_multitest.Checked = True
        Else
            belvifen_ac_cvarguard_multitest.Checked = False
        End If
    End Sub

#End Region

#Region "HE/FLASH Fix"

    ''' <summary>
    ''' Sets the bar to 32. The grenade fixes are two independent switches, each checked only by a
    ''' stored 1.
    ''' </summary>
    Private Sub GrenadeFixLoad()
        Loader.Progress.Value = 32
        Loader.Progress.Update()
        On Error Resume Next
        If Read("belvifen_ac_flashbugfix") = 1 Then
            belvifen_ac_flashbugfix.Checked = True
        Else
            belvifen_ac_flashbugfix.Checked = False
        End If
        If Read("belvifen_ac_hebugfix") = 1 Then
            belvifen_ac_hebugfix.Checked = True
        Else
            belvifen_ac_hebugfix.Checked = False
        End If
    End Sub

#End Region

#Region "Zone Guard"

    ''' <summary>
    ''' Sets the bar to 34. This section has a switch and the three ban controls, read in the same
    ''' way as in CheatKeyLoad.
    ''' </summary>
    Private Sub ZoneGuardLoad()
        Loader.Progress.Value = 34
        Loader.Progress.Update()
        On Error Resume Next
        If Read("belvifen_ac_zoneguard") = 1 Then
            belvifen_ac_zoneguard.Checked = True
        Else
            belvifen_ac_zoneguard.Checked = False
        End If
        Select Case Read("belvifen_ac_zoneguard_bantype")
            Case 0
                belvifen_ac_zoneguard_bantype.SelectedIndex = 1
            Case 1
                belvifen_ac_zoneguard_bantype.SelectedIndex = 2
            Case 2
                belvifen_ac_zoneguard_bantype.SelectedIndex = 3
            Case 3
                belvifen_ac_zoneguard_bantype.SelectedIndex = 4
            Case 4
                belvifen_ac_zoneguard_bantype.SelectedIndex = 5
            Case 5
                belvifen_ac_zoneguard_bantype.SelectedIndex = 6
            Case Else
                belvifen_ac_zoneguard_bantype.SelectedIndex = 0
        End Select
        ' The ban time is read after the ban type here. Under On Error Resume Next, a failed time
        ' conversion still lets the bansay list load.
        belvifen_ac_zoneguard_bantime.Value = CDec(Read("belvifen_ac_zoneguard_bantime"))
        Select Case Read("belvifen_ac_zoneguard_bansay")
            Case 0
                belvifen_ac_zoneguard_bansay.SelectedIndex = 0
            Case 1
                belvifen_ac_zoneguard_bansay.SelectedIndex = 1
            Case 2
                belvifen_ac_zoneguard_bansay.SelectedIndex = 2
            Case Else
                belvifen_ac_zoneguard_bansay.SelectedIndex = 0
        End Select
        BanTimes.Add(Me.belvifen_ac_zoneguard_bantime)
        BanTypes.Add(Me.belvifen_ac_zoneguard_bantype)
        BanSays.Add(Me.belvifen_ac_zoneguard_bansay)
    End Sub

#End Region

#Region "Fast Pistol Shots Guard"

    ''' <summary>
    ''' Sets the bar to 36. Two fractional settings follow the switch.
    ''' </summary>
    Private Sub FastPSLoad()
        Loader.Progress.Value = 36
        Loader.Progress.Update()
        On Error Resume Next
        If Read("belvifen_ac_fastps") = 1 Then
            belvifen_ac_fastps.Checked = True
        Else
            belvifen_ac_fastps.Checked = False
        End If
        ' Decimal.Parse with the invariant culture always expects a dot as the decimal mark, so
        ' "0.5" reads as one half on any regional setting. A missing name passes Nothing, which
        ' Decimal.Parse rejects, and the error is skipped, leaving the control's previous value.
        belvifen_ac_fastps_ed.Value = Decimal.Parse(Read("belvifen_ac_fastps_ed"), Globalization.CultureInfo.InvariantCulture)
        belvifen_ac_fastps_sd.Value = Decimal.Parse(Read("belvifen_ac_fastps_sd"), Globalization.CultureInfo.InvariantCulture)
    End Sub

#End Region

#Region "Files Check"

    ''' <summary>
    ''' The bar steps by one here (36, 37, 38) instead of two, but it still rises in call order.
    ''' </summary>
    Private Sub FilesCheckLoad()
        Loader.Progress.Value = 37
        Loader.Progress.Update()
        On Error Resume Next
        If Read("belvifen_ac_filescheck") = 1 Then
            belvifen_ac_filescheck.Checked = True
        Else
            belvifen_ac_filescheck.Checked = False
        End If
    End Sub

#End Region

#Region "CMD Flood"

    ''' <summary>
    ''' Sets the bar to 38. The check time is parsed like the fast-shot settings, with the invariant
    ''' culture. The ban time uses CDec and the current culture, like the other sections.
    ''' </summary>
    Private Sub CMDFloodLoad()
        Loader.Progress.Value = 38
        Loader.Progress.Update()
        On Error Resume Next
        If Read("belvifen_ac_cmdflood") = 1 Then
            belvifen_ac_cmdflood.Checked = True
        Else
            belvifen_ac_cmdflood.Checked = False
        End If
        belvifen_ac_cmdflood_checktime.Value = Decimal.Parse(Read("belvifen_ac_cmdflood_checktime"), Globalization.CultureInfo.InvariantCulture)
        Select Case Read("belvifen_ac_cmdflood_bantype")
            Case 0
                belvifen_ac_cmdflood_bantype.SelectedIndex = 1
            Case 1
                belvifen_ac_cmdflood_bantype.SelectedIndex = 2
            Case 2
                belvifen_ac_cmdflood_bantype.SelectedIndex = 3
            Case 3
                belvifen_ac_cmdflood_bantype.SelectedIndex = 4
            Case 4
                belvifen_ac_cmdflood_bantype.SelectedIndex = 5
            Case 5
                belvifen_ac_cmdflood_bantype.SelectedIndex = 6
            Case Else
                belvifen_ac_cmdflood_bantype.SelectedIndex = 0
        End Select
        belvifen_ac_cmdflood_bantime.Value = CDec(Read("belvifen_ac_cmdflood_bantime"))
        Select Case Read("belvifen_ac_cmdflood_bansay")
            Case 0
                belvifen_ac_cmdflood_bansay.SelectedIndex = 0
            Case 1
                belvifen_ac_cmdflood_bansay.SelectedIndex = 1
            Case 2
                belvifen_ac_cmdflood_bansay.SelectedIndex = 2
            Case Else
                belvifen_ac_cmdflood_bansay.SelectedIndex = 0
        End Select
        BanTimes.Add(Me.belvifen_ac_cmdflood_bantime)
        BanTypes.Add(Me.belvifen_ac_cmdflood_bantype)
        BanSays.Add(Me.belvifen_ac_cmdflood_bansay)
    End Sub

#End Region

#Region "Wallhack Guard"

    ''' <summary>
    ''' Sets the bar to 40. This is the last section loader in ReadConfig, and SettingsLoad later
    ''' jumps the bar to its Maximum. The three switches are checked only by a stored 1 and register
    ''' no ban controls.
    ''' </summary>
    Private Sub WHGuardLoad()
        Loader.Progress.Value = 40
        Loader.Progress.Update()
        On Error Resume Next
        If Read("belvifen_ac_wallhack") = 1 Then
            belvifen_ac_wallhack.Checked = True
        Else
            belvifen_ac_wallhack.Checked = False
        End If
        If Read("belvifen_ac_wallhack_team") = 1 Then
            belvifen_ac_wallhack_team.Checked = True
        Else
            belvifen_ac_wallhack_team.Checked = False
        End If
        If Read("belvifen_ac_wallhack_entity") = 1 Then
            belvifen_ac_wallhack_entity.Checked = True
        Else
            belvifen_ac_wallhack_entity.Checked = False
        End If
    End Sub

#End Region

#Region "Check Update & Download"
    ''' <summary>
    ''' XPathDocument downloads and parses the whole XML file on the UI thread, so the form does not
    ''' respond until the request ends. Any failure lands in Catch, including a network error or a
    ''' node missing from the XML (SelectSingleNode returns Nothing and .Value then throws). Fields
    ''' assigned before the failing line keep their new values.
    ''' </summary>
    Private Sub UpdateCheck_Click() Handles UpdateCheck.Click
        Try
            Dim XDoc As New Xml.XPath.XPathDocument("http://dev.anticheat.example/belvifen_ac.xml")
            ' The four reads run in this order. Download is enabled only if all four succeed, so
            ' ServerPluginLink is filled whenever that line runs.
            ServerPluginVer = XDoc.CreateNavigator.SelectSingleNode("data/belvifen_ac/@ver").Value
            ServerPluginChLog = XDoc.CreateNavigator.SelectSingleNode("data/belvifen_ac_chlog").Value
            ServerPluginLink = XDoc.CreateNavigator.SelectSingleNode("data/belvifen_ac/@link").Value
            ' ServerConfigVer is read here as well, which lets CheckUpdate_Click skip its own
            ' request once this handler has set ServerPluginVer.
            ServerConfigVer = XDoc.CreateNavigator.SelectSingleNode("data/belvifen_ac_conf/@ver").Value

            Download.Enabled = True
            ' The version and the change log are joined with no separator between them.
            csfac_update.Text = ServerPluginVer & ServerPluginChLog
        Catch
            csfac_update.Text = "Нет соединения"
        End Try
    End Sub

    ''' <summary>
    ''' This handler relies on ServerPluginLink from UpdateCheck_Click, which is the only shown code
    ''' that enables this button.
    ''' </summary>
    Private Sub Download_Click() Handles Download.Click
        Dim Client As New System.Net.WebClient
        SaveFile.FileName = "belvifen_anticheat.rar"
        ' The dialog starts in the process's current directory, as OpenDproto does.
        SaveFile.InitialDirectory = IO.Directory.GetCurrentDirectory
        SaveFile.Filter = "Архив (*.rar;*.zip;*.7z)|*.rar;*.zip;*.7z"
        ' DownloadFile blocks the UI thread until the transfer ends. Any failure, including a bad
        ' link or a path that cannot be written, shows the same message.
        If SaveFile.ShowDialog() = DialogResult.OK Then
            Try
                Client.DownloadFile(ServerPluginLink, SaveFile.FileName)
            Catch
                MessageBox.Show("Ошибка при скачивании архива." & vbCrLf & _
                                "Возможно, нет связи с сервером.", "Download Error", _
                                 MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
#End Region

    ''' <summary>
    ''' The configurator's own update check reuses the version data from UpdateCheck_Click when it
    ''' has already run. Otherwise it fetches only the config version from the same XML.
    ''' </summary>
    Private Sub CheckUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckUpdate.Click
        Dim Client As New System.Net.WebClient
        ' For strings, VB's = treats Nothing and an empty string as equal, so an empty version
        ' also triggers the fetch.
        If ServerPluginVer = Nothing Then
            Try
                Dim UpdateXDoc As New Xml.XPath.XPathDocument("http://dev.anticheat.example/belvifen_ac.xml")
                ' If the XML lacks this node, .Value throws and Catch reports it as no connection,
                ' then exits before the comparison.
                ServerConfigVer = UpdateXDoc.CreateNavigator.SelectSingleNode("data/belvifen_ac_conf/@ver").Value
            Catch
                MessageBox.Show("Нет связи с сервером.", "Ошибка обновления", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
        End If
        ' This is plain string equality, not version ordering. Any difference, whether the server
        ' holds an older or a newer version, or the text merely differs such as "2.1" against
        ' "2.10", offers the download.
        If ACCVer = ServerConfigVer Then
            MessageBox.Show("Вы используете последнию версию программы!", "Обновление не требуется", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            If MessageBox.Show("На данный момент доступна версия " & ServerConfigVer & vbCrLf _
             & "Вы используете " & ACCVer & " версию." & vbCrLf & "Скачать последнюю версию программы?", _
             "Доступна новая версия", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' The dialog settings are shared with Download_Click and are overwritten with the
                ' configurator's archive name before the dialog is shown.
                SaveFile.FileName = "csfac_configurator.rar"
                SaveFile.InitialDirectory = IO.Directory.GetCurrentDirectory
                SaveFile.Filter = "Архив (*.rar;*.zip;*.7z)|*.rar;*.zip;*.7z"
                If SaveFile.ShowDialog() = DialogResult.OK Then
                    Try
                        ' The archive comes from a fixed address, not from a link in the XML,
                        ' unlike the plugin download.
                        Client.DownloadFile("http://files.anticheat.example/dev/Anti-Cheat/csfac_configurator.rar", SaveFile.FileName)
                    Catch
                        MessageBox.Show("Ошибка при скачивании архива." & vbCrLf & _
                                        "Возможно нет связи с сервером.", "Download Error", _
                                         MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Re-reads only the settings file and the status, skipping TipsLoad and SettingsLoad. The
    ''' section loaders run again and append their ban controls to the shared lists once more.
    ''' StatusLoad still runs when ReadConfig returns early because the file is missing.
    ''' </summary>
    Private Sub ReOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_ReOpen.Click
        ReadConfig()
        '************ Loading Status ************
        StatusLoad()
    End Sub
End Class
