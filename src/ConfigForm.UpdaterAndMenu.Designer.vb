Partial Class ConfigForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigForm))
        'belvifen_ac_hebugfix_tip
        Me.belvifen_ac_hebugfix_tip.Location = New Point(109, 51)
        Me.belvifen_ac_hebugfix_tip.Name = "belvifen_ac_hebugfix_tip"
        Me.belvifen_ac_hebugfix_tip.Size = New Size(19, 13)
        Me.belvifen_ac_hebugfix_tip.TabIndex = 26
        Me.belvifen_ac_hebugfix_tip.Text = "[?]"
        'belvifen_ac_flashbugfix_tip
        Me.belvifen_ac_flashbugfix_tip.AutoSize = True
        Me.belvifen_ac_flashbugfix_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_flashbugfix_tip.Location = New Point(118, 25)
        Me.belvifen_ac_flashbugfix_tip.Name = "belvifen_ac_flashbugfix_tip"
        Me.belvifen_ac_flashbugfix_tip.Size = New Size(19, 13)
        Me.belvifen_ac_flashbugfix_tip.TabIndex = 26
        Me.belvifen_ac_flashbugfix_tip.Text = "[?]"
        'belvifen_ac_hebugfix
        Me.belvifen_ac_hebugfix.AutoSize = True
        Me.belvifen_ac_hebugfix.Location = New Point(185, 51)
        Me.belvifen_ac_hebugfix.Name = "belvifen_ac_hebugfix"
        Me.belvifen_ac_hebugfix.Size = New Size(15, 14)
        Me.belvifen_ac_hebugfix.TabIndex = 22
        Me.belvifen_ac_hebugfix.UseVisualStyleBackColor = True
        'Label80
        Me.Label80.AutoSize = True
        Me.Label80.Location = New Point(6, 51)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New Size(105, 13)
        Me.Label80.TabIndex = 23
        Me.Label80.Text = "Блокировка HEBug"
        'Label81
        Me.Label81.AutoSize = True
        Me.Label81.Location = New Point(6, 25)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New Size(114, 13)
        Me.Label81.TabIndex = 21
        Me.Label81.Text = "Блокировка Flashbug"
        'belvifen_ac_flashbugfix
        Me.belvifen_ac_flashbugfix.AutoSize = True
        Me.belvifen_ac_flashbugfix.Location = New Point(185, 25)
        Me.belvifen_ac_flashbugfix.Name = "belvifen_ac_flashbugfix"
        Me.belvifen_ac_flashbugfix.Size = New Size(15, 14)
        Me.belvifen_ac_flashbugfix.TabIndex = 17
        Me.belvifen_ac_flashbugfix.UseVisualStyleBackColor = True
        'TabPage16
        Me.TabPage16.Controls.Add(Me.GroupBox14)
        Me.TabPage16.Location = New Point(4, 40)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New Size(400, 246)
        Me.TabPage16.TabIndex = 18
        Me.TabPage16.Text = "Zone Guard"
        Me.TabPage16.UseVisualStyleBackColor = True
        'GroupBox14
        Me.GroupBox14.Controls.Add(Me.belvifen_ac_zoneguard_tip)
        Me.GroupBox14.Controls.Add(Me.belvifen_ac_zoneguard_bansay)
        Me.GroupBox14.Controls.Add(Me.Label82)
        Me.GroupBox14.Controls.Add(Me.belvifen_ac_zoneguard_bantype)
        Me.GroupBox14.Controls.Add(Me.Label83)
        Me.GroupBox14.Controls.Add(Me.Label84)
        Me.GroupBox14.Controls.Add(Me.belvifen_ac_zoneguard)
        Me.GroupBox14.Controls.Add(Me.Label85)
        Me.GroupBox14.Controls.Add(Me.belvifen_ac_zoneguard_bantime)
        Me.GroupBox14.Location = New Point(6, 6)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New Size(390, 135)
        Me.GroupBox14.TabIndex = 4
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Конфигурация модуля Zone Guard"
        'belvifen_ac_zoneguard_tip
        Me.belvifen_ac_zoneguard_tip.AutoSize = True
        Me.belvifen_ac_zoneguard_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_zoneguard_tip.Location = New Point(166, 25)
        Me.belvifen_ac_zoneguard_tip.Name = "belvifen_ac_zoneguard_tip"
        Me.belvifen_ac_zoneguard_tip.Size = New Size(19, 13)
        Me.belvifen_ac_zoneguard_tip.TabIndex = 27
        Me.belvifen_ac_zoneguard_tip.Text = "[?]"
        'belvifen_ac_zoneguard_bansay
        Me.belvifen_ac_zoneguard_bansay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_zoneguard_bansay.FormattingEnabled = True
        Me.belvifen_ac_zoneguard_bansay.Items.AddRange(New Object() {"Только логи", "Сообщение в чат", "HUD сообщение"})
        Me.belvifen_ac_zoneguard_bansay.Location = New Point(185, 74)
        Me.belvifen_ac_zoneguard_bansay.Name = "belvifen_ac_zoneguard_bansay"
        Me.belvifen_ac_zoneguard_bansay.Size = New Size(113, 21)
        Me.belvifen_ac_zoneguard_bansay.TabIndex = 7
        'Label82
        Me.Label82.AutoSize = True
        Me.Label82.Location = New Point(6, 77)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New Size(72, 13)
        Me.Label82.TabIndex = 6
        Me.Label82.Text = "Оповещение"
        'belvifen_ac_zoneguard_bantype
        Me.belvifen_ac_zoneguard_bantype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_zoneguard_bantype.FormattingEnabled = True
        Me.belvifen_ac_zoneguard_bantype.Items.AddRange(New Object() {"Без наказания", "Кикнуть", "Бан через addip", "Бан с использованием AMXX", "Бан через AMXBans", "Послать команду ""QUIT""", "Свой тип наказания"})
        Me.belvifen_ac_zoneguard_bantype.Location = New Point(185, 100)
        Me.belvifen_ac_zoneguard_bantype.Name = "belvifen_ac_zoneguard_bantype"
        Me.belvifen_ac_zoneguard_bantype.Size = New Size(178, 21)
        Me.belvifen_ac_zoneguard_bantype.TabIndex = 5
        'Label83
        Me.Label83.AutoSize = True
        Me.Label83.Location = New Point(6, 103)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New Size(83, 13)
        Me.Label83.TabIndex = 4
        Me.Label83.Text = "Тип наказания"
        'Label84
        Me.Label84.AutoSize = True
        Me.Label84.Location = New Point(6, 25)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New Size(162, 13)
        Me.Label84.TabIndex = 3
        Me.Label84.Text = "Блокировка запрещенных зон"
        'belvifen_ac_zoneguard
        Me.belvifen_ac_zoneguard.AutoSize = True
        Me.belvifen_ac_zoneguard.Location = New Point(185, 25)
        Me.belvifen_ac_zoneguard.Name = "belvifen_ac_zoneguard"
        Me.belvifen_ac_zoneguard.Size = New Size(15, 14)
        Me.belvifen_ac_zoneguard.TabIndex = 2
        Me.belvifen_ac_zoneguard.UseVisualStyleBackColor = True
        'Label85
        Me.Label85.AutoSize = True
        Me.Label85.Location = New Point(6, 51)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New Size(137, 13)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "Длительность наказания"
        'belvifen_ac_zoneguard_bantime
        Me.belvifen_ac_zoneguard_bantime.Location = New Point(185, 49)
        Me.belvifen_ac_zoneguard_bantime.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.belvifen_ac_zoneguard_bantime.Name = "belvifen_ac_zoneguard_bantime"
        Me.belvifen_ac_zoneguard_bantime.Size = New Size(50, 20)
        Me.belvifen_ac_zoneguard_bantime.TabIndex = 1
        Me.belvifen_ac_zoneguard_bantime.Value = New Decimal(New Integer() {10080, 0, 0, 0})
        'TabPage17
        Me.TabPage17.Controls.Add(Me.GroupBox16)
        Me.TabPage17.Location = New Point(4, 40)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New Size(400, 246)
        Me.TabPage17.TabIndex = 19
        Me.TabPage17.Text = "FastPS"
        Me.TabPage17.UseVisualStyleBackColor = True
        'GroupBox16
        Me.GroupBox16.Controls.Add(Me.belvifen_ac_fastps_tip)
        Me.GroupBox16.Controls.Add(Me.belvifen_ac_fastps_sd)
        Me.GroupBox16.Controls.Add(Me.belvifen_ac_fastps_ed)
        Me.GroupBox16.Controls.Add(Me.Label89)
        Me.GroupBox16.Controls.Add(Me.belvifen_ac_fastps)
        Me.GroupBox16.Controls.Add(Me.Label90)
        Me.GroupBox16.Controls.Add(Me.Label91)
        Me.GroupBox16.Location = New Point(6, 6)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New Size(390, 104)
        Me.GroupBox16.TabIndex = 3
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Конфигурация модуля Anti Fast Pistol Shots"
        'belvifen_ac_fastps_tip
        Me.belvifen_ac_fastps_tip.AutoSize = True
        Me.belvifen_ac_fastps_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_fastps_tip.Location = New Point(203, 25)
        Me.belvifen_ac_fastps_tip.Name = "belvifen_ac_fastps_tip"
        Me.belvifen_ac_fastps_tip.Size = New Size(19, 13)
        Me.belvifen_ac_fastps_tip.TabIndex = 28
        Me.belvifen_ac_fastps_tip.Text = "[?]"
        'belvifen_ac_fastps_sd
        Me.belvifen_ac_fastps_sd.DecimalPlaces = 2
        Me.belvifen_ac_fastps_sd.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.belvifen_ac_fastps_sd.Location = New Point(231, 75)
        Me.belvifen_ac_fastps_sd.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.belvifen_ac_fastps_sd.Name = "belvifen_ac_fastps_sd"
        Me.belvifen_ac_fastps_sd.Size = New Size(42, 20)
        Me.belvifen_ac_fastps_sd.TabIndex = 4
        Me.belvifen_ac_fastps_sd.Value = New Decimal(New Integer() {2, 0, 0, 131072})
        'belvifen_ac_fastps_ed
        Me.belvifen_ac_fastps_ed.DecimalPlaces = 2
        Me.belvifen_ac_fastps_ed.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.belvifen_ac_fastps_ed.Location = New Point(231, 49)
        Me.belvifen_ac_fastps_ed.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.belvifen_ac_fastps_ed.Name = "belvifen_ac_fastps_ed"
        Me.belvifen_ac_fastps_ed.Size = New Size(42, 20)
        Me.belvifen_ac_fastps_ed.TabIndex = 4
        Me.belvifen_ac_fastps_ed.Value = New Decimal(New Integer() {4, 0, 0, 131072})
        'Label89
        Me.Label89.AutoSize = True
        Me.Label89.Location = New Point(6, 25)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New Size(199, 13)
        Me.Label89.TabIndex = 3
        Me.Label89.Text = "Блокировка Fast Pistol Shots скриптов"
        'belvifen_ac_fastps
        Me.belvifen_ac_fastps.AutoSize = True
        Me.belvifen_ac_fastps.Location = New Point(231, 25)
        Me.belvifen_ac_fastps.Name = "belvifen_ac_fastps"
        Me.belvifen_ac_fastps.Size = New Size(15, 14)
        Me.belvifen_ac_fastps.TabIndex = 2
        Me.belvifen_ac_fastps.UseVisualStyleBackColor = True
        'Label90
        Me.Label90.AutoSize = True
        Me.Label90.Location = New Point(6, 77)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New Size(182, 13)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "Интервал у остальных пистолетов"
        'Label91
        Me.Label91.AutoSize = True
        Me.Label91.Location = New Point(6, 51)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New Size(219, 13)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "Интервал между выстрелами у Dual Elites"
        'TabPage18
        Me.TabPage18.Controls.Add(Me.GroupBox15)
        Me.TabPage18.Location = New Point(4, 40)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New Size(400, 246)
        Me.TabPage18.TabIndex = 20
        Me.TabPage18.Text = "Files Check"
        Me.TabPage18.UseVisualStyleBackColor = True
        'GroupBox15
        Me.GroupBox15.Controls.Add(Me.belvifen_ac_filescheck_tip)
        Me.GroupBox15.Controls.Add(Me.Label87)
        Me.GroupBox15.Controls.Add(Me.belvifen_ac_filescheck)
        Me.GroupBox15.Location = New Point(6, 6)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New Size(390, 48)
        Me.GroupBox15.TabIndex = 24
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Конфигурация модуля Files Check"
        'belvifen_ac_filescheck_tip
        Me.belvifen_ac_filescheck_tip.AutoSize = True
        Me.belvifen_ac_filescheck_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_filescheck_tip.Location = New Point(103, 25)
        Me.belvifen_ac_filescheck_tip.Name = "belvifen_ac_filescheck_tip"
        Me.belvifen_ac_filescheck_tip.Size = New Size(19, 13)
        Me.belvifen_ac_filescheck_tip.TabIndex = 29
        Me.belvifen_ac_filescheck_tip.Text = "[?]"
        'Label87
        Me.Label87.AutoSize = True
        Me.Label87.Location = New Point(6, 25)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New Size(98, 13)
        Me.Label87.TabIndex = 21
        Me.Label87.Text = "Проверка файлов"
        'belvifen_ac_filescheck
        Me.belvifen_ac_filescheck.AutoSize = True
        Me.belvifen_ac_filescheck.Location = New Point(185, 25)
        Me.belvifen_ac_filescheck.Name = "belvifen_ac_filescheck"
        Me.belvifen_ac_filescheck.Size = New Size(15, 14)
        Me.belvifen_ac_filescheck.TabIndex = 17
        Me.belvifen_ac_filescheck.UseVisualStyleBackColor = True
        'TabPage19
        Me.TabPage19.Controls.Add(Me.GroupBox17)
        Me.TabPage19.Location = New Point(4, 40)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New Size(400, 246)
        Me.TabPage19.TabIndex = 21
        Me.TabPage19.Text = "CMD Flood"
        Me.TabPage19.UseVisualStyleBackColor = True
        'GroupBox17
        Me.GroupBox17.Controls.Add(Me.belvifen_ac_cmdflood_checktime_tip)
        Me.GroupBox17.Controls.Add(Me.belvifen_ac_cmdflood_tip)
        Me.GroupBox17.Controls.Add(Me.belvifen_ac_cmdflood_checktime)
        Me.GroupBox17.Controls.Add(Me.belvifen_ac_cmdflood_bansay)
        Me.GroupBox17.Controls.Add(Me.Label86)
        Me.GroupBox17.Controls.Add(Me.belvifen_ac_cmdflood_bantype)
        Me.GroupBox17.Controls.Add(Me.Label88)
        Me.GroupBox17.Controls.Add(Me.Label92)
        Me.GroupBox17.Controls.Add(Me.belvifen_ac_cmdflood)
        Me.GroupBox17.Controls.Add(Me.Label93)
        Me.GroupBox17.Controls.Add(Me.belvifen_ac_cmdflood_bantime)
        Me.GroupBox17.Controls.Add(Me.Label94)
        Me.GroupBox17.Location = New Point(6, 6)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New Size(390, 159)
        Me.GroupBox17.TabIndex = 3
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Конфигурация модуля Anti CMD Flood"
        'belvifen_ac_cmdflood_checktime_tip
        Me.belvifen_ac_cmdflood_checktime_tip.AutoSize = True
        Me.belvifen_ac_cmdflood_checktime_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_cmdflood_checktime_tip.Location = New Point(158, 51)
        Me.belvifen_ac_cmdflood_checktime_tip.Name = "belvifen_ac_cmdflood_checktime_tip"
        Me.belvifen_ac_cmdflood_checktime_tip.Size = New Size(19, 13)
        Me.belvifen_ac_cmdflood_checktime_tip.TabIndex = 30
        Me.belvifen_ac_cmdflood_checktime_tip.Text = "[?]"
        'belvifen_ac_cmdflood_tip
        Me.belvifen_ac_cmdflood_tip.AutoSize = True
        Me.belvifen_ac_cmdflood_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_cmdflood_tip.Location = New Point(99, 25)
        Me.belvifen_ac_cmdflood_tip.Name = "belvifen_ac_cmdflood_tip"
        Me.belvifen_ac_cmdflood_tip.Size = New Size(19, 13)
        Me.belvifen_ac_cmdflood_tip.TabIndex = 30
        Me.belvifen_ac_cmdflood_tip.Text = "[?]"
        'belvifen_ac_cmdflood_checktime
        Me.belvifen_ac_cmdflood_checktime.DecimalPlaces = 2
        Me.belvifen_ac_cmdflood_checktime.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.belvifen_ac_cmdflood_checktime.Location = New Point(185, 49)
        Me.belvifen_ac_cmdflood_checktime.Name = "belvifen_ac_cmdflood_checktime"
        Me.belvifen_ac_cmdflood_checktime.Size = New Size(42, 20)
        Me.belvifen_ac_cmdflood_checktime.TabIndex = 8
        Me.belvifen_ac_cmdflood_checktime.Value = New Decimal(New Integer() {20, 0, 0, 131072})
        'belvifen_ac_cmdflood_bansay
        Me.belvifen_ac_cmdflood_bansay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_cmdflood_bansay.FormattingEnabled = True
        Me.belvifen_ac_cmdflood_bansay.Items.AddRange(New Object() {"Только логи", "Сообщение в чат", "HUD сообщение"})
        Me.belvifen_ac_cmdflood_bansay.Location = New Point(185, 100)
        Me.belvifen_ac_cmdflood_bansay.Name = "belvifen_ac_cmdflood_bansay"
        Me.belvifen_ac_cmdflood_bansay.Size = New Size(113, 21)
        Me.belvifen_ac_cmdflood_bansay.TabIndex = 7
        'Label86
        Me.Label86.AutoSize = True
        Me.Label86.Location = New Point(6, 103)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New Size(72, 13)
        Me.Label86.TabIndex = 6
        Me.Label86.Text = "Оповещение"
        'belvifen_ac_cmdflood_bantype
        Me.belvifen_ac_cmdflood_bantype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_cmdflood_bantype.FormattingEnabled = True
        Me.belvifen_ac_cmdflood_bantype.Items.AddRange(New Object() {"Без наказания", "Кикнуть", "Бан через addip", "Бан с использованием AMXX", "Бан через AMXBans", "Послать команду ""QUIT""", "Свой тип наказания"})
        Me.belvifen_ac_cmdflood_bantype.Location = New Point(185, 126)
        Me.belvifen_ac_cmdflood_bantype.Name = "belvifen_ac_cmdflood_bantype"
        Me.belvifen_ac_cmdflood_bantype.Size = New Size(178, 21)
        Me.belvifen_ac_cmdflood_bantype.TabIndex = 5
        'Label88
        Me.Label88.AutoSize = True
        Me.Label88.Location = New Point(6, 129)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New Size(83, 13)
        Me.Label88.TabIndex = 4
        Me.Label88.Text = "Тип наказания"
        'Label92
        Me.Label92.AutoSize = True
        Me.Label92.Location = New Point(6, 25)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New Size(94, 13)
        Me.Label92.TabIndex = 3
        Me.Label92.Text = "Защита от флуда"
        'belvifen_ac_cmdflood
        Me.belvifen_ac_cmdflood.AutoSize = True
        Me.belvifen_ac_cmdflood.Location = New Point(185, 25)
        Me.belvifen_ac_cmdflood.Name = "belvifen_ac_cmdflood"
        Me.belvifen_ac_cmdflood.Size = New Size(15, 14)
        Me.belvifen_ac_cmdflood.TabIndex = 2
        Me.belvifen_ac_cmdflood.UseVisualStyleBackColor = True
        'Label93
        Me.Label93.AutoSize = True
        Me.Label93.Location = New Point(6, 77)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New Size(137, 13)
        Me.Label93.TabIndex = 0
        Me.Label93.Text = "Длительность наказания"
        'belvifen_ac_cmdflood_bantime
        Me.belvifen_ac_cmdflood_bantime.Location = New Point(185, 75)
        Me.belvifen_ac_cmdflood_bantime.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.belvifen_ac_cmdflood_bantime.Name = "belvifen_ac_cmdflood_bantime"
        Me.belvifen_ac_cmdflood_bantime.Size = New Size(50, 20)
        Me.belvifen_ac_cmdflood_bantime.TabIndex = 1
        Me.belvifen_ac_cmdflood_bantime.Value = New Decimal(New Integer() {60, 0, 0, 0})
        'Label94
        Me.Label94.AutoSize = True
        Me.Label94.Location = New Point(6, 51)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New Size(153, 13)
        Me.Label94.TabIndex = 0
        Me.Label94.Text = "Интервал между командами"
        'TabPage15
        Me.TabPage15.Controls.Add(Me.GroupBox18)
        Me.TabPage15.Location = New Point(4, 40)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New Size(400, 246)
        Me.TabPage15.TabIndex = 23
        Me.TabPage15.Text = "WallHack Guard"
        Me.TabPage15.UseVisualStyleBackColor = True
        'GroupBox18
        Me.GroupBox18.Controls.Add(Me.belvifen_ac_wallhack_entity_tip)
        Me.GroupBox18.Controls.Add(Me.belvifen_ac_wallhack_team_tip)
        Me.GroupBox18.Controls.Add(Me.belvifen_ac_wallhack_tip)
        Me.GroupBox18.Controls.Add(Me.belvifen_ac_wallhack_entity)
        Me.GroupBox18.Controls.Add(Me.belvifen_ac_wallhack_team)
        Me.GroupBox18.Controls.Add(Me.Label97)
        Me.GroupBox18.Controls.Add(Me.Label95)
        Me.GroupBox18.Controls.Add(Me.Label96)
        Me.GroupBox18.Controls.Add(Me.belvifen_ac_wallhack)
        Me.GroupBox18.Location = New Point(6, 6)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New Size(390, 98)
        Me.GroupBox18.TabIndex = 25
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Конфигурация модуля WallHack Guard"
        'belvifen_ac_wallhack_entity_tip
        Me.belvifen_ac_wallhack_entity_tip.AutoSize = True
        Me.belvifen_ac_wallhack_entity_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_wallhack_entity_tip.Location = New Point(101, 77)
        Me.belvifen_ac_wallhack_entity_tip.Name = "belvifen_ac_wallhack_entity_tip"
        Me.belvifen_ac_wallhack_entity_tip.Size = New Size(19, 13)
        Me.belvifen_ac_wallhack_entity_tip.TabIndex = 31
        Me.belvifen_ac_wallhack_entity_tip.Text = "[?]"
        'belvifen_ac_wallhack_team_tip
        Me.belvifen_ac_wallhack_team_tip.AutoSize = True
        Me.belvifen_ac_wallhack_team_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_wallhack_team_tip.Location = New Point(105, 51)
        Me.belvifen_ac_wallhack_team_tip.Name = "belvifen_ac_wallhack_team_tip"
        Me.belvifen_ac_wallhack_team_tip.Size = New Size(19, 13)
        Me.belvifen_ac_wallhack_team_tip.TabIndex = 31
        Me.belvifen_ac_wallhack_team_tip.Text = "[?]"
        'belvifen_ac_wallhack_tip
        Me.belvifen_ac_wallhack_tip.AutoSize = True
        Me.belvifen_ac_wallhack_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_wallhack_tip.Location = New Point(123, 25)
        Me.belvifen_ac_wallhack_tip.Name = "belvifen_ac_wallhack_tip"
        Me.belvifen_ac_wallhack_tip.Size = New Size(19, 13)
        Me.belvifen_ac_wallhack_tip.TabIndex = 31
        Me.belvifen_ac_wallhack_tip.Text = "[?]"
        'belvifen_ac_wallhack_entity
        Me.belvifen_ac_wallhack_entity.AutoSize = True
        Me.belvifen_ac_wallhack_entity.Location = New Point(185, 77)
        Me.belvifen_ac_wallhack_entity.Name = "belvifen_ac_wallhack_entity"
        Me.belvifen_ac_wallhack_entity.Size = New Size(15, 14)
        Me.belvifen_ac_wallhack_entity.TabIndex = 22
        Me.belvifen_ac_wallhack_entity.UseVisualStyleBackColor = True
        'belvifen_ac_wallhack_team
        Me.belvifen_ac_wallhack_team.AutoSize = True
        Me.belvifen_ac_wallhack_team.Location = New Point(185, 51)
        Me.belvifen_ac_wallhack_team.Name = "belvifen_ac_wallhack_team"
        Me.belvifen_ac_wallhack_team.Size = New Size(15, 14)
        Me.belvifen_ac_wallhack_team.TabIndex = 22
        Me.belvifen_ac_wallhack_team.UseVisualStyleBackColor = True
        'Label97
        Me.Label97.AutoSize = True
        Me.Label97.Location = New Point(6, 77)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New Size(97, 13)
        Me.Label97.TabIndex = 23
        Me.Label97.Text = "Блокировка Entity"
        'Label95
        Me.Label95.AutoSize = True
        Me.Label95.Location = New Point(6, 51)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New Size(100, 13)
        Me.Label95.TabIndex = 23
        Me.Label95.Text = "Блокировка своих"
        'Label96
        Me.Label96.AutoSize = True
        Me.Label96.Location = New Point(6, 25)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New Size(118, 13)
        Me.Label96.TabIndex = 21
        Me.Label96.Text = "Блокировка WallHack"
        'belvifen_ac_wallhack
        Me.belvifen_ac_wallhack.AutoSize = True
        Me.belvifen_ac_wallhack.Location = New Point(185, 25)
        Me.belvifen_ac_wallhack.Name = "belvifen_ac_wallhack"
        Me.belvifen_ac_wallhack.Size = New Size(15, 14)
        Me.belvifen_ac_wallhack.TabIndex = 17
        Me.belvifen_ac_wallhack.UseVisualStyleBackColor = True
        'UpdaterPage
        Me.UpdaterPage.Controls.Add(Me.UpdateCheck)
        Me.UpdaterPage.Controls.Add(Me.Download)
        Me.UpdaterPage.Controls.Add(Me.GroupBox4)
        Me.UpdaterPage.Location = New Point(4, 22)
        Me.UpdaterPage.Name = "UpdaterPage"
        Me.UpdaterPage.Size = New Size(420, 299)
        Me.UpdaterPage.TabIndex = 3
        Me.UpdaterPage.Text = "Обновление"
        Me.UpdaterPage.UseVisualStyleBackColor = True
        'UpdateCheck
        Me.UpdateCheck.Location = New Point(258, 269)
        Me.UpdateCheck.Name = "UpdateCheck"
        Me.UpdateCheck.Size = New Size(75, 23)
        Me.UpdateCheck.TabIndex = 7
        Me.UpdateCheck.Text = "Проверить"
        Me.UpdateCheck.UseVisualStyleBackColor = True
        'Download
        Me.Download.Enabled = False
        Me.Download.Location = New Point(339, 269)
        Me.Download.Name = "Download"
        Me.Download.Size = New Size(75, 23)
        Me.Download.TabIndex = 6
        Me.Download.Text = "Скачать"
        Me.Download.UseVisualStyleBackColor = True
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.csfac_update)
        Me.GroupBox4.Location = New Point(6, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New Size(408, 257)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Последняя доступная версия"
        'csfac_update
        Me.csfac_update.BackColor = System.Drawing.SystemColors.Window
        Me.csfac_update.Location = New Point(6, 19)
        Me.csfac_update.Multiline = True
        Me.csfac_update.Name = "csfac_update"
        Me.csfac_update.ReadOnly = True
        Me.csfac_update.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.csfac_update.Size = New Size(396, 232)
        Me.csfac_update.TabIndex = 0
        Me.csfac_update.Text = "Что бы получить информацию о последнем доступном анти-чите, нажмите кнопку 'Пров" & _
            "ерить'."
        'belvifen_menu
        Me.belvifen_menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuFile, Me.MenuChecks, Me.MenuProgramm})
        Me.belvifen_menu.Location = New Point(0, 0)
        Me.belvifen_menu.Name = "belvifen_menu"
        Me.belvifen_menu.Size = New Size(452, 24)
        Me.belvifen_menu.TabIndex = 3
        Me.belvifen_menu.Text = "MenuStrip1"
        'MenuFile
        Me.MenuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_SaveALL, Me.Menu_MassEdit, Me.Menu_Wizard, Me.Menu_ReOpen})
        Me.MenuFile.Name = "MenuFile"
        Me.MenuFile.Size = New Size(100, 20)
        Me.MenuFile.Text = "Конфигурация"
        'Menu_SaveALL
        Me.Menu_SaveALL.Name = "Menu_SaveALL"
        Me.Menu_SaveALL.Size = New Size(192, 22)
        Me.Menu_SaveALL.Text = "Сохранить все"
        'Menu_MassEdit
        Me.Menu_MassEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bantime, Me.bansay, Me.bantype})
        Me.Menu_MassEdit.Name = "Menu_MassEdit"
        Me.Menu_MassEdit.Size = New Size(192, 22)
        Me.Menu_MassEdit.Text = "Массовые настройки"
        'bantime
        Me.bantime.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MyBanTime, Me.ban5, Me.ban60, Me.ban1440, Me.ban10080, Me.ban20160, Me.ban43200, Me.ban518400, Me.ban0})
        Me.bantime.Name = "bantime"
        Me.bantime.Size = New Size(210, 22)
        Me.bantime.Text = "Длительность наказания"
        'MyBanTime
        Me.MyBanTime.Name = "MyBanTime"
        Me.MyBanTime.Size = New Size(124, 22)
        Me.MyBanTime.Text = "Указать..."
        'ban5
        Me.ban5.Name = "ban5"
        Me.ban5.Size = New Size(124, 22)
        Me.ban5.Text = "5 минут"
        'ban60
        Me.ban60.Name = "ban60"
        Me.ban60.Size = New Size(124, 22)
        Me.ban60.Text = "Час"
        'ban1440
        Me.ban1440.Name = "ban1440"
        Me.ban1440.Size = New Size(124, 22)
        Me.ban1440.Text = "День"
        'ban10080
        Me.ban10080.Name = "ban10080"
        Me.ban10080.Size = New Size(124, 22)
        Me.ban10080.Text = "Неделя"
        'ban20160
        Me.ban20160.Name = "ban20160"
        Me.ban20160.Size = New Size(124, 22)
        Me.ban20160.Text = "2 недели"
        'ban43200
        Me.ban43200.Name = "ban43200"
        Me.ban43200.Size = New Size(124, 22)
        Me.ban43200.Text = "Месяц"
        'ban518400
        Me.ban518400.Name = "ban518400"
        Me.ban518400.Size = New Size(124, 22)
        Me.ban518400.Text = "Год"
        'ban0
        Me.ban0.Name = "ban0"
        Me.ban0.Size = New Size(124, 22)
        Me.ban0.Text = "Навсегда"
        'bansay
        Me.bansay.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogsOnly, Me.ChatMessage, Me.HUDMessage})
        Me.bansay.Name = "bansay"
        Me.bansay.Size = New Size(210, 22)
        Me.bansay.Text = "Оповещение"
        'LogsOnly
        Me.LogsOnly.Name = "LogsOnly"
        Me.LogsOnly.Size = New Size(170, 22)
        Me.LogsOnly.Text = "Только логи"
        'ChatMessage
        Me.ChatMessage.Name = "ChatMessage"
        Me.ChatMessage.Size = New Size(170, 22)
        Me.ChatMessage.Text = "Сообщение в чат"
        'HUDMessage
        Me.HUDMessage.Name = "HUDMessage"
        Me.HUDMessage.Size = New Size(170, 22)
        Me.HUDMessage.Text = "HUD сообщение"
        'bantype
        Me.bantype.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NotPunish, Me.Kick, Me.ADDIP, Me.AMXX, Me.AMXBans, Me.QUIT, Me.MyPunish})
        Me.bantype.Name = "bantype"
        Me.bantype.Size = New Size(210, 22)
        Me.bantype.Text = "Тип наказания"
        'NotPunish
        Me.NotPunish.Name = "NotPunish"
        Me.NotPunish.Size = New Size(235, 22)
        Me.NotPunish.Text = "Без наказания"
        'Kick
        Me.Kick.Name = "Kick"
        Me.Kick.Size = New Size(235, 22)
        Me.Kick.Text = "Кикнуть"
        'ADDIP
        Me.ADDIP.Name = "ADDIP"
        Me.ADDIP.Size = New Size(235, 22)
        Me.ADDIP.Text = "Бан через addip"
        'AMXX
        Me.AMXX.Name = "AMXX"
        Me.AMXX.Size = New Size(235, 22)
        Me.AMXX.Text = "Бан с использованием AMXX"
        'AMXBans
        Me.AMXBans.Name = "AMXBans"
        Me.AMXBans.Size = New Size(235, 22)
        Me.AMXBans.Text = "Бан через AMXBans"
        'QUIT
        Me.QUIT.Name = "QUIT"
        Me.QUIT.Size = New Size(235, 22)
        Me.QUIT.Text = "Послать команду ""QUIT"""
        'MyPunish
        Me.MyPunish.Name = "MyPunish"
        Me.MyPunish.Size = New Size(235, 22)
        Me.MyPunish.Text = "Свой тип наказания"
        'Menu_Wizard
        Me.Menu_Wizard.Name = "Menu_Wizard"
        Me.Menu_Wizard.Size = New Size(192, 22)
        Me.Menu_Wizard.Text = "Мастер настройки"
        Me.Menu_Wizard.Visible = False
        'Menu_ReOpen
        Me.Menu_ReOpen.Name = "Menu_ReOpen"
        Me.Menu_ReOpen.Size = New Size(192, 22)
        Me.Menu_ReOpen.Text = "Перечитать конфиг"
        'MenuChecks
        Me.MenuChecks.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuPluginStatus, Me.MenuPluginCompat})
        Me.MenuChecks.Name = "MenuChecks"
        Me.MenuChecks.Size = New Size(74, 20)
        Me.MenuChecks.Text = "Проверки"
        'MenuPluginStatus
        Me.MenuPluginStatus.Checked = True
        Me.MenuPluginStatus.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuPluginStatus.Name = "MenuPluginStatus"
        Me.MenuPluginStatus.Size = New Size(221, 22)
        Me.MenuPluginStatus.Text = "Проверять статус"
        'MenuPluginCompat
        Me.MenuPluginCompat.Checked = True
        Me.MenuPluginCompat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuPluginCompat.Name = "MenuPluginCompat"
        Me.MenuPluginCompat.Size = New Size(221, 22)
        Me.MenuPluginCompat.Text = "Проверять совместимость"
        'MenuProgramm
        Me.MenuProgramm.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.About, Me.CheckUpdate})
        Me.MenuProgramm.Name = "MenuProgramm"
        Me.MenuProgramm.Size = New Size(84, 20)
        Me.MenuProgramm.Text = "Программа"
        'About
        Me.About.Name = "About"
        Me.About.Size = New Size(204, 22)
        Me.About.Text = "О программе"
        'CheckUpdate
        Me.CheckUpdate.Name = "CheckUpdate"
        Me.CheckUpdate.Size = New Size(204, 22)
        Me.CheckUpdate.Text = "Проверить обновление"
        'Tips
        Me.Tips.AutoPopDelay = 1200000
        Me.Tips.InitialDelay = 100
        Me.Tips.IsBalloon = True
        Me.Tips.ReshowDelay = 100
        'OpenDproto
        Me.OpenDproto.FileName = "dproto.cfg"
        'ConfigForm
        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New Size(452, 363)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.belvifen_menu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ConfigForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "[BELVIFEN-AC] Configurator v."
        Me.TabControl2.ResumeLayout(False)
        Me.SharePage.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabShared.ResumeLayout(False)
        Me.GroupPlugin.ResumeLayout(False)
        Me.GroupPlugin.PerformLayout()
        Me.ShareBox.ResumeLayout(False)
        Me.ShareBox.PerformLayout()
        Me.TabMySQL.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.DetectsPage.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.belvifen_ac_ff_bantime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.belvifen_ac_ff_max, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.SpinHGroup.ResumeLayout(False)
        Me.SpinHGroup.PerformLayout()
        CType(Me.belvifen_ac_spinh_bantime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.belvifen_ac_spinh_maxangle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.belvifen_ac_spinh_maxdetect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.SHGroup.ResumeLayout(False)
        Me.SHGroup.PerformLayout()
        CType(Me.belvifen_ac_sh_bantime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.belvifen_ac_sh_secdist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.belvifen_ac_sh_maxoffence, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.belvifen_ac_sh_warn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.belvifen_ac_ns_bantime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.belvifen_ac_ns_timerdown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.belvifen_ac_ns_maxchanges, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.belvifen_ac_cdhack_bantime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.belvifen_ac_ffx_bantime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.belvifen_ac_cheatlist_bantime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.belvifen_ac_cheatsay_bantime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.belvifen_ac_cheatnames_bantime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProtectPage.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.belvifen_ac_bhop_bantime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.belvifen_ac_bhop_warn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.belvifen_ac_cheatkey_bantime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.belvifen_ac_cheatkey_rebind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.belvifen_ac_cheatkey_warn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.SilentGroup.ResumeLayout(False)
        Me.SilentGroup.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.belvifen_ac_zoneguard_bantime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage17.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.belvifen_ac_fastps_sd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.belvifen_ac_fastps_ed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage18.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.TabPage19.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.belvifen_ac_cmdflood_checktime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.belvifen_ac_cmdflood_bantime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.UpdaterPage.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.belvifen_menu.ResumeLayout(False)
        Me.belvifen_menu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
