Partial Public Class ConfigForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.Label49)
        Me.GroupBox7.Controls.Add(Me.belvifen_ac_cheatsay_bantype)
        Me.GroupBox7.Controls.Add(Me.Label50)
        Me.GroupBox7.Controls.Add(Me.Label51)
        Me.GroupBox7.Controls.Add(Me.belvifen_ac_cheatsay)
        Me.GroupBox7.Controls.Add(Me.Label52)
        Me.GroupBox7.Controls.Add(Me.belvifen_ac_cheatsay_bantime)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(390, 157)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Конфигурация модуля Cheat Say Detect"
        'belvifen_ac_cheatsay_tip
        Me.belvifen_ac_cheatsay_tip.AutoSize = True
        Me.belvifen_ac_cheatsay_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_cheatsay_tip.Location = New System.Drawing.Point(134, 25)
        Me.belvifen_ac_cheatsay_tip.Name = "belvifen_ac_cheatsay_tip"
        Me.belvifen_ac_cheatsay_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_cheatsay_tip.TabIndex = 20
        Me.belvifen_ac_cheatsay_tip.Text = "[?]"
        'belvifen_ac_cheatsay_blocksay_tip
        Me.belvifen_ac_cheatsay_blocksay_tip.AutoSize = True
        Me.belvifen_ac_cheatsay_blocksay_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_cheatsay_blocksay_tip.Location = New System.Drawing.Point(141, 51)
        Me.belvifen_ac_cheatsay_blocksay_tip.Name = "belvifen_ac_cheatsay_blocksay_tip"
        Me.belvifen_ac_cheatsay_blocksay_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_cheatsay_blocksay_tip.TabIndex = 20
        Me.belvifen_ac_cheatsay_blocksay_tip.Text = "[?]"
        'belvifen_ac_cheatsay_blocksay
        Me.belvifen_ac_cheatsay_blocksay.AutoSize = True
        Me.belvifen_ac_cheatsay_blocksay.Location = New System.Drawing.Point(185, 50)
        Me.belvifen_ac_cheatsay_blocksay.Name = "belvifen_ac_cheatsay_blocksay"
        Me.belvifen_ac_cheatsay_blocksay.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_cheatsay_blocksay.TabIndex = 9
        Me.belvifen_ac_cheatsay_blocksay.UseVisualStyleBackColor = True
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 51)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(136, 13)
        Me.Label32.TabIndex = 8
        Me.Label32.Text = "Скрывать чит-сообщение"
        'belvifen_ac_cheatsay_bansay
        Me.belvifen_ac_cheatsay_bansay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_cheatsay_bansay.FormattingEnabled = True
        Me.belvifen_ac_cheatsay_bansay.Items.AddRange(New Object() {"Только логи", "Сообщение в чат", "HUD сообщение"})
        Me.belvifen_ac_cheatsay_bansay.Location = New System.Drawing.Point(185, 100)
        Me.belvifen_ac_cheatsay_bansay.Name = "belvifen_ac_cheatsay_bansay"
        Me.belvifen_ac_cheatsay_bansay.Size = New System.Drawing.Size(113, 21)
        Me.belvifen_ac_cheatsay_bansay.TabIndex = 7
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(6, 103)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(72, 13)
        Me.Label49.TabIndex = 6
        Me.Label49.Text = "Оповещение"
        'belvifen_ac_cheatsay_bantype
        Me.belvifen_ac_cheatsay_bantype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_cheatsay_bantype.FormattingEnabled = True
        Me.belvifen_ac_cheatsay_bantype.Items.AddRange(New Object() {"Без наказания", "Кикнуть", "Бан через addip", "Бан с использованием AMXX", "Бан через AMXBans", "Послать команду ""QUIT""", "Свой тип наказания"})
        Me.belvifen_ac_cheatsay_bantype.Location = New System.Drawing.Point(185, 126)
        Me.belvifen_ac_cheatsay_bantype.Name = "belvifen_ac_cheatsay_bantype"
        Me.belvifen_ac_cheatsay_bantype.Size = New System.Drawing.Size(178, 21)
        Me.belvifen_ac_cheatsay_bantype.TabIndex = 5
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(6, 129)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(83, 13)
        Me.Label50.TabIndex = 4
        Me.Label50.Text = "Тип наказания"
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 25)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(128, 13)
        Me.Label51.TabIndex = 3
        Me.Label51.Text = "Обнаружение Cheat Say"
        'belvifen_ac_cheatsay
        Me.belvifen_ac_cheatsay.AutoSize = True
        Me.belvifen_ac_cheatsay.Location = New System.Drawing.Point(185, 25)
        Me.belvifen_ac_cheatsay.Name = "belvifen_ac_cheatsay"
        Me.belvifen_ac_cheatsay.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_cheatsay.TabIndex = 2
        Me.belvifen_ac_cheatsay.UseVisualStyleBackColor = True
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(6, 77)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(137, 13)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "Длительность наказания"
        'belvifen_ac_cheatsay_bantime
        Me.belvifen_ac_cheatsay_bantime.Location = New System.Drawing.Point(185, 75)
        Me.belvifen_ac_cheatsay_bantime.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.belvifen_ac_cheatsay_bantime.Name = "belvifen_ac_cheatsay_bantime"
        Me.belvifen_ac_cheatsay_bantime.Size = New System.Drawing.Size(50, 20)
        Me.belvifen_ac_cheatsay_bantime.TabIndex = 1
        Me.belvifen_ac_cheatsay_bantime.Value = New Decimal(New Integer() {10080, 0, 0, 0})
        'TabPage9
        Me.TabPage9.Controls.Add(Me.GroupBox8)
        Me.TabPage9.Location = New System.Drawing.Point(4, 40)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(400, 243)
        Me.TabPage9.TabIndex = 11
        Me.TabPage9.Text = "Cheat Names"
        Me.TabPage9.UseVisualStyleBackColor = True
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.belvifen_ac_cheatnames_tip)
        Me.GroupBox8.Controls.Add(Me.belvifen_ac_cheatnames_bansay)
        Me.GroupBox8.Controls.Add(Me.Label53)
        Me.GroupBox8.Controls.Add(Me.belvifen_ac_cheatnames_bantype)
        Me.GroupBox8.Controls.Add(Me.Label54)
        Me.GroupBox8.Controls.Add(Me.Label55)
        Me.GroupBox8.Controls.Add(Me.belvifen_ac_cheatnames)
        Me.GroupBox8.Controls.Add(Me.Label56)
        Me.GroupBox8.Controls.Add(Me.belvifen_ac_cheatnames_bantime)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(390, 135)
        Me.GroupBox8.TabIndex = 4
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Конфигурация модуля Cheat Names Detect"
        'belvifen_ac_cheatnames_tip
        Me.belvifen_ac_cheatnames_tip.AutoSize = True
        Me.belvifen_ac_cheatnames_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_cheatnames_tip.Location = New System.Drawing.Point(149, 25)
        Me.belvifen_ac_cheatnames_tip.Name = "belvifen_ac_cheatnames_tip"
        Me.belvifen_ac_cheatnames_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_cheatnames_tip.TabIndex = 21
        Me.belvifen_ac_cheatnames_tip.Text = "[?]"
        'belvifen_ac_cheatnames_bansay
        Me.belvifen_ac_cheatnames_bansay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_cheatnames_bansay.FormattingEnabled = True
        Me.belvifen_ac_cheatnames_bansay.Items.AddRange(New Object() {"Только логи", "Сообщение в чат", "HUD сообщение"})
        Me.belvifen_ac_cheatnames_bansay.Location = New System.Drawing.Point(185, 74)
        Me.belvifen_ac_cheatnames_bansay.Name = "belvifen_ac_cheatnames_bansay"
        Me.belvifen_ac_cheatnames_bansay.Size = New System.Drawing.Size(113, 21)
        Me.belvifen_ac_cheatnames_bansay.TabIndex = 7
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 77)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(72, 13)
        Me.Label53.TabIndex = 6
        Me.Label53.Text = "Оповещение"
        'belvifen_ac_cheatnames_bantype
        Me.belvifen_ac_cheatnames_bantype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_cheatnames_bantype.FormattingEnabled = True
        Me.belvifen_ac_cheatnames_bantype.Items.AddRange(New Object() {"Без наказания", "Кикнуть", "Бан через addip", "Бан с использованием AMXX", "Бан через AMXBans", "Послать команду ""QUIT""", "Свой тип наказания"})
        Me.belvifen_ac_cheatnames_bantype.Location = New System.Drawing.Point(185, 100)
        Me.belvifen_ac_cheatnames_bantype.Name = "belvifen_ac_cheatnames_bantype"
        Me.belvifen_ac_cheatnames_bantype.Size = New System.Drawing.Size(178, 21)
        Me.belvifen_ac_cheatnames_bantype.TabIndex = 5
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 103)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(83, 13)
        Me.Label54.TabIndex = 4
        Me.Label54.Text = "Тип наказания"
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(6, 25)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(143, 13)
        Me.Label55.TabIndex = 3
        Me.Label55.Text = "Обнаружение Cheat Names"
        'belvifen_ac_cheatnames
        Me.belvifen_ac_cheatnames.AutoSize = True
        Me.belvifen_ac_cheatnames.Location = New System.Drawing.Point(185, 25)
        Me.belvifen_ac_cheatnames.Name = "belvifen_ac_cheatnames"
        Me.belvifen_ac_cheatnames.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_cheatnames.TabIndex = 2
        Me.belvifen_ac_cheatnames.UseVisualStyleBackColor = True
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(6, 51)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(137, 13)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "Длительность наказания"
        'belvifen_ac_cheatnames_bantime
        Me.belvifen_ac_cheatnames_bantime.Location = New System.Drawing.Point(185, 49)
        Me.belvifen_ac_cheatnames_bantime.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.belvifen_ac_cheatnames_bantime.Name = "belvifen_ac_cheatnames_bantime"
        Me.belvifen_ac_cheatnames_bantime.Size = New System.Drawing.Size(50, 20)
        Me.belvifen_ac_cheatnames_bantime.TabIndex = 1
        Me.belvifen_ac_cheatnames_bantime.Value = New Decimal(New Integer() {120, 0, 0, 0})
        'ProtectPage
        Me.ProtectPage.Controls.Add(Me.TabControl4)
        Me.ProtectPage.Location = New System.Drawing.Point(4, 22)
        Me.ProtectPage.Name = "ProtectPage"
        Me.ProtectPage.Size = New System.Drawing.Size(420, 299)
        Me.ProtectPage.TabIndex = 2
        Me.ProtectPage.Text = "Защита"
        Me.ProtectPage.UseVisualStyleBackColor = True
        'TabControl4
        Me.TabControl4.Controls.Add(Me.TabPage11)
        Me.TabControl4.Controls.Add(Me.TabPage10)
        Me.TabControl4.Controls.Add(Me.TabPage12)
        Me.TabControl4.Controls.Add(Me.TabPage13)
        Me.TabControl4.Controls.Add(Me.TabPage14)
        Me.TabControl4.Controls.Add(Me.TabPage16)
        Me.TabControl4.Controls.Add(Me.TabPage17)
        Me.TabControl4.Controls.Add(Me.TabPage18)
        Me.TabControl4.Controls.Add(Me.TabPage19)
        Me.TabControl4.Controls.Add(Me.TabPage15)
        Me.TabControl4.Location = New System.Drawing.Point(6, 6)
        Me.TabControl4.Multiline = True
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(408, 290)
        Me.TabControl4.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl4.TabIndex = 0
        'TabPage11
        Me.TabPage11.Controls.Add(Me.GroupBox11)
        Me.TabPage11.Location = New System.Drawing.Point(4, 40)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(400, 246)
        Me.TabPage11.TabIndex = 13
        Me.TabPage11.Text = "BunnyHop"
        Me.TabPage11.UseVisualStyleBackColor = True
        'GroupBox11
        Me.GroupBox11.Controls.Add(Me.belvifen_ac_bhop_warnsay_tip)
        Me.GroupBox11.Controls.Add(Me.belvifen_ac_bhop_warn_tip)
        Me.GroupBox11.Controls.Add(Me.belvifen_ac_bhop_tip)
        Me.GroupBox11.Controls.Add(Me.belvifen_ac_bhop_warnsay)
        Me.GroupBox11.Controls.Add(Me.belvifen_ac_bhop_bansay)
        Me.GroupBox11.Controls.Add(Me.Label77)
        Me.GroupBox11.Controls.Add(Me.Label72)
        Me.GroupBox11.Controls.Add(Me.belvifen_ac_bhop_bantype)
        Me.GroupBox11.Controls.Add(Me.Label73)
        Me.GroupBox11.Controls.Add(Me.Label74)
        Me.GroupBox11.Controls.Add(Me.belvifen_ac_bhop)
        Me.GroupBox11.Controls.Add(Me.Label75)
        Me.GroupBox11.Controls.Add(Me.belvifen_ac_bhop_bantime)
        Me.GroupBox11.Controls.Add(Me.Label76)
        Me.GroupBox11.Controls.Add(Me.belvifen_ac_bhop_warn)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(390, 183)
        Me.GroupBox11.TabIndex = 3
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Конфигурация модуля Anti BunnyHop"
        'belvifen_ac_bhop_warnsay_tip
        Me.belvifen_ac_bhop_warnsay_tip.AutoSize = True
        Me.belvifen_ac_bhop_warnsay_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_bhop_warnsay_tip.Location = New System.Drawing.Point(119, 103)
        Me.belvifen_ac_bhop_warnsay_tip.Name = "belvifen_ac_bhop_warnsay_tip"
        Me.belvifen_ac_bhop_warnsay_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_bhop_warnsay_tip.TabIndex = 17
        Me.belvifen_ac_bhop_warnsay_tip.Text = "[?]"
        'belvifen_ac_bhop_warn_tip
        Me.belvifen_ac_bhop_warn_tip.AutoSize = True
        Me.belvifen_ac_bhop_warn_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_bhop_warn_tip.Location = New System.Drawing.Point(134, 51)
        Me.belvifen_ac_bhop_warn_tip.Name = "belvifen_ac_bhop_warn_tip"
        Me.belvifen_ac_bhop_warn_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_bhop_warn_tip.TabIndex = 17
        Me.belvifen_ac_bhop_warn_tip.Text = "[?]"
        'belvifen_ac_bhop_tip
        Me.belvifen_ac_bhop_tip.AutoSize = True
        Me.belvifen_ac_bhop_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_bhop_tip.Location = New System.Drawing.Point(126, 25)
        Me.belvifen_ac_bhop_tip.Name = "belvifen_ac_bhop_tip"
        Me.belvifen_ac_bhop_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_bhop_tip.TabIndex = 17
        Me.belvifen_ac_bhop_tip.Text = "[?]"
        'belvifen_ac_bhop_warnsay
        Me.belvifen_ac_bhop_warnsay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_bhop_warnsay.FormattingEnabled = True
        Me.belvifen_ac_bhop_warnsay.Items.AddRange(New Object() {"Не оповещать", "Сообщение в чат", "HUD сообщение"})
        Me.belvifen_ac_bhop_warnsay.Location = New System.Drawing.Point(185, 100)
        Me.belvifen_ac_bhop_warnsay.Name = "belvifen_ac_bhop_warnsay"
        Me.belvifen_ac_bhop_warnsay.Size = New System.Drawing.Size(113, 21)
        Me.belvifen_ac_bhop_warnsay.TabIndex = 7
        'belvifen_ac_bhop_bansay
        Me.belvifen_ac_bhop_bansay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_bhop_bansay.FormattingEnabled = True
        Me.belvifen_ac_bhop_bansay.Items.AddRange(New Object() {"Только логи", "Сообщение в чат", "HUD сообщение"})
        Me.belvifen_ac_bhop_bansay.Location = New System.Drawing.Point(185, 126)
        Me.belvifen_ac_bhop_bansay.Name = "belvifen_ac_bhop_bansay"
        Me.belvifen_ac_bhop_bansay.Size = New System.Drawing.Size(113, 21)
        Me.belvifen_ac_bhop_bansay.TabIndex = 7
        'Label77
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(6, 103)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(114, 13)
        Me.Label77.TabIndex = 6
        Me.Label77.Text = "Тип предупреждения"
        'Label72
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(6, 129)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(72, 13)
        Me.Label72.TabIndex = 6
        Me.Label72.Text = "Оповещение"
        'belvifen_ac_bhop_bantype
        Me.belvifen_ac_bhop_bantype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_bhop_bantype.FormattingEnabled = True
        Me.belvifen_ac_bhop_bantype.Items.AddRange(New Object() {"Без наказания", "Просто заблокировать bhop", "Кикнуть", "Бан через addip", "Бан с использованием AMXX", "Бан через AMXBans", "Послать команду ""QUIT""", "Свой тип наказания"})
        Me.belvifen_ac_bhop_bantype.Location = New System.Drawing.Point(185, 152)
        Me.belvifen_ac_bhop_bantype.Name = "belvifen_ac_bhop_bantype"
        Me.belvifen_ac_bhop_bantype.Size = New System.Drawing.Size(178, 21)
        Me.belvifen_ac_bhop_bantype.TabIndex = 5
        'Label73
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(6, 155)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(83, 13)
        Me.Label73.TabIndex = 4
        Me.Label73.Text = "Тип наказания"
        'Label74
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(6, 25)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(121, 13)
        Me.Label74.TabIndex = 3
        Me.Label74.Text = "Блокировка BunnyHop"
        'belvifen_ac_bhop
        Me.belvifen_ac_bhop.AutoSize = True
        Me.belvifen_ac_bhop.Location = New System.Drawing.Point(185, 25)
        Me.belvifen_ac_bhop.Name = "belvifen_ac_bhop"
        Me.belvifen_ac_bhop.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_bhop.TabIndex = 2
        Me.belvifen_ac_bhop.UseVisualStyleBackColor = True
        'Label75
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(6, 77)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(137, 13)
        Me.Label75.TabIndex = 0
        Me.Label75.Text = "Длительность наказания"
        'belvifen_ac_bhop_bantime
        Me.belvifen_ac_bhop_bantime.Location = New System.Drawing.Point(185, 75)
        Me.belvifen_ac_bhop_bantime.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.belvifen_ac_bhop_bantime.Name = "belvifen_ac_bhop_bantime"
        Me.belvifen_ac_bhop_bantime.Size = New System.Drawing.Size(50, 20)
        Me.belvifen_ac_bhop_bantime.TabIndex = 1
        Me.belvifen_ac_bhop_bantime.Value = New Decimal(New Integer() {120, 0, 0, 0})
        'Label76
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(6, 51)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(129, 13)
        Me.Label76.TabIndex = 0
        Me.Label76.Text = "Кол-во предупреждений"
        'belvifen_ac_bhop_warn
        Me.belvifen_ac_bhop_warn.Location = New System.Drawing.Point(185, 49)
        Me.belvifen_ac_bhop_warn.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.belvifen_ac_bhop_warn.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.belvifen_ac_bhop_warn.Name = "belvifen_ac_bhop_warn"
        Me.belvifen_ac_bhop_warn.Size = New System.Drawing.Size(33, 20)
        Me.belvifen_ac_bhop_warn.TabIndex = 1
        Me.belvifen_ac_bhop_warn.Value = New Decimal(New Integer() {3, 0, 0, 0})
        'TabPage10
        Me.TabPage10.Controls.Add(Me.GroupBox10)
        Me.TabPage10.Location = New System.Drawing.Point(4, 40)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(400, 246)
        Me.TabPage10.TabIndex = 22
        Me.TabPage10.Text = "Cheat Key"
        Me.TabPage10.UseVisualStyleBackColor = True
        'GroupBox10
        Me.GroupBox10.Controls.Add(Me.belvifen_ac_cheatkey_keylist)
        Me.GroupBox10.Controls.Add(Me.belvifen_ac_cheatkey_flagimmun_tip)
        Me.GroupBox10.Controls.Add(Me.belvifen_ac_cheatkey_hud_tip)
        Me.GroupBox10.Controls.Add(Me.belvifen_ac_cheatkey_joinsay_tip)
        Me.GroupBox10.Controls.Add(Me.belvifen_ac_cheatkey_rebind_tip)
        Me.GroupBox10.Controls.Add(Me.belvifen_ac_cheatkey_warn_tip)
        Me.GroupBox10.Controls.Add(Me.belvifen_ac_cheatkey_immun_tip)
        Me.GroupBox10.Controls.Add(Me.belvifen_ac_cheatkey_tip)
        Me.GroupBox10.Controls.Add(Me.belvifen_ac_cheatkey_flagimmun)
        Me.GroupBox10.Controls.Add(Me.belvifen_ac_cheatkey_hud)
        Me.GroupBox10.Controls.Add(Me.Label71)
        Me.GroupBox10.Controls.Add(Me.belvifen_ac_cheatkey_joinsay)
        Me.GroupBox10.Controls.Add(Me.belvifen_ac_cheatkey_bansay)
        Me.GroupBox10.Controls.Add(Me.Label70)
        Me.GroupBox10.Controls.Add(Me.Label67)
        Me.GroupBox10.Controls.Add(Me.belvifen_ac_cheatkey_bantype)
        Me.GroupBox10.Controls.Add(Me.Label68)
        Me.GroupBox10.Controls.Add(Me.Label69)
        Me.GroupBox10.Controls.Add(Me.belvifen_ac_cheatkey_bantime)
        Me.GroupBox10.Controls.Add(Me.Label66)
        Me.GroupBox10.Controls.Add(Me.belvifen_ac_cheatkey_rebind)
        Me.GroupBox10.Controls.Add(Me.Label65)
        Me.GroupBox10.Controls.Add(Me.belvifen_ac_cheatkey_warn)
        Me.GroupBox10.Controls.Add(Me.Label64)
        Me.GroupBox10.Controls.Add(Me.Label63)
        Me.GroupBox10.Controls.Add(Me.belvifen_ac_cheatkey_immun)
        Me.GroupBox10.Controls.Add(Me.Label57)
        Me.GroupBox10.Controls.Add(Me.belvifen_ac_cheatkey)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(390, 237)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Конфигурация модуля Anti Cheat Key"
        'belvifen_ac_cheatkey_keylist
        Me.belvifen_ac_cheatkey_keylist.Location = New System.Drawing.Point(288, 13)
        Me.belvifen_ac_cheatkey_keylist.Name = "belvifen_ac_cheatkey_keylist"
        Me.belvifen_ac_cheatkey_keylist.Size = New System.Drawing.Size(96, 23)
        Me.belvifen_ac_cheatkey_keylist.TabIndex = 24
        Me.belvifen_ac_cheatkey_keylist.Text = "Список клавиш"
        Me.belvifen_ac_cheatkey_keylist.UseVisualStyleBackColor = True
        'belvifen_ac_cheatkey_flagimmun_tip
        Me.belvifen_ac_cheatkey_flagimmun_tip.AutoSize = True
        Me.belvifen_ac_cheatkey_flagimmun_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_cheatkey_flagimmun_tip.Location = New System.Drawing.Point(331, 45)
        Me.belvifen_ac_cheatkey_flagimmun_tip.Name = "belvifen_ac_cheatkey_flagimmun_tip"
        Me.belvifen_ac_cheatkey_flagimmun_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_cheatkey_flagimmun_tip.TabIndex = 23
        Me.belvifen_ac_cheatkey_flagimmun_tip.Text = "[?]"
        'belvifen_ac_cheatkey_hud_tip
        Me.belvifen_ac_cheatkey_hud_tip.AutoSize = True
        Me.belvifen_ac_cheatkey_hud_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_cheatkey_hud_tip.Location = New System.Drawing.Point(143, 213)
        Me.belvifen_ac_cheatkey_hud_tip.Name = "belvifen_ac_cheatkey_hud_tip"
        Me.belvifen_ac_cheatkey_hud_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_cheatkey_hud_tip.TabIndex = 23
        Me.belvifen_ac_cheatkey_hud_tip.Text = "[?]"
        'belvifen_ac_cheatkey_joinsay_tip
        Me.belvifen_ac_cheatkey_joinsay_tip.AutoSize = True
        Me.belvifen_ac_cheatkey_joinsay_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_cheatkey_joinsay_tip.Location = New System.Drawing.Point(146, 141)
        Me.belvifen_ac_cheatkey_joinsay_tip.Name = "belvifen_ac_cheatkey_joinsay_tip"
        Me.belvifen_ac_cheatkey_joinsay_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_cheatkey_joinsay_tip.TabIndex = 23
        Me.belvifen_ac_cheatkey_joinsay_tip.Text = "[?]"
        'belvifen_ac_cheatkey_rebind_tip
        Me.belvifen_ac_cheatkey_rebind_tip.AutoSize = True
        Me.belvifen_ac_cheatkey_rebind_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_cheatkey_rebind_tip.Location = New System.Drawing.Point(157, 93)
        Me.belvifen_ac_cheatkey_rebind_tip.Name = "belvifen_ac_cheatkey_rebind_tip"
        Me.belvifen_ac_cheatkey_rebind_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_cheatkey_rebind_tip.TabIndex = 23
        Me.belvifen_ac_cheatkey_rebind_tip.Text = "[?]"
        'belvifen_ac_cheatkey_warn_tip
        Me.belvifen_ac_cheatkey_warn_tip.AutoSize = True
        Me.belvifen_ac_cheatkey_warn_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_cheatkey_warn_tip.Location = New System.Drawing.Point(134, 69)
        Me.belvifen_ac_cheatkey_warn_tip.Name = "belvifen_ac_cheatkey_warn_tip"
        Me.belvifen_ac_cheatkey_warn_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_cheatkey_warn_tip.TabIndex = 23
        Me.belvifen_ac_cheatkey_warn_tip.Text = "[?]"
        'belvifen_ac_cheatkey_immun_tip
        Me.belvifen_ac_cheatkey_immun_tip.AutoSize = True
        Me.belvifen_ac_cheatkey_immun_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_cheatkey_immun_tip.Location = New System.Drawing.Point(137, 45)
        Me.belvifen_ac_cheatkey_immun_tip.Name = "belvifen_ac_cheatkey_immun_tip"
        Me.belvifen_ac_cheatkey_immun_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_cheatkey_immun_tip.TabIndex = 23
        Me.belvifen_ac_cheatkey_immun_tip.Text = "[?]"
        'belvifen_ac_cheatkey_tip
        Me.belvifen_ac_cheatkey_tip.AutoSize = True
        Me.belvifen_ac_cheatkey_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_cheatkey_tip.Location = New System.Drawing.Point(125, 21)
        Me.belvifen_ac_cheatkey_tip.Name = "belvifen_ac_cheatkey_tip"
        Me.belvifen_ac_cheatkey_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_cheatkey_tip.TabIndex = 23
        Me.belvifen_ac_cheatkey_tip.Text = "[?]"
        'belvifen_ac_cheatkey_flagimmun
        Me.belvifen_ac_cheatkey_flagimmun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_cheatkey_flagimmun.FormattingEnabled = True
        Me.belvifen_ac_cheatkey_flagimmun.Items.AddRange(New Object() {"a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n", "o", "p", "q", "r", "s", "t", "u", "z"})
        Me.belvifen_ac_cheatkey_flagimmun.Location = New System.Drawing.Point(353, 42)
        Me.belvifen_ac_cheatkey_flagimmun.Name = "belvifen_ac_cheatkey_flagimmun"
        Me.belvifen_ac_cheatkey_flagimmun.Size = New System.Drawing.Size(31, 21)
        Me.belvifen_ac_cheatkey_flagimmun.TabIndex = 22
        'belvifen_ac_cheatkey_hud
        Me.belvifen_ac_cheatkey_hud.Location = New System.Drawing.Point(185, 210)
        Me.belvifen_ac_cheatkey_hud.Name = "belvifen_ac_cheatkey_hud"
        Me.belvifen_ac_cheatkey_hud.Size = New System.Drawing.Size(199, 20)
        Me.belvifen_ac_cheatkey_hud.TabIndex = 21
        'Label71
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(7, 213)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(137, 13)
        Me.Label71.TabIndex = 20
        Me.Label71.Text = "HUD информ. сообщения"
        'belvifen_ac_cheatkey_joinsay
        Me.belvifen_ac_cheatkey_joinsay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_cheatkey_joinsay.FormattingEnabled = True
        Me.belvifen_ac_cheatkey_joinsay.Items.AddRange(New Object() {"Не информировать", "Сообщение в чат", "HUD сообщение"})
        Me.belvifen_ac_cheatkey_joinsay.Location = New System.Drawing.Point(185, 138)
        Me.belvifen_ac_cheatkey_joinsay.Name = "belvifen_ac_cheatkey_joinsay"
        Me.belvifen_ac_cheatkey_joinsay.Size = New System.Drawing.Size(123, 21)
        Me.belvifen_ac_cheatkey_joinsay.TabIndex = 19
        'belvifen_ac_cheatkey_bansay
        Me.belvifen_ac_cheatkey_bansay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_cheatkey_bansay.FormattingEnabled = True
        Me.belvifen_ac_cheatkey_bansay.Items.AddRange(New Object() {"Только логи", "Сообщение в чат", "HUD сообщение"})
        Me.belvifen_ac_cheatkey_bansay.Location = New System.Drawing.Point(185, 162)
        Me.belvifen_ac_cheatkey_bansay.Name = "belvifen_ac_cheatkey_bansay"
        Me.belvifen_ac_cheatkey_bansay.Size = New System.Drawing.Size(123, 21)
        Me.belvifen_ac_cheatkey_bansay.TabIndex = 19
        'Label70
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(6, 141)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(141, 13)
        Me.Label70.TabIndex = 18
        Me.Label70.Text = "Информирование игроков"
        'Label67
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(6, 165)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(72, 13)
        Me.Label67.TabIndex = 18
        Me.Label67.Text = "Оповещение"
        'belvifen_ac_cheatkey_bantype
        Me.belvifen_ac_cheatkey_bantype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_cheatkey_bantype.FormattingEnabled = True
        Me.belvifen_ac_cheatkey_bantype.Items.AddRange(New Object() {"Без наказания", "Кикнуть", "Бан через addip", "Бан с использованием AMXX", "Бан через AMXBans", "Послать команду ""QUIT""", "Свой тип наказания"})
        Me.belvifen_ac_cheatkey_bantype.Location = New System.Drawing.Point(185, 186)
        Me.belvifen_ac_cheatkey_bantype.Name = "belvifen_ac_cheatkey_bantype"
        Me.belvifen_ac_cheatkey_bantype.Size = New System.Drawing.Size(178, 21)
        Me.belvifen_ac_cheatkey_bantype.TabIndex = 17
        'Label68
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(6, 189)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(83, 13)
        Me.Label68.TabIndex = 16
        Me.Label68.Text = "Тип наказания"
        'Label69
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(6, 117)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(137, 13)
        Me.Label69.TabIndex = 14
        Me.Label69.Text = "Длительность наказания"
        'belvifen_ac_cheatkey_bantime
        Me.belvifen_ac_cheatkey_bantime.Location = New System.Drawing.Point(185, 115)
        Me.belvifen_ac_cheatkey_bantime.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.belvifen_ac_cheatkey_bantime.Name = "belvifen_ac_cheatkey_bantime"
        Me.belvifen_ac_cheatkey_bantime.Size = New System.Drawing.Size(50, 20)
        Me.belvifen_ac_cheatkey_bantime.TabIndex = 15
        Me.belvifen_ac_cheatkey_bantime.Value = New Decimal(New Integer() {60, 0, 0, 0})
        'Label66
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(6, 93)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(152, 13)
        Me.Label66.TabIndex = 12
        Me.Label66.Text = "Интервал повторных биндов"
        'belvifen_ac_cheatkey_rebind
        Me.belvifen_ac_cheatkey_rebind.Location = New System.Drawing.Point(185, 91)
        Me.belvifen_ac_cheatkey_rebind.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.belvifen_ac_cheatkey_rebind.Name = "belvifen_ac_cheatkey_rebind"
        Me.belvifen_ac_cheatkey_rebind.Size = New System.Drawing.Size(50, 20)
        Me.belvifen_ac_cheatkey_rebind.TabIndex = 13
        Me.belvifen_ac_cheatkey_rebind.Value = New Decimal(New Integer() {300, 0, 0, 0})
        'Label65
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(6, 69)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(129, 13)
        Me.Label65.TabIndex = 10
        Me.Label65.Text = "Кол-во предупреждений"
        'belvifen_ac_cheatkey_warn
        Me.belvifen_ac_cheatkey_warn.Location = New System.Drawing.Point(185, 67)
        Me.belvifen_ac_cheatkey_warn.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.belvifen_ac_cheatkey_warn.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.belvifen_ac_cheatkey_warn.Name = "belvifen_ac_cheatkey_warn"
        Me.belvifen_ac_cheatkey_warn.Size = New System.Drawing.Size(33, 20)
        Me.belvifen_ac_cheatkey_warn.TabIndex = 11
        Me.belvifen_ac_cheatkey_warn.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Label64
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(213, 45)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(120, 13)
        Me.Label64.TabIndex = 8
        Me.Label64.Text = "Флаг для иммунитета"
        'Label63
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(6, 45)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(132, 13)
        Me.Label63.TabIndex = 7
        Me.Label63.Text = "Иммунитет для админов"
        'belvifen_ac_cheatkey_immun
        Me.belvifen_ac_cheatkey_immun.AutoSize = True
        Me.belvifen_ac_cheatkey_immun.Location = New System.Drawing.Point(185, 45)
        Me.belvifen_ac_cheatkey_immun.Name = "belvifen_ac_cheatkey_immun"
        Me.belvifen_ac_cheatkey_immun.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_cheatkey_immun.TabIndex = 6
        Me.belvifen_ac_cheatkey_immun.UseVisualStyleBackColor = True
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(6, 21)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(120, 13)
        Me.Label57.TabIndex = 5
        Me.Label57.Text = "Блокировка Cheat Key"
        'belvifen_ac_cheatkey
        Me.belvifen_ac_cheatkey.AutoSize = True
        Me.belvifen_ac_cheatkey.Location = New System.Drawing.Point(185, 21)
        Me.belvifen_ac_cheatkey.Name = "belvifen_ac_cheatkey"
        Me.belvifen_ac_cheatkey.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_cheatkey.TabIndex = 4
        Me.belvifen_ac_cheatkey.UseVisualStyleBackColor = True
        'TabPage12
        Me.TabPage12.Controls.Add(Me.SilentGroup)
        Me.TabPage12.Location = New System.Drawing.Point(4, 40)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(400, 246)
        Me.TabPage12.TabIndex = 14
        Me.TabPage12.Text = "Silent Activity"
        Me.TabPage12.UseVisualStyleBackColor = True
        'SilentGroup
        Me.SilentGroup.Controls.Add(Me.belvifen_ac_dd_type_tip)
        Me.SilentGroup.Controls.Add(Me.belvifen_ac_dd_tip)
        Me.SilentGroup.Controls.Add(Me.belvifen_ac_silentplant_tip)
        Me.SilentGroup.Controls.Add(Me.Label19)
        Me.SilentGroup.Controls.Add(Me.belvifen_ac_silentplant)
        Me.SilentGroup.Controls.Add(Me.belvifen_ac_dd_type)
        Me.SilentGroup.Controls.Add(Me.belvifen_ac_dd)
        Me.SilentGroup.Controls.Add(Me.Label18)
        Me.SilentGroup.Controls.Add(Me.Label17)
        Me.SilentGroup.Location = New System.Drawing.Point(6, 6)
        Me.SilentGroup.Name = "SilentGroup"
        Me.SilentGroup.Size = New System.Drawing.Size(390, 104)
        Me.SilentGroup.TabIndex = 22
        Me.SilentGroup.TabStop = False
        Me.SilentGroup.Text = "Конфигурация модуля Anti Silent Activity"
        'belvifen_ac_dd_type_tip
        Me.belvifen_ac_dd_type_tip.AutoSize = True
        Me.belvifen_ac_dd_type_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_dd_type_tip.Location = New System.Drawing.Point(159, 77)
        Me.belvifen_ac_dd_type_tip.Name = "belvifen_ac_dd_type_tip"
        Me.belvifen_ac_dd_type_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_dd_type_tip.TabIndex = 24
        Me.belvifen_ac_dd_type_tip.Text = "[?]"
        'belvifen_ac_dd_tip
        Me.belvifen_ac_dd_tip.AutoSize = True
        Me.belvifen_ac_dd_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_dd_tip.Location = New System.Drawing.Point(124, 51)
        Me.belvifen_ac_dd_tip.Name = "belvifen_ac_dd_tip"
        Me.belvifen_ac_dd_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_dd_tip.TabIndex = 24
        Me.belvifen_ac_dd_tip.Text = "[?]"
        'belvifen_ac_silentplant_tip
        Me.belvifen_ac_silentplant_tip.AutoSize = True
        Me.belvifen_ac_silentplant_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_silentplant_tip.Location = New System.Drawing.Point(129, 25)
        Me.belvifen_ac_silentplant_tip.Name = "belvifen_ac_silentplant_tip"
        Me.belvifen_ac_silentplant_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_silentplant_tip.TabIndex = 24
        Me.belvifen_ac_silentplant_tip.Text = "[?]"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 25)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(124, 13)
        Me.Label19.TabIndex = 21
        Me.Label19.Text = "Блокировка Silent Plant"
        'belvifen_ac_silentplant
        Me.belvifen_ac_silentplant.AutoSize = True
        Me.belvifen_ac_silentplant.Location = New System.Drawing.Point(185, 25)
        Me.belvifen_ac_silentplant.Name = "belvifen_ac_silentplant"
        Me.belvifen_ac_silentplant.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_silentplant.TabIndex = 17
        Me.belvifen_ac_silentplant.UseVisualStyleBackColor = True
        'belvifen_ac_dd_type
        Me.belvifen_ac_dd_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_dd_type.FormattingEnabled = True
        Me.belvifen_ac_dd_type.Items.AddRange(New Object() {"Не блокировать", "Обычный", "Улучшенный"})
        Me.belvifen_ac_dd_type.Location = New System.Drawing.Point(185, 74)
        Me.belvifen_ac_dd_type.Name = "belvifen_ac_dd_type"
        Me.belvifen_ac_dd_type.Size = New System.Drawing.Size(106, 21)
        Me.belvifen_ac_dd_type.TabIndex = 20
        'belvifen_ac_dd
        Me.belvifen_ac_dd.AutoSize = True
        Me.belvifen_ac_dd.Location = New System.Drawing.Point(185, 51)
        Me.belvifen_ac_dd.Name = "belvifen_ac_dd"
        Me.belvifen_ac_dd.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_dd.TabIndex = 16
        Me.belvifen_ac_dd.UseVisualStyleBackColor = True
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 77)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(154, 13)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "Метод блокировки Silent Run"
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 51)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 13)
        Me.Label17.TabIndex = 18
        Me.Label17.Text = "Блокировка Silent Run"
        'TabPage13
        Me.TabPage13.Controls.Add(Me.GroupBox12)
        Me.TabPage13.Location = New System.Drawing.Point(4, 40)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(400, 246)
        Me.TabPage13.TabIndex = 15
        Me.TabPage13.Text = "CVAR Guard"
        Me.TabPage13.UseVisualStyleBackColor = True
        'GroupBox12
        Me.GroupBox12.Controls.Add(Me.belvifen_ac_cvarguard_multitest_tip)
        Me.GroupBox12.Controls.Add(Me.belvifen_ac_cvarguard_tip)
        Me.GroupBox12.Controls.Add(Me.belvifen_ac_cvarguard_multitest)
        Me.GroupBox12.Controls.Add(Me.belvifen_ac_cvarguard_lock)
        Me.GroupBox12.Controls.Add(Me.Label78)
        Me.GroupBox12.Controls.Add(Me.Label79)
        Me.GroupBox12.Controls.Add(Me.Label101)
        Me.GroupBox12.Controls.Add(Me.belvifen_ac_cvarguard)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(390, 104)
        Me.GroupBox12.TabIndex = 24
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Конфигурация модуля CVAR Guard"
        'belvifen_ac_cvarguard_multitest_tip
        Me.belvifen_ac_cvarguard_multitest_tip.AutoSize = True
        Me.belvifen_ac_cvarguard_multitest_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_cvarguard_multitest_tip.Location = New System.Drawing.Point(95, 77)
        Me.belvifen_ac_cvarguard_multitest_tip.Name = "belvifen_ac_cvarguard_multitest_tip"
        Me.belvifen_ac_cvarguard_multitest_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_cvarguard_multitest_tip.TabIndex = 25
        Me.belvifen_ac_cvarguard_multitest_tip.Text = "[?]"
        'belvifen_ac_cvarguard_tip
        Me.belvifen_ac_cvarguard_tip.AutoSize = True
        Me.belvifen_ac_cvarguard_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_cvarguard_tip.Location = New System.Drawing.Point(125, 25)
        Me.belvifen_ac_cvarguard_tip.Name = "belvifen_ac_cvarguard_tip"
        Me.belvifen_ac_cvarguard_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_cvarguard_tip.TabIndex = 25
        Me.belvifen_ac_cvarguard_tip.Text = "[?]"
        'belvifen_ac_cvarguard_multitest
        Me.belvifen_ac_cvarguard_multitest.AutoSize = True
        Me.belvifen_ac_cvarguard_multitest.Location = New System.Drawing.Point(185, 77)
        Me.belvifen_ac_cvarguard_multitest.Name = "belvifen_ac_cvarguard_multitest"
        Me.belvifen_ac_cvarguard_multitest.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_cvarguard_multitest.TabIndex = 22
        Me.belvifen_ac_cvarguard_multitest.UseVisualStyleBackColor = True
        'belvifen_ac_cvarguard_lock
        Me.belvifen_ac_cvarguard_lock.AutoSize = True
        Me.belvifen_ac_cvarguard_lock.Location = New System.Drawing.Point(185, 51)
        Me.belvifen_ac_cvarguard_lock.Name = "belvifen_ac_cvarguard_lock"
        Me.belvifen_ac_cvarguard_lock.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_cvarguard_lock.TabIndex = 22
        Me.belvifen_ac_cvarguard_lock.UseVisualStyleBackColor = True
        'Label78
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(6, 77)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(90, 13)
        Me.Label78.TabIndex = 23
        Me.Label78.Text = "Проверка Steam"
        'Label79
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(6, 51)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(151, 13)
        Me.Label79.TabIndex = 23
        Me.Label79.Text = "Запретить изменять CVAR's"
        'Label101
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(6, 25)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(120, 13)
        Me.Label101.TabIndex = 21
        Me.Label101.Text = "Включить CVAR Guard"
        'belvifen_ac_cvarguard
        Me.belvifen_ac_cvarguard.AutoSize = True
        Me.belvifen_ac_cvarguard.Location = New System.Drawing.Point(185, 25)
        Me.belvifen_ac_cvarguard.Name = "belvifen_ac_cvarguard"
        Me.belvifen_ac_cvarguard.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_cvarguard.TabIndex = 17
        Me.belvifen_ac_cvarguard.UseVisualStyleBackColor = True
        'TabPage14
        Me.TabPage14.Controls.Add(Me.GroupBox13)
        Me.TabPage14.Location = New System.Drawing.Point(4, 40)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(400, 246)
        Me.TabPage14.TabIndex = 16
        Me.TabPage14.Text = "Grenadebug Fix"
        Me.TabPage14.UseVisualStyleBackColor = True
        'GroupBox13
        Me.GroupBox13.Controls.Add(Me.belvifen_ac_hebugfix_tip)
        Me.GroupBox13.Controls.Add(Me.belvifen_ac_flashbugfix_tip)
        Me.GroupBox13.Controls.Add(Me.belvifen_ac_hebugfix)
        Me.GroupBox13.Controls.Add(Me.Label80)
        Me.GroupBox13.Controls.Add(Me.Label81)
        Me.GroupBox13.Controls.Add(Me.belvifen_ac_flashbugfix)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(390, 78)
        Me.GroupBox13.TabIndex = 24
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Конфигурация модуля Grenadebug Fix"
        'belvifen_ac_hebugfix_tip
        Me.belvifen_ac_hebugfix_tip.AutoSize = True
        Me.belvifen_ac_hebugfix_tip.ForeColor = System.Drawing.Color.Blue
    End Sub

End Class
