Partial Public Class ConfigForm
    Inherits System.Windows.Forms.Form

#Region "Tips"
    ''' <summary>
    ''' Attaches a Russian hover text to each *_tip label through the shared Tips component. The
    ''' ranges quoted in the texts, such as "from 1 to 99", are literal strings and are not read
    ''' from the fields' Minimum and Maximum, so changing a field's limits means editing its tip
    ''' here too. EveryTipLabelHasATip requires every label ending in _tip to have a non-blank tip,
    ''' so a new tip label needs its own line here.
    ''' </summary>
    Private Sub TipsLoad()
        Tips.SetToolTip(belvifen_ac_mypunishment_tip, "Команда, которую сервер выполняет при наказании «Свой тип наказания».")
        Tips.SetToolTip(belvifen_ac_site_tip, "Адрес сайта, который показывается наказанному игроку.")
        Tips.SetToolTip(belvifen_ac_hudpunish_tip, "Текст HUD-сообщения, которое видят игроки, когда анти-чит наказывает нарушителя.")
        Tips.SetToolTip(belvifen_ac_hudwarning_tip, "Текст HUD-сообщения, которым анти-чит предупреждает игрока о нарушении.")
        Tips.SetToolTip(belvifen_ac_amxbanstype_tip, "По чему AMXBans банит игрока: по IP, по SteamID или в мульти-режиме.")
        Tips.SetToolTip(belvifen_ac_logtype_tip, "Куда записываются обнаружения: никуда, в лог-файлы или в базу MySQL (её настройки на вкладке MySQL).")
        Tips.SetToolTip(belvifen_ac_ff_tip, "Включает обнаружение Fast Fire - стрельбы чаще, чем позволяет оружие.")
        Tips.SetToolTip(belvifen_ac_ff_max_tip, "Наибольшее число выстрелов в секунду, от 1 до 99. Кто стреляет чаще, считается нарушителем.")
        Tips.SetToolTip(belvifen_ac_spinh_tip, "Включает обнаружение SpinHack - слишком быстрого вращения игрока.")
        Tips.SetToolTip(belvifen_ac_spinh_maxdetect_tip, "Сколько предупреждений игрок получает до наказания, от 1 до 99.")
        Tips.SetToolTip(belvifen_ac_spinh_maxangle_tip, "Наибольший угол поворота, от 1 до 9999. Более быстрое вращение считается SpinHack.")
        Tips.SetToolTip(belvifen_ac_sh_tip, "Включает обнаружение SpeedHack - движения быстрее допустимого.")
        Tips.SetToolTip(belvifen_ac_sh_warn_tip, "Сколько предупреждений игрок получает до наказания, от 1 до 99.")
        Tips.SetToolTip(belvifen_ac_sh_maxoffence_tip, "Сколько превышений предела скорости допускается до предупреждения, от 1 до 9999.")
        Tips.SetToolTip(belvifen_ac_sh_secdist_tip, "Предел скорости игрока, от 1 до 9999. Движение быстрее считается превышением.")
        Tips.SetToolTip(belvifen_ac_ns_tip, "Включает обнаружение Name Spam - слишком частой смены ника.")
        Tips.SetToolTip(belvifen_ac_ns_maxchanges_tip, "Сколько раз можно сменить ник до наказания, от 1 до 99.")
        Tips.SetToolTip(belvifen_ac_ns_timerdown_tip, "Через какое время снимается одно предупреждение за смену ника, от 1 до 999.")
        Tips.SetToolTip(belvifen_ac_cdhack_tip, "Включает обнаружение чита C-D Hack.")
        Tips.SetToolTip(belvifen_ac_cdhack_myacdetect_tip, "Проверяет, запущен ли у игрока клиент myAC.")
        Tips.SetToolTip(belvifen_ac_cdhack_detect_tip, "Метод обнаружения C-D Hack: новый, старый или мульти-проверка обоими.")
        Tips.SetToolTip(belvifen_ac_ffx_tip, "Включает обнаружение чита FighterFX.")
        Tips.SetToolTip(belvifen_ac_ffx_detect_tip, "Метод обнаружения FighterFX: новый, старый или мульти-проверка обоими.")
        Tips.SetToolTip(belvifen_ac_cheatlist_tip, "Включает обнаружение читов из списка известных читов.")
        Tips.SetToolTip(belvifen_ac_cheatsay_tip, "Включает обнаружение сообщений, которые читы пишут в чат.")
        Tips.SetToolTip(belvifen_ac_cheatsay_blocksay_tip, "Скрывает от других игроков сообщение, по которому обнаружен чит.")
        Tips.SetToolTip(belvifen_ac_cheatnames_tip, "Включает обнаружение игроков с никами, которые ставят читы.")
        Tips.SetToolTip(belvifen_ac_bhop_tip, "Включает блокировку BunnyHop - распрыжки скриптами.")
        Tips.SetToolTip(belvifen_ac_bhop_warn_tip, "Сколько предупреждений игрок получает до наказания, от 1 до 99.")
        Tips.SetToolTip(belvifen_ac_bhop_warnsay_tip, "Как игроку сообщается о предупреждении: никак, сообщением в чат или HUD-сообщением.")
        Tips.SetToolTip(belvifen_ac_cheatkey_tip, "Включает блокировку чит-клавиш - биндов, которые включают читы.")
        Tips.SetToolTip(belvifen_ac_cheatkey_immun_tip, "Не проверять админов, у которых есть флаг иммунитета.")
        Tips.SetToolTip(belvifen_ac_cheatkey_flagimmun_tip, "Флаг доступа AMX Mod X, который дает админу иммунитет.")
        Tips.SetToolTip(belvifen_ac_cheatkey_warn_tip, "Сколько предупреждений игрок получает до наказания, от 1 до 99.")
        Tips.SetToolTip(belvifen_ac_cheatkey_rebind_tip, "Через какой интервал клавиши игрока проверяются снова, от 0 до 99999.")
        Tips.SetToolTip(belvifen_ac_cheatkey_hud_tip, "Текст HUD-сообщения, которым игроков информируют о блокировке чит-клавиш.")
        Tips.SetToolTip(belvifen_ac_cheatkey_joinsay_tip, "Как игроков информируют о блокировке чит-клавиш: никак, сообщением в чат или HUD-сообщением.")
        Tips.SetToolTip(belvifen_ac_dd_tip, "Включает блокировку Silent Run - бесшумного бега.")
        Tips.SetToolTip(belvifen_ac_dd_type_tip, "Метод блокировки Silent Run: не блокировать, обычный или улучшенный.")
        Tips.SetToolTip(belvifen_ac_silentplant_tip, "Включает блокировку Silent Plant - бесшумной установки бомбы.")
        Tips.SetToolTip(belvifen_ac_cvarguard_tip, "Включает CVAR Guard - защиту клиентских переменных игрока.")
        Tips.SetToolTip(belvifen_ac_cvarguard_multitest_tip, "Включает дополнительную проверку игроков Steam.")
        Tips.SetToolTip(belvifen_ac_hebugfix_tip, "Блокирует HEBug - ошибку осколочной гранаты.")
        Tips.SetToolTip(belvifen_ac_flashbugfix_tip, "Блокирует Flashbug - ошибку световой гранаты.")
        Tips.SetToolTip(belvifen_ac_zoneguard_tip, "Наказывает игроков, которые попадают в запрещенные зоны карты.")
        Tips.SetToolTip(belvifen_ac_fastps_tip, "Блокирует скрипты Fast Pistol Shots - быстрой стрельбы из пистолета.")
        Tips.SetToolTip(belvifen_ac_filescheck_tip, "Включает проверку файлов игрока.")
        Tips.SetToolTip(belvifen_ac_cmdflood_tip, "Включает защиту от флуда командами.")
        Tips.SetToolTip(belvifen_ac_cmdflood_checktime_tip, "Наименьший интервал между командами игрока, с точностью до сотых. Команды чаще считаются флудом.")
        Tips.SetToolTip(belvifen_ac_wallhack_tip, "Включает блокировку WallHack: игрок не получает сведений о невидимых ему противниках.")
        Tips.SetToolTip(belvifen_ac_wallhack_team_tip, "Блокировка WallHack действует и для игроков своей команды.")
        Tips.SetToolTip(belvifen_ac_wallhack_entity_tip, "Блокировка WallHack действует и для Entity - предметов и объектов карты.")
    End Sub
#End Region

#Region "Save"
    ''' <summary>
    ''' The value a setting's control writes back, the inverse of its loader.
    ''' </summary>
    Private Function SaveValue(ByVal Setting As Control) As String
        ' The state is stored as the flag "1" or "0". Only Checked is read, so an indeterminate
        ' check box is saved as checked.
        If TypeOf Setting Is CheckBox Then Return If(CType(Setting, CheckBox).Checked, "1", "0")
        If TypeOf Setting Is NumericUpDown Then
            Dim Number As NumericUpDown = CType(Setting, NumericUpDown)
            ' "F" plus DecimalPlaces with the invariant culture always writes a dot and a fixed
            ' number of fractional digits. For example, 0.5 in a field with two decimal places
            ' becomes "0.50" in any user culture, where a comma culture would otherwise give
            ' "0,50".
            Return Number.Value.ToString("F" & Number.DecimalPlaces, Globalization.CultureInfo.InvariantCulture)
        End If
        ' Text boxes and the flagimmun field are saved as their raw text, such as "d". Every
        ' setting that reaches the next line must be a ComboBox, because the cast there throws
        ' InvalidCastException for any other control and ends the save in the caller's Catch.
        If TypeOf Setting Is TextBox OrElse Setting Is belvifen_ac_cheatkey_flagimmun Then Return Setting.Text
        ' SelectedIndex is -1 when nothing is selected, and the offsets below are applied to it
        ' too. For example, an unselected plain list saves "-1".
        Dim Index As Integer = CType(Setting, ComboBox).SelectedIndex
        ' This check must come before the general _bantype rule, because this name also ends in
        ' "_bantype" and would otherwise get only the one-step shift. Here index 1 saves "-1",
        ' while index 2 saves "0".
        If Setting Is belvifen_ac_bhop_bantype Then Return CStr(Index - 2)
        ' The other punishment lists are shifted by one, so index 0 saves "-1" and index 4, as in
        ' cheatlist_bantype, saves "3".
        If Setting.Name.EndsWith("_bantype") Then Return CStr(Index - 1)
        ' Detection-method lists count from 1 in the file, so index 1, as in ffx_detect, saves
        ' "2".
        If Setting.Name.EndsWith("_detect") Then Return CStr(Index + 1)
        ' All remaining lists store the index itself, so logtype at index 2 saves "2".
        Return CStr(Index)
    End Function

    ''' <summary>
    ''' Puts every belvifen_ac_* setting below Parent into Lines: in place of its line, or appended.
    ''' </summary>
    Private Sub SaveSettings(ByVal Parent As Control, ByVal Lines As List(Of String))
        ' The recursion comes before each control is handled, so settings nested in tab pages,
        ' group boxes or panels are found at any depth.
        For Each Setting As Control In Parent.Controls
            SaveSettings(Setting, Lines)
            ' Tip labels and buttons are excluded even when their names carry the prefix, because
            ' they hold no setting value.
            If Setting.Name.StartsWith("belvifen_ac_") AndAlso Not Setting.Name.EndsWith("_tip") AndAlso Not TypeOf Setting Is Button Then
                ' Each line has the form name "value", for example belvifen_ac_ff_max "14".
                Dim Line As String = Setting.Name & " """ & SaveValue(Setting) & """"
                ' Only the first line whose CvarLine result starts with this name is overwritten,
                ' in place, so the file's order and all unrelated lines stay as they were. Later
                ' duplicates are left untouched, and a setting missing from the file is appended
                ' at the end.
                Dim Index As Integer = Lines.FindIndex(Function(Old) CvarLine(Old)(0) = Setting.Name)
                If Index >= 0 Then Lines(Index) = Line Else Lines.Add(Line)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Saves in two stages: the config file is rebuilt from the form, and then, if the
    ''' plugin_status setting is 1, the plugins file gets the line for the chosen status.
    ''' </summary>
    Private Sub Menu_SaveALL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_SaveALL.Click
        Try
            Dim Lines As New List(Of String)
            ' If the config file does not exist, the list starts empty, every setting is appended
            ' and the file is created.
            If IO.File.Exists(ConfigFile) Then Lines.AddRange(IO.File.ReadAllLines(ConfigFile))
            SaveSettings(Me, Lines)
            ' The whole list is built in memory before this write, so an exception from
            ' SaveSettings or SaveValue leaves the file as it was.
            IO.File.WriteAllLines(ConfigFile, Lines)

            ' The selected index picks an entry of PluginLines, so the plugins file is touched
            ' only when a status is actually selected.
            If My.Settings.plugin_status = 1 AndAlso plugin_status.SelectedIndex >= 0 Then
                Dim Plugins As New List(Of String)
                If IO.File.Exists(PluginsFile) Then Plugins.AddRange(IO.File.ReadAllLines(PluginsFile))
                ' The position of the first line rated above 0 is noted before all such lines are
                ' removed, so the new line takes the old one's place. For example, with such lines
                ' at 3 and 7, the new line is inserted at 3.
                Dim Index As Integer = Plugins.FindIndex(Function(Line) PluginLineStatus(Line) > 0)
                Plugins.RemoveAll(Function(Line) PluginLineStatus(Line) > 0)
                ' An entry of Nothing writes no line, which leaves the plugins file without any
                ' line rated above 0.
                If PluginLines(plugin_status.SelectedIndex) IsNot Nothing Then
                    Plugins.Insert(If(Index >= 0, Index, Plugins.Count), PluginLines(plugin_status.SelectedIndex))
                End If
                IO.File.WriteAllLines(PluginsFile, Plugins)
            End If
        Catch Ex As Exception
            ' The two files are written separately, so a failure on the plugins file is reported
            ' after the config file has already been saved.
            MessageBox.Show("Не удалось сохранить настройки." & vbCrLf & Ex.Message, "Ошибка сохранения", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "Mass Edit"
    ''' <summary>
    ''' Sets every ban time registered in BanTimes; called by the ban* menu items and MyTime's OK.
    ''' </summary>
    Public Sub MassTimeEdit(ByVal Minutes As Integer)
        ' The NumericUpDown Value setter throws ArgumentOutOfRangeException outside
        ' Minimum..Maximum. In that case the loop stops, and the fields before it have already
        ' been changed.
        For Each TimeField As NumericUpDown In BanTimes
            TimeField.Value = Minutes
        Next
    End Sub

    ''' <summary>
    ''' One handler serves all eight preset items. For example, ban1440 parses to 1440 minutes and
    ''' ban0 to 0.
    ''' </summary>
    Private Sub BanTime_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ban5.Click, ban60.Click, ban1440.Click, ban10080.Click, ban20160.Click, ban43200.Click, ban518400.Click, ban0.Click
        ' Each item's name is "ban" followed by its minutes.
        MassTimeEdit(CInt(CType(sender, ToolStripItem).Name.Substring(3)))
    End Sub

    Private Sub MyBanTime_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MyBanTime.Click
        ' The form is shown without waiting, so this returns at once, and the times change only
        ' when MyTime later calls MassTimeEdit.
        MyTime.Show()
    End Sub

    Private Sub BanSay_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LogsOnly.Click, ChatMessage.Click, HUDMessage.Click
        For Each SayField As ComboBox In BanSays
            ' The clicked item's position in the bansay menu becomes each list's index, so the
            ' menu order must match the list order. For example, the third item sets index 2.
            SayField.SelectedIndex = bansay.DropDownItems.IndexOf(CType(sender, ToolStripItem))
        Next
    End Sub

    Private Sub BanType_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NotPunish.Click, Kick.Click, ADDIP.Click, AMXX.Click, AMXBans.Click, QUIT.Click, MyPunish.Click
        For Each TypeField As ComboBox In BanTypes
            ' The menu position is used as the index directly, so SaveValue's shifts apply when
            ' saving. For example, the fourth item, index 3, saves "2" in most punishment lists
            ' and "1" in bhop_bantype.
            TypeField.SelectedIndex = bantype.DropDownItems.IndexOf(CType(sender, ToolStripItem))
        Next
    End Sub
#End Region
End Class
